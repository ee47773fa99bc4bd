''' <summary>
''' Sets the shared SQLKartyClenu to all rows of Cleni, sorted by surname and first name or by card
''' number. It then closes and shows ZpracovaniDat, calling Application.DoEvents so that form can
''' paint before KartyClenu is shown.
''' </summary>
Public Class FiltrClenuVse

    Private Sub FiltrClenuVse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Všechny karty členů pro rok " & Letopocet
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SQLKartyClenu = "SELECT * FROM Cleni"
        If RadioButtonPrijmeni.Checked = True Then
            SQLKartyClenu = SQLKartyClenu & " ORDER BY Prijmeni, Jmeno"
        Else
            SQLKartyClenu = SQLKartyClenu & " ORDER BY Legitimace"
        End If
        Me.Close()
        ZpracovaniDat.Show()
        Application.DoEvents()
        KartyClenu.Show()
    End Sub

End Class
