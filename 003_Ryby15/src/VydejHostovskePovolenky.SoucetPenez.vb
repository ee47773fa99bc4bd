' Keeps this form's money totals and coupon validity dates in step with what the user types. Every
' change in one of the ten income or expense boxes calls SoucetPenez, which sums all of them again
' and writes both totals to the labels. Typing a 12-character coupon code into either coupon box
' can fill that row's valid-from and valid-to boxes with dates in the year held in Letopocet. Two
' buttons store a row number in the shared RadekMRS before opening the VlozitMRSKodPovolenky
' dialog. A menu item clears three licence fields after the user confirms.
Partial Class VydejHostovskePovolenky
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents SmažLístekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelVydej As System.Windows.Forms.Label
    Friend WithEvents LabelPrijem As System.Windows.Forms.Label


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click


        ' RadekMRS is set before ShowDialog, so the value is already in place while the modal
        ' dialog runs; 11 is this button's row number.
        RadekMRS = 11

        VlozitMRSKodPovolenky.ShowDialog()
    End Sub


    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        ' Works like Button11_Click, but stores row 12.
        RadekMRS = 12

        VlozitMRSKodPovolenky.ShowDialog()
    End Sub

    Private Sub SmažLístekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmažLístekToolStripMenuItem.Click

        ' Answering No leaves the fields untouched; Chr(13) & Chr(10) puts the question on two
        ' lines.
        If MsgBox("Opravdu chcete vymazat údaje v kolonkách státního rybářského lístu" & Chr(13) & Chr(10) & "(číslo, paltnost a vydal)?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        TextBox6.Clear()
        TextBox7.Clear()
        TextBox8.Clear()

    End Sub

    ''' <summary>
    ''' Recomputes both totals from scratch on each call, so it doesn't matter which box changed or
    ''' in what order the boxes were edited.
    ''' </summary>
    Private Sub SoucetPenez()
        Dim Prijem As Single = 0
        Dim Vydej As Single = 0

        Try


            ' Boxes that are empty or hold only spaces are skipped and count as zero; CSng parses
            ' with the current culture, so the decimal separator typed must match it.
            If Len(Trim(TextBoxPrijem1.Text)) > 0 Then Prijem = Prijem + CSng(TextBoxPrijem1.Text)
            If Len(Trim(TextBoxPrijem2.Text)) > 0 Then Prijem = Prijem + CSng(TextBoxPrijem2.Text)
            If Len(Trim(TextBoxPrijem3.Text)) > 0 Then Prijem = Prijem + CSng(TextBoxPrijem3.Text)
            If Len(Trim(TextBoxPrijem4.Text)) > 0 Then Prijem = Prijem + CSng(TextBoxPrijem4.Text)
            If Len(Trim(TextBoxPrijem5.Text)) > 0 Then Prijem = Prijem + CSng(TextBoxPrijem5.Text)

            If Len(Trim(TextBoxVydej1.Text)) > 0 Then Vydej = Vydej + CSng(TextBoxVydej1.Text)
            If Len(Trim(TextBoxVydej2.Text)) > 0 Then Vydej = Vydej + CSng(TextBoxVydej2.Text)
            If Len(Trim(TextBoxVydej3.Text)) > 0 Then Vydej = Vydej + CSng(TextBoxVydej3.Text)
            If Len(Trim(TextBoxVydej4.Text)) > 0 Then Vydej = Vydej + CSng(TextBoxVydej4.Text)
            If Len(Trim(TextBoxVydej5.Text)) > 0 Then Vydej = Vydej + CSng(TextBoxVydej5.Text)

            ' Format with "0.00" shows two decimal places, e.g. income boxes holding 12.5 and 3
            ' give "15.50".
            LabelPrijem.Text = Format(Prijem, "0.00")
            LabelVydej.Text = Format(Vydej, "0.00")
        Catch ex As Exception
            LabelPrijem.Text = ("Err")
            LabelVydej.Text = ("Err")
        End Try

    End Sub

    ''' <summary>
    ''' Each of the ten TextChanged handlers below calls SoucetPenez on every keystroke in its box.
    ''' </summary>
    Private Sub TextBoxPrijem1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem1.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem2.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem3.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem4.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem5.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej1.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej2.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej3.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej4.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej5.TextChanged
        SoucetPenez()
    End Sub


    Private Sub TextBoxKupon1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKupon1.TextChanged
        ' Mid is 1-based, and dates are filled only for a 12-character code whose fifth character
        ' is "1"; on shorter text Mid returns an empty string rather than failing.
        If Len(TextBoxKupon1.Text) = 12 And Mid(TextBoxKupon1.Text, 5, 1) = "1" Then
            ' The third character picks the period, e.g. a 12-character code with "3" third and
            ' "1" fifth gives 16.4. to 30.11. of Letopocet; any other third character leaves both
            ' date boxes as they were.
            Select Case Mid(TextBoxKupon1.Text, 3, 1)
                Case "1", "2", "6"
                    TextBoxPlatiOd1.Text = "1.1." & Letopocet
                    TextBoxPlatiDo1.Text = "31.12." & Letopocet
                    Exit Sub
                Case "3", "4", "5", "7"
                    TextBoxPlatiOd1.Text = "16.4." & Letopocet
                    TextBoxPlatiDo1.Text = "30.11." & Letopocet
                    Exit Sub
            End Select
        End If
    End Sub

    Private Sub TextBoxKupon2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKupon2.TextChanged
        ' Applies the same rules as TextBoxKupon1_TextChanged, writing to the second row's date
        ' boxes.
        If Len(TextBoxKupon2.Text) = 12 And Mid(TextBoxKupon2.Text, 5, 1) = "1" Then
            Select Case Mid(TextBoxKupon2.Text, 3, 1)
                Case "1", "2", "6"
                    TextBoxPlatiOd2.Text = "1.1." & Letopocet
                    TextBoxPlatiDo2.Text = "31.12." & Letopocet
                    Exit Sub
                Case "3", "4", "5", "7"
                    TextBoxPlatiOd2.Text = "16.4." & Letopocet
                    TextBoxPlatiDo2.Text = "30.11." & Letopocet
                    Exit Sub
            End Select
        End If
    End Sub

End Class
