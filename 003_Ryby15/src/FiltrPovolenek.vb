' Lets the user choose filter criteria for the permits table of year Letopocet and turns them into
' a Jet SQL query string in SQLPovolenky, then opens the form selected by CisloSestavy and closes
' itself. Three modes are chosen with RadioButton1 to RadioButton3: basic criteria, per-digit
' criteria on the first five characters of Kupon, and member criteria through a join with Cleni.
' The matching CheckedChanged handlers enable only the group boxes of the chosen mode. Every
' criterion is appended as " AND ..." after a base WHERE condition, and the returned, issuer,
' issue-period and sort options are added after the mode-specific part in every mode. On load the
' issuer and member-group combo boxes are filled from lookup tables, and the column buttons call
' OznacSloupec to tick or clear one digit column at once.
Partial Public Class FiltrPovolenek
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Modes 1 and 2 share this base query on the permits table of the year in Letopocet.
        ' SWITCH turns the Vraceno flag into the text column SumarVracen, and the WHERE ID>0
        ' condition lets every later criterion start with AND. Mode 3 replaces this with its own
        ' base query further down.
        If RadioButton1.Checked = True Or RadioButton2.Checked = True Then
            SQLPovolenky = "SELECT *, SWITCH(Vraceno = True, 'Ano', Vraceno = False, 'NE') AS SumarVracen FROM Povolenky" & Letopocet & " WHERE ID>0"
        End If

        ' Each group of options appends at most one condition. An option that is not tested here
        ' adds nothing, which leaves that criterion open.
        If RadioButton1.Checked = True Then
            'Kritera záložka Základní
            If RadioButtonA2.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND Host = False"
            End If
            If RadioButtonA3.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND Host = True"
            End If
            If RadioButtonB2.Checked = True Then
                ' InStr(3,Kupon,'1')=3 searches from the third character and returns 3 only when
                ' that character itself is the digit, so this tests the third character of Kupon.
                ' For Kupon '12634' the third character is '6', so InStr(3,Kupon,'6') returns 3
                ' and the row matches.
                SQLPovolenky = SQLPovolenky & " AND (InStr(3,Kupon,'1')=3 OR InStr(3,Kupon,'2')=3 OR InStr(3,Kupon,'6')=3)"
            End If
            If RadioButtonB3.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND (InStr(3,Kupon,'3')=3 OR InStr(3,Kupon,'4')=3 OR InStr(3,Kupon,'7')=3)"
            End If
            If RadioButtonC2.Checked = True Then
                ' Same position test on the fourth character. Kupon '12634' has '3' there, so it
                ' passes C4 but not C2 or C3.
                SQLPovolenky = SQLPovolenky & " AND (InStr(4,Kupon,'1')=4)"
            End If
            If RadioButtonC3.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND (InStr(4,Kupon,'2')=4)"
            End If
            If RadioButtonC4.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND (InStr(4,Kupon,'3')=4)"
            End If
            If RadioButtonD2.Checked = True Then
                ' Tests the fifth character. D2 accepts only '1' there, while D3 accepts any digit
                ' from 2 to 8.
                SQLPovolenky = SQLPovolenky & " AND (InStr(5,Kupon,'1')=5)"
            End If
            If RadioButtonD3.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND ((InStr(5,Kupon,'2')=5) OR (InStr(5,Kupon,'3')=5) OR (InStr(5,Kupon,'4')=5) OR (InStr(5,Kupon,'5')=5) OR (InStr(5,Kupon,'6')=5) OR (InStr(5,Kupon,'7')=5) OR (InStr(5,Kupon,'8')=5))"
            End If

        End If

        ' Columns A to E test characters 1 to 5 of Kupon. Digits ticked within one column are
        ' joined with OR, and the columns are joined with AND. A column with nothing ticked is
        ' skipped entirely, so it does not restrict the result.
        If RadioButton2.Checked = True Then
            'Kritera záložka Rozšířené vyhledávácú kritéria
            'Kritéria jsou psána jako část kódu SQL SELECT od klausule WHERE až po konec dotazu. Timto podstromem zacínají všechny dotazy.
            If CheckBoxA0.Checked = True Or CheckBoxA1.Checked = True Or CheckBoxA2.Checked = True Or CheckBoxA3.Checked = True Or _
                CheckBoxA4.Checked = True Or CheckBoxA5.Checked = True Or CheckBoxA6.Checked = True Or CheckBoxA7.Checked = True Or _
                CheckBoxA8.Checked = True Or CheckBoxA9.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND ("
                If CheckBoxA0.Checked = True Then
                    ' Mid(...,1,1) takes exactly the first character, so e.g. ticking A1 and A3
                    ' produces "Mid(...,1,1) = '1' OR Mid(...,1,1) = '3' OR " before the tail is
                    ' trimmed below.
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '0' OR "
                End If
                If CheckBoxA1.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '1' OR "
                End If
                If CheckBoxA2.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '2' OR "
                End If
                If CheckBoxA3.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '3' OR "
                End If
                If CheckBoxA4.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '4' OR "
                End If
                If CheckBoxA5.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '5' OR "
                End If
                If CheckBoxA6.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '6' OR "
                End If
                If CheckBoxA7.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '7' OR "
                End If
                If CheckBoxA8.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '8' OR "
                End If
                If CheckBoxA9.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,1,1) = '9' OR "
                End If
                ' Every ticked digit leaves a trailing " OR ", so the last three characters are
                ' "OR " and the two characters starting at Len-2 are "OR". Cutting the last four
                ' characters then removes " OR ": "... = '3' OR " becomes "... = '3'", and the
                ' closing parenthesis follows. The enclosing If guarantees that at least one digit
                ' was added.
                If Mid(SQLPovolenky, Len(SQLPovolenky) - 2, 2) = "OR" Then SQLPovolenky = Mid(SQLPovolenky, 1, Len(SQLPovolenky) - 4)
                SQLPovolenky = SQLPovolenky & ")"
            End If

            ' Same pattern for the second character of Kupon, including the trimming of the final
            ' " OR ".
            If CheckBoxB0.Checked = True Or CheckBoxB1.Checked = True Or CheckBoxB2.Checked = True Or CheckBoxB3.Checked = True Or _
                CheckBoxB4.Checked = True Or CheckBoxB5.Checked = True Or CheckBoxB6.Checked = True Or CheckBoxB7.Checked = True Or _
                CheckBoxB8.Checked = True Or CheckBoxB9.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND ("
                If CheckBoxB0.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '0' OR "
                End If
                If CheckBoxB1.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '1' OR "
                End If
                If CheckBoxB2.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '2' OR "
                End If
                If CheckBoxB3.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '3' OR "
                End If
                If CheckBoxB4.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '4' OR "
                End If
                If CheckBoxB5.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '5' OR "
                End If
                If CheckBoxB6.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '6' OR "
                End If
                If CheckBoxB7.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '7' OR "
                End If
                If CheckBoxB8.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '8' OR "
                End If
                If CheckBoxB9.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,2,1) = '9' OR "
                End If
                If Mid(SQLPovolenky, Len(SQLPovolenky) - 2, 2) = "OR" Then SQLPovolenky = Mid(SQLPovolenky, 1, Len(SQLPovolenky) - 4)
                SQLPovolenky = SQLPovolenky & ")"
            End If

            ' Same pattern for the third character.
            If CheckBoxC0.Checked = True Or CheckBoxC1.Checked = True Or CheckBoxC2.Checked = True Or CheckBoxC3.Checked = True Or _
                CheckBoxC4.Checked = True Or CheckBoxC5.Checked = True Or CheckBoxC6.Checked = True Or CheckBoxC7.Checked = True Or _
                CheckBoxC8.Checked = True Or CheckBoxC9.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND ("
                If CheckBoxC0.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '0' OR "
                End If
                If CheckBoxC1.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '1' OR "
                End If
                If CheckBoxC2.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '2' OR "
                End If
                If CheckBoxC3.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '3' OR "
                End If
                If CheckBoxC4.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '4' OR "
                End If
                If CheckBoxC5.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '5' OR "
                End If
                If CheckBoxC6.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '6' OR "
                End If
                If CheckBoxC7.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '7' OR "
                End If
                If CheckBoxC8.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '8' OR "
                End If
                If CheckBoxC9.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,3,1) = '9' OR "
                End If
                If Mid(SQLPovolenky, Len(SQLPovolenky) - 2, 2) = "OR" Then SQLPovolenky = Mid(SQLPovolenky, 1, Len(SQLPovolenky) - 4)
                SQLPovolenky = SQLPovolenky & ")"
            End If

            ' Same pattern for the fourth character.
            If CheckBoxD0.Checked = True Or CheckBoxD1.Checked = True Or CheckBoxD2.Checked = True Or CheckBoxD3.Checked = True Or _
                CheckBoxD4.Checked = True Or CheckBoxD5.Checked = True Or CheckBoxD6.Checked = True Or CheckBoxD7.Checked = True Or _
                CheckBoxD8.Checked = True Or CheckBoxD9.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND ("
                If CheckBoxD0.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '0' OR "
                End If
                If CheckBoxD1.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '1' OR "
                End If
                If CheckBoxD2.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '2' OR "
                End If
                If CheckBoxD3.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '3' OR "
                End If
                If CheckBoxD4.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '4' OR "
                End If
                If CheckBoxD5.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '5' OR "
                End If
                If CheckBoxD6.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '6' OR "
                End If
                If CheckBoxD7.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '7' OR "
                End If
                If CheckBoxD8.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '8' OR "
                End If
                If CheckBoxD9.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,4,1) = '9' OR "
                End If
                If Mid(SQLPovolenky, Len(SQLPovolenky) - 2, 2) = "OR" Then SQLPovolenky = Mid(SQLPovolenky, 1, Len(SQLPovolenky) - 4)
                SQLPovolenky = SQLPovolenky & ")"
            End If

            ' Same pattern for the fifth character.
            If CheckBoxE0.Checked = True Or CheckBoxE1.Checked = True Or CheckBoxE2.Checked = True Or CheckBoxE3.Checked = True Or _
                CheckBoxE4.Checked = True Or CheckBoxE5.Checked = True Or CheckBoxE6.Checked = True Or CheckBoxE7.Checked = True Or _
                CheckBoxE8.Checked = True Or CheckBoxE9.Checked = True Then
                SQLPovolenky = SQLPovolenky & " AND ("
                If CheckBoxE0.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '0' OR "
                End If
                If CheckBoxE1.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '1' OR "
                End If
                If CheckBoxE2.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '2' OR "
                End If
                If CheckBoxE3.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '3' OR "
                End If
                If CheckBoxE4.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '4' OR "
                End If
                If CheckBoxE5.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '5' OR "
                End If
                If CheckBoxE6.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '6' OR "
                End If
                If CheckBoxE7.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '7' OR "
                End If
                If CheckBoxE8.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '8' OR "
                End If
                If CheckBoxE9.Checked = True Then
                    SQLPovolenky = SQLPovolenky & "Mid(Povolenky" & Letopocet & ".Kupon,5,1) = '9' OR "
                End If
                If Mid(SQLPovolenky, Len(SQLPovolenky) - 2, 2) = "OR" Then SQLPovolenky = Mid(SQLPovolenky, 1, Len(SQLPovolenky) - 4)
                SQLPovolenky = SQLPovolenky & ")"
            End If

        End If

        ' Member mode restarts the query, so nothing from modes 1 and 2 is kept. Selecting only
        ' the permit columns plus SumarVracen keeps the Cleni columns out of the result. Because
        ' the condition Cleni.ID>0 is not true when the left join finds no member, permits without
        ' a matching Legitimace drop out.
        If RadioButton3.Checked = True Then
            'Kritera záložka Člen
            SQLPovolenky = "SELECT Povolenky" & Letopocet & ".*, SWITCH(Vraceno = True, 'Ano', Vraceno = False, 'NE') AS SumarVracen FROM Povolenky" & Letopocet & " LEFT JOIN Cleni ON Povolenky" & Letopocet & ".IDClena = Cleni.Legitimace WHERE Cleni.ID>0"
            If RadioButtonDrzitel1.Checked = True Then
                ' The group column carries the year suffix, as the permits table does. Doubling
                ' single quotes keeps the combo text inside the SQL string literal, e.g. A'B
                ' becomes 'A''B'.
                SQLPovolenky = SQLPovolenky & " AND Cleni.Skupina" & Letopocet & " = '" & Replace(ComboBoxSkupina.Text, "'", "''") & "'"
            End If
            If RadioButtonDrzitel2.Checked = True Then
                ' Same construction for the age group column of that year.
                SQLPovolenky = SQLPovolenky & " AND Cleni.VekovaSkupina" & Letopocet & " = '" & Replace(ComboBoxVekovaSkupina.Text, "'", "''") & "'"
            End If
        End If

        ' From here on the options apply in every mode and are simply appended with AND.
        If RadioButtonVracene2.Checked = True Then SQLPovolenky = SQLPovolenky & " AND Vraceno = True"
        If RadioButtonVracene3.Checked = True Then SQLPovolenky = SQLPovolenky & " AND Vraceno = False"
        ' The issuer name is quoted the same way as the member group above.
        If CheckBoxVydane.Checked = True Then SQLPovolenky = SQLPovolenky & " AND PovolenkuVydal = '" & Replace(ComboBox1.Text, "'", "''") & "'"
        If CheckBoxObdobi.Checked = True Then
            'Instance pro ověření správnosti datumu.
            Dim phbufPeriodDateFrom, phbufPeriodDateTo As Date
            ' CDate parses both texts using the current culture settings. If either text cannot be
            ' read as a date, control goes to the Catch block.
            Try
                phbufPeriodDateFrom = CDate(TextBox1.Text)
                phbufPeriodDateTo = CDate(TextBox2.Text)
            Catch ex As Exception
                ' On a bad date the handler leaves before any report form is opened and before
                ' Close, so the form stays open for correction. SQLPovolenky keeps the partly
                ' built text.
                MsgBox("Chybně uvedené datum výdeje povolenky od/do!")
                Exit Sub
            End Try
            ' Jet date literals between # signs are read as month/day/year, so the parts are
            ' placed in that order whatever the local format is. For example, 5 March 2015 becomes
            ' #3/5/2015#. Both bounds are inclusive.
            SQLPovolenky = SQLPovolenky & " AND DatumVydani >= #" & phbufPeriodDateFrom.Month & "/" & phbufPeriodDateFrom.Day & "/" & phbufPeriodDateFrom.Year & "# AND DatumVydani <= #" & phbufPeriodDateTo.Month & "/" & phbufPeriodDateTo.Day & "/" & phbufPeriodDateTo.Year & "#"
        End If

        ' At most one sort option adds ORDER BY; if none is checked, the query has no ordering.
        If RadioButtonRadit1.Checked = True Then SQLPovolenky = SQLPovolenky & " ORDER BY Kupon"
        If RadioButtonRadit2.Checked = True Then SQLPovolenky = SQLPovolenky & " ORDER BY DatumVydani"
        If RadioButtonRadit3.Checked = True Then SQLPovolenky = SQLPovolenky & " ORDER BY Legitimace"

        ' SQLPovolenky is not passed to these forms; the value of CisloSestavy alone decides which
        ' one is shown.
        Select Case CisloSestavy
            Case Is = 0
                PovolenkyVydane.Show()
            Case Is = 401
                ' ShowDialog blocks until that dialog is closed, so TiskoveSestavy opens only
                ' after it.
                ZadejPopisSestavy.ShowDialog()
                TiskoveSestavy.Show()
            Case Is = 402
                TiskoveSestavy.Show()
        End Select

        ' The filter form closes in every case that reaches this line, including values of
        ' CisloSestavy that open nothing.
        Me.Close()

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the button becomes checked and when it becomes unchecked. The
    ''' handler does not read Checked; it always applies the layout of extended mode.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        ' Integers are converted to Boolean here: 0 gives False and 1 gives True. Only
        ' GroupBoxRozsirene stays enabled.
        GroupBoxZaklad1.Enabled = 0
        GroupBoxZaklad2.Enabled = 0
        GroupBoxZaklad3.Enabled = 0
        GroupBoxZaklad4.Enabled = 0
        GroupBoxRozsirene.Enabled = 1
        GroupBoxDrzitel.Enabled = 0

    End Sub

    ''' <summary>
    ''' Member mode: only the holder group box is enabled. As above, the handler runs on both
    ''' checking and unchecking.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        GroupBoxZaklad1.Enabled = 0
        GroupBoxZaklad2.Enabled = 0
        GroupBoxZaklad3.Enabled = 0
        GroupBoxZaklad4.Enabled = 0
        GroupBoxRozsirene.Enabled = 0
        GroupBoxDrzitel.Enabled = 1

    End Sub

    ''' <summary>
    ''' Basic mode: the four basic group boxes are enabled and the extended and holder boxes are
    ''' disabled.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        GroupBoxZaklad1.Enabled = 1
        GroupBoxZaklad2.Enabled = 1
        GroupBoxZaklad3.Enabled = 1
        GroupBoxZaklad4.Enabled = 1
        GroupBoxRozsirene.Enabled = 0
        GroupBoxDrzitel.Enabled = 0

    End Sub

    Private Sub FiltrPovolenek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The caption shows the year whose tables the query will use.
        Me.Text = "Filtr vydaných povolenek - rok " & Letopocet

        'naplnění seznamů Povolenku vydal a Skupina člena z číselníků
        Dim Pripojeni As New OleDb.OleDbConnection
        ' Uses the Jet 4.0 OLE DB provider on the database file named in AdresaDatabaze.
        Pripojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Tabulka As New DataTable
        Dim Adapter As New OleDb.OleDbDataAdapter("SELECT PovolenkuVydal FROM CiselnikPovolenkuVydal", Pripojeni)
        ' Fill opens the closed connection itself and closes it again afterwards, so no Open or
        ' Close call is needed.
        Adapter.Fill(Tabulka)
        Dim i As Integer
        For i = 0 To Tabulka.Rows.Count - 1
            ComboBox1.Items.Add(Tabulka.Rows(i).Item("PovolenkuVydal"))
        Next
        ' Preselects the first issuer only when the lookup table returned rows; an empty table
        ' leaves the box unselected.
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0

        ' A fresh table is needed because Fill would otherwise add the second result's column and
        ' rows to the first one.
        Tabulka = New DataTable
        Adapter = New OleDb.OleDbDataAdapter("SELECT SkupinaClenu FROM CiselnikSkupinyClenu", Pripojeni)
        Adapter.Fill(Tabulka)
        For i = 0 To Tabulka.Rows.Count - 1
            ComboBoxSkupina.Items.Add(Tabulka.Rows(i).Item("SkupinaClenu"))
        Next
        If ComboBoxSkupina.Items.Count > 0 Then ComboBoxSkupina.SelectedIndex = 0
        ' Sets index 0 without a check, so the age-group list must already contain at least one
        ' item; on an empty list this setter throws.
        ComboBoxVekovaSkupina.SelectedIndex = 0
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without building a query or opening any report, leaving SQLPovolenky as it was.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The button above each column of the detailed filter (A to E, one digit of the coupon) ticks
    ''' the whole column, or clears it when every box in it is already ticked.
    ''' </summary>
    Private Sub OznacSloupec(ByVal Sloupec As String)
        ' Zatrhnout becomes True as soon as one box in the column is unticked; if none of the
        ' column's boxes is found, it stays False and nothing changes.
        Dim Zatrhnout As Boolean = False
        Dim Prvek As Control
        ' First pass only reads the column. Only direct children of GroupBoxRozsirene are visited,
        ' and the name prefix picks, e.g., CheckBoxA0 to CheckBoxA9 for column "A".
        For Each Prvek In GroupBoxRozsirene.Controls
            If TypeOf Prvek Is CheckBox AndAlso Prvek.Name.StartsWith("CheckBox" & Sloupec) Then
                If Not CType(Prvek, CheckBox).Checked Then Zatrhnout = True
            End If
        Next
        ' Second pass sets every box of the column to the same value. With 3 of 10 ticked, all 10
        ' become ticked; with all 10 ticked, all are cleared.
        For Each Prvek In GroupBoxRozsirene.Controls
            If TypeOf Prvek Is CheckBox AndAlso Prvek.Name.StartsWith("CheckBox" & Sloupec) Then CType(Prvek, CheckBox).Checked = Zatrhnout
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Column A holds the first character of Kupon in the extended query.
        OznacSloupec("A")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Column B holds the second character of Kupon.
        OznacSloupec("B")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Column C holds the third character of Kupon.
        OznacSloupec("C")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Column D holds the fourth character of Kupon.
        OznacSloupec("D")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Column E holds the fifth character of Kupon.
        OznacSloupec("E")
    End Sub
End Class
