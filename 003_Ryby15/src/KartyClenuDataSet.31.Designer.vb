Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Platby2020Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextPopis() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatby2020.TextPopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextPopis' in table 'Platby2020' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatby2020.TextPopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CleniRow() As CleniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cleni_Platby2020")),CleniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cleni_Platby2020"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDClenaNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.IDClenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDClenaNull()
            Me(Me.tablePlatby2020.IDClenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCastkaPrijemNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.CastkaPrijemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCastkaPrijemNull()
            Me(Me.tablePlatby2020.CastkaPrijemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCastkaVydejNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.CastkaVydejColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCastkaVydejNull()
            Me(Me.tablePlatby2020.CastkaVydejColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumNull()
            Me(Me.tablePlatby2020.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlatilPrevzalNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.PlatilPrevzalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlatilPrevzalNull()
            Me(Me.tablePlatby2020.PlatilPrevzalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHotovostNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.HotovostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHotovostNull()
            Me(Me.tablePlatby2020.HotovostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.DokladColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladNull()
            Me(Me.tablePlatby2020.DokladColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTextPopisNull() As Boolean
            Return Me.IsNull(Me.tablePlatby2020.TextPopisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTextPopisNull()
            Me(Me.tablePlatby2020.TextPopisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ulovky2015Row
        Inherits Global.System.Data.DataRow
        
        Private tableUlovky2015 As Ulovky2015DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUlovky2015 = CType(Me.Table,Ulovky2015DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableUlovky2015.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableUlovky2015.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDClena() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.IDClenaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDClena' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.IDClenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kupon() As String
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.KuponColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kupon' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.KuponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Revir() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.RevirColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Revir' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.RevirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Podrevir() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.PodrevirColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podrevir' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.PodrevirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dochazky() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.DochazkyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dochazky' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.DochazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaprKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.KaprKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaprKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.KaprKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.LinKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.LinKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CejnKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.CejnKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CejnKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.CejnKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TloustKs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.TloustKsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TloustKs' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.TloustKsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkounKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.OkounKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OkounKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.OkounKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParmaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.ParmaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParmaKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.ParmaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstroretkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.OstroretkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstroretkaKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.OstroretkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PodoustevKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.PodoustevKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PodoustevKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.PodoustevKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StikaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.StikaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StikaKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.StikaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CandatKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.CandatKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandatKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.CandatKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumecKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.SumecKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumecKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.SumecKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhorKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.UhorKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UhorKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.UhorKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PObecnyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.PObecnyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PObecnyKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.PObecnyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDuhovyKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.PDuhovyKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDuhovyKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.PDuhovyKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LipanKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.LipanKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LipanKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.LipanKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SivenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.SivenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SivenKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.SivenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BolenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.BolenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BolenKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.BolenKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManenaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.ManenaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManenaKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.ManenaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HlavatkaKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.HlavatkaKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HlavatkaKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.HlavatkaKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmurKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.AmurKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmurKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.AmurKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TolstolobikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.TolstolobikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TolstolobikKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.TolstolobikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KarasKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.KarasKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarasKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.KarasKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MnikKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.MnikKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MnikKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.MnikKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JesenKS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUlovky2015.JesenKSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JesenKS' in table 'Ulovky2015' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUlovky2015.JesenKSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
