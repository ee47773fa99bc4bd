Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2018Row
        Inherits Global.System.Data.DataRow
        
        Private tableUlovky2018 As Ulovky2018DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.PodoustevKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.PodoustevKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.StikaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.StikaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.CandatKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.CandatKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.SumecKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.SumecKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.UhorKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.UhorKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.PObecnyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.PObecnyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.PDuhovyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.PDuhovyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.LipanKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.LipanKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.SivenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.SivenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.BolenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.BolenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.ManenaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.ManenaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.HlavatkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.HlavatkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmurKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.AmurKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmurKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.AmurKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TolstolobikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.TolstolobikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TolstolobikKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.TolstolobikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarasKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.KarasKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarasKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.KarasKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MnikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.MnikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MnikKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.MnikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JesenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.JesenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JesenKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.JesenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.OstatniKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.OstatniKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CelkemKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.CelkemKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CelkemKS' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.CelkemKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.KaprKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.KaprKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.LinKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.LinKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.CejnKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.CejnKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.TloustKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.TloustKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.OkounKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.OkounKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.ParmaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.ParmaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.OstroretkaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.OstroretkaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.PodoustevKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.PodoustevKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.StikaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.StikaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.CandatKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.CandatKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.SumecKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.SumecKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.UhorKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.UhorKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.PObecnyKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.PObecnyKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.PDuhovyKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.PDuhovyKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.LipanKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.LipanKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.SivenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.SivenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.BolenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.BolenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.ManenaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.ManenaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2018.HlavatkaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKG' in table 'Ulovky2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2018.HlavatkaKGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
