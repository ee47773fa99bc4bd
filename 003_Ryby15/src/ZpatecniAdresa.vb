Imports System.Data.OleDb

''' <summary>
''' Edits the return address kept in the table ZpetnaAdresa, which VolbaObalky reads (its first row)
''' when envelopes are printed from the member list or the post book.
''' </summary>
Public Class ZpatecniAdresa

    Private Sub ZpatecniAdresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Spojeni As New OleDbConnection
        Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adapter As New OleDbDataAdapter("SELECT * FROM ZpetnaAdresa", Spojeni)
        Dim Tabulka As New DataTable
        Try
            Adapter.Fill(Tabulka)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try
        If Tabulka.Rows.Count > 0 Then TextBox1.Text = Tabulka.Rows(0)("Adresa").ToString
    End Sub

    'STORNO bez uložení
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    'ULOŽIT - adresa se zapíše do prvního řádku tabulky, pokud tam ještě není, řádek se založí
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Spojeni As New OleDbConnection
        Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adapter As New OleDbDataAdapter("SELECT * FROM ZpetnaAdresa", Spojeni)
        Dim Data As New DataSet
        Try
            Adapter.Fill(Data, "ZpetnaAdresa")
            Dim Builder As New OleDbCommandBuilder(Adapter)
            If Data.Tables("ZpetnaAdresa").Rows.Count = 0 Then
                Dim Radek As DataRow = Data.Tables("ZpetnaAdresa").NewRow
                Radek("Adresa") = TextBox1.Text
                Data.Tables("ZpetnaAdresa").Rows.Add(Radek)
            Else
                Data.Tables("ZpetnaAdresa").Rows(0)("Adresa") = TextBox1.Text
            End If
            Adapter.Update(Data, "ZpetnaAdresa")
            MsgBox("Data uložena...")
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.ToString())
            Exit Sub
        End Try
        Me.Close()
    End Sub

End Class
