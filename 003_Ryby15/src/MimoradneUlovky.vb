''' <summary>
''' Lets the user view, edit, delete and save records of the MimoradneUlovky table in a Jet database
''' file through a bound form. Loading fills the dataset from the file at AdresaDatabaze, and both
''' the Save button and form closing save through UpdateDatabase. When a stored row changed after it
''' was loaded, CreateMessage re-reads it into KonfliktniRadekDB, and ProcessDialogResult then
''' merges it and retries, or discards the user's edits to it. The message must therefore be built
''' before the answer is processed. Closing is cancelled when the user asked to save but changes
''' remain afterwards.
''' </summary>
Public Class MimoradneUlovky
    ''' <summary>
    ''' Scratch table that is filled from the database on each conflict; it serves only to look up
    ''' the stored row.
    ''' </summary>
    Dim TempMimoradneUlovkyDataTable As New MimoradneUlovkyDataSet.MimoradneUlovkyDataTable
    Dim KonfliktniRadekDB As MimoradneUlovkyDataSet.MimoradneUlovkyRow ' Aktuální stav kolizního záznamu v DB
    ''' <summary>
    ''' Set by ZavriTo and read by the FormClosing handler, which resets it before each close
    ''' attempt.
    ''' </summary>
    Dim UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny
    '-----------------------------------------------------------------------------------------------
    Private Sub UpdateDatabase()
        ' Validate and EndEdit commit the value still being edited into the current row; without
        ' them Update would not send that value.
        Me.Validate()
        ZapisVazeb(Me)
        Me.MimoradneUlovkyBindingSource.EndEdit()

        Try
            ' Update sends every added, changed and deleted row. A row whose stored values no
            ' longer match its Original version raises DBConcurrencyException, and any other error
            ' leaves the remaining changes in the dataset.
            Me.MimoradneUlovkyTableAdapter.Update(MimoradneUlovkyDataSet.MimoradneUlovky)
            MsgBox("Data uložena...")
        Catch ex As System.Data.DBConcurrencyException
            Dim response As DialogResult
            ' ex.Row is the row that failed. Building the message also sets KonfliktniRadekDB,
            ' which ProcessDialogResult needs next.
            response = MessageBox.Show(CreateMessage(CType(ex.Row, MimoradneUlovkyDataSet.MimoradneUlovkyRow)), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ProcessDialogResult(response)
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.Message)
        End Try

    End Sub
    '------------------------------------------------------------------------------------------
    'Funkce pro zjištění chyby pri souběhu při uložení
    '------------------------------------------------------------------------------------------
    Private Function CreateMessage( _
       ByVal cr As MimoradneUlovkyDataSet.MimoradneUlovkyRow) As String

        ' Shows three lines of the row's values separated by spaces. A part is empty when that
        ' version does not exist, for example the requested change of a deleted row, or the stored
        ' state of a row that is gone.
        Return "Aktuální stav databáze: " _
           & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) _
           & Chr(13) & Chr(10) & "Původní stav databáze: " _
           & GetRowData(cr, DataRowVersion.Original) _
           & Chr(13) & Chr(10) & "Požadovaná změna: " _
           & GetRowData(cr, DataRowVersion.Current) _
           & Chr(13) & Chr(10) & "Chcete data uložit, i když byla data během vaší editace změněna?"

    End Function

    Private Function GetCurrentRowInDB( _
       ByVal RowWithError As MimoradneUlovkyDataSet.MimoradneUlovkyRow) _
       As MimoradneUlovkyDataSet.MimoradneUlovkyRow

        ' The whole table is read again so that the stored values are current.
        MimoradneUlovkyTableAdapter.Fill(TempMimoradneUlovkyDataTable)

        ' The ID is read from the Original version, which a deleted row still has; Nothing when
        ' the row is no longer stored.
        KonfliktniRadekDB = TempMimoradneUlovkyDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))

        Return KonfliktniRadekDB
    End Function

    Private Function GetRowData( _
          ByVal custRow As MimoradneUlovkyDataSet.MimoradneUlovkyRow, _
          ByVal RowVersion As DataRowVersion) As String

        Dim builder As String = ""
        Dim iNum As Integer
        ' A row without the requested version, such as the Original of a newly added row, yields
        ' an empty string. For example, columns holding 7, Kapr and 82 give "7 Kapr 82 " with a
        ' trailing space.
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then
            Return builder
        End If
        For iNum = 0 To custRow.Table.Columns.Count - 1
            builder = builder & custRow(iNum, RowVersion).ToString() & " "
        Next

        Return builder
    End Function

    Private Sub ProcessDialogResult( _
    response As DialogResult)

        Select Case response
            ' PreserveChanges keeps the user's edits of the conflicting row but takes the stored
            ' values as originals, so the retry can succeed. A new conflict opens this dialog again.
            Case DialogResult.Yes
                'Update Database with dataTemp then original data
                If KonfliktniRadekDB IsNot Nothing Then Me.MimoradneUlovkyDataSet.MimoradneUlovky.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)
                UpdateDatabase()
            ' OverwriteChanges overwrites the user's edits of the conflicting row with the stored
            ' values; other rows keep theirs.
            Case DialogResult.No
                'Cancel the Update
                If KonfliktniRadekDB IsNot Nothing Then Me.MimoradneUlovkyDataSet.MimoradneUlovky.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select

    End Sub

    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Me.MimoradneUlovkyBindingSource.EndEdit()
        ' No lets the form close unsaved; a failed save cancels closing.
        If Me.MimoradneUlovkyDataSet.HasChanges Then
            ' Declining leaves the flag False, so the form closes and the edits are lost.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
                ' Any row still unsaved after the attempt, whether from an error or a declined
                ' conflict, counts as a failure.
                UlozeniSelhalo = Me.MimoradneUlovkyDataSet.HasChanges
            End If
        End If
    End Sub
    'Zkouk uzavření fomulare
    Private Sub CiselnikMajetkuSkupiny_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Reset on every close attempt, because a previously cancelled close left it True.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub
    'Stiskneme Uložit
    Private Sub MimoradneUlovkyBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MimoradneUlovkyBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    Private Sub MimoradneUlovky_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        Dim TempConn As New OleDb.OleDbConnection
        Dim TempAdapter As OleDb.OleDbDataAdapter
        Dim TempM, TempD As String
        TempM = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        TempD = "Data Source = " & AdresaDatabaze
        TempConn.ConnectionString = TempM & TempD

        Try
            Me.MimoradneUlovkyBindingSource.DataMember = "MimoradneUlovky"
            ' The table adapter is pointed at the same file, so Update writes where the rows were
            ' read from. The temporary adapter reuses this connection.
            Me.MimoradneUlovkyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            TempAdapter = New OleDb.OleDbDataAdapter(SQLMimoradneUlovky, MimoradneUlovkyTableAdapter.Connection)
            ' If this fails, the error is only reported and the form still opens.
            TempAdapter.Fill(Me.MimoradneUlovkyDataSet.MimoradneUlovky)

        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & Chr(13) & Chr(10) & ex.Message)

        End Try

    End Sub

    Private Sub RybaComboBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RybaComboBox.KeyPress

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MsgBox("Chystáte se odstranit záznam tohoto mimořádného úlovku. Opravdu odstranit?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        Else
            ' The second question is inverted: Yes keeps the record and No deletes it.
            If MsgBox("Je připraveno odstranění tohoto záznamu. Mám odstranění zrušit?" & Chr(13) & "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Exit Sub
            Else
                'Tady odstranim aktualni zaznm
                If Me.MimoradneUlovkyBindingSource.Current IsNot Nothing Then Me.MimoradneUlovkyBindingSource.RemoveCurrent()
            End If

        End If
    End Sub
    '------------------------------------------------------------------------------------------------
    'Kontrola délky názva ryby
    '-----------------------------------------------------------------------------------------------
    Private Sub RybaComboBox_TextChanged_1(sender As Object, e As EventArgs) Handles RybaComboBox.TextChanged
        ' Text longer than 25 characters is cut to its first 25, so 28 typed characters become 25.
        ' The reassignment raises TextChanged again, but the length check then fails, so it does
        ' not repeat.
        If Len(RybaComboBox.Text) > 25 Then
            MsgBox("Překročena povolená délka názvu ryby!")
            RybaComboBox.Text = Mid(RybaComboBox.Text, 1, 25)
            RybaComboBox.SelectAll()
        End If

    End Sub
End Class
