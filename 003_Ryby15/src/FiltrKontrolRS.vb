''' <summary>
''' Lets the user pick a revir, a CisloRS and a checked member for KontrolyRS records and turns the
''' ticked choices into a query in the shared SQLKontrolyRS before opening ZaznamyKontrolRS. On
''' load, three combo boxes are filled from lookup tables. Picking a combo item ticks the matching
''' checkbox and copies the item's leading characters into its textbox. Button1 then converts each
''' ticked textbox with CLng and appends one condition per tick.
''' </summary>
Public Class FiltrKontrolRS

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The always-true ID >0 condition lets every optional filter below begin with AND,
        ' whichever of them are ticked.
        SQLKontrolyRS = "SELECT * FROM KontrolyRS" & Letopocet & " WHERE ID >0"

        If (CheckBox1.Checked = True) Then
            Try
                ' A value CLng cannot convert shows a message and leaves the click, so the form
                ' stays open and ZaznamyKontrolRS is not shown.
                SQLKontrolyRS = SQLKontrolyRS & " AND Revir = " & CLng(TextBox1.Text)
            Catch ex As Exception
                MsgBox("Chbya v čísle revíru!")
                Exit Sub
            End Try
        End If

        If (CheckBox2.Checked = True) Then
            Try
                SQLKontrolyRS = SQLKontrolyRS & " AND CisloRS = " & CLng(TextBox2.Text)
            Catch ex As Exception
                MsgBox("Chbya v čísle odznaku člena RS!")
                Exit Sub
            End Try
        End If

        If (CheckBox3.Checked = True) Then
            Try
                SQLKontrolyRS = SQLKontrolyRS & " AND IDClena = " & CLng(TextBox3.Text)
            Catch ex As Exception
                MsgBox("Chbya v ID člena (kontrolovaného)!")
                Exit Sub
            End Try
        End If

        SQLKontrolyRS = SQLKontrolyRS & " ORDER BY Datum, Revir, CisloRS"
        ' SQLKontrolyRS is complete at this point, before ZaznamyKontrolRS is shown.
        Me.Close()
        ZaznamyKontrolRS.Show()

    End Sub

    Private Sub FiltrKontrolRS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Filtr záznamů kontrol RS za rok " & Letopocet

        Dim spoj As New OleDb.OleDbConnection
        Dim dan1, dan2, dan3 As OleDb.OleDbDataAdapter
        Dim i As Long


        ' Fill opens and closes the connection itself, so spoj is never opened here.
        Dim spojeni1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim spojeni2 As String = "Data Source = " & AdresaDatabaze
        spoj.ConnectionString = spojeni1 & spojeni2

        'combobox Revir
        dan1 = New OleDb.OleDbDataAdapter("SELECT Cislo, Nazev FROM CiselnikReviru ORDER BY Cislo", spoj)
        Dim tabulka1 As New DataTable
        dan1.Fill(tabulka1)
        ComboBoxRevir.Items.Clear()
        For i = 0 To tabulka1.Rows.Count - 1
            ComboBoxRevir.Items.Add(tabulka1.Rows(i).Item("Cislo") & " " & tabulka1.Rows(i).Item("Nazev"))
        Next

        'combobox CisloRS a JmenoRS
        dan2 = New OleDb.OleDbDataAdapter("SELECT CisloRS, JmenoRS FROM CiselnikRS ORDER BY JmenoRS", spoj)
        Dim tabulka2 As New DataTable
        dan2.Fill(tabulka2)
        ComboBoxClenRS.Items.Clear()
        For i = 0 To tabulka2.Rows.Count - 1
            ' Zero-padding to ten digits makes the number exactly the first ten characters, e.g.
            ' CisloRS 42 gives "0000000042 ", which ComboBoxClenRS_SelectedIndexChanged copies and
            ' CLng reads back as 42.
            ComboBoxClenRS.Items.Add(Format(tabulka2.Rows(i).Item("CisloRS"), "0000000000") & " " & tabulka2.Rows(i).Item("JmenoRS"))
        Next

        'combobox Kontrolovany
        dan3 = New OleDb.OleDbDataAdapter("SELECT ID, Jmeno, Prijmeni, DatumNarozeni, Legitimace FROM Cleni ORDER BY Prijmeni, Jmeno", spoj)
        Dim tabulka3 As New DataTable
        dan3.Fill(tabulka3)
        ComboBoxClenMO.Items.Clear()
        For i = 0 To tabulka3.Rows.Count - 1
            ComboBoxClenMO.Items.Add((Format(tabulka3.Rows(i).Item("Legitimace"), "0000000000")) & " " & tabulka3.Rows(i).Item("Jmeno") & " " & tabulka3.Rows(i).Item("Prijmeni") & ", " & tabulka3.Rows(i).Item("DatumNarozeni"))
        Next

    End Sub

    Private Sub ComboBoxRevir_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRevir.SelectedIndexChanged
        CheckBox1.Checked = True
        ' Copies the first six characters of the selected text, which Button1_Click later converts
        ' with CLng.
        TextBox1.Text = Mid(ComboBoxRevir.Text, 1, 6)
    End Sub

    Private Sub ComboBoxClenRS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxClenRS.SelectedIndexChanged
        CheckBox2.Checked = True
        TextBox2.Text = Mid(ComboBoxClenRS.Text, 1, 10)
    End Sub

    Private Sub ComboBoxClenMO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxClenMO.SelectedIndexChanged
        CheckBox3.Checked = True
        ' Takes the ten-digit padded Legitimace prefix built in FiltrKontrolRS_Load.
        TextBox3.Text = Mid(ComboBoxClenMO.Text, 1, 10)
    End Sub

End Class
