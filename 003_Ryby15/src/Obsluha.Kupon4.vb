' Fills coupon 4's validity dates as its code is typed, choosing the period from the code's third
' character.
Option Explicit On
Imports Spire.Barcode
Imports Ryby15.Module1
Partial Public Class Obsluha
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxKupon4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKupon4.TextChanged
        ' Only a 12-character code whose fifth character is "1" changes the dates.
        If Len(TextBoxKupon4.Text) = 12 And Mid(TextBoxKupon4.Text, 5, 1) = "1" Then
            Select Case Mid(TextBoxKupon4.Text, 3, 1)
                Case "1", "2", "6" : TextBoxPlatiOd4.Text = "1.1." & Letopocet : TextBoxPlatiDo4.Text = "31.12." & Letopocet
                ' Example: code "xx4x1…" gives 16.4.–30.11.; unlisted characters leave the
                ' previous dates.
                Case "3", "4", "5", "7" : TextBoxPlatiOd4.Text = "16.4." & Letopocet : TextBoxPlatiDo4.Text = "30.11." & Letopocet
            End Select
        End If
    End Sub
End Class
