Imports System.Data.OleDb

''' <summary>
''' Assigns each member's age group for the year Letopocet from their birth year, using three age
''' limits the user types, then asks KartyClenu to reload. The limits must parse as whole numbers
''' and the user must confirm. Each group is then written by its own UPDATE over one open
''' connection, and a database error stops the remaining updates and skips the reload.
''' </summary>
Public Class NastaveniVekovychSkupin

    Private Sub NastaveniVekovychSkupin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Věkové skupiny členů pro rok " & Letopocet
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Deti, Dorost, Duchodci As Integer
        Try
            Deti = CInt(TextBox1.Text)
            Dorost = CInt(TextBox2.Text)
            Duchodci = CInt(TextBox3.Text)
        Catch ex As Exception
            MsgBox("Věkové hranice musí být celá čísla!")
            Exit Sub
        End Try
        If MsgBox("Nastavit věkové skupiny všech členů pro rok " & Letopocet & " podle roku narození?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        ' Věk v roce Letopocet je Letopocet - rok narození; skupina platí pro věk od (včetně) do (vyjma).
        Dim Skupiny() As String = {"Děti", "Dorost", "Dospělí", "Důchodci"}
        ' Example: limits 6, 15 and 65 put a member aged 10 in Dorost (6 ≤ 10 < 15). Limits given
        ' out of order leave a group empty, and rows with no birth date keep their old value.
        Dim Hranice() As Integer = {0, Deti, Dorost, Duchodci, 1000}
        Dim Spojeni As New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze)
        Try
            Spojeni.Open()
            For i As Integer = 0 To Skupiny.Length - 1
                ' OleDb binds each ? by position, so the parameters are added in placeholder order
                ' and Letopocet is passed twice.
                Dim Prikaz As New OleDbCommand("UPDATE Cleni SET VekovaSkupina" & Letopocet & " = ? WHERE ? - YEAR(DatumNarozeni) >= ? AND ? - YEAR(DatumNarozeni) < ?", Spojeni)
                Prikaz.Parameters.Add("Skupina", OleDbType.VarWChar).Value = Skupiny(i)
                Prikaz.Parameters.Add("Rok1", OleDbType.Integer).Value = Letopocet
                Prikaz.Parameters.Add("Od", OleDbType.Integer).Value = Hranice(i)
                Prikaz.Parameters.Add("Rok2", OleDbType.Integer).Value = Letopocet
                Prikaz.Parameters.Add("Do", OleDbType.Integer).Value = Hranice(i + 1)
                Prikaz.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox("Nepodařilo se nastavit věkové skupiny členů!" & Chr(13) & ex.Message)
            Exit Sub
        Finally
            Spojeni.Close()
        End Try

        ' otevřená karta členů načte nové skupiny
        KartyClenu.AktualizujData(False)
        MsgBox("Hotovo!")
        Me.Close()
    End Sub

End Class
