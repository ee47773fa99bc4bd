Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Povolenky2014DataTable
        Inherits Global.System.Data.TypedTableBase(Of Povolenky2014Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDClena As Global.System.Data.DataColumn
        
        Private columnDrzitel As Global.System.Data.DataColumn
        
        Private columnKupon As Global.System.Data.DataColumn
        
        Private columnLegitimace As Global.System.Data.DataColumn
        
        Private columnAdresa As Global.System.Data.DataColumn
        
        Private columnDatumNarozeni As Global.System.Data.DataColumn
        
        Private columnVraceno As Global.System.Data.DataColumn
        
        Private columnListekCislo As Global.System.Data.DataColumn
        
        Private columnListekVydal As Global.System.Data.DataColumn
        
        Private columnListekPlatnost As Global.System.Data.DataColumn
        
        Private columnPovolenkuVydal As Global.System.Data.DataColumn
        
        Private columnZMO As Global.System.Data.DataColumn
        
        Private columnPlatnostOd As Global.System.Data.DataColumn
        
        Private columnPlatnostDo As Global.System.Data.DataColumn
        
        Private columnDatumVydani As Global.System.Data.DataColumn
        
        Private columnHost As Global.System.Data.DataColumn
        
        Public Event Povolenky2014RowChanging As Povolenky2014RowChangeEventHandler
        
        Public Event Povolenky2014RowChanged As Povolenky2014RowChangeEventHandler
        
        Public Event Povolenky2014RowDeleting As Povolenky2014RowChangeEventHandler
        
        Public Event Povolenky2014RowDeleted As Povolenky2014RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPovolenky2014Row( _
                    ByVal parentCleniRowByCleni_Povolenky2014 As CleniRow,  _
                    ByVal Drzitel As String,  _
                    ByVal Kupon As String,  _
                    ByVal Legitimace As Integer,  _
                    ByVal Adresa As String,  _
                    ByVal DatumNarozeni As Date,  _
                    ByVal Vraceno As Boolean,  _
                    ByVal ListekCislo As String,  _
                    ByVal ListekVydal As String,  _
                    ByVal ListekPlatnost As String,  _
                    ByVal PovolenkuVydal As String,  _
                    ByVal ZMO As String,  _
                    ByVal PlatnostOd As Date,  _
                    ByVal PlatnostDo As Date,  _
                    ByVal DatumVydani As Date,  _
                    ByVal Host As Boolean) As Povolenky2014Row
            Dim rowPovolenky2014Row As Povolenky2014Row = CType(Me.NewRow,Povolenky2014Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Drzitel, Kupon, Legitimace, Adresa, DatumNarozeni, Vraceno, ListekCislo, ListekVydal, ListekPlatnost, PovolenkuVydal, ZMO, PlatnostOd, PlatnostDo, DatumVydani, Host}
            If (Not (parentCleniRowByCleni_Povolenky2014) Is Nothing) Then
                columnValuesArray(1) = parentCleniRowByCleni_Povolenky2014(1)
            End If
            rowPovolenky2014Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPovolenky2014Row)
            Return rowPovolenky2014Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As Povolenky2014Row
            Return CType(Me.Rows.Find(New Object() {ID}),Povolenky2014Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Povolenky2014DataTable = CType(MyBase.Clone,Povolenky2014DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Povolenky2014DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDClena = MyBase.Columns("IDClena")
            Me.columnDrzitel = MyBase.Columns("Drzitel")
            Me.columnKupon = MyBase.Columns("Kupon")
            Me.columnLegitimace = MyBase.Columns("Legitimace")
            Me.columnAdresa = MyBase.Columns("Adresa")
            Me.columnDatumNarozeni = MyBase.Columns("DatumNarozeni")
            Me.columnVraceno = MyBase.Columns("Vraceno")
            Me.columnListekCislo = MyBase.Columns("ListekCislo")
            Me.columnListekVydal = MyBase.Columns("ListekVydal")
            Me.columnListekPlatnost = MyBase.Columns("ListekPlatnost")
            Me.columnPovolenkuVydal = MyBase.Columns("PovolenkuVydal")
            Me.columnZMO = MyBase.Columns("ZMO")
            Me.columnPlatnostOd = MyBase.Columns("PlatnostOd")
            Me.columnPlatnostDo = MyBase.Columns("PlatnostDo")
            Me.columnDatumVydani = MyBase.Columns("DatumVydani")
            Me.columnHost = MyBase.Columns("Host")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDClena = New Global.System.Data.DataColumn("IDClena", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDClena)
            Me.columnDrzitel = New Global.System.Data.DataColumn("Drzitel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzitel)
            Me.columnKupon = New Global.System.Data.DataColumn("Kupon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupon)
            Me.columnLegitimace = New Global.System.Data.DataColumn("Legitimace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegitimace)
            Me.columnAdresa = New Global.System.Data.DataColumn("Adresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresa)
            Me.columnDatumNarozeni = New Global.System.Data.DataColumn("DatumNarozeni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumNarozeni)
            Me.columnVraceno = New Global.System.Data.DataColumn("Vraceno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVraceno)
            Me.columnListekCislo = New Global.System.Data.DataColumn("ListekCislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListekCislo)
            Me.columnListekVydal = New Global.System.Data.DataColumn("ListekVydal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListekVydal)
            Me.columnListekPlatnost = New Global.System.Data.DataColumn("ListekPlatnost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListekPlatnost)
            Me.columnPovolenkuVydal = New Global.System.Data.DataColumn("PovolenkuVydal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPovolenkuVydal)
            Me.columnZMO = New Global.System.Data.DataColumn("ZMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZMO)
            Me.columnPlatnostOd = New Global.System.Data.DataColumn("PlatnostOd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlatnostOd)
            Me.columnPlatnostDo = New Global.System.Data.DataColumn("PlatnostDo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlatnostDo)
            Me.columnDatumVydani = New Global.System.Data.DataColumn("DatumVydani", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumVydani)
            Me.columnHost = New Global.System.Data.DataColumn("Host", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDrzitel.MaxLength = 40
            Me.columnKupon.MaxLength = 12
            Me.columnAdresa.MaxLength = 60
            Me.columnListekCislo.MaxLength = 15
            Me.columnListekVydal.MaxLength = 40
            Me.columnListekPlatnost.MaxLength = 10
            Me.columnPovolenkuVydal.MaxLength = 35
            Me.columnZMO.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPovolenky2014Row() As Povolenky2014Row
            Return CType(Me.NewRow,Povolenky2014Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Povolenky2014Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Povolenky2014Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Povolenky2014RowChangedEvent) Is Nothing) Then
                RaiseEvent Povolenky2014RowChanged(Me, New Povolenky2014RowChangeEvent(CType(e.Row,Povolenky2014Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Povolenky2014RowChangingEvent) Is Nothing) Then
                RaiseEvent Povolenky2014RowChanging(Me, New Povolenky2014RowChangeEvent(CType(e.Row,Povolenky2014Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Povolenky2014RowDeletedEvent) Is Nothing) Then
                RaiseEvent Povolenky2014RowDeleted(Me, New Povolenky2014RowChangeEvent(CType(e.Row,Povolenky2014Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Povolenky2014RowDeletingEvent) Is Nothing) Then
                RaiseEvent Povolenky2014RowDeleting(Me, New Povolenky2014RowChangeEvent(CType(e.Row,Povolenky2014Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePovolenky2014Row(ByVal row As Povolenky2014Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KartyClenuDataSet = New KartyClenuDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Povolenky2014DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Ulovky2014DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2014Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDClena As Global.System.Data.DataColumn
        
        Private columnKupon As Global.System.Data.DataColumn
        
        Private columnRevir As Global.System.Data.DataColumn
        
        Private columnPodrevir As Global.System.Data.DataColumn
        
        Private columnDochazky As Global.System.Data.DataColumn
        
        Private columnKaprKS As Global.System.Data.DataColumn
        
        Private columnLinKS As Global.System.Data.DataColumn
        
        Private columnCejnKS As Global.System.Data.DataColumn
        
        Private columnTloustKs As Global.System.Data.DataColumn
        
        Private columnOkounKS As Global.System.Data.DataColumn
        
        Private columnParmaKS As Global.System.Data.DataColumn
        
        Private columnOstroretkaKS As Global.System.Data.DataColumn
        
        Private columnPodoustevKS As Global.System.Data.DataColumn
        
        Private columnStikaKS As Global.System.Data.DataColumn
        
        Private columnCandatKS As Global.System.Data.DataColumn
        
        Private columnSumecKS As Global.System.Data.DataColumn
        
        Private columnUhorKS As Global.System.Data.DataColumn
        
        Private columnPObecnyKS As Global.System.Data.DataColumn
        
        Private columnPDuhovyKS As Global.System.Data.DataColumn
        
        Private columnLipanKS As Global.System.Data.DataColumn
        
        Private columnSivenKS As Global.System.Data.DataColumn
        
        Private columnBolenKS As Global.System.Data.DataColumn
        
        Private columnManenaKS As Global.System.Data.DataColumn
        
        Private columnHlavatkaKS As Global.System.Data.DataColumn
        
        Private columnAmurKS As Global.System.Data.DataColumn
        
        Private columnTolstolobikKS As Global.System.Data.DataColumn
        
        Private columnKarasKS As Global.System.Data.DataColumn
        
        Private columnMnikKS As Global.System.Data.DataColumn
        
        Private columnJesenKS As Global.System.Data.DataColumn
        
        Private columnOstatniKS As Global.System.Data.DataColumn
        
        Private columnCelkemKS As Global.System.Data.DataColumn
        
        Private columnKaprKG As Global.System.Data.DataColumn
        
        Private columnLinKG As Global.System.Data.DataColumn
        
        Private columnCejnKG As Global.System.Data.DataColumn
        
        Private columnTloustKG As Global.System.Data.DataColumn
        
        Private columnOkounKG As Global.System.Data.DataColumn
        
        Private columnParmaKG As Global.System.Data.DataColumn
        
        Private columnOstroretkaKG As Global.System.Data.DataColumn
        
        Private columnPodoustevKG As Global.System.Data.DataColumn
        
        Private columnStikaKG As Global.System.Data.DataColumn
        
        Private columnCandatKG As Global.System.Data.DataColumn
        
        Private columnSumecKG As Global.System.Data.DataColumn
        
        Private columnUhorKG As Global.System.Data.DataColumn
        
        Private columnPObecnyKG As Global.System.Data.DataColumn
        
        Private columnPDuhovyKG As Global.System.Data.DataColumn
        
        Private columnLipanKG As Global.System.Data.DataColumn
        
        Private columnSivenKG As Global.System.Data.DataColumn
        
        Private columnBolenKG As Global.System.Data.DataColumn
        
        Private columnManenaKG As Global.System.Data.DataColumn
        
        Private columnHlavatkaKG As Global.System.Data.DataColumn
        
        Private columnAmurKG As Global.System.Data.DataColumn
        
        Private columnTolstolobikKG As Global.System.Data.DataColumn
        
        Private columnKarasKG As Global.System.Data.DataColumn
        
        Private columnMnikKG As Global.System.Data.DataColumn
        
        Private columnJesenKG As Global.System.Data.DataColumn
        
        Private columnOstatniKG As Global.System.Data.DataColumn
        
        Private columnCelkemKG As Global.System.Data.DataColumn
        
        '''<summary>
        '''Initializes a new instance of the Ulovky2014DataTable class.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ulovky2014"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDClenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDClena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuponColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKupon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PodrevirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodrevir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DochazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDochazky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaprKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaprKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CejnKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCejnKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TloustKsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTloustKs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OkounKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkounKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParmaKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParmaKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstroretkaKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstroretkaKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PodoustevKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodoustevKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StikaKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStikaKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CandatKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandatKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumecKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumecKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UhorKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUhorKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PObecnyKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPObecnyKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDuhovyKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDuhovyKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LipanKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLipanKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SivenKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSivenKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BolenKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBolenKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManenaKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManenaKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HlavatkaKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHlavatkaKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmurKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmurKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TolstolobikKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTolstolobikKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarasKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarasKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MnikKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMnikKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JesenKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJesenKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstatniKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CelkemKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelkemKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaprKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaprKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinKG
            End Get
        End Property
        
    End Class
    
End Class
