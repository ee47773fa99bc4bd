Imports System.Data.OleDb

''' <summary>
''' Print filter of the current year's stocking: with CisloSestavy 901 (from ZarybnovaciPlan) the
''' stocking plan, with 921 (Hlavni, Přehled hospodaření) the management overview, where each revír,
''' podrevír, fish and age shows the pieces planned beside what the stocking records say was put in.
''' Both go to TiskoveSestavy through SQLZarybnovaciPlan and PopisSestavy.
''' </summary>
Public Class FiltrTiskZarybnovaciPlan

    Private Sub FiltrTiskZarybnovaciPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If CisloSestavy = 921 Then
            Me.Text = "Přehled hospodaření za rok " & Letopocet
        Else
            Me.Text = "Tisk zarybňovacího plánu na rok " & Letopocet
        End If
        ComboBoxRevir.Text = "vše"

        'Přiřazení revírů z plánu i ze záznamů zarybnění tohoto roku do filtru
        Dim Spojeni As New OleDbConnection
        Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adapter As New OleDbDataAdapter("SELECT Revir FROM ZarybnovaciPlan WHERE Rok = ? UNION SELECT Revir FROM Zarybneni WHERE Rok = ? ORDER BY Revir", Spojeni)
        Adapter.SelectCommand.Parameters.AddWithValue("?", Letopocet)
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

    'POKRAČUJ - sestaví dotaz tiskové sestavy a otevře ji
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Revir As String = ""
        ' The revír comes from the list the form loaded, so it is a number.
        If ComboBoxRevir.Text <> "vše" Then Revir = " AND Revir = " & CInt(ComboBoxRevir.Text)

        If CisloSestavy = 921 Then
            ' Plan and records are put under one another and summed for each revír, podrevír, fish
            ' and age, so a line planned and not stocked shows 0 stocked, and the other way round.
            SQLZarybnovaciPlan = "SELECT Revir, Podrevir, Ryba, Vek, SUM(PlanKS) AS PlanovanoKS, SUM(VysazenoKS) AS VysazenoKS, SUM(VysazenoKG) AS VysazenoKG, SUM(Cena) AS Cena FROM " & _
                "(SELECT Revir, Podrevir, Ryba, Vek, RybaKS AS PlanKS, 0 AS VysazenoKS, 0 AS VysazenoKG, 0 AS Cena FROM ZarybnovaciPlan WHERE Rok = " & Letopocet & Revir & _
                " UNION ALL SELECT Revir, Podrevir, Ryba, Vek, 0, RybaKS, RybaKG, RybaCena FROM Zarybneni WHERE Rok = " & Letopocet & Revir & ") AS Hospodareni" & _
                " GROUP BY Revir, Podrevir, Ryba, Vek ORDER BY Revir, Podrevir, Ryba, Vek"
            PopisSestavy = "Přehled hospodaření - zarybňovací plán a zarybnění v roce " & Letopocet
        Else
            SQLZarybnovaciPlan = "SELECT Revir, Podrevir, Ryba, Vek, RybaKS FROM ZarybnovaciPlan WHERE Rok = " & Letopocet & Revir & " ORDER BY Revir, Podrevir, Ryba, Vek"
            PopisSestavy = "Zarybňovací plán na rok " & Letopocet
        End If
        If Revir <> "" Then PopisSestavy &= ", revír " & ComboBoxRevir.Text

        Me.Close()
        TiskoveSestavy.Show()
    End Sub

End Class
