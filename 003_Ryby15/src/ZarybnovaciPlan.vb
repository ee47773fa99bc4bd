Public Class ZarybnovaciPlan
    '========================================================
    'Deklarace prostredku a promenych globalnich pro tento formular
    Dim TempZarybnovaciplanDataTable As New ZarybnovaciPlanDataSet.ZarybnovaciPlanDataTable
    Dim KonfliktniRadekDB As ZarybnovaciPlanDataSet.ZarybnovaciPlanRow ' Aktuální stav kolizního záznamu v DB
    Dim UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny
    '========================================================
    'Uložení dat do databáze
    Private Sub UpdateDatabase()

        ' Pending edits in the bound text and combo boxes reach the DataTable only after Validate
        ' and EndEdit, so without them the field being edited would not be saved.
        Me.Validate()
        ZapisVazeb(Me)
        Me.ZarybnovaciPlanBindingSource.EndEdit()

        Try
            Me.ZarybnovaciPlanTableAdapter.Update(Me.ZarybnovaciPlanDataSet.ZarybnovaciPlan)
            MsgBox("Data uložena...")
        Catch e As DBConcurrencyException
            Dim response As DialogResult

            response = MessageBox.Show(CreateMessage(e.Row), _
              "Varování: Původní data byla před uložení změněna!", _
              MessageBoxButtons.YesNo)

            ProcessDialogResult(response)
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.ToString())

        End Try
    End Sub
    '========================================================
    'Pokud byla data mezitim cisti, tak toto zobrazi hlášku
    Private Function CreateMessage(ByVal cr As ZarybnovaciPlanDataSet.ZarybnovaciPlanRow) As String
        ' Shows three versions of the same row: the database's current values, the values as first
        ' loaded, and the user's edit.
        Return "Aktuální stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & _
        vbCrLf & "Původní stav databáze: " & GetRowData(cr, DataRowVersion.Original) & _
        vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) & vbCrLf & _
        "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As ZarybnovaciPlanDataSet.ZarybnovaciPlanRow) As _
    ZarybnovaciPlanDataSet.ZarybnovaciPlanRow

        ' ClearBeforeFill is set in the designer, so the temporary table is emptied and reloaded
        ' from the database on every conflict.
        Me.ZarybnovaciPlanTableAdapter.Fill(TempZarybnovaciplanDataTable)
        ' The ID is read from the Original version, which a deleted row still has; Nothing when
        ' the row is no longer in the database.
        KonfliktniRadekDB = TempZarybnovaciplanDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))

        Return KonfliktniRadekDB
    End Function

    Private Function GetRowData(ByVal custRow As ZarybnovaciPlanDataSet.ZarybnovaciPlanRow, _
        ByVal RowVersion As DataRowVersion) As String

        Dim rowValue As String = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return rowValue

        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            rowValue &= custRow(i, RowVersion).ToString() & " "
        Next
        Return rowValue
    End Function
    '========================================================
    'Zpracování dialogového okna, pokud byla dta mezitím změněna!
    Private Sub ProcessDialogResult(ByVal response As DialogResult)

        Select Case response
            Case DialogResult.Yes
                ' Yes keeps the local values of the conflicting row as the current version and takes
                ' the database values as the original version, so the next update's concurrency
                ' check compares against what is now stored.
                If KonfliktniRadekDB IsNot Nothing Then Me.ZarybnovaciPlanDataSet.ZarybnovaciPlan.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)
                ' This calls back into the save, so a fresh conflict found during it opens the
                ' dialog again.
                UpdateDatabase()
            Case DialogResult.No
                ' OverwriteChanges lets the database values overwrite the local edits of the
                ' conflicting row, so the user's conflicting changes are dropped.
                If KonfliktniRadekDB IsNot Nothing Then Me.ZarybnovaciPlanDataSet.ZarybnovaciPlan.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub
    '========================================================
    'Kontrola uložení dat....
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Me.ZarybnovaciPlanBindingSource.EndEdit()

        ' HasChanges is read only after EndEdit, so an edit still in a control is counted.
        If Me.ZarybnovaciPlanDataSet.HasChanges Then
            Dim jeJisty As MsgBoxResult = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)
            If jeJisty = MsgBoxResult.Yes Then
                UpdateDatabase()
                UlozeniSelhalo = Me.ZarybnovaciPlanDataSet.HasChanges
            End If
        End If
    End Sub

    Private Sub ZarybnovaciPlanBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ZarybnovaciPlanBindingNavigatorSaveItem.Click
        UpdateDatabase()

    End Sub
    '========================================================
    'Chování při načtení dat do formuláře!
    Private Sub ZarybnovaciPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)

        Me.Text = "Zarybňovací plán na rok " & Letopocet
        Dim conn As New OleDb.OleDbConnection

        Dim Provider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim DataFile As String = "Data Source = " & AdresaDatabaze
        conn.ConnectionString = Provider & DataFile

        Try
            ' Rows come from the SQLZarybnovaciPlan query over the table adapter's connection, not
            ' from the adapter's own Fill query.
            Dim adapter As New OleDb.OleDbDataAdapter(SQLZarybnovaciPlan, Me.ZarybnovaciPlanTableAdapter.Connection)
            adapter.Fill(Me.ZarybnovaciPlanDataSet.ZarybnovaciPlan)
        Catch ac As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ac.Message)
            Exit Sub
        End Try

        Dim DP As New OleDb.OleDbDataAdapter("SELECT Ryba FROM CiselnikRybUlovky WHERE KodRyby > 0", conn)
        Dim DT As New DataTable
        ' Fill opens and closes the connection itself.
        DP.Fill(DT)
        RybaComboBox.Items.Clear()

        For l As Long = 0 To DT.Rows.Count - 1
            RybaComboBox.Items.Add(DT.Rows(l).Item("Ryba"))
        Next
        ' The combo is Sorted, so item 0 is the alphabetically first fish, not the first row
        ' returned. At least one fish with KodRyby > 0 must exist.
        RybaComboBox.Text = RybaComboBox.Items(0)

    End Sub

    Private Sub FiltrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltrToolStripMenuItem.Click

        ' Closing first runs the save prompt in FormClosing before the filter form is shown. A
        ' failed save keeps this form open, and the filter is not shown.
        Me.Close()
        If Me.Visible Then Exit Sub
        CisloSestavy = 901
        FiltrZarybnovaciPlan.Show()

    End Sub
    '========================================================
    'Chování při smazání konkrétního záznamu z BindingNavigator-u
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim pokracovat As MsgBoxResult = MsgBox("Chystáte se odstranit záznam zarybňovacího plánu! Skutečně odstranit (smazat)?", MsgBoxStyle.YesNo)
        If pokracovat = MsgBoxResult.No Then : Exit Sub
        End If
        Dim tuUpozornit As MsgBoxResult = MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & vbCr & "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo)
        ' This question is inverted: Yes cancels the delete and No deletes.
        If tuUpozornit = MsgBoxResult.Yes Then : Exit Sub
        End If
        ' The navigator's DeleteItem is Nothing, so only this handler deletes. RemoveCurrent only
        ' marks the row deleted; the database row goes on the next save.
        If ZarybnovaciPlanBindingSource.Current IsNot Nothing Then ZarybnovaciPlanBindingSource.RemoveCurrent()
    End Sub
    '========================================================

    '========================================================
    'Ošetření změny datového obsahu vkládaného do formuláře při uzavření tohoto formuláře
    '(pokud nebylo uloženo, zda-li nebylo pokračováno v editaci a pod.)
    Private Sub ZarybnovaciPlan_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No does not cancel the closing, so unsaved changes are lost; a failed save
        ' cancels it.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub
    '========================================================
    'Ošetření vstupů na Combo-boxech, aby se nemohly měnit
    Private Sub RybaComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RybaComboBox.KeyPress
        ' Swallowing typed characters limits the box to picking listed values. Arrow and Enter
        ' keys still reach the KeyDown handlers.
        e.Handled = True
    End Sub

    Private Sub VekComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VekComboBox.KeyPress
        e.Handled = True
    End Sub
    '========================================================
    'Chování při přidání nového záznamu (vložení plně neměnných hodnot (číslo aktuálního roku) do tabulky
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The default applies to every row created after it is set, so new rows get the current
        ' year.
        ZarybnovaciPlanDataSet.Tables(0).Columns("Rok").DefaultValue = Letopocet
    End Sub
    '========================================================
    'Chování při kopírování dat plánů zarybnění z předchozího roku do aktuálního roku
    Private Sub NačístkopieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NačístkopieToolStripMenuItem.Click

        ' Any row in the loaded table blocks the copy, including unsaved new ones, so the copy
        ' only runs into an empty year.
        If Me.ZarybnovaciPlanDataSet.Tables(0).Rows.Count > 0 Then
            MsgBox("Kopírovat data zarybňovacích plánů z minulého roku lze pouze v přžípadě, kdy pro aktuální (nastavený) rok neexistuje žádný záznam!")
            Exit Sub
        End If

        Dim conn As OleDb.OleDbConnection
        Dim Provider, DataFile As String
        Dim idlist As DataTable
        Dim i As Long

        Dim pokracovat As MsgBoxResult = MsgBox("Je připraveno zkopírování dat zarybňovacích plánů z roku " & Letopocet - 1 & _
                                                " do roku " & Letopocet & ". Pokračovat?", _
                                                MsgBoxStyle.YesNo)
        If pokracovat = MsgBoxResult.No Then : Exit Sub
        End If

        'Nacte data z predchoziho roku
        'Daji si spojeni
        conn = New OleDb.OleDbConnection
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        DataFile = "Data Source = " & AdresaDatabaze
        conn.ConnectionString = Provider & DataFile

        idlist = New DataTable

        Dim ODPT As New OleDb.OleDbDataAdapter _
            ("SELECT * FROM ZarybnovaciPlan WHERE ROK = " & Letopocet - 1, conn)
        ' Only the previous year is copied, never older years.
        ODPT.Fill(idlist)

        If idlist.Rows.Count = 0 Then
            MsgBox("Pro rok " & Letopocet - 1 & " nebyly nalezeny žádné záznamy zarybňovacích plánů!")
            Exit Sub
        End If

        pokracovat = MsgBox("Bude přeneseno " & idlist.Rows.Count & " záznamů plánů zarybnění. Pokračovat?", MsgBoxStyle.YesNo)
        If pokracovat = MsgBoxResult.No Then : Exit Sub
        End If

        'Projdu jednotlive radky vybraneho DT a
        '(nejprve pomoci Adapter.Update(ds)) vlozim zaznamy to databaze
        '(CL. Sestava)
        Dim ODPT_Dalsi As _
        New OleDb.OleDbDataAdapter("SELECT * FROM ZarybnovaciPlan", conn)
        Dim ds As New DataSet
        ' The whole table is loaded so the command builder gets the schema for its INSERT.
        ODPT_Dalsi.Fill(ds, "ZarybnovaciPlan")

        Dim cb As New OleDb.OleDbCommandBuilder(ODPT_Dalsi)
        Dim R As DataRow

        For i = 0 To idlist.Rows.Count - 1
            Try 'Pokud je v Datach bez klice, delam to check - klic nesmi byt duplicitni!
                ' ID is not copied; every other plan column is carried over and Rok is set to the
                ' current year.
                R = ds.Tables("ZarybnovaciPlan").NewRow
                R("Rok") = Letopocet
                R("Revir") = idlist.Rows(i).Item("Revir")
                R("Podrevir") = idlist.Rows(i).Item("Podrevir")
                R("Ryba") = idlist.Rows(i).Item("Ryba")
                R("Vek") = idlist.Rows(i).Item("Vek")
                R("RybaKS") = idlist.Rows(i).Item("RybaKS")
                ds.Tables("ZarybnovaciPlan").Rows.Add(R)
                ' Rows are written straight to the database, so the form's dataset has no pending
                ' changes from the copy.
                ODPT_Dalsi.Update(ds, "ZarybnovaciPlan")
            Catch ex As Exception
                ds.Tables("ZarybnovaciPlan").RejectChanges()
            End Try
        Next

        Try
            ODPT = New OleDb.OleDbDataAdapter("SELECT * FROM ZarybnovaciPlan WHERE Rok = " & Letopocet, Me.ZarybnovaciPlanTableAdapter.Connection)
            ' The form's table is refilled with the current year so the copied rows appear.
            ODPT.Fill(Me.ZarybnovaciPlanDataSet.ZarybnovaciPlan)
        Catch ex As Exception

        End Try
    End Sub
    '========================================================
    'Chovani pri volbe tisku rychleho filtru pro aktualni formular.....
    Private Sub TiskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiskToolStripMenuItem.Click
        CisloSestavy = 901
        FiltrTiskZarybnovaciPlan.Show()
    End Sub
    '========================================================
    'Nastaveni ovladani stisknutych klaves pro jednotlive pocty.....
    Private Sub RevirTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RevirTextBox.KeyDown
        If e.KeyCode = Keys.Left Then
            RevirTextBox.Focus()
            RevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.SelectAll()
        End If
    End Sub

    Private Sub PodrevirTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodrevirTextBox.KeyDown
        If e.KeyCode = Keys.Left Then
            RevirTextBox.Focus()
            RevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            RybaComboBox.Focus()
            RybaComboBox.SelectAll()
        End If
    End Sub

    Private Sub RybaComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RybaComboBox.KeyDown
        If e.KeyCode = Keys.Left Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            VekComboBox.Focus()
            VekComboBox.SelectAll()
        End If
    End Sub

    Private Sub VekComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VekComboBox.KeyDown
        If e.KeyCode = Keys.Left Then
            RybaComboBox.Focus()
            RybaComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            RybaKSTextBox.Focus()
            RybaKSTextBox.SelectAll()
        End If
    End Sub

    Private Sub RybaKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RybaKSTextBox.KeyDown
        If e.KeyCode = Keys.Left Then
            VekComboBox.Focus()
            VekComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            ' RybaKS is the last field, so Right or Enter keeps the focus on it.
            RybaKSTextBox.Focus()
            RybaKSTextBox.SelectAll()
        End If
    End Sub

    '========================================================
End Class
