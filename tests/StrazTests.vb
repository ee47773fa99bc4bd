Imports Ryby15

' Rybářská stráž: guard members, inspections, statistics, the import from ÚS Ostrava.
Public Class StrazTests

    ' Číselníky > Členové RS: the filter opens the members it selects in CiselnikRS.
    Private Shared Function CiselnikClenuRS() As CiselnikRS
        ' Button1 of the filter opens CiselnikRS with the rows it selects; the default instance
        ' from My.Forms is that window.
        Dim filtr As New FiltrCiselnikRS()
        filtr.Show()
        filtr.Button1.PerformClick()
        Zpracuj()
        Return Ryby15.My.MyProject.Forms.CiselnikRS
    End Function

    ' Types into a bound box as a person does: the box takes the focus, and leaving it writes the value to the row.
    Private Shared Sub Napis(pole As Control, text As String)
        ' Focus first, so that moving the focus on afterwards raises validation and the binding,
        ' in its default OnValidation mode, writes the text into the current row; setting Text
        ' alone would leave the row untouched.
        pole.Focus()
        pole.Text = text
        pole.Parent.SelectNextControl(pole, True, True, True, True)
    End Sub

    <Fact>
    Public Sub PridaClenaRS()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim okno As CiselnikRS = CiselnikClenuRS()
                     ' A new row, then four boxes filled; Pusobnost is never typed.
                     okno.BindingNavigatorAddNewItem.PerformClick()
                     Napis(okno.CisloRSTextBox, "42")
                     Napis(okno.JmenoRSTextBox, "Jan Strážný")
                     Napis(okno.PlatiOdTextBox, "2014")
                     Napis(okno.PlatiDoTextBox, "2018")
                     okno.CiselnikRSBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Dim radky As DataTable = Tabulka(data, "SELECT CisloRS, JmenoRS, Pusobnost, PlatiOd, PlatiDo FROM CiselnikRS")
                 ' Pusobnost comes back as místní although no box was filled for it, and the
                 ' number, name and years as typed.
                 Assert.Equal("42|Jan Strážný|místní|2014|2018", String.Join("|", radky.Rows.Cast(Of DataRow).Single().ItemArray))
             End Sub)
    End Sub

    ' A member changed by someone else meanwhile: Yes saves one's own change over it, No takes the database's.
    <Fact>
    Public Sub ClenRSZmenenyJinde()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikRS (CisloRS, JmenoRS, Pusobnost, PlatiOd, PlatiDo) VALUES (15, 'Petr Hlídač', 'místní', 2014, 2020)")
                 ' The two saves meet two conflicts: Yes then OK for the first, No then OK for the
                 ' second, which gives Zpravy the question, the saved message, the question again
                 ' and the cancel message.
                 Using dialogy As New Dialogy("Yes", "OK", "No", "OK")
                     Dim okno As CiselnikRS = CiselnikClenuRS()
                     ' The row is changed in the database after the window loaded it, so its
                     ' original values no longer match and saving runs into the conflict.
                     Sql(data, "UPDATE CiselnikRS SET Poznamka = 'jinde'")
                     Napis(okno.JmenoRSTextBox, "Petr Hlídač st.")
                     okno.CiselnikRSBindingNavigatorSaveItem.PerformClick()
                     ' Yes wrote the whole row as the window holds it: the new name, and the
                     ' Poznamka it had loaded, which was empty, over 'jinde'.
                     Assert.Equal("Petr Hlídač st.|", String.Join("|", Tabulka(data, "SELECT JmenoRS, Poznamka FROM CiselnikRS").Rows(0).ItemArray))

                     ' Now the name changes in the database while the window changes Poznamka.
                     Sql(data, "UPDATE CiselnikRS SET JmenoRS = 'Pavel Hlídač'")
                     Napis(okno.PoznamkaTextBox, "revír Odra")
                     okno.CiselnikRSBindingNavigatorSaveItem.PerformClick()
                     ' No keeps the database's row: its name stays, the typed Poznamka is dropped,
                     ' and the box now shows the database name.
                     Assert.Equal("Pavel Hlídač|", String.Join("|", Tabulka(data, "SELECT JmenoRS, Poznamka FROM CiselnikRS").Rows(0).ItemArray))
                     Assert.Equal("Pavel Hlídač", okno.JmenoRSTextBox.Text)
                     Assert.StartsWith("Aktuální stav databáze: ", dialogy.Zpravy(0))
                     Assert.Equal({"Data uložena...", "Uložení dta bylo zrušeno!"}, {dialogy.Zpravy(1), dialogy.Zpravy(3)})
                 End Using
             End Sub)
    End Sub

    ' Deleting a member takes Yes to the warning and No to "cancel the deletion?"; every other answer keeps it.
    <Fact>
    Public Sub SmazeClenaRSPoDvojimPotvrzeni()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikRS (CisloRS, JmenoRS, Pusobnost, PlatiOd, PlatiDo) VALUES (15, 'Petr Hlídač', 'místní', 2014, 2020)")
                 ' Answers per click: No to the warning keeps the row; Yes and Yes to cancelling
                 ' the deletion keep it too; Yes and No remove it; OK for the save message, six
                 ' messages in all.
                 Using dialogy As New Dialogy("No", "Yes", "Yes", "Yes", "No", "OK")
                     Dim okno As CiselnikRS = CiselnikClenuRS()
                     For i As Integer = 1 To 3
                         okno.BindingNavigatorDeleteItem.PerformClick()
                         ' The binding source holds the row until the third click, then none.
                         Assert.Equal(If(i < 3, 1, 0), okno.CiselnikRSBindingSource.Count)
                     Next
                     okno.CiselnikRSBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal(6, dialogy.Zpravy.Count)
                 End Using
                 ' Saving carried the removal to the database, not only to the bound list.
                 Assert.Equal(0L, Tabulka(data, "SELECT COUNT(*) FROM CiselnikRS").Rows(0)(0))
             End Sub)
    End Sub

    ' Two districts, two guards and two members.
    Private Shared Function DataStraze() As String
        ' Guard 16's badge ended in 2013, which lets reports on valid badges leave him out, while
        ' guard 15 is valid through 2020.
        Dim data As String = NovaData15()
        Sql(data, "INSERT INTO CiselnikReviru (Cislo, Nazev) VALUES (461001, 'Odra 1'), (461002, 'Opava 2')")
        Sql(data, "INSERT INTO CiselnikRS (CisloRS, JmenoRS, Pusobnost, PlatiOd, PlatiDo) VALUES (15, 'Petr Hlídač', 'místní', 2014, 2020), (16, 'Karel Dozor', 'krajská', 2010, 2013)")
        ' Birth dates go in as the parameters @1 and @2, not as text literals.
        Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, DatumNarozeni) VALUES (4521, 'Jan', 'Novák', @1), (4600, 'Eva', 'Malá', @2)", #1/1/1980#, #6/2/1990#)
        Return data
    End Function

    ' Rybářská stráž > Záznamy kontrol: the filter with the given choices made, then the records it selects.
    Private Shared Function ZaznamyKontrol(volba As Action(Of FiltrKontrolRS)) As ZaznamyKontrolRS
        Dim filtr As FiltrKontrolRS = Ryby15.My.MyProject.Forms.FiltrKontrolRS
        filtr.Show()
        Zpracuj()
        ' The choice is made only after Show and Zpracuj, when the filter's lists are filled.
        volba(filtr)
        filtr.Button1.PerformClick()
        Zpracuj()
        Return Ryby15.My.MyProject.Forms.ZaznamyKontrolRS
    End Function

    Private Shared Sub Vyber(seznam As ComboBox, obsahuje As String)
        ' FindIndex gives -1 when no item contains the text, and -1 clears the selection, so a
        ' missing entry leaves the filter unset instead of failing here; the first match wins when
        ' several contain it.
        seznam.SelectedIndex = seznam.Items.Cast(Of String).ToList().FindIndex(Function(t) t.Contains(obsahuje))
    End Sub

    <Fact>
    Public Sub ZaznamKontrolyNajdeFiltr()
        NaUI(Sub()
                 Dim data As String = DataStraze()
                 ' OK for the saved message, No for the prompt on closing.
                 Using dialogy As New Dialogy("OK", "No")
                     ' An empty choice keeps the filter's defaults.
                     Dim okno As ZaznamyKontrolRS = ZaznamyKontrol(Sub(f)
                                                                   End Sub)
                     okno.BindingNavigatorAddNewItem.PerformClick()
                     Napis(okno.CisloRSTextBox, "15")
                     Napis(okno.DatumTextBox, "12.05.2014")
                     Napis(okno.RevirTextBox, "461001")
                     ' The labels are looked up from the typed numbers, guard 15 and district
                     ' 461001 from DataStraze; LabelDatum stays empty when the date is typed in
                     ' full.
                     Assert.Equal({"Petr Hlídač", "Odra 1", ""}, {okno.LabelClenRS.Text, okno.LabelRevirNazev.Text, okno.LabelDatum.Text})
                     ' Najdi opens NajdiCisloIDRS; picking the member and pressing Button3 puts
                     ' his ID into the record, shown with name and birth date in LabelIDClena.
                     okno.NajdiToolStripMenuItem.PerformClick()
                     Dim najdi As NajdiCisloIDRS = Ryby15.My.MyProject.Forms.NajdiCisloIDRS
                     Vyber(najdi.ComboBoxClenMO, "Novák")
                     najdi.Button3.PerformClick()
                     Assert.StartsWith("Jan Novák, 01.01.1980", okno.LabelIDClena.Text)
                     okno.KontrolyRS2014BindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                     ' Under Mono, closing validates every box again and the saved row counts as changed: "No" keeps it.
                     okno.Close()
                 End Using
                 ' The saved record holds member 4521 as IDClena, the one picked in the search
                 ' window.
                 Assert.Equal("15|12.05.2014 0:00:00|461001|4521", String.Join("|", Tabulka(data, "SELECT CisloRS, Datum, Revir, IDClena FROM KontrolyRS2014").Rows(0).ItemArray))
                 ' The second through the bulk entry that saving a catch report ("Uložit") opens, on the permit holder.
                 Sql(data, "INSERT INTO Povolenky2014 (IDClena, Drzitel, Kupon, Legitimace, Adresa, DatumNarozeni, Vraceno) VALUES (4521, 'Jan Novák', '600001400001', 4521, 'Opava', @1, 0)", #1/1/1980#)
                 Using dialogy As New Dialogy()
                     ' MenuAkce is set as the menu leaves it before KuponPovolenky opens.
                     Ryby15.Module1.MenuAkce = "K"
                     Dim kupon As New KuponPovolenky()
                     kupon.Show()
                     ' The coupon of the permit inserted above; Button1 finds its holder and opens
                     ' the catch report NoveUlovky.
                     kupon.TextBox1.Text = "600001400001"
                     kupon.Button1.PerformClick()
                     Zpracuj()
                     Dim vykaz As NoveUlovky = Application.OpenForms.OfType(Of NoveUlovky)().Single()
                     vykaz.RevirTextBox.Text = "461002"
                     vykaz.PodrevirTextBox.Text = "0"
                     vykaz.DochazkyTextBox.Text = "1"
                     vykaz.UložitToolStripMenuItem.PerformClick()
                     Zpracuj()
                     Dim hromadne As HromadnyZaznamKontrolRS = Application.OpenForms.OfType(Of HromadnyZaznamKontrolRS)().Single()
                     ' A short date of four digits: 0306 is completed to 03.06.2014, and district
                     ' 461002 and guard 16 resolve to the names from DataStraze.
                     hromadne.TextBoxDatum1.Text = "0306"
                     hromadne.TextBoxRevir1.Text = "461002"
                     hromadne.TextBoxClenRS1.Text = "16"
                     ' LabelIDClena carries the permit holder 4521 over from the catch report.
                     Assert.Equal({"4521", "03.06.2014", "Opava 2", "Karel Dozor"}, {hromadne.LabelIDClena.Text, hromadne.LabelDatum1.Text, hromadne.LabelRevir1.Text, hromadne.LabelClenRS1.Text})
                     hromadne.Button1.PerformClick()
                     ' The bulk save gives no message at all.
                     Assert.Empty(dialogy.Zpravy)
                 End Using
                 ' Only the bulk row has guard 16, so this picks it out of the two inspections.
                 Assert.Equal("16|03.06.2014 0:00:00|461002|4521", String.Join("|", Tabulka(data, "SELECT CisloRS, Datum, Revir, IDClena FROM KontrolyRS2014 WHERE CisloRS = 16").Rows(0).ItemArray))

                 Using dialogy As New Dialogy()
                     ' Three choices against the two inspections: district Odra matches only the
                     ' first, in 461001; guard 16 only the bulk one; member 4521 both, since both
                     ' name him, listed 15 then 16.
                     For Each pripad In {New With {.Volba = CType(Sub(f As FiltrKontrolRS) Vyber(f.ComboBoxRevir, "Odra"), Action(Of FiltrKontrolRS)), .RS = {15}},
                                         New With {.Volba = CType(Sub(f As FiltrKontrolRS) Vyber(f.ComboBoxClenRS, "Dozor"), Action(Of FiltrKontrolRS)), .RS = {16}},
                                         New With {.Volba = CType(Sub(f As FiltrKontrolRS) Vyber(f.ComboBoxClenMO, "Novák"), Action(Of FiltrKontrolRS)), .RS = {15, 16}}}
                         Dim nalezeno As ZaznamyKontrolRS = ZaznamyKontrol(pripad.Volba)
                         Assert.Equal(pripad.RS, nalezeno.KontrolyRSDataSet.Tables("KontrolyRS2014").Rows.Cast(Of DataRow).Select(Function(r) CInt(r("CisloRS"))))
                         ' Closing lets the next pass get a fresh records window from My.Forms.
                         nalezeno.Close()
                     Next
                 End Using
             End Sub)
    End Sub

    ' The rows the report viewer of TiskoveSestavy shows, each as its cells joined by "|".
    Private Shared Function RadkySestavy() As String()
        ' Zpracuj lets the viewer fill its grid; cells are joined with String.Join, where Nothing
        ' and DBNull give empty text, so a trailing | marks an empty last cell.
        Zpracuj()
        Dim radky As DataGridView = Ryby15.My.MyProject.Forms.TiskoveSestavy.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
        Return radky.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
    End Function

    ' Rybářská stráž > Sestava členů RS (701): local and regional guards, only those with a badge valid this year.
    <Fact>
    Public Sub SestavaClenuRS()
        NaUI(Sub()
                 DataStraze()
                 Using dialogy As New Dialogy()
                     Dim filtr As FiltrTiskClenoveRS = Ryby15.My.MyProject.Forms.FiltrTiskClenoveRS
                     filtr.Show()
                     ' CheckBox1 and RadioButtonB2 give the description checked below, any scope
                     ' and a badge valid in 2014, so guard 16, whose badge ended in 2013, is
                     ' dropped and only guard 15 remains.
                     filtr.CheckBox1.Checked = True
                     filtr.RadioButtonB2.Checked = True
                     filtr.Button1.PerformClick()
                     Assert.Equal({"1|15|Petr Hlídač|místní|2014|2020|"}, RadkySestavy())
                     Assert.Equal(701, Ryby15.Module1.CisloSestavy)
                     Assert.Equal("Působnost: bez omezení, v roce 2014 s platným odznakem RS", Ryby15.Module1.PopisSestavy)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Rybářská stráž > Statistika kontrol RS (702): the year's inspections counted for every guard, none for a guard without them.
    <Fact>
    Public Sub StatistikaKontrolRS()
        NaUI(Sub()
                 Dim data As String = DataStraze()
                 ' Guard 17 has only a 2015 inspection, so the 2014 statistics count him with 0;
                 ' guard 15 has two 2014 rows, guard 16 one.
                 Sql(data, "INSERT INTO CiselnikRS (CisloRS, JmenoRS, Pusobnost, PlatiOd, PlatiDo) VALUES (17, 'Adam Bdělý', 'místní', 2014, 2020)")
                 Sql(data, "INSERT INTO KontrolyRS2014 (CisloRS, Datum, Revir, IDClena) VALUES (15, '2014-05-01 00:00:00', 461001, 4521), (15, '2014-05-02 00:00:00', 461002, 4600), (16, '2014-05-03 00:00:00', 461001, 4521)")
                 Sql(data, "INSERT INTO KontrolyRS2015 (CisloRS, Datum, Revir, IDClena) VALUES (17, '2015-05-01 00:00:00', 461001, 4521)")
                 Using dialogy As New Dialogy()
                     Dim filtr As FiltrTiskStatistikaRS = Ryby15.My.MyProject.Forms.FiltrTiskStatistikaRS
                     filtr.Show()
                     filtr.Button1.PerformClick()
                     ' Default run: all three guards, in the order of their names, 17, 16, 15.
                     Assert.Equal({"17|Adam Bdělý|místní|0", "16|Karel Dozor|krajská|1", "15|Petr Hlídač|místní|2"}, RadkySestavy())
                     ' Closing disposes the default instance, so the next run and RadkySestavy
                     ' reach a new viewer and not the old grid.
                     Ryby15.My.MyProject.Forms.TiskoveSestavy.Close()

                     ' The two options narrow the list to local guards, as the description says,
                     ' which drops the regional guard 16; guard 15 with two then comes before
                     ' guard 17 with none.
                     filtr.RadioButtonA2.Checked = True
                     filtr.RadioButtonB2.Checked = True
                     filtr.Button1.PerformClick()
                     Assert.Equal({"15|Petr Hlídač|místní|2", "17|Adam Bdělý|místní|0"}, RadkySestavy())
                     Assert.Equal("Statistika kontrol RS v roce 2014, působnost: místní", Ryby15.Module1.PopisSestavy)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Rybářská stráž > Záznamy přestupků: the filter's records (the year's, by default), as the menu opens them.
    Private Shared Function ZaznamyPrestupku() As ZaznamyPrestupku
        Dim filtr As FiltrPrestupku = Ryby15.My.MyProject.Forms.FiltrPrestupku
        filtr.Show()
        ' Button4 opens the records with the filter's defaults.
        filtr.Button4.PerformClick()
        Zpracuj()
        Return Ryby15.My.MyProject.Forms.ZaznamyPrestupku
    End Function

    ' An offence of a member picked in IdentifikaceClena (a double-click on his row), saved, then printed (710)
    ' from the records opened again: a row saved in the same session keeps its temporary ID.
    <Fact>
    Public Sub PrestupekClenaUlozeniATisk()
        NaUI(Sub()
                 Dim data As String = DataStraze()
                 ' OK for the saved message, No for the question on closing about unsaved changes,
                 ' which still comes after the save.
                 Using dialogy As New Dialogy("OK", "No")
                     Dim okno As ZaznamyPrestupku = ZaznamyPrestupku()
                     okno.BindingNavigatorAddNewItem.PerformClick()
                     Napis(okno.OsobaTextBox, "Jan Novák")
                     Napis(okno.DatumTextBox, "12.05.2014")
                     Napis(okno.PopisTextBox, "lov bez povolenky")
                     ' Button1 opens IdentifikaceClena for picking the member.
                     okno.Button1.PerformClick()
                     Dim identifikace As IdentifikaceClena = Ryby15.My.MyProject.Forms.IdentifikaceClena
                     Zpracuj()
                     ' The current cell moves to row 1 first; OnCellDoubleClick is protected, so
                     ' it is invoked through reflection for the same row; the saved IDClena 4521
                     ' shows that this is his row.
                     identifikace.CleniDataGridView.CurrentCell = identifikace.CleniDataGridView.Rows(1).Cells(0)
                     GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(identifikace.CleniDataGridView, {New DataGridViewCellEventArgs(0, 1)})
                     okno.PrestupkyBindingNavigatorSaveItem.PerformClick()
                     okno.Close()
                     Assert.Equal({"Data uložena...", "Byly provedeny změny v datatech. Mám změny uložit?"}, dialogy.Zpravy)
                 End Using
                 Assert.Equal("4521|Jan Novák|12.05.2014 0:00:00|lov bez povolenky", String.Join("|", Tabulka(data, "SELECT IDClena, Osoba, Datum, Popis FROM Prestupky").Rows(0).ItemArray))
                 Using dialogy As New Dialogy()
                     ' The records are opened anew by the filter, and Tisk prints the current
                     ' offence with CRPrestupek.
                     ZaznamyPrestupku().TiskToolStripMenuItem.PerformClick()
                     Assert.IsType(Of CRPrestupek)(Ryby15.My.MyProject.Forms.TiskoveSestavy.CrystalReportViewer1.ReportSource)
                     ' The empty cells between the date and the description and at the end are
                     ' unfilled fields, joined as empty text.
                     Assert.Equal({"1|4521|Jan Novák|12.05.2014 0:00:00|||lov bez povolenky|||"}, RadkySestavy())
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Záznamy přestupků without any record: Tisk has no current record to print, so it prints nothing.
    <Fact>
    Public Sub PrestupkyBezZaznamuTiskNic()
        NaUI(Sub()
                 DataStraze()
                 Using dialogy As New Dialogy()
                     ZaznamyPrestupku().TiskToolStripMenuItem.PerformClick()
                     ' No TiskoveSestavy window means nothing was printed, and no message explains
                     ' it.
                     Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is TiskoveSestavy)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' Filtr přestupků > identifikace: the member double-clicked in IdentifikaceClena as Mono delivers it (the pointer on
    ' his row, the grid's own handling of button down, up, double-click, up) selects his offences only.
    <Fact>
    Public Sub FiltrPrestupkuClenaZDvojkliku()
        NaUI(Sub()
                 Dim data As String = DataStraze()
                 ' One offence for each member, both on the same date passed as @1.
                 Sql(data, "INSERT INTO Prestupky (IDClena, Osoba, Datum) VALUES (4521, 'Jan Novák', @1), (4600, 'Eva Malá', @1)", #5/12/2014#)
                 Using dialogy As New Dialogy()
                     Dim filtr As FiltrPrestupku = Ryby15.My.MyProject.Forms.FiltrPrestupku
                     filtr.Show()
                     ' Button3 opens IdentifikaceClena from the filter.
                     filtr.Button3.PerformClick()
                     Zpracuj()
                     Dim mrizka As DataGridView = Ryby15.My.MyProject.Forms.IdentifikaceClena.CleniDataGridView
                     ' A point 5 pixels inside the first cell of row 1, in the grid's coordinates;
                     ' the cursor is also moved there in screen coordinates, for handling that
                     ' reads the mouse position instead of the message.
                     Dim bod As Drawing.Point = mrizka.GetCellDisplayRectangle(0, 1, False).Location + New Drawing.Size(5, 5)
                     Cursor.Position = mrizka.PointToScreen(bod)
                     ' Left button down, up, double-click and up; wParam 1 is the left-button flag
                     ' and lParam packs Y in the high word and X in the low, so a point (25, 40)
                     ' gives 40 << 16 Or 25 = 2621465. WndProc is protected, hence reflection.
                     For Each zprava As Integer In {&H201, &H202, &H203, &H202}
                         GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                             Invoke(mrizka, {Message.Create(mrizka.Handle, zprava, New IntPtr(1), New IntPtr(bod.Y << 16 Or bod.X))})
                     Next
                     ' RadioButtonB3 takes the identified member as the selection.
                     filtr.RadioButtonB3.Checked = True
                     filtr.Button4.PerformClick()
                     Zpracuj()
                     ' Of the two offences only member 4521's comes through.
                     Assert.Equal({"Jan Novák"}, Ryby15.My.MyProject.Forms.ZaznamyPrestupku.PrestupkyBindingSource.Cast(Of DataRowView).Select(Function(r) r("Osoba")))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' ÚS Ostrava > Import dat > Kontroly RS on a file of the ExportUSO format for 2014.
    ' The file dialog in Load is answered by the Dialogy in use.
    Private Shared Sub ImportKontrol()
        ' The caption of Button1 confirms that 2014 was chosen before the click starts the import.
        Dim okno As New ImportUSOKontrolyRS()
        okno.Show()
        Zpracuj()
        Assert.Equal("Načíst data kontrol RS z/do roku 2014", okno.Button1.Text)
        okno.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub ImportujeKontrolyJinychMO()
        NaUI(Sub()
                 Dim data As String = DataStraze()
                 ' LicenceCisloMO 401 is the importing organisation's own number, and its row in
                 ' the file is left out below.
                 Ryby15.Module1.LicenceCisloMO = 401
                 ' A folder with a fresh name, so the copy can bear the fixed file name without
                 ' touching the template or other runs.
                 Dim soubor As String = Path.Combine(Docasne, Guid.NewGuid().ToString("N"), "KontrolyRS2014.mdb")
                 Directory.CreateDirectory(Path.GetDirectoryName(soubor))
                 File.Copy(Path.Combine(SlozkaTestu, "../../../003_Ryby15/src/bin/Debug/ExportUSO.mdb"), soubor)
                 ' Four inspections: one by 401 itself, two by other organisations with guards 15
                 ' and 16, and one by 402 with guard 99, who is not in CiselnikRS.
                 Sql(soubor, "INSERT INTO KontrolyRS (AutorMO, CisloRS, DatumKontroly, RevirKontroly) VALUES " &
                             "(401, 15, '2014-04-01 00:00:00', 461001), (402, 15, '2014-05-01 00:00:00', 461001), " &
                             "(403, 16, '2014-06-01 00:00:00', 461002), (402, 99, '2014-07-01 00:00:00', 461001)")
                 ' The path for the file dialog, No to the backup question, OK to the final
                 ' Hotovo.
                 Using dialogy As New Dialogy(soubor, "No", "OK")
                     ImportKontrol()
                     Assert.Equal({"Před touto operací doporučujeme provést zálohu dat. Chcete ji provést?", "Hotovo"}, dialogy.Zpravy)
                 End Using
                 ' Only the rows of other organisations whose guard is in CiselnikRS arrive: the
                 ' 401 row and guard 99 drop out, and guard 16 comes in although his badge ended
                 ' in 2013.
                 Dim kontroly As String = "15|01.05.2014 0:00:00|461001|999999999;16|01.06.2014 0:00:00|461002|999999999"
                 Assert.Equal(kontroly, String.Join(";", Tabulka(data, "SELECT CisloRS, Datum, Revir, IDClena FROM KontrolyRS2014 ORDER BY Datum").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray))))

                 ' A second import of the same file is refused with a message after the backup
                 ' question, and the count stays 2, so nothing is doubled.
                 Using dialogy As New Dialogy(soubor, "No")
                     ImportKontrol()
                     Assert.StartsWith("Import kontrol RS z ÚS Ostrava byl již proveden", dialogy.Zpravy(1))
                 End Using
                 Assert.Equal(2L, Tabulka(data, "SELECT COUNT(*) FROM KontrolyRS2014").Rows(0)(0))
             End Sub)
    End Sub

    ' With no guard members in the code list no inspection is theirs: nothing is imported, and the import ends as usual.
    <Fact>
    Public Sub ImportKontrolBezClenuRS()
        NaUI(Sub()
                 ' No guards are inserted here, so guard 15 of the file finds no match.
                 Dim data As String = NovaData15()
                 Dim soubor As String = Path.Combine(Docasne, Guid.NewGuid().ToString("N"), "KontrolyRS2014.mdb")
                 Directory.CreateDirectory(Path.GetDirectoryName(soubor))
                 ' This copy comes from the test folder, where the other import test takes the
                 ' program's output folder.
                 File.Copy(Path.Combine(SlozkaTestu, "ExportUSO.mdb"), soubor)
                 Sql(soubor, "INSERT INTO KontrolyRS (AutorMO, CisloRS, DatumKontroly, RevirKontroly) VALUES (402, 15, '2014-05-01 00:00:00', 461001)")
                 Using dialogy As New Dialogy(soubor, "No", "OK")
                     ImportKontrol()
                     Assert.Equal({"Před touto operací doporučujeme provést zálohu dat. Chcete ji provést?", "Hotovo"}, dialogy.Zpravy)
                 End Using
                 ' The import reports Hotovo, yet KontrolyRS2014 stays empty.
                 Assert.Equal(0L, Tabulka(data, "SELECT COUNT(*) FROM KontrolyRS2014").Rows(0)(0))
             End Sub)
    End Sub

End Class
