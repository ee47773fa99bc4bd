Public Class CiselnikUrady

    ' Create a temporary DataTable.
    Dim TempUradyDataTable As New UradyDataSet.CiselnikUradyDataTable
    Private ConflictRow As UradyDataSet.CiselnikUradyRow
    Private UlozeniSelhalo As Boolean = False

    ' Update the database, or cancel changes.
    Private Sub UpdateDatabase()
        ' Validate the textboxes.
        Validate()
        ZapisVazeb(Me)

        ' Save the changes.
        CiselnikUradyBindingSource.EndEdit()

        ' Update the database and manage exceptions.
        Try
            ' Validate and EndEdit above must run first, or an edit still in the textbox is not in
            ' the table and is not sent. The adapter raises DBConcurrencyException when a row's
            ' update affects no database row.
            CiselnikUradyTableAdapter.Update(UradyDataSet.CiselnikUrady)
            MsgBox("Data uložena...")

        Catch conc As System.Data.DBConcurrencyException
            ' Check if data has been changed by another user.
            ConflictRow = conc.Row
            Dim response As DialogResult = MessageBox.Show(CreateMessage(CType(conc.Row,
                UradyDataSet.CiselnikUradyRow)), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ProcessDialogResult(response)
        Catch e As Exception
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & e.Message)
        End Try
    End Sub

    ' Create a response dialog.
    Private Function CreateMessage(ByVal cr As UradyDataSet.CiselnikUradyRow) As String
        ' Default of the refetched row is the value in the database now, Original is what was
        ' loaded before editing, and Current is the user's edit.
        Return "Stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.[Default]) &
            vbCrLf & "Původní data v databázi: " &
            GetRowData(cr, DataRowVersion.Original) & vbCrLf &
            "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) & vbCrLf &
            "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function

    ' Get the current database row.
    Private Function GetCurrentRowInDB(ByVal RowWithError As UradyDataSet.CiselnikUradyRow) As UradyDataSet.CiselnikUradyRow
        ' The adapter clears this table before each fill, so it holds only the database as it is
        ' now.
        CiselnikUradyTableAdapter.Fill(TempUradyDataTable)
        Dim custRow As UradyDataSet.CiselnikUradyRow =
            TempUradyDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return custRow
    End Function

    ' Get data from column items.
    Private Function GetRowData(ByVal custRow As UradyDataSet.CiselnikUradyRow,
        ByVal RowVersion As DataRowVersion) As String

        Dim builder As String = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"

        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            ' For a row with values 5 and "X" this gives "5 X ".
            builder = builder & custRow(i, RowVersion).ToString() & " "
        Next

        Return builder
    End Function

    ' Respond based on the user input.
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        ' Yes merges the database values in with preserveChanges, so the user's edits stay current
        ' while the original values now match the database for the retried update. A further
        ' conflict reopens this dialog. No puts the database values back into the conflicting row
        ' only, so the other rows keep their pending edits.
        Select Case (response)
            Case System.Windows.Forms.DialogResult.Yes
                ' Merge current data with the temp table to facilitate
                ' posterior testing of the data.

                UradyDataSet.CiselnikUrady.Merge(TempUradyDataTable, True)

                ' Try another update with the data merged.
                UpdateDatabase()
                Exit Select

            Case System.Windows.Forms.DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempUradyDataTable, CiselnikUradyBindingSource)

                MsgBox("Uložení dat bylo zrušeno!")
                Exit Select

        End Select

    End Sub
    Private Sub ZavriTo()
        ' Validate the textboxes.
        Validate()
        ZapisVazeb(Me)

        ' Save the changes.
        CiselnikUradyBindingSource.EndEdit()

        ' Same Validate and EndEdit order as when saving, so an unfinished textbox edit still
        ' counts as a change.
        If UradyDataSet.HasChanges Then
            Dim MyVar As MsgBoxResult
            MyVar = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)
            If MyVar = MsgBoxResult.Yes Then UpdateDatabase()
        End If
    End Sub
    Private Sub CiselnikUradyBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CiselnikUradyBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub


    Private Sub CiselnikUrady_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)
        Try
            CiselnikUradyBindingSource.DataMember = "CiselnikUrady"
            ' The connection string is set here, before the first Fill, from the path in
            ' Module1.AdresaDatabaze.
            CiselnikUradyTableAdapter.Connection.ConnectionString =
                                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & Module1.AdresaDatabaze


            CiselnikUradyTableAdapter.Fill(UradyDataSet.CiselnikUrady)


        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Closing is cancelled only when the save fails; answering No leaves the changes unsaved.
    ''' </summary>
    Private Sub CiselnikUrady_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim MyVar As MsgBoxResult
        MyVar = MsgBox("Je připraveno odstranění tohoto záznamu z číselníku. Opravdu odstranit?", MsgBoxStyle.YesNo)
        If MyVar = MsgBoxResult.No Then Exit Sub
        If CiselnikUradyBindingSource.Current IsNot Nothing Then CiselnikUradyBindingSource.RemoveCurrent()
    End Sub

End Class
