' Edits the inspection records for one year, held in Letopocet, through a single binding source
' whose DataMember is switched to that year's table in KontrolyRSDataSet. On load, the table for
' the year is cleared and filled by an OleDb adapter running SQLKontrolyRS over a Jet connection
' to AdresaDatabaze. Saving goes through UpdateDatabase, which pushes changes with the table
' adapter for the same year. Closing always passes through FormClosing: it asks about unsaved
' changes and cancels the close when a save leaves changes pending, using the UlozeniSelhalo flag.
' Typing in the number boxes runs Zmena, which looks up names for the entered numbers and shows
' them in labels.
Imports System.Data
Imports System.Data.OleDb

Public Class ZaznamyKontrolRS
    'Procedura pro uložení dat
    Private Sub UpdateDatabase()
        ' Validate commits the value still being typed into a control before EndEdit closes the
        ' current row's edit. Without this order, the last edited field would not reach the
        ' DataTable or be sent by Update.
        Me.Validate()                   'Uzavření vstupu
        ZapisVazeb(Me)
        KontrolyRS2014BindingSource.EndEdit()           'Uzavření editace
        Try
            KontrolyRS2014TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2014)          'uložení dat

            ' Only the table matching the year is written. A Letopocet outside 2014–2020 matches
            ' no case here.
            Select Case Letopocet       'Vyberu adaptér k uložení dat
                Case 2014
                    KontrolyRS2014TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2014)
                Case 2015
                    KontrolyRS2015TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2015)
                Case 2016
                    KontrolyRS2016TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2016)
                Case 2017
                    KontrolyRS2017TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2017)
                Case 2018
                    KontrolyRS2018TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2018)
                Case 2019
                    KontrolyRS2019TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2019)
                Case 2020
                    KontrolyRS2020TableAdapter.Update(Me.KontrolyRSDataSet.KontrolyRS2020)
            End Select
            MsgBox("Data uložena...")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox("S daty pracuje jiný uživatel, proto je nelze uložit!")
        Catch ex As Exception
            ' Any other failure leaves the rows' changes pending, so HasChanges stays true
            ' afterwards. ZavriTo relies on this.
            MsgBox("Chyba při pokusu o uložení dat..." & Chr(13) & ex.ToString)
        End Try
    End Sub

    ' Procedura pro úložení dat před zavřením
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        KontrolyRS2014BindingSource.EndEdit()
        ' HasChanges looks at every table in the dataset, not only the current year's.
        If Me.KontrolyRSDataSet.HasChanges() Then
            ' If the answer is No, the changes are not written and the form closes without them. A
            ' failed save keeps the form open.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?",
                        CType(MsgBoxStyle.YesNo, MsgBoxStyle)) = MsgBoxResult.Yes Then
                UpdateDatabase()
                ' A successful Update accepts the saved rows, so HasChanges becomes False. If
                ' UpdateDatabase caught an error, the changes remain and the flag tells
                ' FormClosing to cancel.
                UlozeniSelhalo = Me.KontrolyRSDataSet.HasChanges()
            End If
        End If
    End Sub

    'Procedura pro uložení dat
    Private Sub KontrolyRS2014BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolyRS2014BindingNavigatorSaveItem.Click
        UpdateDatabase()        'Uložení dat
    End Sub

    Private Sub ZaznamyKontrolRS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)
        ' The title shows the year, for example "Záznamy kontrol RS za rok 2016".
        Me.Text = "Záznamy kontrol RS za rok " & Letopocet        'Radši ho dám do textu formuláře ... pro informaci 
        Dim PripojeniKDatabazi As New OleDbConnection
        Dim RadkyOtevreneKontrolyRS As OleDbDataAdapter
        PripojeniKDatabazi.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & _
                                       "Data Source = " & AdresaDatabaze

        Try
            Select Case Letopocet
                Case 2014
                    ' The table is cleared first, so reopening the form shows a fresh copy from
                    ' the database instead of rows merged with those from an earlier load.
                    Me.KontrolyRSDataSet.KontrolyRS2014.Clear()
                    ' All years share KontrolyRS2014BindingSource and only its DataMember changes.
                    ' Every control bound through it therefore shows the selected year's table.
                    KontrolyRS2014BindingSource.DataMember = "KontrolyRS2014"           'Nastavení datové mapy
                    ' The table adapter's connection is pointed at AdresaDatabaze before the fill
                    ' adapter is built on it. The later Update in UpdateDatabase then writes to
                    ' the same database file.
                    KontrolyRS2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Rows are read with the query in SQLKontrolyRS instead of the table adapter's
                    ' own select. Fill opens the closed connection and closes it again afterwards.
                    RadkyOtevreneKontrolyRS = New OleDbDataAdapter(SQLKontrolyRS, KontrolyRS2014TableAdapter.Connection)
                    RadkyOtevreneKontrolyRS.Fill(Me.KontrolyRSDataSet.KontrolyRS2014)

                Case 2015
                    Me.KontrolyRSDataSet.KontrolyRS2015.Clear()
                    ' For 2015 the shared binding source is bound to "KontrolyRS2015". The same
                    ' pattern applies to each following year.
                    KontrolyRS2014BindingSource.DataMember = "KontrolyRS2015"           'Nastavení datové mapy
                    KontrolyRS2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    RadkyOtevreneKontrolyRS = New OleDbDataAdapter(SQLKontrolyRS, KontrolyRS2015TableAdapter.Connection)
                    RadkyOtevreneKontrolyRS.Fill(Me.KontrolyRSDataSet.KontrolyRS2015)

                Case 2016
                    Me.KontrolyRSDataSet.KontrolyRS2016.Clear()
                    KontrolyRS2014BindingSource.DataMember = "KontrolyRS2016"           'Nastavení datové mapy
                    KontrolyRS2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    RadkyOtevreneKontrolyRS = New OleDbDataAdapter(SQLKontrolyRS, KontrolyRS2016TableAdapter.Connection)
                    RadkyOtevreneKontrolyRS.Fill(Me.KontrolyRSDataSet.KontrolyRS2016)

                Case 2017
                    Me.KontrolyRSDataSet.KontrolyRS2017.Clear()
                    KontrolyRS2014BindingSource.DataMember = "KontrolyRS2017"           'Nastavení datové mapy
                    KontrolyRS2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    RadkyOtevreneKontrolyRS = New OleDbDataAdapter(SQLKontrolyRS, KontrolyRS2017TableAdapter.Connection)
                    RadkyOtevreneKontrolyRS.Fill(Me.KontrolyRSDataSet.KontrolyRS2017)

                Case 2018
                    Me.KontrolyRSDataSet.KontrolyRS2018.Clear()
                    KontrolyRS2014BindingSource.DataMember = "KontrolyRS2018"           'Nastavení datové mapy
                    KontrolyRS2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    RadkyOtevreneKontrolyRS = New OleDbDataAdapter(SQLKontrolyRS, KontrolyRS2018TableAdapter.Connection)
                    RadkyOtevreneKontrolyRS.Fill(Me.KontrolyRSDataSet.KontrolyRS2018)

                Case 2019
                    Me.KontrolyRSDataSet.KontrolyRS2019.Clear()
                    KontrolyRS2014BindingSource.DataMember = "KontrolyRS2019"           'Nastavení datové mapy
                    KontrolyRS2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    RadkyOtevreneKontrolyRS = New OleDbDataAdapter(SQLKontrolyRS, KontrolyRS2019TableAdapter.Connection)
                    RadkyOtevreneKontrolyRS.Fill(Me.KontrolyRSDataSet.KontrolyRS2019)

                Case 2020
                    Me.KontrolyRSDataSet.KontrolyRS2020.Clear()
                    KontrolyRS2014BindingSource.DataMember = "KontrolyRS2020"           'Nastavení datové mapy
                    KontrolyRS2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    RadkyOtevreneKontrolyRS = New OleDbDataAdapter(SQLKontrolyRS, KontrolyRS2020TableAdapter.Connection)
                    RadkyOtevreneKontrolyRS.Fill(Me.KontrolyRSDataSet.KontrolyRS2020)
            End Select
        Catch ex As Exception
            ' On any error the form stays open, showing whatever rows were loaded before the
            ' failure.
            MsgBox("Nepodařilo se otevřít záznamy kontrol rybářské stráže!")
        End Try
   End Sub

    Private Sub FiltrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FiltrToolStripMenuItem.Click
        ' Closing first raises FormClosing, so the user is asked about unsaved changes before the
        ' filter form opens. A failed save keeps this form open and the filter closed.
        Me.Close()
        If Me.Visible Then Exit Sub
        FiltrKontrolRS.Show()
    End Sub

    ''' <summary>
    ''' Set by ZavriTo and read by FormClosing. It is True only when the user chose to save and
    ''' changes remained afterwards.
    ''' </summary>
    Private UlozeniSelhalo As Boolean

    Private Sub ZaznamyKontrolRS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Reset on every close attempt, so a failure in an earlier attempt cannot block a later
        ' close.
        UlozeniSelhalo = False
        ZavriTo()
        ' Cancelling keeps the form and its unsaved rows open, so the user can retry the save or
        ' correct the data.
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub Zmena()
        ' The connection is never opened explicitly. Each Fill below opens it and closes it again,
        ' so every call of Zmena makes three separate round trips.
        Dim PripojeniKDatabazi As New OleDbConnection           'Otevřu spojení k databázi 
        PripojeniKDatabazi.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & _
                                       "Data Source = " & AdresaDatabaze

        Dim CislaRevirovReader As OleDbDataAdapter            'Zjistím, zda zadané číslo revíru existuje
        Dim CislaRevirovTabulka As DataTable
        Dim ExistujeCisloRevirumacky As Long
        Try
            ' Text that is not a number, or is empty, becomes 0 and is looked up as district 0.
            ' For example, "abc" gives "WHERE Cislo = 0".
            ExistujeCisloRevirumacky = CLng(RevirTextBox.Text)
        Catch ex As Exception
            ExistujeCisloRevirumacky = 0
        End Try
        ' The number is a Long, so only digits end up in the SQL. For example, 12 gives "SELECT
        ' Cislo, Nazev FROM CiselnikReviru WHERE Cislo = 12 ORDER BY Cislo".
        CislaRevirovReader = New OleDbDataAdapter("SELECT Cislo, Nazev FROM CiselnikReviru WHERE Cislo = " & _
                                                ExistujeCisloRevirumacky & " ORDER BY Cislo", PripojeniKDatabazi)
        CislaRevirovTabulka = New DataTable
        CislaRevirovReader.Fill(CislaRevirovTabulka)

        If CislaRevirovTabulka.Rows.Count = 0 Then
            LabelRevirNazev.Text = "není v seznamu"
        Else
            ' Only the first matching row is shown.
            LabelRevirNazev.Text = CislaRevirovTabulka.Rows(0).Item("Nazev") 'nazev revíru
        End If

        Dim CislaRSReader As OleDbDataAdapter            'Zjistím, zda zadané číslo člena RS existuje
        Dim CislaRSTabulka As DataTable
        Dim ExistujeCisloRSmacky As Long
        Try
            ' The same conversion applies as for the district: invalid text looks up member number
            ' 0.
            ExistujeCisloRSmacky = CLng(CisloRSTextBox.Text)
        Catch ex As Exception
            ExistujeCisloRSmacky = 0
        End Try
        CislaRSReader = New OleDbDataAdapter("SELECT JmenoRS FROM CiselnikRS WHERE CisloRS = " & ExistujeCisloRSmacky & " ORDER BY CisloRS", PripojeniKDatabazi)
        CislaRSTabulka = New DataTable
        CislaRSReader.Fill(CislaRSTabulka)

        If CislaRSTabulka.Rows.Count = 0 Then
            LabelClenRS.Text = "není v seznamu"
        Else
            LabelClenRS.Text = CislaRSTabulka.Rows(0).Item("JmenoRS") 'jméno člena RS
        End If

        '-------------------------------------------------------------------------------
        'Zjistím, zda legitimace kontrolovaného existuje
        Dim CisloClenaReader As OleDbDataAdapter
        Dim CisloClenaTabulka As DataTable
        Dim ExistujeCislo As Long
        Try
            ' The label's text is taken as a legitimation number and matched against
            ' Cleni.Legitimace.
            ExistujeCislo = CLng(IDClenaLabel1.Text)
        Catch ex As Exception
            ExistujeCislo = 0
        End Try

        CisloClenaReader = New OleDbDataAdapter("SELECT Jmeno, Prijmeni, DatumNarozeni, Legitimace FROM Cleni WHERE Legitimace = " & ExistujeCislo & " ORDER BY Prijmeni, Jmeno", PripojeniKDatabazi)
        CisloClenaTabulka = New DataTable
        CisloClenaReader.Fill(CisloClenaTabulka)

        If CisloClenaTabulka.Rows.Count = 0 Then
            LabelIDClena.Text = "není v seznamu"
        Else
            ' The member is shown as "Jmeno Prijmeni, DatumNarozeni", taken from the first row of
            ' the sorted result.
            LabelIDClena.Text = CisloClenaTabulka.Rows(0).Item("Jmeno") & " " & CisloClenaTabulka.Rows(0).Item("Prijmeni") & ", " & _
                                CisloClenaTabulka.Rows(0).Item("DatumNarozeni")
        End If
    End Sub

    Private Sub CisloRSTextBox_TextChanged(sender As Object, e As EventArgs) Handles CisloRSTextBox.TextChanged
        ' Each of the three watched controls reruns all three lookups, not only its own, on every
        ' text change.
        Zmena()
    End Sub

    Private Sub DatumTextBox_TextChanged(sender As Object, e As EventArgs) Handles DatumTextBox.TextChanged
        Try
            ' CDate parses using the current culture. A date whose year differs from Letopocet is
            ' only flagged, not rejected. An empty box cannot be converted, so it shows "Chybný
            ' formát data".
            If CDate(DatumTextBox.Text).Year = Letopocet Then
                LabelDatum.Text = ""
            Else
                LabelDatum.Text = "Datum není z roku " & Letopocet
            End If
        Catch ex As Exception
            LabelDatum.Text = "Chybný formát data"
        End Try
    End Sub

    Private Sub RevirTextBox_TextChanged(sender As Object, e As EventArgs) Handles RevirTextBox.TextChanged
        Zmena()
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which runs ZavriTo, so the save question is asked once.
    ''' </summary>
    Private Sub ZavřítToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZavřítToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub NajdiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NajdiToolStripMenuItem.Click
        ' The search form opens alongside this one, without closing it.
        NajdiCisloIDRS.Show()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Answering No to the first question stops the delete.
        If MsgBox("Chystáte se odstranit záznam kontroly RS! Opravdu odstranit?",
          CType(MsgBoxStyle.YesNo, MsgBoxStyle)) = MsgBoxResult.No Then Exit Sub
        ' The second question is inverted: Yes cancels and only No deletes.
        If MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & Chr(13) &
        "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!",
          CType(MsgBoxStyle.YesNo, MsgBoxStyle)) = MsgBoxResult.Yes Then Exit Sub

        ' The row is only marked deleted in the dataset. The database changes when the data is
        ' next saved, or not at all if the user declines saving on close.
        If KontrolyRS2014BindingSource.Current IsNot Nothing Then KontrolyRS2014BindingSource.RemoveCurrent()
    End Sub

    Private Sub CisloRSTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles CisloRSTextBox.KeyDown
        ' Left from the first box keeps focus there and reselects its text.
        If e.KeyCode = Keys.Left Then
            CisloRSTextBox.Focus()
            CisloRSTextBox.SelectAll()
        End If
        ' Right or Enter moves to the date box, following the order member number, date, district.
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub DatumTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles DatumTextBox.KeyDown
        If e.KeyCode = Keys.Left Then
            CisloRSTextBox.Focus()
            CisloRSTextBox.SelectAll()
        End If
        ' Right or Enter moves on to the district box.
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            RevirTextBox.Focus()
            RevirTextBox.SelectAll()
        End If
    End Sub

    Private Sub RevirTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles RevirTextBox.KeyDown
        ' The district box only handles Left, which moves back to the date box.
        If e.KeyCode = Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    Private Sub IDClenaTextBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Left Then
            RevirTextBox.Focus()
            RevirTextBox.SelectAll()
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The table is looked up by name, for example 2018 gives "KontrolyRS2018". If no table has
        ' that name, Tables returns Nothing and accessing Columns throws.
        Me.KontrolyRSDataSet.Tables("KontrolyRS" & Letopocet.ToString).Columns.Item("IDClena").DefaultValue = 0
    End Sub

    Private Sub IDClenaLabel1_TextChanged(sender As Object, e As EventArgs) Handles IDClenaLabel1.TextChanged
        ' Member name, district name and RS member name are refreshed whenever the bound
        ' legitimation number changes, for example when moving between records.
        Zmena()
    End Sub
End Class
