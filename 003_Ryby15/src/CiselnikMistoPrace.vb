''' <summary>
''' A form for editing the work-place list, which is loaded from a Jet database file whose path
''' comes from AdresaDatabaze and is saved from the navigator's save button or when the form closes
''' with pending edits. On a concurrency conflict, UpdateDatabase re-reads the table into
''' TempMistoPraceDataTable, shows the database row, the original row and the edited row, and passes
''' the user's answer to ProcessDialogResult. UlozeniSelhalo carries a failed save from
''' UpdateDatabase back to FormClosing.
''' </summary>
Public Class CiselnikMistoPrace
    ''' <summary>
    ''' Refilled by GetCurrentRowInDB while the conflict message is built, then read by
    ''' ProcessDialogResult, so CreateMessage must run before ProcessDialogResult.
    ''' </summary>
    Private TempMistoPraceDataTable As New MistoPraceDataSet.CiselnikMistoPraceDataTable()
    Private ConflictRow As MistoPraceDataSet.CiselnikMistoPraceRow
    ''' <summary>
    ''' Set only by the general catch in UpdateDatabase; FormClosing clears it before each attempt.
    ''' </summary>
    Private UlozeniSelhalo As Boolean = False
    Private Sub UpdateDatabase()
        ' Validate and EndEdit push the value still being typed into the dataset; without them
        ' Update would miss the last edit.
        Me.Validate()
        ZapisVazeb(Me)
        CiselnikMistoPraceBindingSource.EndEdit()

        Try
            CiselnikMistoPraceTableAdapter.Update(Me.MistoPraceDataSet.CiselnikMistoPrace)
            MsgBox("Data uložena...")
        Catch dbcEx As DBConcurrencyException
            ' Kept for the No branch, which restores this row from the database.
            ConflictRow = CType(dbcEx.Row, MistoPraceDataSet.CiselnikMistoPraceRow)
            Dim response As DialogResult = MessageBox.Show _
                (CreateMessage(CType(dbcEx.Row, MistoPraceDataSet.CiselnikMistoPraceRow)), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ProcessDialogResult(response)
        Catch ex As Exception
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
        End Try
    End Sub

    Private Function CreateMessage(ByVal cr As MistoPraceDataSet.CiselnikMistoPraceRow) As String
        Return "Aktuální stav databáze: " & GetRowData _
        (GetCurrentRowInDB(cr), DataRowVersion.Default) & vbCrLf _
        & "Původní stav databáze: " & GetRowData(cr, DataRowVersion.Original) _
        & vbCrLf & "Požadovaná změna: " & GetRowData _
        (cr, DataRowVersion.Current) & vbCrLf _
        & "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function

    Private Function GetCurrentRowInDB _
        (ByVal RowWithError As MistoPraceDataSet.CiselnikMistoPraceRow) As MistoPraceDataSet.CiselnikMistoPraceRow

        CiselnikMistoPraceTableAdapter.Fill(TempMistoPraceDataTable)
        ' The Original ID is used because a row deleted locally has no Current version; FindByID
        ' returns Nothing if the database no longer holds the row.
        Dim TempRow As MistoPraceDataSet.CiselnikMistoPraceRow = TempMistoPraceDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return TempRow
    End Function

    Private Function GetRowData(ByVal custRow As MistoPraceDataSet.CiselnikMistoPraceRow, _
    ByVal RowVersion As DataRowVersion) As String
        Dim RowData As String = ""
        ' HasVersion is false for the Current version of a deleted row and for the Original
        ' version of an added row.
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            ' For a row with ID 3 and name Dílna this gives "3 Dílna ", with a trailing space.
            RowData &= custRow(i, RowVersion).ToString & " "
        Next
        Return RowData
    End Function

    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            'zohledneme data uložená v této datové sadě a původní data v databázi
            Case Windows.Forms.DialogResult.Yes
                ' With preserveChanges True, the fresh database values become each row's Original
                ' version while the local edits stay Current, so the retried Update compares
                ' against the database; another conflict prompts again.
                Me.MistoPraceDataSet.CiselnikMistoPrace.Merge(TempMistoPraceDataTable, True)
                UpdateDatabase()
                'obnovíme data v datové sadě podle aktuálních dat v databázi.
            Case Windows.Forms.DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempMistoPraceDataTable, CiselnikMistoPraceBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        CiselnikMistoPraceBindingSource.EndEdit()
        ' Checked after EndEdit so an edit left in a bound control counts as a change.
        If Me.MistoPraceDataSet.HasChanges = True Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub

    Private Sub CiselnikMistoPrace_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled only when the save fails, so answering No still closes the form.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub CiselnikMistoPrace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)
        Try
            CiselnikMistoPraceBindingSource.DataMember = "CiselnikMistoPrace"
            CiselnikMistoPraceTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' A failed fill is only reported, and the form stays open with an empty table.
            CiselnikMistoPraceTableAdapter.Fill(MistoPraceDataSet.CiselnikMistoPrace)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbNewLine & ex.Message)
        End Try


    End Sub

    Private Sub CiselnikMistoPraceBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiselnikMistoPraceBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub


End Class
