Imports Ryby15

''' <summary>
''' Covers payments on the member card, the payment records with their filter and print, and the
''' checks that refuse payments when the year has no price list.
''' </summary>
Public Class PlatbyTests

    ' A member's payment on his card, its item and amount taken from the 2014 price list.
    <Fact>
    Public Sub PlatbaClenaZCeniku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Členský příspěvek', 500, 'Příjem', 2014)")
                 ' Member 5, whose card takes the payment and whose ID appears in the saved row.
                 ClenoveTests.Clen(data, 5, "Jan", "Novák")
                 Using dialogy As New Dialogy()
                     ' The callback handles the forms that open while the card's button runs,
                     ' choosing what to do by the form's type.
                     dialogy.JinyFormular = ClenoveTests.Ridit(
                         Sub(f)
                             If TypeOf f Is PlatbyDetail Then
                                 Dim okno = CType(f, PlatbyDetail)
                                 ' Adds a row and types the date as day.month.year, then Button3.
                                 ' The price list that follows is handled in the other branch.
                                 okno.BindingNavigatorAddNewItem.PerformClick()
                                 okno.DatumTextBox.Text = "3.3.2014"
                                 okno.Button3.PerformClick()
                                 ' Closing the form asks whether to save, which is the first of
                                 ' the two expected messages.
                                 okno.Close()
                             Else
                                 ' A double-click on the price list's row takes it into the payment.
                                 Dim cenik = CType(f, PlatbaNacteniCiselnik)
                                 cenik.CiselnikPlatbyDataGridView.CurrentCell = cenik.CiselnikPlatbyDataGridView.Rows(0).Cells(0)
                                 ' OnCellDoubleClick is protected, so reflection calls it to raise
                                 ' CellDoubleClick as a real double-click would.
                                 GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cenik.CiselnikPlatbyDataGridView, {New DataGridViewCellEventArgs(0, 0)})
                             End If
                         End Sub)
                     Dim karta As KartyClenu = ClenoveTests.Karty()
                     karta.TabControl1.SelectedTab = karta.TabPage7
                     karta.Button3.PerformClick()
                     Assert.Equal({"Byly provedeny změny v datatech. Mám změny uložit?", "Data uložena..."}, dialogy.Zpravy)
                     ' The amount of 500 is shown with two decimals and a decimal comma.
                     Assert.Equal("500,00", karta.LabelPrijem.Text)
                 End Using
                 ' The 500 lands in CastkaPrijem and 0 in CastkaVydej, matching the 'Příjem'
                 ' price-list row, and 3.3.2014 is read day first.
                 Assert.Equal("5|Členský příspěvek|500|0|03.03.2014 0:00:00", ClenoveTests.Radek(data, "SELECT IDClena, TextPopis, CastkaPrijem, CastkaVydej, Datum FROM Platby2014"))
             End Sub)
    End Sub

    ' A member without payments: the card's payments form, asked to delete and confirmed, deletes nothing and throws nothing.
    <Fact>
    Public Sub SmazaniBezPlatebClena()
        NaUI(Sub()
                 NovaData15()
                 ' No member or payment is inserted for ID 5, so the form has nothing to delete.
                 Ryby15.Module1.HledanyClenID = 5
                 Using dialogy As New Dialogy()
                     Dim okno As PlatbyDetail = Otevri(Of PlatbyDetail)()
                     okno.BindingNavigatorDeleteItem.PerformClick()
                     ' The confirmation is shown once, and the binding source stays at zero
                     ' records.
                     Assert.Equal({"Chystáte se odstranit záznam platby! Opravdu nenávratně odstranit?"}, dialogy.Zpravy)
                     Assert.Equal(0, okno.Platby2014BindingSource.Count)
                 End Using
             End Sub)
    End Sub

    ' Záznamy plateb show the payments the filter selects; the closing report (uzávěrka) lists the year's payments.
    <Fact>
    Public Sub FiltrPlatebATiskUzaverky()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Členský příspěvek', 500, 'Příjem', 2014)")
                 Sql(data, "INSERT INTO Platby2014 (IDClena, CastkaPrijem, CastkaVydej, Datum, Doklad, TextPopis, Hotovost) VALUES " &
                     "(5, 500, 0, '2014-03-03 00:00:00', '1', 'Členský příspěvek', 0), (0, 0, 120, '2014-04-01 00:00:00', '2', 'Nákup vlasců', 1)")
                 Using dialogy As New Dialogy()
                     Dim filtr As FiltrPlateb = Ryby15.My.MyProject.Forms.FiltrPlateb
                     filtr.Show() : Zpracuj()
                     ' RadioButtonA2 leaves one of the two rows, the member's fee.
                     filtr.RadioButtonA2.Checked = True
                     filtr.Button1.PerformClick()
                     ' The default instance that the filter's Button1 shows.
                     Dim platby As Platby = Ryby15.My.MyProject.Forms.Platby
                     Zpracuj()
                     Assert.Equal(1, platby.Platby2014BindingSource.Count)
                     Assert.Equal("Členský příspěvek", CType(platby.Platby2014BindingSource.Current, DataRowView)("TextPopis"))

                     Dim tisk As FiltrTiskPlateb = Ryby15.My.MyProject.Forms.FiltrTiskPlateb
                     tisk.Show() : Zpracuj()
                     ' RadioButtonD2 chooses the closing report, which lists both payments.
                     tisk.RadioButtonD2.Checked = True
                     tisk.Button1.PerformClick()
                     Dim sestava As TiskoveSestavy = Ryby15.My.MyProject.Forms.TiskoveSestavy
                     Zpracuj()
                     Assert.IsType(Of CRUzaverkaPlateb)(sestava.CrystalReportViewer1.ReportSource)
                     ' The report's rows are read from the grid inside the viewer.
                     Dim radky As DataGridView = sestava.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
                     Assert.Equal({"Členský příspěvek", "Nákup vlasců"}, radky.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("TextPopis").Value)))
                     Assert.Equal({"Hotově", "Převodem"}, radky.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("ZpusobPlatby").Value)))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Platby > Záznamy plateb from the main window shows the year's payment in its fields and grid; one added with
    ' Nový, typed in, ticked and given a member picked in IdentifikaceClena is saved as the form shows it.
    <Fact>
    Public Sub ZaznamyPlatebUkazouAPridaji()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Členský příspěvek', 500, 'Příjem', 2014)")
                 Sql(data, "INSERT INTO Platby2014 (IDClena, CastkaPrijem, CastkaVydej, Datum, Doklad, TextPopis, Hotovost) VALUES (0, 0, 120, '2014-04-01 00:00:00', '2', 'Nákup vlasců', 1)")
                 ClenoveTests.Clen(data, 5, "Jan", "Novák")
                 Using dialogy As New Dialogy()
                     Dim hlavni = Ryby15.My.MyProject.Forms.Hlavni
                     hlavni.Show() : Zpracuj()
                     hlavni.ZáznamyPlatebToolStripMenuItem.PerformClick()
                     Zpracuj()
                     ' The filter that the menu opened is confirmed with its default choice.
                     Ryby15.My.MyProject.Forms.FiltrPlateb.Button1.PerformClick()
                     Dim platby As Platby = Ryby15.My.MyProject.Forms.Platby
                     Zpracuj()
                     ' The year's one payment appears as 01.04.2014, document 2, income 0 and
                     ' expense 120.
                     Assert.Equal({"01.04.2014", "2", "0", "120"}, {platby.DatumTextBox.Text, platby.DokladTextBox.Text, platby.CastkaPrijemTextBox.Text, platby.CastkaVydejTextBox.Text})
                     Assert.True(platby.HotovostCheckBox.Checked)
                     Assert.Equal("Nákup vlasců", platby.Platby2014DataGridView.Rows.Cast(Of DataGridViewRow).Single().Cells("TextPopis").Value)
                     ' Novy adds a record, and the cash box starts unticked for it.
                     Novy(platby.Platby2014BindingNavigator)
                     Assert.False(platby.HotovostCheckBox.Checked)
                     platby.DatumTextBox.Text = "5.5.2014"
                     platby.DokladTextBox.Text = "3"
                     platby.CastkaPrijemTextBox.Text = "500"
                     platby.HotovostCheckBox.Checked = True
                     ' Button1 opens IdentifikaceClena to pick the member.
                     platby.Button1.PerformClick()
                     Dim identifikace As IdentifikaceClena = Ryby15.My.MyProject.Forms.IdentifikaceClena
                     Zpracuj()
                     ' Row 0 is member 5, the only member, so the payment gets IDClena 5.
                     identifikace.CleniDataGridView.CurrentCell = identifikace.CleniDataGridView.Rows(0).Cells(0)
                     GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(identifikace.CleniDataGridView, {New DataGridViewCellEventArgs(0, 0)})
                     platby.Platby2014BindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                 End Using
                 ' Saved as shown: member 5, 5 May 2014, document 3, income 500, paid in cash.
                 Assert.Equal("5|05.05.2014 0:00:00|3|500|True", Radky(data, "SELECT IDClena, Datum, Doklad, CastkaPrijem, Hotovost FROM Platby2014 WHERE Doklad = '3'"))
             End Sub)
    End Sub

    ' Without a price list for the year the card's payments are refused, as the menu's check refuses them.
    <Fact>
    Public Sub BezCenikuKartaPlatbyOdmitne()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ClenoveTests.Clen(data, 5, "Jan", "Novák")
                 ' There is only a 2015 row, so the check for 2014 finds nothing.
                 Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Členský příspěvek', 500, 'Příjem', 2015)")
                 Using dialogy As New Dialogy()
                     Dim karta As KartyClenu = ClenoveTests.Karty()
                     karta.TabControl1.SelectedTab = karta.TabPage7
                     karta.Button3.PerformClick()
                     Assert.Equal({"Nemáte naplněný číselník Platby pro tento rok! Nelze pokračovat...."}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Platby > Záznamy plateb in the main window: refused while the price list has no row for the year, open once it has one.
    <Fact>
    Public Sub ZaznamyPlatebAzSCenikemRoku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim hlavni = Ryby15.My.MyProject.Forms.Hlavni
                     hlavni.Show() : Zpracuj()
                     hlavni.ZáznamyPlatebToolStripMenuItem.PerformClick()
                     ' The first click is refused before FiltrPlateb can open.
                     Assert.Equal({"Nemáte naplněný číselník Platby pro tento rok! Nelze pokračovat...."}, dialogy.Zpravy)
                     Assert.Empty(Application.OpenForms.OfType(Of FiltrPlateb))
                     ' The row is inserted while the main window stays open, so the second click
                     ' succeeding shows that the check reads the database again on every click.
                     Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Členský příspěvek', 500, 'Příjem', 2014)")
                     hlavni.ZáznamyPlatebToolStripMenuItem.PerformClick()
                     Zpracuj()
                     Assert.Single(Application.OpenForms.OfType(Of FiltrPlateb))
                     ' The one message is still the first refusal; the second click adds none.
                     Assert.Single(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

End Class
