' This form shows and edits the Brigady rows of one year, picked by Letopocet from 2014 to 2020,
' limited to rows whose IDClena equals HledanyClenID. Each year has its own table and table
' adapter, but a single binding source, Brigady2014BindingSource, is pointed at the chosen year's
' table on load. Load sets the defaults for new rows, fills the table newest first and fills three
' combo boxes from lookup tables. Saving always goes through UpdateDatabase, either from the
' toolbar button or from ZavriTo during FormClosing, which cancels the close when UlozeniSelhalo
' ends True. Key handlers move focus between the fields and block typing in the combo boxes.
Option Strict On
Option Explicit On
Imports System.Data.OleDb
Public Class BrigadyDetail
    ''' <summary>
    ''' FormClosing resets this to False before each close attempt, ZavriTo sets it, and FormClosing
    ''' then reads it to decide whether to cancel.
    ''' </summary>
    Private UlozeniSelhalo As Boolean ' Uložení při zavírání nechalo neuložené změny

    ''' <summary>
    ''' Validate and ZapisVazeb run before EndEdit so that values still held in controls reach the
    ''' current row, and only then is the row committed to its table. Only the chosen year's adapter
    ''' writes; a Letopocet outside 2014–2020 matches no Case and no adapter runs.
    ''' </summary>
    Private Sub UpdateDatabase()

        Try
            Me.Validate()
            ZapisVazeb(Me)
            Brigady2014BindingSource.EndEdit()
            Select Case Letopocet
                Case 2014
                    Brigady2014TableAdapter.Update(KartyClenuDataSet.Brigady2014)
                Case 2015
                    Brigady2015TableAdapter.Update(KartyClenuDataSet.Brigady2015)
                Case 2016
                    Brigady2016TableAdapter.Update(KartyClenuDataSet.Brigady2016)
                Case 2017
                    Brigady2017TableAdapter.Update(KartyClenuDataSet.Brigady2017)
                Case 2018
                    Brigady2018TableAdapter.Update(KartyClenuDataSet.Brigady2018)
                Case 2019
                    Brigady2019TableAdapter.Update(KartyClenuDataSet.Brigady2019)
                Case 2020
                    Brigady2020TableAdapter.Update(KartyClenuDataSet.Brigady2020)
            End Select
            ' These follow-up calls run only after Update returned without throwing, because any
            ' exception jumps straight to a Catch. AktivaceParametr1 decides whether DoplneniDat
            ' or SmazaniDat runs.
            KartyClenu.AktualizujData(False)

            If AktivaceParametr1 = False Then
                DoplneniDat()
            Else
                SmazaniDat()
            End If

            MsgBox("Data uložena...")

        Catch ex As System.Data.DBConcurrencyException

            ' Update raises this when a changed row's command affects no database row. That row
            ' keeps its pending change, so HasChanges stays True. This Catch must stay above the
            ' general Exception Catch, because VB uses the first Catch that matches.
            MsgBox("S daty pracuje jiný uživatel, proto je nelze uložit!")

        Catch ex As Exception

            ' Any other failure shows the full exception text; the unsaved rows remain in the
            ' dataset.
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Decides whether closing may go on, and leaves the answer in UlozeniSelhalo for FormClosing.
    ''' Edits are pushed into the dataset first, so HasChanges also sees the row that is still being
    ''' edited.
    ''' </summary>
    Private Sub ZavriTo()

        Me.Validate()
        ZapisVazeb(Me)
        ' If EditaceUkoncena returns False for the shared binding source, the close is cancelled
        ' at once and the user is never asked about saving.
        If Not EditaceUkoncena(Brigady2014BindingSource) Then
            UlozeniSelhalo = True
            Exit Sub
        End If
        ' HasChanges covers every table in the dataset, but only the chosen year's table is filled
        ' here. Answering No drops the changes and closes; a failed save cancels closing.
        If Me.KartyClenuDataSet.HasChanges = True Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
                ' A successful Update accepts the written rows, so HasChanges normally drops to
                ' False. Rows left unsaved after a caught exception keep it True, and that cancels
                ' the close.
                UlozeniSelhalo = Me.KartyClenuDataSet.HasChanges
            End If
        End If

    End Sub

    ''' <summary>
    ''' Although its name says 2014, this button saves whichever year is loaded, because the binding
    ''' source is shared and UpdateDatabase branches on Letopocet.
    ''' </summary>
    Private Sub Brigady2014BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brigady2014BindingNavigatorSaveItem.Click

        UpdateDatabase()

    End Sub

    ''' <summary>
    ''' PrazdnaPole and NovyRadekAktualni get the form before any table is filled. The steps after
    ''' that run in order: title, column defaults, the year's rows, then the three lookup lists.
    ''' </summary>
    Private Sub BrigadyDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        PrazdnaPole(Me)
        NovyRadekAktualni(Me)

        GroupBox1.Text = "Brigády " & CStr(Letopocet) & " člena " & PrenosClena

        ' The defaults are set on the chosen year's table only; with Letopocet = 2016, only
        ' Brigady2016 gets them. A new row added through the binding source then takes IDClena =
        ' HledanyClenID, so it belongs to the member whose rows are shown. Its text columns get
        ' "---" and FormaPlneni gets "práce" until the user picks values.
        Select Case Letopocet

            Case 2014

                KartyClenuDataSet.Brigady2014.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Brigady2014.Columns("FormaPlneni").DefaultValue = "práce"
                KartyClenuDataSet.Brigady2014.Columns("Misto").DefaultValue = "---"
                KartyClenuDataSet.Brigady2014.Columns("Prace").DefaultValue = "---"
                KartyClenuDataSet.Brigady2014.Columns("Kontroloval").DefaultValue = "---"

            Case 2015

                KartyClenuDataSet.Brigady2015.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Brigady2015.Columns("FormaPlneni").DefaultValue = "práce"
                KartyClenuDataSet.Brigady2015.Columns("Misto").DefaultValue = "---"
                KartyClenuDataSet.Brigady2015.Columns("Prace").DefaultValue = "---"
                KartyClenuDataSet.Brigady2015.Columns("Kontroloval").DefaultValue = "---"

            Case 2016

                KartyClenuDataSet.Brigady2016.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Brigady2016.Columns("FormaPlneni").DefaultValue = "práce"
                KartyClenuDataSet.Brigady2016.Columns("Misto").DefaultValue = "---"
                KartyClenuDataSet.Brigady2016.Columns("Prace").DefaultValue = "---"
                KartyClenuDataSet.Brigady2016.Columns("Kontroloval").DefaultValue = "---"

            Case 2017

                KartyClenuDataSet.Brigady2017.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Brigady2017.Columns("FormaPlneni").DefaultValue = "práce"
                KartyClenuDataSet.Brigady2017.Columns("Misto").DefaultValue = "---"
                KartyClenuDataSet.Brigady2017.Columns("Prace").DefaultValue = "---"
                KartyClenuDataSet.Brigady2017.Columns("Kontroloval").DefaultValue = "---"

            Case 2018

                KartyClenuDataSet.Brigady2018.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Brigady2018.Columns("FormaPlneni").DefaultValue = "práce"
                KartyClenuDataSet.Brigady2018.Columns("Misto").DefaultValue = "---"
                KartyClenuDataSet.Brigady2018.Columns("Prace").DefaultValue = "---"
                KartyClenuDataSet.Brigady2018.Columns("Kontroloval").DefaultValue = "---"

            Case 2019

                KartyClenuDataSet.Brigady2019.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Brigady2019.Columns("FormaPlneni").DefaultValue = "práce"
                KartyClenuDataSet.Brigady2019.Columns("Misto").DefaultValue = "---"
                KartyClenuDataSet.Brigady2019.Columns("Prace").DefaultValue = "---"
                KartyClenuDataSet.Brigady2019.Columns("Kontroloval").DefaultValue = "---"

            Case 2020

                KartyClenuDataSet.Brigady2020.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Brigady2020.Columns("FormaPlneni").DefaultValue = "práce"
                KartyClenuDataSet.Brigady2020.Columns("Misto").DefaultValue = "---"
                KartyClenuDataSet.Brigady2020.Columns("Prace").DefaultValue = "---"
                KartyClenuDataSet.Brigady2020.Columns("Kontroloval").DefaultValue = "---"

        End Select

        'Nejdříve to pokusím přečíst z databáze
        Dim DbConnection As New OleDbConnection()
        ' Jet 4.0 OLE DB connection to the file in AdresaDatabaze; it is used only by the three
        ' lookup adapters below.
        Dim DbString1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim DbString2 As String = "Data Source = " & AdresaDatabaze
        DbConnection.ConnectionString = DbString1 & DbString2

        ' Each Case has the same shape: clear the year's table, point the binding source at it,
        ' redirect its table adapter to AdresaDatabaze, then fill it with the member's rows.
        Try

            Select Case Letopocet

                Case 2014

                    ' Clearing first drops any rows left from an earlier fill, so that the table
                    ' holds only this member's rows.
                    KartyClenuDataSet.Brigady2014.Clear()
                    ' This is where the shared binding source switches to the chosen year's table,
                    ' and that one change serves every control bound to it.
                    Brigady2014BindingSource.DataMember = "Brigady2014"
                    ' The table adapter's connection is set to the same file, so that a later
                    ' Update writes back to the database the rows were read from.
                    Brigady2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' OleDb binds "?" placeholders by position, not by name, so the single
                    ' parameter added next fills the IDClena test. DESC puts the newest Datum
                    ' first in the grid.
                    Dim DbDataAdapter1 As New OleDbDataAdapter _
                    ("SELECT * FROM Brigady2014 WHERE IDClena = ? ORDER BY Datum DESC", _
                     Brigady2014TableAdapter.Connection)
                    DbDataAdapter1.SelectCommand.Parameters.Add("IDClena", OleDbType.Integer).Value = HledanyClenID
                    DbDataAdapter1.Fill(KartyClenuDataSet.Brigady2014)

                Case 2015

                    KartyClenuDataSet.Brigady2015.Clear()
                    Brigady2014BindingSource.DataMember = "Brigady2015"
                    Brigady2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DbDataAdapter1 As New OleDbDataAdapter _
                    ("SELECT * FROM Brigady2015 WHERE IDClena = ? ORDER BY Datum DESC", _
                     Brigady2015TableAdapter.Connection)
                    DbDataAdapter1.SelectCommand.Parameters.Add("IDClena", OleDbType.Integer).Value = HledanyClenID
                    DbDataAdapter1.Fill(KartyClenuDataSet.Brigady2015)

                Case 2016

                    KartyClenuDataSet.Brigady2016.Clear()
                    Brigady2014BindingSource.DataMember = "Brigady2016"
                    Brigady2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DbDataAdapter1 As New OleDbDataAdapter _
                    ("SELECT * FROM Brigady2016 WHERE IDClena = ? ORDER BY Datum DESC", _
                     Brigady2016TableAdapter.Connection)
                    DbDataAdapter1.SelectCommand.Parameters.Add("IDClena", OleDbType.Integer).Value = HledanyClenID
                    DbDataAdapter1.Fill(KartyClenuDataSet.Brigady2016)

                Case 2017

                    KartyClenuDataSet.Brigady2017.Clear()
                    Brigady2014BindingSource.DataMember = "Brigady2017"
                    Brigady2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DbDataAdapter1 As New OleDbDataAdapter _
                    ("SELECT * FROM Brigady2017 WHERE IDClena = ? ORDER BY Datum DESC", _
                     Brigady2017TableAdapter.Connection)
                    DbDataAdapter1.SelectCommand.Parameters.Add("IDClena", OleDbType.Integer).Value = HledanyClenID
                    DbDataAdapter1.Fill(KartyClenuDataSet.Brigady2017)

                Case 2018

                    KartyClenuDataSet.Brigady2018.Clear()
                    Brigady2014BindingSource.DataMember = "Brigady2018"
                    Brigady2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DbDataAdapter1 As New OleDbDataAdapter _
                    ("SELECT * FROM Brigady2018 WHERE IDClena = ? ORDER BY Datum DESC", _
                     Brigady2018TableAdapter.Connection)
                    DbDataAdapter1.SelectCommand.Parameters.Add("IDClena", OleDbType.Integer).Value = HledanyClenID
                    DbDataAdapter1.Fill(KartyClenuDataSet.Brigady2018)

                Case 2019

                    KartyClenuDataSet.Brigady2019.Clear()
                    Brigady2014BindingSource.DataMember = "Brigady2019"
                    Brigady2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DbDataAdapter1 As New OleDbDataAdapter _
                    ("SELECT * FROM Brigady2019 WHERE IDClena = ? ORDER BY Datum DESC", _
                     Brigady2019TableAdapter.Connection)
                    DbDataAdapter1.SelectCommand.Parameters.Add("IDClena", OleDbType.Integer).Value = HledanyClenID
                    DbDataAdapter1.Fill(KartyClenuDataSet.Brigady2019)

                Case 2020

                    KartyClenuDataSet.Brigady2020.Clear()
                    Brigady2014BindingSource.DataMember = "Brigady2020"
                    Brigady2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Dim DbDataAdapter1 As New OleDbDataAdapter _
                    ("SELECT * FROM Brigady2020 WHERE IDClena = ? ORDER BY Datum DESC", _
                     Brigady2020TableAdapter.Connection)
                    DbDataAdapter1.SelectCommand.Parameters.Add("IDClena", OleDbType.Integer).Value = HledanyClenID
                    DbDataAdapter1.Fill(KartyClenuDataSet.Brigady2020)

            End Select

        Catch ex As Exception
            ' A failed load only shows a message; Load carries on and still fills the combo boxes.
            MsgBox("Nepodařilo se otevřít záznamy brigád!")
        End Try

        '----------------------------------------------------------------------------------------------------------
        'Připravím výběr míst brigád
        Dim MistoBrigadSqlString As String = "SELECT MistoPrace FROM CiselnikMistoPrace"
        ' Fill opens the closed connection itself and closes it again afterwards, so no explicit
        ' Open is needed for any of the three lookups.
        Dim MistoDbDA As New OleDbDataAdapter(MistoBrigadSqlString, DbConnection)
        Dim MistoBrigadCD As New DataTable

        MistoDbDA.Fill(MistoBrigadCD)
        MistoComboBox.Items.Clear()
        ' Items keep the lookup table's row order. An empty table gives 0 To -1, so the loop body
        ' never runs and the combo box stays empty.
        For radky As Long = 0 To MistoBrigadCD.Rows.Count - 1
            MistoComboBox.Items.Add(MistoBrigadCD.Rows(CInt(radky))("MistoPrace"))
        Next

        '----------------------------------------------------------------------------------------------------------
        'Připravím výběr označení kontroloval
        Dim KontrolovalSqlString As String = "SELECT Kontroloval FROM CiselnikKontroloval"
        ' The Kontroloval list is built the same way from its own lookup table.
        Dim ContrDbDA As New OleDbDataAdapter(KontrolovalSqlString, DbConnection)
        Dim ContrCD As New DataTable

        ContrDbDA.Fill(ContrCD)
        KontrolovalComboBox.Items.Clear()
        For radky As Long = 0 To ContrCD.Rows.Count - 1
            KontrolovalComboBox.Items.Add(ContrCD.Rows(CInt(radky))("Kontroloval"))
        Next

        '----------------------------------------------------------------------------------------------------------
        'Připravím výběr označení prací
        Dim PraceSqlString As String = "SELECT Prace FROM CiselnikPrace"
        ' The Prace list is built the same way; its values come only from CiselnikPrace.
        Dim PraceDbDA As New OleDbDataAdapter(PraceSqlString, DbConnection)
        Dim PraceCD As New DataTable

        PraceDbDA.Fill(PraceCD)
        PraceComboBox.Items.Clear()
        For radky As Long = 0 To PraceCD.Rows.Count - 1
            PraceComboBox.Items.Add(PraceCD.Rows(CInt(radky))("Prace"))
        Next
    End Sub

