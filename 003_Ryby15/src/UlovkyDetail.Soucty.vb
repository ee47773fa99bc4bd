' Keeps two running totals on a catch-detail form: a piece count and a weight. Each is summed over
' every species' pair of count and weight text boxes and written into two total labels. One
' summing routine does the work, and it is reached by leaving any count or weight box that holds
' text, or by clicking either total label. Each call rereads all boxes from scratch, so the labels
' reflect the current box contents rather than an incremental update. If any box fails to convert,
' both labels show a dash instead of a partial total, and the confirm button closes the form only
' when a shared error value is zero after two checks run in order.
Partial Public Class UlovkyDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds both totals from every box pair on each call and keeps no state between calls, so
    ''' the same box contents always give the same result regardless of which box was edited last.
    ''' </summary>
    Private Sub SouctyKsKg()

        ' Unstructured error handling: the first text that cannot be converted to a number
        ' abandons the summation and jumps to the Chyba label, so the sums accumulated up to that
        ' point are discarded rather than shown.
        On Error GoTo Chyba
        ' Counts accumulate as Long; each box's text is converted implicitly by += with a string
        ' operand, which compiles only with Option Strict Off.
        Dim SeznamKS As Long = 0
        ' Weights accumulate in Single, so totals carry single-precision rounding; whole numbers
        ' and halves add exactly, but decimal fractions such as 0.1 are stored only approximately
        ' and can show small drift over many additions.
        Dim SeznamKG As Single = 0

        ' Each species contributes one count box and one weight box, added alternately; for
        ' example Kapr "3"/"2" and Lin "1"/"1" with every other box "0" give 4 pieces and 3 kg.
        SeznamKS += KaprKSTextBox.Text
        SeznamKG += KaprKGTextBox.Text
        SeznamKS += LinKSTextBox.Text
        SeznamKG += LinKGTextBox.Text
        SeznamKS += CejnKSTextBox.Text
        SeznamKG += CejnKGTextBox.Text
        SeznamKS += TloustKsTextBox.Text
        SeznamKG += TloustKGTextBox.Text
        SeznamKS += OkounKSTextBox.Text
        SeznamKG += OkounKGTextBox.Text
        SeznamKS += ParmaKSTextBox.Text
        SeznamKG += ParmaKGTextBox.Text
        SeznamKS += OstroretkaKSTextBox.Text
        SeznamKG += OstroretkaKGTextBox.Text
        SeznamKS += PodoustevKSTextBox.Text
        SeznamKG += PodoustevKGTextBox.Text
        SeznamKS += StikaKSTextBox.Text
        SeznamKG += StikaKGTextBox.Text
        SeznamKS += CandatKSTextBox.Text
        SeznamKG += CandatKGTextBox.Text
        SeznamKS += SumecKSTextBox.Text
        SeznamKG += SumecKGTextBox.Text
        SeznamKS += UhorKSTextBox.Text
        SeznamKG += UhorKGTextBox.Text
        SeznamKS += PObecnyKSTextBox.Text
        SeznamKG += PObecnyKGTextBox.Text
        SeznamKS += PDuhovyKSTextBox.Text
        SeznamKG += PDuhovyKGTextBox.Text
        SeznamKS += SivenKSTextBox.Text
        SeznamKG += SivenKGTextBox.Text
        SeznamKS += LipanKSTextBox.Text
        SeznamKG += LipanKGTextBox.Text
        SeznamKS += BolenKSTextBox.Text
        SeznamKG += BolenKGTextBox.Text
        SeznamKS += ManenaKSTextBox.Text
        SeznamKG += ManenaKGTextBox.Text
        SeznamKS += HlavatkaKSTextBox.Text
        SeznamKG += HlavatkaKGTextBox.Text
        SeznamKS += AmurKSTextBox.Text
        SeznamKG += AmurKGTextBox.Text
        SeznamKS += TolstolobikKSTextBox.Text
        SeznamKG += TolstolobikKGTextBox.Text
        SeznamKS += KarasKSTextBox.Text
        SeznamKG += KarasKGTextBox.Text
        SeznamKS += MnikKSTextBox.Text
        SeznamKG += MnikKGTextBox.Text
        SeznamKS += JesenKSTextBox.Text
        SeznamKG += JesenKGTextBox.Text
        ' The Ostatni pair closes the list; any species box added to the form must also be added
        ' here, and given its own Leave handler, or its values will not reach the totals.
        SeznamKS += OstatniKSTextBox.Text
        SeznamKG += OstatniKGTextBox.Text

        ' Reached only when every box converted; the numeric totals are written back to the labels
        ' as text through implicit conversion.
        CelkemKSLabel1.Text = SeznamKS
        CelkemKGLabel1.Text = SeznamKG
        ' Stops the successful path from falling through into the error block below, which would
        ' otherwise overwrite the totals with dashes.
        Exit Sub

