' Zarybnění (stocking plan, stocking records, their reports), Majetek (lookups, records, filter, report) and Pošta (post
' book, its report, the return address on envelopes). As in CiselnikyTests, Vypln and the answer to the closing
' question stand in for what Mono's Windows Forms leave out: a box typed in reaches its row when it is left or the form
' saves, and closing a form validates every bound box, which marks its row changed.
Public Class ZarybneniMajetekPostaTests

    ' Ostatní > Pošta > Záznamy pošty: the filter (on sent post where asked), Pokračuj, and the post book it opens.
    Private Shared Function KnihaPosty(Optional odeslana As Boolean = False) As Ryby15.KnihaPosty
        Dim filtr As New Ryby15.FiltrPosty()
        filtr.Show() : Zpracuj()
        filtr.RadioButton2.Checked = odeslana
        filtr.Button1.PerformClick()
        Zpracuj()
        Return Ryby15.My.MyProject.Forms.KnihaPosty
    End Function

    ' Values typed into bound boxes, each box left (Tab).
    Private Shared Sub Vypln(ParamArray pole() As Object)
        For i As Integer = 0 To pole.Length - 1 Step 2
            Napis(CType(pole(i), Control), CStr(pole(i + 1)))
        Next
    End Sub

    ' Each property lookup: a row typed in and saved reaches its table.
    <Fact>
    Public Sub CiselnikyMajetku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim osoby As New Ryby15.CiselnikMajetkuOsoby()
                     osoby.Show() : Zpracuj()
                     Novy(osoby.CiselnikMajetekOsobyBindingNavigator)
                     Vypln(osoby.OsobaTextBox, "Jan Novák")
                     osoby.CiselnikMajetekOsobyBindingNavigatorSaveItem.PerformClick()
                     Dim mista As New Ryby15.CiselnikMajetkuMista()
                     mista.Show() : Zpracuj()
                     Novy(mista.CiselnikMajetekMistaBindingNavigator)
                     Vypln(mista.MistoTextBox, "Klubovna")
                     mista.CiselnikMajetekMistaBindingNavigatorSaveItem.PerformClick()
                     Dim skupiny As New Ryby15.CiselnikMajetekSkupiny()
                     skupiny.Show() : Zpracuj()
                     Novy(skupiny.CiselnikMajetekSkupinyBindingNavigator)
                     Vypln(skupiny.SkupinaTextBox, "Stroje")
                     skupiny.CiselnikMajetekSkupinyBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena...", "Data uložena...", "Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Assert.Equal("Jan Novák", Tabulka(data, "SELECT Osoba FROM CiselnikMajetekOsoby").Rows(0)(0))
                 Assert.Equal("Klubovna", Tabulka(data, "SELECT Misto FROM CiselnikMajetekMista").Rows(0)(0))
                 Assert.Equal("Stroje", Tabulka(data, "SELECT Skupina FROM CiselnikMajetekSkupiny").Rows(0)(0))
             End Sub)
    End Sub

    ' A property item recorded through the filter's records window, then found by the filter on its person.
    <Fact>
    Public Sub MajetekZaznamAFiltr()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikMajetekOsoby (Osoba) VALUES ('Jan Novák'), ('Petr Malý')")
                 Sql(data, "INSERT INTO CiselnikMajetekMista (Misto) VALUES ('Klubovna')")
                 Sql(data, "INSERT INTO CiselnikMajetekSkupiny (Skupina) VALUES ('Stroje')")
                 Sql(data, "INSERT INTO Majetek (Nazev, InventarniCislo, Skupina, Misto, Osoba) VALUES ('Loďka', 'M-002', 'Stroje', 'Klubovna', 'Petr Malý')")
                 ' The question on closing (see the top) is answered No.
                 Using dialogy As New Dialogy("OK", "No")
                     Dim filtr As New Ryby15.FiltrMajetku()
                     filtr.Show() : Zpracuj()
                     filtr.Button1.PerformClick()
                     Dim zaznamy As Ryby15.ZaznamyMajetku = Ryby15.My.MyProject.Forms.ZaznamyMajetku
                     Zpracuj()
                     Assert.Equal(1, zaznamy.MajetekBindingSource.Count)
                     Novy(zaznamy.MajetekBindingNavigator)
                     Vypln(zaznamy.NazevTextBox, "Sekačka", zaznamy.InventarniCisloTextBox, "M-001", zaznamy.MistoComboBox, "Klubovna",
                           zaznamy.SkupinaComboBox, "Stroje", zaznamy.OsobaComboBox, "Jan Novák", zaznamy.DatumPorizeniTextBox, "1.5.2014",
                           zaznamy.KusuTextBox, "2", zaznamy.MernáJednotkaComboBox, "ks", zaznamy.CenaZaJednotkuTextBox, "4500,50")
                     zaznamy.MajetekBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                     zaznamy.Close()

                     filtr = New Ryby15.FiltrMajetku()
                     filtr.Show() : Zpracuj()
                     filtr.ComboBoxOsoba.Text = "Jan Novák"
                     filtr.Button1.PerformClick()
                     zaznamy = Ryby15.My.MyProject.Forms.ZaznamyMajetku
                     Zpracuj()
                     Assert.Equal(1, zaznamy.MajetekBindingSource.Count)
                     Assert.Equal("Sekačka", zaznamy.NazevTextBox.Text)
                     Assert.Equal("M-001", zaznamy.ComboBoxNajdiCislo.Items(0))
                 End Using
                 Assert.Equal(2L, Tabulka(data, "SELECT COUNT(*) FROM Majetek").Rows(0)(0))
                 Dim radek As DataRow = Tabulka(data, "SELECT Nazev, InventarniCislo, Skupina, DatumPorizeni, Kusu, MernáJednotka, CenaZaJednotku, Misto, Osoba FROM Majetek WHERE Osoba = 'Jan Novák'").Rows(0)
                 Assert.Equal({"Sekačka", "M-001", "Stroje", New Date(2014, 5, 1), 2, "ks", 4500.5D, "Klubovna", "Jan Novák"}, radek.ItemArray)
             End Sub)
    End Sub

    ' An item whose inventory number is longer than its column: saving and closing say so and the records stay open.
    ' Typed in again while the database file is gone: the save on closing fails and the records stay open with the
    ' item; with the file back, closing saves it.
    <Fact>
    Public Sub MajetekNeulozenyPriZavreniZustaneOtevreny()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy("OK", "OK", "Yes", "OK", "Yes")
                     Dim filtr As New Ryby15.FiltrMajetku()
                     filtr.Show() : Zpracuj()
                     filtr.Button1.PerformClick()
                     Dim zaznamy As Ryby15.ZaznamyMajetku = Ryby15.My.MyProject.Forms.ZaznamyMajetku
                     Zpracuj()
                     Novy(zaznamy.MajetekBindingNavigator)
                     Vypln(zaznamy.NazevTextBox, "Sekačka", zaznamy.InventarniCisloTextBox, "M-001-ABCDEFGHIJKLMNOP")
                     zaznamy.MajetekBindingNavigatorSaveItem.PerformClick()
                     zaznamy.Close()
                     Assert.True(zaznamy.Visible)
                     Assert.Equal(2, dialogy.Zpravy.Where(Function(z) z.StartsWith("Chyba při pokusu o uložení dat...")).Count())
                     Vypln(zaznamy.InventarniCisloTextBox, "M-001")
                     File.Move(data, data & ".pryc")
                     zaznamy.Close()
                     Assert.True(zaznamy.Visible)
                     File.Move(data & ".pryc", data)
                     zaznamy.Close()
                     Assert.False(zaznamy.Visible)
                     Assert.Equal("Data uložena...", dialogy.Zpravy.Last())
                 End Using
                 Assert.Equal("Sekačka|M-001", Radky(data, "SELECT Nazev, InventarniCislo FROM Majetek"))
             End Sub)
    End Sub

    ' The report TiskoveSestavy shows: its class, heading texts and rows.
    Private Shared Function Sestava() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim okno As Ryby15.TiskoveSestavy = Ryby15.My.MyProject.Forms.TiskoveSestavy
        Zpracuj()
        Dim vysledek = CType(okno.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        okno.Close()
        Return vysledek
    End Function

    ' Zarybnění > Zarybňovací plán: two stockings planned for a revír through the filter and saved, in this year.
    <Fact>
    Public Sub ZarybnovaciPlanDvaZaznamy()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Ryby15.Module1.CisloSestavy = 901
                     Dim filtr As New Ryby15.FiltrZarybnovaciPlan()
                     filtr.Show() : Zpracuj()
                     filtr.Button1.PerformClick()
                     Dim plan As Ryby15.ZarybnovaciPlan = Ryby15.My.MyProject.Forms.ZarybnovaciPlan
                     Zpracuj()
                     Assert.Equal("Zarybňovací plán na rok 2014", plan.Text)
                     For Each zaznam As String() In {New String() {"Kapr", "2", "500"}, New String() {"Štika", "1", "200"}}
                         Novy(plan.ZarybnovaciPlanBindingNavigator)
                         Vypln(plan.RevirTextBox, "411020", plan.PodrevirTextBox, "1", plan.RybaComboBox, zaznam(0), plan.VekComboBox, zaznam(1), plan.RybaKSTextBox, zaznam(2))
                         plan.ZarybnovaciPlanBindingNavigatorSaveItem.PerformClick()
                     Next
                     Assert.Equal({"Data uložena...", "Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Dim radky As DataTable = Tabulka(data, "SELECT Rok, Revir, Podrevir, Ryba, Vek, RybaKS FROM ZarybnovaciPlan ORDER BY RybaKS DESC")
                 Assert.Equal(2, radky.Rows.Count)
                 Assert.Equal({2014S, 411020, 1S, "Kapr", 2S, 500}, radky.Rows(0).ItemArray)
                 Assert.Equal({2014S, 411020, 1S, "Štika", 1S, 200}, radky.Rows(1).ItemArray)
             End Sub)
    End Sub

    ' Zarybnění > Nasazení ryb: the filter with 911 opens the stocking records, where one stocking done is recorded.
    <Fact>
    Public Sub ZarybneniZaznam()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Ryby15.Module1.CisloSestavy = 911
                     Dim filtr As New Ryby15.FiltrZarybnovaciPlan()
                     filtr.Show() : Zpracuj()
                     filtr.Button1.PerformClick()
                     Dim zaznamy As Ryby15.ZaznamyZarybneni = Ryby15.My.MyProject.Forms.ZaznamyZarybneni
                     Zpracuj()
                     Assert.Equal("Záznamy zarybnění na rok 2014", zaznamy.Text)
                     Novy(zaznamy.ZarybneniBindingNavigator)
                     Vypln(zaznamy.RevirTextBox, "411020", zaznamy.PodrevirTextBox, "1", zaznamy.DatumTextBox, "15.4.2014", zaznamy.RybaComboBox, "Kapr",
                           zaznamy.VekComboBox, "2", zaznamy.RybaKSTextBox, "450", zaznamy.RybaKGTextBox, "180,5", zaznamy.RybaCenaTextBox, "12000")
                     zaznamy.ZarybneniBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Assert.Equal({2014S, 411020, 1S, New Date(2014, 4, 15), "Kapr", 2S, 450, 180.5, 12000D},
                              Tabulka(data, "SELECT Rok, Revir, Podrevir, Datum, Ryba, Vek, RybaKS, RybaKG, RybaCena FROM Zarybneni").Rows(0).ItemArray)
             End Sub)
    End Sub

    ' A stocking record another user deletes while it is edited here: the save shows the conflict and, answered No,
    ' is cancelled.
    <Fact>
    Public Sub ZarybneniSmazaneJinymUzivatelem()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Zarybneni (Rok, Revir, Podrevir, Datum, Ryba, Vek, RybaKS) VALUES (2014, 411020, 1, @1, 'Kapr', 2, 450)", New Date(2014, 4, 15))
                 Using dialogy As New Dialogy("No")
                     Ryby15.Module1.CisloSestavy = 911
                     Dim filtr As New Ryby15.FiltrZarybnovaciPlan()
                     filtr.Show() : Zpracuj()
                     filtr.Button1.PerformClick()
                     Dim zaznamy As Ryby15.ZaznamyZarybneni = Ryby15.My.MyProject.Forms.ZaznamyZarybneni
                     Zpracuj()
                     Sql(data, "DELETE FROM Zarybneni")
                     Vypln(zaznamy.RybaKSTextBox, "500")
                     zaznamy.ZarybneniBindingNavigatorSaveItem.PerformClick()
                     Assert.StartsWith("Aktuální stav databáze: " & vbCrLf, dialogy.Zpravy(0))
                     Assert.Equal("Uložení dta bylo zrušeno!", dialogy.Zpravy(1))
                 End Using
                 Assert.Equal(0L, Tabulka(data, "SELECT COUNT(*) FROM Zarybneni").Rows(0)(0))
             End Sub)
    End Sub

    ' The stocking report (911, CRZarybneni) lists what was stocked; the management overview (921) sets each planned
    ' line beside what was stocked, for the chosen revír only.
    <Fact>
    Public Sub ZarybneniSestavy()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO ZarybnovaciPlan (Rok, Revir, Podrevir, Ryba, Vek, RybaKS) VALUES (2014, 411020, 1, 'Kapr', 2, 500), (2014, 411020, 1, 'Štika', 1, 200), (2014, 411021, 0, 'Lín', 1, 80), (2013, 411020, 1, 'Kapr', 2, 999)")
                 Sql(data, "INSERT INTO Zarybneni (Rok, Revir, Podrevir, Datum, Ryba, Vek, RybaKS, RybaKG, RybaCena) VALUES (2014, 411020, 1, @1, 'Kapr', 2, 450, 180.5, 12000), (2013, 411020, 1, @2, 'Kapr', 2, 300, 100, 8000)", New Date(2014, 4, 15), New Date(2013, 4, 15))
                 Using dialogy As New Dialogy()
                     Dim tisk As New Ryby15.FiltrTiskZarybnění()
                     tisk.Show() : Zpracuj()
                     tisk.Button1.PerformClick()
                     Dim nasazeni = Sestava()
                     Assert.IsType(Of Ryby15.CRZarybneni)(nasazeni)
                     Assert.Equal(911, Ryby15.Module1.CisloSestavy)
                     Assert.Equal("Zarybnění v roce 2014", Ryby15.Module1.PopisSestavy)
                     Dim radky As DataTable = nasazeni.DataSource
                     Assert.Equal(1, radky.Rows.Count)
                     Assert.Equal({"Kapr", 450L}, {radky.Rows(0)("Ryba"), CLng(radky.Rows(0)("RybaKS"))})

                     Ryby15.Module1.CisloSestavy = 921
                     Dim prehled As New Ryby15.FiltrTiskZarybnovaciPlan()
                     prehled.Show() : Zpracuj()
                     Assert.Equal({"vše", "411020", "411021"}, prehled.ComboBoxRevir.Items.Cast(Of String)())
                     prehled.ComboBoxRevir.Text = "411020"
                     prehled.Button1.PerformClick()
                     radky = Sestava().DataSource
                     Assert.Equal("Přehled hospodaření - zarybňovací plán a zarybnění v roce 2014, revír 411020", Ryby15.Module1.PopisSestavy)
                     Assert.Equal(2, radky.Rows.Count)
                     Assert.Equal({"Kapr", 500L, 450L}, {radky.Rows(0)("Ryba"), CLng(radky.Rows(0)("PlanovanoKS")), CLng(radky.Rows(0)("VysazenoKS"))})
                     Assert.Equal({"Štika", 200L, 0L}, {radky.Rows(1)("Ryba"), CLng(radky.Rows(1)("PlanovanoKS")), CLng(radky.Rows(1)("VysazenoKS"))})
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Tiskové sestavy majetku, full report (802): every item, in its report class, sorted by inventory number.
    <Fact>
    Public Sub MajetekUplnaSestava()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikMajetekOsoby (Osoba) VALUES ('Jan Novák')")
                 Sql(data, "INSERT INTO CiselnikMajetekMista (Misto) VALUES ('Klubovna')")
                 Sql(data, "INSERT INTO CiselnikMajetekSkupiny (Skupina) VALUES ('Stroje')")
                 Sql(data, "INSERT INTO Majetek (Nazev, InventarniCislo, Skupina, Misto, Osoba, Kusu, CenaZaJednotku) VALUES ('Sekačka', 'M-002', 'Stroje', 'Klubovna', 'Jan Novák', 1, 4500), ('Loďka', 'M-001', 'Lodě', 'Sklad', 'Petr Malý', 2, 9000)")
                 Using dialogy As New Dialogy()
                     Dim filtr As New Ryby15.FiltrTiskMajetku()
                     filtr.Show() : Zpracuj()
                     filtr.RadioButtonA2.Checked = True
                     filtr.Button1.PerformClick()
                     Dim report = Sestava()
                     Assert.IsType(Of Ryby15.CRUplnaSestavaMajetku)(report)
                     Assert.Equal({"M-001", "M-002"}, report.DataSource.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("InventarniCislo"))))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Tisková sestava pošty: the post book for a date range, both ends included, received and sent post named.
    <Fact>
    Public Sub KnihaPostyZaObdobi()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 For Each zaznam As Object() In {New Object() {"A", New Date(2014, 1, 1), 1}, New Object() {"B", New Date(2014, 6, 30), 0},
                                                 New Object() {"C", New Date(2014, 7, 1), 1}, New Object() {"D", New Date(2013, 12, 31), 1}}
                     Sql(data, "INSERT INTO Posta (Adresa1, Doruceno, Dorucena, Odeslana) VALUES (@1, @2, @3, 1 - @3)", zaznam)
                 Next
                 Using dialogy As New Dialogy()
                     Dim filtr As New Ryby15.FiltrTiskKnihaPosty()
                     filtr.Show() : Zpracuj()
                     filtr.TextBox1.Text = "1.1.2014"
                     filtr.TextBox2.Text = "30.6.2014"
                     filtr.RadioButton3.Checked = True
                     filtr.Button1.PerformClick()
                     Dim radky As DataTable = Sestava().DataSource
                     Assert.Equal("Kniha pošty za období od 1.1.2014 do 30.6.2014", Ryby15.Module1.NadpisSestavy)
                     Assert.Equal({"A Doručená", "B Odeslaná"}, radky.Rows.Cast(Of DataRow).Select(Function(r) r("Adresa1") & " " & r("Druh")))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' A double click on the first row of a window's grid, as the user chooses a row there.
    Private Shared Sub DvojklikNaPrvniRadek(okno As Form)
        Dim mrizka As DataGridView = okno.Controls.Find("PostaDataGridView", True).OfType(Of DataGridView).Single()
        mrizka.CurrentCell = mrizka.Rows(0).Cells(0)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(mrizka, {New DataGridViewCellEventArgs(0, 0)})
    End Sub

    ' Záznamy pošty: the filter opens the post book, where a new record takes its address from an earlier record
    ' (Vložit adresu) and its content from the list of contents (Vložit obsah), and is saved in Posta.
    <Fact>
    Public Sub KnihaPostyAdresaAObsahZDrivejsiPosty()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Posta (Adresa1, Adresa2, PSC, Obsah, Doruceno, Dorucena, Odeslana) VALUES ('Obec Lhota', 'Náves 1', '39701', 'Žádost o dotaci', @1, 1, 0)", New Date(2013, 3, 1))
                 Using dialogy As New Dialogy()
                     dialogy.JinyFormular = AddressOf DvojklikNaPrvniRadek
                     Dim kniha As Ryby15.KnihaPosty = KnihaPosty()
                     Novy(kniha.PostaBindingNavigator)
                     kniha.VložitAdresuToolStripMenuItem.PerformClick()
                     kniha.VložitObsahToolStripMenuItem.PerformClick()
                     Vypln(kniha.DorucenoTextBox, "2.6.2014", kniha.CJNaseTextBox, "12/2014")
                     kniha.PostaBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Assert.Equal({"Obec Lhota", "Náves 1", "39701", "Žádost o dotaci", New Date(2014, 6, 2), "12/2014", True, "Obyčejně"},
                              Tabulka(data, "SELECT Adresa1, Adresa2, PSC, Obsah, Doruceno, CJNase, Dorucena, ZpusobDoruceni FROM Posta WHERE ID = 2").Rows(0).ItemArray)
             End Sub)
    End Sub

    ' A second letter typed after "+" is a new row: the letter that was current stays as it was.
    <Fact>
    Public Sub KnihaPostyNovyDopisVedlePrvniho()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Posta (CJNase, Obsah, Doruceno, Dorucena, Odeslana) VALUES ('1/2014', 'Prvni dopis', @1, 1, 0)", Today)
                 Using dialogy As New Dialogy()
                     Dim kniha As Ryby15.KnihaPosty = KnihaPosty()
                     Novy(kniha.PostaBindingNavigator)
                     kniha.CJNaseTextBox.Text = "2/2014"
                     kniha.ObsahTextBox.Text = "Druhy dopis"
                     kniha.DorucenoTextBox.Text = Today.ToShortDateString()
                     kniha.PostaBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Assert.Equal("1/2014|Prvni dopis; 2/2014|Druhy dopis", Radky(data, "SELECT CJNase, Obsah FROM Posta ORDER BY ID"))
             End Sub)
    End Sub

    ' An outgoing letter typed into a new record, Odeslaná clicked and saved with the form's button: it is saved as sent
    ' only, and the Odeslaná filter finds it.
    <Fact>
    Public Sub KnihaPostyOdeslanyDopis()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ' The question on closing (see the top) is answered No, and asked once.
                 Using dialogy As New Dialogy("OK", "No", "No")
                     Dim kniha As Ryby15.KnihaPosty = KnihaPosty()
                     Novy(kniha.PostaBindingNavigator)
                     kniha.Adresa1TextBox.Text = "Obec Lhota"
                     kniha.DorucenoTextBox.Text = Today.ToShortDateString()
                     kniha.OdeslanaRadioButton.PerformClick()
                     kniha.PostaBindingNavigatorSaveItem.PerformClick()
                     kniha.Close()
                     Assert.Single(dialogy.Zpravy, "Byly provedeny změny v datatech. Mám změny uložit?")
                     kniha = KnihaPosty(True)
                     Assert.Equal("Obec Lhota", kniha.Adresa1TextBox.Text)
                 End Using
                 Assert.Equal("Obec Lhota|False|True", Radky(data, "SELECT Adresa1, Dorucena, Odeslana FROM Posta"))
             End Sub)
    End Sub

    ' Filtr on the post book with a save that fails (the data file out of reach): the book stays open with the new
    ' letter and the filter is not shown; closed once the file is back, it saves the letter.
    <Fact>
    Public Sub KnihaPostyNeulozenaZustaneOtevrena()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ' Yes to the question on closing and OK to the error; the question is asked once.
                 Using dialogy As New Dialogy("Yes", "OK")
                     Dim kniha As Ryby15.KnihaPosty = KnihaPosty()
                     Novy(kniha.PostaBindingNavigator)
                     Vypln(kniha.Adresa1TextBox, "Obec Lhota", kniha.DorucenoTextBox, "2.6.2014")
                     File.Move(data, data & ".pryc")
                     kniha.FiltrToolStripMenuItem.PerformClick()
                     File.Move(data & ".pryc", data)
                     Assert.True(kniha.Visible)
                     Assert.False(Application.OpenForms.OfType(Of Ryby15.FiltrPosty).Any())
                     kniha.Close()
                     Assert.Contains("database file", dialogy.Zpravy(1))
                 End Using
                 Assert.Equal("Obec Lhota", Radky(data, "SELECT Adresa1 FROM Posta"))
             End Sub)
    End Sub

    ' Zpáteční adresa saved, then Tisknout adresu on a post record: VolbaObalky offers the saved return address and,
    ' ticked, the envelope report (2011) shows it above the record's address.
    <Fact>
    Public Sub ObalkaZKnihyPostySeZpatecniAdresou()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Posta (Adresa1, Adresa2, PSC, Doruceno, Dorucena, Odeslana) VALUES ('Obec Lhota', 'Náves 1', '39701', @1, 0, 1)", Today)
                 Using dialogy As New Dialogy()
                     Dim zpatecni As New Ryby15.ZpatecniAdresa()
                     zpatecni.Show() : Zpracuj()
                     zpatecni.TextBox1.Text = "MO ČRS Test" & vbCrLf & "Hlavní 1"
                     zpatecni.Button1.PerformClick()
                     KnihaPosty(True).TisknoutAdresuToolStripMenuItem.PerformClick()
                     Dim obalka As Ryby15.VolbaObalky = Ryby15.My.MyProject.Forms.VolbaObalky
                     Zpracuj()
                     obalka.CheckBox1.Checked = True
                     obalka.Button1.PerformClick()
                     Zpracuj()
                     Dim prohlizec = Ryby15.My.MyProject.Forms.TiskoveSestavy.CrystalReportViewer1
                     Assert.Equal(2011, Ryby15.Module1.CisloSestavy)
                     Assert.Equal("MO ČRS Test" & vbCrLf & "Hlavní 1", prohlizec.Controls.OfType(Of Label).Single().Text)
                     Assert.Equal("Obec Lhota" & vbCrLf & "Náves 1" & vbCrLf & vbCrLf & vbCrLf & "39701",
                                  prohlizec.Controls.OfType(Of DataGridView).Single().Rows(0).Cells("AdresaDoruceni").Value)
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

End Class
