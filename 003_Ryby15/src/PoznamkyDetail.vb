Public Class PoznamkyDetail

    ''' <summary>
    ''' Holds the fresh database copy that the conflict prompt and the merge both read. It is
    ''' refilled on each conflict.
    ''' </summary>
    Private TempPoznamkyDataTable As New KartyClenuDataSet.PoznamkyDataTable
    Private KonfliktniRadekDB As KartyClenuDataSet.PoznamkyRow ' Aktuální stav kolizního záznamu v DB
    Private UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny

    Private Sub UpdateDatabase()

        ' Validate and EndEdit push the text still being typed into the row. Without them the last
        ' edit is neither saved nor seen by HasChanges.
        Me.Validate()
        ZapisVazeb(Me)
        Me.PoznamkyBindingSource.EndEdit()

        Try
            Me.PoznamkyTableAdapter.Update(Me.KartyClenuDataSet.Poznamky)
            KartyClenu.AktualizujData(False)

            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException

            ' Show the current database row together with the original and pending values.
            ' Call a function that takes the result of the message box and
            ' determines whether to update the database with the pending changes.
            Dim response As DialogResult
            response = MessageBox.Show( _
                CreateMessage(ex.Row), _
                "Varování: Původní data byla před uložení změněna!", _
                MessageBoxButtons.YesNo)

            ProcessDialogResult(response)
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.ToString)
        End Try

    End Sub


    Private Function CreateMessage(ByVal cr As KartyClenuDataSet.PoznamkyRow) As String

        Return "Stav databáze: " & _
            GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & _
            ControlChars.CrLf & _
            "Původní data v databázi: " & _
            GetRowData(cr, DataRowVersion.Original) & _
            ControlChars.CrLf & _
            "Požadovaná změna: " & _
            GetRowData(cr, DataRowVersion.Current) & _
            ControlChars.CrLf & _
            "Chcete data uložit, i když byla data během vaší editace změněna?"

    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As KartyClenuDataSet.PoznamkyRow) As KartyClenuDataSet.PoznamkyRow

        ' This refills the whole Poznamky table, not only this member's notes. ProcessDialogResult
        ' loads the conflicting row found here, so CreateMessage must run before it.
        Me.PoznamkyTableAdapter.Fill(TempPoznamkyDataTable)
        ' FindByID returns Nothing when the row no longer exists in the database. The ID is read
        ' from the Original version, which a deleted row still has.
        KonfliktniRadekDB = TempPoznamkyDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))

        Return KonfliktniRadekDB

    End Function

    Private Function GetRowData(ByVal custRow As KartyClenuDataSet.PoznamkyRow, ByVal RowVersion As DataRowVersion) As String

        Dim TextToReturn As String = ""

        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return TextToReturn

        Dim strPom As String
        ' Uses the column count; each value is read in the requested row version.
        For intI = 0 To custRow.Table.Columns.Count - 1
            strPom = custRow.Item(intI, RowVersion).ToString()
            TextToReturn = TextToReturn & strPom & " "
        Next intI

        Return TextToReturn

    End Function

    Private Sub ProcessDialogResult(ByVal response As DialogResult)

        Select Case response
            ' If response = yes, we load the database values of the conflicting row, keeping
            ' its pending changes, and call the Update method again.
            Case DialogResult.Yes
                ' PreserveChanges keeps the pending Current values but takes the Original from
                ' the freshly read row, so the retried Update compares against the database
                ' state just shown. If the row changes again in the meantime, the same prompt
                ' comes back. Other rows are left as they are.
                If KonfliktniRadekDB IsNot Nothing Then Me.KartyClenuDataSet.Poznamky.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)

                Call Me.UpdateDatabase()
                ' If response = no, the database values of the conflicting row replace its
                ' pending changes.
            Case DialogResult.No
                ' OverwriteChanges lets the database values replace the local row, so the user's
                ' edits of that row are thrown away.
                If KonfliktniRadekDB IsNot Nothing Then Me.KartyClenuDataSet.Poznamky.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)

                MsgBox("Uložení dat bylo zrušeno!")

        End Select

    End Sub

    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Me.PoznamkyBindingSource.EndEdit()

        If Me.KartyClenuDataSet.HasChanges() = True Then

            ' No lets the form close unsaved; a failed save cancels closing.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
                UlozeniSelhalo = Me.KartyClenuDataSet.HasChanges()
            End If

        End If
    End Sub

    Private Sub PoznamkyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoznamkyBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    Private Sub PoznamkyDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        ' New rows from Add new belong to the member being shown and are dated today.
        Me.KartyClenuDataSet.Poznamky.Columns("IDClena").DefaultValue = HledanyClenID
        Me.KartyClenuDataSet.Poznamky.Columns("Datum").DefaultValue = Today.Date

        GroupBox1.Text = "Ke členovi " & PrenosClena

        Dim ConnString As OleDb.OleDbConnection
        Dim DataAdapter As OleDb.OleDbDataAdapter

        ConnString = New OleDb.OleDbConnection

        ConnString.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & _
                                      "Data Source = " & AdresaDatabaze

        Try
            ' Select the notes of the member and fill the Poznamky table with them
            DataAdapter = New OleDb.OleDbDataAdapter("SELECT * FROM Poznamky WHERE IDClena = ? ORDER BY Datum DESC", Me.PoznamkyTableAdapter.Connection)
            DataAdapter.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
            DataAdapter.Fill(Me.KartyClenuDataSet.Poznamky)

        Catch ex As Exception

            MsgBox("Nepodařilo se otevřít záznamy poznámek!")

        End Try

    End Sub

    Private Sub PoznamkyDetail_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub DatumTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DatumTextBox.KeyDown
        If e.KeyCode = Keys.Right Then
            PoznamkaTextBox.Focus()
        End If
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub PoznamkaTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PoznamkaTextBox.KeyDown
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            PoznamkaTextBox.Focus()
        End If
    End Sub

End Class
