Imports Ryby15

' Členi > Tiskové sestavy and the Brigády menu: each filter builds its query, sets CisloSestavy and
' opens TiskoveSestavy, whose viewer shows the rows the query selects; Zápis brigád saves brigade rows.
Public Class ClenoveTiskTests

    ' Four members of 2014 (three of them with StavClenstvi 'Člen'), their brigades, awards and the lookups.
    Private Shared Function Data() As String
        Dim data15 As String = NovaData15()
        Sql(data15, "INSERT INTO CiselnikSkupinyClenu (SkupinaClenu) VALUES ('Hlavní'), ('Mládež')")
        Sql(data15, "INSERT INTO CiselnikMistoPrace (MistoPrace) VALUES ('Rybník'), ('Řeka')")
        Sql(data15, "INSERT INTO CiselnikKontroloval (Kontroloval) VALUES ('Novák')")
        Sql(data15, "INSERT INTO CiselnikPrace (Prace) VALUES ('Sekání')")
        ' Duty hours for 2014: 10 for Žádné and Žena, 0 for Dítě.
        Sql(data15, "UPDATE Nastaveni SET Zadne2014 = 10, Zena2014 = 10, Dite2014 = 0")
        ' Ota (14) is Ukončeno, and only Jan (11) has Znamka2014 = 1. Jan, Petr and Ota live in
        ' Písek.
        Sql(data15, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, TitulPred, DatumNarozeni, Zena, StavClenstvi2014, Skupina2014, VekovaSkupina2014, BrigadniOmezeni2014, Znamka2014, Ulice, CP, Mesto, PSC) VALUES " &
            "(11, 'Jan', 'Starý', 'Ing.', '1950-03-01 00:00:00', 0, 'Člen', 'Hlavní', 'Důchodci', 'Žádné', 1, 'Dlouhá', '5', 'Písek', 39701), " &
            "(12, 'Eva', 'Nová', NULL, '1990-05-02 00:00:00', 1, 'Člen', 'Hlavní', 'Dospělí', 'Žena', 0, 'Krátká', '7', 'Tábor', 39001), " &
            "(13, 'Petr', 'Malý', NULL, '2005-01-01 00:00:00', 0, 'Člen', 'Mládež', 'Děti', 'Dítě', 0, 'Nová', '1', 'Písek', 39701), " &
            "(14, 'Ota', 'Bývalý', NULL, '1960-01-01 00:00:00', 0, 'Ukončeno', 'Hlavní', 'Dospělí', 'Žádné', 0, 'Stará', '2', 'Písek', 39701)")
        ' Jan has 6 hours of work at Rybník and 30 paid, 36 in all. Eva worked 8 hours at Řeka.
        ' Petr and Ota have none.
        Sql(data15, "INSERT INTO Brigady2014 (IDClena, Hodiny, Datum, FormaPlneni, Misto, Prace, Kontroloval) VALUES " &
            "(11, 6, '2014-04-01 00:00:00', 'práce', 'Rybník', 'Sekání', 'Novák'), (11, 30, '2014-12-01 00:00:00', 'platba', 'Rybník', '', ''), " &
            "(12, 8, '2014-05-01 00:00:00', 'práce', 'Řeka', 'Sekání', 'Novák')")
        Return data15
    End Function

    ' The open report window: its report number, its heading and the values of one column of its rows.
    Private Shared Function Sestava(sloupec As String, Optional ByRef nadpis As String = Nothing) As String()
        ' Lets the report window open and fill before it is searched for.
        Zpracuj()
        ' Single fails if no report window or several are open, so each call closes the one it
        ' read.
        Dim okno As TiskoveSestavy = Application.OpenForms.OfType(Of TiskoveSestavy)().Single()
        ' The heading is the one Label in the viewer; nadpis is ByRef so callers can check it.
        nadpis = okno.CrystalReportViewer1.Controls.OfType(Of Label)().Single().Text
        Dim mrizka As DataGridView = okno.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
        ' Convert.ToString turns numbers and DBNull into text, so hours compare as "6" or "36".
        Dim hodnoty = mrizka.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(sloupec).Value)).ToArray()
        ' Closed so the next call finds only the next report.
        okno.Close()
        Return hodnoty
    End Function


    ''' <summary>
    ''' Men are listed in report 101 with the typed heading; then the Znacka box gives an empty
    ''' report and no message.
    ''' </summary>
    <Fact>
    Public Sub SeznamyClenu_VyberFiltru_PrazdnyVyber()
        NaUI(Sub()
                 Data()
                 Using dialogy As New Dialogy()
                     Dim filtr = Otevri(Of FiltrTiskClenu)()
                     filtr.RadioButtonPohlaviMuzi.Checked = True
                     ' TextBox1 is the heading text, which the report title then contains.
                     filtr.TextBox1.Text = "Muži"
                     filtr.Button1.PerformClick()
                     Dim nadpis As String = Nothing
                     Assert.Equal(101, Module1.CisloSestavy)
                     ' Ota (14) is not listed, being Ukončeno. The rows run by surname: Malý, then
                     ' Starý with his title.
                     Assert.Equal({"Petr Malý", "Ing. Jan Starý"}, Sestava("Jmeno", nadpis))
                     Assert.Contains("Muži", nadpis)

                     filtr = Otevri(Of FiltrTiskClenu)()
                     filtr.CheckBoxZnacka.Checked = True
                     filtr.Button1.PerformClick()
                     ' An empty result still opens the report, and no message is shown.
                     Assert.Empty(Sestava("Jmeno"))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' 07 - Adresy na obálky: VolbaObalky with the return address ticked opens the envelope report (C5, 2013) with the
    ' selected members' addresses and the return address kept in ZpetnaAdresa.
    <Fact>
    Public Sub AdresyNaObalky_SeZpatecniAdresou()
        NaUI(Sub()
                 ' The return address that the envelope report reads from ZpetnaAdresa.
                 Sql(Data(), "INSERT INTO ZpetnaAdresa (Adresa) VALUES ('MO ČRS Písek')")
                 Using dialogy As New Dialogy()
                     Dim filtr = Otevri(Of FiltrTiskClenu)()
                     filtr.ComboBoxSestava.Text = "07 - Adresy na obálky"
                     filtr.RadioButtonPohlaviMuzi.Checked = True
                     filtr.Button1.PerformClick()
                     Dim obalka As VolbaObalky = Ryby15.My.MyProject.Forms.VolbaObalky
                     Zpracuj()
                     Assert.Equal("Jednotlivé adresy členů...", obalka.LabelAdresaDoruceni.Text)
                     obalka.CheckBox1.Checked = True
                     obalka.RadioButtonC5.Checked = True
                     obalka.Button1.PerformClick()
                     Dim zpatecni As String = Nothing
                     ' Each address has the full name, street and house number, town and PSČ on
                     ' separate lines, in the same order as the member lists.
                     Assert.Equal({"Petr Malý" & vbCrLf & "Nová 1" & vbCrLf & "Písek" & vbCrLf & "39701", "Ing. Jan Starý" & vbCrLf & "Dlouhá 5" & vbCrLf & "Písek" & vbCrLf & "39701"},
                                  Sestava("AdresaDoruceni", zpatecni))
                     ' With the return address ticked, the heading label holds it.
                     Assert.Equal("MO ČRS Písek", zpatecni)
                     Assert.Equal(2013, Module1.CisloSestavy)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub PrukazyAStitky_VyberSkupiny_PrazdnyVyber()
        NaUI(Sub()
                 Data()
                 Using dialogy As New Dialogy()
                     ' The filter window serves the report whose number is already in
                     ' CisloSestavy.
                     Module1.CisloSestavy = 130
                     Dim filtr = Otevri(Of FiltrPrukazu)()
                     filtr.ComboBoxSkupinaClenu.Text = "Hlavní"
                     filtr.Button1.PerformClick()
                     ' Hlavní also holds Ota, but he is Ukončeno and not listed. The rows run by
                     ' surname: Nová, then Starý.
                     Assert.Equal({"Eva Nová", "Ing. Jan Starý"}, Sestava("CeleJmeno"))

                     filtr = Otevri(Of FiltrPrukazu)()
                     filtr.ComboBoxSkupinaClenu.Text = "Mládež"
                     ' No member is both Mládež and Dospělí, so the report is empty.
                     filtr.ComboBoxVekovaSkupina.Text = "Dospělí"
                     filtr.Button1.PerformClick()
                     Assert.Empty(Sestava("CeleJmeno"))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub VyznamenaniZaRok_KarnaOpatreni()
        NaUI(Sub()
                 Dim data15 As String = Data()
                 ' Jan's award is from 2013 and Eva's from 2014.
                 Sql(data15, "INSERT INTO Vyznamenani (IDClena, Datum, Vyznamenani, Duvod) VALUES (11, '2013-05-01 00:00:00', 'Čestné uznání', 'práce'), (12, '2014-06-01 00:00:00', 'Medaile', 'závody')")
                 Sql(data15, "INSERT INTO KarnaOpatreni (IDClena, Datum, Opatreni, Duvod) VALUES (13, '2014-07-01 00:00:00', 'Důtka', 'pytláctví')")
                 Using dialogy As New Dialogy()
                     Dim volba = Otevri(Of VolbaHodnoceni)()
                     ' B2 lists the awards of 2014, so only Eva.
                     volba.RadioButtonB2.Checked = True
                     volba.Button1.PerformClick()
                     Dim nadpis As String = Nothing
                     Assert.Equal({"Eva Nová"}, Sestava("Clen", nadpis))
                     Assert.Contains("v roce 2014", nadpis)

                     volba = Otevri(Of VolbaHodnoceni)()
                     ' A2 gives the disciplinary report, 1010, which lists Petr's Důtka.
                     volba.RadioButtonA2.Checked = True
                     volba.Button1.PerformClick()
                     Assert.Equal(1010, Module1.CisloSestavy)
                     Assert.Equal({"Důtka"}, Sestava("Opatreni"))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub NesplnenePovinnosti_BrigadyPodPovinnosti_NezaplacenaZnamka()
        NaUI(Sub()
                 Data()
                 Using dialogy As New Dialogy()
                     ' Eva worked 8 of her 10 hours; Jan's 36 hours cover his 10; Petr owes none.
                     Dim volba = Otevri(Of VolbaNesplnenychPovinnosti)()
                     volba.Button1.PerformClick()
                     Assert.Equal(108, Module1.CisloSestavy)
                     Dim nadpis As String = Nothing
                     ' Only Eva: she has 8 of her 10 hours.
                     Assert.Equal({"12"}, Sestava("Legitimace", nadpis))
                     Assert.Contains("Nesplněná brigádní povinnost za rok 2014", nadpis)

                     ' Without any brigade row, a duty above zero is unmet.
                     Sql(Module1.AdresaDatabaze, "UPDATE Nastaveni SET Dite2014 = 5")
                     volba = Otevri(Of VolbaNesplnenychPovinnosti)()
                     volba.Button1.PerformClick()
                     ' Petr now owes 5 hours with no brigade rows and comes before Eva.
                     Assert.Equal({"13", "12"}, Sestava("Legitimace"))

                     volba = Otevri(Of VolbaNesplnenychPovinnosti)()
                     ' A2 lists the same members by name.
                     volba.RadioButtonA2.Checked = True
                     volba.Button1.PerformClick()
                     Assert.Equal({"Petr Malý", "Eva Nová"}, Sestava("Clen"))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub PrehledBrigad_FormaAMisto_SumarDlePracovist()
        NaUI(Sub()
                 Data()
                 Using dialogy As New Dialogy()
                     Module1.CisloSestavy = 301
                     Dim filtr = Otevri(Of FiltrBrigad)()
                     filtr.ComboBoxForma.Text = "práce"
                     filtr.Button1.PerformClick()
                     Dim nadpis As String = Nothing
                     ' The order is not fixed, so the values are sorted. The work hours are Jan's
                     ' 6 and Eva's 8; Jan's 30 paid hours are left out.
                     Assert.Equal({"6", "8"}, Sestava("BrigadyPrace", nadpis).OrderBy(Function(h) h))
                     Assert.Contains("forma plnění: práce", nadpis)

                     filtr = Otevri(Of FiltrBrigad)()
                     ' Only Eva (12) worked at Řeka.
                     filtr.ComboBoxMisto.Text = "Řeka"
                     filtr.Button1.PerformClick()
                     Assert.Equal({"12"}, Sestava("Legitimace"))

                     ' Sumář brigád dle pracovišť: the menu item sets 302 and opens the report itself.
                     Module1.CisloSestavy = 302
                     ' Call lets the new window be shown without a variable.
                     Call New TiskoveSestavy().Show()
                     ' Rybník 6 + 30 = 36, Řeka 8.
                     Assert.Equal({"36", "8"}, Sestava("HodinyCelkem"))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub VysokeBrigady_NadHranici_JenPrace_ChybnaHranice()
        NaUI(Sub()
                 Data()
                 Using dialogy As New Dialogy()
                     Module1.CisloSestavy = 304
                     Dim filtr = Otevri(Of FiltrVysokeBrigady)()
                     ' With a limit of 7,5 hours, Jan (36) and Eva (8) are above it.
                     filtr.TextBoxHodiny.Text = "7,5"
                     filtr.Button1.PerformClick()
                     Assert.Equal({"11", "12"}, Sestava("Legitimace"))

                     filtr = Otevri(Of FiltrVysokeBrigady)()
                     ' The limit stays at 30 and only work counts. Jan's work is 6 hours, so no
                     ' one is listed.
                     filtr.ComboBoxForma.Text = "práce"
                     filtr.Button1.PerformClick()
                     Dim nadpis As String = Nothing
                     Assert.Empty(Sestava("Legitimace", nadpis))
                     Assert.Contains("více než 30 hodin", nadpis)

                     filtr = Otevri(Of FiltrVysokeBrigady)()
                     filtr.TextBoxHodiny.Text = "x"
                     ' A limit that is not a number gives only the message and opens no report.
                     filtr.Button1.PerformClick()
                     Assert.Equal({"Počet hodin musí být číslo!"}, dialogy.Zpravy)
                     Assert.Empty(Application.OpenForms.OfType(Of TiskoveSestavy)())
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ZapisBrigad_UlozRadek_OdmitneOpakovaniANeznamehoClena()
        NaUI(Sub()
                 Dim data15 As String = Data()
                 Using dialogy As New Dialogy()
                     Dim zapis = Otevri(Of ZapisBrigadClenu)()
                     zapis.TextBox3.Text = "15.06.2014"
                     zapis.MistoComboBox.Text = "Řeka"
                     zapis.PraceComboBox.Text = "Sekání"
                     zapis.KontrolovalComboBox.Text = "Novák"
                     ' After a save the card number is empty again: with hours alone, the entry is refused too.
                     For Each legitimace As String In {"13", "13", "", "99"}
                         zapis.TextBox1.Text = legitimace
                         zapis.TextBox2.Text = "2,5"
                         zapis.Button1.PerformClick()
                     Next
                     Dim radky As DataTable = Tabulka(data15, "SELECT IDClena || ' ' || Hodiny || ' ' || Datum || ' ' || FormaPlneni || ' ' || Misto FROM Brigady2014 WHERE IDClena = 13")
                     ' One row for member 13: 2,5 is stored as 2.5, the date at midnight, and the
                     ' form filled as práce.
                     Assert.Equal({"13 2.5 2014-06-15 00:00:00 práce Řeka"}, radky.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                     ' Three refusals, one per rejected entry; the first save shows no message.
                     Assert.Equal(3, dialogy.Zpravy.Count)
                     Assert.StartsWith("Zcela shodný záznam", dialogy.Zpravy(0))
                     Assert.StartsWith("Číslo legitimace neodpovídá", dialogy.Zpravy(1))
                     Assert.StartsWith("Číslo legitimace neodpovídá", dialogy.Zpravy(2))
                 End Using
             End Sub)
    End Sub

End Class
