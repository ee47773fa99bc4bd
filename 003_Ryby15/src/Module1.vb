Module Module1

    ' Databáze, rok a program
    Public AdresaDatabaze As String
    Public AdresaLicence As String
    Public Letopocet As Integer
    Public MaxLetopocet As Integer
    Public VerzeProgramu As Integer
    Public VyhledaniParametru As Boolean
    Public AktivaceParametr1 As Boolean
    Public TestCiselniku As String
    Public MenuAkce As String
    Public CislovatPovolenky As Integer
    Public VolbaPrenosuDat As String
    Public DataA(12) As Integer
    Public DataB(12) As Integer

    ' Licence
    Public LicenceCislo As Integer
    Public LicenceCisloMO As Integer
    Public LicencePocetClenuMO As Integer
    Public LicenceRokPlatnosti As Integer
    Public LicenceDatum As Date
    Public LicenceUzivatel As String

    ' Tiskové sestavy
    Public CisloSestavy As Integer
    Public PopisSestavy As String
    Public NadpisSestavy As String
    Public PopisFiltruBrigad As String
    Public AdresaDoruceni As String
    Public AdresaZpatecni As String

    ' Dotazy připravené filtry
    Public SQLKartyClenu As String
    Public SQLTiskClenu As String
    Public SQLTiskAdresy As String
    Public SQLFiltrPrukazu As String
    Public SQLTiskBrigad As String
    Public SQLTiskHodnoceni As String
    Public SQLPovolenky As String
    Public SQLUlovkyClena As String
    Public SQLNactiHosta As String
    Public SQLUlovky As String
    Public SQLTiskSumare As String
    Public SQLMimoradneUlovky As String
    Public SQLTiskPlatby As String
    Public SQLKontrolyRS As String
    Public SQLCiselnikRS As String
    Public SQLTiskClenoveRS As String
    Public SQLPrestupky As String
    Public SQLPrestupekTisk As String
    Public SQLMajetek As String
    Public SQLTiskMajetku As String
    Public SQLPosta As String
    Public SQLTiskKnihaPosty As String
    Public SQLZarybneni As String
    Public SQLZarybnovaciPlan As String

    ' Filtr karet členů
    Public ParametrySQLCleni(26) As Integer
    Public ParametrSkupina As String

    ' Přenos údajů člena mezi formuláři
    Public PrenosClena As String
    Public HledanyClenID As Long
    Public HledanaLegitimace As Long
    Public HledanaPlatba As String
    Public HledanaPovolenka As String
    Public PoziceKarty As Integer
    Public AkceIdentifikace As Char
    Public PrenosDatumNarozeni As Date
    Public PrenosListekCislo As String
    Public PrenosListekVydal As String
    Public PrenosListekPlatnost As String
    Public PrenosPovolenkaDrzitel As String
    Public PrenosPovolenkaLegitimace As String
    Public PrenosPovolenkaAdresa As String
    Public PrenosPovolenkaDatumNarozeni As Object
    Public PrenosPovolenkaListekCislo As String
    Public PrenosPovolenkaListekVydal As String
    Public PrenosPovolenkaListekPlatnost As String

    ' Brigádní povinnost podle skupin
    Public BrigadniPovinnost As Double
    Public BrigadyZadne As Double
    Public BrigadyInvalida As Double
    Public BrigadyZTP As Double
    Public BrigadyDuchodce As Double
    Public BrigadySponzor As Double
    Public BrigadyFunkcionar As Double
    Public BrigadyDite As Double
    Public BrigadyZena As Double
    Public BrigadyDorost As Double
    Public BrigadyOsvobozen As Double

    ' Povolenky a úlovky
    Public PametPovolenkuVydal As String
    Public RadekMRS As Integer
    Public ZRoku As Integer
    Public CisloKuponuPovolenky As String
    Public IDClenaUlovky As Long
    Public KlavesaUlovky As Char
    Public CisloChyby As Integer
    Public Akce As Integer
    Public Kuponek As String
    Public PrenosRevir As Long

    ' Export do ÚS
    Public CisloMO As String
    Public RokExportuUSO As String

    ' Členi a platby (karty členů, záznamy plateb)
    Public SQLPlatby As String

    ' Součty na otevřené kartě členů pro člena HledanaLegitimace po letech: brigádní hodiny, nevrácené
    ' sumáře úlovků (povolenky s Vraceno = False) a úlovky v ks / kg. Dokud karta není otevřená, nepíše nic.
    Public Sub DoplneniDat()
        Dim Karta As Form = Application.OpenForms("KartyClenu")
        If Karta Is Nothing Then Exit Sub
        Dim Spojeni As New OleDb.OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze)
        For Rok As Integer = 2014 To 2020
            Dim Brigady As Control = Karta.Controls.Find("lblBrigady" & Rok, True)(0)
            Dim Sumare As Control = Karta.Controls.Find("lblNevraceneSumare" & Rok, True)(0)
            Dim Ulovky As Control = Karta.Controls.Find("lblUlovky" & Rok, True)(0)
            Try
                Brigady.Text = Format(Soucty(Spojeni, "SELECT SUM(Hodiny) FROM Brigady" & Rok & " WHERE IDClena = ?")(0), "0.00")
                Sumare.Text = Soucty(Spojeni, "SELECT COUNT(*) FROM Povolenky" & Rok & " WHERE IDClena = ? AND Vraceno = False")(0)
                Dim KsKg() As Object = Soucty(Spojeni, "SELECT SUM(CelkemKS), SUM(CelkemKG) FROM Ulovky" & Rok & " WHERE IDClena = ?")
                Ulovky.Text = KsKg(0) & " / " & Format(KsKg(1), "0.0")
            Catch ex As Exception
                Brigady.Text = "" : Sumare.Text = "" : Ulovky.Text = ""
            End Try
        Next
    End Sub

    ' Hodnoty jediného řádku součtového dotazu na člena HledanaLegitimace, prázdný součet jako 0.
    Private Function Soucty(Spojeni As OleDb.OleDbConnection, Dotaz As String) As Object()
        Dim Adapter As New OleDb.OleDbDataAdapter(Dotaz, Spojeni)
        Adapter.SelectCommand.Parameters.Add("IDClena", OleDb.OleDbType.Integer).Value = HledanaLegitimace
        Dim Tabulka As New DataTable
        Adapter.Fill(Tabulka)
        Return Tabulka.Rows(0).ItemArray.Select(Function(Hodnota) If(IsDBNull(Hodnota), 0, Hodnota)).ToArray()
    End Function

    ' Při vypnutém sčítání (Parametr1 v Nastaveni) zůstanou součty na kartě člena prázdné
    Public Sub SmazaniDat()
        Dim Karta As Form = Application.OpenForms("KartyClenu")
        If Karta Is Nothing Then Exit Sub
        For Rok As Integer = 2014 To 2020
            For Each Nazev As String In {"lblBrigady", "lblNevraceneSumare", "lblUlovky"}
                Karta.Controls.Find(Nazev & Rok, True)(0).Text = ""
            Next
        Next
    End Sub

    ' Zápis vázaných prvků do řádků, jak ho při uložení dělá .NET (EndEdit zde prvky nečte): hodnota každého
    ' změněného vázaného prvku formuláře jde do svého řádku, hodnota, kterou nelze převést, zůstane v řádku, jaká byla.
    ' Prvek, který ukazuje hodnotu svého řádku, se nezapisuje, aby se řádek neoznačil za změněný.
    Public Sub ZapisVazeb(ByVal Formular As Control)
        For Each Vazba As Binding In Vazby(Formular)
            Try
                Dim Hodnota As Object = Vazba.BindingManagerBase.Current(Vazba.BindingMemberInfo.BindingField)
                If CStr(CallByName(Vazba.Control, Vazba.PropertyName, CallType.Get)) <> ComponentModel.TypeDescriptor.GetConverter(Hodnota).ConvertToString(Hodnota) Then Vazba.WriteValue()
            Catch ex As Exception
            End Try
        Next
        ' Mono zapíše pole do řádku i při zavírání, když se nezměnilo, a řádek pak platí za změněný; řádek, jehož hodnoty jsou
        ' stále ty uložené, změny nemá, jako v .NET.
        For Each Radek As DataRow In Vazby(Formular).Select(Function(Vazba) Vazba.BindingManagerBase).Distinct().Where(Function(Spravce) Spravce.Count > 0).Select(Function(Spravce) Spravce.Current).OfType(Of DataRowView)().Select(Function(Pohled) Pohled.Row).Distinct()
            If Radek.RowState = DataRowState.Modified AndAlso Radek.Table.Columns.Cast(Of DataColumn)().All(Function(Sloupec) Radek(Sloupec, DataRowVersion.Original).Equals(Radek(Sloupec))) Then Radek.RejectChanges()
        Next
    End Sub

    ' Ukončí editaci aktuálního řádku při zavírání formuláře; řádek, který tabulka nepřijme (např. delší text, než sloupec
    ' pojme), ohlásí a vrátí False, formulář pak zůstane otevřený.
    Public Function EditaceUkoncena(ByVal Zdroj As BindingSource) As Boolean
        Try
            Zdroj.EndEdit()
            Return True
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
            Return False
        End Try
    End Function

    ' Po odpovědi Ne na kolizi při uložení převezme kolizní řádek hodnoty z databáze, nebo zmizí, když ho databáze už nemá;
    ' ostatní řádky si své neuložené změny ponechají. Mono po změně jednoho řádku vázané prvky neobnoví, proto se obnoví zde.
    Public Sub HodnotyZDatabaze(ByVal Radek As DataRow, ByVal TabulkaDB As DataTable, ByVal Zdroj As BindingSource)
        Radek.RejectChanges()
        Dim RadekDB As DataRow = TabulkaDB.Rows.Find(Radek("ID"))
        If RadekDB IsNot Nothing Then Radek.Table.LoadDataRow(RadekDB.ItemArray, True) Else Radek.Table.Rows.Remove(Radek)
        Zdroj.ResetBindings(False)
    End Sub

    ' Prázdné pole zapíše do číselného nebo datového sloupce Null, jak to dělá .NET, a formulář lze opustit a zavřít.
    ' Seznam na prázdné hodnotě řádku nemá vybranou položku, jak to dělá .NET, takže klepnutí na položku zvolenou předtím ji zapíše;
    ' seznamy, které zapisují každou změnu hned (karty členů), zůstávají, jak jsou.
    Public Sub PrazdnaPole(ByVal Formular As Control)
        For Each Vazba As Binding In Vazby(Formular)
            AddHandler Vazba.Parse, AddressOf PrazdnaHodnota
            If TypeOf Vazba.Control Is ComboBox AndAlso Vazba.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation Then AddHandler Vazba.Format, AddressOf PrazdnyVyber
        Next
    End Sub

    Private Sub PrazdnaHodnota(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If "".Equals(e.Value) AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    Private Sub PrazdnyVyber(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsDBNull(e.Value) OrElse "".Equals(e.Value) Then CType(CType(sender, Binding).Control, ComboBox).SelectedIndex = -1
    End Sub

    ' Řádek přidaný přes zdroj vazeb formuláře (Nový) se stane aktuálním, jak to dělá .NET (AddNew zde zůstane na dosavadním řádku).
    Public Sub NovyRadekAktualni(ByVal Formular As Control)
        For Each Zdroj As BindingSource In Vazby(Formular).Select(Function(Vazba) Vazba.DataSource).OfType(Of BindingSource)().Distinct()
            AddHandler Zdroj.ListChanged, AddressOf NovyRadek
        Next
    End Sub

    Private Sub NovyRadek(ByVal sender As Object, ByVal e As ComponentModel.ListChangedEventArgs)
        Dim Zdroj As BindingSource = sender
        If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso CType(Zdroj(e.NewIndex), DataRowView).IsNew Then Zdroj.Position = e.NewIndex
    End Sub

    ' Vazby prvku a všech prvků v něm
    Private Function Vazby(ByVal Prvek As Control) As IEnumerable(Of Binding)
        Return Prvek.DataBindings.Cast(Of Binding)().Concat(Prvek.Controls.Cast(Of Control)().SelectMany(Function(Dalsi) Vazby(Dalsi)))
    End Function

End Module
