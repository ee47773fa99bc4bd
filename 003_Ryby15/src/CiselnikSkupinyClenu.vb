' Edits a lookup table of member groups from an Access database and saves changes with an
' optimistic-concurrency check. UpdateDatabase commits pending edits and calls the table adapter.
' On a conflict, CreateMessage, GetCurrentRowInDB and GetRowData describe the row, and
' ProcessDialogResult either forces the save or reverts that row. ConflictRow,
' TempSkupinyClenuDataTable and UlozeniSelhalo carry state between these calls and the closing
' handler.
Imports System.Data.OleDb
Public Class CiselnikSkupinyClenu

    Private Sub UpdateDatabase()
        ' Validate, ZapisVazeb and EndEdit must run before Update so that an edit still open in a
        ' bound control reaches the DataTable and gets saved.
        Me.Validate()
        ZapisVazeb(Me)
        CiselnikSkupinyClenuBindingSource.EndEdit()
        Try
            Me.CiselnikSkupinyClenuTableAdapter.Update(Me.SkupinyClenuDataSet.CiselnikSkupinyClenu)
            MsgBox("Data uložena...")
        Catch DBConcEx As DBConcurrencyException
            ' Kept so the No branch in ProcessDialogResult knows which row to revert.
            ConflictRow = DBConcEx.Row
            Dim response As DialogResult = MessageBox.Show(CreateMessage(DBConcEx.Row), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ProcessDialogResult(response)
        Catch ex As Exception
            ' Read by the FormClosing handler to keep the form open after a failed save.
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows three views of the same row: the database as it is now (fetched again), the values the
    ''' user started from, and the user's edits.
    ''' </summary>
    Private Function CreateMessage(ByVal cr As SkupinyClenuDataSet.CiselnikSkupinyClenuRow) As String
        Dim sMsg = "Aktuální stav databáze: " + GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default)
        sMsg = sMsg + vbCrLf + "Původní data v databázi: " + GetRowData(cr, DataRowVersion.Original)
        sMsg = sMsg + vbCrLf + "Požadovaná změna: " + GetRowData(cr, DataRowVersion.Current)
        sMsg = sMsg + vbCrLf + "Chcete data uložit, i když byla data během vaší editace změněna?"
        Return sMsg
    End Function

    Private TempSkupinyClenuDataTable As New SkupinyClenuDataSet.CiselnikSkupinyClenuDataTable
    Private ConflictRow As SkupinyClenuDataSet.CiselnikSkupinyClenuRow
    Private UlozeniSelhalo As Boolean = False


    Private Function GetCurrentRowInDB(ByVal RowWithError As SkupinyClenuDataSet.CiselnikSkupinyClenuRow) As SkupinyClenuDataSet.CiselnikSkupinyClenuRow
        ' Reloads the whole table into the temporary table. The lookup uses the original ID, so it
        ' still finds the row if its key was edited. It returns Nothing if the row was deleted in
        ' the database.
        CiselnikSkupinyClenuTableAdapter.Fill(TempSkupinyClenuDataTable)
        Dim newRow As SkupinyClenuDataSet.CiselnikSkupinyClenuRow = TempSkupinyClenuDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return newRow
    End Function

    Private Function GetRowData(ByVal custRow As SkupinyClenuDataSet.CiselnikSkupinyClenuRow, ByVal RowVersion As DataRowVersion) As String
        Dim Tstr As String = ""
        ' A deleted row, or a version the row lacks (an added row has no Original), gives the
        ' placeholder text. Otherwise the columns are joined in order: a row holding 3 and "A"
        ' gives "3 A ".
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            Tstr = Tstr & custRow(i, RowVersion).ToString & " "
        Next
        Return Tstr
    End Function

    Private Sub ProcessDialogResult(ByVal response As System.Windows.Forms.DialogResult)
        Select Case response
            Case Windows.Forms.DialogResult.Yes
                ' Merging with preserveChanges True keeps the user's current values but takes the
                ' database values as originals, so the retried Update's concurrency check matches.
                ' If another conflict occurs, the recursive call asks again.
                SkupinyClenuDataSet.CiselnikSkupinyClenu.Merge(TempSkupinyClenuDataTable, True)
                UpdateDatabase()
            Case Windows.Forms.DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempSkupinyClenuDataTable, CiselnikSkupinyClenuBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        CiselnikSkupinyClenuBindingSource.EndEdit()
        ' Checked only after EndEdit, so an edit still open in a control counts as a change.
        If Me.SkupinyClenuDataSet.HasChanges() Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub

    Private Sub CiselnikMistoPrace_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled only when the save fails. If the user declines to save, the edits are lost.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub CiselnikSkupinyClenuBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles CiselnikSkupinyClenuBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    Private Sub CiselnikSkupinyClenu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)
        Try
            CiselnikSkupinyClenuBindingSource.DataMember = "CiselnikSkupinyClenu"
            ' The connection string must be set before the first Fill.
            CiselnikSkupinyClenuTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
            Me.CiselnikSkupinyClenuTableAdapter.Fill(Me.SkupinyClenuDataSet.CiselnikSkupinyClenu)
            ' The select is replaced so that the second Fill loads the rows ordered by
            ' SkupinaClenu.
            Me.CiselnikSkupinyClenuTableAdapter.Adapter.SelectCommand.CommandText = "SELECT * FROM CiselnikSkupinyClenu ORDER BY SkupinaClenu"
            Me.CiselnikSkupinyClenuTableAdapter.Fill(Me.SkupinyClenuDataSet.CiselnikSkupinyClenu)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MsgBox("Chystáte se odstranit záznam číselníku! Jednou pro vždy. Opravdu odstranit?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Dim CiselnikConnection As New OleDbConnection
        CiselnikConnection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " + AdresaDatabaze
        Dim SQLCiselnik = "SELECT Prijmeni FROM Cleni WHERE Skupina2012=? OR Skupina2013=?" &
            " OR Skupina2014=? OR Skupina2015=? OR Skupina2016=?" &
            " OR Skupina2017=? OR Skupina2018=? OR Skupina2019=?" &
            " OR Skupina2020=?"
        Dim PrijmeniClenuAdapter = New OleDbDataAdapter(SQLCiselnik, CiselnikConnection)
        ' OleDb parameters are positional, so each of the nine ? placeholders needs its own
        ' parameter, added in order. All nine carry the same group text.
        For i As Integer = 1 To 9
            PrijmeniClenuAdapter.SelectCommand.Parameters.AddWithValue("?", SkupinaClenuTextBox.Text)
        Next
        Dim Prijmeni_DataTable = New DataTable
        PrijmeniClenuAdapter.Fill(Prijmeni_DataTable)
        ' A single member using the group in any of these year columns blocks the deletion.
        If Prijmeni_DataTable.Rows.Count > 0 Then
            MsgBox("Tato skupina je použita nejméně u jednoho člena. Nelze ji proto odstranit!")
            Exit Sub
        End If
        If MsgBox("Opravdu chcete tuto skupinu odstranit (smazat) z databáze skupin členů?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        ' This only marks the row as deleted in the DataSet. The database row is removed on the
        ' next UpdateDatabase, either from Save or when the user accepts saving on close.
        If Me.CiselnikSkupinyClenuBindingSource.Current IsNot Nothing Then Me.CiselnikSkupinyClenuBindingSource.RemoveCurrent()
    End Sub

End Class
