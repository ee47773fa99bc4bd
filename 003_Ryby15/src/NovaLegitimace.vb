Imports System.Data.OleDb

''' <summary>
''' Suggests and checks a membership card number for the member currently selected in KartyClenu. On
''' load it offers one more than the highest stored number. Button1 accepts only a positive whole
''' number that no member holds, either in the database or in KartyClenu's in-memory dataset, and
''' then writes it into the current row.
''' </summary>
Public Class NovaLegitimace

    Private Sub NovaLegitimace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' nabídne číslo o jedno vyšší, než je nejvyšší číslo legitimace v databázi
        Dim Spojeni As New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze)
        Dim Adapter As New OleDbDataAdapter("SELECT MAX(Legitimace) AS Nejvyssi FROM Cleni", Spojeni)
        Dim Tabulka As New DataTable
        Adapter.Fill(Tabulka)
        ' MAX over an empty Cleni table returns NULL, so the first number offered is 1.
        If IsDBNull(Tabulka.Rows(0)("Nejvyssi")) Then
            TextBox1.Text = 1
        Else
            ' For example, a highest stored number of 41 offers 42.
            TextBox1.Text = Tabulka.Rows(0)("Nejvyssi") + 1
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the number into the member shown on the card; the card saves it with the member.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Cislo As Long
        Try
            ' Empty text or a decimal such as 12.5 makes Long.Parse throw, so the digits-only
            ' message is shown.
            Cislo = Long.Parse(TextBox1.Text)
            If Cislo <= 0 Then
                MsgBox("Číslo legitimace musí být celé kladné číslo!")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Číslo legitimace může obsahovat pouze číslice!")
            Exit Sub
        End Try

        ' Číslo nesmí mít jiný člen v databázi ani mezi neuloženými kartami.
        Dim Spojeni As New OleDbConnection("PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze)
        Dim Adapter As New OleDbDataAdapter("SELECT ID FROM Cleni WHERE Legitimace = ?", Spojeni)
        Adapter.SelectCommand.Parameters.Add("Legitimace", OleDbType.Integer).Value = Cislo
        Dim Tabulka As New DataTable
        Adapter.Fill(Tabulka)
        ' Neither check excludes the current member, so entering the number it already holds is
        ' also refused.
        If Tabulka.Rows.Count > 0 Or KartyClenu.KartyClenuDataSet.Cleni.Select("Legitimace = " & Cislo).Length > 0 Then
            MsgBox("Toto číslo legitimace již má jiný člen!")
            Exit Sub
        End If

        ' With no current row nothing is written, yet the form still closes.
        If KartyClenu.CleniBindingSource.Current IsNot Nothing Then
            CType(KartyClenu.CleniBindingSource.Current, DataRowView)("Legitimace") = Cislo
            KartyClenu.CleniBindingSource.ResetBindings(False)
        End If
        Me.Close()
    End Sub

End Class
