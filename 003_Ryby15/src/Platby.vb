''' <summary>
''' A Windows form for viewing and editing one year's payment records. Load reads Letopocet and sets
''' the binding source's DataMember to that year's table. It fills the table through a new OleDb
''' adapter running SQLPlatby, then loads that year's fee list into the description combo box.
''' Saving goes through UpdateDatabase, which writes back with the matching year's table adapter.
''' Closing runs ZavriTo, which can offer a save and cancels the close through UlozeniSelhalo while
''' unsaved changes remain. Only years 2014 to 2020 have a Case, so any other year loads and saves
''' no payment rows.
''' </summary>
Public Class Platby

    ''' <summary>
    ''' Fee list for the selected year, filled in Load and searched by Button3 for the chosen
    ''' description; it stays empty when its fill fails.
    ''' </summary>
    Dim DTCiselnikPlatby As DataTable 'Datová tabulka

    ''' <summary>
    ''' Set by ZavriTo when the save offered at closing left unsaved changes.
    ''' </summary>
    Dim UlozeniSelhalo As Boolean

    ''' <summary>
    ''' Commits pending edits and writes the selected year's table back through its own table
    ''' adapter, which sends the inserted, changed and deleted rows to the database. A year outside
    ''' 2014 to 2020 matches no Case, and the success message is still shown.
    ''' </summary>
    Private Sub UpdateDatabase()
        'Sub spustí aktualizaci vazby mezi datasetem a adaptérem datové tabulky

        Try
            Me.Validate()
            ZapisVazeb(Me)
            ' EndEdit must come before Update; without it the row being edited still holds a
            ' pending edit that Update does not send.
            Platby2014BindingSource.EndEdit()
            Select Case Letopocet
                Case 2014
                    Platby2014TableAdapter.Update(Me.PlatbyDataSet.Platby2014)
                Case 2015
                    Platby2015TableAdapter.Update(Me.PlatbyDataSet.Platby2015)
                Case 2016
                    Platby2016TableAdapter.Update(Me.PlatbyDataSet.Platby2016)
                Case 2017
                    Platby2017TableAdapter.Update(Me.PlatbyDataSet.Platby2017)
                Case 2018
                    Platby2018TableAdapter.Update(Me.PlatbyDataSet.Platby2018)
                Case 2019
                    Platby2019TableAdapter.Update(Me.PlatbyDataSet.Platby2019)
                Case 2020
                    Platby2020TableAdapter.Update(Me.PlatbyDataSet.Platby2020)
            End Select
            MsgBox("Data uložena...")

        Catch DBConcex As System.Data.DBConcurrencyException
            MsgBox("S daty pracuje jiný uživatel, proto je nelze uložit!")
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Called from Platby_FormClosing and reports back only through UlozeniSelhalo. The flag is
    ''' True when EditaceUkoncena returns False, or when the user asked to save and the data set
    ''' still has changes afterwards. Answering No leaves the flag False, so the form closes.
    ''' </summary>
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        If Not EditaceUkoncena(Platby2014BindingSource) Then
            UlozeniSelhalo = True
            Exit Sub
        End If

        If Me.PlatbyDataSet.HasChanges Then
            Dim Rozhodnuti As MsgBoxResult
            ' HasChanges also counts rows deleted with RemoveCurrent. Answering No discards the
            ' changes; a failed save cancels closing.
            Rozhodnuti = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)
            If Rozhodnuti = MsgBoxResult.Yes Then
                UpdateDatabase()
                ' A successful Update accepts the written rows and HasChanges turns False; an
                ' error caught inside UpdateDatabase leaves changes behind, so the flag becomes
                ' True and the form stays open.
                UlozeniSelhalo = Me.PlatbyDataSet.HasChanges
            End If
        End If

    End Sub

    ''' <summary>
    ''' The year table is cleared before each fill so rows from an earlier load are not kept beside
    ''' the new ones. A failure here is only reported by a message; the fee list is still loaded
    ''' afterwards.
    ''' </summary>
    Private Sub Platby_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        'naplnění datové tabulky podle zvoleného letopočtu

        Dim Connection As New OleDb.OleDbConnection
        ' This connection serves only the fee-list adapter below; each year's adapter uses its
        ' table adapter's own connection, which gets the same Jet provider and AdresaDatabaze.
        Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze

        Me.Text = "Platby za rok " & Letopocet
        Try
            Select Case Letopocet
                Case 2014
                    PlatbyDataSet.Platby2014.Clear()
                    Platby2014BindingSource.DataMember = "Platby2014"
                    Platby2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Reading goes through a separate adapter built on SQLPlatby rather than the
                    ' table adapter's own query, while writing still goes through the table
                    ' adapter in UpdateDatabase; both share the same connection object.
                    Dim DA1 As New OleDb.OleDbDataAdapter(SQLPlatby, Platby2014TableAdapter.Connection)
                    DA1.Fill(PlatbyDataSet.Platby2014)
                Case 2015
                    PlatbyDataSet.Platby2015.Clear()
                    Platby2014BindingSource.DataMember = "Platby2015"
                    Platby2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DA1 As New OleDb.OleDbDataAdapter(SQLPlatby, Platby2015TableAdapter.Connection)
                    DA1.Fill(PlatbyDataSet.Platby2015)
                Case 2016
                    PlatbyDataSet.Platby2016.Clear()
                    Platby2014BindingSource.DataMember = "Platby2016"
                    Platby2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DA1 As New OleDb.OleDbDataAdapter(SQLPlatby, Platby2016TableAdapter.Connection)
                    DA1.Fill(PlatbyDataSet.Platby2016)
                Case 2017
                    PlatbyDataSet.Platby2017.Clear()
                    Platby2014BindingSource.DataMember = "Platby2017"
                    Platby2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DA1 As New OleDb.OleDbDataAdapter(SQLPlatby, Platby2017TableAdapter.Connection)
                    DA1.Fill(PlatbyDataSet.Platby2017)
                Case 2018
                    PlatbyDataSet.Platby2018.Clear()
                    Platby2014BindingSource.DataMember = "Platby2018"
                    Platby2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DA1 As New OleDb.OleDbDataAdapter(SQLPlatby, Platby2018TableAdapter.Connection)
                    DA1.Fill(PlatbyDataSet.Platby2018)
                Case 2019
                    PlatbyDataSet.Platby2019.Clear()
                    Platby2014BindingSource.DataMember = "Platby2019"
                    Platby2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DA1 As New OleDb.OleDbDataAdapter(SQLPlatby, Platby2019TableAdapter.Connection)
                    DA1.Fill(PlatbyDataSet.Platby2019)
                Case 2020
                    PlatbyDataSet.Platby2020.Clear()
                    Platby2014BindingSource.DataMember = "Platby2020"
                    Platby2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DA1 As New OleDb.OleDbDataAdapter(SQLPlatby, Platby2020TableAdapter.Connection)
                    DA1.Fill(PlatbyDataSet.Platby2020)
            End Select
        Catch ex As Exception
            MsgBox("Nepodařilo se otevřít záznamy plateb!" & Chr(13) & ex.ToString)
        End Try

        'Načtení datové tabulky s číselníkem plateb
        Dim DACiselnikPlatby As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPlatby WHERE PlatnostRok = " & Letopocet & " ORDER BY TextPopis", Connection)
        DTCiselnikPlatby = New DataTable
        ' Only fee rows valid for the selected year are loaded, sorted by description. This fill
        ' has its own Try, so a failure leaves the list empty.
        Try
            DACiselnikPlatby.Fill(DTCiselnikPlatby)
        Catch ex As Exception
            MsgBox("Nepodařilo se otevřít číselník plateb!" & Chr(13) & ex.ToString)
        End Try

        ' Items are appended as raw TextPopis values in the query's order, so the list is sorted
        ' by description; existing items are not cleared first.
        For i = 0 To DTCiselnikPlatby.Rows.Count - 1
            TextPopisComboBox.Items.Add(DTCiselnikPlatby.Rows(i)("TextPopis"))    'Naplnění spuštovací tabulky
        Next

    End Sub

    Private Sub Platby2014BindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Platby2014BindingNavigatorSaveItem.Click
        'kliknutím na příslušnou volbu se uloží záznam na disk

        UpdateDatabase()
    End Sub

    ''' <summary>
    ''' Marking the key press handled swallows every typed character for whatever control this is
    ''' attached to.
    ''' </summary>
    Private Sub TextComboBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        'kliknutím na příslušnou volbu se před založením nového záznamu vyprázdní pole IDClena
        IDClenaLabel1.Text = ""
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        'Volba HOST při vkládání záznamu
        IDClenaLabel1.Text = "0"
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        'Otevře se nové okno k psaní jména člena
        NajdiIDClena.Show()
    End Sub

    ''' <summary>
    ''' The flag is reset on every close attempt because ZavriTo sets it only on some paths, and a
    ''' value left from an earlier cancelled close would block this one.
    ''' </summary>
    Private Sub Platby_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'před zavřením formuláře se uloží záznam na disk
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Two confirmations with opposite answers: the first needs Yes to continue and the second
    ''' needs No. RemoveCurrent only marks the row deleted in the data set; it reaches the database
    ''' at the next save, or at the save offered on closing.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MsgBox("Chystáte se odstranit záznam platby! Opravdu odstranit?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        If MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & Chr(13) & "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Exit Sub
        If Platby2014BindingSource.Current IsNot Nothing Then Platby2014BindingSource.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' Fills the amount fields from the fee list. The '---' entry zeroes both amounts and unticks
    ''' cash. Every fee row whose TextPopis equals the combo text asks for confirmation, and
    ''' answering No stops the loop. A text with no matching row leaves the fields unchanged.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        'Button automaticky načte částku z číselníku plateb.
        If TextPopisComboBox.Text = "---" Then
            CastkaVydejTextBox.Text = "0"
            CastkaPrijemTextBox.Text = "0"
            HotovostCheckBox.Checked = False
            Exit Sub
        End If

        For i As Long = 0 To DTCiselnikPlatby.Rows.Count - 1
            If TextPopisComboBox.Text = DTCiselnikPlatby.Rows(i)("TextPopis") Then
                Dim Volba As MsgBoxResult
                Volba = MsgBox("Mám vložit částky z číselníku plateb?", MsgBoxStyle.YesNo)
                If Volba = MsgBoxResult.No Then Exit Sub
                ' Pohyb 'Příjem' puts Castka into the income box and zeroes expense; any other
                ' value does the reverse. Example: Castka 150 with 'Příjem' gives income 150.00,
                ' with the decimal separator of the current culture, and expense 0.
                If DTCiselnikPlatby.Rows(i)("Pohyb") = "Příjem" Then
                    CastkaVydejTextBox.Text = "0"
                    CastkaPrijemTextBox.Text = Format(DTCiselnikPlatby.Rows(i)("Castka"), "0.00")
                Else
                    CastkaVydejTextBox.Text = Format(DTCiselnikPlatby.Rows(i)("Castka"), "0.00")
                    CastkaPrijemTextBox.Text = "0"
                End If
            End If
        Next
    End Sub

    Private Sub TextPopisComboBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextPopisComboBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CastkaPrijemTextBox.Focus()
            CastkaPrijemTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DokladTextBox.Focus()
            DokladTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The KeyDown handlers form one chain: Enter and Right move forward through Datum, Doklad,
    ''' TextPopis, CastkaPrijem, CastkaVydej and PlatilPrevzal, and Left moves one step back. At
    ''' either end the field refocuses itself. SelectAll lets a new value overwrite the old one.
    ''' </summary>
    Private Sub DatumTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DatumTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            DokladTextBox.Focus()
            DokladTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub DokladTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DokladTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextPopisComboBox.Focus()
            TextPopisComboBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub CastkaPrijemTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CastkaPrijemTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CastkaVydejTextBox.Focus()
            CastkaVydejTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextPopisComboBox.Focus()
            TextPopisComboBox.SelectAll()
        End If
    End Sub

    Private Sub CastkaVydejTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CastkaVydejTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PlatilPrevzalTextBox.Focus()
            PlatilPrevzalTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CastkaPrijemTextBox.Focus()
            CastkaPrijemTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Every key press is swallowed, so a description can only be picked from the list and not
    ''' typed. Arrow and Enter navigation still works because it is handled in KeyDown, which fires
    ''' before KeyPress.
    ''' </summary>
    Private Sub TextPopisComboBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextPopisComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub PlatilPrevzalTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PlatilPrevzalTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PlatilPrevzalTextBox.Focus()
            PlatilPrevzalTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CastkaVydejTextBox.Focus()
            CastkaVydejTextBox.SelectAll()
        End If
    End Sub

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'Volba HOST při vkládání záznamu
        IDClenaLabel1.Text = "0"
    End Sub

    ''' <summary>
    ''' AkceIdentifikace is set before Show so the value is already in place when IdentifikaceClena
    ''' opens. Show is modeless, so this form stays usable meanwhile.
    ''' </summary>
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'kliknutím se otevře vyhledávací kartotéka
        AkceIdentifikace = "M"c
        IdentifikaceClena.Show()
    End Sub

    ''' <summary>
    ''' HledanaPlatba is taken from the field before the prompt, so the question shows the number
    ''' even when it is blank. The empty-number check runs only after the user confirms. ShowDialog
    ''' blocks until the report window closes, and TiskoveSestavy reads CisloSestavy and
    ''' HledanaPlatba as they were set here.
    ''' </summary>
    Private Sub TiskDokladuToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TiskDokladuToolStripMenuItem.Click
        HledanaPlatba = DokladTextBox.Text
        If MsgBox("Vytisknout platební doklad č. " & HledanaPlatba & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If Trim(DokladTextBox.Text) = "" Then
                MsgBox("Lze vytisknout pouze v případě, kdy je zadáno číslo dokladu!")
                Exit Sub
            End If
            CisloSestavy = 603 'Tisk platebního dokladu
            TiskoveSestavy.ShowDialog()
        End If
    End Sub

End Class
