Public Class ZaznamyZarybneni

#Region " P R O M Ě N Á "
    ''' <summary>
    ''' Holds a fresh copy of the database rows, filled only when a save hits a concurrency conflict;
    ''' ProcessDialogResult then loads the conflicting row back from it.
    ''' </summary>
    Dim TempZarybneniDataTable As New ZarybneniDataSet.ZarybneniDataTable ' pro záložní datatable při změně dat bez synchronizace s databází
    Dim KonfliktniRadekDB As ZarybneniDataSet.ZarybneniRow ' Aktuální stav kolizního záznamu v DB
    Dim UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny

#End Region

#Region " P R O C E D U R Y "

#Region " P Ř I P R A V A    D A T "
    Private Sub UpdateDatabase()
        '   Nasbíraná data ukládáme do databáze

        '   Vyřady pro jistotu všechny chybně nacitatelne hodnoty
        Validate()
        ZapisVazeb(Me)

        '   Uložení musíme provézt na dataview
        ZarybneniBindingSource.EndEdit()
        '   Ulož data
        Try
            ' Sends all pending inserts, updates and deletes of Zarybneni. A
            ' DBConcurrencyException means a row's original values no longer match the database.
            ZarybneniTableAdapter.Update(ZarybneniDataSet.Zarybneni)
            MsgBox("Data uložena...")
        Catch ex As System.Data.DBConcurrencyException
            Dim response As DialogResult = _
               MessageBox.Show(CreateMessage(ex.Row), _
               "Varování: Původní data byla před uložení změněna!", _
               MessageBoxButtons.YesNo)
            ' On "Yes" this calls UpdateDatabase again, so another conflict repeats the prompt.
            ProcessDialogResult(response)
        Catch ex As System.Exception
            ' Unsaved changes stay pending in the dataset after this message.
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.ToString)
        End Try
    End Sub
    '   Procedury pro optimistické pokusy o uložení dat - vychází z MSDN
    Private Function CreateMessage(ByVal cr As ZarybneniDataSet.ZarybneniRow) As String
        Return "Aktuální stav databáze: " + _
            GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) + _
            Chr(13) + Chr(10) + _
            "Původní stav databáze: " + _
            GetRowData(cr, DataRowVersion.Original) + _
            Chr(13) + Chr(10) + _
            "Požadovaná změna: " + _
            GetRowData(cr, DataRowVersion.Current) + _
            Chr(13) + Chr(10) + _
            "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function
    ''' <summary>
    ''' Re-reads the whole table, because ClearBeforeFill is True. Returns Nothing when the
    ''' conflicting ID is no longer in the database.
    ''' </summary>
    Private Function GetCurrentRowInDB(ByVal RowWithError As ZarybneniDataSet.ZarybneniRow) As ZarybneniDataSet.ZarybneniRow
        '   Načti současná data pro porovnání pokud při čtení nenastala chyba
        ZarybneniTableAdapter.Fill(TempZarybneniDataTable)
        '   Najdi shodný řádek - musí vrátit jeden
        ' The ID is read from the Original version, which a deleted row still has.
        KonfliktniRadekDB = TempZarybneniDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return KonfliktniRadekDB
    End Function
    ''' <summary>
    ''' Returns an empty string when the row is Nothing or does not hold the requested version.
    ''' </summary>
    Private Function GetRowData(ByVal custRow As ZarybneniDataSet.ZarybneniRow, ByVal RowVersion As DataRowVersion) As String
        '   Vytvoř vnější text pro přehlédnutí dat
        Dim data As String = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return data
        ' Joins values in column order, each followed by a space; for example, values 5, 2015 and
        ' "Kapr" give "5 2015 Kapr ".
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            data += custRow(i, RowVersion).ToString() + " "
        Next
        Return data
    End Function

    '   Vysvětlivka pro otázku pokusu o uložení dat a reakce na MsgBox
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            ' PreserveChanges keeps the local values of the conflicting row as Current but takes
            ' the database values as Original, so the retried Update passes the concurrency check
            ' and overwrites.
            Case DialogResult.Yes
                '   Pokud odpoveď "Yes" - merge two datatables, forcing current row values into 
                '   original for update, then push into db
                If KonfliktniRadekDB IsNot Nothing Then Me.ZarybneniDataSet.Zarybneni.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)
                UpdateDatabase()
            ' OverwriteChanges replaces the local edit of the conflicting row with the database
            ' values, and that edit is lost.
            Case DialogResult.No
                '   Pokud odpoveď "No" - rychle si nacti data z DB a prenes je do nasi DataView
                If KonfliktniRadekDB IsNot Nothing Then Me.ZarybneniDataSet.Zarybneni.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Runs from FormClosing. Closing is cancelled only when the save chosen here fails.
    ''' </summary>
    Private Sub ZavriTo()
        '   Optimisticky se zeptame na ulozeni dat pred zavreni formu
        Validate()
        ZapisVazeb(Me)
        ' Commits the edit still pending in the bound controls, so HasChanges sees it.
        ZarybneniBindingSource.EndEdit()
        '   a teď otázka na uložení
        If Me.ZarybneniDataSet.HasChanges Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
                UlozeniSelhalo = Me.ZarybneniDataSet.HasChanges
            End If
        End If
    End Sub

