Imports System.Data.OleDb

Public Class VyznamenaniDetail

    ''' <summary>
    ''' Holds the database state read during a conflict. ProcessDialogResult later loads the
    ''' conflicting row from it into the bound table.
    ''' </summary>
    Private TempVyznamenaniDataTable As New KartyClenuDataSet.VyznamenaniDataTable
    Private KonfliktniRadekDB As KartyClenuDataSet.VyznamenaniRow ' Aktuální stav kolizního záznamu v DB
    Private UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny

    Private Sub UpdateDatabase()

        ' Validate and EndEdit push a pending edit from the bound controls into the row, so Update
        ' can see it.
        Me.Validate()
        ZapisVazeb(Me)

        Me.VyznamenaniBindingSource.EndEdit()
        Try
            Me.VyznamenaniTableAdapter.Update(Me.KartyClenuDataSet.Vyznamenani)
            KartyClenu.AktualizujData(False)
            MsgBox("Data uložena...")

        Catch ex As DBConcurrencyException
            Dim result As DialogResult
            result = MessageBox.Show(CreateMessage(ex.Row), _
                                     "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ProcessDialogResult(result)

        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.ToString)
        End Try
    End Sub

    Private Function CreateMessage(ByVal cr As KartyClenuDataSet.VyznamenaniRow) As String
        Dim tempStr As String

        tempStr = "Stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbCrLf

        tempStr = tempStr + "Původní data v databázi: " & _
            GetRowData(cr, DataRowVersion.Original) & vbCrLf

        tempStr = tempStr + "Požadovaná změna: " & _
            GetRowData(cr, DataRowVersion.Current) & vbCrLf

        tempStr = tempStr + "Chcete data uložit, i když byla data během vaší editace změněna?"
        Return tempStr
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As KartyClenuDataSet.VyznamenaniRow) As KartyClenuDataSet.VyznamenaniRow
        ' ClearBeforeFill is set on this adapter, so each conflict reloads the snapshot instead of
        ' adding to it. FindByID returns Nothing when no row with that ID is found; the ID is read
        ' from the Original version, which a deleted row still has.
        Me.VyznamenaniTableAdapter.Fill(Me.TempVyznamenaniDataTable)
        KonfliktniRadekDB = Me.TempVyznamenaniDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))

        Return KonfliktniRadekDB
    End Function

    Private Function GetRowData(ByVal custRow As KartyClenuDataSet.VyznamenaniRow, _
        ByVal RowVersion As DataRowVersion) As String

        Dim tempStr As String
        tempStr = ""
        ' Each column value is followed by a space. DBNull is shown as an empty string, and so is
        ' a row that is missing or lacks the version.
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return tempStr
        For i = 0 To custRow.Table.Columns.Count - 1
            tempStr = tempStr & custRow(i, RowVersion).ToString & " "
        Next i
        Return tempStr
    End Function

    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            Case System.Windows.Forms.DialogResult.Yes
                ' PreserveChanges keeps the local edits while the database values become the row's
                ' original values, so the retried update passes the concurrency check. If the data
                ' changed again meanwhile, the warning appears once more.
                If KonfliktniRadekDB IsNot Nothing Then Me.KartyClenuDataSet.Vyznamenani.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)
                Call UpdateDatabase()
            Case System.Windows.Forms.DialogResult.No
                ' OverwriteChanges lets the database values overwrite the local edits, so the
                ' user's edit to that row is discarded.
                If KonfliktniRadekDB IsNot Nothing Then Me.KartyClenuDataSet.Vyznamenani.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)
                MsgBox("Uložení dat bylo zrušeno!")
        End Select
    End Sub

    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Me.VyznamenaniBindingSource.EndEdit()
        ' Answering No lets the form close and drops the unsaved changes; a failed save cancels
        ' closing.
        If Me.KartyClenuDataSet.HasChanges Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call UpdateDatabase()
                UlozeniSelhalo = Me.KartyClenuDataSet.HasChanges
            End If
        End If
    End Sub

    Private Sub VyznamenaniBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VyznamenaniBindingNavigatorSaveItem.Click
        Call UpdateDatabase()
    End Sub

    Private Sub VyznamenaniDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        ' New rows from "Add new" get the current member's ID from this default, so it must be set
        ' before the user can add a row.
        Me.KartyClenuDataSet.Vyznamenani.Columns("IDClena").DefaultValue = HledanyClenID
        GroupBox1.Text = "Vynamenání člena " & PrenosClena

        Dim strDbVarConnect As New OleDbConnection
        Dim strDbProviderString As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim strDbSource As String = _
        "Data Source = " & AdresaDatabaze

        strDbVarConnect.ConnectionString = strDbProviderString & strDbSource

        Try
            'vyčistím datovou tabulku před plněním
            Me.KartyClenuDataSet.Vyznamenani.Clear()
            Me.VyznamenaniBindingSource.DataMember = "Vyznamenani"
            ' Update and GetCurrentRowInDB use this adapter's connection, so it must point at the
            ' same database as this load.
            Me.VyznamenaniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' OleDb parameters are positional, so the "?" placeholders and the order of the
            ' parameters must match. Newest awards are listed first.
            Dim cmd As New OleDbDataAdapter("SELECT * FROM Vyznamenani WHERE IDClena = ? ORDER BY Datum DESC", VyznamenaniTableAdapter.Connection)
            cmd.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
            cmd.Fill(KartyClenuDataSet.Vyznamenani)
        Catch ex As Exception
            MsgBox("Nepodařilo se otevřít záznamy vyznamenání!")
        End Try

    End Sub

    Private Sub VyznamenaniDetail_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UlozeniSelhalo = False
        Call ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub VyznamenaniComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VyznamenaniComboBox.KeyPress
        ' Typed characters are swallowed, so the award type is picked from the list.
        e.Handled = True 'Nedovolí zadávat do textboxu
    End Sub

    Private Sub VyznamenaniComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VyznamenaniComboBox.KeyDown
        'Ošetření navigačních šipek pro pohyb mezi vyplňovacími prvky
        'Doleva jdu na předchozí pole, doprava jdu na další pole,
        'pokud tam není jiný control, zůstávám v původním prvku a jeho text se označí
        If e.KeyCode = Keys.Left Then
            VyznamenaniComboBox.Focus()
            VyznamenaniComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub DatumTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DatumTextBox.KeyDown
        'Ošetření navigačních šipek pro pohyb mezi vyplňovacími prvky
        'Doleva jdu na předchozí pole, doprava jdu na další pole,
        'pokud tam není jiný control, zůstávám v původním prvku a jeho text se označí
        If e.KeyCode = Keys.Left Then
            VyznamenaniComboBox.Focus()
            VyznamenaniComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            DuvodTextBox.Focus()
            DuvodTextBox.SelectAll()
        End If
    End Sub

    Private Sub DuvodTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DuvodTextBox.KeyDown
        'Ošetření navigačních šipek pro pohyb mezi vyplňovacími prvky
        'Doleva jdu na předchozí pole, doprava jdu na další pole,
        'pokud tam není jiný control, zůstávám v původním prvku a jeho text se označí
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            DuvodTextBox.Focus()
            DuvodTextBox.SelectAll()
        End If
    End Sub
End Class
