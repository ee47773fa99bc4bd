''' <summary>
''' Prints the permits just issued, one button per coupon. Each permit prints as the report 420 (ČRS) or
''' 421 (MRS, coupon starting with 6) with its row found by the coupon number, as the list of issued permits
''' prints it (PovolenkyVydane, Potisk povolenky).
''' </summary>
Public Class PotiskPovolenek

    Private Sub PotiskPovolenek_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Obsluha opens this form as a dialog and leaves the coupons in its own fields. VydejHostovskePovolenky
        ' opens it with Show and fills its two rows itself.
        If Me.Modal Then
            UkazKupon(Button1, LabelKupon1, Obsluha.TextBoxKupon1.Text)
            UkazKupon(Button2, LabelKupon2, Obsluha.TextBoxKupon2.Text)
            UkazKupon(Button3, LabelKupon3, Obsluha.TextBoxKupon3.Text)
            UkazKupon(Button4, LabelKupon4, Obsluha.TextBoxKupon4.Text)
        End If
    End Sub

    Private Sub UkazKupon(ByVal Tlacitko As Button, ByVal Popis As Label, ByVal Kupon As String)
        If Trim(Kupon) <> "" Then
            Tlacitko.Visible = True
            Popis.Text = Kupon
        End If
    End Sub

    Private Sub TiskPovolenky(ByVal Kupon As String)
        If Mid(Kupon, 1, 1) = "6" Then CisloSestavy = 421 Else CisloSestavy = 420
        HledanaPovolenka = Kupon
        TiskoveSestavy.ShowDialog()
        TiskoveSestavy.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TiskPovolenky(LabelKupon1.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TiskPovolenky(LabelKupon2.Text)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TiskPovolenky(LabelKupon3.Text)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TiskPovolenky(LabelKupon4.Text)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