#Region "vyřazení možnosti měnit obsah comboboxů"

    ''' <summary>
    ''' Marking KeyPress as handled discards typed characters, so values can only be picked from the
    ''' list. Navigation keys raise KeyDown rather than KeyPress, so the handlers below still work.
    ''' </summary>
    Private Sub FormaPlneniComboBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles FormaPlneniComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub PraceComboBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles PraceComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub MistoComboBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MistoComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub KontrolovalComboBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles KontrolovalComboBox.KeyPress
        e.Handled = True
    End Sub

#End Region

    ''' <summary>
    ''' UlozeniSelhalo is reset on every attempt, so a failure from an earlier close cannot block
    ''' this one.
    ''' </summary>
    Private Sub BrigadyDetail_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

#Region "řízení pohybem klávesy ENTER/ÚHEL"

    ''' <summary>
    ''' Enter and Right move forward through Datum, Prace, Hodiny, Misto, FormaPlneni, Kontroloval,
    ''' and Left moves back. Datum is first, so it has no Left branch. SelectAll highlights the
    ''' target's text so that typing replaces it.
    ''' </summary>
    Private Sub DatumTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DatumTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Right Then
            PraceComboBox.Focus()
            PraceComboBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Hodiny is the second step, between Prace before it and Misto after it.
    ''' </summary>
    Private Sub HodinyTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HodinyTextBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Right Then
            MistoComboBox.Focus()
            MistoComboBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            PraceComboBox.Focus()
            PraceComboBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' FormaPlneni leads forward to Kontroloval, the last field, and back to Misto.
    ''' </summary>
    Private Sub FormaPlneniComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FormaPlneniComboBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Right Then
            KontrolovalComboBox.Focus()
            KontrolovalComboBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            MistoComboBox.Focus()
            MistoComboBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Prace follows Datum, so Left returns to the first field.
    ''' </summary>
    Private Sub PraceComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PraceComboBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Right Then
            HodinyTextBox.Focus()
            HodinyTextBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            DatumTextBox.Focus()
            DatumTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Misto sits between Hodiny and FormaPlneni.
    ''' </summary>
    Private Sub MistoComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MistoComboBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Right Then
            FormaPlneniComboBox.Focus()
            FormaPlneniComboBox.SelectAll()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            HodinyTextBox.Focus()
            HodinyTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Kontroloval is the last field, so only Left is handled, and it goes back to FormaPlneni.
    ''' </summary>
    Private Sub KontrolovalComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KontrolovalComboBox.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            FormaPlneniComboBox.Focus()
            FormaPlneniComboBox.SelectAll()
        End If
    End Sub

#End Region


End Class
