Partial Public Class CiselnikBrigadniZatez
    Inherits System.Windows.Forms.Form

#Region " Kód formuláře"

    'Uloží data, při souběžné změně dat v databázi se zeptá uživatele
    Private Sub UpdateDatabase()
        ' Validate and EndEdit push the value still being typed in the focused text box into the
        ' table, so without them Update and HasChanges would miss the last edit.
        Me.Validate()
        Me.NastaveniBindingSource.EndEdit()
        Try
            Me.NastaveniTableAdapter.Update(Me.BrigadniZatezDataSet.Nastaveni)
            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException
            Dim response As DialogResult
            ' ex.Row is the local row whose update failed; it still holds both its Original and
            ' Current versions.
            response = MessageBox.Show(CreateMessage(CType(ex.Row, BrigadniZatezDataSet.NastaveniRow)), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)

            ProcessDialogResult(response)
        Catch ex As System.Exception
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & "UPOZORNĚNÍ: Nelze provádět změny v již uložených datech!")
        End Try
    End Sub
    'Vrací "Stav databáze", "Původní data" a "Požadovanou změnu"
    Private Function CreateMessage(ByVal cr As BrigadniZatezDataSet.NastaveniRow) As String

        ' The database row comes from a fresh Fill, so its Default version equals its Current
        ' values.
        Dim Message As String = "Stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) _
        & vbCrLf & "Původní data v databázi: " & GetRowData(cr, DataRowVersion.Original) _
        & vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) _
        & vbCrLf & "Chcete data uložit, i když byla data během vaší editace změněna?"
        Return Message
    End Function
    'Vrací aktuální řádku z databáze

    Private Function GetCurrentRowInDB(ByVal RowWithError As BrigadniZatezDataSet.NastaveniRow) As BrigadniZatezDataSet.NastaveniRow
        ' This reloads the whole Nastaveni table into the temporary table, and the conflicting row
        ' is then found there by its primary key ID.
        Me.NastaveniTableAdapter.Fill(TempNastaveniDataTable)
        Dim CurrentEmployeeDB As BrigadniZatezDataSet.NastaveniRow
        CurrentEmployeeDB = TempNastaveniDataTable.FindByID(RowWithError.ID)
        Return CurrentEmployeeDB
    End Function
    'Vrací řádku dat BrigadniZatezDataSet.NastaveniRow v závislosti na verzi 
    '- Current,Default, Proposal, Original
    Private Function GetRowData(ByVal custRow As BrigadniZatezDataSet.NastaveniRow, ByVal RowVersion As DataRowVersion) As String
        Dim sout As String = ""

        Dim ItemNr As Integer
        For ItemNr = 0 To custRow.ItemArray.Length - 1
            ' This reads each column in the given version and joins them with spaces, so values 1,
            ' 2 and 3 give "1 2 3 " with a trailing space.
            sout = sout & custRow(ItemNr, RowVersion).ToString & " "
        Next
        Return sout
    End Function
    'Vyhodnotí odpověď z varovného dialogu
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            Case Windows.Forms.DialogResult.Yes
                ' With preserveChanges True, the database values become the row's Original while
                ' the user's edits stay Current, so the retried update overwrites the other
                ' change. Another conflict leads back to this dialog.
                Me.BrigadniZatezDataSet.Nastaveni.Merge(TempNastaveniDataTable, True)
                UpdateDatabase()
            Case Windows.Forms.DialogResult.No
                ' Without preserveChanges, the database values replace the user's edits, and those
                ' edits are lost.
                Me.BrigadniZatezDataSet.Nastaveni.Merge(TempNastaveniDataTable)
                MsgBox("Uložení dat bylo zrušeno!")
        End Select
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'Při zavírání formuláře nabídne uložení neuložených změn
    Private Sub ZavriTo()
        Me.Validate()
        Me.NastaveniBindingSource.EndEdit()
        ' HasChanges sees the last typed value only because EndEdit has already run.
        If Me.BrigadniZatezDataSet.HasChanges Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub
    'Uzavření okna formuláře
    Private Sub CiselnikBrigadniZatez_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is never cancelled here, so answering No or a failed save still closes the form,
        ' and unsaved changes are lost.
        ZavriTo()
    End Sub

    Private Sub CiselnikBrigadniZatez_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.NastaveniBindingSource.DataMember = "Nastaveni"
            ' The connection string must be set before Fill. The Jet 4.0 provider opens the .mdb
            ' file whose path is in AdresaDatabaze.
            Me.NastaveniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            Me.NastaveniTableAdapter.Fill(Me.BrigadniZatezDataSet.Nastaveni)
            ' After the first Fill, the select command is replaced and the table is filled again
            ' with every column of Nastaveni.
            Me.NastaveniTableAdapter.Adapter.SelectCommand.CommandText = "SELECT * FROM Nastaveni"
            Me.NastaveniTableAdapter.Fill(Me.BrigadniZatezDataSet.Nastaveni)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbNewLine & ex.Message)
        End Try
    End Sub
    'Uloží hodnoty (pokud nejde, vyvolá výjimku)
    Private Sub NastaveniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastaveniBindingNavigatorSaveItem.Click
        UpdateDatabase()
        ' This is reset even when the save failed, because UpdateDatabase handles its own errors
        ' and does not rethrow them.
        VyhledaniParametru = False
    End Sub

    '''Pohyb mezi textovými poli pomocí kláves

    Private Sub Zadne2014TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2014TextBox.KeyDown
        'Enter 
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Then
            Me.Zadne2015TextBox.Focus() ' Nastaví kurzor v daném prvku
            Me.Zadne2015TextBox.SelectAll()   'Vybere vše v textu
        End If
        'Left
        If e.KeyCode = Keys.Left Then
            ' 2014 is the first column, so Left stays in this box and only selects its text again.
            Me.Zadne2014TextBox.Focus()
            Me.Zadne2014TextBox.SelectAll()   'Vyber Vše
        End If
        'Up 
        If e.KeyCode = Keys.Up Then
            ' This is the top row, so Up stays in place.
            Me.Zadne2014TextBox.Focus() ' Nastaví kurzor v daném prvku
            Me.Zadne2014TextBox.SelectAll()   'Vybere vše v textu
        End If
        'Dolů 
        If e.KeyCode = Keys.Down Then
            Me.Invalida2014TextBox.Focus() 'Set the keyboard focus
            Me.Invalida2014TextBox.SelectAll()
        End If
    End Sub
    Private Sub Invalida2014TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2014TextBox.KeyDown
        'Enter vpravo
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Then
            Me.Invalida2015TextBox.Focus()
            Me.Invalida2015TextBox.SelectAll()
        End If
        'Vlevo
        If e.KeyCode = Keys.Left Then
            Me.Invalida2014TextBox.Focus()
            Me.Invalida2014TextBox.SelectAll()
        End If
        'Nahoru
        If e.KeyCode = Keys.Up Then
            Me.Zadne2014TextBox.Focus()
            Me.Zadne2014TextBox.SelectAll()
        End If
        'Dolů 
        If e.KeyCode = Keys.Down Then
            Me.ZTP2014TextBox.Focus()
            Me.ZTP2014TextBox.SelectAll()
        End If
    End Sub
    Private Sub ZTP2014TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2014TextBox.KeyDown
        'Enter 
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Then
            Me.ZTP2015TextBox.Focus()
            Me.ZTP2015TextBox.SelectAll()
        End If
        'Left
        If e.KeyCode = Keys.Left Then
            Me.ZTP2014TextBox.Focus()
            Me.ZTP2014TextBox.SelectAll()
        End If
        'Up 
        If e.KeyCode = Keys.Up Then
            Me.Invalida2014TextBox.Focus()
            Me.Invalida2014TextBox.SelectAll()
        End If
        'Dolů 
        If e.KeyCode = Keys.Down Then
            Me.Duchodce2014TextBox.Focus()
            Me.Duchodce2014TextBox.SelectAll()
        End If
    End Sub

#End Region

End Class
