Imports System.Windows.Forms
Imports Spire.Barcode
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.Oledb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Public Class KnihaPosty

    ''' <summary>
    ''' Filled only when a save hits a concurrency conflict. ProcessDialogResult loads the
    ''' conflicting row from it, so it must be filled by GetCurrentRowInDB before the user's answer
    ''' is processed.
    ''' </summary>
    Private TempPostaDataTable As New PostaDataSet.PostaDataTable
    Private KonfliktniRadekDB As PostaDataSet.PostaRow ' Aktuální stav kolizního záznamu v DB
    Private UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny

    ' UpdateDatabase() - calls the update methods of the DataAdapter for each DataTable
    '   in the DataSet in the order of deletions, insertions and updates.
    '   Any discrepancy in updating is passed as a DBConcurrencyException,
    '   which is stored in the RowError property of the row cause the concurrency issue.
    Private Sub UpdateDatabase()

        ' Insure that the last row entered/edited is written to the DataSet.
        Me.Validate()
        ZapisVazeb(Me)
        ' Commits the pending edit of the bound controls. Without it, the last change stays out of
        ' the DataSet and is neither saved nor seen by HasChanges.
        PostaBindingSource.EndEdit()

        ' Update stops at the first conflicting row. Rows processed before it are already written
        ' and accepted.
        Try
            ' Update only the rows of the Posta table.  This
            '   includes new, updated, and deleted rows.
            PostaTableAdapter.Update(PostaDataSet.Posta)

            ' Inform the user that the update was successful.
            MsgBox("Data uložena...")

        Catch dbcx As DBConcurrencyException
            Dim response As DialogResult

            ' Inform user that problems occured during the update.
            ' Note:  This sample simply informs the user of the concurrency error.
            '   To resolve, the DataAdapter Fill method should be executed
            '   for the datatable with concurrency errors.  This will update
            '   the current rows.  Then rerun the Update method.
            response = MessageBox.Show(CreateMessage(dbcx.Row), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)

            ' Process the response.
            ProcessDialogResult(response)

        Catch ex As Exception
            ' This is a generic exception.
            MsgBox("Chyba při pokusu o uložení dat..." + vbCr + ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The text lists three versions in order: the row as stored now, the values this form loaded,
    ''' and the values it tried to write.
    ''' </summary>
    Private Function CreateMessage(ByVal cr As PostaDataSet.PostaRow) As String
        ' This function returns a message to the operator listing the
        '   current (the state as it existed when Update method was called
        '   but not yet written) state of the row and the
        '   proposed (the state of the row that was causing the problem -
        '   the changes in the row that the user was attempting)
        '   state of the row.
        Return _
            "Aktuální stav databáze: " & _
                GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & _
            vbCrLf & _
            "Původní data v databázi: " & _
                GetRowData(cr, DataRowVersion.Original) & _
            vbCrLf & _
            "Požadovaná změna: " & _
                GetRowData(cr, DataRowVersion.Current) & _
                vbCrLf & _
                "Chcete data uložit, i když byla data během vaší editace změněna?"

    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As PostaDataSet.PostaRow) _
                                       As PostaDataSet.PostaRow

        ' This function retrieves the row that is causing the concurrency issue
        '   as it currently exists in the database.
        PostaTableAdapter.Fill(TempPostaDataTable)
        ' This function uses the Primary Key value of the row to be fetched from
        '   the database.  If you do not have a Primary Key defined for a table,
        '   a different technique must be used to identify the row.
        ' The ID is read from the Original version, which a deleted row still has; Nothing when
        ' the row is no longer stored.
        KonfliktniRadekDB = TempPostaDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
        Return KonfliktniRadekDB

    End Function

    Private Function GetRowData(ByVal custRow As PostaDataSet.PostaRow, _
                ByVal RowVersion As DataRowVersion) As String

        ' This procedure builds a string of the data within the row that is passed
        '   to this procedure.
        Dim s As String = ""
        Dim i As Integer

        ' Empty for a row no longer stored, or one without the version (a new row has no Original).
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return s
        For i = 0 To custRow.Table.Columns.Count - 1
            ' DBNull prints as an empty string. Values are separated by single spaces with a
            ' trailing space, e.g. "5 True  Obyčejně ".
            s += custRow(i, RowVersion).ToString() + " "
        Next

        Return s

    End Function

    Private Sub ProcessDialogResult(ByVal response As DialogResult)

        Select Case response
            ' PreserveChanges keeps the user's current values of the conflicting row but takes the
            ' database values as the row's original version. The repeated Update then compares
            ' against what is stored now. If the row changes again meanwhile, this recurses
            ' through another conflict prompt.
            Case DialogResult.Yes
                ' Load the row from DB - keeps changes made by user
                If KonfliktniRadekDB IsNot Nothing Then PostaDataSet.Posta.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.PreserveChanges)

                ' Update again - should work if the reason for the issue was another
                '   user changing data in target record.
                UpdateDatabase()

            ' OverwriteChanges replaces the user's edits of the conflicting row with the database
            ' values, so nothing from this row is saved; other rows keep theirs.
            Case DialogResult.No
                ' Load the row from DB - overwrites changes made by user
                If KonfliktniRadekDB IsNot Nothing Then PostaDataSet.Posta.LoadDataRow(KonfliktniRadekDB.ItemArray, LoadOption.OverwriteChanges)

                ' Inform user of what happened to the update attempt
                MsgBox("Uložení dta bylo zrušeno!")

            Case Else

        End Select

    End Sub

    Private Sub ZavriTo()
        ' Insure that the last row entered/edited is written to the DataSet.
        Me.Validate()
        ZapisVazeb(Me)
        PostaBindingSource.EndEdit()

        ' Tested only after EndEdit, so an edit still in the bound controls counts as a change.
        If PostaDataSet.HasChanges() Then
            ' HasChanges explicitly tests for unsaved changes in the DataSet.
            ' This is necessary because when using TableAdapters(s) the
            '   ConnectionState property value of the underlying OLE connection object
            '   is controlled by the TableAdapter object, which closes the connection
            '   after a Fill or Update function ends.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' No lets the form close unsaved; a failed save cancels closing.
                UpdateDatabase()
                UlozeniSelhalo = PostaDataSet.HasChanges()
            End If
        End If

    End Sub

    ' This Sub handles the Form.FormClosing event.
    Private Sub FRMObory_Closing(ByVal Sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
                Handles Me.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub PostaBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostaBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    '
    '
    '   Open OleDB connections and load data
    '
    Private Sub KnihaPosty_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)

        Dim vpravo As OleDbConnection = New OleDbConnection()
        Dim ia As OleDbDataAdapter

        'Zavedeni připojovacího řetězce admin
        Dim pripojeni1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim pripojeni2 As String = "Data Source = " + AdresaDatabaze
        pripojeni1 = pripojeni1 + pripojeni2
        vpravo.ConnectionString = pripojeni1

        'Otevreni datove tabulky Posta
        Try
            ' Cleared before filling so rows are not added twice when the form is loaded again.
            PostaDataSet.Posta.Clear()

            PostaBindingSource.DataMember = "Posta"
            ' Fill, Update and the conflict refill all go through this connection, so they all use
            ' the same database file.
            PostaTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
            ' The initial load uses SQLPosta. The refill in GetCurrentRowInDB uses the table
            ' adapter's own query.
            ia = New OleDbDataAdapter(SQLPosta, PostaTableAdapter.Connection)
            ia.Fill(PostaDataSet.Posta)


        Catch ex As Exception
            MsgBox("Nepodařilo se otevřít záznamy pošty!" & vbCrLf & ex.ToString)
        End Try

        'Pokud novy zaznam
        PostaDataSet.Tables(0).Columns("Dorucena").DefaultValue = True
        PostaDataSet.Tables(0).Columns("Odeslana").DefaultValue = False
        PostaDataSet.Tables(0).Columns("Vyrizeno").DefaultValue = False
        PostaDataSet.Tables(0).Columns("ZpusobDoruceni").DefaultValue = "Obyčejně"
        PostaDataSet.Tables(0).Columns("Postovne").DefaultValue = 0
        PostaDataSet.Tables(0).Columns("RokSkartace").DefaultValue = Letopocet


    End Sub

    Private Sub ZpusobDoruceniComboBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ZpusobDoruceniComboBox.KeyPress
        ' Swallowing every typed character stops free text, so the value can only come from the
        ' list. KeyDown still sees Enter and the arrow keys.
        e.Handled = True
    End Sub

    Private Sub FiltrToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FiltrToolStripMenuItem.Click
        ' Close raises FormClosing first, so the save prompt is answered before the filter form
        ' appears. A failed save keeps this form open, and the filter is not shown.
        Me.Close()
        If Me.Visible Then Exit Sub
        FiltrPosty.Show()
    End Sub

    Private Sub KnihaPosty_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub ZpusobDoruceniComboBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ZpusobDoruceniComboBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OsobaTextBox.Focus()
            OsobaTextBox.SelectAll()
        End If
        ' First field in the chain, so Left keeps focus here.
        If e.KeyCode = Keys.Left Then
            ZpusobDoruceniComboBox.Focus()
            ZpusobDoruceniComboBox.SelectAll()
        End If
    End Sub

    Private Sub OsobaTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles OsobaTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CJNaseTextBox.Focus()
            CJNaseTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZpusobDoruceniComboBox.Focus()
            ZpusobDoruceniComboBox.SelectAll()
        End If
    End Sub

    Private Sub CJNaseTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles CJNaseTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CJVaseTextBox.Focus()
            CJVaseTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            OsobaTextBox.Focus()
            OsobaTextBox.SelectAll()
        End If
    End Sub

    Private Sub CJVaseTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles CJVaseTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            DorucenoTextBox.Focus()
            DorucenoTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CJNaseTextBox.Focus()
            CJNaseTextBox.SelectAll()
        End If
    End Sub

    Private Sub DorucenoTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DorucenoTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TerminVyrizeniTextBox.Focus()
            TerminVyrizeniTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CJVaseTextBox.Focus()
            CJVaseTextBox.SelectAll()
        End If
    End Sub

    Private Sub TerminVyrizeniTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TerminVyrizeniTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PostovneTextBox.Focus()
            PostovneTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DorucenoTextBox.Focus()
            DorucenoTextBox.SelectAll()
        End If
    End Sub

    Private Sub PostovneTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles PostovneTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Adresa1TextBox.Focus()
            Adresa1TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TerminVyrizeniTextBox.Focus()
            TerminVyrizeniTextBox.SelectAll()
        End If
    End Sub

    Private Sub Adresa1TextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Adresa1TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Adresa2TextBox.Focus()
            Adresa2TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PostovneTextBox.Focus()
            PostovneTextBox.SelectAll()
        End If
    End Sub

    Private Sub Adresa2TextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Adresa2TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Adresa3TextBox.Focus()
            Adresa3TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Adresa1TextBox.Focus()
            Adresa1TextBox.SelectAll()
        End If
    End Sub

    Private Sub Adresa3TextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Adresa3TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Adresa4TextBox.Focus()
            Adresa4TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Adresa2TextBox.Focus()
            Adresa2TextBox.SelectAll()
        End If
    End Sub

    Private Sub Adresa4TextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Adresa4TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PSCTextBox.Focus()
            PSCTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Adresa3TextBox.Focus()
            Adresa3TextBox.SelectAll()
        End If
    End Sub

    Private Sub PSCTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles PSCTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ObsahTextBox.Focus()
            ObsahTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Adresa4TextBox.Focus()
            Adresa4TextBox.SelectAll()
        End If
    End Sub

    Private Sub ObsahTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ObsahTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ArchivCisloTextBox.Focus()
            ArchivCisloTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PSCTextBox.Focus()
            PSCTextBox.SelectAll()
        End If
    End Sub

    Private Sub ArchivCisloTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ArchivCisloTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            RokSkartaceTextBox.Focus()
            RokSkartaceTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ObsahTextBox.Focus()
            ObsahTextBox.SelectAll()
        End If
    End Sub

    Private Sub RokSkartaceTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles RokSkartaceTextBox.KeyDown
        ' Last field in the chain, so Enter or Right keeps focus here.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            RokSkartaceTextBox.Focus()
            RokSkartaceTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ArchivCisloTextBox.Focus()
            ArchivCisloTextBox.SelectAll()
        End If
    End Sub

    Private Sub TisknoutAdresuToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TisknoutAdresuToolStripMenuItem.Click
        ' With no rows there is no current record whose ID the query below could use.
        If PostaDataSet.Posta.Rows.Count = 0 Then
            MsgBox("Není dostupná žádná adresa pro tisk!")
            Exit Sub
        End If
        ' Tvorba adresanta
        AdresaDoruceni = Trim(Adresa1TextBox.Text) + vbCrLf + Trim(Adresa2TextBox.Text) + vbCrLf + Trim(Adresa3TextBox.Text) + vbCrLf + Trim(Adresa4TextBox.Text) + vbCrLf + Trim(PSCTextBox.Text)

        ' The ID is concatenated into the SQL text. This query reads the saved row, so unsaved
        ' edits appear in AdresaDoruceni but not here.
        SQLTiskAdresy = "SELECT (Adresa1 & CHR(13) & CHR(10) & Adresa2 & CHR(13) & CHR(10) & Adresa3 & CHR(13) & CHR(10) & Adresa4 & CHR(13) & CHR(10) &" & _
                " PSC) AS AdresaDoruceni FROM Posta WHERE ID = " & CType(PostaBindingSource.Current, DataRowView).Item("ID")
        VolbaObalky.Show()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only the text box changes. The value reaches the row when the binding writes it back on
        ' validation.
        TerminVyrizeniTextBox.Text = DorucenoTextBox.Text
    End Sub

    Private Sub VložitAdresuToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VložitAdresuToolStripMenuItem.Click
        ' Modal, so this form waits until the dialog closes.
        VložitAdresuDoZaznamu.ShowDialog()
    End Sub

    Private Sub VložitObsahToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VložitObsahToolStripMenuItem.Click
        VlozitObsahDoZaznamu.ShowDialog()
    End Sub
End Class
