' Edits the permits issued for the year in Letopocet by picking one of seven year tables, 2014
' through 2020, and binding it to one shared binding source and one set of controls. Load fills
' that table and two lookup combo boxes from the Jet database at AdresaDatabaze. Saving runs
' through UpdateDatabase, either from the toolbar button or from the close prompt in ZavriTo, and
' FormClosing uses the UlozeniSelhalo flag that ZavriTo sets to cancel closing. A group of helpers
' typed on the 2014 table reads a row from the database again, formats its database, original and
' edited values, and merges the fresh data back to settle a concurrency conflict. Enter and arrow
' keys move focus through the fields in a fixed order, and menu items open the print form and the
' filter form, the filter only once this form has really closed.
Imports System.Data.OleDb

Public Class PovolenkyVydane
    ''' <summary>
    ''' Scratch copy of the permit table, typed for 2014: GetCurrentRowInDB refills it from the
    ''' database and ProcessDialogResult merges it into the dataset's 2014 table.
    ''' </summary>
    Dim TempPovolenkyDataTable As New PovolenkyDataSet.Povolenky2014DataTable
    ''' <summary>
    ''' Also set when the current edit cannot be ended; FormClosing clears it before each attempt
    ''' and cancels closing while it is True.
    ''' </summary>
    Dim UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny
    'PODROUTINY

    Private Sub UpdateDatabase()

        Try
            ' Validate makes the focused control write its value into the bound row, and EndEdit
            ' then commits the pending row edit, so the adapter below sees the field the user was
            ' still typing in.
            Me.Validate()
            ZapisVazeb(Me)
            Povolenky2014BindingSource.EndEdit()

            ' Only the selected year's adapter writes, and EndEdit above covers whichever table
            ' the shared binding source currently shows. A year outside 2014 to 2020 matches no
            ' case and writes nothing.
            Select Case Letopocet
                Case 2014
                    Povolenky2014TableAdapter.Update(PovolenkyDataSet.Povolenky2014)
                Case 2015
                    Povolenky2015TableAdapter.Update(PovolenkyDataSet.Povolenky2015)
                Case 2016
                    Povolenky2016TableAdapter.Update(PovolenkyDataSet.Povolenky2016)
                Case 2017
                    Povolenky2017TableAdapter.Update(PovolenkyDataSet.Povolenky2017)
                Case 2018
                    Povolenky2018TableAdapter.Update(PovolenkyDataSet.Povolenky2018)
                Case 2019
                    Povolenky2019TableAdapter.Update(PovolenkyDataSet.Povolenky2019)
                Case 2020
                    Povolenky2020TableAdapter.Update(PovolenkyDataSet.Povolenky2020)
            End Select
            MsgBox("Data uložena...")
        Catch concurrencyEx As DBConcurrencyException
            ' Raised when the update finds a row that changed in the database after it was read;
            ' that row stays modified in the dataset, so HasChanges remains True afterwards.
            MsgBox(
                "Od načtení dat, která chcete uložit, provedl jiný uživatel jejich změnu. Vaše data nelze nyní uložit - vaše změny budou ignorovány!")
        Catch ex As Exception
            ' Other failures also leave the unsaved rows in the dataset, and ZavriTo reads that
            ' through HasChanges to keep the form open.
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
        End Try
    End Sub 'Sub rutina pro aktualizaci tabulky

    ''' <summary>
    ''' Builds the text of a concurrency prompt for one 2014 row by putting three lines together:
    ''' the row as it is now in the database (read fresh), the row as first loaded, and the user's
    ''' edit, each flattened by GetRowData, followed by the question whether to overwrite.
    ''' </summary>
    Private Function CreateMessage(ByVal cr As PovolenkyDataSet.Povolenky2014Row) As String

        Return "Aktuální stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) &
               vbCrLf & "Původní stav databáze: " & GetRowData(cr, DataRowVersion.Original) &
               vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) &
               vbCrLf &
               "Chcete data uložit, i když byla data během vaší editace změněna?"

    End Function 'Vytvoří informace o přerušené transakci

    ''' <summary>
    ''' Refills TempPovolenkyDataTable through the 2014 adapter and looks the row up by its ID key;
    ''' FindByID gives Nothing when that ID is no longer in the database.
    ''' </summary>
    Private Function GetCurrentRowInDB(ByVal RowWithError As PovolenkyDataSet.Povolenky2014Row) As PovolenkyDataSet.Povolenky2014Row 'Načte aktuální data pro neuloženou trasakci
        ' Rutina načte data z databáze do dočasné tabulky
        Povolenky2014TableAdapter.Fill(TempPovolenkyDataTable)

        ' a vrátí data pro jeden záznam se zadaným indexem
        Dim CustomerRow As PovolenkyDataSet.Povolenky2014Row
        CustomerRow = TempPovolenkyDataTable.FindByID(RowWithError.ID)
        Return CustomerRow
    End Function

    ''' <summary>
    ''' Joins every column value of the row in the requested version, each followed by a space:
    ''' values 7, "A", 12 give "7 A 12 ", and a DBNull column adds only its space. The row must have
    ''' that version, and a newly added row has no Original version.
    ''' </summary>
    Private Function GetRowData(ByVal custRow As PovolenkyDataSet.Povolenky2014Row, ByVal RowVersion As DataRowVersion) As String 'Zformátování dat pro zobrazení
        Dim buffer As String = ""
        Dim i As Integer
        For i = 0 To custRow.ItemArray.Length - 1
            buffer = buffer & custRow(i, RowVersion).ToString() & " "
        Next i
        Return buffer
    End Function 'Rutina zobrazující informace o neuložené transakci

    ''' <summary>
    ''' Yes merges with preserveChanges so the user's current values stay while the original values
    ''' are replaced by the fresh database read, which lets the repeated update pass its concurrency
    ''' check. No merges without preserving, so the database values overwrite the edits. Any other
    ''' answer changes nothing.
    ''' </summary>
    Private Sub ProcessDialogResult(ByVal response As DialogResult) 'Uložení obsahu tabulky
        ' Reagování na dialog pro uložení
        Select Case response
            Case Windows.Forms.DialogResult.Yes
                'Sloučí data s cílenou tabulkou
                ' a uloží data
                PovolenkyDataSet.Povolenky2014.Merge(TempPovolenkyDataTable, True)
                UpdateDatabase()
            Case Windows.Forms.DialogResult.No
                'Nepoužije data
                PovolenkyDataSet.Povolenky2014.Merge(TempPovolenkyDataTable)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    ''' <summary>
    ''' Runs on every close. Answering No discards the unsaved changes and closes; a failed save
    ''' cancels closing.
    ''' </summary>
    Private Sub ZavriTo()  'Poslední uložení
        ' Same Validate and ZapisVazeb step as in UpdateDatabase, so a value still in the focused
        ' control is counted by HasChanges below.
        Me.Validate()
        ZapisVazeb(Me)
        ' When EditaceUkoncena returns False, closing is blocked at once and the user is not asked
        ' about saving.
        If Not EditaceUkoncena(Povolenky2014BindingSource) Then
            UlozeniSelhalo = True
            Exit Sub
        End If

        ' HasChanges looks at every table in the dataset, not only the current year's table.
        If (Me.PovolenkyDataSet.HasChanges()) Then
            Dim message As String = "Byly provedeny změny v datatech. Mám změny uložit?"
            Dim response As MsgBoxResult = MsgBox(message, MsgBoxStyle.YesNo)
            ' Process input from dialog.
            If response = MsgBoxResult.Yes Then
                UpdateDatabase()
                ' A successful update accepts the saved rows, so HasChanges turns False and
                ' closing goes ahead; after a concurrency error or any other error the rows stay
                ' changed and the form stays open.
                UlozeniSelhalo = Me.PovolenkyDataSet.HasChanges()
            End If
        End If
    End Sub

    'KONEC PODROUTIN

    Private Sub Povolenky2014BindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Povolenky2014BindingNavigatorSaveItem.Click

        UpdateDatabase()
    End Sub 'Uložení obsahu DB

    Private Sub PovolenkyVydane_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        ' This connection is used only for the two lookup queries below; the year table is read
        ' through its table adapter's own connection, which gets the same Jet 4.0 string.
        Dim oleDBConn As New OleDbConnection
        'nadefinování připojení k DB
        Dim ConnParamStringBuffer As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim ConnParamStringDB As String = "Data Source = " & AdresaDatabaze

        'nadefinování zdroje dat
        oleDBConn.ConnectionString = ConnParamStringBuffer & ConnParamStringDB

        Me.Text = "Vydané povolenky na rok " & Letopocet

        Try
            Select Case Letopocet
                Case 2014
                    ' Every year reuses Povolenky2014BindingSource and its bound controls, and
                    ' only DataMember changes, so the dataset must contain a table with the
                    ' matching name for each case.
                    Povolenky2014BindingSource.DataMember = "Povolenky2014"
                    ' The year's adapter is registered with TableAdapterManager, and its
                    ' connection is pointed at AdresaDatabaze before the read.
                    TableAdapterManager.Povolenky2014TableAdapter = Povolenky2014TableAdapter
                    Povolenky2014TableAdapter.Connection.ConnectionString =
                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' Rows come from the SQLPovolenky query through a plain OleDbDataAdapter on
                    ' the typed adapter's connection; the same SQLPovolenky variable is used in
                    ' every year case.
                    Dim Povolenky2014Adapter As New OleDbDataAdapter(SQLPovolenky, Povolenky2014TableAdapter.Connection)
                    Povolenky2014Adapter.Fill(PovolenkyDataSet.Povolenky2014)
                Case 2015
                    ' Cases 2015 to 2020 repeat the 2014 steps with their own table name and
                    ' adapter.
                    Povolenky2014BindingSource.DataMember = "Povolenky2015"
                    TableAdapterManager.Povolenky2015TableAdapter = Povolenky2015TableAdapter
                    Povolenky2015TableAdapter.Connection.ConnectionString =
                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    Dim Povolenky2015Adapter As New OleDbDataAdapter(SQLPovolenky, Povolenky2015TableAdapter.Connection)
                    Povolenky2015Adapter.Fill(PovolenkyDataSet.Povolenky2015)

                Case 2016
                    Povolenky2014BindingSource.DataMember = "Povolenky2016"
                    TableAdapterManager.Povolenky2016TableAdapter = Povolenky2016TableAdapter
                    Povolenky2016TableAdapter.Connection.ConnectionString =
                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    Dim Povolenky2016Adapter As New OleDbDataAdapter(SQLPovolenky, Povolenky2016TableAdapter.Connection)
                    Povolenky2016Adapter.Fill(PovolenkyDataSet.Povolenky2016)

                Case 2017
                    Povolenky2014BindingSource.DataMember = "Povolenky2017"
                    TableAdapterManager.Povolenky2017TableAdapter = Povolenky2017TableAdapter
                    Povolenky2017TableAdapter.Connection.ConnectionString =
                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    Dim Povolenky2017Adapter As New OleDbDataAdapter(SQLPovolenky, Povolenky2017TableAdapter.Connection)
                    Povolenky2017Adapter.Fill(PovolenkyDataSet.Povolenky2017)

                Case 2018
                    Povolenky2014BindingSource.DataMember = "Povolenky2018"
                    TableAdapterManager.Povolenky2018TableAdapter = Povolenky2018TableAdapter
                    Povolenky2018TableAdapter.Connection.ConnectionString =
                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    Dim Povolenky2018Adapter As New OleDbDataAdapter(SQLPovolenky, Povolenky2018TableAdapter.Connection)
                    Povolenky2018Adapter.Fill(PovolenkyDataSet.Povolenky2018)

                Case 2019
                    Povolenky2014BindingSource.DataMember = "Povolenky2019"
                    TableAdapterManager.Povolenky2019TableAdapter = Povolenky2019TableAdapter
                    Povolenky2019TableAdapter.Connection.ConnectionString =
                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    Dim Povolenky2019Adapter As New OleDbDataAdapter(SQLPovolenky, Povolenky2019TableAdapter.Connection)
                    Povolenky2019Adapter.Fill(PovolenkyDataSet.Povolenky2019)

                Case 2020
                    Povolenky2014BindingSource.DataMember = "Povolenky2020"
                    TableAdapterManager.Povolenky2020TableAdapter = Povolenky2020TableAdapter
                    Povolenky2020TableAdapter.Connection.ConnectionString =
                        "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    Dim Povolenky2020Adapter As New OleDbDataAdapter(SQLPovolenky, Povolenky2020TableAdapter.Connection)
                    Povolenky2020Adapter.Fill(PovolenkyDataSet.Povolenky2020)

            End Select
        Catch ex As Exception
            ' If the read fails, the delete button is hidden and Load stops here, so the two combo
            ' boxes below stay empty.
            MsgBox("Nepodařilo se načíst data vydaných povolenek!")
            BindingNavigatorDeleteItem.Visible = False
            Exit Sub
        End Try

        'načtení ComboBoxu
        Dim PovolenkuVydalText As String = "SELECT PovolenkuVydal FROM CiselnikPovolenkuVydal"
        ' Fill opens and closes oleDBConn on its own, so the connection is never opened
        ' explicitly; Items is cleared first so that a repeated Load does not duplicate entries.
        Dim PovolenkuVydalAdapter As New OleDbDataAdapter(PovolenkuVydalText, oleDBConn)
        Dim PovolenkuVydalTable As New DataTable
        PovolenkuVydalAdapter.Fill(PovolenkuVydalTable)
        PovolenkuVydalComboBox.Items.Clear()
        Dim CisloRadku As Long
        For CisloRadku = 0 To PovolenkuVydalTable.Rows.Count - 1
            PovolenkuVydalComboBox.Items.Add(PovolenkuVydalTable.Rows(CInt(CisloRadku)).Item("PovolenkuVydal"))
        Next CisloRadku

        'načtení ComboBoxu
        Dim ListekVydalText As String = "SELECT Urad FROM CiselnikUrady"
        Dim ListekVydalAdapter As New OleDbDataAdapter(ListekVydalText, oleDBConn)
        Dim ListekVydalTable As New DataTable
        ListekVydalAdapter.Fill(ListekVydalTable)
        ListekVydalComboBox.Items.Clear()
        For CisloRadku = 0 To ListekVydalTable.Rows.Count - 1
            ListekVydalComboBox.Items.Add(ListekVydalTable.Rows(CInt(CisloRadku)).Item("Urad"))
        Next CisloRadku
    End Sub

    Private Sub PovolenkuVydalComboBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) _
        Handles PovolenkuVydalComboBox.KeyPress
        ' Swallowing every typed character keeps free text out of the box, which leaves picking
        ' from the list loaded in Load.
        e.Handled = True
    End Sub 'Zakázání vstupu z klávesnice

    Private Sub ListekVydalComboBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) _
        Handles ListekVydalComboBox.KeyPress
        ' Same suppression of typed characters for the second lookup box.
        e.Handled = True
    End Sub 'Zakázání vstupu z klávesnice

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles BindingNavigatorDeleteItem.Click
        ' The two prompts work in opposite senses: the first deletes on Yes, the second deletes
        ' only on No, so answering Yes to both keeps the record.
        If MsgBox("Chystáte se odstranit tento záznam! Jednou pro vždy! Opravdu odstranit?", vbYesNo) = vbNo Then Exit Sub
        If MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & vbCr &
                  "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", vbYesNo) = vbYes Then Exit Sub

        ' RemoveCurrent only marks the row deleted in the dataset, and the database loses it at
        ' the next UpdateDatabase; answering No on close drops the deletion as well. The Nothing
        ' check keeps RemoveCurrent from being called on an empty list, where it throws.
        If Povolenky2014BindingSource.Current IsNot Nothing Then Povolenky2014BindingSource.RemoveCurrent()
    End Sub 'Odstranění záznamu

    Private Sub PovolenkyVydane_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) _
        Handles Me.FormClosing
        ' The field outlives each attempt, so it is cleared first; otherwise an earlier failed
        ' close would block every later one.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub 'Poslední uložení a ukončení

    Private Sub KuponTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles KuponTextBox.KeyDown

        ' Enter or Right moves to the next field with its text selected so typing replaces it, and
        ' Left moves back. The chain runs Kupon, Drzitel, DatumNarozeni, Legitimace, ZMO, Adresa,
        ' PovolenkuVydal, PlatnostOd, PlatnostDo, DatumVydani, ListekCislo, ListekVydal,
        ' ListekPlatnost.
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            DrzitelTextBox.Focus()
            DrzitelTextBox.SelectAll()
        End If
        ' Kupon is the first field, so Left keeps focus on it and only selects its text again.
        If e.KeyCode = Keys.Left Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub DrzitelTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DrzitelTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            DatumNarozeniTextBox.Focus()
            DatumNarozeniTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub DatumNarozeniTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles DatumNarozeniTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            LegitimaceTextBox.Focus()
            LegitimaceTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DrzitelTextBox.Focus()
            DrzitelTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub LegitimaceTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles LegitimaceTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            ZMOTextBox.Focus()
            ZMOTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DatumNarozeniTextBox.Focus()
            DatumNarozeniTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub ZMOTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ZMOTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            AdresaTextBox.Focus()
            AdresaTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            LegitimaceTextBox.Focus()
            LegitimaceTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub AdresaTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles AdresaTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            ' The combo box takes part in the chain like a text box; SelectAll acts on its edit
            ' portion.
            PovolenkuVydalComboBox.Focus()
            PovolenkuVydalComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZMOTextBox.Focus()
            ZMOTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub PovolenkuVydalComboBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles PovolenkuVydalComboBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            PlatnostOdTextBox.Focus()
            PlatnostOdTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            AdresaTextBox.Focus()
            AdresaTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub PlatnostOdTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles PlatnostOdTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            PlatnostDoTextBox.Focus()
            PlatnostDoTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PovolenkuVydalComboBox.Focus()
            PovolenkuVydalComboBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub PlatnostDoTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles PlatnostDoTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            DatumVydaniTextBox.Focus()
            DatumVydaniTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PlatnostOdTextBox.Focus()
            PlatnostOdTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub DatumVydaniTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles DatumVydaniTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            ListekCisloTextBox.Focus()
            ListekCisloTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PlatnostDoTextBox.Focus()
            PlatnostDoTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub ListekCisloTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles ListekCisloTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            ListekVydalComboBox.Focus()
            ListekVydalComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DatumVydaniTextBox.Focus()
            DatumVydaniTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub ListekVydalComboBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles ListekVydalComboBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            ListekPlatnostTextBox.Focus()
            ListekPlatnostTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ListekCisloTextBox.Focus()
            ListekCisloTextBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub ListekPlatnostTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles ListekPlatnostTextBox.KeyDown

        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Right) Then
            ' ListekPlatnost is the last field, so Enter or Right keeps focus here rather than
            ' wrapping back to Kupon.
            ListekPlatnostTextBox.Focus()
            ListekPlatnostTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ListekVydalComboBox.Focus()
            ListekVydalComboBox.SelectAll()
        End If
    End Sub 'Posouvání textboxu

    Private Sub PotiskPovolenkyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles PotiskPovolenkyToolStripMenuItem.Click

        ' The report number depends only on the coupon's first character: "612" gives 421, while
        ' "512" or an empty coupon gives 420.
        If Mid(KuponTextBox.Text, 1, 1) = "6" Then CisloSestavy = 421 Else CisloSestavy = 420
        ' Both shared values, the report number and the coupon text, are set before TiskoveSestavy
        ' is shown.
        HledanaPovolenka = KuponTextBox.Text
        My.Forms.TiskoveSestavy.Show()
    End Sub 'Tisk povolenky

    Private Sub FiltrHlavníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles FiltrHlavníToolStripMenuItem.Click
        ' Closing first raises FormClosing, so the save prompt is answered before the filter form
        ' opens. A failed save keeps this form open, and the filter is not shown.
        Me.Close()
        If Me.Visible Then Exit Sub
        My.Forms.FiltrPovolenek.Show()
    End Sub 'Filtr hlavní

    Private Sub FiltrDetailníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles FiltrDetailníToolStripMenuItem.Click
        ' Same close-then-check order as the main filter item; RadioButton2 on the filter form is
        ' checked only after that form has been shown.
        Me.Close()
        If Me.Visible Then Exit Sub
        My.Forms.FiltrPovolenek.Show()
        My.Forms.FiltrPovolenek.RadioButton2.Checked = True
    End Sub 'Filtr detailní
End Class
