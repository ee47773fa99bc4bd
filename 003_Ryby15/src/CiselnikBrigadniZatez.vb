' Lets the user edit a database settings table (Nastaveni) through Windows Forms data binding, and
' lets the keyboard move between the input boxes. On load, the table adapter is pointed at a Jet
' database file and fills the bound table. Saving always goes through UpdateDatabase. It commits
' pending edits, writes them back and handles an optimistic-concurrency conflict: it rereads the
' database into TempNastaveniDataTable, shows the database, original and edited values, and then
' either retries with the user's values or drops them. When the form closes, it offers to save
' unsaved changes and stays open only if a save failed with an error other than a conflict, which
' UpdateDatabase signals through UlozeniSelhalo. The KeyDown handlers treat the text boxes as a
' grid of nine category rows (Zadne, Invalida, ZTP, Duchodce, Sponzor, Funkcionar, Dite, Zena,
' Dorost) by seven year columns (2014 to 2020), moving focus and selecting the whole text.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CiselnikBrigadniZatez
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These text boxes are the cells of the grid that the KeyDown handlers below move through;
    ''' each handler refers to its neighbours by these field names, so renaming or removing a box
    ''' means changing up to four other handlers.
    ''' </summary>
    Friend WithEvents ZTP2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zena2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Zena2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Osvobozen2014Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2016Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2015Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2017Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2019Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2018Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2020Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Parametr1CheckBox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Scratch table created with the form and reused at every conflict. GetCurrentRowInDB fills it
    ''' with the database's current rows, and ProcessDialogResult merges it into the bound table, so
    ''' it must be filled before that merge runs.
    ''' </summary>
    Private TempNastaveniDataTable As BrigadniZatezDataSet.NastaveniDataTable = New BrigadniZatezDataSet.NastaveniDataTable
    ''' <summary>
    ''' Set only in UpdateDatabase's general exception branch. FormClosing clears it before calling
    ''' ZavriTo and reads it afterwards, so a failure from an earlier save-button click cannot by
    ''' itself block a later close.
    ''' </summary>
    Private UlozeniSelhalo As Boolean = False

    ''' <summary>
    ''' The designer-built fields (controls, binding source, data set, table adapter) are used by
    ''' every handler below, so InitializeComponent has to run before any of them can fire.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form disposal still runs even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


