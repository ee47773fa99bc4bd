Partial Public Class HromadnyZaznamKontrolRS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows which coupon and member the entered inspections belong to. The values come from shared
    ''' variables; this form only displays them.
    ''' </summary>
    Private Sub HromadnyZaznamKontrolRS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelKupon.Text = CisloKuponuPovolenky
        LabelIDClena.Text = IDClenaUlovky
    End Sub

    ''' <summary>
    ''' The form closes first. The coupon screen comes back only when KlavesaUlovky reads "4"; from
    ''' any other value the form just closes. CStr makes a numeric 4 match as well as the text "4".
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
        If CStr(KlavesaUlovky) = "4" Then
            KuponPovolenky.Show()
        End If
    End Sub

    ''' <summary>
    ''' The entry is a day then a month, two digits each. For example, "0705" gives day 7, month 5,
    ''' in the year held in Letopocet. The handlers for rows 2 to 10 repeat this one, so a change
    ''' here has to be made in all ten.
    ''' </summary>
    Private Sub TextBoxDatum1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum1.TextChanged
        Try
            ' Testik only tests that the whole text converts to a whole number. Any other input,
            ' even one stray letter, wipes the entire entry and the shown date. Empty text fails
            ' too, so deleting the last digit also clears the label. Clearing a box that is
            ' already empty leaves its text unchanged, so this does not keep re-firing the
            ' handler.
            Testik = CInt(TextBoxDatum1.Text)
        Catch ex As Exception
            TextBoxDatum1.Clear()
            LabelDatum1.Text = ""
        End Try
        ' Only an entry of exactly four characters updates the label. Shorter or longer numbers
        ' leave whatever the label already showed.
        If Len(Trim(TextBoxDatum1.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                ' CInt drops the leading zeros, so "0705" becomes "7.5." followed by the year.
                ' CDate parses that under the current culture, so reading it as day first depends
                ' on that culture. An impossible date such as "3102" throws and is wiped the same
                ' way as a non-number.
                LabelDatum1.Text = CDate(CInt(Mid(TextBoxDatum1.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum1.Text, 3, 2)) & "." & Letopocet)
                ' Focus moves on only after a valid date. A rejected entry is cleared and the
                ' cursor stays in the date box.
                TextBoxRevir1.Focus()                                               'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum1.Clear()
                LabelDatum1.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum2.TextChanged
        Try
            Testik = CInt(TextBoxDatum2.Text)
        Catch ex As Exception
            TextBoxDatum2.Clear()
            LabelDatum2.Text = ""
        End Try
        If Len(Trim(TextBoxDatum2.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum2.Text = CDate(CInt(Mid(TextBoxDatum2.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum2.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir2.Focus()                                              'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum2.Clear()
                LabelDatum2.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum3.TextChanged
        Try
            Testik = CInt(TextBoxDatum3.Text)
        Catch ex As Exception
            TextBoxDatum3.Clear()
            LabelDatum3.Text = ""
        End Try
        If Len(Trim(TextBoxDatum3.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum3.Text = CDate(CInt(Mid(TextBoxDatum3.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum3.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir3.Focus()                                              'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum3.Clear()
                LabelDatum3.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum4.TextChanged
        Try
            Testik = CInt(TextBoxDatum4.Text)
        Catch ex As Exception
            TextBoxDatum4.Clear()
            LabelDatum4.Text = ""
        End Try
        If Len(Trim(TextBoxDatum4.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum4.Text = CDate(CInt(Mid(TextBoxDatum4.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum4.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir4.Focus()                                              'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum4.Clear()
                LabelDatum4.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum5.TextChanged
        Try
            Testik = CInt(TextBoxDatum5.Text)
        Catch ex As Exception
            TextBoxDatum5.Clear()
            LabelDatum5.Text = ""
        End Try
        If Len(Trim(TextBoxDatum5.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum5.Text = CDate(CInt(Mid(TextBoxDatum5.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum5.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir5.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum5.Clear()
                LabelDatum5.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum6.TextChanged
        Try
            Testik = CInt(TextBoxDatum6.Text)
        Catch ex As Exception
            TextBoxDatum6.Clear()
            LabelDatum6.Text = ""
        End Try
        If Len(Trim(TextBoxDatum6.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum6.Text = CDate(CInt(Mid(TextBoxDatum6.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum6.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir1.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum6.Clear()
                LabelDatum6.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum7.TextChanged
        Try
            Testik = CInt(TextBoxDatum7.Text)
        Catch ex As Exception
            TextBoxDatum7.Clear()
            LabelDatum7.Text = ""
        End Try
        If Len(Trim(TextBoxDatum7.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum7.Text = CDate(CInt(Mid(TextBoxDatum7.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum7.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir1.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum7.Clear()
                LabelDatum7.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum8.TextChanged
        Try
            Testik = CInt(TextBoxDatum8.Text)
        Catch ex As Exception
            TextBoxDatum8.Clear()
            LabelDatum8.Text = ""
        End Try
        If Len(Trim(TextBoxDatum8.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum8.Text = CDate(CInt(Mid(TextBoxDatum8.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum8.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir8.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum8.Clear()
                LabelDatum8.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum9.TextChanged
        Try
            Testik = CInt(TextBoxDatum9.Text)
        Catch ex As Exception
            TextBoxDatum9.Clear()
            LabelDatum9.Text = ""
        End Try
        If Len(Trim(TextBoxDatum9.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum9.Text = CDate(CInt(Mid(TextBoxDatum9.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum9.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir9.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum9.Clear()
                LabelDatum9.Text = ""
            End Try
        End If
    End Sub

    Private Sub TextBoxDatum10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum10.TextChanged
        Try
            Testik = CInt(TextBoxDatum10.Text)
        Catch ex As Exception
            TextBoxDatum10.Clear()
            LabelDatum10.Text = ""
        End Try
        If Len(Trim(TextBoxDatum10.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum10.Text = CDate(CInt(Mid(TextBoxDatum10.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum10.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir10.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum10.Clear()
                LabelDatum10.Text = ""
            End Try
        End If
    End Sub

End Class
