' Edits one year's catch records held in a database through a form. On load, the year in Letopocet
' picks which Ulovky table of UlovkyDataSet is cleared, refilled by an OleDbDataAdapter running
' SQLUlovky, and shown through the single binding source Ulovky2014BindingSource. Saving, from
' either the navigator's save button or the prompt on closing, pushes pending edits into that
' table and writes them back through the same year's table adapter. The UlozeniSelhalo field
' carries a failed save from UpdateDatabase back to the FormClosing handler, which then keeps the
' form open. A separate routine totals the piece and weight boxes of all species into two labels,
' and KeyDown handlers move the cursor between the first input boxes.
Imports System.Data.OleDb
Partial Public Class ZaznamyUlovku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True by either Catch in UpdateDatabase and never reset there, so FormClosing clears
    ''' it before calling ZavriTo and reads it afterwards.
    ''' </summary>
    Private UlozeniSelhalo As Boolean

    'Uložení dat kliknutím na tlačítko pro uložení.
    Private Sub Ulovky2014BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ulovky2014BindingNavigatorSaveItem.Click
        ' The save button and the closing prompt share UpdateDatabase, so both report success or
        ' failure the same way.
        UpdateDatabase()
    End Sub

    'Update tabulky.
    Private Sub UpdateDatabase()
        ' Validate commits the focused control's text to its binding, and EndEdit then moves the
        ' current row's pending edit into the DataTable; without these the last typed value would
        ' not be in the table and Update would not write it.
        Me.Validate()
        ZapisVazeb(Me)
        ' Load only switches this binding source's DataMember, so the one source serves every year
        ' and ending its edit covers whichever year table is shown.
        Me.Ulovky2014BindingSource.EndEdit()
        Try
            ' Update sends the table's inserted, changed and deleted rows through the adapter's
            ' commands and accepts them, so a row written here no longer counts as changed.
            Me.Ulovky2014TableAdapter.Update(Me.UlovkyDataSet.Ulovky2014)

            ' Only the years 2014 to 2020 have a Case, so for any other Letopocet only Ulovky2014 is
            ' written inside this Try block, though the message below still shows.
            Select Case Letopocet
                ' Each year uses its own table adapter, matching the table Load filled for that
                ' year, so rows go back to the database table they came from.
                Case 2014
                    Me.Ulovky2014TableAdapter.Update(Me.UlovkyDataSet.Ulovky2014)
                Case 2015
                    Me.Ulovky2015TableAdapter.Update(Me.UlovkyDataSet.Ulovky2015)
                Case 2016
                    Me.Ulovky2016TableAdapter.Update(Me.UlovkyDataSet.Ulovky2016)
                Case 2017
                    Me.Ulovky2017TableAdapter.Update(Me.UlovkyDataSet.Ulovky2017)
                Case 2018
                    Me.Ulovky2018TableAdapter.Update(Me.UlovkyDataSet.Ulovky2018)
                Case 2019
                    Me.Ulovky2019TableAdapter.Update(Me.UlovkyDataSet.Ulovky2019)
                Case 2020
                    Me.Ulovky2020TableAdapter.Update(Me.UlovkyDataSet.Ulovky2020)
            End Select
            ' Reached only when every Update in the Try returned without an exception, and
            ' UlozeniSelhalo keeps its value, which is False when called from FormClosing.
            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException
            ' An adapter raises DBConcurrencyException when an update or delete command affects no
            ' row, for example when the row was changed or removed in the database after it was
            ' read; the edits stay in the DataSet.
            MsgBox("S daty pracuje jiný uživatel, proto je nelze uložit!")
            ' Marking the failure makes FormClosing cancel the close, so the unsaved edits are not
            ' lost.
            UlozeniSelhalo = True
        Catch SomError As Exception
            ' Chr(13) starts the exception text on a new line of the message box; any other error,
            ' such as a failed connection or a violated constraint, ends here.
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & SomError.ToString)
            UlozeniSelhalo = True
        End Try
    End Sub

    'Zjištění změn v databázi a následná případná dotaz na uložení změn.
    Private Sub ZavriTo()
        ' Repeats the commit steps of UpdateDatabase so that HasChanges below also sees an edit
        ' still open in the focused control or the current row.
        Me.Validate()
        ZapisVazeb(Me)
        Me.Ulovky2014BindingSource.EndEdit()
        ' HasChanges covers every table of UlovkyDataSet, not only the shown year; with no changes
        ' the form closes with no prompt at all.
        If Me.UlovkyDataSet.HasChanges = True Then
            ' Answering No drops the edits, because UlozeniSelhalo stays False and the close goes
            ' ahead.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub

    Private Sub ZaznamyUlovku_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' e.Cancel is set only when the save chosen in ZavriTo failed, so the edits stay in the
        ' open form.
        UlozeniSelhalo = False
        ' ZavriTo may show two message boxes in turn: the Yes/No prompt and then the result of the
        ' save.
        ZavriTo()
        If UlozeniSelhalo Then
            e.Cancel = True
        End If
    End Sub

    Private Sub ZaznamyUlovku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PrazdnaPole and NovyRadekAktualni receive the form itself and run before the year table
        ' is cleared and filled.
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)

        ' Letopocet decides the title, the table loaded below and the adapter used on save; for
        ' 2016 the title ends in 2016 and Ulovky2016 is loaded and saved.
        Me.Text = "Záznamy úlovků za rok " & Letopocet

        Dim conn As New OleDbConnection                                                                         'Nastavení nového připojení
        Dim DA As OleDbDataAdapter                                                                              ' Nastavení adaptéru
        Dim CString1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"                                            'První část spojovacího řetězce
        Dim CString2 As String = "Data Source = " & AdresaDatabaze                                              'Druhá část spojovacího řetězce
        conn.ConnectionString = CString1 & CString2                                                             'Spojení řetězce

        Try 'Zkouší se načíst data z databáze

            ' Only 2014 to 2020 have a branch; for any other year nothing is cleared or filled, no
            ' error is raised, and the form opens with whatever the binding source already holds.
            Select Case letopocet
                Case 2014
                    'Vymazaní se zdrojové tabulky UlovkyDataSet pro (znovu) načtení dat.
                    Me.UlovkyDataSet.Ulovky2014.Clear()
                    ' Setting the shared binding source's DataMember by name rebinds every control
                    ' bound through it; the string must match a DataTable name in UlovkyDataSet,
                    ' or setting it throws and the Catch below shows the error message.
                    Me.Ulovky2014BindingSource.DataMember = "Ulovky2014"
                    ' The adapter's own connection gets the address so that the Fill below reads,
                    ' and the later Update writes, the database at AdresaDatabaze.
                    Me.Ulovky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    'Vložení nového adaptéru 
                    DA = New OleDbDataAdapter(SQLUlovky, Me.Ulovky2014TableAdapter.Connection)
                    'Vyplnění dat do zdrojové datové sady-tabulky UlovkyDataSet
                    DA.Fill(Me.UlovkyDataSet.Ulovky2014)
                Case 2015
                    'Vymazaní se zdrojové tabulky UlovkyDataSet pro (znovu) načtení dat.
                    Me.UlovkyDataSet.Ulovky2015.Clear()
                    ' The binding source named for 2014 is reused for every year; only its
                    ' DataMember changes.
                    Me.Ulovky2014BindingSource.DataMember = "Ulovky2015"
                    Me.Ulovky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    'Vložení nového adaptéru 
                    DA = New OleDbDataAdapter(SQLUlovky, Me.Ulovky2015TableAdapter.Connection)
                    'Vyplnění dat do zdrojové datové sady-tabulky UlovkyDataSet
                    DA.Fill(Me.UlovkyDataSet.Ulovky2015)
                Case 2016
                    'Vymazaní se zdrojové tabulky UlovkyDataSet pro (znovu) načtení dat.
                    Me.UlovkyDataSet.Ulovky2016.Clear()
                    Me.Ulovky2014BindingSource.DataMember = "Ulovky2016"
                    Me.Ulovky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    'Vložení nového adaptéru 
                    DA = New OleDbDataAdapter(SQLUlovky, Me.Ulovky2016TableAdapter.Connection)
                    'Vyplnění dat do zdrojové datové sady-tabulky UlovkyDataSet
                    DA.Fill(Me.UlovkyDataSet.Ulovky2016)
                Case 2017
                    'Vymazaní se zdrojové tabulky UlovkyDataSet pro (znovu) načtení dat.
                    Me.UlovkyDataSet.Ulovky2017.Clear()
                    Me.Ulovky2014BindingSource.DataMember = "Ulovky2017"
                    Me.Ulovky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    'Vložení nového adaptéru 
                    DA = New OleDbDataAdapter(SQLUlovky, Me.Ulovky2017TableAdapter.Connection)
                    'Vyplnění dat do zdrojové datové sady-tabulky UlovkyDataSet
                    DA.Fill(Me.UlovkyDataSet.Ulovky2017)
                Case 2018
                    'Vymazaní se zdrojové tabulky UlovkyDataSet pro (znovu) načtení dat.
                    Me.UlovkyDataSet.Ulovky2018.Clear()
                    Me.Ulovky2014BindingSource.DataMember = "Ulovky2018"
                    Me.Ulovky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    'Vložení nového adaptéru 
                    DA = New OleDbDataAdapter(SQLUlovky, Me.Ulovky2018TableAdapter.Connection)
                    'Vyplnění dat do zdrojové datové sady-tabulky UlovkyDataSet
                    DA.Fill(Me.UlovkyDataSet.Ulovky2018)
                Case 2019
                    'Vymazaní se zdrojové tabulky UlovkyDataSet pro (znovu) načtení dat.
                    Me.UlovkyDataSet.Ulovky2019.Clear()
                    Me.Ulovky2014BindingSource.DataMember = "Ulovky2019"
                    Me.Ulovky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    'Vložení nového adaptéru 
                    DA = New OleDbDataAdapter(SQLUlovky, Me.Ulovky2019TableAdapter.Connection)
                    'Vyplnění dat do zdrojové datové sady-tabulky UlovkyDataSet
                    DA.Fill(Me.UlovkyDataSet.Ulovky2019)
                ' Adding a year means a Case both here and in UpdateDatabase, since the two
                ' Selects must name the same tables.
                Case 2020
                    'Vymazaní se zdrojové tabulky UlovkyDataSet pro (znovu) načtení dat.
                    Me.UlovkyDataSet.Ulovky2020.Clear()
                    Me.Ulovky2014BindingSource.DataMember = "Ulovky2020"
                    Me.Ulovky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    'Vložení nového adaptéru 
                    DA = New OleDbDataAdapter(SQLUlovky, Me.Ulovky2020TableAdapter.Connection)
                    'Vyplnění dat do zdrojové datové sady-tabulky UlovkyDataSet
                    DA.Fill(Me.UlovkyDataSet.Ulovky2020)
            End Select

        Catch SomError As Exception
            ' Any failure in the Try, such as a missing file at AdresaDatabaze or an error in
            ' SQLUlovky, only shows this message; the form still opens, with the year table
            ' already cleared if the failure came after Clear.
            MsgBox("Nepodařilo se otevřít záznamy úlovků!")
        End Try
    End Sub

    'Sčítá hodnoty v textových boxech.
    Private Sub SouctyRyb()
        ' Counts add up in a Long, but each box is converted with CInt, so a single box must fit
        ' an Integer; weights add up in Single.
        Dim KsCelkem As Long = 0                   'Deklarace premenných pro součty v textových polích
        Dim KgCelkem As Single = 0                  'Deklarace premenných pro součty v textových polích
        Try
            ' An empty box adds nothing, while any non-numeric text makes CInt or CSng throw and
            ' jumps to the Catch; for example Kapr 3 pieces and 1.5 kg with Lin 2 pieces and 2 kg
            ' give 5 pieces and 3.5 kg.
            If KaprKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(KaprKsTextBox.Text)
            End If
            If KaprKgTextBox.Text <> "" Then
                ' CSng reads the decimal separator of the current culture, so a weight typed with
                ' the other separator may be misread or throw.
                KgCelkem = KgCelkem + CSng(KaprKgTextBox.Text)
            End If

            If LinKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(LinKsTextBox.Text)
            End If
            If LinKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(LinKgTextBox.Text)
            End If

            If CejnKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(CejnKsTextBox.Text)
            End If
            If CejnKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(CejnKgTextBox.Text)
            End If

            If TloustKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(TloustKsTextBox.Text)
            End If
            If TloustKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(TloustKgTextBox.Text)
            End If

            If OkounKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(OkounKsTextBox.Text)
            End If
            If OkounKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(OkounKgTextBox.Text)
            End If

            If ParmaKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(ParmaKsTextBox.Text)
            End If
            If ParmaKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(ParmaKgTextBox.Text)
            End If

            If OstroretkaKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(OstroretkaKsTextBox.Text)
            End If
            If OstroretkaKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(OstroretkaKgTextBox.Text)
            End If

            If PodoustevKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(PodoustevKsTextBox.Text)
            End If
            If PodoustevKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(PodoustevKgTextBox.Text)
            End If

            If StikaKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(StikaKsTextBox.Text)
            End If
            If StikaKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(StikaKgTextBox.Text)
            End If

            If CandatKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(CandatKsTextBox.Text)
            End If
            If CandatKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(CandatKgTextBox.Text)
            End If

            If SumecKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(SumecKsTextBox.Text)
            End If
            If SumecKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(SumecKgTextBox.Text)
            End If

            If UhorKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(UhorKsTextBox.Text)
            End If
            If UhorKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(UhorKgTextBox.Text)
            End If


            If PObecnyKSTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(PObecnyKSTextBox.Text)
            End If
            If PObecnyKGTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(PObecnyKGTextBox.Text)
            End If

            If PDuhovyKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(PDuhovyKsTextBox.Text)
            End If
            If PDuhovyKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(PDuhovyKgTextBox.Text)
            End If

            If LipanKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(LipanKsTextBox.Text)
            End If
            If LipanKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(LipanKgTextBox.Text)
            End If

            If SivenKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(SivenKsTextBox.Text)
            End If
            If SivenKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(SivenKgTextBox.Text)
            End If

            If BolenKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(BolenKsTextBox.Text)
            End If
            If BolenKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(BolenKgTextBox.Text)
            End If

            If MarenaKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(MarenaKsTextBox.Text)
            End If
            If MarenaKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(MarenaKgTextBox.Text)
            End If

            If HlavatkaKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(HlavatkaKsTextBox.Text)
            End If
            If HlavatkaKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(HlavatkaKgTextBox.Text)
            End If

            If AmurKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(AmurKsTextBox.Text)
            End If
            If AmurKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(AmurKgTextBox.Text)
            End If

            If TolstolobikKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(TolstolobikKsTextBox.Text)
            End If
            If TolstolobikKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(TolstolobikKgTextBox.Text)
            End If

            If KarasKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(KarasKsTextBox.Text)
            End If
            If KarasKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(KarasKgTextBox.Text)
            End If

            If MnikKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(MnikKsTextBox.Text)
            End If
            If MnikKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(MnikKgTextBox.Text)
            End If

            If JesenKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(JesenKsTextBox.Text)
            End If
            If JesenKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(JesenKgTextBox.Text)
            End If

            ' Ostatni is the last pair summed; a new species needs its own pair of If blocks here,
            ' above the label updates.
            If OstatniKsTextBox.Text <> "" Then
                KsCelkem = KsCelkem + CInt(OstatniKsTextBox.Text)
            End If
            If OstatniKgTextBox.Text <> "" Then
                KgCelkem = KgCelkem + CSng(OstatniKgTextBox.Text)
            End If
            ' The trailing space is part of the shown text.
            CelkemKsLabel.Text = KsCelkem & " "
            ' The format 0.00 always shows two decimals, so the 3.5 kg total appears as 3.50.
            CelkemKgLabel.Text = Format(KgCelkem, "0.00") & " "
        Catch SomError As Exception
            ' Both labels show Chyba even when only one box held bad text, because the exception
            ' skips the remaining sums and the label updates.
            CelkemKsLabel.Text = "Chyba"
            CelkemKgLabel.Text = "Chyba"
        End Try
    End Sub

    ''' <summary>
    ''' Enter, Right and Down move the cursor forward and Left and Up move it back, in the order
    ''' Revir, Podrevir, Dochazky, KaprKs; Revir comes first, so going back from it keeps the cursor
    ''' in it.
    ''' </summary>
    Private Sub RevirTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PodrevirTextBox.Focus()
            ' Selecting all the text lets the next keystroke replace the value instead of adding
            ' to it.
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub


    ''' <summary>
    ''' Follows the same pattern, with Podrevir between Revir and Dochazky.
    ''' </summary>
    Private Sub PodrevirTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.Select(0, DochazkyTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Going forward from Dochazky leads into the first species box, KaprKs.
    ''' </summary>
    Private Sub DochazkyTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KaprKsTextBox.Focus()
            KaprKsTextBox.Select(0, KaprKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
    End Sub
End Class
