Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class CleniDataTable
        Inherits Global.System.Data.TypedTableBase(Of CleniRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLegitimace = MyBase.Columns("Legitimace")
            Me.columnTitulPred = MyBase.Columns("TitulPred")
            Me.columnTitulZa = MyBase.Columns("TitulZa")
            Me.columnJmeno = MyBase.Columns("Jmeno")
            Me.columnPrijmeni = MyBase.Columns("Prijmeni")
            Me.columnDatumNarozeni = MyBase.Columns("DatumNarozeni")
            Me.columnSkupina2014 = MyBase.Columns("Skupina2014")
            Me.columnSkupina2015 = MyBase.Columns("Skupina2015")
            Me.columnSkupina2016 = MyBase.Columns("Skupina2016")
            Me.columnSkupina2017 = MyBase.Columns("Skupina2017")
            Me.columnSkupina2018 = MyBase.Columns("Skupina2018")
            Me.columnSkupina2019 = MyBase.Columns("Skupina2019")
            Me.columnSkupina2020 = MyBase.Columns("Skupina2020")
            Me.columnVekovaSkupina2014 = MyBase.Columns("VekovaSkupina2014")
            Me.columnVekovaSkupina2015 = MyBase.Columns("VekovaSkupina2015")
            Me.columnVekovaSkupina2016 = MyBase.Columns("VekovaSkupina2016")
            Me.columnVekovaSkupina2017 = MyBase.Columns("VekovaSkupina2017")
            Me.columnVekovaSkupina2018 = MyBase.Columns("VekovaSkupina2018")
            Me.columnVekovaSkupina2019 = MyBase.Columns("VekovaSkupina2019")
            Me.columnVekovaSkupina2020 = MyBase.Columns("VekovaSkupina2020")
            Me.columnStavClenstvi2014 = MyBase.Columns("StavClenstvi2014")
            Me.columnStavClenstvi2015 = MyBase.Columns("StavClenstvi2015")
            Me.columnStavClenstvi2016 = MyBase.Columns("StavClenstvi2016")
            Me.columnStavClenstvi2017 = MyBase.Columns("StavClenstvi2017")
            Me.columnStavClenstvi2018 = MyBase.Columns("StavClenstvi2018")
            Me.columnStavClenstvi2019 = MyBase.Columns("StavClenstvi2019")
            Me.columnStavClenstvi2020 = MyBase.Columns("StavClenstvi2020")
            Me.columnBrigadniVyuziti = MyBase.Columns("BrigadniVyuziti")
            Me.columnBrigadniOmezeni2014 = MyBase.Columns("BrigadniOmezeni2014")
            Me.columnBrigadniOmezeni2015 = MyBase.Columns("BrigadniOmezeni2015")
            Me.columnBrigadniOmezeni2016 = MyBase.Columns("BrigadniOmezeni2016")
            Me.columnBrigadniOmezeni2017 = MyBase.Columns("BrigadniOmezeni2017")
            Me.columnBrigadniOmezeni2018 = MyBase.Columns("BrigadniOmezeni2018")
            Me.columnBrigadniOmezeni2019 = MyBase.Columns("BrigadniOmezeni2019")
            Me.columnBrigadniOmezeni2020 = MyBase.Columns("BrigadniOmezeni2020")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnMesto = MyBase.Columns("Mesto")
            Me.columnPlatceBrigad = MyBase.Columns("PlatceBrigad")
            Me.columnZena = MyBase.Columns("Zena")
            Me.columnZnacka = MyBase.Columns("Znacka")
            Me.columnListekVydal = MyBase.Columns("ListekVydal")
            Me.columnListekCislo = MyBase.Columns("ListekCislo")
            Me.columnListekPlatnost = MyBase.Columns("ListekPlatnost")
            Me.columnZnamka2014 = MyBase.Columns("Znamka2014")
            Me.columnZnamka2015 = MyBase.Columns("Znamka2015")
            Me.columnZnamka2016 = MyBase.Columns("Znamka2016")
            Me.columnZnamka2017 = MyBase.Columns("Znamka2017")
            Me.columnZnamka2018 = MyBase.Columns("Znamka2018")
            Me.columnZnamka2019 = MyBase.Columns("Znamka2019")
            Me.columnZnamka2020 = MyBase.Columns("Znamka2020")
            Me.columnUlice = MyBase.Columns("Ulice")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnClenOdRoku = MyBase.Columns("ClenOdRoku")
            Me.columnPSC = MyBase.Columns("PSC")
            Me.columnUpozorneni = MyBase.Columns("Upozorneni")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLegitimace = New Global.System.Data.DataColumn("Legitimace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegitimace)
            Me.columnTitulPred = New Global.System.Data.DataColumn("TitulPred", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulPred)
            Me.columnTitulZa = New Global.System.Data.DataColumn("TitulZa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulZa)
            Me.columnJmeno = New Global.System.Data.DataColumn("Jmeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJmeno)
            Me.columnPrijmeni = New Global.System.Data.DataColumn("Prijmeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrijmeni)
            Me.columnDatumNarozeni = New Global.System.Data.DataColumn("DatumNarozeni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumNarozeni)
            Me.columnSkupina2014 = New Global.System.Data.DataColumn("Skupina2014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina2014)
            Me.columnSkupina2015 = New Global.System.Data.DataColumn("Skupina2015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina2015)
            Me.columnSkupina2016 = New Global.System.Data.DataColumn("Skupina2016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina2016)
            Me.columnSkupina2017 = New Global.System.Data.DataColumn("Skupina2017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina2017)
            Me.columnSkupina2018 = New Global.System.Data.DataColumn("Skupina2018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina2018)
            Me.columnSkupina2019 = New Global.System.Data.DataColumn("Skupina2019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina2019)
            Me.columnSkupina2020 = New Global.System.Data.DataColumn("Skupina2020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkupina2020)
            Me.columnVekovaSkupina2014 = New Global.System.Data.DataColumn("VekovaSkupina2014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVekovaSkupina2014)
            Me.columnVekovaSkupina2015 = New Global.System.Data.DataColumn("VekovaSkupina2015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVekovaSkupina2015)
            Me.columnVekovaSkupina2016 = New Global.System.Data.DataColumn("VekovaSkupina2016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVekovaSkupina2016)
            Me.columnVekovaSkupina2017 = New Global.System.Data.DataColumn("VekovaSkupina2017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVekovaSkupina2017)
            Me.columnVekovaSkupina2018 = New Global.System.Data.DataColumn("VekovaSkupina2018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVekovaSkupina2018)
            Me.columnVekovaSkupina2019 = New Global.System.Data.DataColumn("VekovaSkupina2019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVekovaSkupina2019)
            Me.columnVekovaSkupina2020 = New Global.System.Data.DataColumn("VekovaSkupina2020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVekovaSkupina2020)
            Me.columnStavClenstvi2014 = New Global.System.Data.DataColumn("StavClenstvi2014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavClenstvi2014)
            Me.columnStavClenstvi2015 = New Global.System.Data.DataColumn("StavClenstvi2015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavClenstvi2015)
            Me.columnStavClenstvi2016 = New Global.System.Data.DataColumn("StavClenstvi2016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavClenstvi2016)
            Me.columnStavClenstvi2017 = New Global.System.Data.DataColumn("StavClenstvi2017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavClenstvi2017)
            Me.columnStavClenstvi2018 = New Global.System.Data.DataColumn("StavClenstvi2018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavClenstvi2018)
            Me.columnStavClenstvi2019 = New Global.System.Data.DataColumn("StavClenstvi2019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavClenstvi2019)
            Me.columnStavClenstvi2020 = New Global.System.Data.DataColumn("StavClenstvi2020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStavClenstvi2020)
            Me.columnBrigadniVyuziti = New Global.System.Data.DataColumn("BrigadniVyuziti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniVyuziti)
            Me.columnBrigadniOmezeni2014 = New Global.System.Data.DataColumn("BrigadniOmezeni2014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniOmezeni2014)
            Me.columnBrigadniOmezeni2015 = New Global.System.Data.DataColumn("BrigadniOmezeni2015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniOmezeni2015)
            Me.columnBrigadniOmezeni2016 = New Global.System.Data.DataColumn("BrigadniOmezeni2016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniOmezeni2016)
            Me.columnBrigadniOmezeni2017 = New Global.System.Data.DataColumn("BrigadniOmezeni2017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniOmezeni2017)
            Me.columnBrigadniOmezeni2018 = New Global.System.Data.DataColumn("BrigadniOmezeni2018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniOmezeni2018)
            Me.columnBrigadniOmezeni2019 = New Global.System.Data.DataColumn("BrigadniOmezeni2019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniOmezeni2019)
            Me.columnBrigadniOmezeni2020 = New Global.System.Data.DataColumn("BrigadniOmezeni2020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrigadniOmezeni2020)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnMesto = New Global.System.Data.DataColumn("Mesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesto)
            Me.columnPlatceBrigad = New Global.System.Data.DataColumn("PlatceBrigad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlatceBrigad)
            Me.columnZena = New Global.System.Data.DataColumn("Zena", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena)
            Me.columnZnacka = New Global.System.Data.DataColumn("Znacka", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnacka)
            Me.columnListekVydal = New Global.System.Data.DataColumn("ListekVydal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListekVydal)
            Me.columnListekCislo = New Global.System.Data.DataColumn("ListekCislo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListekCislo)
            Me.columnListekPlatnost = New Global.System.Data.DataColumn("ListekPlatnost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListekPlatnost)
            Me.columnZnamka2014 = New Global.System.Data.DataColumn("Znamka2014", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnamka2014)
            Me.columnZnamka2015 = New Global.System.Data.DataColumn("Znamka2015", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnamka2015)
            Me.columnZnamka2016 = New Global.System.Data.DataColumn("Znamka2016", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnamka2016)
            Me.columnZnamka2017 = New Global.System.Data.DataColumn("Znamka2017", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnamka2017)
            Me.columnZnamka2018 = New Global.System.Data.DataColumn("Znamka2018", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnamka2018)
            Me.columnZnamka2019 = New Global.System.Data.DataColumn("Znamka2019", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnamka2019)
            Me.columnZnamka2020 = New Global.System.Data.DataColumn("Znamka2020", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZnamka2020)
            Me.columnUlice = New Global.System.Data.DataColumn("Ulice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlice)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnClenOdRoku = New Global.System.Data.DataColumn("ClenOdRoku", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClenOdRoku)
            Me.columnPSC = New Global.System.Data.DataColumn("PSC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSC)
            Me.columnUpozorneni = New Global.System.Data.DataColumn("Upozorneni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpozorneni)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnLegitimace}, False))
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnLegitimace.Unique = True
            Me.columnTitulPred.MaxLength = 10
            Me.columnTitulZa.MaxLength = 10
            Me.columnJmeno.MaxLength = 25
            Me.columnPrijmeni.MaxLength = 25
            Me.columnSkupina2014.DefaultValue = CType("---", String)
            Me.columnSkupina2014.MaxLength = 20
            Me.columnSkupina2015.DefaultValue = CType("---", String)
            Me.columnSkupina2015.MaxLength = 20
            Me.columnSkupina2016.DefaultValue = CType("---", String)
            Me.columnSkupina2016.MaxLength = 20
            Me.columnSkupina2017.DefaultValue = CType("---", String)
            Me.columnSkupina2017.MaxLength = 20
            Me.columnSkupina2018.DefaultValue = CType("---", String)
            Me.columnSkupina2018.MaxLength = 20
            Me.columnSkupina2019.DefaultValue = CType("---", String)
            Me.columnSkupina2019.MaxLength = 20
            Me.columnSkupina2020.DefaultValue = CType("---", String)
            Me.columnSkupina2020.MaxLength = 20
            Me.columnVekovaSkupina2014.DefaultValue = CType("Dospělí", String)
            Me.columnVekovaSkupina2014.MaxLength = 10
            Me.columnVekovaSkupina2015.DefaultValue = CType("Dospělí", String)
            Me.columnVekovaSkupina2015.MaxLength = 10
            Me.columnVekovaSkupina2016.DefaultValue = CType("Dospělí", String)
            Me.columnVekovaSkupina2016.MaxLength = 10
            Me.columnVekovaSkupina2017.DefaultValue = CType("Dospělí", String)
            Me.columnVekovaSkupina2017.MaxLength = 10
            Me.columnVekovaSkupina2018.DefaultValue = CType("Dospělí", String)
            Me.columnVekovaSkupina2018.MaxLength = 10
            Me.columnVekovaSkupina2019.DefaultValue = CType("Dospělí", String)
            Me.columnVekovaSkupina2019.MaxLength = 10
            Me.columnVekovaSkupina2020.DefaultValue = CType("Dospělí", String)
            Me.columnVekovaSkupina2020.MaxLength = 10
            Me.columnStavClenstvi2014.DefaultValue = CType("---", String)
            Me.columnStavClenstvi2014.MaxLength = 10
            Me.columnStavClenstvi2015.DefaultValue = CType("---", String)
            Me.columnStavClenstvi2015.MaxLength = 10
            Me.columnStavClenstvi2016.DefaultValue = CType("---", String)
            Me.columnStavClenstvi2016.MaxLength = 10
            Me.columnStavClenstvi2017.DefaultValue = CType("---", String)
            Me.columnStavClenstvi2017.MaxLength = 10
            Me.columnStavClenstvi2018.DefaultValue = CType("---", String)
            Me.columnStavClenstvi2018.MaxLength = 10
            Me.columnStavClenstvi2019.DefaultValue = CType("---", String)
            Me.columnStavClenstvi2019.MaxLength = 10
            Me.columnStavClenstvi2020.DefaultValue = CType("---", String)
            Me.columnStavClenstvi2020.MaxLength = 10
            Me.columnBrigadniVyuziti.MaxLength = 50
            Me.columnBrigadniOmezeni2014.DefaultValue = CType("Žádné", String)
            Me.columnBrigadniOmezeni2014.MaxLength = 10
            Me.columnBrigadniOmezeni2015.DefaultValue = CType("Žádné", String)
            Me.columnBrigadniOmezeni2015.MaxLength = 10
            Me.columnBrigadniOmezeni2016.DefaultValue = CType("Žádné", String)
            Me.columnBrigadniOmezeni2016.MaxLength = 10
            Me.columnBrigadniOmezeni2017.DefaultValue = CType("Žádné", String)
            Me.columnBrigadniOmezeni2017.MaxLength = 10
            Me.columnBrigadniOmezeni2018.DefaultValue = CType("Žádné", String)
            Me.columnBrigadniOmezeni2018.MaxLength = 10
            Me.columnBrigadniOmezeni2019.DefaultValue = CType("Žádné", String)
            Me.columnBrigadniOmezeni2019.MaxLength = 10
            Me.columnBrigadniOmezeni2020.DefaultValue = CType("Žádné", String)
            Me.columnBrigadniOmezeni2020.MaxLength = 10
            Me.columnEmail.MaxLength = 30
            Me.columnTelefon.MaxLength = 30
            Me.columnMesto.MaxLength = 30
            Me.columnPlatceBrigad.DefaultValue = CType(False, Boolean)
            Me.columnZena.DefaultValue = CType(False, Boolean)
            Me.columnZnacka.DefaultValue = CType(False, Boolean)
            Me.columnListekVydal.MaxLength = 50
            Me.columnListekCislo.MaxLength = 15
            Me.columnListekPlatnost.MaxLength = 10
            Me.columnZnamka2014.DefaultValue = CType(False, Boolean)
            Me.columnZnamka2015.DefaultValue = CType(False, Boolean)
            Me.columnZnamka2016.DefaultValue = CType(False, Boolean)
            Me.columnZnamka2017.DefaultValue = CType(False, Boolean)
            Me.columnZnamka2018.DefaultValue = CType(False, Boolean)
            Me.columnZnamka2019.DefaultValue = CType(False, Boolean)
            Me.columnZnamka2020.DefaultValue = CType(False, Boolean)
            Me.columnUlice.MaxLength = 30
            Me.columnCP.MaxLength = 10
            Me.columnUpozorneni.MaxLength = 100
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewCleniRow() As CleniRow
            Return CType(Me.NewRow, CleniRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CleniRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CleniRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CleniRowChangedEvent) Is Nothing) Then
                RaiseEvent CleniRowChanged(Me, New CleniRowChangeEvent(CType(e.Row, CleniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CleniRowChangingEvent) Is Nothing) Then
                RaiseEvent CleniRowChanging(Me, New CleniRowChangeEvent(CType(e.Row, CleniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CleniRowDeletedEvent) Is Nothing) Then
                RaiseEvent CleniRowDeleted(Me, New CleniRowChangeEvent(CType(e.Row, CleniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CleniRowDeletingEvent) Is Nothing) Then
                RaiseEvent CleniRowDeleting(Me, New CleniRowChangeEvent(CType(e.Row, CleniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveCleniRow(ByVal row As CleniRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "CleniDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Brigady2014DataTable
        Inherits Global.System.Data.TypedTableBase(Of Brigady2014Row)

        Private columnID As Global.System.Data.DataColumn

        Private columnIDClena As Global.System.Data.DataColumn

        Private columnHodiny As Global.System.Data.DataColumn

        Private columnDatum As Global.System.Data.DataColumn

        Private columnFormaPlneni As Global.System.Data.DataColumn

        Private columnMisto As Global.System.Data.DataColumn

        Private columnPrace As Global.System.Data.DataColumn

        Private columnKontroloval As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Brigady2014"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IDClenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDClena
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Brigady2014RowChanging As Brigady2014RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Brigady2014RowChanged As Brigady2014RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Brigady2014RowDeleting As Brigady2014RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Brigady2014RowDeleted As Brigady2014RowChangeEventHandler

    End Class

End Class
