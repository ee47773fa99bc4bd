Public Class CiselnikPopisPrace

    'Global temporary DataTable with values from the database
    Dim TempPopisPraceDataTable As New Ryby15.PopisPraceDataSet.CiselnikPraceDataTable
    Private ConflictRow As Ryby15.PopisPraceDataSet.CiselnikPraceRow

    'Set when the last save ended with an error
    Private UlozeniSelhalo As Boolean = False

    Private Sub UpdateDatabase()

        ' Commits the text box edit into the row first. Without it the last typed value is not
        ' sent.
        Me.Validate()
        ZapisVazeb(Me)
        Me.CiselnikPraceBindingSource.EndEdit()

        Try
            ' Stops at the first conflicting row, and DBCE.Row is that row. Rows sent before it
            ' stay saved.
            Me.CiselnikPraceTableAdapter.Update(Me.PopisPraceDataSet.CiselnikPrace)
            MsgBox("Data uložena...")
        Catch DBCE As DBConcurrencyException
            Dim response As DialogResult

            ConflictRow = DBCE.Row
            response = MessageBox.Show(CreateMessage(DBCE.Row), _
                "Varování: Původní data byla před uložení změněna!", _
                MessageBoxButtons.YesNo)

            ProcessDialogResult(response)

        Catch ex As Exception

            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.Message)

        End Try

    End Sub

    'Build string to show all orignal values, updated values,
    'and values in database        
    Private Function CreateMessage(ByVal cr As Ryby15.PopisPraceDataSet.CiselnikPraceRow) As String
        Dim msg As String
        msg = "Aktuální stav databáze: " & _
            GetRowData(GetCurrentRowInDB(cr), _
            DataRowVersion.Default)
        msg = msg & ChrW(13) & ChrW(10) & "Původní data v databázi: " & _
        GetRowData(cr, DataRowVersion.Original)
        msg = msg & ChrW(13) & ChrW(10) & "Požadovaná změna: " & _
            GetRowData(cr, DataRowVersion.Current)
        msg = msg & ChrW(13) & ChrW(10) & "Chcete data uložit, i když byla data během vaší editace změněna?"

        Return msg

    End Function 'CreateMessage

    'Get current record in database  
    Private Function GetCurrentRowInDB(ByVal RowWithError As Ryby15.PopisPraceDataSet.CiselnikPraceRow) As Ryby15.PopisPraceDataSet.CiselnikPraceRow
        Dim TempCustRow As Ryby15.PopisPraceDataSet.CiselnikPraceRow

        ' Refresh the temp data table with actual values from the database.        
        Me.CiselnikPraceTableAdapter.Fill(TempPopisPraceDataTable)
        ' Get the actual values based on the ID column.

        TempCustRow = TempPopisPraceDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return TempCustRow
    End Function 'GetCurrentRowInDB

    'Get current data in row        
    Private Function GetRowData(ByVal custRow As Ryby15.PopisPraceDataSet.CiselnikPraceRow, ByVal RowVersion As DataRowVersion) As String
        Dim txt As String
        txt = ""
        Dim i As Integer
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"

        ' Lists one value per column in column order, separated by spaces.
        For i = 0 To custRow.Table.Columns.Count - 1
            txt = txt & custRow(i, RowVersion).ToString & " "
        Next

        Return txt

    End Function

    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            Case DialogResult.Yes
                'Callling Update again but this time with the refreshed data        
                Me.PopisPraceDataSet.CiselnikPrace.Merge(TempPopisPraceDataTable, True)
                ' Recursive: if the row changes again in the meantime, the dialog is shown again.
                UpdateDatabase()

            Case DialogResult.No
                'Load database you didn't update into the Data Set to refresh data        
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempPopisPraceDataTable, Me.CiselnikPraceBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")


        End Select
    End Sub

    Private Sub ZavriTo()

        ' Must run before HasChanges, or an edit still in the text box is not counted.
        Me.Validate()
        ZapisVazeb(Me)
        Me.CiselnikPraceBindingSource.EndEdit()

        ' values changed - asc if we want save it.
        If Me.PopisPraceDataSet.HasChanges() Then
            Dim zprava As MsgBoxResult

            zprava = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)
            If zprava = vbYes Then
                UpdateDatabase()
            End If
        End If
    End Sub

    Private Sub CiselnikPraceBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CiselnikPraceBindingNavigatorSaveItem.Click

        UpdateDatabase()

    End Sub
    Private Sub CiselnikPopisPrace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)

        Try
            Me.CiselnikPraceBindingSource.DataMember = "CiselnikPrace"
            Me.CiselnikPraceTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            Me.CiselnikPraceTableAdapter.Fill(Me.PopisPraceDataSet.CiselnikPrace)

        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" + vbNewLine + ex.Message)
        End Try

    End Sub

    Private Sub CiselnikPopisPrace_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is cancelled only when the save fails, so answering No drops the unsaved changes.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then
            e.Cancel = True
        End If
    End Sub

End Class
