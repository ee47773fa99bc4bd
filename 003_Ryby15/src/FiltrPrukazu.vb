''' <summary>
''' Dialog that turns a chosen member group and age group into an SQL query over the Cleni table,
''' plus a readable description of the filter. On load it fills the group list from
''' CiselnikSkupinyClenu. On confirm it builds the query against the columns for year Letopocet and
''' stores it in SQLFiltrPrukazu, with the description in PopisFiltruBrigad. It then closes itself
''' and shows TiskoveSestavy.
''' </summary>
Public Class FiltrPrukazu

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub FiltrPrukazu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "vše" means no filter, and Button1_Click compares against this exact text.
        ComboBoxSkupinaClenu.Text = "vše"
        ComboBoxVekovaSkupina.Text = "vše"

        Dim ADOSpojeni As New OleDb.OleDbConnection
        ADOSpojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" &
                                       "Data Source = " & AdresaDatabaze
        ' Fill opens and closes the connection itself, so no explicit Open or Close is needed.
        Dim ADOAdapter = New OleDb.OleDbDataAdapter("SELECT SkupinaClenu FROM CiselnikSkupinyClenu", ADOSpojeni)
        Dim ADOTable = New DataTable()
        ADOAdapter.Fill(ADOTable)
        For i = 0 To ADOTable.Rows.Count - 1
            ComboBoxSkupinaClenu.Items.Add(ADOTable.Rows(i).Item("SkupinaClenu"))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each SWITCH picks one of four name formats depending on which titles are non-empty. For
        ' example, TitulPred "Ing.", Jmeno "Jan", Prijmeni "Novák" and an empty TitulZa give "Ing.
        ' Jan Novák". Letopocet is appended to column names so the year's columns are read, and
        ' only rows whose status is 'Člen' qualify.
        SQLFiltrPrukazu = "SELECT STR(Legitimace) AS Legitimace, " &
                "TRIM(SWITCH(" &
                "(TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), " &
                "Jmeno + ' ' + Prijmeni, " &
                "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), " &
                "Jmeno + ' ' + Prijmeni + ', ' + TitulZa, " &
                "(TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), " &
                "TitulPred + ' ' + Jmeno + ' ' + Prijmeni, " &
                "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), " &
                "TitulPred + ' ' + Jmeno + ' ' + Prijmeni + ', ' + TitulZa)) AS CeleJmeno, " &
                "Jmeno, Prijmeni, " &
                "TRIM(SWITCH(" &
                "(TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), " &
                "Prijmeni, " &
                "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), " &
                "Prijmeni + ', ' + TitulZa, " &
                "(TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), " &
                "TitulPred + ' ' + Prijmeni, " &
                "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), " &
                "TitulPred + ' ' + Prijmeni + ', ' + TitulZa)) AS CelePrijmeni, " &
                "DatumNarozeni, BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, STR(ClenOdRoku) AS ClenOdRoku, " &
                "VekovaSkupina" & Letopocet & " AS VekovaSkupina, " &
                "Skupina" & Letopocet & " AS SkupinaClenu, " &
                "(Ulice + ' č.p. ' + CP) AS UliceCP, " &
                "(Mesto + ', ' + STR(PSC)) AS MestoPSC, Mesto, STR(PSC) AS PSC, " &
                "YEAR(datumNarozeni) AS RokNarozeni " &
                "FROM Cleni " &
                "WHERE Cleni.StavClenstvi" & Letopocet & " = 'Člen'"

        PopisFiltruBrigad = ""
        If ComboBoxSkupinaClenu.Text <> "vše" Then
            ' Doubling single quotes keeps a value containing an apostrophe inside the SQL string
            ' literal.
            SQLFiltrPrukazu = SQLFiltrPrukazu &
                    " AND Cleni.Skupina" & Letopocet & " = '" & Replace(ComboBoxSkupinaClenu.Text, "'", "''") &
                    "'"
            ' Each part of the description ends with ", ", so the description keeps a trailing
            ' separator.
            PopisFiltruBrigad = PopisFiltruBrigad & " skupina: " & ComboBoxSkupinaClenu.Text & ", "
        End If
        ' This condition is ANDed onto any group condition, so both filters must match.
        If ComboBoxVekovaSkupina.Text <> "vše" Then
            SQLFiltrPrukazu = SQLFiltrPrukazu &
                    " AND Cleni.VekovaSkupina" & Letopocet & " = '" & Replace(ComboBoxVekovaSkupina.Text, "'", "''") &
                    "'"
            PopisFiltruBrigad = PopisFiltruBrigad & " věková skupina: " & ComboBoxVekovaSkupina.Text & ", "
        End If
        ' An empty description means neither combo box narrowed the selection.
        If PopisFiltruBrigad = "" Then PopisFiltruBrigad = "vše"
        ' ORDER BY must come after every appended WHERE condition, so it is added last.
        SQLFiltrPrukazu = SQLFiltrPrukazu &
                    " ORDER BY Cleni.Prijmeni, Cleni.Jmeno"

        Me.Close()

        TiskoveSestavy.Show()
    End Sub
End Class
