' A Windows Forms editor for the CiselnikRS table of a typed dataset, whose controls are bound
' through CiselnikRSBindingSource. Load fills the table with SQLCiselnikRS over the table
' adapter's connection, and UpdateDatabase writes changes back through CiselnikRSTableAdapter.
' Saving starts from the navigator's save button or from closing the form. On a concurrency
' conflict, the form re-reads the table into TempCiselnikRSDataTable, shows the database, original
' and edited values, and then either merges and saves again or takes back the database values. The
' UlozeniSelhalo flag passes failure from ZavriTo and UpdateDatabase to FormClosing, which then
' keeps the form open.
Imports System.Data.OleDb
Public Class CiselnikRS

    ''' <summary>
    ''' Fresh copy of the database table, refilled by GetCurrentRowInDB during each conflict;
    ''' ProcessDialogResult works from whatever that last fill left in it.
    ''' </summary>
    Dim TempCiselnikRSDataTable As New CiselnikRSDataSet.CiselnikRSDataTable
    ''' <summary>
    ''' Row that raised the last DBConcurrencyException, kept for the No branch of
    ''' ProcessDialogResult.
    ''' </summary>
    Private ConflictRow As CiselnikRSDataSet.CiselnikRSRow
    ''' <summary>
    ''' Reset at the start of every close attempt; a concurrency conflict does not set it.
    ''' </summary>
    Private UlozeniSelhalo As Boolean = False
  
    Private Sub UpdateDatabase()
        Try
            ' Validate pushes the focused control's value into its binding and EndEdit commits the
            ' current row, so Update sees the last typed value.
            Me.Validate()
            ZapisVazeb(Me)
            Me.CiselnikRSBindingSource.EndEdit()
            ' When an update command affects no rows, ADO.NET raises DBConcurrencyException, which
            ' the first Catch handles.
            Me.CiselnikRSTableAdapter.Update(Me.CiselnikRSDataSet.CiselnikRS)

            MsgBox("Data uložena...")
        Catch WhichException As System.Data.DBConcurrencyException
            Dim TempCiselnikRSRow As CiselnikRSDataSet.CiselnikRSRow
            TempCiselnikRSRow = WhichException.Row
            ConflictRow = TempCiselnikRSRow
            Dim response As System.Windows.Forms.DialogResult
            ' Building the message refills TempCiselnikRSDataTable as a side effect, and the Yes
            ' branch relies on that.
            response = MessageBox.Show(CreateMessage(TempCiselnikRSRow), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ' Answering Yes calls UpdateDatabase again, so a further conflict asks the question
            ' again.
            ProcessDialogResult(response)
        Catch TempException As Exception
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & TempException.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Three lines: the fresh database row, then the row's Original and Current versions. Example:
    ''' if someone else changed a name from A to B while this user typed C, the lines show B, A and
    ''' C.
    ''' </summary>
    Private Function CreateMessage(ByVal cr As CiselnikRSDataSet.CiselnikRSRow) As String
        Return "Aktuální stav databáze: " & _
            GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbCrLf & _
        "Původní data v databázi: " & _
            GetRowData(cr, DataRowVersion.Original) & vbCrLf & _
        "Požadovaná změna: " & _
            GetRowData(cr, DataRowVersion.Current) & vbCrLf & _
        "Chcete data uložit, i když byla data během vaší editace změněna?"

    End Function
    Private Function GetCurrentRowInDB(ByVal RowWithError As CiselnikRSDataSet.CiselnikRSRow) _
            As CiselnikRSDataSet.CiselnikRSRow
        ' Fill loads the whole table again. The lookup uses the Original ID, so a key edited in
        ' this form still matches. FindByID gives Nothing when the database no longer has that ID.
        CiselnikRSTableAdapter.Fill(TempCiselnikRSDataTable)
        Return TempCiselnikRSDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
    End Function
    ''' <summary>
    ''' Joins every column value in column order, each followed by a space, so values 5 and "Novák"
    ''' give "5 Novák ". A DBNull value prints as an empty string.
    ''' </summary>
    Private Function GetRowData(ByVal custRow As CiselnikRSDataSet.CiselnikRSRow, _
        ByVal RowVersion As DataRowVersion) As String
        Dim Temp As String = ""
        Dim index As Integer
        ' Covers a row missing from the database and a version the row lacks, such as Original on
        ' an added row or Current on a deleted one.
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        For index = 0 To custRow.Table.Columns.Count - 1
            Temp &= custRow(index, RowVersion).ToString & " "
        Next
        Return Temp
    End Function
    Private Sub ProcessDialogResult(ByVal response As System.Windows.Forms.DialogResult)
        Select Case response
            Case DialogResult.Yes
                ' With preserveChanges True, the database values become the rows' Original
                ' versions while the user's Current values stay, so the retried Update matches the
                ' database and writes the user's values over it.
                Me.CiselnikRSDataSet.CiselnikRS.Merge(TempCiselnikRSDataTable, True)
                Call UpdateDatabase()
            Case DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempCiselnikRSDataTable, Me.CiselnikRSBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub
    ''' <summary>
    ''' Runs only on closing: it commits pending edits and, if there are changes, offers to save;
    ''' declining lets the form close without saving.
    ''' </summary>
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        ' When EditaceUkoncena reports False, the save prompt is skipped and the close is
        ' cancelled.
        If Not EditaceUkoncena(Me.CiselnikRSBindingSource) Then
            UlozeniSelhalo = True
            Exit Sub
        End If
        If Me.CiselnikRSDataSet.HasChanges Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call UpdateDatabase()
            End If
        End If
    End Sub

    Private Sub CiselnikRS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UlozeniSelhalo = False
        Call ZavriTo()
        ' Cancelling keeps the form and its unsaved rows open after a failed save.
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub CiselnikRSBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiselnikRSBindingNavigatorSaveItem.Click
        Call UpdateDatabase()
    End Sub

    Private Sub CiselnikRS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        ' Applies to rows added later, so new records start with "místní" unless the user picks
        ' another value.
        CiselnikRSDataSet.Tables(0).Columns.Item("Pusobnost").DefaultValue = "místní"

        Dim MyConnection As OleDbConnection = New OleDbConnection
        Dim ConstString1, ConstString2 As String
        ConstString1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ConstString2 = "Data Source = " & AdresaDatabaze
        MyConnection.ConnectionString = ConstString1 & ConstString2
        'Plnění číselníku
        Dim DA As OleDbDataAdapter
        Try
            DA = New OleDbDataAdapter(SQLCiselnikRS, CiselnikRSTableAdapter.Connection)
            ' Fill opens and closes the connection itself if it is closed, and adds the query's
            ' rows to the table.
            DA.Fill(Me.CiselnikRSDataSet.CiselnikRS)
        Catch TempException As Exception
            ' After a failure the form stays open with whatever rows were loaded, possibly none.
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" + vbCrLf & TempException.Message)
        End Try

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' First dialog: No stops the deletion.
        If MsgBox("Chystáte se odstranit záznam člena rybářské stráže!" + vbCr + vbCr + "POZOR, záznam v číselníku doporučujeme ponechat i v případě, kdy člen RS ukončil činnost. Důvodem je možná existence záznamů jeho kontrol v minulosti. Pokud záznam odstraníte, odstraníte zároveň i možnost provedení statistiky jeho činnosti v minulosti!" + vbCr + vbCr + "Chcete přesto záznam tohoto člena RS odstranit z číselníku členů RS?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' Second dialog asks whether to cancel, so here Yes stops it and only No goes on.
        If MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" + vbCr + "Pokud kliknete na << Ne >>, bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Exit Sub
        ' RemoveCurrent only marks the row in the dataset; the database loses it on the next save.
        If Me.CiselnikRSBindingSource.Current IsNot Nothing Then Me.CiselnikRSBindingSource.RemoveCurrent()
    End Sub
    '1. zaznam, 2.jmeno, 3.pusobnost, 4.plati od, 5. plati do, 6.poznamka
    Private Sub CisloRSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CisloRSTextBox.KeyDown
        ' Enter or Right moves through the fields in the order listed above; Left on this first
        ' field keeps focus here and selects its text again.
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            Me.JmenoRSTextBox.Focus()
            Me.JmenoRSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.CisloRSTextBox.Focus()
            Me.CisloRSTextBox.SelectAll()
        End If
    End Sub

    Private Sub JmenoRSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JmenoRSTextBox.KeyDown
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            Me.PusobnostComboBox.Focus()
            Me.PusobnostComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.CisloRSTextBox.Focus()
            Me.CisloRSTextBox.SelectAll()
        End If
    End Sub

    Private Sub PusobnostComboBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PusobnostComboBox.KeyPress
        ' Swallowing every typed character keeps the user from typing text into the combo box,
        ' while its KeyDown handler still moves focus.
        e.Handled = True
    End Sub

    Private Sub PusobnostComboBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PusobnostComboBox.KeyDown
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            Me.PlatiOdTextBox.Focus()
            Me.PlatiOdTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.JmenoRSTextBox.Focus()
            Me.JmenoRSTextBox.SelectAll()
        End If
    End Sub

    Private Sub PlatiOdTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PlatiOdTextBox.KeyDown
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            Me.PlatiDoTextBox.Focus()
            Me.PlatiDoTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.PusobnostComboBox.Focus()
            Me.PusobnostComboBox.SelectAll()
        End If
    End Sub

    Private Sub PlatiDoTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PlatiDoTextBox.KeyDown
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            Me.PoznamkaTextBox.Focus()
            Me.PoznamkaTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.PlatiOdTextBox.Focus()
            Me.PlatiOdTextBox.SelectAll()
        End If
    End Sub

    Private Sub PoznamkaTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PoznamkaTextBox.KeyDown
        ' On the last field, Enter and Right keep focus here and select its text again.
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            Me.PoznamkaTextBox.Focus()
            Me.PoznamkaTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.PlatiDoTextBox.Focus()
            Me.PlatiDoTextBox.SelectAll()
        End If
    End Sub

  
End Class
