' Event handlers that fill one line's income and expense boxes and the validity dates on the form.
' Three combo boxes share one pattern: the selected text is looked up in the DTCiselnikPlateb
' table by its TextPopis column, and the matching row's Pohyb and Castka decide which box gets the
' amount. Date buttons write fixed day-and-month strings or today's day and month into four "from"
' boxes and four "to" boxes, always with the year held in Letopocet. DTCiselnikPlateb and
' Letopocet must be set before these handlers run, because every lookup and date string reads
' them.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Spire.Barcode

Partial Public Class Obsluha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills TextBoxVydej4 or TextBoxPrijem4 from the lookup table row whose TextPopis matches the
    ''' chosen text. The other box of the pair is set to "0".
    ''' </summary>
    Private Sub ComboBoxText4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText4.SelectedIndexChanged

        ' "---" is the empty choice. It zeroes both amounts and also clears CheckBox4, which the
        ' lookup branch never touches.
        If ComboBoxText4.Text = "---" Then
            TextBoxVydej4.Text = "0"
            TextBoxPrijem4.Text = "0"
            CheckBox4.Checked = False

        Else

            ' The loop does not stop at the first match, so if several rows share a TextPopis, the
            ' last one wins. If no row matches, both boxes keep whatever they held before.
            For i As Long = 0 To DTCiselnikPlateb.Rows.Count - 1
                If ComboBoxText4.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    ' Only rows whose Pohyb equals "Příjem" go to the income box. Any other value,
                    ' including an unexpected one, is treated as an expense.
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        TextBoxVydej4.Text = "0"
                        ' Format with "0.00" always shows two decimals. For example, a Castka of
                        ' 150 becomes "150.00" and 12.5 becomes "12.50".
                        TextBoxPrijem4.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")

                    Else
                        TextBoxVydej4.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        TextBoxPrijem4.Text = "0"

                    End If
                End If
            Next
        End If

    End Sub

    Private Sub ComboBoxText5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText5.SelectedIndexChanged
        If ComboBoxText5.Text = "---" Then
            TextBoxVydej5.Text = "0"
            TextBoxPrijem5.Text = "0"
            CheckBox5.Checked = False

        Else

            For i As Long = 0 To DTCiselnikPlateb.Rows.Count - 1
                If ComboBoxText5.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        TextBoxVydej5.Text = "0"
                        TextBoxPrijem5.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")

                    Else
                        TextBoxVydej5.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        TextBoxPrijem5.Text = "0"

                    End If
                End If
            Next
        End If
    End Sub

    Private Sub ComboBoxText6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText6.SelectedIndexChanged
        If ComboBoxText6.Text = "---" Then
            TextBoxVydej6.Text = "0"
            TextBoxPrijem6.Text = "0"
            CheckBox6.Checked = False

        Else

            For i As Long = 0 To DTCiselnikPlateb.Rows.Count - 1
                If ComboBoxText6.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        TextBoxVydej6.Text = "0"
                        TextBoxPrijem6.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")

                    Else
                        TextBoxVydej6.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        TextBoxPrijem6.Text = "0"

                    End If
                End If
            Next
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBoxPlatiOd1.Text = "1.1." & Letopocet
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBoxPlatiOd2.Text = "1.1." & Letopocet
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBoxPlatiOd3.Text = "1.1." & Letopocet
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TextBoxPlatiOd4.Text = "1.1." & Letopocet
    End Sub

    ''' <summary>
    ''' Buttons 2, 5, 8 and 11 set the same four "from" boxes to 16 April of Letopocet.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBoxPlatiOd1.Text = "16.4." & Letopocet
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBoxPlatiOd2.Text = "16.4." & Letopocet
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBoxPlatiOd3.Text = "16.4." & Letopocet
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TextBoxPlatiOd4.Text = "16.4." & Letopocet
    End Sub

    ''' <summary>
    ''' Buttons 3, 4, 7 and 10 use today's day and month but Letopocet's year. Neither part is
    ''' zero-padded, so 5 March gives "5.3." followed by the year.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBoxPlatiOd1.Text = Today.Day & "." & Today.Month & "." & Letopocet
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBoxPlatiOd2.Text = Today.Day & "." & Today.Month & "." & Letopocet
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBoxPlatiOd3.Text = Today.Day & "." & Today.Month & "." & Letopocet
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TextBoxPlatiOd4.Text = Today.Day & "." & Today.Month & "." & Letopocet
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        TextBoxPlatiDo1.Text = "30.11." & Letopocet
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        TextBoxPlatiDo2.Text = "30.11." & Letopocet
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TextBoxPlatiDo3.Text = "30.11." & Letopocet
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TextBoxPlatiDo4.Text = "30.11." & Letopocet
    End Sub

    ''' <summary>
    ''' Buttons 23, 20, 17 and 14 set the same four "to" boxes to 31 December of Letopocet.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        TextBoxPlatiDo1.Text = "31.12." & Letopocet
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TextBoxPlatiDo2.Text = "31.12." & Letopocet
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TextBoxPlatiDo3.Text = "31.12." & Letopocet
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TextBoxPlatiDo4.Text = "31.12." & Letopocet
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' The Date is implicitly converted to text in the current culture's short date format.
        ' Unlike the buttons above, it uses the real current year rather than Letopocet.
        TextBoxDatum.Text = Today.Date
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' DateAdd steps back one calendar day across month and year ends. For example, 1 January
        ' yields 31 December of the previous year.
        TextBoxDatum.Text = DateAdd("d", -1, Today.Date)
    End Sub
End Class
