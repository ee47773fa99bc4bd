Imports Ryby15.CiselnikPlatebDataSetTableAdapters

Public Class CiselnikPlateb

    Private TempCiselnikPlatebDataTable As New CiselnikPlatebDataSet.CiselnikPlatbyDataTable ' filled with data (used for invalidating recognized row's data)
    Private ConflictRow As CiselnikPlatebDataSet.CiselnikPlatbyRow
    Private UlozeniSelhalo As Boolean = False

    'Update changes from Dataset to original database
    Private Sub UpdateDatabase()
        ' Validate and EndEdit push the value still being edited into the dataset. Without them
        ' Update would miss it.
        Me.Validate()
        ZapisVazeb(Me)
        CiselnikPlatbyBindingSource.EndEdit()

        ' If there are no validation errors,
        ' attempt to save the changes
        Try
            CiselnikPlatbyTableAdapter.Update(Me.CiselnikPlatebDataSet.CiselnikPlatby)
            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException
            ConflictRow = ex.Row
            Dim DialogResult As DialogResult = MessageBox.Show(CreateMessage(CType(ex.Row, CiselnikPlatebDataSet.CiselnikPlatbyRow)), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ProcessDialogResult(DialogResult)
        Catch ex As Exception
            ' On other errors the changes stay pending in the dataset.
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." + vbCr + ex.Message)
        End Try

    End Sub

    ' Create message text in case of simultanious access
    Private Function CreateMessage(ByVal cr As CiselnikPlatebDataSet.CiselnikPlatbyRow) As String

        ' The message shows three versions: the row as now in the database, as first loaded, and
        ' as edited locally.
        CreateMessage = "Aktuální stav databáze: " & _
            GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & _
            vbCrLf & "Původní data v databázi: " & _
            GetRowData(cr, DataRowVersion.Original) & _
            vbCrLf & "Požadovaná změna: " & _
            GetRowData(cr, DataRowVersion.Current) & _
            vbCrLf & "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function

    'Get single data row from database
    Private Function GetCurrentRowInDB( _
        ByVal RowWithError As CiselnikPlatebDataSet.CiselnikPlatbyRow) _
        As CiselnikPlatebDataSet.CiselnikPlatbyRow
        Dim CurrentRowInDB As CiselnikPlatebDataSet.CiselnikPlatbyRow
        ' Fill uses the year-filtered SELECT set in Load, so the temp table holds only rows of
        ' Letopocet. ClearBeforeFill empties it on each call.
        CiselnikPlatbyTableAdapter.Fill(TempCiselnikPlatebDataTable)
        CurrentRowInDB = TempCiselnikPlatebDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return CurrentRowInDB
    End Function

    'Read data from a single data row
    Private Function GetRowData(ByVal custRow As CiselnikPlatebDataSet.CiselnikPlatbyRow, ByVal RowVersion As DataRowVersion) As String
        GetRowData = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            GetRowData += custRow(i, RowVersion).ToString + " "
        Next
    End Function

    'Process dialog result
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            Case Windows.Forms.DialogResult.Yes
                ' With preserveChanges True the local Current values stay, but the database values
                ' become Original. The retried Update then passes the concurrency check and
                ' overwrites. If the save conflicts again, the dialog repeats.
                CiselnikPlatebDataSet.CiselnikPlatby.Merge(TempCiselnikPlatebDataTable, True)
                UpdateDatabase()
            Case Windows.Forms.DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempCiselnikPlatebDataTable, CiselnikPlatbyBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    'Exit form
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Me.CiselnikPlatbyBindingSource.EndEdit()
        'Pokud v datatabulce nastaly nejake zmeny
        If CiselnikPlatebDataSet.HasChanges Then
            'Zeptam se jestli je chce ulozit do DB
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                'Pokud chce uzivatel zmeny ulozit, pokusim se to provest
                UpdateDatabase()
            End If
        End If
    End Sub

    ' Store changes into original database
    Private Sub CiselnikPlatbyBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CiselnikPlatbyBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    ' First data read
    Private Sub CiselnikPlateb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        Try
            CiselnikPlatbyBindingSource.DataMember = "CiselnikPlatby"
            ' The connection string must be set before any Fill.
            CiselnikPlatbyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze

            Me.CiselnikPlatbyTableAdapter.Fill(Me.CiselnikPlatebDataSet.CiselnikPlatby)
            ' The first Fill loaded every year. Replacing the command and filling again reloads
            ' only the chosen year, and all later Fills use this filter.
            CiselnikPlatbyTableAdapter.Adapter.SelectCommand.CommandText = "SELECT * FROM CiselnikPlatby WHERE PlatnostRok = ? ORDER BY TextPopis"
            CiselnikPlatbyTableAdapter.Adapter.SelectCommand.Parameters.Clear()
            ' OLE DB matches "?" placeholders by position, not by name.
            CiselnikPlatbyTableAdapter.Adapter.SelectCommand.Parameters.AddWithValue("PlatnostRok", Letopocet)
            CiselnikPlatbyTableAdapter.Fill(CiselnikPlatebDataSet.CiselnikPlatby)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" + vbCrLf + ex.Message)

        End Try


    End Sub

    ' Do not allow any character typing into PohybComboBox
    Private Sub PohybComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PohybComboBox.KeyPress
        ' Typed characters are suppressed, so the value comes from the list.
        e.Handled = True
    End Sub

    ' Exit form
    Private Sub CiselnikPlateb_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled only when the save fails; the user declining still closes.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    'Validation of closing form
    Private Sub ZavřítToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ZavriTo()
    End Sub

    ' Select year which you want to initialize
    Private Sub PrevodNaNovyRokToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevodNaNovyRokToolStripMenuItem.Click
        KopieRokuCiselnikuPlateb.Show()
    End Sub

    ' Place year into new row
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The default stays set from here on, so every row added later gets the current year.
        CiselnikPlatebDataSet.Tables(0).Columns("PlatnostRok").DefaultValue = Letopocet
    End Sub

    ' Manage movement from TextTextBox
    Private Sub TextTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextTextBox.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Then
            PohybComboBox.Focus()
            PohybComboBox.SelectAll()
        End If
        ' Text is the first field, so Left stays here.
        If e.KeyCode = Keys.Left Then
            TextTextBox.Focus()
            TextTextBox.SelectAll()
        End If
    End Sub

    ' Manage movement from PohybComboBox
    Private Sub PohybComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PohybComboBox.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Then
            CastkaTextBox.Focus()
            CastkaTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextTextBox.Focus()
            TextTextBox.SelectAll()
        End If
    End Sub

    ' Manage movement from CastkaTextBox
    Private Sub CastkaTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CastkaTextBox.KeyDown
        ' Castka is the last field, so Return or Right keeps focus here and reselects the text.
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Then
            CastkaTextBox.Focus()
            CastkaTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PohybComboBox.Focus()
            PohybComboBox.SelectAll()
        End If
    End Sub
End Class
