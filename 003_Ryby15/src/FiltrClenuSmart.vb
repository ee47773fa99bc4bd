' Lets the user pick member filters for the year in Letopocet and turns them into SQL text held in
' SQLKartyClenu. On load the form fills the group combo from CiselnikSkupinyClenu. It then
' restores its checkboxes and radio buttons from the shared ParametrySQLCleni flags (1 means
' checked) and ParametrSkupina. Button1 builds a SELECT on Cleni, writes the control state back
' into the same flags, then closes and shows ZpracovaniDat and KartyClenu. Button2 just closes.
' Load and Button1 must use the same index for each control, or a reopened filter shows different
' choices than were applied.
Imports System.Data.OleDb

Public Class FiltrClenuSmart

    Private Sub FiltrClenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This connection is never opened explicitly. The data adapter's Fill opens a closed
        ' connection for the read and closes it again afterwards.
        Dim AddConn As New OleDbConnection

        ' Pridani roku do nazvu okna
        Me.Text = "Filtr členů pro rok " & Letopocet


        ' Vyplneni comboboxu se skupinami?
        Dim adapter As OleDbDataAdapter
        Dim dbProvider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim dbSource As String = "Data Source = " & AdresaDatabaze
        ' Builds the Jet OLE DB connection string from the database file path in AdresaDatabaze. A
        ' missing or wrong path makes Fill below throw, and nothing in this handler catches it.
        AddConn.ConnectionString = dbProvider & dbSource

        Dim table As DataTable
        Dim i As Integer
        Dim sql As String = "Select * from CiselnikSkupinyClenu"
        adapter = New OleDbDataAdapter(sql, AddConn)
        table = New DataTable
        adapter.Fill(table)
        For i = 0 To table.Rows.Count - 1
            ' Rows are added in whatever order the table returns them, since the SELECT has no
            ' ORDER BY. Duplicate SkupinaClenu values appear as duplicate combo items.
            ComboSkupina.Items.Add(table.Rows(i).Item("SkupinaClenu"))
        Next i
        ' Preselects the first group; with an empty CiselnikSkupinyClenu, nothing is preselected.
        If table.Rows.Count > 0 Then
            ComboSkupina.Text = table.Rows(0).Item("SkupinaClenu")
        End If


        ' Nastaveni checkboxu a radiobuttonu
        If ParametrySQLCleni(1) = 1 Then
            ' Flags 1–4 map to the four age-group boxes. Any value other than 1, including 0,
            ' leaves the box unchecked. The layout continues below: 5–12 are restriction boxes,
            ' 13–15 gender radios, 16 brigade payers, 17 group, 18–23 membership states, 24
            ' marked, and 25–26 sort order.
            CheckBoxVekovaSkupinaDeti.Checked = True
        Else
            CheckBoxVekovaSkupinaDeti.Checked = False
        End If
        If ParametrySQLCleni(2) = 1 Then
            CheckBoxVekovaSkupinaDorost.Checked = True
        Else
            CheckBoxVekovaSkupinaDorost.Checked = False
        End If
        If ParametrySQLCleni(3) = 1 Then
            CheckBoxVekovaSkupinaDospeli.Checked = True
        Else
            CheckBoxVekovaSkupinaDospeli.Checked = False
        End If
        If ParametrySQLCleni(4) = 1 Then
            CheckBoxVekovaSkupinaDuchodci.Checked = True
        Else
            CheckBoxVekovaSkupinaDuchodci.Checked = False
        End If
        If ParametrySQLCleni(5) = 1 Then
            CheckBoxBrigadniOmezeniZadne.Checked = True
        Else
            CheckBoxBrigadniOmezeniZadne.Checked = False
        End If
        If ParametrySQLCleni(6) = 1 Then
            CheckBoxBrigadniOmezeniInvalida.Checked = True
        Else
            CheckBoxBrigadniOmezeniInvalida.Checked = False
        End If
        If ParametrySQLCleni(7) = 1 Then
            CheckBoxBrigadniOmezeniZTP.Checked = True
        Else
            CheckBoxBrigadniOmezeniZTP.Checked = False
        End If
        If ParametrySQLCleni(8) = 1 Then
            CheckBoxBrigadniOmezeniDuchodce.Checked = True
        Else
            CheckBoxBrigadniOmezeniDuchodce.Checked = False
        End If

        If ParametrySQLCleni(9) = 1 Then
            CheckBoxBrigadniOmezeniFunkcionar.Checked = True
        Else
            CheckBoxBrigadniOmezeniFunkcionar.Checked = False
        End If

        If ParametrySQLCleni(10) = 1 Then
            CheckBoxBrigadniOmezeniSponzor.Checked = True
        Else
            CheckBoxBrigadniOmezeniSponzor.Checked = False
        End If

        If ParametrySQLCleni(11) = 1 Then
            CheckBoxBrigadniOmezeniZena.Checked = True
        Else
            CheckBoxBrigadniOmezeniZena.Checked = False
        End If


        If ParametrySQLCleni(12) = 1 Then
            CheckBoxBrigadniOmezeniDite.Checked = True
        Else
            CheckBoxBrigadniOmezeniDite.Checked = False
        End If


        If ParametrySQLCleni(13) = 1 Then
            ' If none of flags 13–15 is 1, every gender radio ends up unchecked. Button1 then adds
            ' no gender condition, which gives the same result as the all option.
            RadioButtonPohlaviVsichni.Checked = True
        Else
            RadioButtonPohlaviVsichni.Checked = False
        End If


        If ParametrySQLCleni(14) = 1 Then
            RadioButtonPohlaviMuzi.Checked = True
        Else
            RadioButtonPohlaviMuzi.Checked = False
        End If

        If ParametrySQLCleni(15) = 1 Then
            RadioButtonPohlaviZeny.Checked = True
        Else
            RadioButtonPohlaviZeny.Checked = False
        End If

        If ParametrySQLCleni(16) = 1 Then
            CheckBoxPlatceBrigad.Checked = True
        Else
            CheckBoxPlatceBrigad.Checked = False
        End If

        If ParametrySQLCleni(17) = 1 Then
            CheckBoxSkupina.Checked = True
        Else
            CheckBoxSkupina.Checked = False
        End If

        If ParametrySQLCleni(18) = 1 Then
            CheckBoxStavClenstviClen.Checked = True
        Else
            CheckBoxStavClenstviClen.Checked = False
        End If

        If ParametrySQLCleni(19) = 1 Then
            CheckBoxStavClenstviPrispiva.Checked = True
        Else
            CheckBoxStavClenstviPrispiva.Checked = False
        End If

        If ParametrySQLCleni(20) = 1 Then
            CheckBoxStavClenstviCestne.Checked = True
        Else
            CheckBoxStavClenstviCestne.Checked = False
        End If

        If ParametrySQLCleni(21) = 1 Then
            CheckBoxStavClenstviPrestoupil.Checked = True
        Else
            CheckBoxStavClenstviPrestoupil.Checked = False
        End If

        If ParametrySQLCleni(22) = 1 Then
            CheckBoxStavClenstviUkoncil.Checked = True
        Else
            CheckBoxStavClenstviUkoncil.Checked = False
        End If

        If ParametrySQLCleni(23) = 1 Then
            CheckBoxStavClenstviVyloucen.Checked = True
        Else
            CheckBoxStavClenstviVyloucen.Checked = False
        End If

        If ParametrySQLCleni(24) = 1 Then
            CheckBoxZnacka.Checked = True
        Else
            CheckBoxZnacka.Checked = False
        End If

        If ParametrySQLCleni(25) = 1 Then
            ' If neither flag 25 nor flag 26 is 1, both sort radios stay unchecked and Button1
            ' falls back to ordering by Legitimace.
            RadioButtonPrijmeni.Checked = True
        Else
            RadioButtonPrijmeni.Checked = False
        End If

        If ParametrySQLCleni(26) = 1 Then
            RadioButtonCisloLegitimace.Checked = True
        Else
            RadioButtonCisloLegitimace.Checked = False
        End If


        ' Runs after the first-row preselection, so a group saved by an earlier confirm replaces
        ' it. Any exception from the assignment is swallowed, and the combo keeps the first group.
        Try
            ComboSkupina.Text = ParametrSkupina
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Cancel path. Closes the form without touching SQLKartyClenu, ParametrySQLCleni or
    ''' ParametrSkupina, so the previously applied filter stays in force.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the query in three layers. Each checkbox group becomes one parenthesised OR list,
    ''' groups and single conditions are joined with AND, and an ORDER BY is appended last. Most
    ''' column names carry the year suffix from Letopocet, so the filter reads the per-year columns
    ''' of Cleni.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The ID>0 seed gives the WHERE clause a first condition. Every later condition can then
        ' start with " AND " without checking whether it is the first.
        SQLKartyClenu = "SELECT * FROM Cleni WHERE ID>0"


        ' Jsou zaskrtnuta policka ve skupine VEKOVE SKUPINY?
        If CheckBoxVekovaSkupinaDeti.Checked = True Or CheckBoxVekovaSkupinaDorost.Checked = True Or CheckBoxVekovaSkupinaDospeli.Checked = True Or CheckBoxVekovaSkupinaDuchodci.Checked = True Then

            ' Pridani prvku do dotazu
            Dim QueryString As String = ""
            ' The opening parenthesis is added only after the group's guard has confirmed that at
            ' least one of its boxes is checked, so an empty "()" cannot be produced.
            SQLKartyClenu = SQLKartyClenu & " AND ("

            If CheckBoxVekovaSkupinaDeti.Checked Then
                ' QueryString is empty only before the first checked box of the group. So " OR "
                ' goes between items and never in front of the first one.
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                ' Example: with Děti and Dospělí checked and Letopocet equal to N, this group
                ' yields " AND (VekovaSkupinaN = 'Děti' OR VekovaSkupinaN = 'Dospělí')". Each
                ' literal must match the stored column text exactly, diacritics included.
                QueryString = QueryString & "VekovaSkupina" & Letopocet & " = '" & "Děti" & "'"
            End If

            If CheckBoxVekovaSkupinaDorost.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "VekovaSkupina" & Letopocet & " = '" & "Dorost" & "'"
            End If

            If CheckBoxVekovaSkupinaDospeli.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "VekovaSkupina" & Letopocet & " = '" & "Dospělí" & "'"
            End If


            If CheckBoxVekovaSkupinaDuchodci.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "VekovaSkupina" & Letopocet & " = '" & "Důchodci" & "'"
            End If

            SQLKartyClenu = SQLKartyClenu & QueryString
            ' Closing the parenthesis makes the group's OR list bind tighter than the surrounding
            ' ANDs. Without it, one OR branch would let rows bypass every other condition.
            SQLKartyClenu = SQLKartyClenu & ")"

        End If


        ' Jsou zaskrtnuta policka ve skupine BRIGADNI OMEZENI?
        If CheckBoxBrigadniOmezeniDite.Checked = True Or CheckBoxBrigadniOmezeniDuchodce.Checked = True Or CheckBoxBrigadniOmezeniFunkcionar.Checked = True Or CheckBoxBrigadniOmezeniInvalida.Checked = True Or CheckBoxBrigadniOmezeniSponzor.Checked = True Or CheckBoxBrigadniOmezeniZadne.Checked = True Or CheckBoxBrigadniOmezeniZena.Checked = True Or CheckBoxBrigadniOmezeniZTP.Checked = True Or CheckBoxBrigadniOmezeniOsvobozen.Checked = True Or CheckBoxBrigadniOmezeniDorost.Checked = True Then

            ' Pridani prvku do dotazu
            Dim QueryString As String = ""
            ' Same pattern for the brigade restriction column. This group's guard also covers the
            ' Osvobozen and Dorost boxes, so checking only one of those still opens a group here.
            SQLKartyClenu = SQLKartyClenu & " AND ("

            If CheckBoxBrigadniOmezeniDite.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Dítě" & "'"
            End If

            If CheckBoxBrigadniOmezeniDuchodce.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Důchodce" & "'"
            End If

            If CheckBoxBrigadniOmezeniFunkcionar.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Funkcionář" & "'"
            End If

            If CheckBoxBrigadniOmezeniInvalida.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Invalida" & "'"
            End If

            If CheckBoxBrigadniOmezeniSponzor.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Sponzor" & "'"
            End If

            If CheckBoxBrigadniOmezeniZadne.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Žádné" & "'"
            End If

            If CheckBoxBrigadniOmezeniZena.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Žena" & "'"
            End If

            If CheckBoxBrigadniOmezeniZTP.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "ZTP" & "'"
            End If

            If CheckBoxBrigadniOmezeniOsvobozen.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Osvobozen" & "'"
            End If

            If CheckBoxBrigadniOmezeniDorost.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                ' This Dorost is a value of the BrigadniOmezeni column, separate from the
                ' age-group Dorost tested earlier.
                QueryString = QueryString & "BrigadniOmezeni" & Letopocet & " = '" & "Dorost" & "'"
            End If

            SQLKartyClenu = SQLKartyClenu & QueryString
            SQLKartyClenu = SQLKartyClenu & ")"


        End If


        'Je zaskrtnuto policko MUZI?
        If RadioButtonPohlaviMuzi.Checked = True Then

            ' The Muzi and Zeny options both test the single boolean Zena column. The all option
            ' adds nothing, so every gender passes.
            SQLKartyClenu = SQLKartyClenu & " AND Zena = False"

        End If

        'Je zaskrtnuto policko ZENY?
        If RadioButtonPohlaviZeny.Checked = True Then

            SQLKartyClenu = SQLKartyClenu & " AND Zena = True"

        End If


        'Je zaskrtnuto policko OZNACENE?
        If CheckBoxZnacka.Checked = True Then

            ' Znacka and PlatceBrigad are compared without a year suffix, unlike the group, age,
            ' restriction and status columns.
            SQLKartyClenu = SQLKartyClenu & " AND Znacka = True"

        End If

        'Je zaskrtnuto policko Platci brigad?
        If CheckBoxPlatceBrigad.Checked = True Then

            SQLKartyClenu = SQLKartyClenu & " AND PlatceBrigad = True"

        End If


        'Je zaskrtnuto policko SKUPINA?
        If CheckBoxSkupina.Checked = True Then

            ' Apostrophes in the group name are doubled so the name stays inside the SQL string
            ' literal; for example, O'x becomes 'O''x'. The combo text is used as typed, even if
            ' it is not one of the listed items.
            SQLKartyClenu = SQLKartyClenu & " AND Skupina" & Letopocet & " = '" & Replace(ComboSkupina.Text, "'", "''") & "'"

        End If


        ' Jsou zaskrtnuta policka ve skupine Stav clenstvi?
        If CheckBoxStavClenstviClen.Checked = True Or CheckBoxStavClenstviCestne.Checked = True Or CheckBoxStavClenstviPrestoupil.Checked = True Or CheckBoxStavClenstviPrispiva.Checked = True Or CheckBoxStavClenstviUkoncil.Checked = True Or CheckBoxStavClenstviVyloucen.Checked = True Then

            ' Pridani prvku do dotazu
            Dim QueryString As String = ""
            ' Same OR-group pattern for StavClenstvi. Note that the box named Ukoncil compares
            ' against the stored text 'Ukončeno'.
            SQLKartyClenu = SQLKartyClenu & " AND ("

            If CheckBoxStavClenstviClen.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "StavClenstvi" & Letopocet & " = '" & "Člen" & "'"
            End If

            If CheckBoxStavClenstviCestne.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "StavClenstvi" & Letopocet & " = '" & "Čestné" & "'"
            End If

            If CheckBoxStavClenstviPrestoupil.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "StavClenstvi" & Letopocet & " = '" & "Přestoupil" & "'"
            End If

            If CheckBoxStavClenstviPrispiva.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "StavClenstvi" & Letopocet & " = '" & "Přispívá" & "'"
            End If

            If CheckBoxStavClenstviUkoncil.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "StavClenstvi" & Letopocet & " = '" & "Ukončeno" & "'"
            End If

            If CheckBoxStavClenstviVyloucen.Checked Then
                If QueryString <> "" Then
                    QueryString = QueryString & " OR "
                End If
                QueryString = QueryString & "StavClenstvi" & Letopocet & " = '" & "Vyloučen" & "'"
            End If


            ' Appends the collected OR list and closes the parenthesis, as in the earlier groups.
            SQLKartyClenu = SQLKartyClenu & QueryString
            SQLKartyClenu = SQLKartyClenu & ")"

        End If


        ' ORDER
        If RadioButtonPrijmeni.Checked = True Then
            ' Exactly one ORDER BY is always appended. Rows with the same Prijmeni are ordered by
            ' Jmeno.
            SQLKartyClenu = SQLKartyClenu & " ORDER BY Prijmeni, Jmeno"
        Else
            ' This branch is also taken when neither sort radio is checked, so Legitimace is the
            ' default order.
            SQLKartyClenu = SQLKartyClenu & " ORDER BY Legitimace"
        End If




        ' Vlozeni parametru do promenne pro exportu
        If CheckBoxVekovaSkupinaDeti.Checked = True Then
            ' Saves the state so the next Load reproduces it. Indices must stay in step with Load:
            ' for example, index 19 is Prispiva in both places, even though the query above
            ' handles Cestne before Prispiva.
            ParametrySQLCleni(1) = 1
        Else
            ParametrySQLCleni(1) = 0
        End If

        If CheckBoxVekovaSkupinaDorost.Checked = True Then
            ParametrySQLCleni(2) = 1
        Else
            ParametrySQLCleni(2) = 0
        End If

        If CheckBoxVekovaSkupinaDospeli.Checked = True Then
            ParametrySQLCleni(3) = 1
        Else
            ParametrySQLCleni(3) = 0
        End If

        If CheckBoxVekovaSkupinaDuchodci.Checked = True Then
            ParametrySQLCleni(4) = 1
        Else
            ParametrySQLCleni(4) = 0
        End If

        If CheckBoxBrigadniOmezeniZadne.Checked = True Then
            ParametrySQLCleni(5) = 1
        Else
            ParametrySQLCleni(5) = 0
        End If

        If CheckBoxBrigadniOmezeniInvalida.Checked = True Then
            ParametrySQLCleni(6) = 1
        Else
            ParametrySQLCleni(6) = 0
        End If

        If CheckBoxBrigadniOmezeniZTP.Checked = True Then
            ParametrySQLCleni(7) = 1
        Else
            ParametrySQLCleni(7) = 0
        End If

        If CheckBoxBrigadniOmezeniDuchodce.Checked = True Then
            ParametrySQLCleni(8) = 1
        Else
            ParametrySQLCleni(8) = 0
        End If

        If CheckBoxBrigadniOmezeniFunkcionar.Checked = True Then
            ParametrySQLCleni(9) = 1
        Else
            ParametrySQLCleni(9) = 0
        End If

        If CheckBoxBrigadniOmezeniSponzor.Checked = True Then
            ParametrySQLCleni(10) = 1
        Else
            ParametrySQLCleni(10) = 0
        End If

        If CheckBoxBrigadniOmezeniZena.Checked = True Then
            ParametrySQLCleni(11) = 1
        Else
            ParametrySQLCleni(11) = 0
        End If

        If CheckBoxBrigadniOmezeniDite.Checked = True Then
            ParametrySQLCleni(12) = 1
        Else
            ParametrySQLCleni(12) = 0
        End If

        ' The all-gender radio has no effect on the query, but it is still saved at index 13 so
        ' Load can reselect it.
        If RadioButtonPohlaviVsichni.Checked = True Then
            ParametrySQLCleni(13) = 1
        Else
            ParametrySQLCleni(13) = 0
        End If

        If RadioButtonPohlaviMuzi.Checked = True Then
            ParametrySQLCleni(14) = 1
        Else
            ParametrySQLCleni(14) = 0
        End If

        If RadioButtonPohlaviZeny.Checked = True Then
            ParametrySQLCleni(15) = 1
        Else
            ParametrySQLCleni(15) = 0
        End If

        If CheckBoxPlatceBrigad.Checked = True Then
            ParametrySQLCleni(16) = 1
        Else
            ParametrySQLCleni(16) = 0
        End If

        If CheckBoxSkupina.Checked = True Then
            ParametrySQLCleni(17) = 1
        Else
            ParametrySQLCleni(17) = 0
        End If

        If CheckBoxStavClenstviClen.Checked = True Then
            ParametrySQLCleni(18) = 1
        Else
            ParametrySQLCleni(18) = 0
        End If

        If CheckBoxStavClenstviPrispiva.Checked = True Then
            ParametrySQLCleni(19) = 1
        Else
            ParametrySQLCleni(19) = 0
        End If

        If CheckBoxStavClenstviCestne.Checked = True Then
            ParametrySQLCleni(20) = 1
        Else
            ParametrySQLCleni(20) = 0
        End If

        If CheckBoxStavClenstviPrestoupil.Checked = True Then
            ParametrySQLCleni(21) = 1
        Else
            ParametrySQLCleni(21) = 0
        End If

        If CheckBoxStavClenstviUkoncil.Checked = True Then
            ParametrySQLCleni(22) = 1
        Else
            ParametrySQLCleni(22) = 0
        End If

        If CheckBoxStavClenstviVyloucen.Checked = True Then
            ParametrySQLCleni(23) = 1
        Else
            ParametrySQLCleni(23) = 0
        End If

        If CheckBoxZnacka.Checked = True Then
            ParametrySQLCleni(24) = 1
        Else
            ParametrySQLCleni(24) = 0
        End If

        If RadioButtonPrijmeni.Checked = True Then
            ParametrySQLCleni(25) = 1
        Else
            ParametrySQLCleni(25) = 0
        End If

        If RadioButtonCisloLegitimace.Checked = True Then
            ParametrySQLCleni(26) = 1
        Else
            ParametrySQLCleni(26) = 0
        End If

        ' The combo text is saved even when CheckBoxSkupina is off, so the last chosen group
        ' reappears the next time the form opens.
        ParametrSkupina = ComboSkupina.Text


        ' The SQL and the flags are already in shared variables, so nothing after this line reads
        ' this form's controls.
        Me.Close()

        ZpracovaniDat.Show()
        ' DoEvents processes pending window messages, which lets ZpracovaniDat paint before
        ' KartyClenu.Show runs on the same thread.
        Application.DoEvents()
        KartyClenu.Show()


    End Sub

End Class