#Region " Kód formuláře"

    'Uloží data, při souběžné změně dat v databázi se zeptá uživatele
    Private Sub UpdateDatabase()
        ' Validate makes the focused control finish validation, which pushes its typed text into
        ' the bound row; ZapisVazeb(Me) then runs over the form, and EndEdit commits the current
        ' row edit into the Nastaveni table. Without EndEdit, an edit still pending on the current
        ' row would not be counted as a change and Update would skip it.
        Me.Validate()
        ZapisVazeb(Me)
        Me.NastaveniBindingSource.EndEdit()
        Try
            ' Update sends the added, changed and deleted rows of Nastaveni to the database. A
            ' data adapter raises DBConcurrencyException when an update or delete command affects
            ' zero rows, which is how a row changed by someone else since loading shows up.
            Me.NastaveniTableAdapter.Update(Me.BrigadniZatezDataSet.Nastaveni)
            ' Reached only when Update returned without throwing, so the confirmation never
            ' appears after a failed or conflicting save.
            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException
            ' Holds the user's Yes or No answer to the conflict dialog; the dialog offers only
            ' these two buttons.
            Dim response As DialogResult
            ' ex.Row is the row whose command affected nothing. CreateMessage rereads the database
            ' into TempNastaveniDataTable as a side effect, and ProcessDialogResult relies on that
            ' fresh copy for its merge.
            response = MessageBox.Show(CreateMessage(CType(ex.Row, BrigadniZatezDataSet.NastaveniRow)), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)

            ' This branch does not set UlozeniSelhalo itself, so a conflict the user answers with
            ' No still lets the form close; only a failing retry after Yes can set the flag.
            ProcessDialogResult(response)
        Catch ex As System.Exception
            ' Any other failure, such as a lost connection, a constraint violation or a bad value,
            ' marks the save as failed, so a close in progress is cancelled by FormClosing.
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
        End Try
    End Sub
    'Vrací "Stav databáze", "Původní data" a "Požadovanou změnu"
    Private Function CreateMessage(ByVal cr As BrigadniZatezDataSet.NastaveniRow) As String

        ' Builds three labelled lines with GetRowData: the row as now stored in the database, the
        ' Original values this form loaded, and the Current values the user wants to save. VB
        ' evaluates the concatenation left to right, so GetCurrentRowInDB runs first and refills
        ' the scratch table. For example, if ID 5 was loaded with 100, another user saved 110 and
        ' this user typed 120, the lines start "5 110", "5 100" and "5 120".
        Dim Message As String = "Stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) _
        & vbCrLf & "Původní data v databázi: " & GetRowData(cr, DataRowVersion.Original) _
        & vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) _
        & vbCrLf & "Chcete data uložit, i když byla data během vaší editace změněna?"
        Return Message
    End Function
    'Vrací aktuální řádku z databáze

    Private Function GetCurrentRowInDB(ByVal RowWithError As BrigadniZatezDataSet.NastaveniRow) As BrigadniZatezDataSet.NastaveniRow
        ' Reloads the whole Nastaveni table, not just the conflicting row, through the same
        ' adapter. That one load serves both the lookup below and the merge in
        ' ProcessDialogResult.
        Me.NastaveniTableAdapter.Fill(TempNastaveniDataTable)
        Dim CurrentEmployeeDB As BrigadniZatezDataSet.NastaveniRow
        ' FindByID searches by the ID key of the conflicting row; a typed table's find returns
        ' Nothing when no row with that key was loaded.
        CurrentEmployeeDB = TempNastaveniDataTable.FindByID(RowWithError.ID)
        Return CurrentEmployeeDB
    End Function
    'Vrací řádku dat BrigadniZatezDataSet.NastaveniRow v závislosti na verzi 
    '- Current,Default, Proposal, Original
    Private Function GetRowData(ByVal custRow As BrigadniZatezDataSet.NastaveniRow, ByVal RowVersion As DataRowVersion) As String
        ' The result is built column by column into this string, starting empty.
        Dim sout As String = ""

        Dim ItemNr As Integer
        ' ItemArray.Length equals the number of columns, so the loop visits every column index
        ' from 0 to count minus 1 exactly once.
        For ItemNr = 0 To custRow.ItemArray.Length - 1
            ' Reads the value of the requested row version and adds a space after it, so values 3,
            ' 250 and "A" give "3 250 A " with a trailing space. A DBNull value prints as empty
            ' text, which leaves two spaces next to each other.
            sout = sout & custRow(ItemNr, RowVersion).ToString & " "
        Next
        ' The string has no column names, only values in column order, so the three lines in
        ' CreateMessage can be compared position by position.
        Return sout
    End Function
    'Vyhodnotí odpověď z varovného dialogu
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        ' Only the Yes and No results are handled, matching the YesNo buttons of the dialog in
        ' UpdateDatabase.
        Select Case response
            Case Windows.Forms.DialogResult.Yes
                ' Merge with preserveChanges True keeps the user's Current values but takes the
                ' freshly read database values as each row's Original version. The retried Update
                ' then compares against what is really stored now and can succeed.
                Me.BrigadniZatezDataSet.Nastaveni.Merge(TempNastaveniDataTable, True)
                ' This is a recursive retry. It goes through validation, commit and Update again,
                ' so a further concurrent change shows the dialog once more instead of overwriting
                ' silently.
                UpdateDatabase()
            Case Windows.Forms.DialogResult.No
                ' Merge without preserveChanges lets the database values just read replace the
                ' local ones, which drops the user's edit of the conflicting row.
                Me.BrigadniZatezDataSet.Nastaveni.Merge(TempNastaveniDataTable)
                MsgBox("Uložení dat bylo zrušeno!")
        End Select
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'Při zavírání formuláře nabídne uložení neuložených změn
    Private Sub ZavriTo()
        ' Same commit sequence as UpdateDatabase. It is needed here so that HasChanges also sees
        ' an edit still sitting in the focused box or in the binding source's current row.
        Me.Validate()
        ZapisVazeb(Me)
        Me.NastaveniBindingSource.EndEdit()
        ' HasChanges is true when any row in the data set is added, modified or deleted. With no
        ' changes, the form closes without a prompt.
        If Me.BrigadniZatezDataSet.HasChanges Then
            ' Answering No saves nothing; the changes stay only in memory and are lost when the
            ' form closes.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub
    'Uzavření okna formuláře
    Private Sub CiselnikBrigadniZatez_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled only when the save fails, so answering No still closes the form and
        ' unsaved changes are lost.
        UlozeniSelhalo = False
        ' ZavriTo may call UpdateDatabase, which is the only place that sets UlozeniSelhalo to
        ' True.
        ZavriTo()
        ' Cancelling keeps the form open with the unsaved data still bound, so the user can
        ' correct it and save again.
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' The order matters: the binding target and the connection string are set before the first
    ''' Fill opens the connection.
    ''' </summary>
    Private Sub CiselnikBrigadniZatez_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PrazdnaPole(Me) runs outside the Try, so an exception from it is not caught by the
        ' message below.
        PrazdnaPole(Me)
        Try
            ' Points the binding source at the Nastaveni table of its data source, which the text
            ' boxes are bound through.
            Me.NastaveniBindingSource.DataMember = "Nastaveni"
            ' Uses the Jet 4.0 OLE DB provider on the database file whose path is in
            ' AdresaDatabaze. The path is appended as it is, without quotes or escaping.
            Me.NastaveniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' This first Fill loads the table through the adapter's select command before its text
            ' is changed below.
            Me.NastaveniTableAdapter.Fill(Me.BrigadniZatezDataSet.Nastaveni)
            ' The query text is replaced only after the first Fill. The Fill on the next line
            ' loads the table again through this SELECT of all Nastaveni columns.
            Me.NastaveniTableAdapter.Adapter.SelectCommand.CommandText = "SELECT * FROM Nastaveni"
            ' The second load uses the replaced query; the same adapter later serves Update and
            ' the conflict reload in GetCurrentRowInDB.
            Me.NastaveniTableAdapter.Fill(Me.BrigadniZatezDataSet.Nastaveni)
        Catch ex As Exception
            ' Any failure while connecting or loading ends up here. The form stays open with
            ' whatever data was loaded before the failure, possibly none.
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbNewLine & ex.Message)
        End Try
    End Sub
    'Uloží hodnoty (pokud nejde, vyvolá výjimku)
    Private Sub NastaveniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastaveniBindingNavigatorSaveItem.Click
        ' UpdateDatabase catches its own exceptions and reports them by message box, so this
        ' handler always goes on to the next line.
        UpdateDatabase()
        ' VyhledaniParametru is cleared after every save attempt, whether or not the save
        ' succeeded.
        VyhledaniParametru = False
    End Sub

    '''Pohyb mezi textovými poli pomocí kláves

    Private Sub Zadne2014TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2014TextBox.KeyDown
        'Enter 
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Then
            ' Zadne2014 is the top-left cell. Enter or Right moves to Zadne2015 and Down moves to
            ' Invalida2014. Left and Up refocus this same box, so at the edge the key only
            ' reselects its text. After each move SelectAll selects the whole text, so the next
            ' typed digit replaces the old value.
            Me.Zadne2015TextBox.Focus() ' Nastaví kurzor v daném prvku
            Me.Zadne2015TextBox.SelectAll()   'Vybere vše v textu
        End If
        'Left
        If e.KeyCode = Keys.Left Then
            Me.Zadne2014TextBox.Focus()
            Me.Zadne2014TextBox.SelectAll()   'Vyber Vše
        End If
        'Up 
        If e.KeyCode = Keys.Up Then
            Me.Zadne2014TextBox.Focus() ' Nastaví kurzor v daném prvku
            Me.Zadne2014TextBox.SelectAll()   'Vybere vše v textu
        End If
        'Dolů 
        If e.KeyCode = Keys.Down Then
            Me.Invalida2014TextBox.Focus() 'Set the keyboard focus
            Me.Invalida2014TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Invalida2014 is in the first year column: Enter or Right goes to Invalida2015, Up to
    ''' Zadne2014 and Down to ZTP2014. Left has no column to its left, so it reselects this box.
    ''' </summary>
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
    ''' <summary>
    ''' ZTP2014: Enter or Right goes to ZTP2015, Up to Invalida2014 and Down to Duchodce2014. Left
    ''' stays in place because 2014 is the first column.
    ''' </summary>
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


    ''' <summary>
    ''' Keys.Enter and Keys.Return are the same key code, so this handler and those above react to
    ''' the same Enter key. Duchodce2014 moves Right to Duchodce2015, Up to ZTP2014 and Down to
    ''' Sponzor2014. Left stays.
    ''' </summary>
    Private Sub Duchodce2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2015TextBox.Focus()
            Duchodce2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2014TextBox.Focus()
            Duchodce2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2014TextBox.Focus()
            ZTP2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Sponzor2014: Enter or Right goes to Sponzor2015, Up to Duchodce2014 and Down to
    ''' Funkcionar2014. Left reselects this box.
    ''' </summary>
    Private Sub Sponzor2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2014TextBox.Focus()
            Duchodce2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Funkcionar2014: Enter or Right goes to Funkcionar2015, Up to Sponzor2014 and Down to
    ''' Dite2014. Left keeps focus here at the left edge.
    ''' </summary>
    Private Sub Funkcionar2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Dite2014: Enter or Right goes to Dite2015, Up to Funkcionar2014 and Down to Zena2014. Left
    ''' stays in the first column.
    ''' </summary>
    Private Sub Dite2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zena2014: Enter or Right goes to Zena2015, Up to Dite2014 and Down to Dorost2014, the last
    ''' row. Left stays in place.
    ''' </summary>
    Private Sub Zena2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zadne2015 is in the top row, so Up reselects this box. Enter or Right goes to Zadne2016,
    ''' Left back to Zadne2014 and Down to Invalida2015.
    ''' </summary>
    Private Sub Zadne2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2014TextBox.Focus()
            Zadne2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2015TextBox.Focus()
            Zadne2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2015TextBox.Focus()
            Invalida2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Invalida2015 is an inner cell with all four neighbours: Right or Enter to Invalida2016, Left
    ''' to Invalida2014, Up to Zadne2015 and Down to ZTP2015.
    ''' </summary>
    Private Sub Invalida2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2014TextBox.Focus()
            Invalida2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2015TextBox.Focus()
            Zadne2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2015TextBox.Focus()
            ZTP2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' ZTP2015: Right or Enter to ZTP2016, Left to ZTP2014, Up to Invalida2015 and Down to
    ''' Duchodce2015.
    ''' </summary>
    Private Sub ZTP2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2014TextBox.Focus()
            ZTP2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2015TextBox.Focus()
            Invalida2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2015TextBox.Focus()
            Duchodce2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Duchodce2015: Right or Enter to Duchodce2016, Left to Duchodce2014, Up to ZTP2015 and Down
    ''' to Sponzor2015.
    ''' </summary>
    Private Sub Duchodce2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2014TextBox.Focus()
            Duchodce2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2015TextBox.Focus()
            ZTP2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Sponzor2015: Right or Enter to Sponzor2016, Left to Sponzor2014, Up to Duchodce2015 and Down
    ''' to Funkcionar2015.
    ''' </summary>
    Private Sub Sponzor2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2015TextBox.Focus()
            Duchodce2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Funkcionar2015: Right or Enter to Funkcionar2016, Left to Funkcionar2014, Up to Sponzor2015
    ''' and Down to Dite2015.
    ''' </summary>
    Private Sub Funkcionar2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Dite2015: Right or Enter to Dite2016, Left to Dite2014, Up to Funkcionar2015 and Down to
    ''' Zena2015.
    ''' </summary>
    Private Sub Dite2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zena2015: Right or Enter to Zena2016, Left to Zena2014, Up to Dite2015 and Down to
    ''' Dorost2015.
    ''' </summary>
    Private Sub Zena2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zadne2016 in the top row: Right or Enter to Zadne2017, Left to Zadne2015 and Down to
    ''' Invalida2016. Up reselects this box.
    ''' </summary>
    Private Sub Zadne2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2015TextBox.Focus()
            Zadne2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zadne2017: Right or Enter to Zadne2018, Left to Zadne2016 and Down to Invalida2017. Up stays
    ''' because there is no row above.
    ''' </summary>
    Private Sub Zadne2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zadne2018: Right or Enter to Zadne2019, Left to Zadne2017 and Down to Invalida2018. Up keeps
    ''' focus here.
    ''' </summary>
    Private Sub Zadne2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zadne2019: Right or Enter to Zadne2020, Left to Zadne2018 and Down to Invalida2019. Up stays
    ''' in the top row.
    ''' </summary>
    Private Sub Zadne2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zadne2020 is the top-right corner, so both Enter or Right and Up refocus this box. Left goes
    ''' to Zadne2019 and Down to Invalida2020.
    ''' </summary>
    Private Sub Zadne2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Invalida2016: Right or Enter to Invalida2017, Left to Invalida2015, Up to Zadne2016 and Down
    ''' to ZTP2016.
    ''' </summary>
    Private Sub Invalida2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2015TextBox.Focus()
            Invalida2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Invalida2017: Right or Enter to Invalida2018, Left to Invalida2016, Up to Zadne2017 and Down
    ''' to ZTP2017.
    ''' </summary>
    Private Sub Invalida2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Invalida2018: Right or Enter to Invalida2019, Left to Invalida2017, Up to Zadne2018 and Down
    ''' to ZTP2018.
    ''' </summary>
    Private Sub Invalida2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Invalida2019: Right or Enter to Invalida2020, Left to Invalida2018, Up to Zadne2019 and Down
    ''' to ZTP2019.
    ''' </summary>
    Private Sub Invalida2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Invalida2020 is in the last year column, so Enter or Right reselects this box. Left goes to
    ''' Invalida2019, Up to Zadne2020 and Down to ZTP2020.
    ''' </summary>
    Private Sub Invalida2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' ZTP2016: Right or Enter to ZTP2017, Left to ZTP2015, Up to Invalida2016 and Down to
    ''' Duchodce2016.
    ''' </summary>
    Private Sub ZTP2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2015TextBox.Focus()
            ZTP2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' ZTP2017: Right or Enter to ZTP2018, Left to ZTP2016, Up to Invalida2017 and Down to
    ''' Duchodce2017.
    ''' </summary>
    Private Sub ZTP2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' ZTP2018: Right or Enter to ZTP2019, Left to ZTP2017, Up to Invalida2018 and Down to
    ''' Duchodce2018.
    ''' </summary>
    Private Sub ZTP2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' ZTP2019: Right or Enter to ZTP2020, Left to ZTP2018, Up to Invalida2019 and Down to
    ''' Duchodce2019.
    ''' </summary>
    Private Sub ZTP2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' ZTP2020 at the right edge: Enter or Right stays here, Left goes to ZTP2019, Up to
    ''' Invalida2020 and Down to Duchodce2020.
    ''' </summary>
    Private Sub ZTP2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Duchodce2016: Right or Enter to Duchodce2017, Left to Duchodce2015, Up to ZTP2016 and Down
    ''' to Sponzor2016.
    ''' </summary>
    Private Sub Duchodce2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2015TextBox.Focus()
            Duchodce2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Duchodce2017: Right or Enter to Duchodce2018, Left to Duchodce2016, Up to ZTP2017 and Down
    ''' to Sponzor2017.
    ''' </summary>
    Private Sub Duchodce2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Duchodce2018: Right or Enter to Duchodce2019, Left to Duchodce2017, Up to ZTP2018 and Down
    ''' to Sponzor2018.
    ''' </summary>
    Private Sub Duchodce2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Duchodce2019: Right or Enter to Duchodce2020, Left to Duchodce2018, Up to ZTP2019 and Down
    ''' to Sponzor2019.
    ''' </summary>
    Private Sub Duchodce2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Duchodce2020 at the right edge: Enter or Right reselects this box, Left goes to
    ''' Duchodce2019, Up to ZTP2020 and Down to Sponzor2020.
    ''' </summary>
    Private Sub Duchodce2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Sponzor2016: Right or Enter to Sponzor2017, Left to Sponzor2015, Up to Duchodce2016 and Down
    ''' to Funkcionar2016.
    ''' </summary>
    Private Sub Sponzor2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Sponzor2017: Right or Enter to Sponzor2018, Left to Sponzor2016, Up to Duchodce2017 and Down
    ''' to Funkcionar2017.
    ''' </summary>
    Private Sub Sponzor2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Sponzor2018: Right or Enter to Sponzor2019, Left to Sponzor2017, Up to Duchodce2018 and Down
    ''' to Funkcionar2018.
    ''' </summary>
    Private Sub Sponzor2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Sponzor2019: Right or Enter to Sponzor2020, Left to Sponzor2018, Up to Duchodce2019 and Down
    ''' to Funkcionar2019.
    ''' </summary>
    Private Sub Sponzor2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
    End Sub


    'sponzori
    Private Sub Sponzor2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2020TextBox.KeyDown
        ' Sponzor2020 at the right edge: Enter or Right stays, Left goes to Sponzor2019, Up to
        ' Duchodce2020 and Down to Funkcionar2020.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
    End Sub
    'Funkcionari
    Private Sub Funkcionar2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2016TextBox.KeyDown
        ' Funkcionar2016: Right or Enter to Funkcionar2017, Left to Funkcionar2015, Up to
        ' Sponzor2016 and Down to Dite2016.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Funkcionar2017: Right or Enter to Funkcionar2018, Left to Funkcionar2016, Up to Sponzor2017
    ''' and Down to Dite2017.
    ''' </summary>
    Private Sub Funkcionar2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Funkcionar2018: Right or Enter to Funkcionar2019, Left to Funkcionar2017, Up to Sponzor2018
    ''' and Down to Dite2018.
    ''' </summary>
    Private Sub Funkcionar2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Funkcionar2019: Right or Enter to Funkcionar2020, Left to Funkcionar2018, Up to Sponzor2019
    ''' and Down to Dite2019.
    ''' </summary>
    Private Sub Funkcionar2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Funkcionar2020 at the right edge: Enter or Right reselects this box, Left goes to
    ''' Funkcionar2019, Up to Sponzor2020 and Down to Dite2020.
    ''' </summary>
    Private Sub Funkcionar2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
    End Sub
    'dite
    Private Sub Dite2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2016TextBox.KeyDown
        ' Dite2016: Right or Enter to Dite2017, Left to Dite2015, Up to Funkcionar2016 and Down to
        ' Zena2016.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Dite2017: Right or Enter to Dite2018, Left to Dite2016, Up to Funkcionar2017 and Down to
    ''' Zena2017.
    ''' </summary>
    Private Sub Dite2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Dite2018: Right or Enter to Dite2019, Left to Dite2017, Up to Funkcionar2018 and Down to
    ''' Zena2018.
    ''' </summary>
    Private Sub Dite2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Dite2019: Right or Enter to Dite2020, Left to Dite2018, Up to Funkcionar2019 and Down to
    ''' Zena2019.
    ''' </summary>
    Private Sub Dite2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Dite2020 at the right edge: Enter or Right stays, Left goes to Dite2019, Up to
    ''' Funkcionar2020 and Down to Zena2020.
    ''' </summary>
    Private Sub Dite2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
    End Sub
    'Zena
    Private Sub Zena2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2016TextBox.KeyDown
        ' Zena2016: Right or Enter to Zena2017, Left to Zena2015, Up to Dite2016 and Down to
        ' Dorost2016 in the last row.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Zena2017: Right or Enter to Zena2018, Left to Zena2016, Up to Dite2017 and Down to
    ''' Dorost2017.
    ''' </summary>
    Private Sub Zena2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Zena2018: Right or Enter to Zena2019, Left to Zena2017, Up to Dite2018 and Down to
    ''' Dorost2018.
    ''' </summary>
    Private Sub Zena2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Zena2019: Right or Enter to Zena2020, Left to Zena2018, Up to Dite2019 and Down to
    ''' Dorost2019.
    ''' </summary>
    Private Sub Zena2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Zena2020 at the right edge: Enter or Right reselects this box, Left goes to Zena2019, Up to
    ''' Dite2020 and Down to Dorost2020.
    ''' </summary>
    Private Sub Zena2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If
    End Sub
    'dorost
    Private Sub Dorost2014TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2014TextBox.KeyDown

        ' Dorost2014 is the bottom-left corner, so both Left and Down refocus this box. Enter or
        ' Right goes to Dorost2015 and Up to Zena2014.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Dorost2015 in the bottom row: Right or Enter to Dorost2016, Left to Dorost2014 and Up to
    ''' Zena2015. Down reselects this box.
    ''' </summary>
    Private Sub Dorost2015TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2015TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Dorost2016: Right or Enter to Dorost2017, Left to Dorost2015 and Up to Zena2016. Down stays
    ''' because this is the last row.
    ''' </summary>
    Private Sub Dorost2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2016TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Dorost2017: Right or Enter to Dorost2018, Left to Dorost2016 and Up to Zena2017. Down keeps
    ''' focus here.
    ''' </summary>
    Private Sub Dorost2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2017TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Dorost2018: Right or Enter to Dorost2019, Left to Dorost2017 and Up to Zena2018. Down stays
    ''' in the bottom row.
    ''' </summary>
    Private Sub Dorost2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2018TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Dorost2019: Right or Enter to Dorost2020, Left to Dorost2018 and Up to Zena2019. Down
    ''' reselects this box.
    ''' </summary>
    Private Sub Dorost2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2019TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Dorost2020 is the bottom-right corner and the last cell of the grid: Enter or Right and Down
    ''' both refocus this box, Left goes to Dorost2019 and Up to Zena2020.
    ''' </summary>
    Private Sub Dorost2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2020TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If

    End Sub
End Class
