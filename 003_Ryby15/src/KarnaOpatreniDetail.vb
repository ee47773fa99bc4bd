Public Class KarnaOpatreniDetail

    ''' <summary>
    ''' Holds the database state read when a save conflict occurs; ProcessDialogResult loads the
    ''' conflicting row from it into the form's table.
    ''' </summary>
    Dim TempKarnaOpatreniDataTable As New KartyClenuDataSet.KarnaOpatreniDataTable
    Dim KonfliktniRadekDB As KartyClenuDataSet.KarnaOpatreniRow ' Aktuální stav kolizního záznamu v DB
    Dim UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny

    'Metoda pro ukládání dat
    Private Sub UpdateDatabase()
        ' Validate and EndEdit move edits still sitting in the bound text boxes into the row;
        ' without them the last typed value would not be saved.
        Try
            Me.Validate()
            ZapisVazeb(Me)
            Me.KarnaOpatreniBindingSource.EndEdit()

            'Provede UPDATE řádek v databázi

            Me.KarnaOpatreniTableAdapter.Update(Me.KartyClenuDataSet.KarnaOpatreni)

            'Provede plný refresh jména v karte člena

            KartyClenu.AktualizujData(False)

            'Informuje o průběhu

            MsgBox("Data uložena...")

        Catch ex As System.Data.DBConcurrencyException

            'Zpráva o pokusu přepisovat záznam

            Dim result As DialogResult = MessageBox.Show(CreateMessage(CType(ex.Row, KartyClenuDataSet.KarnaOpatreniRow)), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ' Choosing Yes merges and calls UpdateDatabase again, so another conflict shows this
            ' question again until it is answered No or the save succeeds.
            ProcessDialogResult(result)

        Catch ex As Exception

            'Chyba  databáze

            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.ToString)

        End Try

    End Sub

    'Metoda pro vytvoření zprávy o pokusu o přepis dat
    Private Function CreateMessage(ByVal cr As KartyClenuDataSet.KarnaOpatreniRow) As String

        'Vytvoření zprávy pro zobrazení

        CreateMessage = "Stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & _
        vbCrLf & "Původní data v databázi: " & GetRowData(cr, DataRowVersion.Original) & _
        vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) & vbCrLf & _
        "Chcete data uložit, i když byla data během vaší editace změněna?"

    End Function

    'Metoda pro načtení aktuálního stavu databáze
    Private Function GetCurrentRowInDB(ByVal RowWithError As KartyClenuDataSet.KarnaOpatreniRow) As KartyClenuDataSet.KarnaOpatreniRow

        'Naplní aktuální stavem databáze

        Me.KarnaOpatreniTableAdapter.Fill(TempKarnaOpatreniDataTable)

        'Získá jeden řádek stavu databáze shodný s řádkem s chybou a vrátí ho

        ' The ID is read from the Original version, which a deleted row still has. Nothing when
        ' the row no longer exists in the database.
        KonfliktniRadekDB = TempKarnaOpatreniDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return KonfliktniRadekDB

    End Function

    'Metoda pro naplnění reprezentace dat textem pro zprávu
    Private Function GetRowData(ByVal custRow As KartyClenuDataSet.KarnaOpatreniRow, ByVal RowVersion As System.Data.DataRowVersion) As String

        Dim diffRowData As String = ""
        Dim i As Integer
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return diffRowData

        For i = 0 To custRow.Table.Columns.Count - 1

            ' Default version for the database row, Original and Current for the edited one, so
            ' the message shows all three states column by column.
            diffRowData &= custRow.Item(i, RowVersion).ToString & " "

        Next
        Return diffRowData

    End Function

    'Metoda pro ošetření nejednoznačné konkurence
    Private Sub ProcessDialogResult(ByVal response As Windows.Forms.DialogResult)
        Select Case response
            ' PreserveChanges takes the database values as the conflicting row's original values
            ' and keeps the edited ones as current, so the next Update no longer sees a mismatch
            ' and overwrites the database. Other rows are left as they are.
            Case DialogResult.Yes

                'Pokud se uloží
                'Sloučí aktuální stav databáze se zachováním provedených změn
                If KonfliktniRadekDB IsNot Nothing Then Me.KartyClenuDataSet.KarnaOpatreni.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)

                'Pokus o uložení
                UpdateDatabase()

            ' OverwriteChanges lets the database values replace the local edits of the conflicting
            ' row, so the discarded changes are gone from the form as well.
            Case DialogResult.No

                'Pokud se neuloží

                If KonfliktniRadekDB IsNot Nothing Then Me.KartyClenuDataSet.KarnaOpatreni.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)
                MsgBox("Uložení dat bylo zrušeno!")

        End Select

    End Sub

    'Metoda pro uložení i dotazem

    Private Sub ZavriTo()

        ' Edits must be committed to the table first, otherwise HasChanges misses an edit still in
        ' a text box.
        Me.Validate()
        ZapisVazeb(Me)
        If Not EditaceUkoncena(Me.KarnaOpatreniBindingSource) Then
            UlozeniSelhalo = True
            Exit Sub
        End If

        'Pokud jsou data pozměněna nabídne jejich uložení

        If Me.KartyClenuDataSet.HasChanges() Then
            ' No lets the form close and leaves the changes unsaved; a failed save cancels closing.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
                UlozeniSelhalo = Me.KartyClenuDataSet.HasChanges()
            End If
        End If


    End Sub

    Private Sub KarnaOpatreniBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KarnaOpatreniBindingNavigatorSaveItem.Click

        'Při přímém stisku uložit vše provede okamžité uložení
        UpdateDatabase()
    End Sub

    Private Sub KarnaOpatreniDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)

        'Naplnění ID Člena ve formě Default

        Me.KartyClenuDataSet.KarnaOpatreni.Columns.Item("IDClena").DefaultValue = HledanyClenID

        'Nastavení titulku skupiny se jménem člena

        GroupBox1.Text = "Kárná opatření člena " & PrenosClena

        'Připojení datasetu k databázi

        Dim thisConnection = New OleDb.OleDbConnection
        Dim AdapterZ As OleDb.OleDbDataAdapter

        'Připojení k datatabázi programového seznamu

        Dim SQLprovider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim SQLsource As String = "Data Source = " & AdresaDatabaze

        thisConnection.ConnectionString = SQLprovider & SQLsource

        'Naplnění datasetu daty z databáze

        Try

            Me.KartyClenuDataSet.KarnaOpatreni.Clear()
            KarnaOpatreniBindingSource.DataMember = "KarnaOpatreni"
            ' The table adapter saves through this same connection, so loading and saving use one
            ' database.
            KarnaOpatreniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' OleDb parameters are matched by position to the ?, not by name; newest measures come
            ' first.
            AdapterZ = New OleDb.OleDbDataAdapter("SELECT * FROM KarnaOpatreni WHERE IDClena = ? ORDER BY Datum DESC", KarnaOpatreniTableAdapter.Connection)
            AdapterZ.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
            AdapterZ.Fill(Me.KartyClenuDataSet.KarnaOpatreni)

        Catch ex As Exception

            ' On failure the table stays cleared and the grid empty.
            MsgBox("Nepodařilo se otevřít záznamy karných opatření!")

        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OdkladTextBox.Text = "bez odkladu"
    End Sub

    Private Sub KarnaOpatreniDetail_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub DatumTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DatumTextBox.KeyDown

        ' Arrow keys move between fields top to bottom; Up in the first field stays there.
        If e.KeyCode = Keys.Up Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OpatreniTextBox.Focus()
            OpatreniTextBox.SelectAll()
        End If

    End Sub

    Private Sub OpatreniTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles OpatreniTextBox.KeyDown
        If e.KeyCode = Keys.Up Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OdkladTextBox.Focus()
            OdkladTextBox.SelectAll()
        End If
    End Sub

    Private Sub OdkladTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles OdkladTextBox.KeyDown
        If e.KeyCode = Keys.Up Then
            OpatreniTextBox.Focus()
            OpatreniTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            PlatiDoTextBox.Focus()
            PlatiDoTextBox.SelectAll()
        End If
    End Sub

    Private Sub PlatiDoTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles PlatiDoTextBox.KeyDown
        If e.KeyCode = Keys.Up Then
            OdkladTextBox.Focus()
            OdkladTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OrganTextBox.Focus()
            OrganTextBox.SelectAll()
        End If
    End Sub

    Private Sub OrganTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles OrganTextBox.KeyDown
        If e.KeyCode = Keys.Up Then
            PlatiDoTextBox.Focus()
            PlatiDoTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            DuvodTextBox.Focus()
            DuvodTextBox.SelectAll()
        End If
    End Sub

    Private Sub DuvodTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DuvodTextBox.KeyDown
        If e.KeyCode = Keys.Up Then
            OrganTextBox.Focus()
            OrganTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ' Down in the last field stays there.
            DuvodTextBox.Focus()
            DuvodTextBox.SelectAll()
        End If
    End Sub
End Class
