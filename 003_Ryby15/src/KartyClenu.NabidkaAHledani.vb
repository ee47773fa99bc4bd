' Drives the member-card form: it loads a setting once, fills or clears the card when the current
' row changes, and moves focus between fields. It also looks cards up and adds or removes them
' within the licence limit. Each print menu item builds an SQL query string and a report number in
' shared variables before showing TiskoveSestavy, so both are in place when that form opens. The
' queries read the data file at AdresaDatabaze and pick per-year columns by appending Letopocet to
' the column names. VyhledaniParametru and AktivaceParametr1 carry the loaded setting across row
' changes, and ZpracovaniDat is shown while a new selection loads.
Imports System.Data.OleDb

Partial Public Class KartyClenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marking each key press as handled drops typed characters, so the value can only be picked
    ''' from the list. Enter and the arrow keys still reach PoleKarty_KeyDown, which handles
    ''' KeyDown, not KeyPress.
    ''' </summary>
    Private Sub VekovaSkupina2019ComboBox_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles VekovaSkupina2019ComboBox.KeyPress
        e.Handled = True
    End Sub


    Private Sub StavClenstvi2019ComboBox_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles StavClenstvi2019ComboBox.KeyPress
        e.Handled = True
    End Sub


    Private Sub BrigadniOmezeni2019ComboBox_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles BrigadniOmezeni2019ComboBox.KeyPress
        e.Handled = True
    End Sub


    ''' <summary>
    ''' The 2020 combos get the same typing block as the 2019 ones above.
    ''' </summary>
    Private Sub Skupina2020ComboBox_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles Skupina2020ComboBox.KeyPress
        e.Handled = True
    End Sub


    Private Sub VekovaSkupina2020ComboBox_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles VekovaSkupina2020ComboBox.KeyPress
        e.Handled = True
    End Sub


    Private Sub StavClenstvi2020ComboBox_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles StavClenstvi2020ComboBox.KeyPress
        e.Handled = True
    End Sub


    Private Sub BrigadniOmezeni2020ComboBox_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles BrigadniOmezeni2020ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub CisloLegitimaceLabel_Click(sender As Object, e As EventArgs) Handles CisloLegitimaceLabel.Click
        ' An empty label means the current card has no card number yet. Only then does a click
        ' open NovaLegitimace as a modal dialog; otherwise the click does nothing.
        If CisloLegitimaceLabel.Text = "" Then
            NovaLegitimace.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change of the current row. It reads the setting once, then fills or clears the
    ''' card fields, then points the photo box at the member's picture.
    ''' </summary>
    Private Sub CleniBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles CleniBindingSource.CurrentChanged

        ' Výpočet parametru
        If VyhledaniParametru = False Then

            ' Spojeni do databaze
            Dim SpojeniDoDatabaze As New OleDbConnection
            ' The connection is never opened here; OleDbDataAdapter.Fill opens and closes it
            ' itself.
            Dim NastrojProstupuKDatum As OleDbDataAdapter

            Dim Parametr As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
            Dim DasenDoSpojeni As String = "Data Source = " & AdresaDatabaze
            SpojeniDoDatabaze.ConnectionString = Parametr & DasenDoSpojeni

            NastrojProstupuKDatum = New OleDbDataAdapter("Select Parametr1 FROM Nastaveni", SpojeniDoDatabaze)
            Dim PomocnaTabulka As New DataTable
            NastrojProstupuKDatum.Fill(PomocnaTabulka)
            ' Only the first row of Nastaveni is read, so the table must hold at least one row.
            AktivaceParametr1 = PomocnaTabulka.Rows(0)("Parametr1")
            ' The flag is set only after a successful read, so later row changes skip the query.
            ' If Fill throws, the read is tried again on the next change.
            VyhledaniParametru = True
        End If

        ' Vypis dat
        Try
            ' The row is the current item of the binding source. With no rows there is none, the
            ' lookup throws, and the Catch clears the fields.
            HledanaLegitimace = CType(CleniBindingSource.Current, DataRowView)("Legitimace")
            ' With the setting False the card is filled through DoplneniDat from
            ' HledanaLegitimace; with it True the fields stay cleared until ButtonData_Click fills
            ' them.
            If AktivaceParametr1 = False Then
                DoplneniDat()
            Else
                SmazaniDat()
            End If
        Catch ex As Exception
            SmazaniDat()
        End Try

        ' Vypis fotografie
        PictureBox1.Image = Nothing
        Try
            ' Drops the last ten characters of AdresaDatabaze and appends Foto\, the card number
            ' and .jpg. For C:\R\ followed by ten characters and card 57, the location is
            ' C:\R\Foto\57.jpg. Any error, such as no current row, is swallowed and leaves the
            ' picture empty.
            PictureBox1.ImageLocation = Mid(AdresaDatabaze, 1, Len(AdresaDatabaze) - 10) & "Foto\" & CType(CleniBindingSource.Current, DataRowView)("Legitimace") & ".jpg"
        Catch ex As Exception
        End Try

    End Sub

    Private Sub BrigádníPrůkazToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BrigádníPrůkazToolStripMenuItem.Click
        ' Each SWITCH picks one of four cases by whether TitulPred and TitulZa are filled. For
        ' example, TitulPred Ing. with an empty TitulZa gives CeleJmeno "Ing. Jan Novák" and
        ' CelePrijmeni "Ing. Novák". Letopocet selects the year column, so 2020 reads
        ' BrigadniOmezeni2020. The card number is spliced in without quotes, so the label must
        ' hold a number.
        SQLFiltrPrukazu = "SELECT Legitimace, TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni + ', ' + TitulZa)) AS CeleJmeno, Jmeno, TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Prijmeni + ', ' + TitulZa)) AS CelePrijmeni, DatumNarozeni, BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, ClenOdRoku, VekovaSkupina" & Letopocet & " AS VekovaSkupina, Skupina" & Letopocet & " AS SkupinaClenu FROM Cleni WHERE Cleni.Legitimace = " & CisloLegitimaceLabel.Text
        ' Stored next to SQLFiltrPrukazu for TiskoveSestavy, which is then shown without a modal
        ' wait.
        CisloSestavy = 303

        TiskoveSestavy.Show()
    End Sub

    Private Sub ČlenskýPrůkazToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ČlenskýPrůkazToolStripMenuItem.Click
        ' Same title rules as above, but without CeleJmeno. STR turns the card number, joining
        ' year and postcode into text, and street with house number and town with postcode are
        ' joined into single columns.
        SQLFiltrPrukazu = "SELECT STR(Legitimace) AS Legitimace, Jmeno, TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Prijmeni + ', ' + TitulZa)) AS CelePrijmeni, DatumNarozeni, BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, STR(ClenOdRoku) AS ClenOdRoku, VekovaSkupina" & Letopocet & " AS VekovaSkupina, Skupina" & Letopocet & " AS SkupinaClenu, (Ulice + ' č.p. ' + CP) AS UliceCP, (Mesto + ', ' + STR(PSC)) AS MestoPSC FROM Cleni WHERE Cleni.Legitimace = " & CisloLegitimaceLabel.Text
        CisloSestavy = 150

        TiskoveSestavy.Show()
    End Sub

    Private Sub VšechnyKartyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VšechnyKartyToolStripMenuItem.Click
        ' This form is closed first, then the full-list filter form is shown in its place.
        Me.Close()
        FiltrClenuVse.Show()
    End Sub

    Private Sub TextBoxCtecka_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxCtecka.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Find returns the row index of the first card with that number, or -1. The box is
            ' cleared either way, so the next scan starts empty.
            Dim index As Long = CleniBindingSource.Find("Legitimace", TextBoxCtecka.Text)
            If index > -1 Then
                CleniBindingSource.Position = index
            Else
                MsgBox("Hledané číslo legitimace nebylo nalezeno!")
            End If
            TextBoxCtecka.Text = ""
        End If
    End Sub

    Private Sub VěkovéSkupinyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VěkovéSkupinyToolStripMenuItem.Click
        ZavriTo()
        NastaveniVekovychSkupin.ShowDialog()
    End Sub

    Private Sub DatumNarozeniTextBox_TextChanged(sender As Object, e As EventArgs) Handles DatumNarozeniTextBox.TextChanged
        Try
            ' Both sides of And are evaluated, so CDate runs even on short text; any conversion
            ' error lands in the Catch. DateDiff with "yyyy" counts calendar-year boundaries, not
            ' birthdays: born 31.12.2000 and checked on 1.1.2021, it shows 21.
            If Len(DatumNarozeniTextBox.Text) >= 8 And CDate(DatumNarozeniTextBox.Text).Year > 1910 Then
                LabelVekClena.Text = DateDiff("yyyy", CDate(DatumNarozeniTextBox.Text), Today.Date)
            Else
                LabelVekClena.Text = "Err"
            End If
        Catch ex As Exception
            LabelVekClena.Text = "Err"
        End Try
    End Sub

    Private Sub NálepkaČlenskéhoPrůkazuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NálepkaČlenskéhoPrůkazuToolStripMenuItem.Click
        ' Unlike the member-card query, it adds an empty Foto column and uses the first name alone
        ' as CeleJmeno. HledanyClenID is also set for the report.
        SQLFiltrPrukazu = "SELECT STR(Legitimace) AS Legitimace, NULL AS Foto, Jmeno AS CeleJmeno, TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Prijmeni + ', ' + TitulZa)) AS CelePrijmeni, DatumNarozeni, BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, STR(ClenOdRoku) AS ClenOdRoku, VekovaSkupina" & Letopocet & " AS VekovaSkupina, Skupina" & Letopocet & " AS SkupinaClenu, (Ulice + ' č.p. ' + CP) AS UliceCP, (Mesto + ', ' + STR(PSC)) AS MestoPSC FROM Cleni WHERE Cleni.Legitimace = " & CisloLegitimaceLabel.Text
        CisloSestavy = 151
        HledanyClenID = CisloLegitimaceLabel.Text
        TiskoveSestavy.Show()
    End Sub

    Private Sub UpozorneniTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles UpozorneniTextBox.KeyDown
        ' UpozorneniTextBox has its own handler with the same moves as PoleKarty_KeyDown. Its
        ' neighbours are Skupina2014ComboBox after it and BrigadniVyuzitiTextBox before it,
        ' matching its place in Poradi.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Skupina2014ComboBox.Focus()
            Skupina2014ComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            BrigadniVyuzitiTextBox.Focus()
            BrigadniVyuzitiTextBox.SelectAll()
        End If
    End Sub

    Private Sub ButtonData_Click(sender As Object, e As EventArgs) Handles ButtonData.Click
        ' Fills the fields on demand whatever AktivaceParametr1 says. With no current row nothing
        ' happens.
        If CleniBindingSource.Current IsNot Nothing Then
            HledanaLegitimace = CType(CleniBindingSource.Current, System.Data.DataRowView)("Legitimace")
            DoplneniDat()
        End If
    End Sub

    Private Sub KartaČlenaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KartaČlenaToolStripMenuItem.Click
        HledanyClenID = CisloLegitimaceLabel.Text
        ' Lists every year column from 2014 to 2020 and turns each Znamka flag into 'Ano' or 'NE'.
        ' A Null flag matches no SWITCH case and stays Null.
        SQLFiltrPrukazu = "SELECT Legitimace, TitulPred, Jmeno, Prijmeni, TitulZa, DatumNarozeni, ClenOdRoku, Email, Telefon, Ulice, CP, Mesto, PSC, BrigadniVyuziti, ListekVydal, ListekCislo, ListekPlatnost, Skupina2014, Skupina2015, Skupina2016, Skupina2017, Skupina2018, Skupina2019, Skupina2020, VekovaSkupina2014, VekovaSkupina2015, VekovaSkupina2016, VekovaSkupina2017, VekovaSkupina2018, VekovaSkupina2019, VekovaSkupina2020, StavClenstvi2014, StavClenstvi2015, StavClenstvi2016, StavClenstvi2017, StavClenstvi2018, StavClenstvi2019, StavClenstvi2020, BrigadniOmezeni2014, BrigadniOmezeni2015, BrigadniOmezeni2016, BrigadniOmezeni2017, BrigadniOmezeni2018, BrigadniOmezeni2019, BrigadniOmezeni2020, SWITCH(Znamka2014 = True, 'Ano', Znamka2014 = False, 'NE') AS Znamka2014, SWITCH(Znamka2015 = True, 'Ano', Znamka2015 = False, 'NE') AS Znamka2015, SWITCH(Znamka2016 = True, 'Ano', Znamka2016 = False, 'NE') AS Znamka2016, SWITCH(Znamka2017 = True, 'Ano', Znamka2017 = False, 'NE') AS Znamka2017, SWITCH(Znamka2018 = True, 'Ano', Znamka2018 = False, 'NE') AS Znamka2018, SWITCH(Znamka2019 = True, 'Ano', Znamka2019 = False, 'NE') AS Znamka2019, SWITCH(Znamka2020 = True, 'Ano', Znamka2020 = False, 'NE') AS Znamka2020, NULL AS Foto FROM Cleni WHERE Cleni.Legitimace = " & HledanyClenID
        CisloSestavy = 152
        TiskoveSestavy.Show()
    End Sub

    Private Sub KartyClenu_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closes the progress form shown by FiltrSQLToolStripMenuItem1_Click once the reopened
        ' card form becomes active.
        ZpracovaniDat.Close()
    End Sub

    Private Sub PřenosNastaveníToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PřenosNastaveníToolStripMenuItem.Click
        ZavriTo()
        PrenosNastaveniClenu.ShowDialog()
    End Sub

    Private Sub AdresaNaObálkuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdresaNaObálkuToolStripMenuItem.Click
        ' The database query joins the address lines with CHR(13) & CHR(10). AdresaDoruceni below
        ' is built from the text boxes instead, so it reflects edits that are not yet saved.
        SQLTiskAdresy = "SELECT (TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni + ', ' + TitulZa)) & CHR(13) & CHR(10) & Ulice + ' ' + CP & CHR(13) & CHR(10) & Mesto & CHR(13) & CHR(10) & PSC) AS AdresaDoruceni From Cleni WHERE Legitimace = " & CisloLegitimaceLabel.Text
        AdresaDoruceni = (Trim(TitulPredTextBox.Text))
        If (Trim(AdresaDoruceni)) <> "" Then
            AdresaDoruceni = AdresaDoruceni & " "
        End If
        ' With no titles, Jan, Novák, street Hlavní 5, town Brno and postcode 60200, the result is
        ' "Jan Novák " then "Hlavní 5", "Brno" and "60200" on separate lines. The trailing space
        ' comes from the empty TitulZa.
        AdresaDoruceni = AdresaDoruceni & Trim(JmenoTextBox.Text) & " " & Trim(PrijmeniTextBox.Text) & " " & Trim(TitulZaTextBox.Text) & vbCrLf & Trim(UliceTextBox.Text) & " " & Trim(CPTextBox.Text) & vbCrLf & Trim(MestoTextBox.Text) & vbCrLf & Trim(PSCTextBox.Text)
        VolbaObalky.Show()
    End Sub

    Private Sub DalšíVSítiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DalšíVSítiToolStripMenuItem.Click
        ZavriTo()
        Me.Close()
        FiltrClenaSit.Show()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' kontrola počtu karet členů podle licence (demoverze nejvýše 10 karet), počítají se i přidané neuložené karty
        Me.Validate()
        ZapisVazeb(Me)
        CleniBindingSource.EndEdit()
        Dim Spojeni As New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze)
        Dim Adapter As New OleDbDataAdapter("SELECT ID FROM Cleni", Spojeni)
        Dim Tabulka As New DataTable
        Adapter.Fill(Tabulka)
        ' Saved rows in the data file plus Added rows still in the dataset are counted. For
        ' example, 8 saved plus 2 added against a limit of 10 gives 10 >= 10, so the new card is
        ' refused.
        If Tabulka.Rows.Count + KartyClenuDataSet.Cleni.Select("", "", DataViewRowState.Added).Length >= LicencePocetClenuMO Then
            MsgBox("Lituji, ale licence aplikace dovoluje založit nejvýše " & LicencePocetClenuMO & " karet členů!" & vbCr & "Nemohu proto založit další kartu člena!")
            Exit Sub
        End If
        ' Nová karta se hned zapíše do tabulky a nastaví jako aktuální (BindingSource pod Mono na ni po
        ' AddNew sám nepřejde a výpočty karty čtou aktuální řádek z tabulky).
        Dim NovaKarta As DataRowView = CleniBindingSource.AddNew()
        NovaKarta.EndEdit()
        ' The new row is appended last, so its position is Count - 1.
        CleniBindingSource.Position = CleniBindingSource.Count - 1
        TitulPredTextBox.Focus()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MsgBox("Chystáte se odstranit kartu člena! Opravdu odstranit?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' The second question is inverted: Yes cancels, and only No goes on to remove the card.
        If MsgBox("Pozor! Je připraveno odstranění karty člena! Mám odstranění zrušit?" & Chr(13) & "Pokud kliknete na << Ne >>, pak bude karta definitivně odstraněna!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Exit Sub
        ' Kartu odstraní z databáze až uložení dat.
        If CleniBindingSource.Current IsNot Nothing Then CleniBindingSource.RemoveCurrent()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' Any failure while reading the current row, such as no current row, is reported as an
            ' unfinished card, and PoznamkyDetail is not opened.
            HledanyClenID = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace")
            ' For card 57 this gives, for example, "57, Ing. Jan Novák, ", with the title after
            ' the name at the end.
            PrenosClena = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")
        Catch ex As Exception
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try

        PoznamkyDetail.ShowDialog()
    End Sub

    ' Rozbalovací nabídky hledání mají položky ve stejném pořadí jako řádky členů (viz KartyClenu_Load).
    Private Sub ComboBoxHledejPrijmeni_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxHledejPrijmeni.SelectedIndexChanged
        ' Works only while the combo items keep the same order as the rows of CleniBindingSource.
        ' For example, item 3 moves to row 3.
        If ComboBoxHledejPrijmeni.SelectedIndex > -1 Then CleniBindingSource.Position = ComboBoxHledejPrijmeni.SelectedIndex
    End Sub

    Private Sub ComboBoxHledejCisloLegitimace_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxHledejCisloLegitimace.SelectedIndexChanged
        If ComboBoxHledejCisloLegitimace.SelectedIndex > -1 Then CleniBindingSource.Position = ComboBoxHledejCisloLegitimace.SelectedIndex
    End Sub

    Private Sub FiltrSmartToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FiltrSmartToolStripMenuItem1.Click
        Me.Close()
        FiltrClenuSmart.Show()
    End Sub

    ' Karty členů podle SQL dotazu, který uživatel upraví z právě platného SQLKartyClenu.
    Private Sub FiltrSQLToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FiltrSQLToolStripMenuItem1.Click
        ' The box starts with the current SQLKartyClenu. Cancel returns an empty string, which
        ' like an all-blank entry leaves everything unchanged.
        Dim Dotaz As String = InputBox("SQL dotaz pro výběr karet členů:", "Filtr SQL", SQLKartyClenu)
        If Trim(Dotaz) = "" Then Exit Sub
        SQLKartyClenu = Dotaz
        Me.Close()
        ZpracovaniDat.Show()
        ' Lets ZpracovaniDat paint before the new card form loads its data. KartyClenu_Activated
        ' closes it again.
        Application.DoEvents()
        ' Zavřená karta je zrušená, My.Forms proto otevře novou s novým výběrem.
        My.Forms.KartyClenu.Show()
    End Sub

    ' Enter a šipka vpravo přejdou na další pole karty, šipka vlevo na předchozí (jako UpozorneniTextBox_KeyDown).
    Private Sub PoleKarty_KeyDown(sender As Object, e As KeyEventArgs) Handles TitulPredTextBox.KeyDown, JmenoTextBox.KeyDown, PrijmeniTextBox.KeyDown, TitulZaTextBox.KeyDown, DatumNarozeniTextBox.KeyDown, UliceTextBox.KeyDown, _
        CPTextBox.KeyDown, MestoTextBox.KeyDown, PSCTextBox.KeyDown, TelefonTextBox.KeyDown, EmailTextBox.KeyDown, ClenOdRokuTextBox.KeyDown, _
        ListekCisloTextBox.KeyDown, ListekVydalComboBox.KeyDown, ListekPlatnostTextBox.KeyDown, BrigadniVyuzitiTextBox.KeyDown, Skupina2014ComboBox.KeyDown, _
        VekovaSkupina2014ComboBox.KeyDown, StavClenstvi2014ComboBox.KeyDown, BrigadniOmezeni2014ComboBox.KeyDown, Skupina2015ComboBox.KeyDown, _
        VekovaSkupina2015ComboBox.KeyDown, StavClenstvi2015ComboBox.KeyDown, BrigadniOmezeni2015ComboBox.KeyDown, Skupina2016ComboBox.KeyDown, _
        VekovaSkupina2016ComboBox.KeyDown, StavClenstvi2016ComboBox.KeyDown, BrigadniOmezeni2016ComboBox.KeyDown, Skupina2017ComboBox.KeyDown, _
        VekovaSkupina2017ComboBox.KeyDown, StavClenstvi2017ComboBox.KeyDown, BrigadniOmezeni2017ComboBox.KeyDown, Skupina2018ComboBox.KeyDown, _
        VekovaSkupina2018ComboBox.KeyDown, StavClenstvi2018ComboBox.KeyDown, BrigadniOmezeni2018ComboBox.KeyDown, Skupina2019ComboBox.KeyDown, _
        VekovaSkupina2019ComboBox.KeyDown, StavClenstvi2019ComboBox.KeyDown, BrigadniOmezeni2019ComboBox.KeyDown, Skupina2020ComboBox.KeyDown, _
        VekovaSkupina2020ComboBox.KeyDown, StavClenstvi2020ComboBox.KeyDown, BrigadniOmezeni2020ComboBox.KeyDown
        ' The array order is the field order: the next and previous fields are the array
        ' neighbours. For example, Enter in PSCTextBox, at index 8, moves to TelefonTextBox at
        ' index 9.
        Dim Poradi() As Control = {TitulPredTextBox, JmenoTextBox, PrijmeniTextBox, TitulZaTextBox, DatumNarozeniTextBox, UliceTextBox, CPTextBox, MestoTextBox, PSCTextBox, _
            TelefonTextBox, EmailTextBox, ClenOdRokuTextBox, ListekCisloTextBox, ListekVydalComboBox, ListekPlatnostTextBox, BrigadniVyuzitiTextBox, _
            UpozorneniTextBox, Skupina2014ComboBox, VekovaSkupina2014ComboBox, StavClenstvi2014ComboBox, BrigadniOmezeni2014ComboBox, _
            Skupina2015ComboBox, VekovaSkupina2015ComboBox, StavClenstvi2015ComboBox, BrigadniOmezeni2015ComboBox, Skupina2016ComboBox, _
            VekovaSkupina2016ComboBox, StavClenstvi2016ComboBox, BrigadniOmezeni2016ComboBox, Skupina2017ComboBox, VekovaSkupina2017ComboBox, _
            StavClenstvi2017ComboBox, BrigadniOmezeni2017ComboBox, Skupina2018ComboBox, VekovaSkupina2018ComboBox, StavClenstvi2018ComboBox, _
            BrigadniOmezeni2018ComboBox, Skupina2019ComboBox, VekovaSkupina2019ComboBox, StavClenstvi2019ComboBox, BrigadniOmezeni2019ComboBox, _
            Skupina2020ComboBox, VekovaSkupina2020ComboBox, StavClenstvi2020ComboBox, BrigadniOmezeni2020ComboBox}
        Dim i As Integer = Array.IndexOf(Poradi, sender)
        ' At the last field Enter and Right do nothing, and at the first field Left does nothing;
        ' any other key leaves focus alone.
        If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right) And i < Poradi.Length - 1 Then
            i = i + 1
        ElseIf e.KeyCode = Keys.Left And i > 0 Then
            i = i - 1
        Else
            Exit Sub
        End If
        ' Declaring the target as Object makes the calls late-bound, so SelectAll works on both
        ' TextBox and ComboBox, which have no shared type declaring it.
        Dim Pole As Object = Poradi(i)
        Pole.Focus()
        Pole.SelectAll()
    End Sub
End Class
