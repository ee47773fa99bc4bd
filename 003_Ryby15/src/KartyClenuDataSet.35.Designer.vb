Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ulovky2017Row
        Inherits Global.System.Data.DataRow
        
        Private tableUlovky2017 As Ulovky2017DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.KaprKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.KaprKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.LinKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.LinKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.CejnKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.CejnKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.TloustKsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKs' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.TloustKsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.OkounKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.OkounKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.ParmaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.ParmaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.OstroretkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.OstroretkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.PodoustevKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.PodoustevKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.StikaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.StikaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.CandatKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.CandatKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.SumecKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.SumecKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.UhorKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.UhorKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.PObecnyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.PObecnyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.PDuhovyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.PDuhovyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.LipanKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.LipanKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.SivenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.SivenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.BolenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.BolenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.ManenaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.ManenaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.HlavatkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.HlavatkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmurKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.AmurKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmurKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.AmurKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TolstolobikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.TolstolobikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TolstolobikKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.TolstolobikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarasKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.KarasKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarasKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.KarasKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MnikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.MnikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MnikKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.MnikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JesenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.JesenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JesenKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.JesenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.OstatniKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.OstatniKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CelkemKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.CelkemKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CelkemKS' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.CelkemKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.KaprKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.KaprKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.LinKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.LinKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.CejnKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.CejnKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.TloustKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.TloustKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.OkounKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.OkounKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.ParmaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.ParmaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.OstroretkaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.OstroretkaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.PodoustevKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.PodoustevKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.StikaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.StikaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.CandatKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.CandatKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.SumecKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.SumecKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2017.UhorKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKG' in table 'Ulovky2017' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2017.UhorKGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
