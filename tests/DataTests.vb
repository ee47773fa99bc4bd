''' <summary>
''' Drives the program's forms to check the transfer of data from a second database and the exports
''' for the two unions, working on copies of the Data15 database. Prenos runs the Nahrát/Doplnit
''' path through VolbaDat and NahraniDat. The export tests first set Module1 fields such as
''' AdresaDatabaze, CisloMO and RokExportuUSO, which the forms then use. These fields are shared by
''' the whole program, so each test sets the ones it relies on before it opens a form. Message boxes
''' and file dialogs are answered through Dialogy in the order of its arguments, and the texts it
''' collected in Zpravy are checked afterwards.
''' </summary>
Public Class DataTests

    ' A second database of the Data15 format, beside the working one that NovaData15 makes.
    Private Shared Function DruhaData15() As String
        ' Each call gets a GUID-named file in Docasne, so no test writes into the original in the
        ' test folder or into another test's copy.
        Dim soubor As String = Path.Combine(Docasne, "Data15-" & Guid.NewGuid().ToString("N") & ".mdb")
        ' This copy becomes the external source that Prenos hands to the file dialog.
        File.Copy(Path.Combine(SlozkaTestu, "Data15.mdb"), soubor)
        Return soubor
    End Function

    ' The working database as Data15.mdb in a folder of its own, with the export template beside it, as installed.
    Private Shared Function SlozkaSeSablonou(sablona As String) As String
        ' The GUID-named folder holds only what this helper puts in it, and the refusal test
        ' relies on that when it lists the files left behind.
        Dim slozka As String = Path.Combine(Docasne, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(slozka)
        ' The working copy is moved rather than copied, so exactly one Data15.mdb sits in the
        ' folder where the exports look for their template.
        File.Move(NovaData15(), Path.Combine(slozka, "Data15.mdb"))
        ' The move changes the path, so AdresaDatabaze is pointed at the new place. The exports
        ' look for the template in this database's folder, as the "nebyl ve složce zdrojového
        ' souboru" messages show.
        Ryby15.Module1.AdresaDatabaze = Path.Combine(slozka, "Data15.mdb")
        ' An empty name copies no template, which is how the refusal test makes both exports miss
        ' theirs.
        If sablona <> "" Then File.Copy(Path.Combine(SlozkaTestu, sablona), Path.Combine(slozka, sablona))
        Return slozka
    End Function

    ' A catch record of 2014 as the program writes it: 12 visits, nothing caught (0 for each species), on district 471001/1.
    Private Shared Sub ZaznamUlovku(data As String, kupon As String)
        ' There are twenty-six names, and each gives a KS and a KG column, so the insert fills 52
        ' catch columns besides Kupon, Revir, Podrevir and Dochazky.
        Dim druhy() As String = {"Kapr", "Lin", "Cejn", "Tloust", "Okoun", "Parma", "Ostroretka", "Podoustev", "Stika", "Candat", "Sumec", "Uhor", "PObecny", "PDuhovy", "Lipan", "Siven", "Bolen", "Manena", "Hlavatka", "Amur", "Tolstolobik", "Karas", "Mnik", "Jesen", "Ostatni", "Celkem"}
        ' The column list and the value list come from the same array, so they stay aligned:
        ' "Kapr" adds "KaprKS, KaprKG" to the columns and ", 0, 0" to the values. The coupon is
        ' passed as @1, and tests set real catches later with UPDATE.
        Sql(data, "INSERT INTO Ulovky2014 (Kupon, Revir, Podrevir, Dochazky, " & String.Join(", ", druhy.Select(Function(d) d & "KS, " & d & "KG")) &
            ") VALUES (@1, 471001, 1, 12" & String.Concat(druhy.Select(Function(d) ", 0, 0")) & ")", kupon)
    End Sub

    ' Data > Nahrát/Doplnit vybraná data: the menu's flag, the groups checked in VolbaDat, then NahraniDat run
    ' on the external file with both questions answered so that it goes on.
    Private Shared Function Prenos(volba As String, externi As String, zaskrtni As Func(Of Ryby15.VolbaDat, CheckBox())) As Ryby15.NahraniDat
        ' Tests pass "N" to replace the ticked tables and "D" to add only the records that are
        ' missing, as the results of the two kinds of test show.
        Ryby15.Module1.VolbaPrenosuDat = volba
        Dim okno As New Ryby15.VolbaDat()
        okno.Show()
        Zpracuj()
        ' The callback picks the group check boxes, so a test ticks only the tables it wants
        ' moved. Unticked tables, such as Poznamky in the first test, keep their rows.
        For Each volbaSkupiny As CheckBox In zaskrtni(okno)
            volbaSkupiny.Checked = True
        Next
        ' Button1 leads to NahraniDat, and Single fails the test unless exactly one such form is
        ' open.
        okno.Button1.PerformClick()
        Dim nahrani = Application.OpenForms.OfType(Of Ryby15.NahraniDat)().Single()
        Zpracuj()
        ' The external path answers the file dialog, Yes lets the load go ahead, and No declines
        ' to cancel it.
        Using dialogy As New Dialogy(externi, "Yes", "No")
            nahrani.Button1.PerformClick()
            ' Exactly the two questions may appear. Any further message box, such as an error,
            ' fails the test here.
            Assert.Equal(2, dialogy.Zpravy.Count)
        End Using
        ' The form is returned so the test can read the log in TextBox1.
        Return nahrani
    End Function

    <Fact>
    Public Sub NahraniNahradiZvoleneTabulkyDatyDruheDatabaze()
        NaUI(Sub()
                 Dim externi As String = DruhaData15()
                 Sql(externi, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (21, 'Jan', 'Nový'), (22, 'Eva', 'Nová')")
                 Sql(externi, "INSERT INTO Vyznamenani (IDClena, Datum, Vyznamenani) VALUES (1, @1, 'Čestné uznání')", #5/1/2014#)
                 Sql(externi, "INSERT INTO Poznamky (IDClena, Poznamka) VALUES (1, 'z druhé databáze')")
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (11, 'Petr', 'Starý')")
                 Sql(data, "INSERT INTO Poznamky (IDClena, Poznamka) VALUES (1, 'původní')")

                 ' With A1 and A11 ticked, the members and awards are replaced by the external
                 ' ones, while Poznamky, which is not ticked, keeps its own note.
                 Dim nahrani = Prenos("N", externi, Function(v) {v.CheckBoxA1, v.CheckBoxA11})

                 ' Member 11 'Starý' is gone rather than merged: replacing empties the table
                 ' before 21 and 22 are loaded.
                 Assert.Equal({"Nový", "Nová"}, Tabulka(data, "SELECT Prijmeni FROM Cleni ORDER BY Legitimace").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                 Assert.Equal("Čestné uznání", Tabulka(data, "SELECT Vyznamenani FROM Vyznamenani").Rows.Cast(Of DataRow).Single()(0))
                 Assert.Equal("původní", Tabulka(data, "SELECT Poznamka FROM Poznamky").Rows.Cast(Of DataRow).Single()(0))
                 Assert.Contains("Karty členů - načteno 2 záznamů", nahrani.TextBox1.Text)
                 Assert.EndsWith("Načtení dat dokončeno!", nahrani.TextBox1.Text)
             End Sub)
    End Sub

    ' A file without the Cleni table (the ČRS summary template) is read before anything is deleted, so the members stay.
    <Fact>
    Public Sub NahraniZeSouboruBezTabulky_PonechaData()
        NaUI(Sub()
                 Dim externi As String = Path.Combine(Docasne, Guid.NewGuid().ToString("N") & ".mdb")
                 ' A copy, so the template in the test folder stays unchanged.
                 File.Copy(Path.Combine(SlozkaTestu, "VzorSumareCRS.mdb"), externi)
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (11, 'Petr', 'Starý')")

                 ' Record.Exception swallows anything Prenos throws, including its own check for
                 ' two messages, so the test judges only whether the members survived.
                 Record.Exception(Sub() Prenos("N", externi, Function(v) {v.CheckBoxA1}))

                 ' Member 11 is still present, which shows that nothing was deleted when the
                 ' source lacked the table.
                 Assert.Equal("Starý", Tabulka(data, "SELECT Prijmeni FROM Cleni").Rows.Cast(Of DataRow).Single()(0))
             End Sub)
    End Sub

    ' A member the database refuses (here a Legitimace twice where the database keeps it unique) is left out and
    ' reported; the members after it are still loaded and counted.
    <Fact>
    Public Sub NahraniOdmitnutehoClena_NahrajeOstatni()
        NaUI(Sub()
                 Dim externi As String = DruhaData15()
                 ' The source has no unique index, so 22 can be stored twice there. The second 22
                 ' is the row the working database will refuse.
                 Sql(externi, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (21, 'Jan', 'Nový'), (22, 'Eva', 'Nová'), (22, 'Eva', 'Dvojí'), (23, 'Petr', 'Třetí')")
                 Dim data As String = NovaData15()
                 ' The index goes on the working copy only, so the failure happens while loading
                 ' and not while the source is filled.
                 Sql(data, "CREATE UNIQUE INDEX Legitimace ON Cleni (Legitimace)")

                 Dim nahrani = Prenos("N", externi, Function(v) {v.CheckBoxA1})

                 ' Rows 21, 22 and 23 arrive and 'Dvojí' is missing. 'Třetí', which comes after
                 ' the refused row, shows that the load went on past the failure.
                 Assert.Equal({"Nový", "Nová", "Třetí"}, Tabulka(data, "SELECT Prijmeni FROM Cleni ORDER BY Legitimace").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                 ' Three rows are counted, not four, because the refused row does not count.
                 Assert.Contains("Karty členů - načteno 3 záznamů", nahrani.TextBox1.Text)
                 ' The refusal is reported in the log with the database's error text, which
                 ' contains UNIQUE.
                 Assert.Contains("UNIQUE", nahrani.TextBox1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub DoplneniPrida_JenChybejiciZaznamyJednou()
        NaUI(Sub()
                 Dim externi As String = DruhaData15()
                 ' Legitimace 11 already exists in the working copy under another surname, and 12
                 ' appears twice in the source, so both the key match and duplicates in the source
                 ' are tested.
                 Sql(externi, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (11, 'Petr', 'Jiný'), (12, 'Eva', 'Nová'), (12, 'Eva', 'Nová')")
                 ' Same member and same award name on two dates: 1 May 2014 matches the working
                 ' copy's award, and 1 June 2014 does not (VB date literals are month/day/year).
                 Sql(externi, "INSERT INTO Vyznamenani (IDClena, Datum, Vyznamenani) VALUES (1, @1, 'Medaile'), (1, @2, 'Medaile')", #5/1/2014#, #6/1/2014#)
                 ' Novák is in both databases, Dvořák only in the source.
                 Sql(externi, "INSERT INTO CiselnikKontroloval (Kontroloval) VALUES ('Novák'), ('Dvořák')")
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (11, 'Petr', 'Starý')")
                 Sql(data, "INSERT INTO Vyznamenani (IDClena, Datum, Vyznamenani) VALUES (1, @1, 'Medaile')", #5/1/2014#)
                 Sql(data, "INSERT INTO CiselnikKontroloval (Kontroloval) VALUES ('Novák')")

                 ' "D" adds instead of replacing. B1 is the group that carries
                 ' CiselnikKontroloval, as the check of that table below shows.
                 Dim nahrani = Prenos("D", externi, Function(v) {v.CheckBoxA1, v.CheckBoxA11, v.CheckBoxB1})

                 ' Legitimace is the key of a member: 11 stays as it was, 12 comes once.
                 Assert.Equal({"11 Starý", "12 Nová"}, Tabulka(data, "SELECT Legitimace || ' ' || Prijmeni FROM Cleni ORDER BY Legitimace").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                 ' An award is the member's award of that name on that day.
                 Assert.Equal(2L, Tabulka(data, "SELECT COUNT(*) FROM Vyznamenani").Rows(0)(0))
                 ' Novák is not doubled, and Dvořák gets a later ID than the working copy's row,
                 ' so he comes second.
                 Assert.Equal({"Novák", "Dvořák"}, Tabulka(data, "SELECT Kontroloval FROM CiselnikKontroloval ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                 ' Only one member is added (12), even though the source has two rows with that
                 ' Legitimace.
                 Assert.Contains("Karty členů - doplněno 1 záznamů", nahrani.TextBox1.Text)
                 ' Only the award of 1 June is added, because the one of 1 May already exists.
                 Assert.Contains("Vyznamenání - doplněno 1 záznamů", nahrani.TextBox1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub NahraniOdmitnuteOtazkou_NicNemeni()
        NaUI(Sub()
                 Dim externi As String = DruhaData15()
                 Sql(externi, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (21, 'Jan', 'Nový')")
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni) VALUES (11, 'Petr', 'Starý')")
                 ' The mode and DataA(1) are set directly instead of going through VolbaDat, and
                 ' NahraniDat is then opened on its own.
                 Ryby15.Module1.VolbaPrenosuDat = "N"
                 Ryby15.Module1.DataA(1) = 1
                 Dim nahrani As New Ryby15.NahraniDat()
                 nahrani.Show()
                 Zpracuj()
                 ' No to "Chcete tuto akci provést?", then Yes to "Mám ji zrušit?".
                 Using dialogy As New Dialogy(externi, "No", externi, "Yes", "Yes")
                     nahrani.Button1.PerformClick()
                     ' The second click gets the path again and Yes to proceed, which brings up
                     ' the cancel question; the last Yes answers it.
                     nahrani.Button1.PerformClick()
                     ' Three questions: one from the first click and two from the second, so index
                     ' 2 is the cancel question.
                     Assert.Equal(3, dialogy.Zpravy.Count)
                     Assert.Equal("Je připravena operace Nahrání dat. Mám ji zrušit?", dialogy.Zpravy(2))
                 End Using
                 ' Neither refusal changed the data: 11 'Starý' remains and 21 was not loaded.
                 Assert.Equal("Starý", Tabulka(data, "SELECT Prijmeni FROM Cleni").Rows.Cast(Of DataRow).Single()(0))
                 ' Button1 stays visible, so the load can be started again.
                 Assert.True(nahrani.Button1.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ExportProRaduCRSObsahujeSumareUlovkuRoku()
        NaUI(Sub()
                 Dim slozka As String = SlozkaSeSablonou("VzorSumareCRS.mdb")
                 Dim data As String = Ryby15.Module1.AdresaDatabaze
                 ' The permit and the catch share coupon '111000100042', which ties the holder's
                 ' name to the catch in the export.
                 Sql(data, "INSERT INTO Povolenky2014 (Kupon, Drzitel) VALUES ('111000100042', 'Jan Nový')")
                 ZaznamUlovku(data, "111000100042")
                 ' Carp gets 3 pieces and 7.5 kg. Pike gets 1 piece, but its KG stays at the 0
                 ' written by ZaznamUlovku.
                 Sql(data, "UPDATE Ulovky2014 SET KaprKS = 3, KaprKG = 7.5, StikaKS = 1")
                 ' This answers the save dialog. A name starting with 0000 passes the name check
                 ' for the demo's MO number 0, while 1234 fails it in the refusal test.
                 Dim export As String = Path.Combine(slozka, "0000-2014.mdb")
                 Using dialogy As New Dialogy(export)
                     Dim okno As New Ryby15.ExportCRSPraha()
                     okno.Show()
                     Zpracuj()
                     okno.Button1.PerformClick()
                     ' Only "Hotovo!" appears, so no warning or error was raised on the way.
                     Assert.Equal({"Hotovo!"}, dialogy.Zpravy)
                 End Using
                 ' One permit holder gives exactly one row in prehled.
                 Dim prehled As DataRow = Tabulka(export, "SELECT * FROM prehled").Rows.Cast(Of DataRow).Single()
                 ' The test expects coupon 111000100042 to come out as kod_povol 11100 and
                 ' cis_znamky 42, with the holder's name whole in prijmeni.
                 Assert.Equal({"2014", "11100", "401US", "42", "Jan Nový"}, {prehled("Rok"), prehled("kod_povol"), prehled("pov_svaz"), prehled("cis_znamky"), prehled("prijmeni")}.Select(Function(h) CStr(h)))
                 ' Attendance under index 0, then each species with both pieces and kilograms (the pike without kg is left out).
                 Assert.Equal({"0 0 0.0 12", "1 3 7.5 0"}, Tabulka(export, "SELECT index_ryby || ' ' || ks || ' ' || kg || ' ' || doch FROM sumar WHERE id_prehled = @1 ORDER BY index_ryby", prehled("id_prehled")).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                 ' The kilogram total of 7.5 is shown as 8 on the InfoExport form that the export
                 ' leaves open.
                 Assert.Equal("8", Application.OpenForms.OfType(Of Ryby15.InfoExport)().Single().LabelUlovkyKG.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ExportDoUSOstravaObsahujeUlovkyAKontrolyVlastniMO()
        NaUI(Sub()
                 Dim slozka As String = SlozkaSeSablonou("ExportUSO.mdb")
                 Dim data As String = Ryby15.Module1.AdresaDatabaze
                 ' Member 11 has 'Člen' for 2014 and 12 has '---'; only 11 is expected in the
                 ' export.
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, StavClenstvi2014) VALUES (11, 'Petr', 'Starý', 'Člen'), (12, 'Eva', 'Nová', '---')")
                 Sql(data, "INSERT INTO CiselnikRS (CisloRS, JmenoRS, PlatiOd, PlatiDo) VALUES (5, 'Josef Hlídač', 2010, 2020)")
                 ' The control by guard 5 on 7 June 2014 is on district 471001.
                 Sql(data, "INSERT INTO KontrolyRS2014 (CisloRS, Datum, Revir, IDClena) VALUES (5, @1, 471001, 1)", #6/7/2014#)
                 ZaznamUlovku(data, "111000100042")
                 Sql(data, "UPDATE Ulovky2014 SET KaprKS = 3, KaprKG = 7.5")
                 ' What VolbaExportUSO leaves for a MO of ÚS Ostrava.
                 Ryby15.Module1.CisloMO = "7123"
                 Ryby15.Module1.RokExportuUSO = "2014"
                 ' The file name joins CisloMO and RokExportuUSO, the same values set just above.
                 Dim export As String = Path.Combine(slozka, "7123-2014.mdb")
                 Using dialogy As New Dialogy(export)
                     Dim okno As New Ryby15.ExportUSO()
                     okno.Show()
                     Zpracuj()
                     okno.Button1.PerformClick()
                     Assert.Equal({"Hotovo!"}, dialogy.Zpravy)
                 End Using
                 ' Attendance goes in under KodRyby 0 with 12 visits, and carp under 1 with 3
                 ' pieces and 7.5 kg. Both rows carry MO 7123 and district 471001.
                 Assert.Equal({"7123 471001 0 0 0.0 12", "7123 471001 1 3 7.5 0"}, Tabulka(export, "SELECT MO_Porizeni || ' ' || Revir || ' ' || KodRyby || ' ' || Ryba_KS || ' ' || Ryba_KG || ' ' || Dochazky FROM Ulovky ORDER BY KodRyby").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                 ' The control keeps the author MO, the guard's number and the district, and its
                 ' date reads back as 2014-06-07 00:00:00.
                 Assert.Equal("7123 5 471001 2014-06-07 00:00:00", Tabulka(export, "SELECT AutorMO || ' ' || CisloRS || ' ' || RevirKontroly || ' ' || DatumKontroly FROM KontrolyRS").Rows.Cast(Of DataRow).Single()(0))
                 ' Only the member with 'Člen' status reaches Cleni, filed under MO 7123.
                 Assert.Equal("Starý", Tabulka(export, "SELECT Prijmeni FROM Cleni WHERE MO = 7123").Rows.Cast(Of DataRow).Single()(0))
                 Dim info = Application.OpenForms.OfType(Of Ryby15.InfoExport)().Single()
                 ' The expected counts are 1 member, 1 control, 7.5 kg shown as 8, 3 pieces and 12
                 ' visits.
                 Assert.Equal({"1", "1", "8", "3", "12"}, {info.LabelCleni.Text, info.LabelKontrolyRS.Text, info.LabelUlovkyKG.Text, info.LabelUlovkyKS.Text, info.LabelDochazky.Text})
             End Sub)
    End Sub

    <Fact>
    Public Sub ExportyOdmitnouSpatnyNazevChybejiciSablonuADemoverzi()
        NaUI(Sub()
                 ' No template is in the folder, so every export that gets past the name check
                 ' must stop at the template check.
                 Dim slozka As String = SlozkaSeSablonou("")
                 ' Three save paths with an OK between them: 1234 breaks the name rule, 0000
                 ' passes it and hits the missing CRS template, and 7123 hits the missing USO
                 ' template.
                 Using dialogy As New Dialogy(Path.Combine(slozka, "1234-2014.mdb"), "OK", Path.Combine(slozka, "0000-2014.mdb"), "OK", Path.Combine(slozka, "7123-2014.mdb"))
                     Dim crs As New Ryby15.ExportCRSPraha()
                     crs.Show()
                     Zpracuj()
                     crs.Button1.PerformClick()
                     crs.Button1.PerformClick()
                     ' The USO export takes the MO number and the year from Module1, not from the
                     ' dialog.
                     Ryby15.Module1.CisloMO = "7123"
                     Ryby15.Module1.RokExportuUSO = "2014"
                     Dim uso As New Ryby15.ExportUSO()
                     uso.Show()
                     Zpracuj()
                     uso.Button1.PerformClick()
                     ' The demo's MO number 0 is no MO of ÚS Ostrava.
                     Dim volba As New Ryby15.VolbaExportUSO()
                     volba.Show()
                     Zpracuj()
                     ' Button3 checks the MO number, and the demo's 0 is not four digits, so
                     ' Button4 stays hidden.
                     volba.Button3.PerformClick()
                     Assert.StartsWith("Název souboru s exportem dat musí být složen z čísla vaší MO", dialogy.Zpravy(0))
                     Assert.StartsWith("Soubor VzorSumareCRS.mdb nebyl ve složce zdrojového souboru", dialogy.Zpravy(1))
                     Assert.StartsWith("Soubor ExportUSO.mdb nebyl ve složce zdrojového souboru", dialogy.Zpravy(2))
                     Assert.Equal("Číslo MO musí být čtyřmístné!", dialogy.Zpravy(3))
                     ' Four messages in all: one per refusal, and none reporting success.
                     Assert.Equal(4, dialogy.Zpravy.Count)
                     Assert.False(volba.Button4.Visible)
                 End Using
                 ' No export file and no template copy were left behind, only the working
                 ' database.
                 Assert.Equal({"Data15.mdb"}, Directory.GetFiles(slozka).Select(Function(f) Path.GetFileName(f)))
             End Sub)
    End Sub

    <Fact>
    Public Sub KontrolniHlaseniZapiseSouborSPoctyRoku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ' There are three cards: two 'Člen' for 2014 and one '---'. The card label below
                 ' expects 2.
                 Sql(data, "INSERT INTO Cleni (Legitimace, StavClenstvi2014) VALUES (11, 'Člen'), (12, 'Člen'), (13, '---')")
                 Sql(data, "INSERT INTO CiselnikRS (CisloRS) VALUES (5)")
                 Sql(data, "INSERT INTO Povolenky2014 (Kupon) VALUES ('111000100042')")
                 Sql(data, "INSERT INTO Ulovky2014 (Kupon) VALUES ('111000100042')")
                 ' The program's folder as KontrolniHlaseni takes it from the path of Ryby15.exe; here the runner's.
                 Dim slozka As String = Mid(Application.ExecutablePath, 1, Len(Application.ExecutablePath) - 11)
                 ' MO 0 and year 2014, the values the labels show, give the name
                 ' Hlaseni-0-2014.hus.
                 Dim soubor As String = slozka & "/Hlaseni-0-2014.hus"
                 ' Records whether the folder was made here, so Finally removes only a folder the
                 ' test itself created.
                 Dim nova As Boolean = Not Directory.Exists(slozka)
                 Directory.CreateDirectory(slozka)
                 Try
                     Using dialogy As New Dialogy()
                         Dim okno As New Ryby15.KontrolniHlaseni()
                         okno.Show()
                         Zpracuj()
                         ' Expected labels: MO 0, year 2014, 2 cards (the '---' card is left out),
                         ' 1 guard, 1 permit, 1 catch record and 0 controls.
                         Assert.Equal({"0", "2014", "2", "1", "1", "1", "0"}, {okno.LblMO.Text, okno.LblRok.Text, okno.LblKarty.Text, okno.LblCleniRS.Text, okno.LblPovolenky.Text, okno.LblUlovky.Text, okno.LblKontroly.Text})
                         okno.Button1.PerformClick()
                         Assert.Equal({"Soubor Hlaseni-0-2014.hus naleznete ve složce programu Ryby15." & vbCrLf & "Odešlete ho na ÚS Ostrava!"}, dialogy.Zpravy)
                     End Using
                     ' One coded character for each digit of MO, year, the five counts (five digits each) and their sum (six).
                     Dim obsah As String = File.ReadAllText(soubor)
                     ' 3 + 4 + 25 + 6 gives 38 characters.
                     Assert.Equal(3 + 4 + 5 * 5 + 6, obsah.Length)
                     Assert.Matches("^[A-Z0-9]+$", obsah)
                 Finally
                     ' Deleted even when an assertion fails, so no earlier report is left in the
                     ' folder.
                     File.Delete(soubor)
                     If nova Then Directory.Delete(slozka)
                 End Try
             End Sub)
    End Sub

End Class
