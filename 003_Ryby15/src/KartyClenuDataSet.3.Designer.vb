Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KartyClenuDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/KartyClenuDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCleni = New CleniDataTable()
        MyBase.Tables.Add(Me.tableCleni)
        Me.tableBrigady2014 = New Brigady2014DataTable()
        MyBase.Tables.Add(Me.tableBrigady2014)
        Me.tablePovolenky2014 = New Povolenky2014DataTable()
        MyBase.Tables.Add(Me.tablePovolenky2014)
        Me.tableUlovky2014 = New Ulovky2014DataTable()
        MyBase.Tables.Add(Me.tableUlovky2014)
        Me.tableBrigady2015 = New Brigady2015DataTable()
        MyBase.Tables.Add(Me.tableBrigady2015)
        Me.tableBrigady2016 = New Brigady2016DataTable()
        MyBase.Tables.Add(Me.tableBrigady2016)
        Me.tableBrigady2017 = New Brigady2017DataTable()
        MyBase.Tables.Add(Me.tableBrigady2017)
        Me.tableBrigady2018 = New Brigady2018DataTable()
        MyBase.Tables.Add(Me.tableBrigady2018)
        Me.tableBrigady2019 = New Brigady2019DataTable()
        MyBase.Tables.Add(Me.tableBrigady2019)
        Me.tableBrigady2020 = New Brigady2020DataTable()
        MyBase.Tables.Add(Me.tableBrigady2020)
        Me.tablePovolenky2015 = New Povolenky2015DataTable()
        MyBase.Tables.Add(Me.tablePovolenky2015)
        Me.tablePovolenky2016 = New Povolenky2016DataTable()
        MyBase.Tables.Add(Me.tablePovolenky2016)
        Me.tablePovolenky2017 = New Povolenky2017DataTable()
        MyBase.Tables.Add(Me.tablePovolenky2017)
        Me.tablePovolenky2018 = New Povolenky2018DataTable()
        MyBase.Tables.Add(Me.tablePovolenky2018)
        Me.tablePovolenky2019 = New Povolenky2019DataTable()
        MyBase.Tables.Add(Me.tablePovolenky2019)
        Me.tablePovolenky2020 = New Povolenky2020DataTable()
        MyBase.Tables.Add(Me.tablePovolenky2020)
        Me.tablePlatby2014 = New Platby2014DataTable()
        MyBase.Tables.Add(Me.tablePlatby2014)
        Me.tablePlatby2015 = New Platby2015DataTable()
        MyBase.Tables.Add(Me.tablePlatby2015)
        Me.tablePlatby2016 = New Platby2016DataTable()
        MyBase.Tables.Add(Me.tablePlatby2016)
        Me.tablePlatby2017 = New Platby2017DataTable()
        MyBase.Tables.Add(Me.tablePlatby2017)
        Me.tablePlatby2018 = New Platby2018DataTable()
        MyBase.Tables.Add(Me.tablePlatby2018)
        Me.tablePlatby2019 = New Platby2019DataTable()
        MyBase.Tables.Add(Me.tablePlatby2019)
        Me.tablePlatby2020 = New Platby2020DataTable()
        MyBase.Tables.Add(Me.tablePlatby2020)
        Me.tableUlovky2015 = New Ulovky2015DataTable()
        MyBase.Tables.Add(Me.tableUlovky2015)
        Me.tableUlovky2016 = New Ulovky2016DataTable()
        MyBase.Tables.Add(Me.tableUlovky2016)
        Me.tableUlovky2017 = New Ulovky2017DataTable()
        MyBase.Tables.Add(Me.tableUlovky2017)
        Me.tableUlovky2018 = New Ulovky2018DataTable()
        MyBase.Tables.Add(Me.tableUlovky2018)
        Me.tableUlovky2019 = New Ulovky2019DataTable()
        MyBase.Tables.Add(Me.tableUlovky2019)
        Me.tableUlovky2020 = New Ulovky2020DataTable()
        MyBase.Tables.Add(Me.tableUlovky2020)
        Me.tableKarnaOpatreni = New KarnaOpatreniDataTable()
        MyBase.Tables.Add(Me.tableKarnaOpatreni)
        Me.tableVyznamenani = New VyznamenaniDataTable()
        MyBase.Tables.Add(Me.tableVyznamenani)
        Me.tablePoznamky = New PoznamkyDataTable()
        MyBase.Tables.Add(Me.tablePoznamky)
        Me.relationCleni_Platby2020 = New Global.System.Data.DataRelation("Cleni_Platby2020", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePlatby2020.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Platby2020)
        Me.relationCleni_Platby2014 = New Global.System.Data.DataRelation("Cleni_Platby2014", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePlatby2014.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Platby2014)
        Me.relationCleni_Platby2018 = New Global.System.Data.DataRelation("Cleni_Platby2018", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePlatby2018.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Platby2018)
        Me.relationCleni_Platby2015 = New Global.System.Data.DataRelation("Cleni_Platby2015", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePlatby2015.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Platby2015)
        Me.relationCleni_Platby2019 = New Global.System.Data.DataRelation("Cleni_Platby2019", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePlatby2019.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Platby2019)
        Me.relationCleni_Platby2017 = New Global.System.Data.DataRelation("Cleni_Platby2017", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePlatby2017.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Platby2017)
        Me.relationCleni_Platby2016 = New Global.System.Data.DataRelation("Cleni_Platby2016", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePlatby2016.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Platby2016)
        Me.relationCleni_Ulovky2020 = New Global.System.Data.DataRelation("Cleni_Ulovky2020", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableUlovky2020.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Ulovky2020)
        Me.relationCleni_Poznamky = New Global.System.Data.DataRelation("Cleni_Poznamky", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePoznamky.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Poznamky)
        Me.relationCleni_Vyznamenani = New Global.System.Data.DataRelation("Cleni_Vyznamenani", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableVyznamenani.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Vyznamenani)
        Me.relationCleni_KarnaOpatreni = New Global.System.Data.DataRelation("Cleni_KarnaOpatreni", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableKarnaOpatreni.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_KarnaOpatreni)
        Me.relationCleni_Brigady2018 = New Global.System.Data.DataRelation("Cleni_Brigady2018", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableBrigady2018.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Brigady2018)
        Me.relationCleni_Brigady2016 = New Global.System.Data.DataRelation("Cleni_Brigady2016", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableBrigady2016.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Brigady2016)
        Me.relationCleni_Brigady2014 = New Global.System.Data.DataRelation("Cleni_Brigady2014", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableBrigady2014.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Brigady2014)
        Me.relationCleni_Brigady2019 = New Global.System.Data.DataRelation("Cleni_Brigady2019", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableBrigady2019.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Brigady2019)
        Me.relationCleni_Brigady2020 = New Global.System.Data.DataRelation("Cleni_Brigady2020", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableBrigady2020.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Brigady2020)
        Me.relationCleni_Brigady2015 = New Global.System.Data.DataRelation("Cleni_Brigady2015", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableBrigady2015.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Brigady2015)
        Me.relationCleni_Brigady2017 = New Global.System.Data.DataRelation("Cleni_Brigady2017", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableBrigady2017.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Brigady2017)
        Me.relationCleni_Ulovky2014 = New Global.System.Data.DataRelation("Cleni_Ulovky2014", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableUlovky2014.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Ulovky2014)
        Me.relationCleni_Ulovky2015 = New Global.System.Data.DataRelation("Cleni_Ulovky2015", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableUlovky2015.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Ulovky2015)
        Me.relationCleni_Ulovky2019 = New Global.System.Data.DataRelation("Cleni_Ulovky2019", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableUlovky2019.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Ulovky2019)
        Me.relationCleni_Ulovky2018 = New Global.System.Data.DataRelation("Cleni_Ulovky2018", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableUlovky2018.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Ulovky2018)
        Me.relationCleni_Ulovky2016 = New Global.System.Data.DataRelation("Cleni_Ulovky2016", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableUlovky2016.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Ulovky2016)
        Me.relationCleni_Ulovky2017 = New Global.System.Data.DataRelation("Cleni_Ulovky2017", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tableUlovky2017.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Ulovky2017)
        Me.relationCleni_Povolenky2014 = New Global.System.Data.DataRelation("Cleni_Povolenky2014", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePovolenky2014.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Povolenky2014)
        Me.relationCleni_Povolenky2015 = New Global.System.Data.DataRelation("Cleni_Povolenky2015", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePovolenky2015.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Povolenky2015)
        Me.relationCleni_Povolenky2016 = New Global.System.Data.DataRelation("Cleni_Povolenky2016", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePovolenky2016.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Povolenky2016)
        Me.relationCleni_Povolenky2017 = New Global.System.Data.DataRelation("Cleni_Povolenky2017", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePovolenky2017.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Povolenky2017)
        Me.relationCleni_Povolenky2018 = New Global.System.Data.DataRelation("Cleni_Povolenky2018", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePovolenky2018.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Povolenky2018)
        Me.relationCleni_Povolenky2019 = New Global.System.Data.DataRelation("Cleni_Povolenky2019", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePovolenky2019.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Povolenky2019)
        Me.relationCleni_Povolenky2020 = New Global.System.Data.DataRelation("Cleni_Povolenky2020", New Global.System.Data.DataColumn() {Me.tableCleni.LegitimaceColumn}, New Global.System.Data.DataColumn() {Me.tablePovolenky2020.IDClenaColumn}, false)
        Me.Relations.Add(Me.relationCleni_Povolenky2020)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCleni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrigady2014() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePovolenky2014() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUlovky2014() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrigady2015() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrigady2016() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrigady2017() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrigady2018() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrigady2019() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrigady2020() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePovolenky2015() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePovolenky2016() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePovolenky2017() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePovolenky2018() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePovolenky2019() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePovolenky2020() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlatby2014() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlatby2015() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlatby2016() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlatby2017() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlatby2018() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlatby2019() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlatby2020() As Boolean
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
    Private Function ShouldSerializeKarnaOpatreni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVyznamenani() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePoznamky() As Boolean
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
        Dim ds As KartyClenuDataSet = New KartyClenuDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
