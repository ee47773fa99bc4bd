''' <summary>
''' A Windows form for choosing filters on one year's brigade records. On load it fills the place,
''' work, checker and member-group lists from lookup tables in the Jet database at AdresaDatabaze.
''' When Button1 is clicked, it turns the chosen values into the query in SQLTiskBrigad and a
''' readable summary in PopisFiltruBrigad. Only after both are set does it close and show
''' TiskoveSestavy.
''' </summary>
Public Class FiltrBrigad

    Private Sub FiltrBrigad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Filtr brigád za rok " & Letopocet
        ' Each combo starts at "vše", which Button1_Click treats as "no condition". The form and
        ' age-group lists are not filled in this method.
        ComboBoxForma.Text = "vše" : ComboBoxMisto.Text = "vše" : ComboBoxPrace.Text = "vše" : ComboBoxKontroloval.Text = "vše" : ComboBoxSkupinaClenu.Text = "vše" : ComboBoxVekovaSkupina.Text = "vše"

        Dim OleDbConnect As New System.Data.OleDb.OleDbConnection
        Dim OleDbDataAdapter1, OleDbDataAdapter2, OleDbDataAdapter3, OleDbDataAdapter4 As System.Data.OleDb.OleDbDataAdapter
        Dim OpenDatabazeSoubor As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim Databaze As String = "Data Source = " & AdresaDatabaze
        Dim Prikaz As String
        ' Fill opens the closed connection for each query and closes it again, so it is never
        ' opened explicitly here.
        OleDbConnect.ConnectionString = OpenDatabazeSoubor & Databaze

        Dim Tabulka1, Tabulka2, Tabulka3, Tabulka4 As DataTable
        Dim iD As Long
        Prikaz = "SELECT MistoPrace FROM CiselnikMistoPrace"
        OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter(Prikaz, OleDbConnect)
        Tabulka1 = New DataTable : OleDbDataAdapter1.Fill(Tabulka1)
        ' An empty lookup table gives the range 0 To -1, so the loop does not run and the combo
        ' keeps only its "vše" text.
        For iD = 0 To Tabulka1.Rows.Count - 1
            ComboBoxMisto.Items.Add(Tabulka1.Rows(iD).Item("MistoPrace"))
        Next
        Prikaz = "SELECT Kontroloval FROM CiselnikKontroloval"
        OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter(Prikaz, OleDbConnect)
        Tabulka2 = New DataTable : OleDbDataAdapter2.Fill(Tabulka2)
        For iD = 0 To Tabulka2.Rows.Count - 1
            ComboBoxKontroloval.Items.Add(Tabulka2.Rows(iD).Item("Kontroloval"))
        Next
        Prikaz = "SELECT Prace FROM CiselnikPrace"
        OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter(Prikaz, OleDbConnect)
        Tabulka3 = New DataTable : OleDbDataAdapter3.Fill(Tabulka3)
        For iD = 0 To Tabulka3.Rows.Count - 1
            ComboBoxPrace.Items.Add(Tabulka3.Rows(iD).Item("Prace"))
        Next
        Prikaz = "SELECT SkupinaClenu FROM CiselnikSkupinyClenu"
        OleDbDataAdapter4 = New System.Data.OleDb.OleDbDataAdapter(Prikaz, OleDbConnect)
        Tabulka4 = New DataTable : OleDbDataAdapter4.Fill(Tabulka4)
        For iD = 0 To Tabulka4.Rows.Count - 1
            ComboBoxSkupinaClenu.Items.Add(Tabulka4.Rows(iD).Item("SkupinaClenu"))
        Next
    End Sub

    ''' <summary>
    ''' Closes without touching SQLTiskBrigad or PopisFiltruBrigad, so they keep whatever they held
    ''' before.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Table and column names get the year appended, so Letopocet 2015 reads Brigady2015 and
        ' StavClenstvi2015. The first SWITCH builds the display name from surname, first name, any
        ' titles and the membership number. Hours go to BrigadyPrace or BrigadyPlatba depending on
        ' FormaPlneni. The LEFT JOIN keeps members who have no brigade rows.
        SQLTiskBrigad = "SELECT  Legitimace, " & _
                        "SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ' ' + Jmeno + ' - ' + STR(Legitimace), " & _
                        "(TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL OR TitulPred <> ''), Prijmeni + ' ' + Jmeno + ', ' + TitulPred + ' - ' + STR(Legitimace), " & _
                        "(TitulZa IS NOT NULL OR TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ' ' + Jmeno + ', ' + TitulZa + ' - ' + STR(Legitimace), " & _
                        "(TitulZa IS NOT NULL OR TitulZa <> '') AND (TitulPred IS NOT NULL OR TitulPred <> ''), Prijmeni + ' ' + Jmeno + ', ' + TitulPred + ', ' + TitulZa + ' - ' + STR(Legitimace))" & _
                        " AS Jmeno, DatumNarozeni, BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, 0 AS BrigadyPlan, " & _
                        "SWITCH(Brigady" & Letopocet & ".FormaPlneni = 'práce', Hodiny, Brigady" & Letopocet & ".FormaPlneni <> 'práce', 0) AS BrigadyPrace, " & _
                        "SWITCH(Brigady" & Letopocet & ".FormaPlneni = 'platba', Hodiny, Brigady" & Letopocet & ".FormaPlneni <> 'platba', 0) AS BrigadyPlatba " & _
                        "FROM Cleni LEFT JOIN Brigady" & Letopocet & " " & _
                        "ON Cleni.Legitimace = Brigady" & Letopocet & ".IDClena " & _
                        "WHERE Cleni.StavClenstvi" & Letopocet & " = 'Člen'"
        ' Each active filter appends a "label: value, " piece, so the summary ends with a trailing
        ' comma.
        PopisFiltruBrigad = ""
        ' Doubling single quotes keeps a value inside its SQL literal, so O'Neil becomes
        ' 'O''Neil'. A condition on a Brigady column drops members who have no matching brigade
        ' row.
        If ComboBoxForma.Text <> "vše" Then SQLTiskBrigad += " AND Brigady" & Letopocet & ".FormaPlneni = '" & Replace(ComboBoxForma.Text, "'", "''") & "'" : PopisFiltruBrigad += " forma plnění: " & ComboBoxForma.Text & ", "
        If ComboBoxMisto.Text <> "vše" Then SQLTiskBrigad += " AND Brigady" & Letopocet & ".Misto = '" & Replace(ComboBoxMisto.Text, "'", "''") & "'" : PopisFiltruBrigad += " místo práce: " & ComboBoxMisto.Text & ", "
        If ComboBoxPrace.Text <> "vše" Then SQLTiskBrigad += " AND Brigady" & Letopocet & ".Prace = '" & Replace(ComboBoxPrace.Text, "'", "''") & "'" : PopisFiltruBrigad += " práce: " & ComboBoxPrace.Text & ", "
        If ComboBoxKontroloval.Text <> "vše" Then SQLTiskBrigad += " AND Brigady" & Letopocet & ".Kontroloval = '" & Replace(ComboBoxKontroloval.Text, "'", "''") & "'" : PopisFiltruBrigad += " kontroloval: " & ComboBoxKontroloval.Text & ", "
        ' The group and age-group filters test Cleni columns carrying the year suffix, not brigade
        ' columns.
        If ComboBoxSkupinaClenu.Text <> "vše" Then SQLTiskBrigad += " AND Cleni.Skupina" & Letopocet & " = '" & Replace(ComboBoxSkupinaClenu.Text, "'", "''") & "'" : PopisFiltruBrigad += " skupina: " & ComboBoxSkupinaClenu.Text & ", "
        If ComboBoxVekovaSkupina.Text <> "vše" Then SQLTiskBrigad += " AND Cleni.VekovaSkupina" & Letopocet & " = '" & Replace(ComboBoxVekovaSkupina.Text, "'", "''") & "'" : PopisFiltruBrigad += " věková skupina: " & ComboBoxVekovaSkupina.Text & ", "

        ' With no filter chosen, the summary becomes "vše", matching the combo default.
        If PopisFiltruBrigad = "" Then PopisFiltruBrigad = "vše"

        ' Both shared strings are complete before TiskoveSestavy is shown.
        Me.Close()
        TiskoveSestavy.Show()

    End Sub

End Class
