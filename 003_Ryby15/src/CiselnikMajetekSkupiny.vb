Public Class CiselnikMajetekSkupiny
    Private TempCiselnikMajetekSkupinyDataTable As New CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupinyDataTable
    Private ConflictRow As CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupinyRow
    Private UlozeniSelhalo As Boolean = False

    'Jedna metoda pro uložení dat do databáze
    Private Sub UpdateDatabase()
        ' Pushes a pending text box edit into the row before Update reads it.
        Me.Validate()
        ZapisVazeb(Me)
        Me.CiselnikMajetekSkupinyBindingSource.EndEdit()
        Try
            Me.CiselnikMajetekSkupinyTableAdapter.Update(Me.CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupiny)
            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException
            ' ex.Row is the row that failed. Update stops at it, so rows before it are already
            ' saved and rows after it are not sent.
            ConflictRow = ex.Row
            Dim response As DialogResult = MessageBox.Show(CreateMessage(CType(ex.Row, CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupinyRow)), "Varování: Původní data byla před uložení změněna!", _
            MessageBoxButtons.YesNo)
            ProcessDialogResult(response)
        Catch ex As Exception
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
        End Try
    End Sub

    'Podrutiny pro zpracování DBConcurrencyException
    Private Function CreateMessage(ByVal cr As CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupinyRow) As String
        ' On the freshly read row, Default gives its current values.
        Return "Aktuální stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & _
        vbCrLf & "Původní stav databáze: " & GetRowData(cr, DataRowVersion.Original) & _
        vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) & _
        vbCrLf & "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupinyRow) As CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupinyRow
        ' ClearBeforeFill is True, so the side table holds only a fresh copy of the database and
        ' never the user's edits.
        Me.CiselnikMajetekSkupinyTableAdapter.Fill(Me.TempCiselnikMajetekSkupinyDataTable)
        GetCurrentRowInDB = Me.TempCiselnikMajetekSkupinyDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
    End Function

    Private Function GetRowData(ByVal custRow As CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupinyRow, ByVal RowVersion As DataRowVersion) As String
        Dim sTemp As String = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        ' One value per column, each followed by a space, e.g. ID 3 and "Stroje" give "3 Stroje ".
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            sTemp = sTemp & custRow(i, RowVersion).ToString() & " "
        Next
        Return sTemp
    End Function

    Private Sub ProcessDialogResult(ByVal response As System.Windows.Forms.DialogResult)
        Select Case response

            ' User wants to save and therefore, merge pending rows
            ' into table and reissue the update.
            Case System.Windows.Forms.DialogResult.Yes
                ' preserveChanges True keeps the user's current values but takes the database
                ' values as originals. The reissued Update's concurrency check then matches, and
                ' another conflict prompts again.
                Me.CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupiny.Merge(TempCiselnikMajetekSkupinyDataTable, True)
                UpdateDatabase()

            ' User doesn't want to save, therefore only merge pending rows
            ' into table.
            Case System.Windows.Forms.DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempCiselnikMajetekSkupinyDataTable, Me.CiselnikMajetekSkupinyBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    'Pokud jsou v databázi nějaké nezapsané změny a jsou odeslány, pak se zapíšou
    'Pokud jsou změny, které nebyly odeslány, pak se pokud si to na nich uživatel vyžádá uloží
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Me.CiselnikMajetekSkupinyBindingSource.EndEdit()
        ' The form closes whatever the answer, unless the save fails with an error.
        If Me.CiselnikMajetekSkupinyDataSet.HasChanges Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", vbYesNo) = MsgBoxResult.Yes Then UpdateDatabase()
        End If
    End Sub

    Private Sub CiselnikMajetkuSkupiny_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    'Událost při kliknutí na uložení na navigátoru
    Private Sub CiselnikMajetekSkupinyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiselnikMajetekSkupinyBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    'Načte data
    Private Sub CiselnikMajetekSkupiny_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)
        Try
            Me.CiselnikMajetekSkupinyBindingSource.DataMember = "CiselnikMajetekSkupiny"
            ' Fill opens the connection with this string, so it must be set first.
            Me.CiselnikMajetekSkupinyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            Me.CiselnikMajetekSkupinyTableAdapter.Fill(Me.CiselnikMajetekSkupinyDataSet.CiselnikMajetekSkupiny)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
