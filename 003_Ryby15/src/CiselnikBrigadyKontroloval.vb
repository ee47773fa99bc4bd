''' <summary>
''' Lets the user edit the CiselnikKontroloval table in a bound form and save the edits to the Jet
''' database through the table adapter. Loading points the adapter at AdresaDatabaze and fills the
''' dataset. Both the navigator's save button and form closing go through UpdateDatabase. When a
''' save hits a concurrency conflict, the user sees the conflicting row's database, original and
''' edited values. Yes merges freshly read database rows under the local edits and retries; No
''' passes the row to HodnotyZDatabaze. Any other save error sets a flag that FormClosing checks to
''' keep the form open.
''' </summary>
Public Class CiselnikBrigadyKontroloval
    ''' <summary>
    ''' Scratch copy of the database table, filled on each concurrency conflict and then used by
    ''' ProcessDialogResult for either the merge or HodnotyZDatabaze.
    ''' </summary>
    Dim TempKontrolovalDataTable As New KontrolovalDataSet.CiselnikKontrolovalDataTable
    ''' <summary>
    ''' Row taken from the latest DBConcurrencyException; the No branch of ProcessDialogResult needs
    ''' it after the dialog closes.
    ''' </summary>
    Private ConflictRow As KontrolovalDataSet.CiselnikKontrolovalRow
    ''' <summary>
    ''' Set only by a save error that is not a concurrency conflict; FormClosing clears it before
    ''' saving and reads it afterwards.
    ''' </summary>
    Private UlozeniSelhalo As Boolean = False

    Private Sub UpdateDatabase()
        ' Prvek se validuje
        Me.Validate()
        ZapisVazeb(Me)
        ' Provedu uložení
        Me.CiselnikKontrolovalBindingSource.EndEdit()
        Try
            ' Update raises DBConcurrencyException when a row's original values no longer match
            ' the database.
            Me.CiselnikKontrolovalTableAdapter.Update(KontrolovalDataSet.CiselnikKontroloval)
            MsgBox("Data uložena...")
        Catch DbEx As DBConcurrencyException
            ConflictRow = DbEx.Row
            Dim didSave As DialogResult = _
                MessageBox.Show(CreateMessage(DbEx.Row), _
                "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ' On Yes this calls UpdateDatabase again, so each further conflict asks the user
            ' again.
            ProcessDialogResult(didSave)
        Catch ex As Exception
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." + vbCr + ex.Message)
        End Try
    End Sub

    Private Function CreateMessage(ByVal cr As KontrolovalDataSet.CiselnikKontrolovalRow) As String
        Dim Msg As String
        Msg = "Aktuální stav databáze: "
        Msg += GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default)
        Msg += vbCrLf + "Původní data v databázi: "
        Msg += GetRowData(cr, DataRowVersion.Original)
        Msg += vbCrLf + "Požadovaná změna: "
        Msg += GetRowData(cr, DataRowVersion.Current)

        Msg += vbCrLf + "Chcete data uložit, i když byla data během vaší editace změněna?"
        Return Msg
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As KontrolovalDataSet.CiselnikKontrolovalRow) _
                                        As KontrolovalDataSet.CiselnikKontrolovalRow
        Dim aktul As KontrolovalDataSet.CiselnikKontrolovalRow
        Me.CiselnikKontrolovalTableAdapter.Fill(Me.TempKontrolovalDataTable)
        ' Searching by the Original ID still finds a row whose key was edited. Nothing comes back
        ' when the database no longer has that row.
        aktul = Me.TempKontrolovalDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return aktul
    End Function

    Private Function GetRowData(ByVal custRow As KontrolovalDataSet.CiselnikKontrolovalRow, ByVal RowVersion As DataRowVersion) As String
        Dim kontrola As String = ""
        ' A row missing from the database is Nothing, a deleted row has no Current version and a
        ' new row has no Original version; all three give the marker text.
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            ' Values are joined by spaces, so ID 5 and name "A" give "5 A ".
            kontrola = kontrola + custRow(i, RowVersion).ToString() + " "
        Next
        Return kontrola
    End Function

    Private Sub ProcessDialogResult(ByVal response As System.Windows.Forms.DialogResult)
        Select Case response
            Case System.Windows.Forms.DialogResult.Yes
                ' With preserveChanges True, the original values take the database state while the
                ' current edits stay, so the retried Update's concurrency check matches.
                Me.KontrolovalDataSet.CiselnikKontroloval.Merge(TempKontrolovalDataTable, True)
                UpdateDatabase()
            Case System.Windows.Forms.DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempKontrolovalDataTable, Me.CiselnikKontrolovalBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    Private Sub ZavriTo()
        ' Prvek se validuje
        Me.Validate()
        ZapisVazeb(Me)
        ' Provedu uložení
        Me.CiselnikKontrolovalBindingSource.EndEdit()

        ' Máme se uložit změny
        If Me.KontrolovalDataSet.HasChanges Then
            ' Choosing No leaves the changes unsaved and closing goes on; a failed save stops it.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub

    Private Sub FRMObory_Closing(ByVal Sender As System.Object, _
                                 ByVal e As System.ComponentModel.CancelEventArgs)
        ZavriTo()
    End Sub


    Private Sub CiselnikKontrolovalBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiselnikKontrolovalBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    Private Sub CiselnikBrigadyKontroloval_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Reset because an earlier failure through the save button would otherwise cancel this
        ' close.
        UlozeniSelhalo = False
        ZavriTo()
        ' Closing goes on after a concurrency conflict answered No; only an error that sets the
        ' flag stops it.
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub CiselnikBrigadyKontroloval_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)
        Try
            ' Načtení dat do TableAdaptéru...
            Me.CiselnikKontrolovalBindingSource.DataMember = "CiselnikKontroloval"
            ' Replaces the designer's connection string with the path held in AdresaDatabaze
            ' before the first Fill.
            Me.CiselnikKontrolovalTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
            Me.CiselnikKontrolovalTableAdapter.Fill(Me.KontrolovalDataSet.CiselnikKontroloval)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" + vbCrLf + ex.Message)
        End Try
    End Sub

End Class
