''' <summary>
''' Edits one member's payments for a single year, chosen by the shared Letopocet value, in a form
''' bound to KartyClenuDataSet. On load it sets column defaults for new rows, points the one binding
''' source at that year's table, and fills that table with only this member's rows, sorted by date.
''' Edits stay in the dataset until the navigator save button or closing the form sends them back
''' through the matching year's table adapter. The UlozeniSelhalo field carries the result of the
''' save made while closing from ZavriTo back to FormClosing. Key handlers move focus along the
''' date, income, expense and document fields.
''' </summary>
Public Class PlatbyDetail
    ''' <summary>
    ''' ZavriTo sets this to whether the dataset still has changes after a save attempt. FormClosing
    ''' resets it to False on every close, so an earlier result cannot block a later close.
    ''' </summary>
    Private UlozeniSelhalo As Boolean
#Disable Warning BC42105 ' Function does not return a value on all code paths
    ''' <summary>
    ''' Commits pending edits and writes the current year's table to the database. Errors are shown
    ''' in a message and not rethrown. A caller can only learn that a save failed by checking
    ''' HasChanges afterwards, as ZavriTo does.
    ''' </summary>
    Private Sub UpdateDatabase()
        ' Validate comes before EndEdit so that a value still in the focused control reaches the
        ' bound row before the row is committed and written.
        Me.Validate()
        ' Receives the form after validation and before EndEdit; ZavriTo repeats the same
        ' three-step sequence.
        ZapisVazeb(Me)
        ' This binding source is used for every year, not only 2014, because the load handler
        ' points it at the chosen year's table through DataMember.
        Platby2014BindingSource.EndEdit()
        Try
            ' Only years 2014 through 2020 have a branch; any other Letopocet value reaches the
            ' lines below without an Update call.
            Select Case Letopocet
                Case 2014
                    ' Update sends the table's inserted, modified and deleted rows to the database
                    ' and accepts the changes on success, which clears HasChanges for them.
                    Me.Platby2014TableAdapter.Update(Me.KartyClenuDataSet.Platby2014)
                Case 2015
                    Me.Platby2015TableAdapter.Update(Me.KartyClenuDataSet.Platby2015)
                Case 2016
                    Me.Platby2016TableAdapter.Update(Me.KartyClenuDataSet.Platby2016)
                Case 2017
                    Me.Platby2017TableAdapter.Update(Me.KartyClenuDataSet.Platby2017)
                Case 2018
                    Me.Platby2018TableAdapter.Update(Me.KartyClenuDataSet.Platby2018)
                Case 2019
                    Me.Platby2019TableAdapter.Update(Me.KartyClenuDataSet.Platby2019)
                Case 2020
                    Me.Platby2020TableAdapter.Update(Me.KartyClenuDataSet.Platby2020)
            End Select
            ' Reached only if the Update call did not throw, so this call and the confirmation
            ' message follow a completed write.
            KartyClenu.AktualizujData(False)
            MsgBox("Data uložena...")
        Catch ex As System.Data.DBConcurrencyException
            ' DBConcurrencyException is raised when an update or delete affects no rows, for
            ' example when the row changed in the database after it was read. It is caught before
            ' the general handler, so it gets its own message.
            MsgBox("S daty pracuje jiný uživatel, proto je nelze uložit!")
        Catch ex As Exception
            ' Any other failure shows the full exception text after a carriage return, Chr(13).
            MsgBox("Chyba při pokusu o uložení dat..." + Chr(13) + ex.ToString)
        End Try
    End Sub
#Enable Warning BC42105 ' Function does not return a value on all code paths
#Disable Warning BC42105 ' Function does not return a value on all code paths
    ''' <summary>
    ''' Runs when the form closes and offers to save pending changes. Answering No closes without
    ''' them; a failed save keeps the form open.
    ''' </summary>
    Private Sub ZavriTo()
        ' Same commit sequence as UpdateDatabase, so an unfinished edit in the focused field is
        ' counted when HasChanges is checked.
        Me.Validate()
        ZapisVazeb(Me)
        Platby2014BindingSource.EndEdit()
        ' HasChanges covers every table in the dataset, not only the current year's.
        If Me.KartyClenuDataSet.HasChanges() = True Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
                ' UpdateDatabase hides its errors, and Update accepts changes only on success.
                ' Changes that remain therefore mean the save failed, and FormClosing cancels the
                ' close. If the user answers No, the flag stays False and the form closes without
                ' saving.
                UlozeniSelhalo = Me.KartyClenuDataSet.HasChanges()
            End If
        End If
    End Sub
