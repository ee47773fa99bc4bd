Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Prevod14do15

''' <summary>
''' Runs the converter's card form and data form end to end against small generated databases, with
''' dialogs and forms answered by a Dialogy object; state such as PosledniKarta, AdresaCleni and
''' AdresaData15 is set before each run starts.
''' </summary>
Public Class PrevodTests

    ' A version-14 database: an SQLite file with just the tables and columns the converter reads.
    Private Shared Function Verze14(ParamArray prikazy() As String) As String
        ' The GUID in "N" form makes every call a new file, so no test reuses another's database.
        ' The statements run in the order given, so each CREATE must come before its INSERTs, and
        ' an UPDATE reaches only rows inserted before it.
        Dim soubor As String = Path.Combine(Docasne, "Data14-" & Guid.NewGuid().ToString("N") & ".mdb")
        For Each prikaz As String In prikazy
            Sql(soubor, prikaz)
        Next
        Return soubor
    End Function

    ''' <summary>
    ''' Karta inserts without a column list, so its 19 values must stay in this exact column order;
    ''' adding or moving a column here means changing Karta too.
    ''' </summary>
    Private Const Karty As String = "CREATE TABLE Karty (ČísloLegitimace INT, Jméno TEXT, Adresa TEXT, Kontakt TEXT, ČlenOdRoku SMALLINT, " &
        "RodnéČíslo DATETIME, Profese TEXT, PlátceBrigád YESNO, Žena YESNO, Značka YESNO, LístekVydal TEXT, LístekČíslo TEXT, " &
        "LístekPlatnost TEXT, Skupina TEXT, StavČlenství TEXT, BrigádníOmezení TEXT, ČlenskéPříspěvky2014 TEXT, ČlenskéPříspěvky2015 TEXT, Poznámka TEXT)"

    ''' <summary>
    ''' Only the number, name, address and contact vary; every card is born in 1970, a member since
    ''' 1990, fees 'A' for 2014 and 'N' for 2015, note "pozn. " plus the number. The strings go
    ''' between quotes unchanged, so they must not contain an apostrophe.
    ''' </summary>
    Private Shared Function Karta(legitimace As Integer, jmeno As String, adresa As String, kontakt As String) As String
        Return "INSERT INTO Karty VALUES (" & legitimace & ", '" & jmeno & "', '" & adresa & "', '" & kontakt & "', 1990, '1970-05-01 00:00:00', " &
            "'zedník', 1, 0, 1, 'MěÚ Beroun', 'A123', '2020', 'A', 'člen', 'Žádné', 'A', 'N', 'pozn. " & legitimace & "')"
    End Function

    ' The program's start (My.Application's Startup): both databases through the file dialogs, then the cards.
    Private Shared Sub Start()
        ' MethodInfo.Invoke dispatches virtually, so the OnStartup override of the generated
        ' application runs and raises Startup with an empty command line, without calling Run.
        Dim aplikace As New Prevod14do15.My.MyApplication()
        GetType(WindowsFormsApplicationBase).GetMethod("OnStartup", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(aplikace, {New StartupEventArgs(New ReadOnlyCollection(Of String)({}))})
    End Sub

    ''' <summary>
    ''' Three cards, two runs of the card form; checks how names, contacts and addresses are split
    ''' and that only the saved card reaches Cleni, with the value edited in the form.
    ''' </summary>
    <Fact>
    Public Sub PrevadiKartyClenu()
        NaUI(Sub()
                 Dim stara As String = Verze14(Karty, Karta(5, "Novák Jan, Ing., CSc.", "Lipová 12, Praha, 11000", "jan@novak.cz, 777123456"),
                                               Karta(7, "Dvořák Petr", "Polní 3, Brno", "608111222"), Karta(9, "Malá Eva", "Nová 1, Tábor", ""))
                 Dim data15 As String = NovaData15()
                 ' Set once, before both rounds, so the second round continues from where the
                 ' first stopped (card 9) instead of starting again at 5.
                 PosledniKarta = 0
                 Dim videne As New List(Of String)
                 Dim rozdeleno() As String = Nothing
                 For kolo As Integer = 1 To 2
                     Using dialogy As New Dialogy(stara, data15)
                         dialogy.JinyFormular = Sub(f)
                                                    ' Every form handed to the callback is cast to
                                                    ' FRMPrevodKaret; any other form would throw
                                                    ' InvalidCastException.
                                                    Dim okno = DirectCast(f, FRMPrevodKaret)
                                                    videne.Add(okno.LabelLegitimace.Text)
                                                    If videne.Count = 1 Then
                                                        rozdeleno = {okno.TextBox1.Text, okno.TextBox2.Text, okno.TextBox3.Text, okno.TextBox4.Text, okno.TextBox7.Text,
                                                                     okno.TextBox8.Text, okno.TextBox9.Text, okno.TextBox10.Text, okno.TextBox11.Text, okno.TextBox12.Text}
                                                        ' Changed before saving, so the Cleni row's "Praha
                                                        ' 5" proves the form's fields are saved, not the
                                                        ' card's.
                                                        okno.TextBox11.Text = "Praha 5"
                                                        okno.Button1.PerformClick()
                                                    Else
                                                        ' later, so that the question it asks is answered
                                                        Dim tlacitko As Button = If(videne.Count = 3, okno.Button3, okno.Button2)
                                                        ' The button follows the count of forms seen: the
                                                        ' second (card 7) gets Button2, the third (card 9)
                                                        ' Button3, the fourth (card 9 again, round two)
                                                        ' Button2.
                                                        okno.BeginInvoke(New MethodInvoker(AddressOf tlacitko.PerformClick))
                                                    End If
                                                End Sub
                         Start()
                         ' Only round two checks this message, because round one ended with
                         ' Button3 while a card was still left.
                         If kolo = 2 Then Assert.Contains("Nebyla nalezena žádná (další) nepřevedená karta člena s vyšším číslem legitimace než naposledy převedeným!", dialogy.Zpravy)
                     End Using
                 Next
                 ' Saved card 5, skipped 7, stopped at 9; started again, it shows 9, skipped, and no card is left.
                 Assert.Equal({"5", "7", "9", "9"}, videne)
                 Assert.Equal({"Ing.", "Jan", "Novák", "CSc.", "jan@novak.cz", "777123456", "Lipová", "12", "Praha", "11000"}, rozdeleno)
                 Dim cleni As DataTable = Tabulka(data15, "SELECT Legitimace, TitulPred, Jmeno, Prijmeni, TitulZa, Email, Telefon, Ulice, CP, Mesto, PSC, DatumNarozeni, ClenOdRoku FROM Cleni")
                 Assert.Equal(1, cleni.Rows.Count)
                 ' Integer and Short values are widened to Long, so the comparison does not depend
                 ' on the integer type the provider returns. PSC comes back as the number 11000
                 ' and RodnéČíslo as the date of birth.
                 Assert.Equal({5L, "Ing.", "Jan", "Novák", "CSc.", "jan@novak.cz", "777123456", "Lipová", "12", "Praha 5", 11000L, New Date(1970, 5, 1), 1990L},
                              cleni.Rows(0).ItemArray.Select(Function(h) If(TypeOf h Is Integer OrElse TypeOf h Is Short, CLng(h), h)).ToArray())
             End Sub)
    End Sub

    ' Titles before the name, a card without a fee mark, a name of one word.
    <Fact>
    Public Sub PrevadiKartuSTitulemPredJmenem()
        ' The UPDATE falls between the two inserts, so only card 3 has no 2015 fee; card 4 keeps
        ' 'N'.
        NaUI(Sub()
                 Dim stara As String = Verze14(Karty, Karta(3, "PaedDr. Dvořák Petr", "Lipová 12, Praha, 11000", ""),
                                               "UPDATE Karty SET ČlenskéPříspěvky2015 = NULL", Karta(4, "Ing. Svoboda", "Nová 1, Tábor", ""))
                 Dim data15 As String = NovaData15()
                 PosledniKarta = 0
                 Dim jmena As New List(Of String)
                 Using dialogy As New Dialogy(stara, data15)
                     dialogy.JinyFormular = Sub(f)
                                                Dim okno = DirectCast(f, FRMPrevodKaret)
                                                jmena.Add(okno.TextBox1.Text & "|" & okno.TextBox2.Text & "|" & okno.TextBox3.Text)
                                                ' First form (card 3) saves with Button1, second
                                                ' (card 4) stops with Button3, so only card 3
                                                ' reaches Cleni. Its fees 'A' and NULL give
                                                ' Znamka2014 True and Znamka2015 False.
                                                Dim tlacitko As Button = If(jmena.Count = 1, okno.Button1, okno.Button3)
                                                okno.BeginInvoke(New MethodInvoker(AddressOf tlacitko.PerformClick))
                                            End Sub
                     Start()
                 End Using
                 ' "Ing. Svoboda" has one name word, which becomes the surname and leaves the
                 ' first name empty.
                 Assert.Equal({"PaedDr.|Petr|Dvořák", "Ing.||Svoboda"}, jmena)
                 Assert.Equal("3|PaedDr.|Petr|Dvořák|True|False", Radky(data15, "SELECT Legitimace, TitulPred, Jmeno, Prijmeni, Znamka2014, Znamka2015 FROM Cleni"))
             End Sub)
    End Sub

    ' The remaining data of a version-14 database, one record or none in each table the converter reads, and an award the
    ' new database refuses and cash-book rows without an amount.
    Private Shared Function Zbytek14() As String
        ' Each name becomes two Sumáře2014 columns, <name>Ks and <name>Kg, defaulting to 0, so the
        ' INSERT below only lists the ones with catches.
        Dim ryby() As String = {"Kapr", "Lín", "Cejn", "Tloušť", "Okoun", "Parma", "Ostroretka", "Podoustev", "Štika", "Candát", "Sumec", "Úhoř", "PObecný",
            "PDuhový", "Lipan", "Siven", "Bolen", "Maréna", "Hlavatka", "Amur", "Tolstolobik", "Karas", "Mník", "Ostatní", "Ryba1", "Ryba2", "Ryba3", "Ryba4", "Celkem"}
        ' Thirty numbered pairs of ČísloRS and JménoRS columns for the inspector table; only pairs
        ' 1 and 2 get values.
        Dim rs As IEnumerable(Of Integer) = Enumerable.Range(1, 30)
        ' Tables created empty still have to exist for the converter to read them. The second
        ' Pokladna2014 row has no amounts and must yield no payment. The Sumáře2014 row and
        ' Nastavení set Ryba1 to Ouklej and Ryba2 to Jesen, leaving Ryba3 empty and Ryba4 NULL.
        Return Verze14(Karty, Karta(5, "Novák Jan", "Lipová 12, Praha", ""),
            "CREATE TABLE Vyznamenání (ČísloLegitimace INT, Vyznamenání TEXT, Datum DATETIME, Důvod TEXT)",
            "INSERT INTO Vyznamenání VALUES (5, 'Medaile', '2009-06-01 00:00:00', 'odmítnutý')", "INSERT INTO Vyznamenání VALUES (5, 'Čestné uznání', '2010-06-01 00:00:00', 'brigády')",
            "CREATE TABLE PřestupkyRS (Osoba TEXT)", "CREATE TABLE KárnáOpatření (Orgán TEXT)", "CREATE TABLE Brigády2015 (PočetHodin DOUBLE)",
            "CREATE TABLE KontrolyRS2014 (ČísloRS INT)", "CREATE TABLE KontrolyRS2015 (ČísloRS INT)", "CREATE TABLE Pokladna2015 (Částka1 DOUBLE)",
            "CREATE TABLE Povolenky2015 (ČísloPovolenky TEXT, Kupon TEXT)", "CREATE TABLE Sumáře2015 (ČísloPovolenky TEXT)",
            "CREATE TABLE MimořádnéÚlovky2015 (Druh TEXT)",
            "CREATE TABLE Majetek (Název TEXT, InventárníČíslo TEXT, Skupina TEXT, DatumPořízení DATETIME, Kusů INT, MěrnáJednotka TEXT, CenaZaJednotku CURRENCY, Místo TEXT, OdpovědnáOsoba TEXT)",
            "INSERT INTO Majetek VALUES ('Loďka', 'M1', 'Lodě', '2012-04-01 00:00:00', 1, 'ks', 5000, 'Sklad', 'Novák')",
            "CREATE TABLE Brigády2014 (ČísloLegitimace INT, PočetHodin DOUBLE, Datum DATETIME, FormaPlnění TEXT, MístoPráce TEXT, PopisPráce TEXT, Ověřil TEXT)",
            "INSERT INTO Brigády2014 VALUES (5, 2.5, '2014-04-12 00:00:00', 'práce', 'Rybník', 'sečení', 'Dvořák')",
            "CREATE TABLE Pokladna2014 (ČísloLegitimace INT, Kapitola1 TEXT, Kapitola2 TEXT, Částka1 DOUBLE, Částka2 DOUBLE, Částka3 DOUBLE DEFAULT 0, Částka4 DOUBLE DEFAULT 0, " &
                "Částka5 DOUBLE DEFAULT 0, Pohyb TEXT, DatumPlatby DATETIME, Plátce TEXT, ČísloDokladu TEXT)",
            "INSERT INTO Pokladna2014 (ČísloLegitimace, Kapitola1, Kapitola2, Částka1, Částka2, Pohyb, DatumPlatby, Plátce, ČísloDokladu) VALUES (5, 'Příspěvek', 'Povolenka', 300, 500, 'P', '2014-01-10 00:00:00', 'Novák', 'P1')",
            "INSERT INTO Pokladna2014 (ČísloLegitimace, Kapitola1, Pohyb) VALUES (5, 'Dar', 'P')", "INSERT INTO Pokladna2015 VALUES (NULL)",
            "CREATE TABLE Povolenky2014 (ČísloLegitimace INT, ČísloPovolenky TEXT, Jméno TEXT, Kupon TEXT, Adresa TEXT, DatumNarození DATETIME, Vráceno TEXT, LístekČíslo TEXT, " &
                "LístekVydal TEXT, LístekDatumPlatnosti TEXT, PovolenkuVydal TEXT, ZMO TEXT, PlatnostOd DATETIME, PlatnostDo DATETIME, DatumVydání DATETIME, DruhPovolenky TEXT)",
            "INSERT INTO Povolenky2014 VALUES (5, 'P14', 'Novák Jan', '123456789012', 'Lipová 12, Praha', '1970-05-01 00:00:00', 'A', 'A123', 'MěÚ Beroun', '2020', 'Dvořák', 'ZMO', " &
                "'2014-01-01 00:00:00', '2014-12-31 00:00:00', '2014-01-10 00:00:00', 'MP1')",
            "CREATE TABLE Sumáře2014 (ČísloLegitimace INT, ČísloPovolenky TEXT, RevírČíslo TEXT, Docházky INT, " & String.Join(", ", ryby.Select(Function(r) r & "Ks INT DEFAULT 0, " & r & "Kg INT DEFAULT 0")) & ")",
            "INSERT INTO Sumáře2014 (ČísloLegitimace, ČísloPovolenky, RevírČíslo, Docházky, KaprKs, KaprKg, OstatníKs, Ryba1Ks, Ryba2Ks, Ryba2Kg, CelkemKs, CelkemKg) VALUES (5, 'P14', '411001/01', 10, 3, 6, 1, 4, 2, 1, 10, 7)",
            "CREATE TABLE Nastavení (Ryba1 TEXT, Ryba2 TEXT, Ryba3 TEXT, Ryba4 TEXT)", "INSERT INTO Nastavení VALUES ('Ouklej', 'Jesen', '', NULL)",
            "CREATE TABLE MimořádnéÚlovky2014 (Druh TEXT, Hmotnost DOUBLE, Délka DOUBLE, Lovec TEXT, Revír TEXT, Datum DATETIME)",
            "INSERT INTO MimořádnéÚlovky2014 VALUES ('Perlín', 0.5, 30, 'Novák Jan', '411001 Rybník', '2014-07-01 00:00:00')",
            "CREATE TABLE ČíselníkRSRevíryRyby (" & String.Join(", ", rs.Select(Function(c) "ČísloRS" & c & " INT, JménoRS" & c & " TEXT")) & ")",
            "INSERT INTO ČíselníkRSRevíryRyby (ČísloRS1, JménoRS1, ČísloRS2, JménoRS2) VALUES (101, 'Dvořák Petr', 102, 'Malá Eva')")
    End Function

    ' A Data15.mdb with the member whose card was converted before.
    Private Shared Function Data15SeClenem() As String
        Dim data15 As String = NovaData15()
        ' Skupina2015 'B' appears nowhere in the version-14 data, so the B in CiselnikSkupinyClenu
        ' can only come from this row, and likewise the office in CiselnikUrady.
        Sql(data15, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, ListekVydal, Skupina2014, Skupina2015) VALUES (5, 'Jan', 'Novák', 'MěÚ Beroun', 'A', 'B')")
        Return data15
    End Function


    ''' <summary>
    ''' Returns the form so a test can read its status label and log after Zpracuj returns.
    ''' </summary>
    Private Shared Function Prevod() As FRMPrevodDatAaCiselniku
        Dim okno As New FRMPrevodDatAaCiselniku()
        okno.Show()
        Zpracuj()
        Return okno
    End Function

    ''' <summary>
    ''' Converts every remaining table and builds the code lists from a database with member 5
    ''' already converted, answering "Yes" to the question asked.
    ''' </summary>
    <Fact>
    Public Sub PrevadiZbyvajiciDataACiselniky()
        NaUI(Sub()
                 AdresaCleni = Zbytek14()
                 AdresaData15 = Data15SeClenem()
                 ' The database refuses the first award, as Jet refuses a value it cannot store.
                 Sql(AdresaData15, "CREATE TRIGGER Odmitnuti BEFORE INSERT ON Vyznamenani WHEN NEW.Duvod = 'odmítnutý' BEGIN SELECT RAISE(ABORT, 'odmítnuto'); END")
                 Using dialogy As New Dialogy("Yes")
                     Dim okno As FRMPrevodDatAaCiselniku = Prevod()
                     Assert.Equal("Hotovo!", okno.LabelPozice.Text)
                     ' The trigger fails only the one INSERT, so the award log must report one
                     ' record converted and one not, and the run must still end with "Hotovo!".
                     Assert.Contains("Začal převod záznamů vyznamenání..." & vbNewLine & "Bylo převedeno 1, nepodarilo se prevést 1", okno.TextBox1.Text)
                 End Using
                 Dim d As String = AdresaData15
                 Assert.Equal("5|Čestné uznání|brigády", Radky(d, "SELECT IDClena, Vyznamenani, Duvod FROM Vyznamenani"))
                 Assert.Equal("5|pozn. 5", Radky(d, "SELECT IDClena, Poznamka FROM Poznamky"))
                 Assert.Equal("Loďka|M1|Lodě|Sklad|Novák", Radky(d, "SELECT Nazev, InventarniCislo, Skupina, Misto, Osoba FROM Majetek"))
                 ' The 2.5 hours from Brigády2014 is expected as "2,5", with a decimal comma, so
                 ' this check depends on how Radky turns numbers into text.
                 Assert.Equal("5|2,5|Rybník|sečení|Dvořák", Radky(d, "SELECT IDClena, Hodiny, Misto, Prace, Kontroloval FROM Brigady2014"))
                 ' The first cash-book row's two amounts become two income rows, 300 and 500, each
                 ' with 0 spent; the "Dar" row without amounts yields none.
                 Assert.Equal("5|Příspěvek|300|0; 5|Povolenka|500|0", Radky(d, "SELECT IDClena, TextPopis, CastkaPrijem, CastkaVydej FROM Platby2014 ORDER BY ID"))
                 Assert.Equal("5|Novák Jan|123456789012|True|False", Radky(d, "SELECT IDClena, Drzitel, Kupon, Vraceno, Host FROM Povolenky2014"))
                 ' Ryba2 of Nastavení is the jesen; Ryba1 goes to the others.
                 Assert.Equal("5|411001|1|3|2|5|10", Radky(d, "SELECT IDClena, Revir, Podrevir, KaprKs, JesenKs, OstatniKs, CelkemKs FROM Ulovky2014"))
                 ' "Perlín" is stored as "perlín ostrobřichý", and only the revír number 411001 is
                 ' kept from "411001 Rybník"; IDClena is 0.
                 Assert.Equal("0|perlín ostrobřichý|Novák Jan|411001", Radky(d, "SELECT IDClena, Ryba, Lovec, Revir FROM MimoradneUlovky"))
                 Assert.Equal("MěÚ Beroun", Radky(d, "SELECT Urad FROM CiselnikUrady"))
                 Assert.Equal("A; B", Radky(d, "SELECT SkupinaClenu FROM CiselnikSkupinyClenu"))
                 Assert.Equal("sečení|Rybník|Dvořák", Radky(d, "SELECT Prace, MistoPrace, Kontroloval FROM CiselnikPrace, CiselnikMistoPrace, CiselnikKontroloval"))
                 Assert.Equal("Sklad|Lodě|Novák", Radky(d, "SELECT Misto, Skupina, Osoba FROM CiselnikMajetekMista, CiselnikMajetekSkupiny, CiselnikMajetekOsoby"))
                 Assert.Equal("Dvořák", Radky(d, "SELECT PovolenkuVydal FROM CiselnikPovolenkuVydal"))
                 ' Ordered by number, because the two inspectors are expected with different
                 ' validity years.
                 Assert.Equal("101|Dvořák Petr|2015|2015; 102|Malá Eva|2014|2020", Radky(d, "SELECT CisloRS, JmenoRS, PlatiOd, PlatiDo FROM CiselnikRS ORDER BY CisloRS"))
                 Assert.Equal("Příspěvek|300|Příjem|2014; Povolenka|500|Příjem|2014", Radky(d, "SELECT TextPopis, Castka, Pohyb, PlatnostRok FROM CiselnikPlatby ORDER BY ID"))
             End Sub)
    End Sub

    ' Answering No ends the program (End), so the form runs in a test runner of its own: this test starts
    ' itself there with the two databases named in PREVOD_NE.
    <Fact>
    Public Sub OdpovedNeNechaDataBezZmeny()
        ' Set only in the child process started below. There the form answers "No", and End ends
        ' the process; Environment.Exit(2) is reached only if Prevod returns, and that fails the
        ' parent's exit-code check.
        Dim podproces As String = Environment.GetEnvironmentVariable("PREVOD_NE")
        If podproces IsNot Nothing Then
            NaUI(Sub()
                     AdresaCleni = podproces.Split("|"c)(0)
                     AdresaData15 = podproces.Split("|"c)(1)
                     Dim dialogy As New Dialogy("No")
                     Prevod()
                 End Sub)
            Environment.Exit(2)
        End If
        Dim stara As String = Zbytek14()
        Dim data15 As String = Data15SeClenem()
        ' Both files are read byte for byte before the run, so any write to either database fails
        ' the final comparison.
        Dim pred() As Byte = File.ReadAllBytes(stara).Concat(File.ReadAllBytes(data15)).ToArray()
        ' Starts the same test runner under mono on this assembly for this one method; the quotes
        ' keep paths with spaces as single arguments.
        Dim spusteni As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noappdomain -method {2}.OdpovedNeNechaDataBezZmeny",
            Environment.GetCommandLineArgs()(0), GetType(PrevodTests).Assembly.Location, GetType(PrevodTests).FullName)) With {.UseShellExecute = False}
        ' The child splits on '|', so neither path may contain that character.
        spusteni.EnvironmentVariables("PREVOD_NE") = stara & "|" & data15
        ' Waits without a time limit; exit code 0 means the child ended through End without
        ' reaching Exit(2).
        Using runner As Process = Process.Start(spusteni)
            runner.WaitForExit()
            Assert.Equal(0, runner.ExitCode)
        End Using
        Assert.Equal(pred, File.ReadAllBytes(stara).Concat(File.ReadAllBytes(data15)).ToArray())
    End Sub

End Class
