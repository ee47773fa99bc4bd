Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2015Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCelkemKGNull()
            Me(Me.tableUlovky2015.CelkemKGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class Ulovky2016Row
        Inherits Global.System.Data.DataRow
        
        Private tableUlovky2016 As Ulovky2016DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUlovky2016 = CType(Me.Table,Ulovky2016DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableUlovky2016.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableUlovky2016.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDClena() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.IDClenaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDClena' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.IDClenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kupon() As String
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.KuponColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kupon' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.KuponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Revir() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.RevirColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Revir' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.RevirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Podrevir() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.PodrevirColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podrevir' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.PodrevirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dochazky() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.DochazkyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dochazky' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.DochazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.KaprKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.KaprKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.LinKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.LinKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.CejnKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.CejnKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.TloustKsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKs' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.TloustKsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.OkounKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.OkounKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.ParmaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.ParmaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.OstroretkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.OstroretkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.PodoustevKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.PodoustevKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.StikaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.StikaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.CandatKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.CandatKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.SumecKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.SumecKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.UhorKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.UhorKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.PObecnyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.PObecnyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.PDuhovyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.PDuhovyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.LipanKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.LipanKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.SivenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.SivenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.BolenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.BolenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.ManenaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.ManenaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.HlavatkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.HlavatkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmurKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.AmurKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmurKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.AmurKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TolstolobikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.TolstolobikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TolstolobikKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.TolstolobikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarasKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.KarasKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarasKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.KarasKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MnikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.MnikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MnikKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.MnikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JesenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.JesenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JesenKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.JesenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.OstatniKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.OstatniKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CelkemKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.CelkemKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CelkemKS' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.CelkemKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.KaprKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKG' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.KaprKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.LinKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKG' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.LinKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.CejnKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKG' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.CejnKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.TloustKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKG' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.TloustKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2016.OkounKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKG' in table 'Ulovky2016' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2016.OkounKGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
