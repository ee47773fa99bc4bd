''' <summary>
''' Builds a filtered SQL SELECT over the year table Ulovky&lt;Letopocet&gt;, joined to
''' CiselnikReviru for the name of each Revir, from the options on this form. It passes the result
''' on by assigning the shared SQLTiskSumare and CisloSestavy, then closes the form and shows
''' TiskoveSestavy. Button1 picks one of three filter sets by the selected tab: coupon digits and
''' Host, a coupon prefix typed in TextBox1, or Host, a Revir digit and the member's age group
''' through a second join to Cleni. The optional Revir number in TextBox2 and the CheckBox3 choice
''' of report 501 or 502 apply on every tab. A rejected entry in TextBox1 or TextBox2 shows a
''' message and leaves the form open.
''' </summary>
Public Class FiltrTiskSumare

    ''' <summary>
    ''' Closes without touching SQLTiskSumare or CisloSestavy.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each If compares the same SelectedIndex, so at most one branch runs, and an index other than
    ''' 0, 1 or 2 does nothing. Every branch first overwrites SQLTiskSumare with the base query and
    ''' then appends AND clauses, so an early Exit Sub leaves a partly built query in the shared
    ''' variable.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Me.TabControl1.SelectedIndex = 0 Then
            ' The table name carries the year: with Letopocet = 2015 the query reads Ulovky2015
            ' and excludes the coupon '000001500000', built from Letopocet - 2000. The LEFT JOIN
            ' keeps catch rows whose Revir has no entry in CiselnikReviru, with NazevReviru then
            ' Null.
            SQLTiskSumare = "SELECT Ulovky" & Letopocet & ".ID, IDClena, Kupon, Ulovky" & Letopocet & ".Revir, Ulovky" & Letopocet & ".Podrevir, Dochazky, KaprKS, KaprKG, LinKS, LinKG, CejnKS, CejnKG, TloustKS, TloustKG, OkounKS, OkounKG, ParmaKS, ParmaKG, OstroretkaKS, OstroretkaKG, PodoustevKS, PodoustevKG, StikaKS, StikaKG, CandatKS, CandatKG, UhorKS, SumecKS, SumecKG, UhorKG, PObecnyKS, PObecnyKG, PDuhovyKS, PDuhovyKG, LipanKS, LipanKG, SivenKS, SivenKG, BolenKS, BolenKG, ManenaKS, ManenaKG, HlavatkaKS, HlavatkaKG, AmurKS, AmurKG, TolstolobikKS, TolstolobikKG, KarasKS, KarasKG, MnikKS, MnikKG, JesenKS, JesenKG, OstatniKS, OstatniKG, CiselnikReviru.Nazev AS NazevReviru FROM Ulovky" & Letopocet & " LEFT JOIN CiselnikReviru ON Ulovky" & Letopocet & ".Revir = CiselnikReviru.Cislo WHERE Ulovky" & Letopocet & ".IDClena < 999999999 AND Ulovky" & Letopocet & ".Kupon <> '00000" & Letopocet - 2000 & "00000'"
            ' A2 keeps rows with Host False and A3 rows with Host True; with neither checked no
            ' Host condition is added.
            If Me.RadioButtonA2.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Host = False"
            End If
            If Me.RadioButtonA3.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Host = True"
            End If
            ' InStr(n, Kupon, d) = n holds only when character n of Kupon is d, because InStr
            ' returns the first match at or after n. For Kupon '00300...' InStr(3,Kupon,'3') gives
            ' 3 and B3 keeps the row; B2 accepts the digits 1, 2 or 6 in that place, B3 the digits
            ' 3, 4 or 7.
            If Me.RadioButtonB2.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(3,Kupon,'1')=3 OR InStr(3,Kupon,'2')=3 OR InStr(3,Kupon,'6')=3)"
            End If
            If Me.RadioButtonB3.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(3,Kupon,'3')=3 OR InStr(3,Kupon,'4')=3 OR InStr(3,Kupon,'7')=3)"
            End If
            ' C2 to C4 select the digit 1, 2 or 3 as the fourth coupon character.
            If Me.RadioButtonC2.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(4,Kupon,'1')=4)"
            End If
            If Me.RadioButtonC3.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(4,Kupon,'2')=4)"
            End If
            If Me.RadioButtonC4.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(4,Kupon,'3')=4)"
            End If
            ' D2 keeps coupons whose fifth character is 1, D3 those whose fifth character is
            ' anything else.
            If Me.RadioButtonD2.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(5,Kupon,'1')=5)"
            End If
            If Me.RadioButtonD3.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(5,Kupon,'1')<>5)"
            End If
            ' The optional Revir filter accepts only whole numbers from 400000 to 499999; CLng
            ' throws on non-numeric text such as an empty box, and the Catch shows the same
            ' message as an out-of-range value. Exit Sub keeps the form open for correction.
            If Me.CheckBox2.Checked = True Then
                Dim Revir As Long
                Try
                    Revir = CLng(Me.TextBox2.Text)
                    If Revir < 400000 Or Revir > 499999 Then
                        MsgBox("Chyba v čísle revíru!")
                        Exit Sub
                    End If
                    SQLTiskSumare = SQLTiskSumare & " AND Revir = " & Revir
                Catch ex As Exception
                    MsgBox("Chyba v čísle revíru!")
                    Exit Sub
                End Try   'Check CLng
            End If
            ' CisloSestavy is 501 by default and 502 when CheckBox3 is ticked.
            If Me.CheckBox3.Checked = False Then
                CisloSestavy = 501
            Else
                CisloSestavy = 502
            End If
            ' The form closes before TiskoveSestavy is shown, so both shared values are set first.
            Me.Close()
            TiskoveSestavy.Show()
        End If

        If Me.TabControl1.SelectedIndex = 1 Then
            ' Same base query as index 0; this branch adds none of the Host or digit options, only
            ' the coupon prefix and the optional Revir.
            SQLTiskSumare = "SELECT Ulovky" & Letopocet & ".ID, IDClena, Kupon, Ulovky" & Letopocet & ".Revir, Ulovky" & Letopocet & ".Podrevir, Dochazky, KaprKS, KaprKG, LinKS, LinKG, CejnKS, CejnKG, TloustKS, TloustKG, OkounKS, OkounKG, ParmaKS, ParmaKG, OstroretkaKS, OstroretkaKG, PodoustevKS, PodoustevKG, StikaKS, StikaKG, CandatKS, CandatKG, UhorKS, SumecKS, SumecKG, UhorKG, PObecnyKS, PObecnyKG, PDuhovyKS, PDuhovyKG, LipanKS, LipanKG, SivenKS, SivenKG, BolenKS, BolenKG, ManenaKS, ManenaKG, HlavatkaKS, HlavatkaKG, AmurKS, AmurKG, TolstolobikKS, TolstolobikKG, KarasKS, KarasKG, MnikKS, MnikKG, JesenKS, JesenKG, OstatniKS, OstatniKG, CiselnikReviru.Nazev AS NazevReviru FROM Ulovky" & Letopocet & " LEFT JOIN CiselnikReviru ON Ulovky" & Letopocet & ".Revir = CiselnikReviru.Cislo WHERE Ulovky" & Letopocet & ".IDClena < 999999999 AND Kupon <> '00000" & Letopocet - 2000 & "00000'"
            Dim Revir As Long
            Try
                ' TextBox1 must hold at least five characters and convert with CLng; the
                ' conversion only checks that the text is numeric, and its value is not used for
                ' the prefix.
                If Len(TextBox1.Text) < 5 Then
                    MsgBox("Je třeba zadat první pětičíslí kuónů!")
                    Exit Sub
                End If
                Revir = CLng(TextBox1.Text)
            Catch ex As Exception
                MsgBox("V pětičíslí kupononů povolenek je zadán nečíselný znak!")
                Exit Sub
            End Try   'Check CLng
            ' The prefix test uses the text exactly as typed, so leading zeros survive: '01501'
            ' matches coupons beginning 01501. A longer entry such as seven digits narrows the
            ' match to coupons starting with all seven.
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(1, Ulovky" & Letopocet & ".Kupon,'" & TextBox1.Text & "') = 1)"
            ' Revir is reused here, replacing the value converted from TextBox1.
            If Me.CheckBox2.Checked = True Then
                Try
                    Revir = CLng(Me.TextBox2.Text)
                    If Revir < 400000 Or Revir > 499999 Then
                        MsgBox("Chyba v čísle revíru!")
                        Exit Sub
                    End If
                    SQLTiskSumare = SQLTiskSumare & " AND Revir = " & Revir
                Catch ex As Exception
                    MsgBox("Chyba v čísle revíru!")
                    Exit Sub
                End Try   'Check CLng
            End If
            If Me.CheckBox3.Checked = False Then
                CisloSestavy = 501
            Else
                CisloSestavy = 502
            End If
            Me.Close()
            TiskoveSestavy.Show()
        End If

        If Me.TabControl1.SelectedIndex = 2 Then
            ' This query also LEFT JOINs Cleni on IDClena = Legitimace so the age-group options
            ' can test Cleni columns; a catch row with no matching member has Null there and fails
            ' any age-group condition.
            SQLTiskSumare = "SELECT Ulovky" & Letopocet & ".ID, IDClena, Kupon, Ulovky" & Letopocet & ".Revir, Ulovky" & Letopocet & ".Podrevir, Dochazky, KaprKS, KaprKG, LinKS, LinKG, CejnKS, CejnKG, TloustKS, TloustKG, OkounKS, OkounKG, ParmaKS, ParmaKG, OstroretkaKS, OstroretkaKG, PodoustevKS, PodoustevKG, StikaKS, StikaKG, CandatKS, CandatKG, UhorKS, SumecKS, SumecKG, UhorKG, PObecnyKS, PObecnyKG, PDuhovyKS, PDuhovyKG, LipanKS, LipanKG, SivenKS, SivenKG, BolenKS, BolenKG, ManenaKS, ManenaKG, HlavatkaKS, HlavatkaKG, AmurKS, AmurKG, TolstolobikKS, TolstolobikKG, KarasKS, KarasKG, MnikKS, MnikKG, JesenKS, JesenKG, OstatniKS, OstatniKG, CiselnikReviru.Nazev AS NazevReviru FROM ((Ulovky" & Letopocet & " LEFT JOIN CiselnikReviru ON Ulovky" & Letopocet & ".Revir = CiselnikReviru.Cislo) LEFT JOIN Cleni ON Ulovky" & Letopocet & ".IDClena = Cleni.Legitimace) WHERE Ulovky" & Letopocet & ".IDClena < 999999999 AND Ulovky" & Letopocet & ".Kupon <> '00000" & Letopocet - 2000 & "00000'"
            If Me.RadioButtonDrzitelA2.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Host = False"
            End If
            If Me.RadioButtonDrzitelA3.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Host = True"
            End If
            ' B2 and B3 test the second character of Revir for 1 or 3; with Revir 410000, InStr(2,
            ' Revir, '1') gives 2 and B2 keeps the row.
            If Me.RadioButtonDrzitelB2.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(2,Ulovky" & Letopocet & ".Revir,'1')=2)"
            End If
            If Me.RadioButtonDrzitelB3.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND (InStr(2,Ulovky" & Letopocet & ".Revir,'3')=2)"
            End If
            ' The age-group column name also carries the year, e.g. VekovaSkupina2015, so Cleni
            ' needs such a column for each Letopocet queried.
            If Me.RadioButtonDrzitelC2.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Cleni.VekovaSkupina" & Letopocet & " = 'Děti'"
            End If
            If Me.RadioButtonDrzitelC3.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Cleni.VekovaSkupina" & Letopocet & " = 'Dorost'"
            End If
            If Me.RadioButtonDrzitelC4.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Cleni.VekovaSkupina" & Letopocet & " = 'Dospělí'"
            End If
            If Me.RadioButtonDrzitelC5.Checked = True Then
                SQLTiskSumare = SQLTiskSumare & " AND Cleni.VekovaSkupina" & Letopocet & " = 'Důchodci'"
            End If
            If Me.CheckBox2.Checked = True Then
                Dim Revir As Long
                Try
                    Revir = CLng(Me.TextBox2.Text)
                    If Revir < 400000 Or Revir > 499999 Then
                        MsgBox("Chyba v čísle revíru!")
                        Exit Sub
                    End If
                    SQLTiskSumare = SQLTiskSumare & " AND Revir = " & Revir
                Catch ex As Exception
                    MsgBox("Chyba v čísle revíru!")
                    Exit Sub
                End Try   'Check CLng
            End If
            If Me.CheckBox3.Checked = False Then
                CisloSestavy = 501
            Else
                CisloSestavy = 502
            End If
            Me.Close()
            TiskoveSestavy.Show()
        End If

    End Sub

    ''' <summary>
    ''' Closes the form when called; unlike Button2_Click it carries no Handles clause.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Combines the index-0 options with the TextBox1 check and likewise carries no Handles clause.
    ''' Its base query excludes the coupon '00000' &amp; Letopocet &amp; '00000', e.g.
    ''' '00000201500000' for 2015, rather than the Letopocet - 2000 form used in Button1_Click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SQLTiskSumare = "SELECT Ulovky" & Letopocet & ".ID, IDClena, Kupon, Ulovky" & Letopocet & ".Revir, Ulovky" & Letopocet & ".Podrevir, Dochazky, KaprKS, KaprKG, LinKS, LinKG, CejnKS, CejnKG, TloustKS, TloustKG, OkounKS, OkounKG, ParmaKS, ParmaKG, OstroretkaKS, OstroretkaKG, PodoustevKS, PodoustevKG, StikaKS, StikaKG, CandatKS, CandatKG, UhorKS, SumecKS, SumecKG, UhorKG, PObecnyKS, PObecnyKG, PDuhovyKS, PDuhovyKG, LipanKS, LipanKG, SivenKS, SivenKG, BolenKS, BolenKG, ManenaKS, ManenaKG, HlavatkaKS, HlavatkaKG, AmurKS, AmurKG, TolstolobikKS, TolstolobikKG, KarasKS, KarasKG, MnikKS, MnikKG, JesenKS, JesenKG, OstatniKS, OstatniKG, CiselnikReviru.Nazev AS NazevReviru FROM Ulovky" & Letopocet & " LEFT JOIN CiselnikReviru ON Ulovky" & Letopocet & ".Revir = CiselnikReviru.Cislo WHERE Ulovky" & Letopocet & ".IDClena < 999999999 AND Kupon <> '00000" & Letopocet & "00000'"
        If Me.RadioButtonA2.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND Host = False"
        End If
        If Me.RadioButtonA3.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND Host = True"
        End If
        If Me.RadioButtonB2.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(3,Kupon,'1')=3 OR InStr(3,Kupon,'2')=3 OR InStr(3,Kupon,'6')=3)"
        End If
        If Me.RadioButtonB3.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(3,Kupon,'3')=3 OR InStr(3,Kupon,'4')=3 OR InStr(3,Kupon,'7')=3)"
        End If
        If Me.RadioButtonC2.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(4,Kupon,'1')=4)"
        End If
        If Me.RadioButtonC3.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(4,Kupon,'2')=4)"
        End If
        If Me.RadioButtonC4.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(4,Kupon,'3')=4)"
        End If
        If Me.RadioButtonD2.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(5,Kupon,'1')=5)"
        End If
        ' Here D3 requires InStr(5,Kupon,'1')=0, that is no 1 anywhere from the fifth character
        ' on, which is stricter than the <>5 test in Button1_Click.
        If Me.RadioButtonD3.Checked = True Then
            SQLTiskSumare = SQLTiskSumare & " AND (InStr(5,Kupon,'1')=0)"
        End If
        Dim Revir As Long
        Try
            If Len(TextBox1.Text) < 5 Then
                MsgBox("Je třeba zadat první pětičíslí kuónů!")
                Exit Sub
            End If
            ' Revir keeps the numeric value, so leading zeros are dropped: '01501' becomes 1501.
            Revir = CLng(TextBox1.Text)
        Catch ex As Exception
            MsgBox("V pětičíslí kupononů povolenek je zadán nečíselný znak!")
            Exit Sub
        End Try   'Check CLng
        ' The row passes only when that number does not occur in Kupon at or after the fifth
        ' character.
        SQLTiskSumare = SQLTiskSumare & " AND (InStr(5,Kupon,'" & Revir & "')=0)"
        If Me.CheckBox2.Checked = True Then
            ' A separate Revir2 leaves the TextBox1 value in Revir intact; the range rule is the
            ' same as in Button1_Click.
            Dim Revir2 As Long
            Try
                Revir2 = CLng(Me.TextBox2.Text)
                If Revir2 < 400000 Or Revir2 > 499999 Then
                    MsgBox("Chyba v čísle revíru!")
                    Exit Sub
                End If
                SQLTiskSumare = SQLTiskSumare & " AND Revir = " & Revir2
            Catch ex As Exception
                MsgBox("Chyba v čísle revíru!")
                Exit Sub
            End Try   'Check CLng
        End If
        If Me.CheckBox3.Checked = False Then
            CisloSestavy = 501
        Else
            CisloSestavy = 502
        End If
        Me.Close()
        TiskoveSestavy.Show()

    End Sub

    ''' <summary>
    ''' Clicking the tab page puts the cursor in TextBox1, the coupon prefix box.
    ''' </summary>
    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Click
        Me.TextBox1.Focus()
    End Sub
End Class
