' Builds the filter form for printing payments of the current year. On load, it fills the
' description combo box from the CiselnikPlatby table for that year. The confirm button assembles
' a Jet SQL query and a human-readable caption from the chosen period, type, description and
' payment-method options. It stores them, with the chosen report number, in the shared variables
' SQLTiskPlatby, PopisSestavy and CisloSestavy, then closes itself and shows TiskoveSestavy.
Imports System.Data.OleDb

Public Class FiltrTiskPlateb

    Private Sub FiltrTiskPlateb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Aktualizace titulku
        Me.Text = "Tisk plateb - rok " & Letopocet

        ' Preselects January so the month option already has a value if it is chosen without
        ' touching the combo box.
        ComboBoxMesic.Text = "leden"
        Dim OdbcPripojeni As New OleDbConnection
        Dim OdbcDataAdapter As OleDbDataAdapter
        OdbcPripojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze

        Dim TextPopis As DataTable
        Dim I As Integer
        ' Fill opens and closes the connection itself, so no explicit Open is needed; only
        ' descriptions valid for Letopocet are listed, sorted alphabetically.
        OdbcDataAdapter = New OleDbDataAdapter("SELECT TextPopis FROM CiselnikPlatby WHERE PlatnostRok = " & Letopocet & " ORDER BY TextPopis", OdbcPripojeni)
        TextPopis = New DataTable
        OdbcDataAdapter.Fill(TextPopis)
        For I = 0 To TextPopis.Rows.Count - 1
            ComboBoxTextPopis.Items.Add(TextPopis.Rows(I)("TextPopis"))
        Next
        ' The first description is preselected only when the year has any; an empty code list
        ' leaves the combo box blank.
        If TextPopis.Rows.Count > 0 Then ComboBoxTextPopis.Text = TextPopis.Rows(0)("TextPopis")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        'Sestavení textu k podmínkám filtru
        SQLTiskPlatby = "SELECT Doklad, TextPopis, PlatilPrevzal, Datum, CastkaPrijem, CastkaVydej, SWITCH(Hotovost = False,'Hotově',Hotovost = True,'Převodem') AS ZpusobPlatby FROM Platby" & Letopocet & " WHERE ID > 0"
        Dim WherePodminka As String = ""

        ' The whole-year option adds no date condition, because the per-year table already limits
        ' the rows; only the caption is set.
        If RadioButtonA1.Checked Then PopisSestavy = "Za období: rok " & Letopocet
        If RadioButtonA2.Checked Then
            ' The text must match one of these Czech month names exactly. Each case yields a
            ' closed range in Jet's month-first #MM/DD/YYYY# literal form.
            Select Case ComboBoxMesic.Text
                Case "leden"
                    WherePodminka = "Datum >= #01/01/" & Letopocet & "# AND Datum <= #01/31/" & Letopocet & "#"
                Case "únor"
                    ' A year divisible by 4 gets 29 days: for 2024, the range ends at
                    ' #02/29/2024#, otherwise at #02/28/2024#.
                    If Letopocet Mod 4 = 0 Then
                        WherePodminka = "Datum >= #02/01/" & Letopocet & "# AND Datum <= #02/29/" & Letopocet & "#"
                    Else
                        WherePodminka = "Datum >= #02/01/" & Letopocet & "# AND Datum <= #02/28/" & Letopocet & "#"
                    End If
                Case "březen"
                    WherePodminka = "Datum >= #03/01/" & Letopocet & "# AND Datum <= #03/31/" & Letopocet & "#"
                Case "duben"
                    WherePodminka = "Datum >= #04/01/" & Letopocet & "# AND Datum <= #04/30/" & Letopocet & "#"
                Case "květen"
                    WherePodminka = "Datum >= #05/01/" & Letopocet & "# AND Datum <= #05/31/" & Letopocet & "#"
                Case "červen"
                    WherePodminka = "Datum >= #06/01/" & Letopocet & "# AND Datum <= #06/30/" & Letopocet & "#"
                Case "červenec"
                    WherePodminka = "Datum >= #07/01/" & Letopocet & "# AND Datum <= #07/31/" & Letopocet & "#"
                Case "srpen"
                    WherePodminka = "Datum >= #08/01/" & Letopocet & "# AND Datum <= #08/31/" & Letopocet & "#"
                Case "září"
                    WherePodminka = "Datum >= #09/01/" & Letopocet & "# AND Datum <= #09/30/" & Letopocet & "#"
                Case "říjen"
                    WherePodminka = "Datum >= #10/01/" & Letopocet & "# AND Datum <= #10/31/" & Letopocet & "#"
                Case "listopad"
                    WherePodminka = "Datum >= #11/01/" & Letopocet & "# AND Datum <= #11/30/" & Letopocet & "#"
                Case "prosinec"
                    WherePodminka = "Datum >= #12/01/" & Letopocet & "# AND Datum <= #12/31/" & Letopocet & "#"
            End Select
            SQLTiskPlatby = SQLTiskPlatby & " AND " & WherePodminka
            PopisSestavy = "Za období: " & ComboBoxMesic.Text & " " & Letopocet
        End If
        If RadioButtonA3.Checked Then
            Dim PKP As Date
            Dim KKP As Date
            Try
                PKP = CDate(TextBox1.Text)
                KKP = CDate(TextBox2.Text)
                ' Both typed dates are parsed with the current culture and rewritten month first,
                ' with the month and day zero-padded. For example, 5 March 2024 becomes
                ' #03/05/2024#.
                WherePodminka = "Datum >= #"
                If PKP.Month < 10 Then WherePodminka = WherePodminka & "0"
                WherePodminka = WherePodminka & PKP.Month & "/"
                If PKP.Day < 10 Then WherePodminka = WherePodminka & "0"
                WherePodminka = WherePodminka & PKP.Day & "/" & PKP.Year & "# AND Datum <= #"
                If KKP.Month < 10 Then WherePodminka = WherePodminka & "0"
                WherePodminka = WherePodminka & KKP.Month & "/"
                If KKP.Day < 10 Then WherePodminka = WherePodminka & "0"
                WherePodminka = WherePodminka & KKP.Day & "/" & KKP.Year & "#"
                SQLTiskPlatby = SQLTiskPlatby & " AND " & WherePodminka
                PopisSestavy = "Za období od " & TextBox1.Text & " do " & TextBox2.Text
            Catch ex As Exception
                MsgBox("Chybně zadané datum v rozsahu Za období!")
                Exit Sub
            End Try
        End If
        ' The type, description and method options each narrow the query with another AND. They
        ' append to whatever period caption was set above.
        If RadioButtonB2.Checked Then
            SQLTiskPlatby = SQLTiskPlatby & " AND CastkaPrijem > 0"
            PopisSestavy = PopisSestavy & ", pouze příjmy"
        End If
        If RadioButtonB3.Checked Then
            SQLTiskPlatby = SQLTiskPlatby & " AND CastkaVydej > 0"
            PopisSestavy = PopisSestavy & ", pouze výdeje"
        End If
        If RadioButtonB4.Checked Then
            ' Apostrophes are doubled so a description such as O'Neil stays inside the SQL string
            ' literal as 'O''Neil'.
            SQLTiskPlatby = SQLTiskPlatby & " AND TextPopis = '" & Replace(ComboBoxTextPopis.Text, "'", "''") & "'"
            PopisSestavy = PopisSestavy & ", pouze " & ComboBoxTextPopis.Text
        End If
        If RadioButtonC2.Checked Then
            SQLTiskPlatby = SQLTiskPlatby & " AND Hotovost = False"
            PopisSestavy = PopisSestavy & ", pouze hotově"
        End If
        If RadioButtonC3.Checked Then
            SQLTiskPlatby = SQLTiskPlatby & " AND Hotovost = True"
            PopisSestavy = PopisSestavy & ", pouze převodem"
        End If
        SQLTiskPlatby = SQLTiskPlatby & " ORDER BY Datum"

        ' The report number chooses the layout; if neither option is checked, CisloSestavy keeps
        ' its previous value.
        If RadioButtonD1.Checked Then CisloSestavy = 601
        If RadioButtonD2.Checked Then CisloSestavy = 602
        ' All shared values are already set at this point, before the report form is shown.
        Me.Close()
        TiskoveSestavy.Show()

    End Sub
End Class
