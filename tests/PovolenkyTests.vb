' Permits (Povolenky): the filter of issued permits with the list and report 401 it opens, guest permits, the
' member's permits at the counter with their print, the print settings and the coupon numbers as barcodes.
Public Class PovolenkyTests

    ' Three permits of 2014: a member's and two guests', the coupons' third digit telling where they are valid.
    Private Shared Function TriPovolenky() As String
        ' Each test gets its own copy of the database, so these rows never reach another test.
        ' NovaData15 also sets the year to 2014, which is why the table is Povolenky2014.
        Dim data As String = NovaData15()
        ' The dates use the same "yyyy-MM-dd HH:mm:ss" text that Prikaz writes for Date
        ' parameters. The coupons' third digits are 1, 3 and 2. Only Petr Host has Vraceno 1. The
        ' tests below pick rows by these differences.
        Sql(data, "INSERT INTO Povolenky2014 (IDClena, Drzitel, Kupon, Legitimace, Vraceno, PovolenkuVydal, DatumVydani, Host) VALUES " &
                  "(11, 'Jan Starý', '111111400001', 11, 0, 'Pokladna', '2014-03-01 00:00:00', 0), " &
                  "(0, 'Petr Host', '113111400002', 0, 1, 'Pokladna', '2014-05-01 00:00:00', 1), " &
                  "(0, 'Karel Host', '112111400003', 0, 0, 'Pokladna', '2014-06-01 00:00:00', 1)")
        ' The path is returned so that callers can add rows or read tables from the same file.
        Return data
    End Function

    ' The filter as the menu opens it (CisloSestavy 0: the list), Pokračuj pressed after nastav has set it.
    Private Shared Function Filtruj(nastav As Action(Of Ryby15.FiltrPovolenek)) As Ryby15.FiltrPovolenek
        ' This takes the default instance from My.Forms, so the forms the filter opens and the
        ' test's later reads of My.Forms see the same object. NaUI disposes default instances
        ' after each test, so the next test gets a fresh one.
        Dim filtr As Ryby15.FiltrPovolenek = Ryby15.My.MyProject.Forms.FiltrPovolenek
        ' Show and Zpracuj let Load run before nastav touches the controls, so anything Load sets
        ' cannot overwrite the test's choices.
        filtr.Show()
        Zpracuj()
        nastav(filtr)
        ' Button1 is the Pokračuj button. The Zpracuj that follows lets the form it opens finish
        ' loading before the caller inspects it.
        filtr.Button1.PerformClick()
        Zpracuj()
        Return filtr
    End Function

    ''' <summary>
    ''' Returns one value per grid row, in display order, from the designer-named column
    ''' DataGridViewTextBoxColumn3. The tests compare these values with the holders' names.
    ''' </summary>
    Private Shared Function Drzitele(mrizka As DataGridView) As String()
        Return mrizka.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("DataGridViewTextBoxColumn3").Value)).ToArray()
    End Function

    <Fact>
    Public Sub FiltrVydanychPovolenekUkazeHostyPlatneNaUzemi()
        NaUI(Sub()
                 TriPovolenky()
                 ' Report number 0 routes Pokračuj to the list form. It is set before the filter
                 ' opens, because the module-level value is shared state.
                 Ryby15.Module1.CisloSestavy = 0
                 Using dialogy As New Dialogy()
                     Filtruj(Sub(f)
                                 ' Of the three rows, only Karel Host passes these two choices: he
                                 ' is a guest whose coupon's third digit is 2.
                                 f.RadioButtonA3.Checked = True
                                 f.RadioButtonB2.Checked = True
                             End Sub)
                     Dim seznam As Ryby15.PovolenkyVydane = Ryby15.My.MyProject.Forms.PovolenkyVydane
                     Assert.True(seznam.Visible)
                     Assert.Equal({"Karel Host"}, Drzitele(seznam.Povolenky2014DataGridView))
                     ' An empty message list shows that the filter accepted its input and opened
                     ' the list without a warning.
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub SestavaVydanychPovolenekSPopisem()
        NaUI(Sub()
                 TriPovolenky()
                 ' Report 401 makes Pokračuj go the report way. That way first opens the
                 ' ZadejPopisSestavy form to ask for a description.
                 Ryby15.Module1.CisloSestavy = 401
                 Using dialogy As New Dialogy()
                     ' ZadejPopisSestavy is a modal form of the program itself. Dialogy's timer
                     ' therefore hands it to JinyFormular, which types the description and
                     ' confirms it.
                     dialogy.JinyFormular = Sub(f)
                                                Dim popis = CType(f, Ryby15.ZadejPopisSestavy)
                                                popis.TextBox1.Text = "Vrácené sumáře"
                                                popis.Button1.PerformClick()
                                            End Sub
                     ' Only Petr Host's row has Vraceno 1, so the report should hold exactly that
                     ' one permit.
                     Filtruj(Sub(f) f.RadioButtonVracene2.Checked = True)
                     Dim sestava As Ryby15.TiskoveSestavy = Ryby15.My.MyProject.Forms.TiskoveSestavy
                     Assert.IsType(Of Ryby15.CRVydanePovolenky)(sestava.CrystalReportViewer1.ReportSource)
                     ' Single requires the viewer to contain exactly one grid. Its rows are the
                     ' report's data rows.
                     Dim radky As DataGridView = sestava.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
                     Assert.Equal({"Petr Host"}, radky.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Drzitel").Value)))
                     ' The returned flag appears as the word "Ano" in the report, not as a
                     ' boolean.
                     Assert.Equal("Ano", radky.Rows(0).Cells("SumarVracen").Value)
                     ' The description typed into ZadejPopisSestavy must appear in the viewer's
                     ' single label.
                     Assert.Contains("Vrácené sumáře", sestava.CrystalReportViewer1.Controls.OfType(Of Label)().Single().Text)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' The detailed filter by the coupon's digits (a column's button clears it, one digit ticked again), and a
    ' wrong date of the period, which stops the filter with its message and opens nothing.
    <Fact>
    Public Sub FiltrPodleCislicKuponu_ChybneObdobi()
        NaUI(Sub()
                 Dim data As String = TriPovolenky()
                 ' Eva's coupon is the only one starting with 6, so only her row fits the detailed
                 ' filter set below. IDClena is left to the table's default.
                 Sql(data, "INSERT INTO Povolenky2014 (Drzitel, Kupon, Vraceno, Host) VALUES ('Eva MRS', '600001400005', 0, 0)")
                 Ryby15.Module1.CisloSestavy = 0
                 Using dialogy As New Dialogy()
                     Filtruj(Sub(f)
                                 ' Switching to the detailed filter enables its group and disables
                                 ' the basic one; the two asserts check exactly that.
                                 f.RadioButton2.Checked = True
                                 Assert.True(f.GroupBoxRozsirene.Enabled)
                                 Assert.False(f.GroupBoxZaklad1.Enabled)
                                 ' Button3 unticks the whole first-digit column. Ticking A6 alone
                                 ' then leaves only coupons whose first digit is 6.
                                 f.Button3.PerformClick()
                                 Assert.False(f.CheckBoxA1.Checked)
                                 f.CheckBoxA6.Checked = True
                             End Sub)
                     Assert.Equal({"Eva MRS"}, Drzitele(Ryby15.My.MyProject.Forms.PovolenkyVydane.Povolenky2014DataGridView))
                     ' The list is disposed so that the check on OpenForms after the second run
                     ' sees only what that run opened.
                     Ryby15.My.MyProject.Forms.PovolenkyVydane.Dispose()

                     Dim filtr = Filtruj(Sub(f)
                                             f.CheckBoxObdobi.Checked = True
                                             ' Under cs-CZ dates read as day.month.year, so month
                                             ' 13 cannot parse. This triggers the date error
                                             ' instead of a search.
                                             f.TextBox1.Text = "1.13.2014"
                                         End Sub)
                     Assert.Equal({"Chybně uvedené datum výdeje povolenky od/do!"}, dialogy.Zpravy)
                     ' A refused date keeps the filter on screen, and no list form appears.
                     Assert.True(filtr.Visible)
                     Assert.False(Application.OpenForms.OfType(Of Ryby15.PovolenkyVydane).Any())
                 End Using
             End Sub)
    End Sub

    ' One print setting of a form: a field's X box set and saved, the table read, the form opened again.
    Private Shared Sub Posun(Of T As {Form, New})(data As String, pole As String, nazevTabulky As String, sloupec As String, hodnota As String, dialogy As Dialogy)
        ' A new instance is used, not the default, so each call starts from a form whose Load
        ' reads the table afresh.
        Dim okno As New T()
        okno.Show()
        Zpracuj()
        ' The box is looked up by name among the form's direct child controls.
        okno.Controls(pole).Text = hodnota
        ' Button1 saves the settings and shows "Uloženo!". Dialogy answers it with OK and records
        ' it, and the test counts those messages.
        CType(okno.Controls("Button1"), Button).PerformClick()
        okno.Close()
        ' Both sides are converted with CLng, so the Int64 that SQLite returns compares equal to
        ' the typed text.
        Assert.Equal(CLng(hodnota), CLng(Tabulka(data, "SELECT " & sloupec & " FROM " & nazevTabulky).Rows(0)(0)))
        ' A second fresh instance proves that its Load reads back the saved value, rather than the
        ' test seeing what it typed itself.
        okno = New T()
        okno.Show()
        Zpracuj()
        Assert.Equal(hodnota, okno.Controls(pole).Text)
        okno.Close()
    End Sub

    <Fact>
    Public Sub NastaveniPotiskuUloziPosunyKolonek()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Posun(Of Ryby15.NastaveniPotiskuPovolenkyMRS)(data, "TxtDrzitel_Y", "TiskPovolenkyMRS", "DrzitelY", "3150", dialogy)
                     Posun(Of Ryby15.NastaveniPotiskuPovolenkyCRS)(data, "TxtVydal_X", "TiskPovolenkyCRS", "VydalX", "11500", dialogy)
                     Posun(Of Ryby15.NastaveniPotiskuPrukazkyCRS)(data, "TxtMestoPSC_Y", "TiskPrukazuCRS", "MestoPSCY", "2700", dialogy)
                     ' The value 0 checks that a zero offset is accepted and saved like any other.
                     Posun(Of Ryby15.NastaveniPotiskuNalepkyPrukazkyCRS)(data, "TxtSkupinaClenu_X", "TiskNalepkyPrukazuCRS", "SkupinaClenuX", "0", dialogy)
                     ' Exactly four confirmations are expected, one per Posun, and no warnings.
                     Assert.Equal({"Uloženo!", "Uloženo!", "Uloženo!", "Uloženo!"}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' A position past a field's limit, or not a number, is refused with the field's name and nothing is saved.
    <Fact>
    Public Sub NastaveniPotiskuOdmitnePosunMimoRozsah()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim mrs As New Ryby15.NastaveniPotiskuPovolenkyMRS()
                     mrs.Show()
                     Zpracuj()
                     mrs.TxtDrzitel_X.Text = "100"
                     mrs.TxtAdresa2_Y.Text = "3301"
                     mrs.Button1.PerformClick()
                     Dim nalepka As New Ryby15.NastaveniPotiskuNalepkyPrukazkyCRS()
                     nalepka.Show()
                     Zpracuj()
                     nalepka.TxtJmeno_X.Text = "100"
                     ' Text that is not a number gets the same range message as the value 4701
                     ' tried next. That is why the expected list holds that message twice.
                     nalepka.TxtUliceCP_Y.Text = "12a"
                     nalepka.Button1.PerformClick()
                     nalepka.TxtUliceCP_Y.Text = "4701"
                     nalepka.Button1.PerformClick()
                     Assert.Equal({"Nepovolený rozsah posunu (Adresa 2. řádek)!", "Nepovolený rozsah posunu (Ulice a č.p.)!", "Nepovolený rozsah posunu (Ulice a č.p.)!"}, dialogy.Zpravy)
                     ' DrzitelX and JmenoX still hold the database's starting values, not the 100
                     ' typed, so no refused save wrote anything.
                     Assert.Equal(1000L, CLng(Tabulka(data, "SELECT DrzitelX FROM TiskPovolenkyMRS").Rows(0)(0)))
                     Assert.Equal(200L, CLng(Tabulka(data, "SELECT JmenoX FROM TiskNalepkyPrukazuCRS").Rows(0)(0)))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub CislaKuponuJakoCarovyKod()
        NaUI(Sub()
                 TriPovolenky()
                 ' The barcode form is opened as a plain new instance, and its Load fills the grid
                 ' from Povolenky2014.
                 Dim okno As New Ryby15.CarovyKodPovolenky()
                 okno.Show()
                 Zpracuj()
                 Dim radky = okno.DataGridView1.Rows.Cast(Of DataGridViewRow).ToList()
                 ' The rows come ordered by coupon, not by insertion order. Karel Host's
                 ' 112111400003 is therefore second, at index 1.
                 Assert.Equal({"111111400001", "112111400003", "113111400002"}, radky.Select(Function(r) CStr(r.Cells("Kupon").Value)))
                 Assert.Equal("Karel Host", radky(1).Cells("Drzitel").Value)
                 For Each r As DataGridViewRow In radky
                     ' ZXing reads the Bitmap held in the CarovyKod cell. The asserts require Code
                     ' 128 and text equal to the row's coupon number.
                     Dim kod = New ZXing.BarcodeReader().Decode(CType(r.Cells("CarovyKod").Value, System.Drawing.Bitmap))
                     Assert.Equal(ZXing.BarcodeFormat.CODE_128, kod.BarcodeFormat)
                     Assert.Equal(r.Cells("Kupon").Value, kod.Text)
                 Next
             End Sub)
    End Sub

    ' The lookup lists the permit forms read: who issues permits, and a price list item of 2014.
    Private Shared Function DataProVydej() As String
        Dim data As String = NovaData15()
        ' Pokladna becomes the only issuer, so it is item 0 in the issuer lists the tests pick
        ' from.
        Sql(data, "INSERT INTO CiselnikPovolenkuVydal (PovolenkuVydal) VALUES ('Pokladna')")
        ' PlatnostRok 2014 matches the year NovaData15 sets, so the 500 price item is offered for
        ' this year.
        Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Povolenka roční', 500, 'Příjem', 2014)")
        Return data
    End Function

    <Fact>
    Public Sub VydejHostovskePovolenkyUloziPovolenkuAPlatbu()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 ' The answers are used in the order the messages appear. "Hotovo!" gets OK, and
                 ' the question about printing the receipt gets No, so nothing is printed.
                 Using dialogy As New Dialogy("OK", "No")
                     Dim vydej As Ryby15.VydejHostovskePovolenky = Ryby15.My.MyProject.Forms.VydejHostovskePovolenky
                     vydej.Show()
                     Zpracuj()
                     vydej.TextBox1.Text = "Petr Host"
                     vydej.TextBox4.Text = "1.2.1980"
                     vydej.TextBox3.Text = "Dlouhá 5, Brno"
                     vydej.TextBox5.Text = "MO Brno"
                     ' TextBox2, the card number, is left empty. The saved permit's Legitimace is
                     ' therefore 0, as asserted below.
                     vydej.TextBox6.Text = "A 123456"
                     vydej.TextBox7.Text = "31.12.2015"
                     vydej.TextBox8.Text = "MěÚ Brno"
                     vydej.TextBoxKupon1.Text = "111111400007"
                     vydej.ComboBox1.Text = "Pokladna"
                     vydej.ComboBoxText1.Text = "Povolenka roční"
                     vydej.TextBoxDatum.Text = "15.5.2014"
                     vydej.TextBoxDoklad.Text = "201400001"
                     ' Button7 saves the permit and the payment, then shows the two messages that
                     ' are checked next.
                     vydej.Button7.PerformClick()
                     Assert.Equal({"Hotovo!", "Vytisknout platební doklad č. 201400001?"}, dialogy.Zpravy)
                     Assert.False(vydej.Visible)
                     ' After saving, the issuing form hides and the default PotiskPovolenek
                     ' instance shows the new coupon.
                     Dim potisk As Ryby15.PotiskPovolenek = Ryby15.My.MyProject.Forms.PotiskPovolenek
                     Assert.True(potisk.Visible)
                     Assert.Equal("111111400007", potisk.LabelKupon1.Text)
                     Assert.True(potisk.Button1.Visible)
                     Assert.False(potisk.Button2.Visible)
                     Dim povolenka As DataRow = Tabulka(data, "SELECT * FROM Povolenky2014").Rows.Cast(Of DataRow).Single()
                     Assert.Equal("111111400007", povolenka("Kupon"))
                     Assert.Equal("Petr Host", povolenka("Drzitel"))
                     Assert.Equal(0L, povolenka("Legitimace"))
                     Assert.True(CBool(povolenka("Host")))
                     ' The validity dates cover the whole of 2014, the set year. The issue date is
                     ' parsed from "15.5.2014" as day.month.year.
                     Assert.Equal({#1/1/2014#, #12/31/2014#, #5/15/2014#}, {CDate(povolenka("PlatnostOd")), CDate(povolenka("PlatnostDo")), CDate(povolenka("DatumVydani"))})
                     Dim platba As DataRow = Tabulka(data, "SELECT * FROM Platby2014").Rows.Cast(Of DataRow).Single()
                     ' The income of 500 comes from the price item, and the expense is 0.
                     ' PlatilPrevzal joins the card number and the name, here "0, Petr Host".
                     Assert.Equal("Povolenka roční|500|0|201400001|0, Petr Host", String.Join("|", platba("TextPopis"), platba("CastkaPrijem"), platba("CastkaVydej"), platba("Doklad"), platba("PlatilPrevzal")))
                 End Using
             End Sub)
    End Sub

    ' Karty členů > Povolenky člena: a returned permit shows its coupon; 1.1. and 31.12. fill its validity, and the
    ' form's save keeps the dates with the coupon and the tick.
    <Fact>
    Public Sub PovolenkaClenaPlatnostTlacitky()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ClenoveTests.Clen(data, 5, "Jan", "Novák")
                 ' This returned permit has no validity dates yet, so the two buttons are what
                 ' fill them.
                 Sql(data, "INSERT INTO Povolenky2014 (IDClena, Kupon, Vraceno) VALUES (5, '600001400001', 1)")
                 ' The coupon is captured inside the handler and asserted after the modal form has
                 ' closed. The check thus runs in the test body, not in the timer's posted
                 ' callback.
                 Dim kupon As String = Nothing
                 Using dialogy As New Dialogy("OK", "No")
                     dialogy.JinyFormular = ClenoveTests.Ridit(Sub(f)
                                                                   Dim okno = CType(f, Ryby15.PovolenkyDetail)
                                                                   kupon = okno.KuponTextBox.Text
                                                                   ' Button4 and Button6 set the validity; the final
                                                                   ' row shows 1.1.2014 and 31.12.2014.
                                                                   okno.Button4.PerformClick()
                                                                   okno.Button6.PerformClick()
                                                                   okno.Povolenky2014BindingNavigatorSaveItem.PerformClick()
                                                                   ' Closing the modal detail form lets the card's
                                                                   ' Button2 click return to the test.
                                                                   f.Close()
                                                               End Sub)
                     Dim karta As Ryby15.KartyClenu = ClenoveTests.Karty()
                     ' Button2 sits on a tab page. Its tab is selected first so the button is
                     ' visible, because PerformClick does nothing on a button that cannot be
                     ' selected.
                     karta.TabControl1.SelectedTab = CType(karta.Button2.Parent, TabPage)
                     karta.Button2.PerformClick()
                     Assert.Equal("Data uložena...", dialogy.Zpravy(0))
                 End Using
                 Assert.Equal("600001400001", kupon)
                 ' Under cs-CZ the dates come back as "01.01.2014 0:00:00", so this exact text
                 ' proves both the date values and the culture.
                 Assert.Equal("600001400001|01.01.2014 0:00:00|31.12.2014 0:00:00|True", ClenoveTests.Radek(data, "SELECT Kupon, PlatnostOd, PlatnostDo, Vraceno FROM Povolenky2014"))
             End Sub)
    End Sub

    ' Karty členů > Povolenky člena: two new permits one after the other, the issuer of each picked in its list as a
    ' click picks it (the second time it is the item picked for the permit before), each kept by the form's save.
    <Fact>
    Public Sub PovolenkyClenaVydavatelDvakratZaSebou()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 ClenoveTests.Clen(data, 2, "Petr", "Adam")
                 Using dialogy As New Dialogy("OK", "No")
                     dialogy.JinyFormular = ClenoveTests.Ridit(Sub(f)
                                                                   Dim okno = CType(f, Ryby15.PovolenkyDetail)
                                                                   For Each kupon As String In {"K22", "K23"}
                                                                       ' Each pass adds a new row, types its coupon, picks
                                                                       ' item 0 (Pokladna) and saves. The second pass picks
                                                                       ' the index that is already selected from the first.
                                                                       okno.BindingNavigatorAddNewItem.PerformClick()
                                                                       okno.KuponTextBox.Text = kupon
                                                                       okno.PovolenkuVydalComboBox.SelectedIndex = 0
                                                                       okno.Povolenky2014BindingNavigatorSaveItem.PerformClick()
                                                                   Next
                                                                   f.Close()
                                                               End Sub)
                     Dim karta As Ryby15.KartyClenu = ClenoveTests.Karty()
                     karta.TabControl1.SelectedTab = CType(karta.Button2.Parent, TabPage)
                     karta.Button2.PerformClick()
                 End Using
                 ' Both permits must keep Pokladna. Ordering by coupon makes the joined text
                 ' deterministic.
                 Assert.Equal("K22|Pokladna; K23|Pokladna", Radky(data, "SELECT Kupon, PovolenkuVydal FROM Povolenky2014 ORDER BY Kupon"))
             End Sub)
    End Sub

    ' Member 11 with his fishing licence valid to 2099.
    Private Shared Sub Clen(data As String)
        ' The licence runs to 31.12.2099, so an issue date of 2.1.2100 later in the tests falls
        ' after it.
        Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, DatumNarozeni, Ulice, CP, Mesto, PSC, ListekCislo, ListekVydal, ListekPlatnost) " &
                  "VALUES (11, 'Jan', 'Starý', '1970-03-04 00:00:00', 'Krátká', '7', 'Brno', 60200, 'B 998877', 'MěÚ Brno', '31.12.2099')")
    End Sub

    ' Členi > Obsluha člena v síti with the card number typed; the service form it opens (the member cards close
    ' behind it, and as Mono's closing marks their bound rows changed, they ask to save: those messages are left out).
    Private Shared Function Obsluz(legitimace As String, dialogy As Dialogy) As Ryby15.Obsluha
        Dim filtr As Ryby15.FiltrClenaSit = Ryby15.My.MyProject.Forms.FiltrClenaSit
        filtr.Show()
        Zpracuj()
        filtr.TextBox1.Text = legitimace
        filtr.Button1.PerformClick()
        Zpracuj()
        ' Messages raised while the filter and cards close are dropped, so the caller sees only
        ' what the service form itself shows.
        dialogy.Zpravy.Clear()
        Return Ryby15.My.MyProject.Forms.Obsluha
    End Function

    ' Členi > Obsluha člena v síti: the member found by his card number, a permit issued to him at the counter
    ' with his dues paid, and printed from the dialog that follows (report 420 of the permit's row).
    <Fact>
    Public Sub ObsluhaClenaVydaPovolenkuAVytiskneJi()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 Clen(data)
                 ' The handler's three branches depend on this value. First it checks the print
                 ' dialog and posts Button1. When the report appears it records the rows and
                 ' closes the report. Once rows are recorded, it leaves the print dialog through
                 ' Button5.
                 Dim vytisteno As String() = Nothing
                 Using dialogy As New Dialogy()
                     ' The report opened from the print dialog is modal over it.
                     dialogy.JinyFormular = Sub(f)
                                                Dim sestava = Application.OpenForms.OfType(Of Ryby15.TiskoveSestavy).FirstOrDefault(Function(o) o.Visible)
                                                Dim potisk = TryCast(f, Ryby15.PotiskPovolenek)
                                                If sestava IsNot Nothing Then
                                                    vytisteno = sestava.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Kupon").Value) & " " & CStr(r.Cells("Drzitel").Value)).ToArray()
                                                    sestava.Close()
                                                ElseIf vytisteno Is Nothing Then
                                                    Assert.Equal("111111400008", potisk.LabelKupon1.Text)
                                                    Assert.False(potisk.Button2.Visible)
                                                    ' Posting lets this answer return first and drop the
                                                    ' print dialog from the forms being answered. When
                                                    ' Button1 opens the report modally over it, the
                                                    ' timer can reach the report and later the dialog
                                                    ' again.
                                                    f.BeginInvoke(Sub() potisk.Button1.PerformClick())
                                                Else
                                                    potisk.Button5.PerformClick()
                                                End If
                                            End Sub
                     Dim obsluha As Ryby15.Obsluha = Obsluz("11", dialogy)
                     Assert.True(obsluha.Visible)
                     Assert.Equal("Jan Starý", obsluha.LabelClen.Text)
                     obsluha.TextBoxKupon1.Text = "111111400008"
                     obsluha.ComboBox1.Text = "Pokladna"
                     obsluha.TextBoxDatum.Text = "15.5.2014"
                     ' Ticking the dues box marks this year's dues paid: Znamka2014 becomes True.
                     ' No payment row is written, because no price line is filled.
                     obsluha.CheckBoxPrispevky.Checked = True
                     obsluha.Button16.PerformClick()
                     Zpracuj()
                     ' With no payment, there is no receipt number to ask about, so "Hotovo!" is
                     ' the only message.
                     Assert.Equal({"Hotovo!"}, dialogy.Zpravy)
                     Assert.Equal({"111111400008 Jan Starý"}, vytisteno)
                     Dim povolenka As DataRow = Tabulka(data, "SELECT * FROM Povolenky2014").Rows.Cast(Of DataRow).Single()
                     ' ZMO holds "Demoverze", the licence user that NovaData15 sets. The licence
                     ' number is copied from the member's row.
                     Assert.Equal("11|Jan Starý|11|Demoverze|B 998877", String.Join("|", povolenka("IDClena"), povolenka("Drzitel"), povolenka("Legitimace"), povolenka("ZMO"), povolenka("ListekCislo")))
                     Assert.False(CBool(povolenka("Host")))
                     Assert.True(CBool(Tabulka(data, "SELECT Znamka2014 FROM Cleni").Rows(0)(0)))
                     Assert.Equal(0, Tabulka(data, "SELECT * FROM Platby2014").Rows.Count)
                 End Using
             End Sub)
    End Sub

    ' Obsluha člena v síti while the member cards are open on a filter that leaves the member out: the service is his.
    <Fact>
    Public Sub ObsluhaClenaPriOtevrenychKartach()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 Clen(data)
                 ClenoveTests.Clen(data, 3, "Eva", "Bílá")
                 ' The single "No" answers the cards' save question when Obsluz closes them.
                 ' Obsluz then clears that message.
                 Using dialogy As New Dialogy("No")
                     Ryby15.Module1.VyhledaniParametru = False
                     ' The cards show only member 3, so the service form must still find member 11
                     ' by the typed card number.
                     Ryby15.Module1.SQLKartyClenu = "SELECT * FROM Cleni WHERE Legitimace = 3"
                     Ryby15.My.MyProject.Forms.KartyClenu.Show()
                     Zpracuj()
                     Assert.Equal("Jan Starý", Obsluz("11", dialogy).LabelClen.Text)
                 End Using
             End Sub)
    End Sub

    ' The guest form filled as for a guest with a valid licence and one coupon, then changed by zmen and saved.
    Private Shared Function Vydat(zmen As Action(Of Ryby15.VydejHostovskePovolenky)) As Ryby15.VydejHostovskePovolenky
        Dim vydej As Ryby15.VydejHostovskePovolenky = Ryby15.My.MyProject.Forms.VydejHostovskePovolenky
        ' Vydat runs several times on the same default instance, which stays open after each
        ' refusal. It is shown only the first time.
        If Not vydej.Visible Then
            vydej.Show()
            Zpracuj()
        End If
        vydej.TextBox1.Text = "Petr Host"
        vydej.TextBox4.Text = "1.2.1980"
        vydej.TextBox3.Text = "Dlouhá 5, Brno"
        ' The card number is reset every call, because an earlier call may have set it to 11.
        vydej.TextBox2.Text = ""
        vydej.TextBox5.Text = "MO Brno"
        vydej.TextBox6.Text = "A 123456"
        vydej.TextBox7.Text = "31.12.2015"
        vydej.TextBox8.Text = "MěÚ Brno"
        vydej.TextBoxKupon1.Text = "111111400009"
        vydej.ComboBox1.Text = "Pokladna"
        vydej.TextBoxDatum.Text = "15.5.2014"
        vydej.CheckBoxPotisk.Checked = False
        ' zmen runs after the defaults, so each case differs from an otherwise valid form by only
        ' its own change.
        zmen(vydej)
        vydej.Button7.PerformClick()
        Return vydej
    End Function

    ' One coupon on both permit rows, a guest whose card number a member has, a coupon already issued, and the
    ' demo's ten permits: each refused with its message, nothing saved and the form left open.
    <Fact>
    Public Sub VydejHostovskePovolenkyOdmitne()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, DatumNarozeni) VALUES (11, 'Jan', 'Starý', '1970-03-04 00:00:00')")
                 ' This permit makes coupon 111111400007 already issued, to card number 0.
                 Sql(data, "INSERT INTO Povolenky2014 (Kupon, Legitimace, Vraceno, Host) VALUES ('111111400007', 0, 0, 1)")
                 Using dialogy As New Dialogy("OK", "No")
                     Vydat(Sub(v)
                               ' The second coupon row repeats the first row's number, which is
                               ' refused before anything is saved.
                               v.TextBoxKupon2.Text = "111111400009"
                               v.TextBoxDoklad.Text = "201400001"
                           End Sub)
                     Assert.Equal({"POZOR! Povolenka na druhém řádku má stejné číslo kuponu 111111400009 jako povolenka na prvním řádku!"}, dialogy.Zpravy)
                 End Using
                 ' Without queued answers, each message is answered with OK, or Yes if there is no
                 ' OK.
                 Using dialogy As New Dialogy()
                     ' Card number 11 belongs to member Jan Starý. The warning quotes his name and
                     ' birth date, 04.03.1970.
                     Vydat(Sub(v) v.TextBox2.Text = "11")
                     Vydat(Sub(v) v.TextBoxKupon1.Text = "111111400007")
                     For i As Integer = 1 To 9
                         ' The coupons 111111400011 to 111111400019, together with the row above,
                         ' make ten permits: the number at which the demo refuses another.
                         Sql(data, "INSERT INTO Povolenky2014 (Kupon, Legitimace, Vraceno, Host) VALUES (@1, 0, 0, 1)", "11111140001" & i)
                     Next
                     ' An empty change submits the valid defaults, so only the demo limit can
                     ' refuse this one.
                     Dim vydej = Vydat(Sub(v)
                                       End Sub)
                     ' There is one message per refused attempt here; the first case's message
                     ' went to the earlier Dialogy.
                     Assert.Equal(3, dialogy.Zpravy.Count)
                     Assert.StartsWith("POZOR: Toto číslo legitimace má člen vaší MO Jan Starý, dat.nar. 04.03.1970", dialogy.Zpravy(0))
                     Assert.Equal("POZOR! Povolenka s číslem kuponu 111111400007 již byla vydána držiteli s číslem legitimace 0!", dialogy.Zpravy(1))
                     Assert.StartsWith("Lituji, ale aplikace běží v režimu demoverze,", dialogy.Zpravy(2))
                     Assert.True(vydej.Visible)
                     ' The count is still ten, the rows the test inserted, so none of the refused
                     ' attempts saved a permit.
                     Assert.Equal(10, Tabulka(data, "SELECT * FROM Povolenky2014").Rows.Count)
                     Assert.Equal(0, Tabulka(data, "SELECT * FROM Platby2014").Rows.Count)
                 End Using
             End Sub)
    End Sub

    ' Načíst držitele povolenky > z letošního roku: a guest of this year picked from the list fills the holder;
    ' M on a coupon row then offers the year's next free MRS coupon number (6000014 and five digits).
    <Fact>
    Public Sub NacteHostaANabidneKuponMRS()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 ' This guest's newest MRS coupon is 600001400005, so the next free one offered
                 ' below is 600001400006.
                 Sql(data, "INSERT INTO Povolenky2014 (Drzitel, Legitimace, Adresa, DatumNarozeni, ZMO, ListekCislo, ListekVydal, ListekPlatnost, Kupon, Vraceno, Host) " &
                           "VALUES ('Petr Host', 0, 'Dlouhá 5, Brno', '1980-02-01 00:00:00', 'MO Brno', 'A 123456', 'MěÚ Brno', '31.12.2015', '600001400005', 0, 1)")
                 Using dialogy As New Dialogy()
                     dialogy.JinyFormular = Sub(f)
                                                Dim kod = CType(f, Ryby15.VlozitMRSKodPovolenky)
                                                ' The offered number is this year's last MRS coupon
                                                ' plus one: 600001400005 becomes 600001400006.
                                                Assert.Equal("600001400006", kod.Button2.Text)
                                                kod.Button2.PerformClick()
                                            End Sub
                     Dim vydej As Ryby15.VydejHostovskePovolenky = Ryby15.My.MyProject.Forms.VydejHostovskePovolenky
                     vydej.Show()
                     Zpracuj()
                     ' This menu item opens the NactiHostaPovolenky list of this year's guests.
                     vydej.ZLetošníhoRokuToolStripMenuItem.PerformClick()
                     Zpracuj()
                     Dim hoste As Ryby15.NactiHostaPovolenky = Ryby15.My.MyProject.Forms.NactiHostaPovolenky
                     Dim mrizka As DataGridView = hoste.Povolenky2014DataGridView
                     Assert.Equal(1, mrizka.Rows.Count)
                     mrizka.CurrentCell = mrizka.Rows(0).Cells(0)
                     ' The protected OnCellDoubleClick is invoked through reflection to raise
                     ' CellDoubleClick as a user's double-click would. CurrentCell is set first,
                     ' so the handler sees row 0 as current.
                     GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(mrizka, {New DataGridViewCellEventArgs(0, 0)})
                     Assert.Equal({"Petr Host", "0", "Dlouhá 5, Brno", "MO Brno", "A 123456", "31.12.2015", "MěÚ Brno"}, {vydej.TextBox1.Text, vydej.TextBox2.Text, vydej.TextBox3.Text, vydej.TextBox5.Text, vydej.TextBox6.Text, vydej.TextBox7.Text, vydej.TextBox8.Text})
                     ' The birth date is compared as a Date, so the check does not depend on how
                     ' the text box formats it.
                     Assert.Equal(#2/1/1980#, CDate(vydej.TextBox4.Text))
                     Assert.False(hoste.Visible)

                     ' Button11 opens the modal VlozitMRSKodPovolenky form. JinyFormular presses
                     ' its Button2, which puts the offered number into the first coupon box.
                     vydej.Button11.PerformClick()
                     Assert.Equal("600001400006", vydej.TextBoxKupon1.Text)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' A guest of this year without card, issuer and licence validity: the picked holder leaves those boxes empty.
    <Fact>
    Public Sub NacteHostaBezListku()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 Sql(data, "INSERT INTO Povolenky2014 (Drzitel, Legitimace, Adresa, DatumNarozeni, Kupon, Vraceno, Host) " &
                           "VALUES ('Petr Host', 0, 'Dlouhá 5, Brno', '1980-02-01 00:00:00', '600001400005', 0, 1)")
                 Using dialogy As New Dialogy()
                     Dim vydej As Ryby15.VydejHostovskePovolenky = Ryby15.My.MyProject.Forms.VydejHostovskePovolenky
                     vydej.Show()
                     Zpracuj()
                     vydej.ZLetošníhoRokuToolStripMenuItem.PerformClick()
                     Zpracuj()
                     Dim mrizka As DataGridView = Ryby15.My.MyProject.Forms.NactiHostaPovolenky.Povolenky2014DataGridView
                     mrizka.CurrentCell = mrizka.Rows(0).Cells(0)
                     GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(mrizka, {New DataGridViewCellEventArgs(0, 0)})
                     Assert.Equal({"Petr Host", "01.02.1980", "", "", "", ""}, {vydej.TextBox1.Text, vydej.TextBox4.Text, vydej.TextBox5.Text, vydej.TextBox6.Text, vydej.TextBox7.Text, vydej.TextBox8.Text})
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' An unknown card number; a permit issued after the end of the member's licence, refused with nothing saved;
    ' one coupon on rows 1 and 3, refused likewise; a payment alone on row 4, saved alone and as cash when its own
    ' box is ticked.
    <Fact>
    Public Sub ObsluhaClenaOdmitneAUloziPlatbu()
        NaUI(Sub()
                 Dim data As String = DataProVydej()
                 Clen(data)
                 Dim obsluha As Ryby15.Obsluha
                 Using dialogy As New Dialogy()
                     Dim filtr As Ryby15.FiltrClenaSit = Ryby15.My.MyProject.Forms.FiltrClenaSit
                     filtr.Show()
                     Zpracuj()
                     ' No member has card number 12, so the filter warns and stays open instead of
                     ' opening the service form.
                     filtr.TextBox1.Text = "12"
                     filtr.Button1.PerformClick()
                     Assert.Equal({"Hledané číslo legitimace nebylo nalezeno!"}, dialogy.Zpravy)
                     Assert.True(filtr.Visible)

                     obsluha = Obsluz("11", dialogy)
                 End Using
                 ' The messages come in this order: the expired-licence refusal (OK), the
                 ' duplicate refusal (OK), "Hotovo!" (OK), and the receipt question (No).
                 Using dialogy As New Dialogy("OK", "OK", "OK", "No")
                     obsluha.TextBoxKupon1.Text = "111111400008"
                     obsluha.ComboBox1.Text = "Pokladna"
                     ' 2.1.2100 is after the licence's end, 31.12.2099, so the issue is refused.
                     obsluha.TextBoxDatum.Text = "2.1.2100"
                     obsluha.Button16.PerformClick()
                     Assert.Equal({"Nelze vydat povolenku k lovu ryb na státní rybářský lístek s prošlou dobou platnosti!"}, dialogy.Zpravy)
                     Assert.Equal(0, Tabulka(data, "SELECT * FROM Povolenky2014").Rows.Count)

                     dialogy.Zpravy.Clear()
                     obsluha.TextBoxDatum.Text = "15.5.2014"
                     ' Row 3 repeats row 1's coupon. The date is reset first, so only the
                     ' duplicate can cause this refusal.
                     obsluha.TextBoxKupon3.Text = "111111400008"
                     obsluha.Button16.PerformClick()
                     Assert.Equal({"POZOR! Povolenka na třetím řádku má stejné číslo kuponu 111111400008 jako povolenka na prvním řádku!"}, dialogy.Zpravy)
                     Assert.Equal(0, Tabulka(data, "SELECT * FROM Povolenky2014").Rows.Count)

                     dialogy.Zpravy.Clear()
                     ' Both coupons are cleared, leaving only the payment on row 4. Ticking
                     ' CheckBox4 is what makes the payment cash (Hotovost True).
                     obsluha.TextBoxKupon1.Text = ""
                     obsluha.TextBoxKupon3.Text = ""
                     obsluha.TextBoxDatum.Text = "15.5.2014"
                     obsluha.ComboBoxText4.Text = "Povolenka roční"
                     obsluha.CheckBox4.Checked = True
                     obsluha.TextBoxDoklad.Text = "7"
                     obsluha.CheckBoxPrispevky.Checked = True
                     obsluha.Button16.PerformClick()
                     Assert.Equal({"Hotovo!", "Vytisknout platební doklad č. 7?"}, dialogy.Zpravy)
                     Dim platba As DataRow = Tabulka(data, "SELECT * FROM Platby2014").Rows.Cast(Of DataRow).Single()
                     ' The amount of 500 comes from the price item, and PlatilPrevzal joins the
                     ' member's card number and name: "11, Jan Starý".
                     Assert.Equal("Povolenka roční|500|7|11, Jan Starý", String.Join("|", platba("TextPopis"), platba("CastkaPrijem"), platba("Doklad"), platba("PlatilPrevzal")))
                     Assert.True(CBool(platba("Hotovost")))
                 End Using
             End Sub)
    End Sub

End Class
