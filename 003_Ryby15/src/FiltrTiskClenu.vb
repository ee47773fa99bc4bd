' Lets the user pick a member report and its filters, then turns those choices into a Jet SQL
' query over the Cleni table and opens the form that prints it. On load it fills ComboSkupina from
' CiselnikSkupinyClenu. On confirm it builds SQLTiskClenu in a fixed order: a SELECT chosen by the
' two-digit report code, then optional AND groups for VekovaSkupina, BrigadniOmezeni, sex, flags,
' Skupina and StavClenstvi, then an ORDER BY. Per-year columns are named by appending Letopocet to
' a base name, and the query and report number are handed on through variables declared outside
' this class before the next form is shown.
Imports System.Data.OleDb

Public Class FiltrTiskClenu

    Private Sub FiltrTiskClenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Spojeni As New OleDb.OleDbConnection
        Dim Prikaz As OleDb.OleDbDataAdapter
        Dim Cteni As DataTable
        Dim i As Integer

        ' Letopocet is the year every per-year column and the age calculation refer to, so the
        ' title shows which year's data will be filtered.
        Me.Text = "Filtr - Tisk sestav členů za rok " & Letopocet

        ' Jet OLE DB provider, so the SQL built later uses Jet syntax such as SWITCH,
        ' DateDiff('yyyy', ...) and True/False literals.
        Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Prikaz = New OleDb.OleDbDataAdapter("Select * from CiselnikSkupinyClenu", Spojeni)
        Cteni = New DataTable
        ' Fill opens the closed connection itself and closes it again, so no explicit Open is
        ' needed here.
        Prikaz.Fill(Cteni)

        For i = 0 To Cteni.Rows.Count - 1
            ComboSkupina.Items.Add(Cteni.Rows(i).Item("SkupinaClenu"))
        Next i
        ' Rows(0) exists only when CiselnikSkupinyClenu is not empty.
        If Cteni.Rows.Count > 0 Then ComboSkupina.Text = Cteni.Rows(0).Item("SkupinaClenu")

        ' The preset text begins with "01", so Mid in Button1_Click yields report 01 if the user
        ' never changes the selection.
        ComboBoxSestava.Text = "01 - Seznam členů (jméno, příjmení, dat. naroz., legitimace)"


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without building a query or opening any report form.
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Omezeni As String
        Dim VybranaSestava As String
        Dim JmenoPrijmeni As String

        PopisSestavy = Me.TextBox1.Text
        ' The report code is the first two characters of the combo text, e.g. "01 - Seznam členů
        ' ..." gives "01"; both Select Case blocks below branch on it.
        VybranaSestava = Mid(ComboBoxSestava.Text, 1, 2)
        JmenoPrijmeni = ""
        ' SWITCH picks one of four name layouts by whether TitulPred and TitulZa are present,
        ' treating Null and '' alike. For example, only TitulPred present gives "TitulPred Jmeno
        ' Prijmeni". The fragment ends with a comma because it is spliced in front of Legitimace.
        If RadioButtonJmeno1.Checked Then JmenoPrijmeni = "TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni + ', ' + TitulZa)) AS Jmeno,"
        ' Surname-first layout with titles appended after commas. If neither radio button is
        ' checked, JmenoPrijmeni stays empty and reports 01–06 simply have no Jmeno column.
        If RadioButtonJmeno2.Checked Then JmenoPrijmeni = "TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ', ' + Jmeno, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ', ' + Jmeno + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), Prijmeni + ', ' + Jmeno + ', ' + TitulPred, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), Prijmeni + ', ' + Jmeno + ', ' + TitulPred + ', ' + TitulZa)) AS Jmeno,"

        Select Case VybranaSestava
            Case "01", "02", "03", "04", "05", "06"
                ' WHERE ID>0 gives every query a base condition, so each filter below can always
                ' start with " AND". DateDiff with 'yyyy' counts year boundaries up to 31.12 of
                ' Letopocet, so Vek is the age reached by the end of that year whatever the birth
                ' month.
                SQLTiskClenu = "SELECT " & JmenoPrijmeni & " Legitimace, DatumNarozeni, Telefon, Email, " &
                      "Ulice + ' ' + CP + ', ' +  Mesto + ', ' + STR(PSC) AS Mesto, " &
                      "YEAR(DatumNarozeni) AS RokNarozeni, " &
                      "DateDiff('yyyy', DatumNarozeni, '31.12." & Letopocet & "') AS Vek FROM Cleni WHERE ID>0"
            Case "07"
                ' Report 07 yields a single multi-line column: name, street with CP, Mesto and
                ' PSC, separated by CR LF. In Jet, + gives Null if any operand is Null, while &
                ' treats Null as empty.
                SQLTiskClenu = "SELECT (TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni + ', ' + TitulZa, (TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni, (TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni + ', ' + TitulZa)) & CHR(13) & CHR(10) & Ulice + ' ' + CP & CHR(13) & CHR(10) & Mesto & CHR(13) & CHR(10) & PSC) AS AdresaDoruceni FROM Cleni WHERE ID>0"
            Case "08"
                ' Each year-suffixed column is aliased to its base name, so the result columns are
                ' named the same whatever Letopocet is.
                SQLTiskClenu = "SELECT Legitimace, TitulPred, TitulZa, Jmeno, Prijmeni, Datumnarozeni, Ulice, CP, Mesto, Str(PSC) AS PSC, " &
                      "VekovaSkupina" & Letopocet & " AS VekovaSkupina, Skupina" & Letopocet & " AS Skupina, " &
                      "BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, StavClenstvi" & Letopocet & " AS StavClenstvi " &
                      "FROM Cleni WHERE ID>0"
        End Select

        ' The outer test ensures at least one term goes inside the parentheses, so " AND ()" is
        ' never produced.
        If CheckBoxVekovaSkupinaDeti.Checked Or CheckBoxVekovaSkupinaDorost.Checked Or CheckBoxVekovaSkupinaDospeli.Checked Or CheckBoxVekovaSkupinaDuchodci.Checked Then
            Omezeni = ""
            ' Terms are joined with OR and only the first has no leading " OR ". For example, Děti
            ' plus Dospělí checked appends " AND (VekovaSkupina<year> = 'Děti' OR
            ' VekovaSkupina<year> = 'Dospělí')".
            SQLTiskClenu = SQLTiskClenu & " AND ("
            If CheckBoxVekovaSkupinaDeti.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "VekovaSkupina" & Letopocet & " = 'Děti'"
            End If
            If CheckBoxVekovaSkupinaDorost.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "VekovaSkupina" & Letopocet & " = 'Dorost'"
            End If
            If CheckBoxVekovaSkupinaDospeli.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "VekovaSkupina" & Letopocet & " = 'Dospělí'"
            End If
            If CheckBoxVekovaSkupinaDuchodci.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "VekovaSkupina" & Letopocet & " = 'Důchodci'"
            End If
            SQLTiskClenu = SQLTiskClenu & Omezeni
            SQLTiskClenu = SQLTiskClenu & ")"
        End If

        ' Same OR-group pattern as the VekovaSkupina filter, applied to the BrigadniOmezeni column
        ' of Letopocet and ANDed with the previous groups.
        If CheckBoxBrigadniOmezeniDite.Checked Or CheckBoxBrigadniOmezeniDuchodce.Checked Or CheckBoxBrigadniOmezeniFunkcionar.Checked Or CheckBoxBrigadniOmezeniInvalida.Checked Or CheckBoxBrigadniOmezeniSponzor.Checked Or CheckBoxBrigadniOmezeniZadne.Checked Or CheckBoxBrigadniOmezeniZena.Checked Or CheckBoxBrigadniOmezeniZTP.Checked Or CheckBoxBrigadniOmezeniOsvobozen.Checked Or CheckBoxBrigadniOmezeniDorost.Checked Then
            Omezeni = ""
            SQLTiskClenu = SQLTiskClenu & " AND ("
            If CheckBoxBrigadniOmezeniDite.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Dítě'"
            End If
            If CheckBoxBrigadniOmezeniDuchodce.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Důchodce'"
            End If
            If CheckBoxBrigadniOmezeniFunkcionar.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Funkcionář'"
            End If
            If CheckBoxBrigadniOmezeniInvalida.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Invalida'"
            End If
            If CheckBoxBrigadniOmezeniSponzor.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Sponzor'"
            End If
            If CheckBoxBrigadniOmezeniZadne.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Žádné'"
            End If
            If CheckBoxBrigadniOmezeniZena.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Žena'"
            End If
            If CheckBoxBrigadniOmezeniZTP.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'ZTP'"
            End If
            If CheckBoxBrigadniOmezeniOsvobozen.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Osvobozen'"
            End If
            If CheckBoxBrigadniOmezeniDorost.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "BrigadniOmezeni" & Letopocet & " = 'Dorost'"
            End If
            SQLTiskClenu = SQLTiskClenu & Omezeni
            SQLTiskClenu = SQLTiskClenu & ")"
        End If

        ' If neither sex button is checked, nothing is added and both values of Zena pass.
        If RadioButtonPohlaviMuzi.Checked Then SQLTiskClenu = SQLTiskClenu & " AND Zena = False"
        If RadioButtonPohlaviZeny.Checked Then SQLTiskClenu = SQLTiskClenu & " AND Zena = True"

        If CheckBoxZnacka.Checked Then SQLTiskClenu = SQLTiskClenu & " AND Znacka = True"

        If CheckBoxPlatceBrigad.Checked Then SQLTiskClenu = SQLTiskClenu & " AND PlatceBrigad = True"

        ' Doubling apostrophes keeps a group name that contains one a valid quoted Jet literal.
        If CheckBoxSkupina.Checked Then SQLTiskClenu = SQLTiskClenu & " AND Skupina" & Letopocet & " = '" & Replace(ComboSkupina.Text, "'", "''") & "'"

        ' Membership-state OR group. It follows the same pattern and is again ANDed with
        ' everything before it.
        If CheckBoxStavClenstviClen.Checked Or CheckBoxStavClenstviCestne.Checked Or CheckBoxStavClenstviPrestoupil.Checked Or CheckBoxStavClenstviPrispiva.Checked Or CheckBoxStavClenstviUkoncil.Checked Or CheckBoxStavClenstviVyloucen.Checked Then
            Omezeni = ""
            SQLTiskClenu = SQLTiskClenu & " AND ("
            If CheckBoxStavClenstviClen.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "StavClenstvi" & Letopocet & " = 'Člen'"
            End If
            If CheckBoxStavClenstviCestne.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "StavClenstvi" & Letopocet & " = 'Čestné'"
            End If
            If CheckBoxStavClenstviPrestoupil.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "StavClenstvi" & Letopocet & " = 'Přestoupil'"
            End If
            If CheckBoxStavClenstviPrispiva.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "StavClenstvi" & Letopocet & " = 'Přispívá'"
            End If
            If CheckBoxStavClenstviUkoncil.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "StavClenstvi" & Letopocet & " = 'Ukončeno'"
            End If
            If CheckBoxStavClenstviVyloucen.Checked Then
                If Omezeni <> "" Then Omezeni = Omezeni & " OR "
                Omezeni = Omezeni & "StavClenstvi" & Letopocet & " = 'Vyloučen'"
            End If
            SQLTiskClenu = SQLTiskClenu & Omezeni
            SQLTiskClenu = SQLTiskClenu & ")"
        End If

        ' Report 06 ignores the sort radio buttons. It keeps only people turning 50, 60, 70, 75,
        ' 80 or 85 in Letopocet or born before Letopocet − 85, ordered by month and day. For
        ' example, someone born in Letopocet − 60 passes the second term.
        If VybranaSestava = "06" Then
            SQLTiskClenu = SQLTiskClenu & " AND (YEAR(DatumNarozeni) = " & Letopocet - 50 & " OR " &
                            "YEAR(DatumNarozeni) = " & Letopocet - 60 & " OR " &
                            "YEAR(DatumNarozeni) = " & Letopocet - 70 & " OR " &
                            "YEAR(DatumNarozeni) = " & Letopocet - 75 & " OR " &
                            "YEAR(DatumNarozeni) = " & Letopocet - 80 & " OR " &
                            "YEAR(DatumNarozeni) = " & Letopocet - 85 & " OR " &
                            "YEAR(DatumNarozeni) < " & Letopocet - 85 & ") " &
                            "ORDER BY MONTH(DatumNarozeni), DAY(DatumNarozeni)"
        ElseIf RadioButtonPrijmeni.Checked Then
            ' The ORDER BY is always appended last, after every WHERE part, because nothing is
            ' added to SQLTiskClenu after this block.
            SQLTiskClenu = SQLTiskClenu & " ORDER BY Prijmeni, Jmeno"
        Else
            SQLTiskClenu = SQLTiskClenu & " ORDER BY Legitimace"
        End If


        ' Maps the report code to CisloSestavy before TiskoveSestavy is shown. Codes 05 and 06 map
        ' to 106 and 105, and 08 maps to 107. A code outside 01–08 matches no case, so no form is
        ' opened.
        Select Case VybranaSestava
            Case "01"
                CisloSestavy = 101
                Me.Close()
                TiskoveSestavy.Show()
            Case "02"
                CisloSestavy = 102
                Me.Close()
                TiskoveSestavy.Show()
            Case "03"
                CisloSestavy = 103
                Me.Close()
                TiskoveSestavy.Show()
            Case "04"
                CisloSestavy = 104
                Me.Close()
                TiskoveSestavy.Show()
            Case "05"
                CisloSestavy = 106
                Me.Close()
                TiskoveSestavy.Show()
            Case "06"
                CisloSestavy = 105
                Me.Close()
                TiskoveSestavy.Show()
            Case "07"
                ' Report 07 passes its query through SQLTiskAdresy and sets AdresaDoruceni, then
                ' opens VolbaObalky instead of TiskoveSestavy. CisloSestavy is left unchanged.
                SQLTiskAdresy = SQLTiskClenu
                Me.Close()
                AdresaDoruceni = "Jednotlivé adresy členů..."
                VolbaObalky.Show()
            Case "08"
                CisloSestavy = 107
                Me.Close()
                TiskoveSestavy.Show()

        End Select


    End Sub


End Class
