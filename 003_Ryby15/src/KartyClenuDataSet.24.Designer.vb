Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2014Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.CejnKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.CejnKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.TloustKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.TloustKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.OkounKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.OkounKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.ParmaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.ParmaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.OstroretkaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.OstroretkaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.PodoustevKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.PodoustevKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.StikaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.StikaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.CandatKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.CandatKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.SumecKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.SumecKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.UhorKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.UhorKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.PObecnyKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.PObecnyKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.PDuhovyKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.PDuhovyKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.LipanKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.LipanKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.SivenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.SivenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.BolenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.BolenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.ManenaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.ManenaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.HlavatkaKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.HlavatkaKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmurKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.AmurKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmurKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.AmurKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TolstolobikKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.TolstolobikKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TolstolobikKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.TolstolobikKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarasKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.KarasKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarasKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.KarasKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MnikKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.MnikKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MnikKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.MnikKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JesenKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.JesenKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JesenKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.JesenKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.OstatniKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.OstatniKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CelkemKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.CelkemKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CelkemKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.CelkemKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CleniRow() As CleniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cleni_Ulovky2014")),CleniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cleni_Ulovky2014"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDClenaNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.IDClenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDClenaNull()
            Me(Me.tableUlovky2014.IDClenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuponNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.KuponColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuponNull()
            Me(Me.tableUlovky2014.KuponColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRevirNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.RevirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRevirNull()
            Me(Me.tableUlovky2014.RevirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPodrevirNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.PodrevirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPodrevirNull()
            Me(Me.tableUlovky2014.PodrevirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDochazkyNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.DochazkyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDochazkyNull()
            Me(Me.tableUlovky2014.DochazkyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaprKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.KaprKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaprKSNull()
            Me(Me.tableUlovky2014.KaprKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLinKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.LinKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLinKSNull()
            Me(Me.tableUlovky2014.LinKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCejnKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.CejnKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCejnKSNull()
            Me(Me.tableUlovky2014.CejnKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTloustKsNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.TloustKsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTloustKsNull()
            Me(Me.tableUlovky2014.TloustKsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOkounKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.OkounKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOkounKSNull()
            Me(Me.tableUlovky2014.OkounKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParmaKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.ParmaKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParmaKSNull()
            Me(Me.tableUlovky2014.ParmaKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOstroretkaKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.OstroretkaKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOstroretkaKSNull()
            Me(Me.tableUlovky2014.OstroretkaKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPodoustevKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.PodoustevKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPodoustevKSNull()
            Me(Me.tableUlovky2014.PodoustevKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStikaKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.StikaKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStikaKSNull()
            Me(Me.tableUlovky2014.StikaKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCandatKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.CandatKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCandatKSNull()
            Me(Me.tableUlovky2014.CandatKSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSumecKSNull() As Boolean
            Return Me.IsNull(Me.tableUlovky2014.SumecKSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSumecKSNull()
            Me(Me.tableUlovky2014.SumecKSColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
