Imports System.Data.OleDb
Imports Spire.Barcode

''' <summary>
''' Ostatní > Čárový kód > Čísla kuponů povolenek: the coupon numbers of the permits issued in the year
''' Letopocet, each with its holder and its barcode (Code 128).
''' </summary>
Public Class CarovyKodPovolenky

    Private Sub CarovyKodPovolenky_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Čísla kuponů povolenek na rok " & Letopocet

        Dim Pripojeni As New OleDbConnection
        Pripojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adapter As New OleDbDataAdapter("SELECT Kupon, Drzitel FROM Povolenky" & Letopocet & " ORDER BY Kupon", Pripojeni)
        Dim Tabulka As New DataTable
        Adapter.Fill(Tabulka)

        Dim i As Integer
        For i = 0 To Tabulka.Rows.Count - 1
            Dim Nastaveni As New BarcodeSettings
            Nastaveni.Type = BarCodeType.Code128
            Nastaveni.Data = Tabulka.Rows(i)("Kupon").ToString
            Dim Generator As New BarCodeGenerator(Nastaveni)
            DataGridView1.Rows.Add(Tabulka.Rows(i)("Kupon").ToString, Tabulka.Rows(i)("Drzitel").ToString, Generator.GenerateImage())
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
