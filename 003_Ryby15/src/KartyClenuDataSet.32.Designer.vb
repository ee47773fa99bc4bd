Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2015Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.OstatniKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.OstatniKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CelkemKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.CelkemKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CelkemKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.CelkemKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.KaprKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.KaprKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.LinKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.LinKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.CejnKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.CejnKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.TloustKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.TloustKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.OkounKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.OkounKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.ParmaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.ParmaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.OstroretkaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.OstroretkaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.PodoustevKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.PodoustevKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.StikaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.StikaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.CandatKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.CandatKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.SumecKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.SumecKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.UhorKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.UhorKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.PObecnyKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.PObecnyKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.PDuhovyKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.PDuhovyKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.LipanKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.LipanKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.SivenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.SivenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.BolenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.BolenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.ManenaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.ManenaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.HlavatkaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.HlavatkaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmurKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.AmurKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmurKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.AmurKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TolstolobikKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.TolstolobikKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TolstolobikKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.TolstolobikKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarasKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.KarasKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarasKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.KarasKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MnikKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.MnikKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MnikKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.MnikKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JesenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.JesenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JesenKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.JesenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.OstatniKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.OstatniKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CelkemKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.CelkemKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CelkemKG' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.CelkemKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CleniRow() As CleniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cleni_Ulovky2015")),CleniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cleni_Ulovky2015"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDClenaNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.IDClenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDClenaNull()
            Me(Me.tableUlovky2015.IDClenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuponNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.KuponColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuponNull()
            Me(Me.tableUlovky2015.KuponColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRevirNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.RevirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRevirNull()
            Me(Me.tableUlovky2015.RevirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPodrevirNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.PodrevirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPodrevirNull()
            Me(Me.tableUlovky2015.PodrevirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDochazkyNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.DochazkyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDochazkyNull()
            Me(Me.tableUlovky2015.DochazkyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaprKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.KaprKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaprKSNull()
            Me(Me.tableUlovky2015.KaprKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLinKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.LinKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLinKSNull()
            Me(Me.tableUlovky2015.LinKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCejnKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.CejnKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCejnKSNull()
            Me(Me.tableUlovky2015.CejnKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTloustKsNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.TloustKsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTloustKsNull()
            Me(Me.tableUlovky2015.TloustKsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOkounKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.OkounKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOkounKSNull()
            Me(Me.tableUlovky2015.OkounKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParmaKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.ParmaKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParmaKSNull()
            Me(Me.tableUlovky2015.ParmaKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOstroretkaKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2015.OstroretkaKSColumn)
        End Function
        
    End Class
    
End Class
