Imports System.Data.OleDb

Public Class ZaznamyMajetku

    ' Kopie dat z databáze použitá pro kontrolu možných problémů při zápisu
    Dim TempMajetekDataTable As New MajetekDataSet.MajetekDataTable
    ' Aktuální stav kolizního záznamu v DB
    Dim KonfliktniRadekDB As MajetekDataSet.MajetekRow
    ' Nastaví se, když uložení při zavírání nechalo neuložené změny
    Dim UlozeniSelhalo As Boolean

    Private Sub UpdateDatabase() ' uloží data do databáze a handluje možnou chyby
        ' Column and row binding can be completed on the BindingSource
        Try ' zkusí provést update záznamu
            Me.Validate()
            ZapisVazeb(Me)
            Me.MajetekBindingSource.EndEdit()
            ' Update sends inserts, updates and deletes from Majetek. A command that affects no
            ' row raises DBConcurrencyException, meaning the record changed or vanished since
            ' loading.
            MajetekTableAdapter.Update(MajetekDataSet.Majetek)
            MsgBox("Data uložena...")
        Catch wEx As DBConcurrencyException
            ' Show caught DBConcurrencyException in MessageBox.
            ' wEx.Row contains the modified row in the client DataSet. 
            ' There is a concurrency conflict. Display the modified value 
            ' and the current value in the data source. Ask the user 
            ' whether to override the modified value in the data source 
            ' with the current value. The user clicks MessageBoxButtons.YesNo, 
            ' to overwrite the modifications with the current values.
            ' Locate the row again and view the data.
            Dim response As DialogResult = MessageBox.Show(CreateMessage( _
                CType(wEx.Row, MajetekDataSet.MajetekRow)), _
                "Varování: Původní data byla před uložení změněna!", _
                MessageBoxButtons.YesNo)
            ProcessDialogResult(response)
        Catch exx As Exception
            ' On any other error the changes stay pending in the dataset.
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & exx.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Side effect: GetCurrentRowInDB reloads TempMajetekDataTable and keeps the row that
    ''' ProcessDialogResult later loads. Keep this call ahead of the dialog answer.
    ''' </summary>
    Private Function CreateMessage(ByVal cr As MajetekDataSet.MajetekRow) As String
        Dim sCurrent, sOriginal, Message As String
        ' Locate the row in the database.
        sCurrent = GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default)
        ' Copy the original values.
        sOriginal = GetRowData(cr, DataRowVersion.Original)
        ' Copy the conflicting modified values.
        Message = "Aktuální stav databáze: " & sCurrent & _
            vbCrLf & "Původní stav databáze: " & sOriginal & _
            vbCrLf & "Požadovaná změna: " & _
            GetRowData(cr, DataRowVersion.Current) & _
            vbCrLf & "Chcete data uložit, i když byla data během vaší editace změněna?"
        Return Message
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As MajetekDataSet.MajetekRow) As MajetekDataSet.MajetekRow
        ' ClearBeforeFill is True, so the whole Majetek table is reloaded on every conflict, not
        ' just the one row.
        MajetekTableAdapter.Fill(TempMajetekDataTable)
        ' FindByID looks up the primary key ID (read from the original version, which a deleted
        ' row still has) and returns Nothing when that record is no longer in the database.
        KonfliktniRadekDB = TempMajetekDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return KonfliktniRadekDB
    End Function

    ''' <summary>
    ''' Joins every column of the chosen version, each followed by a space. For example, values 7,
    ''' Stul and 2 give "7 Stul 2 ". A missing row, or one without the requested version, gives "".
    ''' </summary>
    Private Function GetRowData(custRow As MajetekDataSet.MajetekRow, RowVersion As DataRowVersion) As String

        Dim sRowValue As String = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return sRowValue
        For n As Integer = 0 To custRow.Table.Columns.Count - 1
            sRowValue += custRow(n, RowVersion).ToString() & " "
        Next
        Return sRowValue
    End Function


    Private Sub ProcessDialogResult(ByVal response As DialogResult)

        Select Case response
            Case DialogResult.Yes ' First user clicks Yes.
                ' PreserveChanges keeps the user's edited values but takes the database values as
                ' the conflicting row's Original version. The repeated Update then finds the
                ' matching row, so the user's values overwrite the database. This depends on
                ' KonfliktniRadekDB having been found by CreateMessage just before.
                If KonfliktniRadekDB IsNot Nothing Then MajetekDataSet.Majetek.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)
                ' If another conflict occurs, this recursion shows the dialog again.
                UpdateDatabase()
            ' OverwriteChanges lets the database values replace the user's edits in the
            ' conflicting row, so the declined change is dropped from the dataset.
            Case DialogResult.No ' First user clicks No.
                ' Does not use AcceptChanges, keeps the original 
                ' value in the row.
                If KonfliktniRadekDB IsNot Nothing Then MajetekDataSet.Majetek.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        If Not EditaceUkoncena(Me.MajetekBindingSource) Then
            UlozeniSelhalo = True
            Exit Sub
        End If
        ' Checked after EndEdit so the edit still open in the bound controls counts as a change.
        If Me.MajetekDataSet.HasChanges Then
            Dim result As MsgBoxResult = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)
            If result = MsgBoxResult.Yes Then
                UpdateDatabase()
                UlozeniSelhalo = Me.MajetekDataSet.HasChanges
            End If
        End If
    End Sub

    Private Sub Majetek_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UlozeniSelhalo = False
        ZavriTo()             ' vše ošetřeno v proceduře
        If UlozeniSelhalo Then e.Cancel = True ' neúspěšné uložení zavření zruší
    End Sub

    Private Sub MajetekBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MajetekBindingNavigatorSaveItem.Click
        UpdateDatabase()             ' uložení dat it this "Save Data" button 
    End Sub

    Private Sub ZaznamyMajetku_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        ' v datagridview jsou pouze potřebná data

        Dim AktualniRadek As Long            ' Varianta: AktualniRadek = 0 - první záznam

        ' Načtu DataGridView
        Dim Pripojeni As New OleDbConnection
        ' Only the code-table queries use this connection; Majetek is read through the table
        ' adapter's connection.
        Pripojeni.ConnectionString = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;" & _
                                    "Data Source = " & AdresaDatabaze)
        Try ' zkusím, jestli je databáze vůbec k dispozici
            ' pokud neplatí zkus..., tak udělej chybové hlášení
            Dim adapter As New OleDbDataAdapter(SQLMajetek, MajetekTableAdapter.Connection)
            ' A failure is reported and loading stops, since the code tables below have
            ' no Try.
            adapter.Fill(MajetekDataSet.Majetek)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" _
                   & vbCrLf & ex.Message)
            Exit Sub
        End Try
        ' a rovnou načtu i ComboBox s jedinečnými osobami
        Dim adapter1 As New OleDbDataAdapter("SELECT Osoba FROM CiselnikMajetekOsoby ORDER BY Osoba", Pripojeni)
        Dim tabulk1 As New DataTable
        adapter1.Fill(tabulk1)
        For AktualniRadek = 0 To tabulk1.Rows.Count - 1
            OsobaComboBox.Items.Add(tabulk1.Rows(AktualniRadek)("Osoba"))
        Next

        ' načtu ComboBox s jedinečnými místy
        Dim adapter2 As New OleDbDataAdapter("SELECT Misto FROM CiselnikMajetekMista ORDER BY Misto", Pripojeni)
        Dim tabulk2 As New DataTable
        adapter2.Fill(tabulk2)
        For AktualniRadek = 0 To tabulk2.Rows.Count - 1
            MistoComboBox.Items.Add(tabulk2.Rows(AktualniRadek)("Misto"))
        Next


        ' načtu ComboBox s jedinečnými skupinami
        Dim adapter3 As New OleDbDataAdapter("SELECT Skupina FROM CiselnikMajetekSkupiny ORDER BY Skupina", Pripojeni)
        Dim tabulk3 As New DataTable
        adapter3.Fill(tabulk3)
        For AktualniRadek = 0 To tabulk3.Rows.Count - 1
            SkupinaComboBox.Items.Add(tabulk3.Rows(AktualniRadek)("Skupina"))
        Next


        ' a doplním i položky ComboBoxů NajdiNázev a NajdiČíslo z te stejné tabulky
        For AktualniRadek = 0 To MajetekDataSet.Tables("Majetek").Rows.Count - 1
            ComboBoxNajdiNazev.Items.Add(MajetekDataSet.Tables("Majetek").Rows(AktualniRadek)("Nazev"))
        Next
        '
        For AktualniRadek = 0 To MajetekDataSet.Tables("Majetek").Rows.Count - 1
            ComboBoxNajdiCislo.Items.Add(MajetekDataSet.Tables("Majetek").Rows(AktualniRadek)("InventarniCislo"))
        Next

    End Sub


    Private Sub ZavřiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZavřiToolStripMenuItem.Click
        ' Me.Close raises FormClosing, which runs ZavriTo, so the question is asked only once.
        Me.Close() 'vše se dé-facto uloží v proceduře ZavriTo
    End Sub

    Private Sub FiltrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FiltrToolStripMenuItem.Click
        ' Closing first runs the save prompt in FormClosing, and only then is FiltrMajetku shown.
        ' A failed save keeps this form open, and the filter is not shown.
        Me.Close()
        If Me.Visible Then Exit Sub
        FiltrMajetku.Show()
    End Sub


    Private Sub ComboBoxNajdiNazev_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNajdiNazev.SelectedIndexChanged
        Dim MajetekPozice As Long
        ' Find returns the index of the first row whose Nazev equals the text, or -1. With
        ' duplicate names only the first is reached.
        MajetekPozice = MajetekBindingSource.Find("Nazev", ComboBoxNajdiNazev.Text)
        If MajetekPozice > -1 Then
            MajetekBindingSource.Position = MajetekPozice
        Else
            MsgBox("Hledaný název nebyl nalezen!")
        End If
        ComboBoxNajdiNazev.Text = ""
    End Sub
    Private Sub ComboBoxNajdiCislo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNajdiCislo.SelectedIndexChanged
        Dim MajetekPozice As Long
        MajetekPozice = MajetekBindingSource.Find("InventarniCislo", ComboBoxNajdiCislo.Text)
        If MajetekPozice > -1 Then
            MajetekBindingSource.Position = MajetekPozice
        Else
            MsgBox("Hledané inventární číslo nebylo nalezeno!")
        End If
        ComboBoxNajdiCislo.Text = ""
    End Sub

    ''' <summary>
    ''' The navigator's DeleteItem is Nothing, so this handler is the only way a record is removed.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        'omezení pro odstraňování záznamu majetku
        If MsgBox("Chystáte se odstranit záznam majetku! Skutečně odstranit (smazat)?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        'druhý stupeň ochrany
        '+ když to jeste nestačí
        If MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & vbCr & _
               "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Exit Sub
        End If
        'nakonec
        If MajetekBindingSource.Current IsNot Nothing Then MajetekBindingSource.RemoveCurrent()
    End Sub

    Private Sub MistoComboBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MistoComboBox.KeyPress

        ' Typed characters are discarded so the value comes from the list; navigation keys still
        ' arrive through KeyDown.
        e.Handled = True
    End Sub

    Private Sub SkupinaComboBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SkupinaComboBox.KeyPress

        e.Handled = True
    End Sub

    Private Sub OsobaComboBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OsobaComboBox.KeyPress

        e.Handled = True
    End Sub

    Private Sub NazevTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles NazevTextBox.KeyDown
        ' Posune kurzor na další textbox v sekvenci Línským stylem
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            InventarniCisloTextBox.Focus()
            InventarniCisloTextBox.SelectAll()
        End If
        ' First field: Left stays here and reselects the text.
        If e.KeyCode = Keys.Left Then
            NazevTextBox.Focus()
            NazevTextBox.SelectAll()
        End If
    End Sub

    Private Sub InventarniCisloTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles InventarniCisloTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            MistoComboBox.Focus()
            MistoComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            NazevTextBox.Focus()
            NazevTextBox.SelectAll()
        End If

    End Sub
    Private Sub MistoComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles MistoComboBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            SkupinaComboBox.Focus()
            SkupinaComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            InventarniCisloTextBox.Focus()
            InventarniCisloTextBox.SelectAll()
        End If
    End Sub

    Private Sub SkupinaComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles SkupinaComboBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OsobaComboBox.Focus()
            OsobaComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            MistoComboBox.Focus()
            MistoComboBox.SelectAll()
        End If
    End Sub

    Private Sub OsobaComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles OsobaComboBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            DatumPorizeniTextBox.Focus()
            DatumPorizeniTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            SkupinaComboBox.Focus()
            SkupinaComboBox.SelectAll()
        End If
    End Sub

    Private Sub DatumPorizeniTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles DatumPorizeniTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            KusuTextBox.Focus()
            KusuTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            OsobaComboBox.Focus()
            OsobaComboBox.SelectAll()
        End If
    End Sub

    Private Sub MernáJednotkaComboBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MernáJednotkaComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub MernáJednotkaComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles MernáJednotkaComboBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CenaZaJednotkuTextBox.Focus()
            CenaZaJednotkuTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            KusuTextBox.Focus()
            KusuTextBox.SelectAll()
        End If
    End Sub

    Private Sub CenaZaJednotkuTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles CenaZaJednotkuTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' Last field: Enter or Right stays here and reselects the text.
            CenaZaJednotkuTextBox.Focus()
            CenaZaJednotkuTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            MernáJednotkaComboBox.Focus()
            MernáJednotkaComboBox.SelectAll()
        End If
    End Sub

    Private Sub KusuTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles KusuTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            MernáJednotkaComboBox.Focus()
            MernáJednotkaComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DatumPorizeniTextBox.Focus()
            DatumPorizeniTextBox.SelectAll()
        End If
    End Sub
End Class
