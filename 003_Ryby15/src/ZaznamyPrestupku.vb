Public Class ZaznamyPrestupku


    ' /////////////////// POMOCNÉ DEKLARACE ////////////////////
    Dim TempPrestupkyDataTable As New PrestupkyRSDataSet.PrestupkyDataTable ' Deklarace pomocného datatable objektu 
    Dim KonfliktniRadekDB As PrestupkyRSDataSet.PrestupkyRow ' Aktuální stav kolizního záznamu v DB
    Dim UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny
    ' /////////////////////////////////////////////////////////////

    ' /////////////////////////////////////////////////////////////
    ' PRO ULOŽENÍ DAT
    ' /////////////////////////////////////////////////////////////

    Private Sub UpdateDatabase()
        ' Validate pushes the value of the focused text box into its binding. EndEdit then commits
        ' the pending row edit to the DataTable. Without both steps, Update would not see the last
        ' change.
        Me.Validate()                               ' Uloží všechny změny provedené na formuláři
        ZapisVazeb(Me)
        Me.PrestupkyBindingSource.EndEdit()         ' Ukončí jakýkoliv edit
        Try
            ' Pokus o uložení
            Me.PrestupkyTableAdapter.Update(Me.PrestupkyRSDataSet.Prestupky)
            ' Reached only when Update threw nothing.
            MsgBox("Data uložena...")
        Catch ex As System.Data.DBConcurrencyException
            ' Zde jsou směrovány tzv. Concurrency Errors - kolize z důvodu, že někdo jiný zaktualizoval záznam který je v důsledku chybují
            Dim response As DialogResult = MessageBox.Show(CreateMessage(CType(ex.Row, PrestupkyRSDataSet.PrestupkyRow)), _
                        "Varování: Původní data byla před uložení změněna!", _
                        MessageBoxButtons.YesNo)
            ' CreateMessage must run before this, because it refills TempPrestupkyDataTable, and
            ' ProcessDialogResult merges from that table.
            ProcessDialogResult(response)
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.ToString)
        End Try

    End Sub
    Private Function CreateMessage(ByVal cr As PrestupkyRSDataSet.PrestupkyRow) As String

        ' A row just read by Fill has no pending edits, so its Default version is the value
        ' currently stored in the database.
        Return "Aktuální stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & Chr(13) & Chr(10) & _
                "Původní stav databáze: " & GetRowData(cr, DataRowVersion.Original) & Chr(13) & Chr(10) & _
                "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) & Chr(13) & Chr(10) & _
                "Chcete data uložit, i když byla data během vaší editace změněna?"

    End Function
    ''' <summary>
    ''' Reloads the whole table into the helper table; ClearBeforeFill is True, so each call
    ''' replaces what the previous call left there.
    ''' </summary>
    Private Function GetCurrentRowInDB(ByVal RowWithError As PrestupkyRSDataSet.PrestupkyRow) As PrestupkyRSDataSet.PrestupkyRow
        ' Vytažení aktuálního záznamu z databáze 
        Me.PrestupkyTableAdapter.Fill(Me.TempPrestupkyDataTable)
        Dim CurrentRow As PrestupkyRSDataSet.PrestupkyRow
        CurrentRow = Me.TempPrestupkyDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Me.KonfliktniRadekDB = CurrentRow
        Return CurrentRow

    End Function
    ''' <summary>
    ''' Joins every column of the row in the requested version, each followed by a space. Example:
    ''' ID 5, Osoba "Novák", Místo "Luh" gives "5 Novák Luh ". DBNull values print as empty text.
    ''' </summary>
    Private Function GetRowData(ByVal custRow As PrestupkyRSDataSet.PrestupkyRow, ByVal RowVersion As DataRowVersion) As String
        Dim rowValues As String = ""
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return rowValues
        ' Pro získání aktuální verze záznamu v DB bylo nutné použít DataRowVersion  
        For i As Integer = 0 To custRow.Table.Columns.Count - 1
            rowValues = rowValues + custRow(i, RowVersion).ToString + " "
        Next

        Return rowValues

    End Function
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        With Me.PrestupkyRSDataSet
            Select Case response
                Case DialogResult.Yes
                    ' PreserveChanges keeps the user's current values of the conflicting row but
                    ' takes the freshly read database values as the Original version, so the
                    ' repeated Update passes the concurrency check. If another conflict occurs, the
                    ' whole dialog runs again.
                    If Me.KonfliktniRadekDB IsNot Nothing Then .Prestupky.LoadDataRow(Me.KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)
                    UpdateDatabase()
                Case DialogResult.No
                    ' OverwriteChanges overwrites the conflicting row with the database values,
                    ' so the user's edits to that row are discarded.
                    If Me.KonfliktniRadekDB IsNot Nothing Then .Prestupky.LoadDataRow(Me.KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)
                    MsgBox("Uložení dta bylo zrušeno!")
            End Select
        End With

    End Sub

    ' ULOŽENÍ NEBO ZRUŠENÍ ZMĚN NA TABULCE PŘESTUPKŮ
    Private Sub ZavriTo()

        ' Ověření zda jsou v datatabulce nějaké změny ke uložení (pokud byly provedeny čekej na uložení - pokud ne pokračuj dál 
        Me.Validate()                            ' Uložení všech změn prve provedených
        ZapisVazeb(Me)
        ' HasChanges sees an edit only after EndEdit has committed it.
        Me.PrestupkyBindingSource.EndEdit()      ' Ukončení rozpracované editace

        ' Poté vyvolej okno a čekej
        If Me.PrestupkyRSDataSet.HasChanges Then
            Dim HasChanges As Integer
            HasChanges = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)

            ' On No, the changes stay unsaved and closing is not cancelled; a failed save cancels it.
            If HasChanges = vbYes Then
                ' Uložení změn na Access
                UpdateDatabase()
                UlozeniSelhalo = Me.PrestupkyRSDataSet.HasChanges
            End If
        End If

    End Sub
    Private Sub prestupky_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) _
            Handles Me.FormClosing
        ' Every close path passes through here, including Me.Close from the menu items.
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    ' Uložení dat tlačítkem Save Data
    Private Sub PrestupkyBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) _
              Handles PrestupkyBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub


    ' ///////////// PŘIPOJENÍ K DATABÁZI A DATATABULKÁM
    Private Sub ZaznamyPrestupku_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)


        ' ///////////////// SESTAVENÍ PŘIPOJENÍ K DATABÁZI
        Dim ADOOleDbConnection1 As New System.Data.OleDb.OleDbConnection
        Dim DataAdap As System.Data.OleDb.OleDbDataAdapter
        Dim varOleDbConnection1, varDataSource1, varComming As String

        varOleDbConnection1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        varDataSource1 = "Data Source = " & AdresaDatabaze
        varComming = varOleDbConnection1 + varDataSource1

        ADOOleDbConnection1.ConnectionString = varComming

        ' /////////////////


        ' //////////////// KOD PRO PŘIPOJENÍ K DATABÁZI A TABULKÁM
        Try
            Me.PrestupkyBindingSource.DataMember = "Prestupky"
            Me.TableAdapterManager.PrestupkyTableAdapter = Me.PrestupkyTableAdapter
            ' Points the designer adapter at AdresaDatabaze at run time. Update uses this
            ' connection.
            Me.PrestupkyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

            ' Rows are loaded through SQLPrestupky rather than the adapter's own query. Saving
            ' still goes through PrestupkyTableAdapter.Update.
            DataAdap = New System.Data.OleDb.OleDbDataAdapter(SQLPrestupky, PrestupkyTableAdapter.Connection)
            DataAdap.Fill(Me.PrestupkyRSDataSet.Prestupky)     ' Přiřazení do datatbáze přes DataAdapter
        Catch ex As Exception
            MsgBox("Nepodařilo se načíst data přestupků!")
            ' With no data loaded, adding and deleting are hidden.
            Me.BindingNavigatorAddNewItem.Visible = False
            Me.BindingNavigatorDeleteItem.Visible = False
        End Try
        ' ////////////////////////////////////////////

    End Sub

    ' Zavření formuláře
    Private Sub ZavřiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZavřiToolStripMenuItem.Click
        ' Close raises FormClosing, which calls ZavriTo, so the question is asked only once.
        Me.Close()
    End Sub

    ' Zavření této formy a následné otevření filtru
    Private Sub FiltrToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FiltrToolStripMenuItem.Click
        ' FormClosing runs the save prompt before the filter form opens. A failed save keeps this
        ' form open, and the filter is not shown.
        Me.Close()
        If Me.Visible Then Exit Sub
        FiltrPrestupku.Show()

    End Sub

    ' Uživatelské odstraňování záznamů s dvojím potvrzením
    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Deklarace proměnných

        ' První potvrzení odstranění
        Dim Golem As Integer
        ' The navigator's DeleteItem is Nothing, so the button deletes nothing on its own. Only
        ' this handler removes a row, after two confirmations.
        Golem = MsgBox("Chystáte se odstranit záznam přestupku! Opravdu odstranit?", MsgBoxStyle.YesNo)

        If Golem = vbNo Then
            Exit Sub
        End If

        ' Druhé ověření pro jistotu
        Golem = MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & _
                       Chr(13) & "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo)

        ' The second question is inverted: Yes cancels and No deletes. RemoveCurrent only marks
        ' the row deleted in the DataTable; the database changes on the next save.
        If Golem = vbYes Then
            Exit Sub
        End If

        ' Odstranění záznamu v aktuální pozici formuláře
        If Me.PrestupkyBindingSource.Current IsNot Nothing Then Me.PrestupkyBindingSource.RemoveCurrent()

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        AkceIdentifikace = "P"c

        IdentifikaceClena.Show()    ' Zobrazení formy identifikace

    End Sub

    ' Navigace dle kurzorových šipek
    ' Včetně označení textu 
    Private Sub OsobaTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles OsobaTextBox.KeyDown
        ' Left and Right jump between fields in the order Osoba, Datum, Hodina, Místo, Popis,
        ' SetreniNaMiste, DatumProjednani, ReseneiPoProjednani. The first and last fields keep
        ' focus at their ends. SelectAll makes typing replace the whole value.
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.OsobaTextBox.Focus()
            Me.OsobaTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.DatumTextBox.Focus()
            Me.DatumTextBox.SelectAll()
        End If
    End Sub
    Private Sub DatumTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DatumTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.OsobaTextBox.Focus()
            Me.OsobaTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.HodinaTextBox.Focus()
            Me.HodinaTextBox.SelectAll()
        End If
    End Sub
    Private Sub HodinaTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles HodinaTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.DatumTextBox.Focus()
            Me.DatumTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.MístoTextBox.Focus()
            Me.MístoTextBox.SelectAll()
        End If
    End Sub
    Private Sub MístoTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MístoTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.HodinaTextBox.Focus()
            Me.HodinaTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.PopisTextBox.Focus()
            Me.PopisTextBox.SelectAll()
        End If
    End Sub
    Private Sub PopisTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles PopisTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.MístoTextBox.Focus()
            Me.MístoTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.SetreniNaMisteTextBox.Focus()
            Me.SetreniNaMisteTextBox.SelectAll()
        End If
    End Sub
    Private Sub SetreniNaMisteTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles SetreniNaMisteTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.PopisTextBox.Focus()
            Me.PopisTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.DatumProjednaniTextBox.Focus()
            Me.DatumProjednaniTextBox.SelectAll()
        End If
    End Sub
    Private Sub DatumProjednaniTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DatumProjednaniTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.SetreniNaMisteTextBox.Focus()
            Me.SetreniNaMisteTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.ReseneiPoProjednaniTextBox.Focus()
            Me.ReseneiPoProjednaniTextBox.SelectAll()
        End If
    End Sub
    Private Sub ReseneiPoProjednaniTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ReseneiPoProjednaniTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            Me.DatumProjednaniTextBox.Focus()
            Me.DatumProjednaniTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            Me.ReseneiPoProjednaniTextBox.Focus()
            Me.ReseneiPoProjednaniTextBox.SelectAll()
        End If
    End Sub

    Private Sub TiskToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TiskToolStripMenuItem.Click
        ' CisloSestavy and SQLPrestupekTisk are set before TiskoveSestavy is shown. The query
        ' selects only the record at the current binding position, by its ID.
        CisloSestavy = 710

        ' Tisk aktuálního záznamu přestupku
        If PrestupkyBindingSource.Current Is Nothing Then Exit Sub
        SQLPrestupekTisk = "SELECT * FROM Prestupky WHERE ID = " & CType(PrestupkyBindingSource.Current, DataRowView).Item("ID")

        TiskoveSestavy.Show()

    End Sub
End Class