#End Region

#Region " F O R M "

    Private Sub ZaznamyZarybneni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        '   Nadpis formulare uprav podle letopoctu
        Me.Text = "Záznamy zarybnění na rok " & Letopocet
        Dim PrippojeniKdatabazi As New OleDb.OleDbConnection
        Dim RyzeDataset As OleDb.OleDbDataAdapter, VyberRybDataAdapter As OleDb.OleDbDataAdapter
        Dim Pripojeni As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim Zdroj As String = "Data Source = " & AdresaDatabaze
        Dim RybyDataTable As DataTable
        PrippojeniKdatabazi.ConnectionString = Pripojeni & Zdroj
        '   Načti data z databáze
        Try
            ' Records use the TableAdapter's own connection; the fish list below uses the
            ' connection built from AdresaDatabaze.
            RyzeDataset = New OleDb.OleDbDataAdapter(SQLZarybneni, ZarybneniTableAdapter.Connection)
            RyzeDataset.Fill(Me.ZarybneniDataSet.Zarybneni)
        Catch ex As Exception
            ' The form stays open with an empty table after this message.
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
            Exit Sub
        End Try
        '   naplň combo ryb
        VyberRybDataAdapter = New OleDb.OleDbDataAdapter("SELECT Ryba FROM CiselnikRybUlovky WHERE KodRyby > 0", PrippojeniKdatabazi)
        RybyDataTable = New DataTable
        VyberRybDataAdapter.Fill(RybyDataTable)
        RybaComboBox.Items.Clear()
        For radek As Long = 0 To RybyDataTable.Rows.Count - 1
            ' RybaComboBox.Sorted is True, so items appear alphabetically whatever the query
            ' order.
            RybaComboBox.Items.Add(RybyDataTable.Rows(CInt(radek)).Item("Ryba"))
        Next
    End Sub
    Private Sub ZarybneniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZarybneniBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub
    ''' <summary>
    ''' The navigator's DeleteItem is set to Nothing, so this handler is the only path to deletion.
    ''' The second question is inverted: "Yes" cancels and "No" deletes.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        '   Zeptame se na odstranění a zda je to záznam vytvořený
        If MsgBox("Chystáte se odstranit záznam zarybnění! Skutečně odstranit (smazat)?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        '   Zeptáme se ještě jednou pokud by bylo ano
        If MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & Chr(13) & "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Exit Sub
        '   Pokud tady jeste je, pak je novy - lze ho schovat (smazat) - bez rozdílu revir
        If ZarybneniBindingSource.Current IsNot Nothing Then ZarybneniBindingSource.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' Typed characters are discarded, so a species can only be picked from the list. Arrow keys
    ''' and Enter still reach KeyDown.
    ''' </summary>
    Private Sub RybaComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RybaComboBox.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Age accepts typed text, not only the listed 0–5.
    ''' </summary>
    Private Sub VekComboBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VekComboBox.KeyPress
        e.Handled = False
    End Sub

    ''' <summary>
    ''' No editor is bound to Rok, so new rows get the year only through this column default.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        '   Pokud je vlozi novy zaznam, pak musis vedet, ke kteremu letopoctu patri
        ZarybneniDataSet.Tables(0).Columns("Rok").DefaultValue = Letopocet
    End Sub

    Private Sub ZaznamyZarybneni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub



    ''' <summary>
    ''' Closing first runs ZavriTo, so unsaved changes are offered for saving before the filter
    ''' opens; a failed save keeps this form open and the filter is not shown. CisloSestavy is set
    ''' before Show so the filter form can read it.
    ''' </summary>
    Private Sub FiltrToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FiltrToolStripMenuItem.Click
        '   Aby nam to nekazilo v datech
        Me.Close()
        If Me.Visible Then Exit Sub
        '   Vloz cislo sestavy pro filtraci dat
        CisloSestavy = 911
        '   Otevris formular
        FiltrZarybnovaciPlan.Show()
    End Sub

    ''' <summary>
    ''' Unlike the filter, printing leaves this form open and does not offer to save first.
    ''' </summary>
    Private Sub TiskToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TiskToolStripMenuItem.Click
        FiltrTiskZarybnění.Show()
    End Sub



    ''' <summary>
    ''' Field order for Left, Right and Enter is Revir, Podrevir, Datum, Ryba, Vek, RybaKS, RybaKG,
    ''' RybaCena. Left on the first field stays put.
    ''' </summary>
    Private Sub RevirTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RevirTextBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then RevirTextBox.Focus() : RevirTextBox.SelectAll()
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then PodrevirTextBox.Focus() : PodrevirTextBox.SelectAll()
    End Sub

    Private Sub PodrevirTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodrevirTextBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then RevirTextBox.Focus() : RevirTextBox.SelectAll()
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then DatumTextBox.Focus() : DatumTextBox.SelectAll()
    End Sub

    Private Sub DatumTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DatumTextBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then PodrevirTextBox.Focus() : PodrevirTextBox.SelectAll()
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then RybaComboBox.Focus() : RybaComboBox.SelectAll()
    End Sub

    Private Sub RybaComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RybaComboBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then DatumTextBox.Focus() : DatumTextBox.SelectAll()
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then VekComboBox.Focus() : VekComboBox.SelectAll()
    End Sub

    Private Sub VekComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VekComboBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then RybaComboBox.Focus() : RybaComboBox.SelectAll()
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then RybaKSTextBox.Focus() : RybaKSTextBox.SelectAll()
    End Sub

    Private Sub RybaKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RybaKSTextBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then VekComboBox.Focus() : VekComboBox.SelectAll()
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then RybaKGTextBox.Focus() : RybaKGTextBox.SelectAll()
    End Sub

    Private Sub RybaKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RybaKGTextBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then RybaKSTextBox.Focus() : RybaKSTextBox.SelectAll()
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then RybaCenaTextBox.Focus() : RybaCenaTextBox.SelectAll()
    End Sub

    Private Sub RybaCenaTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RybaCenaTextBox.KeyDown
        '   Šipky a ENTER - pomocí kláves Šipek skoč na dalši polozku formu
        If e.KeyCode = Keys.Left Then RybaKGTextBox.Focus() : RybaKGTextBox.SelectAll()
        ' The last field keeps focus on Right or Enter.
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then RybaCenaTextBox.Focus() : RybaCenaTextBox.SelectAll()
    End Sub

#End Region

End Class
