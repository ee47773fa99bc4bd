' Checks a permit coupon number typed by the user, stores it in CisloKuponuPovolenky and, when
' MenuAkce is "K", opens the catch entry form for that permit. The Enter key and Button1 both call
' Pokracuj. Pokracuj rejects input shorter than 12 characters, input that does not convert to a
' Long, and input whose two-digit year at positions 6–7 differs from Letopocet. It then looks up
' the permit in the table for the working year and passes the permit's holder details to
' NoveUlovky.
Imports System.Data.OleDb

Public Class KuponPovolenky

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Pokracuj()
        If Len(Trim(TextBox1.Text)) < 12 Then
            MsgBox("Chyba v zadání čísla kuponu povolenky!")
            Exit Sub
        End If

        Dim Control As Long

        Try
            ' Assigning the text to a Long throws when the text cannot convert to a number, so the
            ' Catch rejects it as a bad coupon.
            Control = Trim(TextBox1.Text)
        Catch ex As Exception
            MsgBox("Chyba v zadání čísla kuponu povolenky!")
            Exit Sub
        End Try

        Try
            ' Mid counts from 1, so it takes characters 6 and 7: "600001500001" gives 15, which
            ' becomes 2015.
            Control = Mid(Trim(TextBox1.Text), 6, 2)
            Control = 2000 + Control
            If Control <> Letopocet Then
                MsgBox("Rok platnosti zadaného čísla kuponu povolenky neodpovídá " & _
                        "nastavenému roku zpracování!")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Chyba v zadání čísla kuponu povolenky!")
            Exit Sub
        End Try

        CisloKuponuPovolenky = Trim(TextBox1.Text)

        ' For any other action, only the stored coupon number is set.
        If MenuAkce = "K" Then
            Dim Database As New OleDbConnection
            Dim Prikaz As OleDbDataAdapter
            Database.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
            Dim text As String
            Try
                Dim DataTable As DataTable
                ' The table name carries the year, for example Povolenky2015, while the coupon
                ' value goes in as a parameter.
                Prikaz = New OleDbDataAdapter("SELECT * FROM Povolenky" & Letopocet & " WHERE Kupon = ?", Database)
                Prikaz.SelectCommand.Parameters.AddWithValue("Kupon", TextBox1.Text)
                DataTable = New DataTable
                Prikaz.Fill(DataTable)
                If DataTable.Rows.Count = 0 Then
                    MsgBox("Číslo kuponu nebylo nalezeno ve vydaných povolenkách pro rok " & Letopocet & "!" & Chr(13) & _
                    "Každá povolenka, za kterou jsou pořizovány záznamy úlovků a docházek, " & _
                    "musí být zaevoidována jako vydaná povolenka!")
                    text = "Povolenka nenalezena!"
                    Exit Sub
                End If

                ' Only the first matching row is used.
                IDClenaUlovky = DataTable.Rows(0).Item("IDClena")
                text = Trim(DataTable.Rows(0).Item("Drzitel")) + ", "
                text = text + Trim(DataTable.Rows(0).Item("Legitimace")) + ", "
                text = text + Trim(DataTable.Rows(0).Item("DatumNarozeni")) + ", "
                text = text + Trim(DataTable.Rows(0).Item("Adresa")) + ", výkaz "

                If DataTable.Rows(0).Item("Vraceno") = True Then
                    text = text + "vrácen"
                Else
                    text = text + "nevrácen"
                End If

                ' This form closes before NoveUlovky is shown and its labels are filled.
                Me.Close()
                NoveUlovky.Show()
                NoveUlovky.LabelKupon.Text = Trim(DataTable.Rows(0).Item("Kupon"))
                NoveUlovky.LabelDrzitel.Text = text

            Catch ex As Exception
                ' Any failure in the lookup or while building the summary text ends here, and the
                ' exception text is shown.
                MsgBox("Nepodařilo se vzhledat vydanou povolenku!" + Chr(13) + ex.ToString)
            End Try
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Return Then
            Pokracuj()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Pokracuj()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Prefills the fixed prefix: with Letopocet 2015 this gives "60000" & "15" & "0" =
        ' "60000150", which puts the year digits at positions 6–7 as Pokracuj expects.
        TextBox1.Text = "60000" + (Letopocet - 2000).ToString + "0"
    End Sub
End Class
