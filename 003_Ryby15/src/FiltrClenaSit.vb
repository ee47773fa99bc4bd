Imports System.Data.OleDb

''' <summary>
''' Členi > Obsluha člena v síti (and Další v síti on the member cards): finds the member by the number of
''' his membership card, typed or read by the barcode reader, opens the member cards on him and from them
''' the service of the member at the counter (Obsluha), as the cards' menu Obsluha člena does.
''' </summary>
Public Class FiltrClenaSit

    Private Sub FiltrClenaSit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Obsluha člena v síti - rok " & Letopocet
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Legitimace As Long
        Try
            Legitimace = CLng(TextBox1.Text)
        Catch ex As Exception
            MsgBox("Číslo legitimace může obsahovat pouze číslice!")
            Exit Sub
        End Try

        'vyhledání člena
        Dim Pripojeni As New OleDbConnection
        Pripojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adapter As New OleDbDataAdapter("SELECT Legitimace FROM Cleni WHERE Legitimace = ?", Pripojeni)
        Adapter.SelectCommand.Parameters.AddWithValue("?", Legitimace)
        Dim Tabulka As New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            MsgBox("Hledané číslo legitimace nebylo nalezeno!")
            TextBox1.SelectAll()
            Exit Sub
        End If

        'karty všech členů, postavené na nalezeného člena, a z nich obsluha člena (otevřené karty se zavřou, aby se načetly znovu)
        SQLKartyClenu = "SELECT * FROM Cleni WHERE ID>0 ORDER BY Prijmeni, Jmeno"
        KartyClenu.Close()
        Me.Close()
        ZpracovaniDat.Show()
        Application.DoEvents()
        KartyClenu.Show()
        KartyClenu.CleniBindingSource.Position = KartyClenu.CleniBindingSource.Find("Legitimace", Legitimace)
        KartyClenu.ObsluhaToolStripMenuItem.PerformClick()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' The barcode reader ends the number with Enter.
        If e.KeyCode = Keys.Enter Then Button1.PerformClick()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
