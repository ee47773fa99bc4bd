Public Class CiselnikMajetkuOsoby
    ' Create a temporary table
    Dim TempCiselnikMajetekOsobyDataTable As New CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyDataTable
    Private ConflictRow As CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyRow
    Private UlozeniSelhalo As Boolean = False
    ' Update the database.
    Private Sub UpdateDatabase()
        ' Validate and EndEdit first, so an edit still in the text box reaches the row before
        ' Update or HasChanges sees it.
        Me.Validate()
        ZapisVazeb(Me)
        CiselnikMajetekOsobyBindingSource.EndEdit()

        Try

            Me.CiselnikMajetekOsobyTableAdapter.Update(Me.CiselnikmajetekOsobyDataSet.CiselnikMajetekOsoby)
            MsgBox("Data uložena...")

        Catch ex As DBConcurrencyException
            ' Update to DB failed.
            ConflictRow = ex.Row
            Dim response As DialogResult = MessageBox.Show(CreateMessage(DirectCast(ex.Row, CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyRow)), "Varování: Původní data byla před uložení změněna!", _
                MessageBoxButtons.YesNo)
            ' ex.Row is the first row whose update hit no matching record; Update stops there and
            ' rows sent before it stay saved.
            ProcessDialogResult(response)
        Catch ex As Exception
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.Message)
        End Try
    End Sub
    ' Create user message.
    Private Function CreateMessage(ByVal cr As CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyRow) As String
        ' The database copy is read with the Default version; the other two lines show the local
        ' row before and after editing.
        Return "Aktuální stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & _
        vbCrLf & "Původní stav databáze: " & GetRowData(cr, DataRowVersion.Original) & _
        vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) & _
        vbCrLf & "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function
    ' Fill a temporary table with current data in the database.
    Private Function GetCurrentRowInDB(ByVal RowWithError As CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyRow) As CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyRow
        ' Copy the DB version of that row to the temporary table.
        Me.CiselnikMajetekOsobyTableAdapter.Fill(TempCiselnikMajetekOsobyDataTable)
        Dim custRow As CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyRow
        custRow = TempCiselnikMajetekOsobyDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return custRow
    End Function
    ' Get text for the message box from the given row version.
    Private Function GetRowData(ByVal custRow As CiselnikmajetekOsobyDataSet.CiselnikMajetekOsobyRow, _
   ByVal RowVersion As DataRowVersion) As String
        Dim rowData As String = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            ' Each value is followed by a space, e.g. ID 3 and "Novák" give "3 Novák ".
            rowData &= custRow(i, RowVersion).ToString() & " "
        Next
        Return rowData
    End Function
    ' Decide whether to save the data in the temporary table.
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            Case DialogResult.Yes
                ' Overwrite DB data with current data.
                ' All rows in the temp table have current version + DB version.
                ' Merge will overwrite DB version with current version. 
                Me.CiselnikmajetekOsobyDataSet.CiselnikMajetekOsoby.Merge(TempCiselnikMajetekOsobyDataTable, True)
                UpdateDatabase()
            Case DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempCiselnikMajetekOsobyDataTable, CiselnikMajetekOsobyBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub
    ' Zeptám se, zda li dojde k uložení změn ...

    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        CiselnikMajetekOsobyBindingSource.EndEdit()
        If Me.CiselnikmajetekOsobyDataSet.HasChanges Then
            Dim odpoved As MsgBoxResult
            odpoved = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)
            If odpoved = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub



    Private Sub CiselnikMajetkuOsoby_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is cancelled only when the save fails; the form closes whatever the answer.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub


    Private Sub CiselnikMajetekOsobyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiselnikMajetekOsobyBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub


    Private Sub CiselnikMajetkuOsoby_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)
        Try
            ' Naplním tabulku daty
            CiselnikMajetekOsobyBindingSource.DataMember = "CiselnikMajetekOsoby"
            ' The connection string must be set before Fill.
            CiselnikMajetekOsobyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze   ' Pouziti globalni promenne
            CiselnikMajetekOsobyTableAdapter.Fill(CiselnikmajetekOsobyDataSet.CiselnikMajetekOsoby)


        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try
    End Sub


End Class
