Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KartyClenuDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCleni As CleniDataTable
    
    Private tableBrigady2014 As Brigady2014DataTable
    
    Private tablePovolenky2014 As Povolenky2014DataTable
    
    Private tableUlovky2014 As Ulovky2014DataTable
    
    Private tableBrigady2015 As Brigady2015DataTable
    
    Private tableBrigady2016 As Brigady2016DataTable
    
    Private tableBrigady2017 As Brigady2017DataTable
    
    Private tableBrigady2018 As Brigady2018DataTable
    
    Private tableBrigady2019 As Brigady2019DataTable
    
    Private tableBrigady2020 As Brigady2020DataTable
    
    Private tablePovolenky2015 As Povolenky2015DataTable
    
    Private tablePovolenky2016 As Povolenky2016DataTable
    
    Private tablePovolenky2017 As Povolenky2017DataTable
    
    Private tablePovolenky2018 As Povolenky2018DataTable
    
    Private tablePovolenky2019 As Povolenky2019DataTable
    
    Private tablePovolenky2020 As Povolenky2020DataTable
    
    Private tablePlatby2014 As Platby2014DataTable
    
    Private tablePlatby2015 As Platby2015DataTable
    
    Private tablePlatby2016 As Platby2016DataTable
    
    Private tablePlatby2017 As Platby2017DataTable
    
    Private tablePlatby2018 As Platby2018DataTable
    
    Private tablePlatby2019 As Platby2019DataTable
    
    Private tablePlatby2020 As Platby2020DataTable
    
    Private tableUlovky2015 As Ulovky2015DataTable
    
    Private tableUlovky2016 As Ulovky2016DataTable
    
    Private tableUlovky2017 As Ulovky2017DataTable
    
    Private tableUlovky2018 As Ulovky2018DataTable
    
    Private tableUlovky2019 As Ulovky2019DataTable
    
    Private tableUlovky2020 As Ulovky2020DataTable
    
    Private tableKarnaOpatreni As KarnaOpatreniDataTable
    
    Private tableVyznamenani As VyznamenaniDataTable
    
    Private tablePoznamky As PoznamkyDataTable
    
    Private relationCleni_Platby2020 As Global.System.Data.DataRelation
    
    Private relationCleni_Platby2014 As Global.System.Data.DataRelation
    
    Private relationCleni_Platby2018 As Global.System.Data.DataRelation
    
    Private relationCleni_Platby2015 As Global.System.Data.DataRelation
    
    Private relationCleni_Platby2019 As Global.System.Data.DataRelation
    
    Private relationCleni_Platby2017 As Global.System.Data.DataRelation
    
    Private relationCleni_Platby2016 As Global.System.Data.DataRelation
    
    Private relationCleni_Ulovky2020 As Global.System.Data.DataRelation
    
    Private relationCleni_Poznamky As Global.System.Data.DataRelation
    
    Private relationCleni_Vyznamenani As Global.System.Data.DataRelation
    
    Private relationCleni_KarnaOpatreni As Global.System.Data.DataRelation
    
    Private relationCleni_Brigady2018 As Global.System.Data.DataRelation
    
    Private relationCleni_Brigady2016 As Global.System.Data.DataRelation
    
    Private relationCleni_Brigady2014 As Global.System.Data.DataRelation
    
    Private relationCleni_Brigady2019 As Global.System.Data.DataRelation
    
    Private relationCleni_Brigady2020 As Global.System.Data.DataRelation
    
    Private relationCleni_Brigady2015 As Global.System.Data.DataRelation
    
    Private relationCleni_Brigady2017 As Global.System.Data.DataRelation
    
    Private relationCleni_Ulovky2014 As Global.System.Data.DataRelation
    
    Private relationCleni_Ulovky2015 As Global.System.Data.DataRelation
    
    Private relationCleni_Ulovky2019 As Global.System.Data.DataRelation
    
    Private relationCleni_Ulovky2018 As Global.System.Data.DataRelation
    
    Private relationCleni_Ulovky2016 As Global.System.Data.DataRelation
    
    Private relationCleni_Ulovky2017 As Global.System.Data.DataRelation
    
    Private relationCleni_Povolenky2014 As Global.System.Data.DataRelation
    
    Private relationCleni_Povolenky2015 As Global.System.Data.DataRelation
    
    Private relationCleni_Povolenky2016 As Global.System.Data.DataRelation
    
    Private relationCleni_Povolenky2017 As Global.System.Data.DataRelation
    
    Private relationCleni_Povolenky2018 As Global.System.Data.DataRelation
    
    Private relationCleni_Povolenky2019 As Global.System.Data.DataRelation
    
    Private relationCleni_Povolenky2020 As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Cleni")) Is Nothing) Then
                MyBase.Tables.Add(New CleniDataTable(ds.Tables("Cleni")))
            End If
            If (Not (ds.Tables("Brigady2014")) Is Nothing) Then
                MyBase.Tables.Add(New Brigady2014DataTable(ds.Tables("Brigady2014")))
            End If
            If (Not (ds.Tables("Povolenky2014")) Is Nothing) Then
                MyBase.Tables.Add(New Povolenky2014DataTable(ds.Tables("Povolenky2014")))
            End If
            If (Not (ds.Tables("Ulovky2014")) Is Nothing) Then
                MyBase.Tables.Add(New Ulovky2014DataTable(ds.Tables("Ulovky2014")))
            End If
            If (Not (ds.Tables("Brigady2015")) Is Nothing) Then
                MyBase.Tables.Add(New Brigady2015DataTable(ds.Tables("Brigady2015")))
            End If
            If (Not (ds.Tables("Brigady2016")) Is Nothing) Then
                MyBase.Tables.Add(New Brigady2016DataTable(ds.Tables("Brigady2016")))
            End If
            If (Not (ds.Tables("Brigady2017")) Is Nothing) Then
                MyBase.Tables.Add(New Brigady2017DataTable(ds.Tables("Brigady2017")))
            End If
            If (Not (ds.Tables("Brigady2018")) Is Nothing) Then
                MyBase.Tables.Add(New Brigady2018DataTable(ds.Tables("Brigady2018")))
            End If
            If (Not (ds.Tables("Brigady2019")) Is Nothing) Then
                MyBase.Tables.Add(New Brigady2019DataTable(ds.Tables("Brigady2019")))
            End If
            If (Not (ds.Tables("Brigady2020")) Is Nothing) Then
                MyBase.Tables.Add(New Brigady2020DataTable(ds.Tables("Brigady2020")))
            End If
            If (Not (ds.Tables("Povolenky2015")) Is Nothing) Then
                MyBase.Tables.Add(New Povolenky2015DataTable(ds.Tables("Povolenky2015")))
            End If
            If (Not (ds.Tables("Povolenky2016")) Is Nothing) Then
                MyBase.Tables.Add(New Povolenky2016DataTable(ds.Tables("Povolenky2016")))
            End If
            If (Not (ds.Tables("Povolenky2017")) Is Nothing) Then
                MyBase.Tables.Add(New Povolenky2017DataTable(ds.Tables("Povolenky2017")))
            End If
            If (Not (ds.Tables("Povolenky2018")) Is Nothing) Then
                MyBase.Tables.Add(New Povolenky2018DataTable(ds.Tables("Povolenky2018")))
            End If
            If (Not (ds.Tables("Povolenky2019")) Is Nothing) Then
                MyBase.Tables.Add(New Povolenky2019DataTable(ds.Tables("Povolenky2019")))
            End If
            If (Not (ds.Tables("Povolenky2020")) Is Nothing) Then
                MyBase.Tables.Add(New Povolenky2020DataTable(ds.Tables("Povolenky2020")))
            End If
            If (Not (ds.Tables("Platby2014")) Is Nothing) Then
                MyBase.Tables.Add(New Platby2014DataTable(ds.Tables("Platby2014")))
            End If
            If (Not (ds.Tables("Platby2015")) Is Nothing) Then
                MyBase.Tables.Add(New Platby2015DataTable(ds.Tables("Platby2015")))
            End If
            If (Not (ds.Tables("Platby2016")) Is Nothing) Then
                MyBase.Tables.Add(New Platby2016DataTable(ds.Tables("Platby2016")))
            End If
            If (Not (ds.Tables("Platby2017")) Is Nothing) Then
                MyBase.Tables.Add(New Platby2017DataTable(ds.Tables("Platby2017")))
            End If
            If (Not (ds.Tables("Platby2018")) Is Nothing) Then
                MyBase.Tables.Add(New Platby2018DataTable(ds.Tables("Platby2018")))
            End If
            If (Not (ds.Tables("Platby2019")) Is Nothing) Then
                MyBase.Tables.Add(New Platby2019DataTable(ds.Tables("Platby2019")))
            End If
            If (Not (ds.Tables("Platby2020")) Is Nothing) Then
                MyBase.Tables.Add(New Platby2020DataTable(ds.Tables("Platby2020")))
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
            If (Not (ds.Tables("KarnaOpatreni")) Is Nothing) Then
                MyBase.Tables.Add(New KarnaOpatreniDataTable(ds.Tables("KarnaOpatreni")))
            End If
            If (Not (ds.Tables("Vyznamenani")) Is Nothing) Then
                MyBase.Tables.Add(New VyznamenaniDataTable(ds.Tables("Vyznamenani")))
            End If
            If (Not (ds.Tables("Poznamky")) Is Nothing) Then
                MyBase.Tables.Add(New PoznamkyDataTable(ds.Tables("Poznamky")))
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
    Public ReadOnly Property Cleni() As CleniDataTable
        Get
            Return Me.tableCleni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Brigady2014() As Brigady2014DataTable
        Get
            Return Me.tableBrigady2014
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Povolenky2014() As Povolenky2014DataTable
        Get
            Return Me.tablePovolenky2014
        End Get
    End Property
    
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
    Public ReadOnly Property Brigady2015() As Brigady2015DataTable
        Get
            Return Me.tableBrigady2015
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Brigady2016() As Brigady2016DataTable
        Get
            Return Me.tableBrigady2016
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Brigady2017() As Brigady2017DataTable
        Get
            Return Me.tableBrigady2017
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Brigady2018() As Brigady2018DataTable
        Get
            Return Me.tableBrigady2018
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Brigady2019() As Brigady2019DataTable
        Get
            Return Me.tableBrigady2019
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Brigady2020() As Brigady2020DataTable
        Get
            Return Me.tableBrigady2020
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Povolenky2015() As Povolenky2015DataTable
        Get
            Return Me.tablePovolenky2015
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Povolenky2016() As Povolenky2016DataTable
        Get
            Return Me.tablePovolenky2016
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Povolenky2017() As Povolenky2017DataTable
        Get
            Return Me.tablePovolenky2017
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Povolenky2018() As Povolenky2018DataTable
        Get
            Return Me.tablePovolenky2018
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Povolenky2019() As Povolenky2019DataTable
        Get
            Return Me.tablePovolenky2019
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Povolenky2020() As Povolenky2020DataTable
        Get
            Return Me.tablePovolenky2020
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Platby2014() As Platby2014DataTable
        Get
            Return Me.tablePlatby2014
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Platby2015() As Platby2015DataTable
        Get
            Return Me.tablePlatby2015
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Platby2016() As Platby2016DataTable
        Get
            Return Me.tablePlatby2016
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Platby2017() As Platby2017DataTable
        Get
            Return Me.tablePlatby2017
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Platby2018() As Platby2018DataTable
        Get
            Return Me.tablePlatby2018
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Platby2019() As Platby2019DataTable
        Get
            Return Me.tablePlatby2019
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Platby2020() As Platby2020DataTable
        Get
            Return Me.tablePlatby2020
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KarnaOpatreni() As KarnaOpatreniDataTable
        Get
            Return Me.tableKarnaOpatreni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vyznamenani() As VyznamenaniDataTable
        Get
            Return Me.tableVyznamenani
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Poznamky() As PoznamkyDataTable
        Get
            Return Me.tablePoznamky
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
    
End Class
