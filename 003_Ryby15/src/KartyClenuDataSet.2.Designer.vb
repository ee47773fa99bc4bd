Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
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
        Dim cln As KartyClenuDataSet = CType(MyBase.Clone,KartyClenuDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableCleni = CType(MyBase.Tables("Cleni"),CleniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCleni) Is Nothing) Then
                Me.tableCleni.InitVars
            End If
        End If
        Me.tableBrigady2014 = CType(MyBase.Tables("Brigady2014"),Brigady2014DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrigady2014) Is Nothing) Then
                Me.tableBrigady2014.InitVars
            End If
        End If
        Me.tablePovolenky2014 = CType(MyBase.Tables("Povolenky2014"),Povolenky2014DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePovolenky2014) Is Nothing) Then
                Me.tablePovolenky2014.InitVars
            End If
        End If
        Me.tableUlovky2014 = CType(MyBase.Tables("Ulovky2014"),Ulovky2014DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUlovky2014) Is Nothing) Then
                Me.tableUlovky2014.InitVars
            End If
        End If
        Me.tableBrigady2015 = CType(MyBase.Tables("Brigady2015"),Brigady2015DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrigady2015) Is Nothing) Then
                Me.tableBrigady2015.InitVars
            End If
        End If
        Me.tableBrigady2016 = CType(MyBase.Tables("Brigady2016"),Brigady2016DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrigady2016) Is Nothing) Then
                Me.tableBrigady2016.InitVars
            End If
        End If
        Me.tableBrigady2017 = CType(MyBase.Tables("Brigady2017"),Brigady2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrigady2017) Is Nothing) Then
                Me.tableBrigady2017.InitVars
            End If
        End If
        Me.tableBrigady2018 = CType(MyBase.Tables("Brigady2018"),Brigady2018DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrigady2018) Is Nothing) Then
                Me.tableBrigady2018.InitVars
            End If
        End If
        Me.tableBrigady2019 = CType(MyBase.Tables("Brigady2019"),Brigady2019DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrigady2019) Is Nothing) Then
                Me.tableBrigady2019.InitVars
            End If
        End If
        Me.tableBrigady2020 = CType(MyBase.Tables("Brigady2020"),Brigady2020DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrigady2020) Is Nothing) Then
                Me.tableBrigady2020.InitVars
            End If
        End If
        Me.tablePovolenky2015 = CType(MyBase.Tables("Povolenky2015"),Povolenky2015DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePovolenky2015) Is Nothing) Then
                Me.tablePovolenky2015.InitVars
            End If
        End If
        Me.tablePovolenky2016 = CType(MyBase.Tables("Povolenky2016"),Povolenky2016DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePovolenky2016) Is Nothing) Then
                Me.tablePovolenky2016.InitVars
            End If
        End If
        Me.tablePovolenky2017 = CType(MyBase.Tables("Povolenky2017"),Povolenky2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePovolenky2017) Is Nothing) Then
                Me.tablePovolenky2017.InitVars
            End If
        End If
        Me.tablePovolenky2018 = CType(MyBase.Tables("Povolenky2018"),Povolenky2018DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePovolenky2018) Is Nothing) Then
                Me.tablePovolenky2018.InitVars
            End If
        End If
        Me.tablePovolenky2019 = CType(MyBase.Tables("Povolenky2019"),Povolenky2019DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePovolenky2019) Is Nothing) Then
                Me.tablePovolenky2019.InitVars
            End If
        End If
        Me.tablePovolenky2020 = CType(MyBase.Tables("Povolenky2020"),Povolenky2020DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePovolenky2020) Is Nothing) Then
                Me.tablePovolenky2020.InitVars
            End If
        End If
        Me.tablePlatby2014 = CType(MyBase.Tables("Platby2014"),Platby2014DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatby2014) Is Nothing) Then
                Me.tablePlatby2014.InitVars
            End If
        End If
        Me.tablePlatby2015 = CType(MyBase.Tables("Platby2015"),Platby2015DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatby2015) Is Nothing) Then
                Me.tablePlatby2015.InitVars
            End If
        End If
        Me.tablePlatby2016 = CType(MyBase.Tables("Platby2016"),Platby2016DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatby2016) Is Nothing) Then
                Me.tablePlatby2016.InitVars
            End If
        End If
        Me.tablePlatby2017 = CType(MyBase.Tables("Platby2017"),Platby2017DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatby2017) Is Nothing) Then
                Me.tablePlatby2017.InitVars
            End If
        End If
        Me.tablePlatby2018 = CType(MyBase.Tables("Platby2018"),Platby2018DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatby2018) Is Nothing) Then
                Me.tablePlatby2018.InitVars
            End If
        End If
        Me.tablePlatby2019 = CType(MyBase.Tables("Platby2019"),Platby2019DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatby2019) Is Nothing) Then
                Me.tablePlatby2019.InitVars
            End If
        End If
        Me.tablePlatby2020 = CType(MyBase.Tables("Platby2020"),Platby2020DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatby2020) Is Nothing) Then
                Me.tablePlatby2020.InitVars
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
        Me.tableKarnaOpatreni = CType(MyBase.Tables("KarnaOpatreni"),KarnaOpatreniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKarnaOpatreni) Is Nothing) Then
                Me.tableKarnaOpatreni.InitVars
            End If
        End If
        Me.tableVyznamenani = CType(MyBase.Tables("Vyznamenani"),VyznamenaniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVyznamenani) Is Nothing) Then
                Me.tableVyznamenani.InitVars
            End If
        End If
        Me.tablePoznamky = CType(MyBase.Tables("Poznamky"),PoznamkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoznamky) Is Nothing) Then
                Me.tablePoznamky.InitVars
            End If
        End If
        Me.relationCleni_Platby2020 = Me.Relations("Cleni_Platby2020")
        Me.relationCleni_Platby2014 = Me.Relations("Cleni_Platby2014")
        Me.relationCleni_Platby2018 = Me.Relations("Cleni_Platby2018")
        Me.relationCleni_Platby2015 = Me.Relations("Cleni_Platby2015")
        Me.relationCleni_Platby2019 = Me.Relations("Cleni_Platby2019")
        Me.relationCleni_Platby2017 = Me.Relations("Cleni_Platby2017")
        Me.relationCleni_Platby2016 = Me.Relations("Cleni_Platby2016")
        Me.relationCleni_Ulovky2020 = Me.Relations("Cleni_Ulovky2020")
        Me.relationCleni_Poznamky = Me.Relations("Cleni_Poznamky")
        Me.relationCleni_Vyznamenani = Me.Relations("Cleni_Vyznamenani")
        Me.relationCleni_KarnaOpatreni = Me.Relations("Cleni_KarnaOpatreni")
        Me.relationCleni_Brigady2018 = Me.Relations("Cleni_Brigady2018")
        Me.relationCleni_Brigady2016 = Me.Relations("Cleni_Brigady2016")
        Me.relationCleni_Brigady2014 = Me.Relations("Cleni_Brigady2014")
        Me.relationCleni_Brigady2019 = Me.Relations("Cleni_Brigady2019")
        Me.relationCleni_Brigady2020 = Me.Relations("Cleni_Brigady2020")
        Me.relationCleni_Brigady2015 = Me.Relations("Cleni_Brigady2015")
        Me.relationCleni_Brigady2017 = Me.Relations("Cleni_Brigady2017")
        Me.relationCleni_Ulovky2014 = Me.Relations("Cleni_Ulovky2014")
        Me.relationCleni_Ulovky2015 = Me.Relations("Cleni_Ulovky2015")
        Me.relationCleni_Ulovky2019 = Me.Relations("Cleni_Ulovky2019")
        Me.relationCleni_Ulovky2018 = Me.Relations("Cleni_Ulovky2018")
        Me.relationCleni_Ulovky2016 = Me.Relations("Cleni_Ulovky2016")
        Me.relationCleni_Ulovky2017 = Me.Relations("Cleni_Ulovky2017")
        Me.relationCleni_Povolenky2014 = Me.Relations("Cleni_Povolenky2014")
        Me.relationCleni_Povolenky2015 = Me.Relations("Cleni_Povolenky2015")
        Me.relationCleni_Povolenky2016 = Me.Relations("Cleni_Povolenky2016")
        Me.relationCleni_Povolenky2017 = Me.Relations("Cleni_Povolenky2017")
        Me.relationCleni_Povolenky2018 = Me.Relations("Cleni_Povolenky2018")
        Me.relationCleni_Povolenky2019 = Me.Relations("Cleni_Povolenky2019")
        Me.relationCleni_Povolenky2020 = Me.Relations("Cleni_Povolenky2020")
    End Sub
    
End Class
