Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("UlovkyDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class UlovkyDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableUlovky2014 As Ulovky2014DataTable
    
    Private tableUlovky2015 As Ulovky2015DataTable
    
    Private tableUlovky2016 As Ulovky2016DataTable
    
    Private tableUlovky2017 As Ulovky2017DataTable
    
    Private tableUlovky2018 As Ulovky2018DataTable
    
    Private tableUlovky2019 As Ulovky2019DataTable
    
    Private tableUlovky2020 As Ulovky2020DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Ulovky2014")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2014DataTable(ds.Tables("Ulovky2014")))
            End If
            If (Not (ds.Tables("Ulovky2015")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2015DataTable(ds.Tables("Ulovky2015")))
            End If
            If (Not (ds.Tables("Ulovky2016")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2016DataTable(ds.Tables("Ulovky2016")))
            End If
            If (Not (ds.Tables("Ulovky2017")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2017DataTable(ds.Tables("Ulovky2017")))
            End If
            If (Not (ds.Tables("Ulovky2018")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2018DataTable(ds.Tables("Ulovky2018")))
            End If
            If (Not (ds.Tables("Ulovky2019")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2019DataTable(ds.Tables("Ulovky2019")))
            End If
            If (Not (ds.Tables("Ulovky2020")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2020DataTable(ds.Tables("Ulovky2020")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ulovky2014() As Ulovky2014DataTable
        Get
            Return Me.tableUlovky2014
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ulovky2015() As Ulovky2015DataTable
        Get
            Return Me.tableUlovky2015
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ulovky2016() As Ulovky2016DataTable
        Get
            Return Me.tableUlovky2016
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ulovky2017() As Ulovky2017DataTable
        Get
            Return Me.tableUlovky2017
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ulovky2018() As Ulovky2018DataTable
        Get
            Return Me.tableUlovky2018
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ulovky2019() As Ulovky2019DataTable
        Get
            Return Me.tableUlovky2019
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ulovky2020() As Ulovky2020DataTable
        Get
            Return Me.tableUlovky2020
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As UlovkyDataSet = CType(MyBase.Clone,UlovkyDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Ulovky2014")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2014DataTable(ds.Tables("Ulovky2014")))
            End If
            If (Not (ds.Tables("Ulovky2015")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2015DataTable(ds.Tables("Ulovky2015")))
            End If
            If (Not (ds.Tables("Ulovky2016")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2016DataTable(ds.Tables("Ulovky2016")))
            End If
            If (Not (ds.Tables("Ulovky2017")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2017DataTable(ds.Tables("Ulovky2017")))
            End If
            If (Not (ds.Tables("Ulovky2018")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2018DataTable(ds.Tables("Ulovky2018")))
            End If
            If (Not (ds.Tables("Ulovky2019")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2019DataTable(ds.Tables("Ulovky2019")))
            End If
            If (Not (ds.Tables("Ulovky2020")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2020DataTable(ds.Tables("Ulovky2020")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableUlovky2014 = CType(MyBase.Tables("Ulovky2014"),Ulovky2014DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2014) Is Nothing) Then
                Me.tableUlovky2014.InitVars
            End If
        End If
        Me.tableUlovky2015 = CType(MyBase.Tables("Ulovky2015"),Ulovky2015DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2015) Is Nothing) Then
                Me.tableUlovky2015.InitVars
            End If
        End If
        Me.tableUlovky2016 = CType(MyBase.Tables("Ulovky2016"),Ulovky2016DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2016) Is Nothing) Then
                Me.tableUlovky2016.InitVars
            End If
        End If
        Me.tableUlovky2017 = CType(MyBase.Tables("Ulovky2017"),Ulovky2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2017) Is Nothing) Then
                Me.tableUlovky2017.InitVars
            End If
        End If
        Me.tableUlovky2018 = CType(MyBase.Tables("Ulovky2018"),Ulovky2018DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2018) Is Nothing) Then
                Me.tableUlovky2018.InitVars
            End If
        End If
        Me.tableUlovky2019 = CType(MyBase.Tables("Ulovky2019"),Ulovky2019DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2019) Is Nothing) Then
                Me.tableUlovky2019.InitVars
            End If
        End If
        Me.tableUlovky2020 = CType(MyBase.Tables("Ulovky2020"),Ulovky2020DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2020) Is Nothing) Then
                Me.tableUlovky2020.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "UlovkyDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/UlovkyDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableUlovky2014 = New Ulovky2014DataTable
        MyBase.Tables.Add(Me.tableUlovky2014)
        Me.tableUlovky2015 = New Ulovky2015DataTable
        MyBase.Tables.Add(Me.tableUlovky2015)
        Me.tableUlovky2016 = New Ulovky2016DataTable
        MyBase.Tables.Add(Me.tableUlovky2016)
        Me.tableUlovky2017 = New Ulovky2017DataTable
        MyBase.Tables.Add(Me.tableUlovky2017)
        Me.tableUlovky2018 = New Ulovky2018DataTable
        MyBase.Tables.Add(Me.tableUlovky2018)
        Me.tableUlovky2019 = New Ulovky2019DataTable
        MyBase.Tables.Add(Me.tableUlovky2019)
        Me.tableUlovky2020 = New Ulovky2020DataTable
        MyBase.Tables.Add(Me.tableUlovky2020)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2014() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2015() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2016() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2017() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2018() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2019() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2020() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As UlovkyDataSet = New UlovkyDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2014RowChanging As Ulovky2014RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2014RowChanged As Ulovky2014RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2014RowDeleting As Ulovky2014RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2014RowDeleted As Ulovky2014RowChangeEventHandler
        
    End Class
    
End Class
