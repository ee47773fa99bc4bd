Option Strict Off
Option Explicit On

Partial Public Class UlovkyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2019DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2019Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDClena = New Global.System.Data.DataColumn("IDClena", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDClena)
            Me.columnKupon = New Global.System.Data.DataColumn("Kupon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupon)
            Me.columnRevir = New Global.System.Data.DataColumn("Revir", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevir)
            Me.columnPodrevir = New Global.System.Data.DataColumn("Podrevir", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodrevir)
            Me.columnKaprKS = New Global.System.Data.DataColumn("KaprKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaprKS)
            Me.columnLinKS = New Global.System.Data.DataColumn("LinKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinKS)
            Me.columnCejnKS = New Global.System.Data.DataColumn("CejnKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCejnKS)
            Me.columnTloustKs = New Global.System.Data.DataColumn("TloustKs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTloustKs)
            Me.columnOkounKS = New Global.System.Data.DataColumn("OkounKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkounKS)
            Me.columnParmaKS = New Global.System.Data.DataColumn("ParmaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParmaKS)
            Me.columnOstroretkaKS = New Global.System.Data.DataColumn("OstroretkaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstroretkaKS)
            Me.columnPodoustevKS = New Global.System.Data.DataColumn("PodoustevKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodoustevKS)
            Me.columnStikaKS = New Global.System.Data.DataColumn("StikaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStikaKS)
            Me.columnCandatKS = New Global.System.Data.DataColumn("CandatKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandatKS)
            Me.columnSumecKS = New Global.System.Data.DataColumn("SumecKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumecKS)
            Me.columnUhorKS = New Global.System.Data.DataColumn("UhorKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUhorKS)
            Me.columnPObecnyKS = New Global.System.Data.DataColumn("PObecnyKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPObecnyKS)
            Me.columnPDuhovyKS = New Global.System.Data.DataColumn("PDuhovyKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDuhovyKS)
            Me.columnLipanKS = New Global.System.Data.DataColumn("LipanKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipanKS)
            Me.columnSivenKS = New Global.System.Data.DataColumn("SivenKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSivenKS)
            Me.columnBolenKS = New Global.System.Data.DataColumn("BolenKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolenKS)
            Me.columnManenaKS = New Global.System.Data.DataColumn("ManenaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManenaKS)
            Me.columnHlavatkaKS = New Global.System.Data.DataColumn("HlavatkaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHlavatkaKS)
            Me.columnAmurKS = New Global.System.Data.DataColumn("AmurKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmurKS)
            Me.columnTolstolobikKS = New Global.System.Data.DataColumn("TolstolobikKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTolstolobikKS)
            Me.columnKarasKS = New Global.System.Data.DataColumn("KarasKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarasKS)
            Me.columnMnikKS = New Global.System.Data.DataColumn("MnikKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMnikKS)
            Me.columnJesenKS = New Global.System.Data.DataColumn("JesenKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJesenKS)
            Me.columnOstatniKS = New Global.System.Data.DataColumn("OstatniKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniKS)
            Me.columnCelkemKS = New Global.System.Data.DataColumn("CelkemKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelkemKS)
            Me.columnKaprKG = New Global.System.Data.DataColumn("KaprKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaprKG)
            Me.columnLinKG = New Global.System.Data.DataColumn("LinKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinKG)
            Me.columnCejnKG = New Global.System.Data.DataColumn("CejnKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCejnKG)
            Me.columnTloustKG = New Global.System.Data.DataColumn("TloustKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTloustKG)
            Me.columnOkounKG = New Global.System.Data.DataColumn("OkounKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkounKG)
            Me.columnParmaKG = New Global.System.Data.DataColumn("ParmaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParmaKG)
            Me.columnOstroretkaKG = New Global.System.Data.DataColumn("OstroretkaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstroretkaKG)
            Me.columnPodoustevKG = New Global.System.Data.DataColumn("PodoustevKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodoustevKG)
            Me.columnStikaKG = New Global.System.Data.DataColumn("StikaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStikaKG)
            Me.columnCandatKG = New Global.System.Data.DataColumn("CandatKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandatKG)
            Me.columnSumecKG = New Global.System.Data.DataColumn("SumecKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumecKG)
            Me.columnUhorKG = New Global.System.Data.DataColumn("UhorKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUhorKG)
            Me.columnPObecnyKG = New Global.System.Data.DataColumn("PObecnyKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPObecnyKG)
            Me.columnPDuhovyKG = New Global.System.Data.DataColumn("PDuhovyKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDuhovyKG)
            Me.columnLipanKG = New Global.System.Data.DataColumn("LipanKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipanKG)
            Me.columnSivenKG = New Global.System.Data.DataColumn("SivenKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSivenKG)
            Me.columnBolenKG = New Global.System.Data.DataColumn("BolenKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolenKG)
            Me.columnManenaKG = New Global.System.Data.DataColumn("ManenaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManenaKG)
            Me.columnHlavatkaKG = New Global.System.Data.DataColumn("HlavatkaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHlavatkaKG)
            Me.columnAmurKG = New Global.System.Data.DataColumn("AmurKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmurKG)
            Me.columnTolstolobikKG = New Global.System.Data.DataColumn("TolstolobikKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTolstolobikKG)
            Me.columnKarasKG = New Global.System.Data.DataColumn("KarasKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarasKG)
            Me.columnMnikKG = New Global.System.Data.DataColumn("MnikKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMnikKG)
            Me.columnJesenKG = New Global.System.Data.DataColumn("JesenKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJesenKG)
            Me.columnOstatniKG = New Global.System.Data.DataColumn("OstatniKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniKG)
            Me.columnCelkemKG = New Global.System.Data.DataColumn("CelkemKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelkemKG)
            Me.columnDochazky = New Global.System.Data.DataColumn("Dochazky", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDochazky)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnKupon.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUlovky2019Row() As Ulovky2019Row
            Return CType(Me.NewRow,Ulovky2019Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ulovky2019Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ulovky2019Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ulovky2019RowChangedEvent) Is Nothing) Then
                RaiseEvent Ulovky2019RowChanged(Me, New Ulovky2019RowChangeEvent(CType(e.Row,Ulovky2019Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ulovky2019RowChangingEvent) Is Nothing) Then
                RaiseEvent Ulovky2019RowChanging(Me, New Ulovky2019RowChangeEvent(CType(e.Row,Ulovky2019Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ulovky2019RowDeletedEvent) Is Nothing) Then
                RaiseEvent Ulovky2019RowDeleted(Me, New Ulovky2019RowChangeEvent(CType(e.Row,Ulovky2019Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ulovky2019RowDeletingEvent) Is Nothing) Then
                RaiseEvent Ulovky2019RowDeleting(Me, New Ulovky2019RowChangeEvent(CType(e.Row,Ulovky2019Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUlovky2019Row(ByVal row As Ulovky2019Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UlovkyDataSet = New UlovkyDataSet()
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
            attribute2.FixedValue = "Ulovky2019DataTable"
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
    Partial Public Class Ulovky2020DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2020Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDClena As Global.System.Data.DataColumn
        
        Private columnKupon As Global.System.Data.DataColumn
        
        Private columnRevir As Global.System.Data.DataColumn
        
        Private columnPodrevir As Global.System.Data.DataColumn
        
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
        
        Private columnDochazky As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ulovky2020"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2020RowChanging As Ulovky2020RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2020RowChanged As Ulovky2020RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2020RowDeleting As Ulovky2020RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2020RowDeleted As Ulovky2020RowChangeEventHandler
        
    End Class
    
End Class