Chyba:

        ' Both labels are set to a dash together, so one bad box in either column hides both
        ' totals, not just the column it belongs to.
        CelkemKSLabel1.Text = "-"
        CelkemKGLabel1.Text = "-"

    End Sub

    Private Sub CelkemKSLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SouctyKsKg()
    End Sub

    ''' <summary>
    ''' Clicking a total label recomputes both totals, which lets the user refresh the display after
    ''' clearing a box, because leaving an emptied box does not trigger a recomputation.
    ''' </summary>
    Private Sub CelkemKSLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CelkemKSLabel1.Click
        SouctyKsKg()
    End Sub

    Private Sub CelkemKGLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SouctyKsKg()
    End Sub

    Private Sub CelkemKGLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CelkemKGLabel1.Click
        SouctyKsKg()
    End Sub

    ''' <summary>
    ''' The order is fixed: ZavriTo runs first, then Proverka, and only then is Chyba read; the form
    ''' closes only if Chyba is zero at that point, otherwise it stays open with its contents
    ''' intact.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ZavriTo()
        Proverka()
        If Chyba = 0 Then
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Each Leave handler recomputes only when its own box has text; leaving an emptied box skips
    ''' the call, so the labels keep their previous totals until another box is left or a label is
    ''' clicked. Kapr tests &lt;&gt; 0 while the rest test &gt; 0, and since Len never returns a
    ''' negative number both mean the same.
    ''' </summary>
    Private Sub KaprKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaprKSTextBox.Leave
        If Len(KaprKSTextBox.Text) <> 0 Then
            SouctyKsKg()
        End If
    End Sub
    ''' <summary>
    ''' Weight boxes follow the same rule as count boxes: a non-empty weight triggers a full
    ''' recomputation of both totals, so a bad count in some other box still turns both labels into
    ''' dashes.
    ''' </summary>
    Private Sub KaprKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaprKGTextBox.Leave
        If Len(KaprKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub LinKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinKSTextBox.Leave
        If Len(LinKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub LinKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinKGTextBox.Leave
        If Len(LinKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub CejnKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CejnKSTextBox.Leave
        If Len(CejnKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub CejnKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CejnKGTextBox.Leave
        If Len(CejnKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub TloustKsTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TloustKsTextBox.Leave
        If Len(TloustKsTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub TloustKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TloustKGTextBox.Leave
        If Len(TloustKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub OkounKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkounKSTextBox.Leave
        If Len(OkounKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub OkounKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkounKGTextBox.Leave
        If Len(OkounKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub ParmaKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParmaKSTextBox.Leave
        If Len(ParmaKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub ParmaKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParmaKGTextBox.Leave
        If Len(ParmaKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub OstroretkaKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstroretkaKSTextBox.Leave
        If Len(OstroretkaKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub OstroretkaKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstroretkaKGTextBox.Leave
        If Len(OstroretkaKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub PodoustevKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodoustevKSTextBox.Leave
        If Len(PodoustevKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub PodoustevKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodoustevKGTextBox.Leave
        If Len(PodoustevKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub StikaKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StikaKSTextBox.Leave
        If Len(StikaKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub StikaKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StikaKGTextBox.Leave
        If Len(StikaKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub CandatKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CandatKSTextBox.Leave
        If Len(CandatKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub CandatKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CandatKGTextBox.Leave
        If Len(CandatKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    ''' <summary>
    ''' Leave fires only when focus moves away, so typing alone does not update the totals; the
    ''' labels change after the user tabs or clicks out of the box.
    ''' </summary>
    Private Sub SumecKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SumecKSTextBox.Leave
        If Len(SumecKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub SumecKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SumecKGTextBox.Leave
        If Len(SumecKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub UhorKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UhorKSTextBox.Leave
        If Len(UhorKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub UhorKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UhorKGTextBox.Leave
        If Len(UhorKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub PObecnyKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PObecnyKSTextBox.Leave
        If Len(PObecnyKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub PObecnyKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PObecnyKGTextBox.Leave
        If Len(PObecnyKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub PDuhovyKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDuhovyKSTextBox.Leave
        If Len(PDuhovyKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub PDuhovyKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDuhovyKGTextBox.Leave
        If Len(PDuhovyKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    ''' <summary>
    ''' Lipan's handlers come before Siven's here while the summation lists Siven first; the order
    ''' has no effect because each handler recomputes everything.
    ''' </summary>
    Private Sub LipanKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LipanKSTextBox.Leave
        If Len(LipanKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub LipanKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LipanKGTextBox.Leave
        If Len(LipanKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub SivenKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SivenKSTextBox.Leave
        If Len(SivenKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub SivenKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SivenKGTextBox.Leave
        If Len(SivenKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub BolenKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BolenKSTextBox.Leave
        If Len(BolenKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub BolenKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BolenKGTextBox.Leave
        If Len(BolenKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub ManenaKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManenaKSTextBox.Leave
        If Len(ManenaKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub ManenaKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManenaKGTextBox.Leave
        If Len(ManenaKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub HlavatkaKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HlavatkaKSTextBox.Leave
        If Len(HlavatkaKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub HlavatkaKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HlavatkaKGTextBox.Leave
        If Len(HlavatkaKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub AmurKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmurKSTextBox.Leave
        If Len(AmurKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub AmurKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmurKGTextBox.Leave
        If Len(AmurKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub TolstolobikKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TolstolobikKSTextBox.Leave
        If Len(TolstolobikKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub TolstolobikKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TolstolobikKGTextBox.Leave
        If Len(TolstolobikKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub KarasKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KarasKSTextBox.Leave
        If Len(KarasKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub KarasKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KarasKGTextBox.Leave
        If Len(KarasKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub MnikKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnikKSTextBox.Leave
        If Len(MnikKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub MnikKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnikKGTextBox.Leave
        If Len(MnikKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub JesenKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JesenKSTextBox.Leave
        If Len(JesenKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    Private Sub JesenKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JesenKGTextBox.Leave
        If Len(JesenKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    ''' <summary>
    ''' Every box pair that is summed has a matching pair of Leave handlers, so a box without one
    ''' would be counted only when some other box or a label click triggers a recomputation.
    ''' </summary>
    Private Sub OstatniKSTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstatniKSTextBox.Leave
        If Len(OstatniKSTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

    ''' <summary>
    ''' Because the trigger is Leave, text set in code or placed in the box without focus passing
    ''' through it is not summed until another recomputation happens.
    ''' </summary>
    Private Sub OstatniKGTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstatniKGTextBox.Leave
        If Len(OstatniKGTextBox.Text) > 0 Then
            SouctyKsKg()
        End If
    End Sub

End Class
