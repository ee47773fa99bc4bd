Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Povolenky2014Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZMONull()
            Me(Me.tablePovolenky2014.ZMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlatnostOdNull() As Boolean
            Return Me.IsNull(Me.tablePovolenky2014.PlatnostOdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlatnostOdNull()
            Me(Me.tablePovolenky2014.PlatnostOdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlatnostDoNull() As Boolean
            Return Me.IsNull(Me.tablePovolenky2014.PlatnostDoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlatnostDoNull()
            Me(Me.tablePovolenky2014.PlatnostDoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumVydaniNull() As Boolean
            Return Me.IsNull(Me.tablePovolenky2014.DatumVydaniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumVydaniNull()
            Me(Me.tablePovolenky2014.DatumVydaniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHostNull() As Boolean
            Return Me.IsNull(Me.tablePovolenky2014.HostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHostNull()
            Me(Me.tablePovolenky2014.HostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ulovky2014Row
        Inherits Global.System.Data.DataRow
        
        Private tableUlovky2014 As Ulovky2014DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUlovky2014 = CType(Me.Table,Ulovky2014DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableUlovky2014.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableUlovky2014.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDClena() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.IDClenaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDClena' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.IDClenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kupon() As String
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.KuponColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kupon' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.KuponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Revir() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.RevirColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Revir' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.RevirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Podrevir() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.PodrevirColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podrevir' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.PodrevirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dochazky() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.DochazkyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dochazky' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.DochazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.KaprKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.KaprKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.LinKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.LinKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.CejnKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.CejnKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.TloustKsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKs' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.TloustKsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.OkounKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.OkounKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.ParmaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.ParmaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.OstroretkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.OstroretkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.PodoustevKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.PodoustevKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.StikaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.StikaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.CandatKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.CandatKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.SumecKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.SumecKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.UhorKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.UhorKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.PObecnyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.PObecnyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.PDuhovyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.PDuhovyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.LipanKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.LipanKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.SivenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.SivenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.BolenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.BolenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.ManenaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.ManenaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.HlavatkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.HlavatkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmurKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.AmurKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmurKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.AmurKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TolstolobikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.TolstolobikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TolstolobikKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.TolstolobikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarasKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.KarasKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarasKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.KarasKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MnikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.MnikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MnikKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.MnikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JesenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.JesenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JesenKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.JesenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.OstatniKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.OstatniKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CelkemKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.CelkemKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CelkemKS' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.CelkemKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.KaprKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.KaprKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2014.LinKGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKG' in table 'Ulovky2014' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2014.LinKGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