#Enable Warning BC42105 ' Function does not return a value on all code paths
    ''' <summary>
    ''' Uses the same save path as closing, but without asking first.
    ''' </summary>
    Private Sub Platby2014BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Platby2014BindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    ''' <summary>
    ''' PrazdnaPole and NovyRadekAktualni receive the form before any column defaults are set or
    ''' data is loaded.
    ''' </summary>
    Private Sub PlatbyDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        Dim ConPlatby As OleDb.OleDbConnection
        Dim DataAdapterPlatby As OleDb.OleDbDataAdapter

        ' Builds the title from the year and PrenosClena. For Letopocet 2016 the title begins
        ' "Platby 2016 člena " and ends with the PrenosClena text.
        GroupBox1.Text = "Platby " + CStr(Letopocet) + " člena " + PrenosClena

        ' DataColumn.DefaultValue pre-fills each new row added through the navigator. The row gets
        ' the member's ID, PrenosClena as payer, Hotovost True, and zero income and expense. A new
        ' payment is therefore tied to the shown member even if those fields are left untouched.
        Select Case Letopocet
            Case 2014
                kartyclenudataset.Platby2014.Columns("IDClena").DefaultValue = HledanyClenID
                kartyclenudataset.Platby2014.Columns("PlatilPrevzal").DefaultValue = PrenosClena
                kartyclenudataset.Platby2014.Columns("Hotovost").DefaultValue = True
                kartyclenudataset.Platby2014.Columns("CastkaPrijem").DefaultValue = 0
                kartyclenudataset.Platby2014.Columns("CastkaVydej").DefaultValue = 0
            Case 2015
                kartyclenudataset.Platby2015.Columns("IDClena").DefaultValue = HledanyClenID
                kartyclenudataset.Platby2015.Columns("PlatilPrevzal").DefaultValue = PrenosClena
                kartyclenudataset.Platby2015.Columns("Hotovost").DefaultValue = True
                kartyclenudataset.Platby2015.Columns("CastkaPrijem").DefaultValue = 0
                kartyclenudataset.Platby2015.Columns("CastkaVydej").DefaultValue = 0
            Case 2016
                kartyclenudataset.Platby2016.Columns("IDClena").DefaultValue = HledanyClenID
                kartyclenudataset.Platby2016.Columns("PlatilPrevzal").DefaultValue = PrenosClena
                kartyclenudataset.Platby2016.Columns("Hotovost").DefaultValue = True
                kartyclenudataset.Platby2016.Columns("CastkaPrijem").DefaultValue = 0
                kartyclenudataset.Platby2016.Columns("CastkaVydej").DefaultValue = 0
            Case 2017
                kartyclenudataset.Platby2017.Columns("IDClena").DefaultValue = HledanyClenID
                kartyclenudataset.Platby2017.Columns("PlatilPrevzal").DefaultValue = PrenosClena
                kartyclenudataset.Platby2017.Columns("Hotovost").DefaultValue = True
                kartyclenudataset.Platby2017.Columns("CastkaPrijem").DefaultValue = 0
                kartyclenudataset.Platby2017.Columns("CastkaVydej").DefaultValue = 0
            Case 2018
                kartyclenudataset.Platby2018.Columns("IDClena").DefaultValue = HledanyClenID
                kartyclenudataset.Platby2018.Columns("PlatilPrevzal").DefaultValue = PrenosClena
                kartyclenudataset.Platby2018.Columns("Hotovost").DefaultValue = True
                kartyclenudataset.Platby2018.Columns("CastkaPrijem").DefaultValue = 0
                kartyclenudataset.Platby2018.Columns("CastkaVydej").DefaultValue = 0
            Case 2019
                kartyclenudataset.Platby2019.Columns("IDClena").DefaultValue = HledanyClenID
                kartyclenudataset.Platby2019.Columns("PlatilPrevzal").DefaultValue = PrenosClena
                kartyclenudataset.Platby2019.Columns("Hotovost").DefaultValue = True
                kartyclenudataset.Platby2019.Columns("CastkaPrijem").DefaultValue = 0
                kartyclenudataset.Platby2019.Columns("CastkaVydej").DefaultValue = 0
            Case 2020
                kartyclenudataset.Platby2020.Columns("IDClena").DefaultValue = HledanyClenID
                kartyclenudataset.Platby2020.Columns("PlatilPrevzal").DefaultValue = PrenosClena
                kartyclenudataset.Platby2020.Columns("Hotovost").DefaultValue = True
                kartyclenudataset.Platby2020.Columns("CastkaPrijem").DefaultValue = 0
                kartyclenudataset.Platby2020.Columns("CastkaVydej").DefaultValue = 0
        End Select

        ConPlatby = New OleDb.OleDbConnection
        ConPlatby.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze

        Try
            Select Case Letopocet
                Case 2014
                    ' Clear removes rows left from an earlier load, so Fill does not add to them
                    ' and the table holds only this member's payments.
                    Call kartyclenudataset.Platby2014.Clear()
                    ' DataMember chooses which dataset table the shared binding source exposes, so
                    ' all controls bound to it show the selected year.
                    Me.Platby2014BindingSource.DataMember = "Platby2014"
                    ' Builds the Jet 4.0 connection string from AdresaDatabaze at run time. It is
                    ' set on the table adapter's own connection, so the select below and the later
                    ' Update in UpdateDatabase reach the same database file.
                    Platby2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; " &
                                                                         "Data Source = " & AdresaDatabaze
                    ' OleDb uses positional ? placeholders, so only the order of parameters
                    ' matters, not the name given to AddWithValue. ORDER BY Datum sorts the
                    ' records by date for the navigator.
                    DataAdapterPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2014 WHERE IDClena = ? ORDER BY Datum",
                                                                   Platby2014TableAdapter.Connection)
                    DataAdapterPlatby.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
                    ' Fill opens and closes the connection itself when it is closed. It loads rows
                    ' as Unchanged, so HasChanges stays False until the user edits something.
                    Call DataAdapterPlatby.Fill(KartyClenuDataSet.Platby2014)
                Case 2015
                    Call kartyclenudataset.Platby2015.Clear()
                    ' Same steps as the 2014 case, applied to the 2015 table; the binding source
                    ' keeps its 2014 name but now exposes Platby2015.
                    Me.Platby2014BindingSource.DataMember = "Platby2015"
                    Platby2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; " &
                                                                         "Data Source = " & AdresaDatabaze
                    DataAdapterPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2015 WHERE IDClena = ? ORDER BY Datum",
                                                                   Platby2015TableAdapter.Connection)
                    DataAdapterPlatby.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
                    Call DataAdapterPlatby.Fill(KartyClenuDataSet.Platby2015)
                Case 2016
                    Call kartyclenudataset.Platby2016.Clear()
                    Me.Platby2014BindingSource.DataMember = "Platby2016"
                    Platby2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; " &
                                                                         "Data Source = " & AdresaDatabaze
                    DataAdapterPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2016 WHERE IDClena = ? ORDER BY Datum",
                                                                   Platby2016TableAdapter.Connection)
                    DataAdapterPlatby.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
                    Call DataAdapterPlatby.Fill(KartyClenuDataSet.Platby2016)
                Case 2017
                    Call kartyclenudataset.Platby2017.Clear()
                    Me.Platby2014BindingSource.DataMember = "Platby2017"
                    Platby2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; " &
                                                                         "Data Source = " & AdresaDatabaze
                    DataAdapterPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2017 WHERE IDClena = ? ORDER BY Datum",
                                                                   Platby2017TableAdapter.Connection)
                    DataAdapterPlatby.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
                    Call DataAdapterPlatby.Fill(KartyClenuDataSet.Platby2017)
                Case 2018
                    Call kartyclenudataset.Platby2018.Clear()
                    Me.Platby2014BindingSource.DataMember = "Platby2018"
                    Platby2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; " &
                                                                         "Data Source = " & AdresaDatabaze
                    DataAdapterPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2018 WHERE IDClena = ? ORDER BY Datum",
                                                                   Platby2018TableAdapter.Connection)
                    DataAdapterPlatby.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
                    Call DataAdapterPlatby.Fill(KartyClenuDataSet.Platby2018)
                Case 2019
                    Call kartyclenudataset.Platby2019.Clear()
                    Me.Platby2014BindingSource.DataMember = "Platby2019"
                    Platby2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; " &
                                                                         "Data Source = " & AdresaDatabaze
                    DataAdapterPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2019 WHERE IDClena = ? ORDER BY Datum",
                                                                   Platby2019TableAdapter.Connection)
                    DataAdapterPlatby.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
                    Call DataAdapterPlatby.Fill(KartyClenuDataSet.Platby2019)
                Case 2020
                    Call kartyclenudataset.Platby2020.Clear()
                    Me.Platby2014BindingSource.DataMember = "Platby2020"
                    Platby2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; " &
                                                                         "Data Source = " & AdresaDatabaze
                    DataAdapterPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2020 WHERE IDClena = ? ORDER BY Datum",
                                                                   Platby2020TableAdapter.Connection)
                    DataAdapterPlatby.SelectCommand.Parameters.AddWithValue("IDClena", HledanyClenID)
                    Call DataAdapterPlatby.Fill(KartyClenuDataSet.Platby2020)
            End Select
        Catch ex As System.Exception
            ' A load failure only shows a message. The form stays open, and its table is left
            ' empty or partly filled.
            MsgBox("Nepodařilo se otevřít záznamy plateb!")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Assigning the Date to Text converts it to a string in the current culture's date format.
        DatumTextBox.Text = Today.Date
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' DateAdd with interval "d" and -1 gives yesterday and crosses month and year boundaries.
        ' On the first of a month, for example, it gives the last day of the previous month.
        DatumTextBox.Text = DateAdd("d", -1, Today.Date)
    End Sub

    Private Sub PlatbyDetail_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Reset before each close so that only this close attempt's save result decides whether to
        ' cancel.
        UlozeniSelhalo = False
        ZavriTo()
        ' Cancelling keeps the form open with the unsaved changes still in the dataset, so the
        ' user can retry.
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' ShowDialog is modal, so this handler resumes only after that form closes.
        PlatbaNacteniCiselnik.ShowDialog()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The YesNo box offers only the two answers; No leaves the record in place.
        If MsgBox("Chystáte se odstranit záznam platby! Opravdu nenávratně odstranit?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The Current check avoids RemoveCurrent on an empty list. The row is only marked deleted
        ' in the dataset and leaves the database on the next save.
        If Me.Platby2014BindingSource.Current IsNot Nothing Then Me.Platby2014BindingSource.RemoveCurrent()
    End Sub

    Private Sub DatumTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DatumTextBox.KeyDown
        ' Enter or Right moves forward along the chain date, income, expense, document; Left moves
        ' one field back. Each move selects the target's text so typing replaces it.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CastkaPrijemTextBox.Focus()
            CastkaPrijemTextBox.SelectAll()
        End If
        ' The date field is first in the chain, so Left keeps focus there and selects its text
        ' again.
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub CastkaPrijemTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CastkaPrijemTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CastkaVydejTextBox.Focus()
            CastkaVydejTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub CastkaVydejTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CastkaVydejTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            DokladTextBox.Focus()
            DokladTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CastkaPrijemTextBox.Focus()
            CastkaPrijemTextBox.SelectAll()
        End If
    End Sub

    Private Sub DokladTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DokladTextBox.KeyDown
        ' The document field is last in the chain, so Enter or Right keeps focus there and selects
        ' its text again.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            DokladTextBox.Focus()
            DokladTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CastkaVydejTextBox.Focus()
            CastkaVydejTextBox.SelectAll()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' HledanaPlatba is set before the question, so it holds the field's text even if the user
        ' answers No.
        HledanaPlatba = DokladTextBox.Text
        If MsgBox("Vytisknout platební doklad č. " + HledanaPlatba + "?", vbYesNo) = MsgBoxResult.Yes Then
            ' The blank check comes after the confirmation; a number made only of spaces counts as
            ' blank because of Trim.
            If Trim(DokladTextBox.Text) = "" Then
                MsgBox("Lze vytisknout pouze v případě, kdy je zadáno číslo dokladu!")
                Exit Sub
            End If
            ' CisloSestavy is set before TiskoveSestavy opens modally, which ends this handler's
            ' work.
            CisloSestavy = 603
            TiskoveSestavy.ShowDialog()
        End If
    End Sub
End Class
