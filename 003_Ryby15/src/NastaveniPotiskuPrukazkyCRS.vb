' Lets the user set where each of nine fields is printed on a card, as a horizontal and a vertical
' offset kept in the first row of table TiskPrukazuCRS in the Access database at AdresaDatabaze,
' read through the Jet OLE DB provider. Loading copies that row's eighteen offset columns into
' paired X and Y boxes. Button1 reads the table again, checks every box against a fixed range in
' form order, writes the values into the fresh row and pushes it with a command builder. Button2
' closes without saving. KeyDown handlers chain all eighteen boxes in that same order.
Imports System.Data.OleDb

''' <summary>
''' The form keeps no fields of its own. The text boxes are the only working copy of the offsets,
''' and both the load and the save handler read the database row fresh, so each handler builds its
''' own connection and adapter.
''' </summary>
Public Class NastaveniPotiskuPrukazkyCRS
    ''' <summary>
    ''' Fills the boxes from row 0 of the query result, so the table must already hold at least one
    ''' row; any further rows are never read or shown. Each column value becomes box text by
    ''' implicit conversion, and these column names must match the ones the save handler writes.
    ''' </summary>
    Private Sub NastaveniPotiskuPrukazkyCRS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The help text sets the coordinate rule the save check relies on: 0 is the left or top
        ' edge of the paper, and larger numbers move a field right or down. That is why every
        ' range check below starts at 0.
        LabelInfo.Text = "Vodorovná pozice: - levý okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje doprava. " & _
                "Svislá pozice: - horní okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje dolů." & vbNewLine & _
                "Posun ve směru svislém a vodorovném je orientován směrem papíru, ne směrem textu!" ' Info

        ' The connection is never opened here; Fill opens a closed connection itself and closes it
        ' again when done.
        Dim dbConnect As New OleDbConnection
        Dim dbProvider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim dbSource As String = "Data Source = " & AdresaDatabaze
        dbConnect.ConnectionString = dbProvider & dbSource
        ' SELECT * brings every column, so the eighteen names read below only need to exist in the
        ' table, not be listed in the query.
        Dim dbAdapt As New OleDbDataAdapter("SELECT * FROM TiskPrukazuCRS", dbConnect)
        Dim dbTable As New DataTable ' DataTable, do kterého načítáme data z databáze
        dbAdapt.Fill(dbTable) 'Naplnění tabulky daty v databázi
        TxtCisloLegitimace_X.Text = dbTable.Rows(0).Item("CisloLegitimaceX")
        TxtCisloLegitimace_Y.Text = dbTable.Rows(0).Item("CisloLegitimaceY")
        TxtClenOdRoku_X.Text = dbTable.Rows(0).Item("ClenOdRokuX")
        TxtClenOdRoku_Y.Text = dbTable.Rows(0).Item("ClenOdRokuY")
        TxtDatumNarozeni_X.Text = dbTable.Rows(0).Item("DatumNarozeniX")
        TxtDatumNarozeni_Y.Text = dbTable.Rows(0).Item("DatumNarozeniY")
        TxtPrijmeni_X.Text = dbTable.Rows(0).Item("PrijmeniX")
        TxtPrijmeni_Y.Text = dbTable.Rows(0).Item("PrijmeniY")
        TxtJmeno_X.Text = dbTable.Rows(0).Item("JmenoX")
        TxtJmeno_Y.Text = dbTable.Rows(0).Item("JmenoY")
        TxtUliceCP_X.Text = dbTable.Rows(0).Item("UliceCPX")
        TxtUliceCP_Y.Text = dbTable.Rows(0).Item("UliceCPY")
        TxtMestoPSC_X.Text = dbTable.Rows(0).Item("MestoPSCX")
        TxtMestoPSC_Y.Text = dbTable.Rows(0).Item("MestoPSCY")
        TxtClenMO_X.Text = dbTable.Rows(0).Item("ClenMOX")
        TxtClenMO_Y.Text = dbTable.Rows(0).Item("ClenMOY")
        TxtDatumVydani_X.Text = dbTable.Rows(0).Item("DatumVydaniX")
        TxtDatumVydani_Y.Text = dbTable.Rows(0).Item("DatumVydaniY")
    End Sub
    ''' <summary>
    ''' Closes without saving. Whatever was typed since loading is discarded, because only Button1
    ''' writes to the database.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Saves the boxes. The table is read again into a DataSet instead of reusing what Load read,
    ''' so the row being changed and the original values the update compares against are those in
    ''' the database at the moment of saving. Any failed check stops the handler before the first
    ''' write, so either all eighteen values go into the row or none do.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim dbConnect As New OleDbConnection 'Připojení k databázi
        Dim dbProvider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" ' Jaký typ databáze je použit
        Dim dbSource As String = "Data Source = " & AdresaDatabaze ' Adresa databáze
        dbConnect.ConnectionString = dbProvider & dbSource 'Zřízení spojení
        Dim dbAdapt As New OleDbDataAdapter("SELECT * FROM TiskPrukazuCRS", dbConnect) 'Datový adaptér propojující SQL příkaz SELECT a připojení k databázi
        Dim dbDataSet As New DataSet 'DataSet, do kterého načítáme data z databáze
        ' The table name given here must match the one used in the Update call at the end.
        ' Tables(0) below is this same table, since it is the only one in the set.
        dbAdapt.Fill(dbDataSet, "TiskPrukazuCRS") ' Naplnění tabulky daty v databázi
        ' The command builder derives the UPDATE statement from the adapter's SELECT when Update
        ' runs. For that to work, the result set has to contain a primary key or unique column of
        ' the table; otherwise Update fails and the error branch reports it.
        Dim dbBuilder As New OleDbCommandBuilder(dbAdapt) 'Aktualizace tabulky databáze

        '************************* Ošetření vstupů! ********************************
        Dim dbCislo As Long

        ' Kontrola prvního položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            ' Assigning the text to a Long converts it the Visual Basic way. An empty box,
            ' letters, or a number too big for Long throw and land in the Catch. A decimal
            ' fraction in the current culture's format is rounded to the nearest whole number
            ' instead of being rejected.
            dbCislo = TxtCisloLegitimace_X.Text
            ' Horizontal offsets of every field share the limit 0 to 11500 inclusive: 0 and 11500
            ' pass, while -1 and 11501 are refused.
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Číslo legitimace)!")
                ' Only a value out of range moves focus to the offending box. The Catch for
                ' unreadable text shows the same message but leaves focus where it was.
                TxtCisloLegitimace_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            ' Exit Sub here, like every other refusal, leaves the DataSet untouched, so nothing is
            ' written and the user can correct the box and click again.
            MsgBox("Nepovolený rozsah posunu (Číslo legitimace)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtCisloLegitimace_Y.Text
            ' Vertical limits differ by field: 4700 here and for TxtClenOdRoku_Y and
            ' TxtDatumNarozeni_Y, 3900 for the Prijmeni, Jmeno, UliceCP and ClenMO boxes, 2700 for
            ' MestoPSC, and 4100 for DatumVydani. The horizontal limit stays 11500 throughout.
            If (dbCislo < 0 Or dbCislo > 4700) Then
                MsgBox("Nepovolený rozsah posunu (Číslo legitimace)!")
                TxtCisloLegitimace_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Číslo legitimace)!")
            Exit Sub
        End Try

        ' Kontrola druhé položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            ' Checks run strictly in form order, so when several boxes are bad only the first is
            ' reported; the rest surface on later clicks, one at a time.
            dbCislo = TxtClenOdRoku_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Člen od roku)!")
                TxtClenOdRoku_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Člen od roku)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtClenOdRoku_Y.Text
            If (dbCislo < 0 Or dbCislo > 4700) Then
                MsgBox("Nepovolený rozsah posunu (Člen od roku)!")
                TxtClenOdRoku_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Člen od roku)!")
            Exit Sub
        End Try

        ' Kontrola třetí položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            dbCislo = TxtDatumNarozeni_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Datum narození)!")
                TxtDatumNarozeni_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Datum narození)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtDatumNarozeni_Y.Text
            If (dbCislo < 0 Or dbCislo > 4700) Then
                MsgBox("Nepovolený rozsah posunu (Datum narození)!")
                TxtDatumNarozeni_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Datum narození)!")
            Exit Sub
        End Try

        ' Kontrola čtvrté položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            dbCislo = TxtPrijmeni_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Příjmení)!")
                TxtPrijmeni_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Příjmení)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtPrijmeni_Y.Text
            ' From this field on, the vertical limit drops to 3900, so a Y of 4000 that was valid
            ' for the fields above is refused here.
            If (dbCislo < 0 Or dbCislo > 3900) Then
                MsgBox("Nepovolený rozsah posunu (Příjmení)!")
                TxtPrijmeni_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Příjmení)!")
            Exit Sub
        End Try

        ' Kontrola páté položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            dbCislo = TxtJmeno_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Jméno)!")
                TxtJmeno_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Jméno)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtJmeno_Y.Text
            If (dbCislo < 0 Or dbCislo > 3900) Then
                MsgBox("Nepovolený rozsah posunu (Jméno)!")
                TxtJmeno_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Jméno)!")
            Exit Sub
        End Try

        ' Kontrola šesté položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            dbCislo = TxtUliceCP_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Ulice a č.p.)!")
                TxtUliceCP_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Ulice a č.p.)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtUliceCP_Y.Text
            If (dbCislo < 0 Or dbCislo > 3900) Then
                MsgBox("Nepovolený rozsah posunu (Ulice a č.p.)!")
                TxtUliceCP_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Ulice a č.p.)!")
            Exit Sub
        End Try

        ' Kontrola sedmé položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            dbCislo = TxtMestoPSC_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Město a PSČ)!")
                TxtMestoPSC_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Město a PSČ)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtMestoPSC_Y.Text
            ' 2700 is the smallest vertical limit of all nine fields; for example, 2701 is refused
            ' here although it would pass for any other field.
            If (dbCislo < 0 Or dbCislo > 2700) Then
                MsgBox("Nepovolený rozsah posunu (Město a PSČ)!")
                TxtMestoPSC_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Město a PSČ)!")
            Exit Sub
        End Try

        ' Kontrola osmé položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            dbCislo = TxtClenMO_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Člen MO)!")
                TxtClenMO_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Člen MO)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtClenMO_Y.Text
            If (dbCislo < 0 Or dbCislo > 3900) Then
                MsgBox("Nepovolený rozsah posunu (Člen MO)!")
                TxtClenMO_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Člen MO)!")
            Exit Sub
        End Try

        ' Kontrola deváté položky (VODOROVNÁ A SVISLÁ POZICE)
        Try
            dbCislo = TxtDatumVydani_X.Text
            If (dbCislo < 0 Or dbCislo > 11500) Then
                MsgBox("Nepovolený rozsah posunu (Datum vydání)!")
                TxtDatumVydani_X.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Datum vydání)!")
            Exit Sub
        End Try
        Try
            dbCislo = TxtDatumVydani_Y.Text
            ' This is the last check. Once it passes, all eighteen boxes hold whole numbers in
            ' range and the code falls through to writing them.
            If (dbCislo < 0 Or dbCislo > 4100) Then
                MsgBox("Nepovolený rozsah posunu (Datum vydání)!")
                TxtDatumVydani_Y.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Datum vydání)!")
            Exit Sub
        End Try

        ' Vrácení hodnot do databáze
        dbDataSet.Tables(0).Rows(0).Item("CisloLegitimaceX") = CLng(TxtCisloLegitimace_X.Text)
        ' These writes, starting with CisloLegitimaceX just above, cannot throw, because each text
        ' already converted once during the checks. CLng applies the same conversion, so the
        ' stored value is the same rounded whole number that was range-checked. They change only
        ' the in-memory copy of row 0.
        dbDataSet.Tables(0).Rows(0).Item("CisloLegitimaceY") = CLng(TxtCisloLegitimace_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("ClenOdRokuX") = CLng(TxtClenOdRoku_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("ClenOdRokuY") = CLng(TxtClenOdRoku_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("DatumNarozeniX") = CLng(TxtDatumNarozeni_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("DatumNarozeniY") = CLng(TxtDatumNarozeni_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("PrijmeniX") = CLng(TxtPrijmeni_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("PrijmeniY") = CLng(TxtPrijmeni_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("JmenoX") = CLng(TxtJmeno_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("JmenoY") = CLng(TxtJmeno_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("UliceCPX") = CLng(TxtUliceCP_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("UliceCPY") = CLng(TxtUliceCP_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("MestoPSCX") = CLng(TxtMestoPSC_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("MestoPSCY") = CLng(TxtMestoPSC_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("ClenMOX") = CLng(TxtClenMO_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("ClenMOY") = CLng(TxtClenMO_Y.Text)
        dbDataSet.Tables(0).Rows(0).Item("DatumVydaniX") = CLng(TxtDatumVydani_X.Text)
        dbDataSet.Tables(0).Rows(0).Item("DatumVydaniY") = CLng(TxtDatumVydani_Y.Text)

        Try
            ' Update sends the changed row through the builder's UPDATE, whose WHERE clause
            ' compares the original column values read at the start of this handler. If the row
            ' changed in the database meanwhile, or the file cannot be written, the exception is
            ' caught below.
            dbAdapt.Update(dbDataSet, "TiskPrukazuCRS")
            MsgBox("Uloženo!")
        Catch ex As Exception
            ' ex.ToString puts the exception type, message and stack trace in the box. The typed
            ' values stay in the text boxes, so the user can retry with the same input.
            MsgBox("Nepodařilo se uložit nastavení potisku!" & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard navigation: Enter, Right and Down move focus to the next box in the chain, and Left
    ''' and Up move it to the previous one. Each target has its whole text selected, so typing
    ''' replaces the old number instead of appending to it.
    ''' </summary>
    Private Sub TxtCisloLegitimace_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtCisloLegitimace_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtCisloLegitimace_Y.Focus()
            TxtCisloLegitimace_Y.Select(0, TxtCisloLegitimace_Y.Text.ToString.Length)
        End If
        ' This is the first box, so Left and Up have nowhere earlier to go and simply reselect its
        ' own text.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtCisloLegitimace_X.Focus()
            TxtCisloLegitimace_X.Select(0, TxtCisloLegitimace_X.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Here the chain crosses from one field to the next: forward from a Y box goes to the X box of
    ''' the following field, and backward returns to this field's X box.
    ''' </summary>
    Private Sub TxtCisloLegitimace_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtCisloLegitimace_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtClenOdRoku_X.Focus()
            TxtClenOdRoku_X.Select(0, TxtClenOdRoku_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtCisloLegitimace_X.Focus()
            TxtCisloLegitimace_X.Select(0, TxtCisloLegitimace_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtClenOdRoku_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtClenOdRoku_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtClenOdRoku_Y.Focus()
            TxtClenOdRoku_Y.Select(0, TxtClenOdRoku_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtCisloLegitimace_Y.Focus()
            TxtCisloLegitimace_Y.Select(0, TxtCisloLegitimace_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtClenOdRoku_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtClenOdRoku_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDatumNarozeni_X.Focus()
            TxtDatumNarozeni_X.Select(0, TxtDatumNarozeni_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtClenOdRoku_X.Focus()
            TxtClenOdRoku_X.Select(0, TxtClenOdRoku_X.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the other boxes. This handler and the next are wired by
    ''' their Handles clause, so their names play no part in the chain.
    ''' </summary>
    Private Sub TxtDatumNarozeni_X_KeyDown_1(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDatumNarozeni_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDatumNarozeni_Y.Focus()
            TxtDatumNarozeni_Y.Select(0, TxtDatumNarozeni_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtClenOdRoku_Y.Focus()
            TxtClenOdRoku_Y.Select(0, TxtClenOdRoku_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtDatumNarozeni_Y_KeyDown_1(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDatumNarozeni_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtPrijmeni_X.Focus()
            TxtPrijmeni_X.Select(0, TxtPrijmeni_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtDatumNarozeni_X.Focus()
            TxtDatumNarozeni_X.Select(0, TxtDatumNarozeni_X.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Backward from an X box lands on the previous field's Y box, here TxtDatumNarozeni_Y, so Up
    ''' and Left walk the chain in exact reverse.
    ''' </summary>
    Private Sub TxtPrijmeni_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPrijmeni_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtPrijmeni_Y.Focus()
            TxtPrijmeni_Y.Select(0, TxtPrijmeni_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtDatumNarozeni_Y.Focus()
            TxtDatumNarozeni_Y.Select(0, TxtDatumNarozeni_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtPrijmeni_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPrijmeni_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtJmeno_X.Focus()
            TxtJmeno_X.Select(0, TxtJmeno_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtPrijmeni_X.Focus()
            TxtPrijmeni_X.Select(0, TxtPrijmeni_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtJmeno_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtJmeno_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtJmeno_Y.Focus()
            TxtJmeno_Y.Select(0, TxtJmeno_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtPrijmeni_Y.Focus()
            TxtPrijmeni_Y.Select(0, TxtPrijmeni_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtJmeno_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtJmeno_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtUliceCP_X.Focus()
            TxtUliceCP_X.Select(0, TxtUliceCP_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtJmeno_X.Focus()
            TxtJmeno_X.Select(0, TxtJmeno_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtUliceCP_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtUliceCP_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtUliceCP_Y.Focus()
            TxtUliceCP_Y.Select(0, TxtUliceCP_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtJmeno_Y.Focus()
            TxtJmeno_Y.Select(0, TxtJmeno_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtUliceCP_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtUliceCP_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtMestoPSC_X.Focus()
            TxtMestoPSC_X.Select(0, TxtMestoPSC_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtUliceCP_X.Focus()
            TxtUliceCP_X.Select(0, TxtUliceCP_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtMestoPSC_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtMestoPSC_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtMestoPSC_Y.Focus()
            TxtMestoPSC_Y.Select(0, TxtMestoPSC_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtUliceCP_Y.Focus()
            TxtUliceCP_Y.Select(0, TxtUliceCP_Y.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Forward from TxtMestoPSC_Y goes on to TxtClenMO_X. Moving through the boxes never checks or
    ''' saves anything; values are validated only when Button1 is clicked.
    ''' </summary>
    Private Sub TxtMestoPSC_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtMestoPSC_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtClenMO_X.Focus()
            TxtClenMO_X.Select(0, TxtClenMO_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtMestoPSC_X.Focus()
            TxtMestoPSC_X.Select(0, TxtMestoPSC_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtClenMO_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtClenMO_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtClenMO_Y.Focus()
            TxtClenMO_Y.Select(0, TxtClenMO_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtMestoPSC_Y.Focus()
            TxtMestoPSC_Y.Select(0, TxtMestoPSC_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtClenMO_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtClenMO_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDatumVydani_X.Focus()
            TxtDatumVydani_X.Select(0, TxtDatumVydani_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtClenMO_X.Focus()
            TxtClenMO_X.Select(0, TxtClenMO_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtDatumVydani_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDatumVydani_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDatumVydani_Y.Focus()
            TxtDatumVydani_Y.Select(0, TxtDatumVydani_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtClenMO_Y.Focus()
            TxtClenMO_Y.Select(0, TxtClenMO_Y.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' As the last box, TxtDatumVydani_Y has no next box: Enter, Right and Down refocus it and
    ''' reselect its text, so the chain ends here instead of wrapping to the first box.
    ''' </summary>
    Private Sub TxtDatumVydani_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDatumVydani_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDatumVydani_Y.Focus()
            TxtDatumVydani_Y.Select(0, TxtDatumVydani_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtDatumVydani_X.Focus()
            TxtDatumVydani_X.Select(0, TxtDatumVydani_X.Text.ToString.Length)
        End If
    End Sub
End Class
