Imports System.Data.OleDb

''' <summary>
''' Print filter of the stocking records of the current year (ZaznamyZarybneni's Tisk): report 911
''' (CRZarybneni) from SQLZarybneni, headed by PopisSestavy.
''' </summary>
Public Class FiltrTiskZarybnění

    Private Sub FiltrTiskZarybnění_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Tisk záznamů zarybnění za rok " & Letopocet
        ComboBoxRevir.Text = "vše"
        ComboBoxRadit.Text = "revírů"

        'Přiřazení revírů, které už mají v tomto roce záznam, do filtru
        Dim Spojeni As New OleDbConnection
        Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adapter As New OleDbDataAdapter("SELECT DISTINCT Revir FROM Zarybneni WHERE Rok = ? ORDER BY Revir", Spojeni)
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
        SQLZarybneni = "SELECT Datum, Revir, Podrevir, Ryba, Vek, RybaKS, RybaKG, RybaCena FROM Zarybneni WHERE Rok = " & Letopocet
        PopisSestavy = "Zarybnění v roce " & Letopocet
        ' The revír comes from the list the form loaded, so it is a number.
        If ComboBoxRevir.Text <> "vše" Then
            SQLZarybneni &= " AND Revir = " & CInt(ComboBoxRevir.Text)
            PopisSestavy &= ", revír " & ComboBoxRevir.Text
        End If
        If ComboBoxRadit.Text = "data vysazení" Then
            SQLZarybneni &= " ORDER BY Datum, Revir, Podrevir"
        Else
            SQLZarybneni &= " ORDER BY Revir, Podrevir, Datum"
        End If

        CisloSestavy = 911
        Me.Close()
        TiskoveSestavy.Show()
    End Sub

End Class
