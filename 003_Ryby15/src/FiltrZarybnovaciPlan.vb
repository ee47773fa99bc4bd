Imports System.Data.OleDb

''' <summary>
''' Filter of the stocking records of the current year (Letopocet). Hlavni and the records forms set
''' CisloSestavy first: 901 prepares SQLZarybnovaciPlan and opens ZarybnovaciPlan, 911 prepares
''' SQLZarybneni and opens ZaznamyZarybneni.
''' </summary>
Public Class FiltrZarybnovaciPlan

    Private Sub FiltrZarybnovaciPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Tabulka As String
        If CisloSestavy = 911 Then
            Me.Text = "Filtr záznamů zarybnění na rok " & Letopocet
            Tabulka = "Zarybneni"
        Else
            Me.Text = "Filtr zarybňovacího plánu na rok " & Letopocet
            Tabulka = "ZarybnovaciPlan"
        End If
        ComboBoxRevir.Text = "vše"
        ComboBoxRadit.Text = "revírů"

        'Přiřazení revírů, které už mají v tomto roce záznam, do filtru
        Dim Spojeni As New OleDbConnection
        Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adapter As New OleDbDataAdapter("SELECT DISTINCT Revir FROM " & Tabulka & " WHERE Rok = ? ORDER BY Revir", Spojeni)
        Adapter.SelectCommand.Parameters.AddWithValue("?", Letopocet)
        Dim Reviry As New DataTable
        Try
            Adapter.Fill(Reviry)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try
        For n As Integer = 0 To Reviry.Rows.Count - 1
            If Not IsDBNull(Reviry.Rows(n).Item("Revir")) Then ComboBoxRevir.Items.Add(Reviry.Rows(n).Item("Revir").ToString)
        Next
    End Sub

    'STORNO bez akce
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    'POKRAČUJ - sestaví dotaz pro formulář záznamů a otevře jej
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Dotaz As String
        If CisloSestavy = 911 Then
            Dotaz = "SELECT * FROM Zarybneni WHERE Rok = " & Letopocet
        Else
            Dotaz = "SELECT * FROM ZarybnovaciPlan WHERE Rok = " & Letopocet
        End If
        ' The revír comes from the list the form loaded, so it is a number.
        If ComboBoxRevir.Text <> "vše" Then Dotaz &= " AND Revir = " & CInt(ComboBoxRevir.Text)
        If ComboBoxRadit.Text = "ryb" Then
            Dotaz &= " ORDER BY Ryba, Revir, Podrevir"
        Else
            Dotaz &= " ORDER BY Revir, Podrevir, Ryba"
        End If

        Me.Close()
        If CisloSestavy = 911 Then
            SQLZarybneni = Dotaz
            ZaznamyZarybneni.Show()
        Else
            SQLZarybnovaciPlan = Dotaz
            ZarybnovaciPlan.Show()
        End If
    End Sub

End Class
