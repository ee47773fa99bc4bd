Imports Ryby15

' Úlovky: catch records, catch summaries, extraordinary catches, the import of catches from ÚS Ostrava.
Public Class UlovkyTests

    Private Shared Function Otevreno(Of T As Form)() As T
        Zpracuj()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function


    ' Three catch reports of 2014 on two districts.
    Private Shared Function DataUlovku() As String
        Dim data As String = NovaData15()
        Sql(data, "INSERT INTO CiselnikReviru (Cislo, Nazev) VALUES (471001, 'Odra'), (471002, 'Olše')")
        Sql(data, "INSERT INTO Ulovky2014 (IDClena, Kupon, Revir, Podrevir, Dochazky, KaprKS, KaprKG, CelkemKS, CelkemKG) VALUES " &
                  "(11, '600001400001', 471001, 0, 5, 2, 4.5, 2, 4.5), (12, '600001400002', 471002, 0, 1, 1, 2, 1, 2), (13, '600001400003', 471001, 0, 3, 3, 6, 3, 6)")
        Return data
    End Function

    ' Úlovky > Záznamy úlovků: the filter on one district opens its catch reports.
    <Fact>
    Public Sub ZaznamyUlovkuJednohoReviru()
        NaUI(Sub()
                 DataUlovku()
                 Using dialogy As New Dialogy()
                     Dim filtr As New FiltrUlovku()
                     filtr.Show()
                     Zpracuj()
                     Assert.Equal({"471001 - Odra", "471002 - Olše"}, filtr.ComboBoxReviry.Items.Cast(Of String))
                     filtr.RadioButtonB2.Checked = True
                     filtr.ComboBoxReviry.SelectedIndex = 0
                     filtr.Button1.PerformClick()
                     Dim okno As ZaznamyUlovku = Otevreno(Of ZaznamyUlovku)()
                     Assert.Equal({11, 13}, okno.Ulovky2014BindingSource.Cast(Of DataRowView).Select(Function(r) CInt(r("IDClena"))))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Záznamy úlovků: a catch changed in its boxes and saved with the form's button keeps the totals the form shows.
    <Fact>
    Public Sub ZaznamyUlovkuUloziSoucty()
        NaUI(Sub()
                 Dim data As String = DataUlovku()
                 Using dialogy As New Dialogy()
                     Dim filtr As New FiltrUlovku()
                     filtr.Show()
                     filtr.Button1.PerformClick()
                     Dim okno As ZaznamyUlovku = Otevreno(Of ZaznamyUlovku)()
                     okno.KaprKsTextBox.Text = "3"
                     okno.StikaKsTextBox.Text = "1"
                     okno.StikaKgTextBox.Text = "3"
                     Assert.Equal({"4 ", "7,50 "}, {okno.CelkemKsLabel.Text, okno.CelkemKgLabel.Text})
                     okno.Ulovky2014BindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Assert.Equal("3|4,5|1|3|4|7,5", Radky(data, "SELECT KaprKS, KaprKG, StikaKS, StikaKG, CelkemKS, CelkemKG FROM Ulovky2014 WHERE IDClena = 11"))
             End Sub)
    End Sub

    ' Záznamy úlovků closed with a save that fails (the row deleted meanwhile): the message shows and the form stays
    ' open with the edit; answering No then closes it.
    <Fact>
    Public Sub ZaznamyUlovkuNeulozeneZustanou()
        NaUI(Sub()
                 Dim data As String = DataUlovku()
                 Using dialogy As New Dialogy("Yes", "OK", "No")
                     Dim filtr As New FiltrUlovku()
                     filtr.Show()
                     filtr.Button1.PerformClick()
                     Dim okno As ZaznamyUlovku = Otevreno(Of ZaznamyUlovku)()
                     okno.KaprKsTextBox.Text = "3"
                     Sql(data, "DELETE FROM Ulovky2014 WHERE IDClena = 11")
                     okno.Close()
                     Assert.False(okno.IsDisposed)
                     Assert.Equal("3", okno.KaprKsTextBox.Text)
                     okno.Close()
                     Assert.True(okno.IsDisposed)
                     Assert.Equal("S daty pracuje jiný uživatel, proto je nelze uložit!", dialogy.Zpravy(1))
                 End Using
             End Sub)
    End Sub

    ' Záznamy úlovků filtered by member asks for one when none is picked; filtered by water type (MP: third digit
    ' of the district 1) it opens the catches on such districts.
    <Fact>
    Public Sub FiltrUlovkuBezClenaAPodleVody()
        NaUI(Sub()
                 DataUlovku()
                 Using dialogy As New Dialogy()
                     Dim filtr As New FiltrUlovku()
                     filtr.Show()
                     Zpracuj()
                     filtr.RadioButtonA2.Checked = True
                     filtr.Button1.PerformClick()
                     Assert.Equal({"Vyberte člena ze seznamu."}, dialogy.Zpravy)
                     filtr.RadioButtonA1.Checked = True
                     filtr.RadioButtonB3.Checked = True
                     filtr.ComboBoxVody.Text = "MP"
                     filtr.Button1.PerformClick()
                     Dim okno As ZaznamyUlovku = Otevreno(Of ZaznamyUlovku)()
                     Assert.Equal(3, okno.Ulovky2014BindingSource.Count)
                 End Using
             End Sub)
    End Sub

    ' Úlovky > Sumáře úlovků > za povolenky vydané ve vlastní MO, one district: report 501 gets its two reports,
    ' whose catches add up.
    <Fact>
    Public Sub SumarReviruSectiDvaVykazy()
        NaUI(Sub()
                 DataUlovku()
                 Using dialogy As New Dialogy()
                     Dim filtr As New FiltrTiskSumare()
                     filtr.Show()
                     filtr.CheckBox2.Checked = True
                     filtr.TextBox2.Text = "471001"
                     filtr.Button1.PerformClick()
                     Dim sestava As TiskoveSestavy = Otevreno(Of TiskoveSestavy)()
                     Assert.Equal(501, Ryby15.Module1.CisloSestavy)
                     Dim tabulka As DataTable = CType(sestava.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable)
                     Assert.Equal({"Odra", "Odra"}, tabulka.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("NazevReviru"))))
                     Assert.Equal(5.0, CDbl(tabulka.Compute("SUM(KaprKS)", "")))
                     Assert.Equal(10.5, CDbl(tabulka.Compute("SUM(KaprKG)", "")))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Úlovky > Mimořádné úlovky: a catch entered and saved; Sestava mimořádných úlovků for 2014 (503) lists it and
    ' leaves out the one of 2013.
    <Fact>
    Public Sub MimoradnyUlovekUlozenAVSestaveRoku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO MimoradneUlovky (Ryba, Hmotnost, Delka, Lovec, Revir, Datum) VALUES ('amur', 9, 90, 'Jan Starý', 471001, '2013-08-01 00:00:00')")
                 Using dialogy As New Dialogy()
                     Ryby15.Module1.CisloSestavy = 0
                     Dim filtr As New FiltrMimoradnychUlovku()
                     filtr.Show()
                     filtr.Button1.PerformClick()
                     Dim okno As MimoradneUlovky = Otevreno(Of MimoradneUlovky)()
                     okno.BindingNavigatorAddNewItem.PerformClick()
                     Dim pole() As Control = {okno.RybaComboBox, okno.HmotnostTextBox, okno.DelkaTextBox, okno.LovecTextBox, okno.RevirTextBox, okno.DatumTextBox}
                     Dim hodnoty() As String = {"kapr obecný", "12,5", "95", "Eva Nová", "471002", "14.06.2014"}
                     For i As Integer = 0 To pole.Length - 1
                         Napis(pole(i), hodnoty(i))
                     Next
                     okno.Close()
                     Assert.Equal({"Byly provedeny změny v datatech. Mám změny uložit?", "Data uložena..."}, dialogy.Zpravy)
                     Assert.Equal("kapr obecný|12,5|95|Eva Nová|471002|14.06.2014 0:00:00", Radky(data, "SELECT Ryba, Hmotnost, Delka, Lovec, Revir, Datum FROM MimoradneUlovky WHERE ID = 2"))

                     Ryby15.Module1.CisloSestavy = 503
                     filtr = New FiltrMimoradnychUlovku()
                     filtr.Show()
                     filtr.ComboBoxRok.Text = "2014"
                     filtr.Button1.PerformClick()
                     Dim sestava As TiskoveSestavy = Otevreno(Of TiskoveSestavy)()
                     Assert.Equal({"Eva Nová"}, sestava.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Lovec").Value)))
                     Assert.Contains("za období 2014", sestava.CrystalReportViewer1.Controls.OfType(Of Label)().Single().Text)
                     Assert.Equal(2, dialogy.Zpravy.Count)
                 End Using
             End Sub)
    End Sub

    ' An ÚS data file of 2014: a copy of the ExportUSO.mdb template named with its year, as the import reads it.
    Private Shared Function SouborUS() As String
        Dim soubor As String = Path.Combine(Docasne, Guid.NewGuid().ToString("N"), "Ulovky2014.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(soubor))
        File.Copy(Path.Combine(SlozkaTestu, "ExportUSO.mdb"), soubor)
        Return soubor
    End Function

    ' ÚS Ostrava > Import dat > Úlovky from a file of the ExportUSO format for 2014, for one district: the catches of
    ' other MOs add up in one row of the fictitious member 999999999; the own MO's (401) and other districts' stay out.
    ' A second import of the district is refused.
    <Fact>
    Public Sub ImportUlovkuJinychMO()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Ryby15.Module1.LicenceCisloMO = 401
                 Dim soubor As String = SouborUS()
                 Sql(soubor, "INSERT INTO Ulovky (MO_Porizeni, Revir, Dochazky, KodRyby, Ryba_KS, Ryba_KG) VALUES " &
                             "(402, 471001, 4, 1, 2, 3.5), (403, 471001, 2, 1, 1, 1.25), (403, 471001, 1, 9, 1, 2.4), (401, 471001, 6, 1, 5, 9), (402, 471002, 3, 1, 7, 8)")
                 Using dialogy As New Dialogy(soubor, "No")
                     Dim okno As New ImportUSOUlovky()
                     okno.Show()
                     Zpracuj()
                     Assert.Equal("Načíst data úlovků z/do roku 2014", okno.Button2.Text)
                     okno.TextBox1.Text = "471001"
                     okno.Button2.PerformClick()
                     Assert.Equal({"Před touto operací doporučujeme provést zálohu dat. Chcete ji provést?", "Hotovo"}, dialogy.Zpravy)
                 End Using
                 Assert.Equal("999999999|000001400000|471001|0|7|3|4,75|1|2,4|4|7,15",
                              Radky(data, "SELECT IDClena, Kupon, Revir, Podrevir, Dochazky, KaprKS, KaprKG, StikaKS, StikaKG, CelkemKS, CelkemKG FROM Ulovky2014"))

                 Using dialogy As New Dialogy(soubor, "No")
                     Dim okno As New ImportUSOUlovky()
                     okno.Show()
                     Zpracuj()
                     okno.TextBox1.Text = "471001"
                     okno.Button2.PerformClick()
                     Assert.StartsWith("Pro zadaný revír byla zjištěna přítomnost dat", dialogy.Zpravy(1))
                 End Using
                 Assert.Equal(1L, Tabulka(data, "SELECT COUNT(*) FROM Ulovky2014").Rows(0)(0))
             End Sub)
    End Sub

    ' Yes to the backup makes the backup only: where it cannot be written (here into a file, not a folder), the
    ' import does not run either.
    <Fact>
    Public Sub ImportPriNezdareneZaloze_NicNenacte()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Dim soubor As String = SouborUS()
                 Sql(soubor, "INSERT INTO Ulovky (MO_Porizeni, Revir, Dochazky, KodRyby, Ryba_KS, Ryba_KG) VALUES (402, 471001, 4, 1, 2, 3.5)")
                 Using dialogy As New Dialogy(soubor, "Yes", Path.Combine(soubor, "Data15.mdb"))
                     Dim okno As New ImportUSOUlovky()
                     okno.Show()
                     Zpracuj()
                     okno.TextBox1.Text = "471001"
                     okno.Button2.PerformClick()
                     Assert.Equal(2, dialogy.Zpravy.Count)
                     Assert.StartsWith("Nepodařilo se vytvořit zálohu databáze!", dialogy.Zpravy(1))
                 End Using
                 Assert.Equal(0L, Tabulka(data, "SELECT COUNT(*) FROM Ulovky2014").Rows(0)(0))
             End Sub)
    End Sub

    ' An issued permit of 2014 with its coupon.
    Private Shared Function DataPovolenky() As String
        Dim data As String = NovaData15()
        Sql(data, "INSERT INTO CiselnikReviru (Cislo, Nazev) VALUES (471001, 'Odra')")
        Sql(data, "INSERT INTO Povolenky2014 (IDClena, Drzitel, Kupon, Legitimace, Adresa, DatumNarozeni, Vraceno) VALUES (11, 'Jan Novák', '600001400001', 11, 'Opava', '1970-03-02 00:00:00', 0)")
        Return data
    End Function

    ' Povolenky > Vrácení výkazu úlovků: the coupon typed into KuponPovolenky (MenuAkce "K"); returns the form it
    ' leads to, NoveUlovky, or Nothing.
    Private Shared Function Kupon(cislo As String) As NoveUlovky
        Ryby15.Module1.MenuAkce = "K"
        Dim okno As New KuponPovolenky()
        okno.Show()
        okno.TextBox1.Text = cislo
        okno.Button1.PerformClick()
        Zpracuj()
        Return Application.OpenForms.OfType(Of NoveUlovky)().SingleOrDefault()
    End Function

    Private Shared Sub Vyplnit(okno As NoveUlovky, ParamArray pole() As String)
        Dim boxy() As TextBox = {okno.RevirTextBox, okno.PodrevirTextBox, okno.DochazkyTextBox, okno.KaprKsTextBox, okno.KaprKgTextBox, okno.StikaKsTextBox, okno.StikaKgTextBox}
        For i As Integer = 0 To pole.Length - 1
            boxy(i).Text = pole(i)
        Next
    End Sub

    ' The catch report of an issued coupon with carp and pike, saved with "Uložit a další výkaz bez RS": a row of
    ' Ulovky2014 with the totals, the permit marked returned, and the coupon form again for the next report.
    <Fact>
    Public Sub VraceniVykazuUlovku()
        NaUI(Sub()
                 Dim data As String = DataPovolenky()
                 Using dialogy As New Dialogy()
                     Dim okno As NoveUlovky = Kupon("600001400001")
                     Assert.Equal("Jan Novák, 11, 02.03.1970, Opava, výkaz nevrácen", okno.LabelDrzitel.Text)
                     Vyplnit(okno, "471001", "0", "5", "2", "3,5", "1", "2,4")
                     Assert.Equal("Odra", okno.LabelRevir.Text)
                     Assert.Equal("3 ", okno.CelkemKsLabel.Text)
                     okno.UložitADalšíVýkazBezRS.PerformClick()
                     Assert.Empty(dialogy.Zpravy)
                     Assert.True(okno.IsDisposed)
                     Assert.Single(Application.OpenForms.OfType(Of KuponPovolenky)())
                 End Using
                 Assert.Equal("11|600001400001|471001|0|5|2|3,5|1|2,4|0|0|3|5,9",
                              Radky(data, "SELECT IDClena, Kupon, Revir, Podrevir, Dochazky, KaprKS, KaprKG, StikaKS, StikaKG, LinKS, LinKG, CelkemKS, CelkemKG FROM Ulovky2014"))
                 Assert.True(CBool(Tabulka(data, "SELECT Vraceno FROM Povolenky2014").Rows(0)(0)))
             End Sub)
    End Sub

    ' A coupon of 2014 that no permit has gets the code's message and no catch form.
    <Fact>
    Public Sub NeznamyKupon()
        NaUI(Sub()
                 DataPovolenky()
                 Using dialogy As New Dialogy()
                     Assert.Null(Kupon("600001400999"))
                     Assert.StartsWith("Číslo kuponu nebylo nalezeno ve vydaných povolenkách pro rok 2014!", dialogy.Zpravy.Single())
                 End Using
             End Sub)
    End Sub

    ' The coupon's checks: twelve digits, the year of processing in characters 6 and 7.
    <Fact>
    Public Sub KuponSpatnehoTvaruNeboRoku()
        NaUI(Sub()
                 DataPovolenky()
                 Using dialogy As New Dialogy()
                     Assert.Null(Kupon("6000014001"))
                     Assert.Null(Kupon("60000140000A"))
                     Assert.Null(Kupon("600001500001"))
                     Assert.Equal({"Chyba v zadání čísla kuponu povolenky!", "Chyba v zadání čísla kuponu povolenky!",
                                   "Rok platnosti zadaného čísla kuponu povolenky neodpovídá nastavenému roku zpracování!"}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' The catch form's rules: saving stays hidden while the district is out of range; a count without a weight is
    ' refused and nothing is saved; a permit already returned is pointed out; the demo saves at most ten reports.
    <Fact>
    Public Sub PravidlaVykazuUlovku()
        NaUI(Sub()
                 Dim data As String = DataPovolenky()
                 Using dialogy As New Dialogy()
                     Dim okno As NoveUlovky = Kupon("600001400001")
                     Vyplnit(okno, "371001", "0", "5")
                     Assert.False(okno.UložitADalšíVýkazBezRS.Available)
                     Vyplnit(okno, "471001", "0", "5", "2", "0")
                     Assert.True(okno.UložitADalšíVýkazBezRS.Available)
                     okno.UložitToolStripMenuItem.PerformClick()
                     okno.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.PerformClick()
                     Assert.Equal({"Chybné údaje u ryby kapr!", "Chybné údaje u ryby kapr!"}, dialogy.Zpravy)
                     Assert.False(okno.IsDisposed)
                     Assert.Equal(0L, Tabulka(data, "SELECT COUNT(*) FROM Ulovky2014").Rows(0)(0))
                     okno.Close()

                     Sql(data, "UPDATE Povolenky2014 SET Vraceno = 1")
                     For i As Integer = 1 To 10
                         Sql(data, "INSERT INTO Ulovky2014 (IDClena, Kupon) VALUES (@1, '600001400000')", i)
                     Next
                     dialogy.Zpravy.Clear()
                     okno = Kupon("600001400001")
                     Vyplnit(okno, "471001", "0", "5")
                     okno.UložitADalšíVýkazBezRS.PerformClick()
                     Assert.Equal(2, dialogy.Zpravy.Count)
                     Assert.StartsWith("POZOR, tato povolenka (výkaz úlovků a docházek) je již označena jako vrácená!", dialogy.Zpravy(0))
                     Assert.StartsWith("Lituji, ale aplikace běží v režimu demoverze", dialogy.Zpravy(1))
                 End Using
                 Assert.Equal(10L, Tabulka(data, "SELECT COUNT(*) FROM Ulovky2014").Rows(0)(0))
             End Sub)
    End Sub

    ' A district outside 400000-499999 (and a coupon prefix shorter than five digits) is refused by the summary
    ' filter, which then opens no report, and by the import, which then writes nothing.
    <Fact>
    Public Sub SpatneCisloReviru()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Dim soubor As String = SouborUS()
                 Using dialogy As New Dialogy(soubor, "No")
                     Dim import As New ImportUSOUlovky()
                     import.Show()
                     Zpracuj()
                     import.TextBox1.Text = "371001"
                     import.Button2.PerformClick()

                     Dim filtr As New FiltrTiskSumare()
                     filtr.Show()
                     filtr.CheckBox2.Checked = True
                     filtr.TextBox2.Text = "50000"
                     filtr.Button1.PerformClick()
                     filtr.TabControl1.SelectedIndex = 1
                     filtr.TextBox1.Text = "6000"
                     filtr.Button1.PerformClick()
                     Zpracuj()
                     Assert.Equal({"Před touto operací doporučujeme provést zálohu dat. Chcete ji provést?", "Chyba v čísle revíru!",
                                   "Chyba v čísle revíru!", "Je třeba zadat první pětičíslí kuónů!"}, dialogy.Zpravy)
                     Assert.Empty(Application.OpenForms.OfType(Of TiskoveSestavy)())
                 End Using
                 Assert.Equal(0L, Tabulka(data, "SELECT COUNT(*) FROM Ulovky2014").Rows(0)(0))
             End Sub)
    End Sub

End Class
