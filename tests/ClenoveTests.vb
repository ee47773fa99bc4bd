Imports Ryby15

''' <summary>
''' Tests of the member card (KartyClenu) and the windows opened from it. Each test runs inside NaUI
''' on the database NovaData15 returns. It drives the forms through their controls, then checks two
''' things: the messages collected in Dialogy.Zpravy, and the rows left in the database.
''' </summary>
Public Class ClenoveTests

    ' Drives each of the program's modal forms once, after the tick that found it, so that the message
    ' boxes it shows are answered too.
    Friend Shared Function Ridit(kroky As Action(Of Form)) As Action(Of Form)
        ' The set is captured by the returned lambda, so each call of Ridit gets its own record of
        ' the forms already handled.
        Dim hotove As New HashSet(Of Form)
        Return Sub(f)
                   ' HashSet.Add returns False for a form already in the set, so later calls for
                   ' the same form do nothing. BeginInvoke queues the steps on the form instead of
                   ' running them inside the callback.
                   If hotove.Add(f) Then f.BeginInvoke(Sub() kroky(f))
               End Sub
    End Function

    Friend Shared Sub Clen(data As String, legitimace As Integer, jmeno As String, prijmeni As String, Optional stav As String = "Člen")
        Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, DatumNarozeni, StavClenstvi2014, BrigadniOmezeni2014) VALUES (@1, @2, @3, @4, @5, 'Žádné')",
            legitimace, jmeno, prijmeni, New Date(1970, 1, 1), stav)
    End Sub

    ' The only row of a query, its values joined by | as the Czech culture writes them.
    Friend Shared Function Radek(data As String, dotaz As String) As String
        Dim radky As DataTable = Tabulka(data, dotaz)
        ' Zero rows or several rows fail the test, so a query meant to pick one record also proves
        ' that only one matched.
        Assert.Equal(1, radky.Rows.Count)
        ' ItemArray keeps the SELECT order, and each value is turned into text under the current
        ' culture. A date therefore reads 02.03.2005 0:00:00, and a DBNull becomes an empty field,
        ' as in 6|Eva||Člen.
        Return String.Join("|", radky.Rows(0).ItemArray)
    End Function

    ' The member cards as the filters open them: all members ordered by card number, on a database just
    ' connected (VolbaDatabaze clears VyhledaniParametru).
    Friend Shared Function Karty() As KartyClenu
        ' Reset first, so that SQLKartyClenu below is the query the card uses.
        Module1.VyhledaniParametru = False
        ' ID>0 takes every member row. Ordering by Legitimace fixes the binding positions the
        ' tests move to; for example, members 5 and 7 sit at positions 0 and 1.
        Module1.SQLKartyClenu = "SELECT * FROM Cleni WHERE ID>0 ORDER BY Legitimace"
        ' My.Forms gives the default instance, so a later lookup of KartyClenu, by a test or by
        ' another form, reaches this same card.
        Dim karta As KartyClenu = Ryby15.My.MyProject.Forms.KartyClenu
        karta.Show()
        ' Run after Show so the card's loading has finished before the caller reads its controls.
        Zpracuj()
        Return karta
    End Function

    ''' <summary>
    ''' Members with state Člen, sorted by surname, are chosen in the filter. Adam (Vyloučen) is
    ''' left out, so the card's surname list is Bílá and Zelený.
    ''' </summary>
    <Fact>
    Public Sub FiltrOteviraKarty()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 1, "Jan", "Zelený")
                 Clen(data, 2, "Petr", "Adam", "Vyloučen")
                 Clen(data, 3, "Eva", "Bílá")
                 ' Gives the group lookup table a row before the filter window opens.
                 Sql(data, "INSERT INTO CiselnikSkupinyClenu (SkupinaClenu) VALUES ('---')")
                 Using New Dialogy()
                     Dim filtr As FiltrClenuSmart = Ryby15.My.MyProject.Forms.FiltrClenuSmart
                     filtr.Show() : Zpracuj()
                     For Each volba As CheckBox In {filtr.CheckBoxBrigadniOmezeniOsvobozen, filtr.CheckBoxBrigadniOmezeniDorost}
                         volba.Checked = False
                     Next
                     filtr.CheckBoxStavClenstviClen.Checked = True
                     filtr.RadioButtonPrijmeni.Checked = True
                     ' The filter's button opens the cards; the default instance is taken from
                     ' My.Forms on the next line.
                     filtr.Button1.PerformClick()
                     Dim karta As KartyClenu = Ryby15.My.MyProject.Forms.KartyClenu
                     Zpracuj()
                     ' Items are cast to strings so the order can be compared: Bílá before Zelený,
                     ' with no Adam.
                     Assert.Equal({"Bílá", "Zelený"}, karta.ComboBoxHledejPrijmeni.Items.Cast(Of Object).Select(Function(o) CStr(o)))
                     ' Index 1 is Zelený, so the bound fields move to member 1, Jan.
                     karta.ComboBoxHledejPrijmeni.SelectedIndex = 1
                     Assert.Equal("Jan", karta.JmenoTextBox.Text)
                     Assert.Equal("1", karta.CisloLegitimaceLabel.Text)
                 End Using
             End Sub)
    End Sub

    ''' <summary>
    ''' The test deletes member 7, saves, changes member 5's town, then adds a new member numbered 6
    ''' and saves again. The replies Yes and No are used in the order the questions come.
    ''' </summary>
    <Fact>
    Public Sub PridaZmeniASmazeClena()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 Clen(data, 7, "Petr", "Adam")
                 Using dialogy As New Dialogy("Yes", "No")
                     ' Any other window that opens, here NovaLegitimace from the number label,
                     ' gets Button1 clicked, accepting the number it shows.
                     dialogy.JinyFormular = Ridit(Sub(f) CType(f, NovaLegitimace).Button1.PerformClick())
                     Dim karta As KartyClenu = Karty()
                     ' Position 1 is member 7, because Karty orders by Legitimace (5, 7).
                     karta.CleniBindingSource.Position = 1
                     karta.BindingNavigatorDeleteItem.PerformClick()
                     ' The first save stores the deletion and gives the first Data uložena.
                     karta.CleniBindingNavigatorSaveItem.PerformClick()
                     ' Typed into the bound box of member 5; the second save writes it, and the
                     ' row check after the Using block confirms it.
                     Napis(karta.MestoTextBox, "Ostrava")
                     karta.BindingNavigatorAddNewItem.PerformClick()
                     ' The number first: NovaLegitimace reads every field of the card again from its row.
                     Dim cislo = karta.GetType().GetMethod("CisloLegitimaceLabel_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                     ' The handler is private, so reflection calls it with a null sender and empty
                     ' arguments, as a click on the label would.
                     cislo.Invoke(karta, {Nothing, EventArgs.Empty})
                     ' With member 7 gone and only 5 left, the proposed number is 6.
                     Assert.Equal("6", karta.CisloLegitimaceLabel.Text)
                     Napis(karta.JmenoTextBox, "Eva")
                     Napis(karta.PrijmeniTextBox, "Malá")
                     ' Typed in the Czech d.m.yyyy form; the row reads back as 02.03.2005 0:00:00.
                     Napis(karta.DatumNarozeniTextBox, "2.3.2005")
                     karta.CleniBindingNavigatorSaveItem.PerformClick()
                     ' Warnings starting with Pozor are filtered out. What remains is the delete
                     ' question and one confirmation per save.
                     Assert.Equal({"Chystáte se odstranit kartu člena! Opravdu odstranit?", "Data uložena...", "Data uložena..."}, dialogy.Zpravy.Where(Function(z) Not z.StartsWith("Pozor")))
                 End Using
                 ' Member 5 kept his name; only the town changed.
                 Assert.Equal("5|Jan|Ostrava", Radek(data, "SELECT Legitimace, Jmeno, Mesto FROM Cleni WHERE Legitimace = 5"))
                 ' Legitimace <> 5 must match a single row, which also proves member 7 was
                 ' deleted. The new card was saved with an empty town and state Člen.
                 Assert.Equal("6|Eva||Člen|02.03.2005 0:00:00", Radek(data, "SELECT Legitimace, Jmeno, Mesto, StavClenstvi2014, DatumNarozeni FROM Cleni WHERE Legitimace <> 5"))
             End Sub)
    End Sub

    ' On the card of member 5: a brigade, a permit, a note, an award and a disciplinary record added for 2014, and
    ' the catch of a returned permit filled in, each in its detail window opened from the card.
    <Fact>
    Public Sub ZaznamyRokuNaKarte()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 ' The catch record of a returned permit: every count and weight 0.
                 Sql(data, "INSERT INTO Ulovky2014 (IDClena, Kupon, Revir, Podrevir, Dochazky) VALUES (5, 'K1', 471001, 1, 3)")
                 For Each sloupec As DataRow In Tabulka(data, "PRAGMA table_info(Ulovky2014)").Rows
                     If CStr(sloupec("name")) Like "*K[SsG]" Then Sql(data, "UPDATE Ulovky2014 SET " & CStr(sloupec("name")) & " = 0")
                 Next
                 Using dialogy As New Dialogy()
                     ' One handler serves every detail window; Select Case True picks the branch
                     ' by the window's type.
                     dialogy.JinyFormular = Ridit(
                         Sub(f)
                             Select Case True
                                 Case TypeOf f Is BrigadyDetail
                                     Dim okno = CType(f, BrigadyDetail)
                                     ' A new row is added first, so the typed values go into a new
                                     ' brigade record.
                                     okno.BindingNavigatorAddNewItem.PerformClick()
                                     Napis(okno.DatumTextBox, "5.5.2014")
                                     Napis(okno.HodinyTextBox, "4")
                                 Case TypeOf f Is PovolenkyDetail
                                     Dim okno = CType(f, PovolenkyDetail)
                                     okno.BindingNavigatorAddNewItem.PerformClick()
                                     Napis(okno.KuponTextBox, "K2")
                                     Napis(okno.DatumVydaniTextBox, "2.1.2014")
                                 Case TypeOf f Is UlovkyDetail
                                     Dim okno = CType(f, UlovkyDetail)
                                     Napis(okno.KaprKSTextBox, "2")
                                     ' The comma is the Czech decimal separator; the value is
                                     ' stored and read back as 3,5.
                                     Napis(okno.KaprKGTextBox, "3,5")
                                     ' A click on the total counts the totals again.
                                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(okno.CelkemKSLabel1, {EventArgs.Empty})
                                     ' The catch window saves itself here rather than on closing,
                                     ' because its record already existed.
                                     okno.Ulovky2014BindingNavigatorSaveItem.PerformClick()
                                 Case TypeOf f Is PoznamkyDetail
                                     Dim okno = CType(f, PoznamkyDetail)
                                     okno.BindingNavigatorAddNewItem.PerformClick()
                                     Napis(okno.DatumTextBox, "10.8.2014")
                                     Napis(okno.PoznamkaTextBox, "Vrátil klíč")
                                 Case TypeOf f Is VyznamenaniDetail
                                     Dim okno = CType(f, VyznamenaniDetail)
                                     okno.BindingNavigatorAddNewItem.PerformClick()
                                     Napis(okno.DatumTextBox, "1.6.2014")
                                     Napis(okno.VyznamenaniComboBox, "Čestné uznání")
                                 Case TypeOf f Is KarnaOpatreniDetail
                                     Dim okno = CType(f, KarnaOpatreniDetail)
                                     okno.BindingNavigatorAddNewItem.PerformClick()
                                     Napis(okno.DatumTextBox, "3.7.2014")
                                     Napis(okno.OpatreniTextBox, "Důtka")
                             End Select
                             ' A new record is saved on closing (Yes).
                             f.Close()
                         End Sub)
                     Dim karta As KartyClenu = Karty()
                     ' Each button lives on a tab page. Its page is selected first so the button
                     ' is on the visible tab, and each click opens one detail window handled
                     ' above.
                     For Each tlacitko As Button In {karta.Button1, karta.Button2, karta.Button4, karta.Button5, karta.Button6, karta.Button7}
                         karta.TabControl1.SelectedTab = CType(tlacitko.Parent, TabPage)
                         tlacitko.PerformClick()
                     Next
                     ' Distinct folds the save question and the confirmation, repeated by several
                     ' windows, into one of each.
                     Assert.Equal({"Byly provedeny změny v datatech. Mám změny uložit?", "Data uložena..."}, dialogy.Zpravy.Distinct())
                     ' The single brigade of 4 hours, in two-decimal Czech format.
                     Assert.Equal("4,00", karta.LabelCelkemHodin.Text)
                     ' The 2 carp typed in the catch window; every other count is 0.
                     Assert.Equal("2", karta.LabelCelkemKS.Text)
                     ' One permit, K2, was added and is not returned. Catches show as count /
                     ' weight: 2 / 3,5.
                     Assert.Equal({"4,00", "1", "2 / 3,5"}, {karta.lblBrigady2014.Text, karta.lblNevraceneSumare2014.Text, karta.lblUlovky2014.Text})
                 End Using
                 ' The window filled IDClena from the card and set FormaPlneni to práce without it
                 ' being typed.
                 Assert.Equal("5|05.05.2014 0:00:00|4|práce", Radek(data, "SELECT IDClena, Datum, Hodiny, FormaPlneni FROM Brigady2014"))
                 ' Drzitel was filled from the member's name and surname, and Vraceno is False.
                 Assert.Equal("5|K2|Jan Novák|False", Radek(data, "SELECT IDClena, Kupon, Drzitel, Vraceno FROM Povolenky2014"))
                 ' CelkemKS and CelkemKG equal the carp values, 2 and 3,5, since every other count
                 ' and weight is 0.
                 Assert.Equal("2|3,5|2|3,5", Radek(data, "SELECT KaprKS, KaprKG, CelkemKS, CelkemKG FROM Ulovky2014"))
                 Assert.Equal("5|10.08.2014 0:00:00|Vrátil klíč", Radek(data, "SELECT IDClena, Datum, Poznamka FROM Poznamky"))
                 Assert.Equal("5|Čestné uznání", Radek(data, "SELECT IDClena, Vyznamenani FROM Vyznamenani"))
                 Assert.Equal("5|Důtka", Radek(data, "SELECT IDClena, Opatreni FROM KarnaOpatreni"))
             End Sub)
    End Sub

    ' Úlovky on the card: a catch record deleted and not saved (No) lets the window close with its button.
    <Fact>
    Public Sub UlovkyDetailZavreSeSmazanymZaznamem()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 ' Two catch records, so the window still has a record after one is deleted.
                 Sql(data, "INSERT INTO Ulovky2014 (IDClena, Kupon, Revir, Podrevir, Dochazky) VALUES (5, '600001400001', 471001, 0, 3), (5, '600001400002', 471001, 0, 2)")
                 For Each sloupec As DataRow In Tabulka(data, "PRAGMA table_info(Ulovky2014)").Rows
                     If CStr(sloupec("name")) Like "*K[SsG]" Then Sql(data, "UPDATE Ulovky2014 SET " & CStr(sloupec("name")) & " = 0")
                 Next
                 Dim zavreno As Boolean
                 ' The only reply, No, answers the save question that the close button raises.
                 Using dialogy As New Dialogy("No")
                     dialogy.JinyFormular = Ridit(Sub(f)
                                                      Dim okno = CType(f, UlovkyDetail)
                                                      okno.BindingNavigatorDeleteItem.PerformClick()
                                                      okno.Button1.PerformClick()
                                                      ' Read right after the click: a window that closed
                                                      ' is no longer Visible.
                                                      zavreno = Not okno.Visible
                                                      ' Otherwise the window is closed here, so the modal
                                                      ' loop ends and the assertion below reports the
                                                      ' result.
                                                      If Not zavreno Then okno.Close()
                                                  End Sub)
                     Dim karta As KartyClenu = Karty()
                     karta.TabControl1.SelectedTab = CType(karta.Button4.Parent, TabPage)
                     karta.Button4.PerformClick()
                     ' The save question is the only message; the deleted record raised no error.
                     Assert.Equal({"Byly provedeny změny v datatech. Mám změny uložit?"}, dialogy.Zpravy)
                     Assert.True(zavreno)
                 End Using
                 ' No kept both rows. COUNT(*) comes back as a Long, hence 2L.
                 Assert.Equal(2L, Tabulka(data, "SELECT COUNT(*) FROM Ulovky2014").Rows(0)(0))
             End Sub)
    End Sub

    ' Filtr SQL on cards whose PSČ and Člen od roku are empty: the cards close and open again with the chosen member.
    <Fact>
    Public Sub FiltrSQLPrazdnePSC()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 1, "Jan", "Zelený")
                 Clen(data, 2, "Eva", "Bílá")
                 ' The question on closing (Mono's closing validation marks the card changed) is answered No.
                 Using New Dialogy("SELECT * FROM Cleni WHERE Legitimace = 2", "No")
                     ' The menu item takes the query as the first reply given to Dialogy, and the
                     ' cards are reopened on it.
                     Karty().FiltrSQLToolStripMenuItem1.PerformClick()
                     ' Looked up again through My.Forms to reach the reopened card.
                     Dim karta As KartyClenu = Ryby15.My.MyProject.Forms.KartyClenu
                     Zpracuj()
                     ' The query matches only member 2, so one card is bound, showing Eva.
                     Assert.Equal(1, karta.CleniBindingSource.Count)
                     Assert.Equal("Eva", karta.JmenoTextBox.Text)
                 End Using
             End Sub)
    End Sub

    ' Výměna legitimace: member 5 becomes 50 on his card and in his records; 70, the number of another member, is refused.
    <Fact>
    Public Sub ZmenaLegitimaceNaKarte()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 Clen(data, 70, "Eva", "Bílá")
                 ' A brigade row of member 5, so the number change must reach IDClena in
                 ' Brigady2014 too.
                 Sql(data, "INSERT INTO Brigady2014 (IDClena, Hodiny) VALUES (5, 2)")
                 Using dialogy As New Dialogy()
                     Dim zmena As ZmenaLegitimace = Ryby15.My.MyProject.Forms.ZmenaLegitimace
                     zmena.Show() : Zpracuj()
                     zmena.TextBoxHledej.Text = "5"
                     ' Button3 finds the member whose number is in TextBoxHledej; the new number
                     ' then goes into TextBox1.
                     zmena.Button3.PerformClick()
                     zmena.TextBox1.Text = "70"
                     ' 70 belongs to Eva, so the change is refused and the member keeps 5.
                     zmena.Button1.PerformClick()
                     Assert.Equal("Číslo legitimace 70 již má jiný člen!", dialogy.Zpravy.Last())
                     zmena.TextBox1.Text = "50"
                     zmena.Button1.PerformClick()
                     Assert.Equal("Hotovo!", dialogy.Zpravy.Last())
                     ' The cards are opened after the change, so they read the member as 50, with
                     ' his 2 brigade hours still summed.
                     Dim karta As KartyClenu = Karty()
                     Assert.Equal("50", karta.CisloLegitimaceLabel.Text)
                     Assert.Equal("2,00", karta.lblBrigady2014.Text)
                 End Using
                 Assert.Equal("50", Radek(data, "SELECT IDClena FROM Brigady2014"))
             End Sub)
    End Sub

    ' The demo's 10 cards: with 9 saved, one more card is added and the next refused.
    <Fact>
    Public Sub DemoDovoliDesetKaret()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 For i As Integer = 1 To 9
                     Clen(data, i, "Jan", "Člen" & i)
                 Next
                 Using dialogy As New Dialogy()
                     Dim karta As KartyClenu = Karty()
                     ' Nine saved cards plus this one make ten. The second add only shows the
                     ' licence message, and the count stays 10.
                     karta.BindingNavigatorAddNewItem.PerformClick()
                     karta.BindingNavigatorAddNewItem.PerformClick()
                     Assert.Equal(10, karta.CleniBindingSource.Count)
                     ' vbCr joins the two lines of the message.
                     Assert.Equal({"Lituji, ale licence aplikace dovoluje založit nejvýše 10 karet členů!" & vbCr & "Nemohu proto založit další kartu člena!"}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' A new card's number: a number another member has, or one that is not a number, is refused; the
    ' details of a card without a number are not opened.
    <Fact>
    Public Sub NovaKartaBezCislaAJehoOdmitnuti()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 Using dialogy As New Dialogy()
                     dialogy.JinyFormular = Ridit(Sub(f)
                                                      Dim okno = CType(f, NovaLegitimace)
                                                      ' 5 is held by the existing member and x5 has a
                                                      ' non-digit. Each is refused with its own message,
                                                      ' and the window stays open for the next try.
                                                      For Each cislo As String In {"5", "x5"}
                                                          okno.TextBox1.Text = cislo
                                                          okno.Button1.PerformClick()
                                                      Next
                                                      ' Button2 leaves the window without a number, so the
                                                      ' label stays empty.
                                                      okno.Button2.PerformClick()
                                                  End Sub)
                     Dim karta As KartyClenu = Karty()
                     karta.BindingNavigatorAddNewItem.PerformClick()
                     karta.GetType().GetMethod("CisloLegitimaceLabel_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(karta, {Nothing, EventArgs.Empty})
                     Assert.Equal("", karta.CisloLegitimaceLabel.Text)
                     ' The details button is on TabPage2. For a card without a number it gives the
                     ' third message instead of a window.
                     karta.TabControl1.SelectedTab = karta.TabPage2
                     karta.Button1.PerformClick()
                     Assert.Equal({"Toto číslo legitimace již má jiný člen!", "Číslo legitimace může obsahovat pouze číslice!",
                                   "Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!"}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' With the sums switched off (Nastaveni.Parametr1) the card warns, leaves the yearly sums empty and
    ' fills them only on the button.
    <Fact>
    Public Sub VypnuteScitaniNaKarte()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 ' Six hours in 2015 that the card would sum into lblBrigady2015.
                 Sql(data, "INSERT INTO Brigady2015 (IDClena, Hodiny) VALUES (5, 6)")
                 ' Parametr1 = 1 switches the sums off.
                 Sql(data, "UPDATE Nastaveni SET Parametr1 = 1")
                 Using dialogy As New Dialogy()
                     Dim karta As KartyClenu = Karty()
                     ' Single also proves that the warning is the only message shown when the card
                     ' opens.
                     Assert.StartsWith("Pozor, máte deaktivované sčítání úlovků", dialogy.Zpravy.Single())
                     Assert.Equal("", karta.lblBrigady2015.Text)
                     ' ButtonData computes the sums on demand, giving 6,00.
                     karta.ButtonData.PerformClick()
                     Assert.Equal("6,00", karta.lblBrigady2015.Text)
                 End Using
             End Sub)
    End Sub

    ' Duty on the card: Invalida sets its hours; a member with no duty category (Null) has none and a fulfilled balance.
    <Fact>
    Public Sub PovinnostBezKategorie()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 Clen(data, 7, "Petr", "Adam")
                 ' Duty hours for 2014 per category: Žádné 10, Invalida 4.
                 Sql(data, "UPDATE Nastaveni SET Zadne2014 = 10, Invalida2014 = 4")
                 Sql(data, "UPDATE Cleni SET BrigadniOmezeni2014 = 'Invalida' WHERE Legitimace = 5")
                 Sql(data, "UPDATE Cleni SET BrigadniOmezeni2014 = NULL WHERE Legitimace = 7")
                 Using New Dialogy()
                     Dim karta As KartyClenu = Karty()
                     ' Member 5 is Invalida with no brigades, so duty is 4 and the balance is 0 −
                     ' 4 = −4,00.
                     Assert.Equal({"4,00", "-4,00"}, {karta.LabelPovinnost.Text, karta.LabelStav.Text})
                     karta.CleniBindingSource.Position = 1
                     ' Member 7 has a Null category: duty 0, so the balance is 0 − 0 = 0,00.
                     Assert.Equal({"0,00", "0,00"}, {karta.LabelPovinnost.Text, karta.LabelStav.Text})
                 End Using
             End Sub)
    End Sub

    ' A new card not yet saved, a note added to it: the cards read again after the note is saved keep the new card.
    <Fact>
    Public Sub NeulozenaKartaZustanePoPoznamce()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 Clen(data, 7, "Petr", "Adam")
                 Using dialogy As New Dialogy()
                     dialogy.JinyFormular = Ridit(Sub(f)
                                                      Dim okno = CType(f, PoznamkyDetail)
                                                      okno.BindingNavigatorAddNewItem.PerformClick()
                                                      Napis(okno.DatumTextBox, "10.8.2014")
                                                      Napis(okno.PoznamkaTextBox, "x")
                                                      f.Close()
                                                  End Sub)
                     Dim karta As KartyClenu = Karty()
                     karta.BindingNavigatorAddNewItem.PerformClick()
                     ' The number is written straight into the new row, so NovaLegitimace never
                     ' opens.
                     CType(karta.CleniBindingSource.Current, DataRowView)("Legitimace") = 9
                     Napis(karta.PrijmeniTextBox, "Nový")
                     karta.TabControl1.SelectedTab = CType(karta.Button7.Parent, TabPage)
                     ' Button7 opens the notes window; the handler above adds a note and closes
                     ' it.
                     karta.Button7.PerformClick()
                     ' Members 5 and 7 plus the unsaved card: the reload did not drop it.
                     Assert.Equal(3, karta.CleniBindingSource.Count)
                     Assert.Equal("Nový", karta.PrijmeniTextBox.Text)
                 End Using
             End Sub)
    End Sub

    ' Věkové skupiny: each member's group for the year follows his year of birth.
    <Fact>
    Public Sub VekoveSkupinyPodleRokuNarozeni()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ' Births on 1 June of 2005, 1998, 1980 and 1940, one in each age group checked at
                 ' the end.
                 For Each osoba In {(1, 2005), (2, 1998), (3, 1980), (4, 1940)}
                     Sql(data, "INSERT INTO Cleni (Legitimace, Prijmeni, DatumNarozeni) VALUES (@1, 'X', @2)", osoba.Item1, New Date(osoba.Item2, 6, 1))
                 Next
                 Using dialogy As New Dialogy()
                     ' Button1 accepts the age limits the settings window shows.
                     dialogy.JinyFormular = Ridit(Sub(f) CType(f, NastaveniVekovychSkupin).Button1.PerformClick())
                     Dim karta As KartyClenu = Karty()
                     karta.VěkovéSkupinyToolStripMenuItem.PerformClick()
                     Assert.Equal("Hotovo!", dialogy.Zpravy.Last())
                     ' Position 3 is member 4, born 1940.
                     karta.CleniBindingSource.Position = 3
                     Assert.Equal("Důchodci", karta.VekovaSkupina2014ComboBox.Text)
                 End Using
                 ' Ordered by Legitimace, the groups run from the youngest member to the oldest.
                 Assert.Equal({"Děti", "Dorost", "Dospělí", "Důchodci"}, Tabulka(data, "SELECT VekovaSkupina2014 FROM Cleni ORDER BY Legitimace").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
             End Sub)
    End Sub

    ' A card deleted here whose member another user changed meanwhile: saving shows the conflict, No keeps the member.
    <Fact>
    Public Sub SmazaniZmenenehoClenaUkazeKonflikt()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Clen(data, 5, "Jan", "Novák")
                 ' Yes confirms the delete, and the two Nos answer the questions that follow the
                 ' conflict.
                 Using dialogy As New Dialogy("Yes", "No", "No")
                     Dim karta As KartyClenu = Karty()
                     ' Changed in the database after the card loaded, so the card's copy of the
                     ' row no longer matches it.
                     Sql(data, "UPDATE Cleni SET Mesto = 'Brno' WHERE Legitimace = 5")
                     karta.BindingNavigatorDeleteItem.PerformClick()
                     karta.CleniBindingNavigatorSaveItem.PerformClick()
                     ' The third message shows the row as it now stands in the database.
                     Assert.StartsWith("Aktuální stav databáze: ", dialogy.Zpravy(2))
                     Assert.Equal("Uložení dta bylo zrušeno!", dialogy.Zpravy.Last())
                 End Using
                 ' The member was not deleted and keeps the other change, Brno.
                 Assert.Equal("5|Brno", Radek(data, "SELECT Legitimace, Mesto FROM Cleni"))
             End Sub)
    End Sub

End Class
