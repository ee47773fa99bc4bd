' Fills three filter combo boxes from lookup tables when the form loads, then on confirmation
' builds an SQL query over Majetek in SQLMajetek and opens ZaznamyMajetku. The query string is
' fully built before the form closes and the records form is shown.
Imports System.Data.OleDb


Public Class FiltrMajetku

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub FiltrMajetku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ŘAZENÍ VÝSTUPU
        ComboBoxSkupina.Text = "vše"
        ComboBoxOsoba.Text = "vše"
        ComboBoxMisto.Text = "vše"
        ' This text starts with "i", so by default the list is sorted by InventarniCislo.
        ComboBoxRadit.Text = "invent. čísel"


        Dim OleDbConnection1 As New OleDbConnection
        OleDbConnection1.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source = " & AdresaDatabaze

        'Přiřazení osob do filtru
        Dim OleDbDataAdapter As New OleDbDataAdapter("SELECT Osoba FROM CiselnikMajetekOsoby ORDER BY Osoba", OleDbConnection1)
        Dim DataTable As New DataTable

        ' Fill opens and closes the connection by itself, so it is never opened explicitly.
        OleDbDataAdapter.Fill(DataTable)
        For n As Integer = 0 To DataTable.Rows.Count - 1
            ComboBoxOsoba.Items.Add(DataTable.Rows(n).Item("Osoba"))
        Next

        'Přiřazení umístění do filtru
        OleDbDataAdapter = New OleDbDataAdapter("SELECT Misto FROM CiselnikMajetekMista ORDER BY Misto", OleDbConnection1)
        DataTable = New DataTable

        OleDbDataAdapter.Fill(DataTable)
        For n As Integer = 0 To DataTable.Rows.Count - 1
            ComboBoxMisto.Items.Add(DataTable.Rows(n).Item("Misto"))
        Next

        'Přiřadění skupiny do filtru
        OleDbDataAdapter = New OleDbDataAdapter("SELECT Skupina FROM CiselnikMajetekSkupiny ORDER BY Skupina", OleDbConnection1)
        DataTable = New DataTable

        OleDbDataAdapter.Fill(DataTable)
        For n As Integer = 0 To DataTable.Rows.Count - 1
            ComboBoxSkupina.Items.Add(DataTable.Rows(n).Item("Skupina"))
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'nastav výchozí SQL
        SQLMajetek = "SELECT * FROM Majetek WHERE ID >0"
        'Založ SQL dotaz s filtrem
        If ComboBoxOsoba.Text <> "vše" Then
            ' Doubling apostrophes keeps the literal closed, e.g. O'Neil becomes 'O''Neil'.
            SQLMajetek &= " AND Osoba = '" & Replace(ComboBoxOsoba.Text, "'", "''") & "'"
        End If
        If ComboBoxMisto.Text <> "vše" Then
            SQLMajetek &= " AND Misto = '" & Replace(ComboBoxMisto.Text, "'", "''") & "'"
        End If
        If ComboBoxSkupina.Text <> "vše" Then
            SQLMajetek &= " AND Skupina = '" & Replace(ComboBoxSkupina.Text, "'", "''") & "'"
        End If


        ' seřadit
        Select Case Mid(ComboBoxRadit.Text, 1, 1)
            Case "i"
                SQLMajetek &= " ORDER BY InventarniCislo"
            Case "n"
                SQLMajetek &= " ORDER BY Nazev"
        End Select

        Me.Close()
        ZaznamyMajetku.Show()


    End Sub
End Class
