' Validates the fields of this form in a fixed order before the data are saved: first the district
' number, then the sub-district and the visit count, then a pieces/kilograms pair for each fish
' species, ending with an "other" pair. TestDat relies on On Error Resume Next together with
' sentinel values: a variable is set to -1, the text is converted into it, and if the conversion
' throws, that statement is skipped, so the -1 survives and the following check rejects it. The
' first failing field shows a message, gets focus and ends the routine with CisloChyby still at 1.
' Only when every check passes is CisloChyby set to 0 and UlozData called. Blank species boxes are
' written back as 0 as a side effect, even when a later field then fails.
Partial Public Class NoveUlovky
    Inherits Form

    Private Sub TestDat() 'Kontroluje obsah textboxů a zjišťuje, jsou-li obsaženy v textboxech správné hodnoty

        ' Every failed conversion below is silently skipped, which is what makes the -1 sentinels
        ' work; it also means any other runtime error inside this routine is ignored rather than
        ' raised.
        On Error Resume Next
        ' Marks the input as invalid from the start, so every early Return leaves CisloChyby at 1
        ' for whoever inspects it after the call; it is cleared only just before saving.
        CisloChyby = 1

        ' Only text that is not exactly six characters long is rejected here; non-numeric and
        ' negative text is caught by the conversion below.
        If Len(RevirTextBox.Text) <> 6 Then MsgBox("Číslo revíru musí být šestimístné!") : RevirTextBox.Focus() : Return
        ' Text that is not numeric, or is too large for Long, fails to convert and leaves this -1
        ' in place, which the next check rejects.
        Dim c As Long = -1
        c = RevirTextBox.Text
        ' Besides a failed conversion, this also catches a negative number that still passed the
        ' length test, such as "-12345", which is six characters long.
        If c < 0 Then MsgBox("Chybné číslo revíru!") : RevirTextBox.Focus() : Return

        ' An empty sub-district is accepted and written back into the box as "0", so the
        ' conversion below succeeds.
        If Trim(PodrevirTextBox.Text) = "" Then PodrevirTextBox.Text = 0
        c = -1
        c = PodrevirTextBox.Text
        ' Only the sentinel is tested here, so this message appears only when the text cannot be
        ' converted to a number at all.
        If c = -1 Then MsgBox("Chybné číslo podrevíru!") : PodrevirTextBox.Focus() : Return

        c = -1
        ' CInt rounds fractional input to the nearest whole number, with ties going to the even
        ' number, so one and a half becomes 2 and passes, while one half becomes 0 and is
        ' rejected. A blank box fails to convert and leaves -1, which is also below 1.
        c = CInt(DochazkyTextBox.Text)
        If c < 1 Then MsgBox("Počet docházek musí být nejméně 1 (jedna)!") : DochazkyTextBox.Focus() : Return

        ' Blank count and weight both become 0, so leaving a species empty means none caught, and
        ' it passes the pair check below.
        If Trim(KaprKsTextBox.Text) = "" Then KaprKsTextBox.Text = 0
        If Trim(KaprKgTextBox.Text) = "" Then KaprKgTextBox.Text = 0
        c = -1
        ' The weight has its own -1 sentinel: text that cannot be converted keeps -1 and is then
        ' caught by f < 0.
        Dim f As Single = -1
        c = CInt(KaprKsTextBox.Text)
        ' Unlike the count, the weight keeps its fraction, because it is converted straight into
        ' Single without CInt.
        f = KaprKgTextBox.Text
        ' Not binds tighter than And, and And binds tighter than Or. The condition therefore
        ' reads: count negative, or weight negative, or weight -1 with a nonzero count, or zero
        ' count with a nonzero weight, or zero weight with a positive count. Since f < 0 already
        ' covers -1, the net rule is that count and weight must be both zero or both positive. For
        ' example, 3 pieces and 0 kg is rejected, 0 pieces and 1.2 kg is rejected, and 2 pieces
        ' and 4.5 kg passes.
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby kapr!") : KaprKsTextBox.Focus() : Return

        If Trim(LinKsTextBox.Text) = "" Then LinKsTextBox.Text = 0
        If Trim(LinKgTextBox.Text) = "" Then LinKgTextBox.Text = 0
        ' Both sentinels are reset before each species, so a failed conversion here cannot inherit
        ' the previous species' values, which would let bad text pass.
        c = -1
        f = -1
        c = CInt(LinKsTextBox.Text)
        f = LinKgTextBox.Text
        ' Same pair rule as for carp; the focus goes to the count box even when the weight is the
        ' faulty half.
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby lín!") : LinKsTextBox.Focus() : Return

        If Trim(CejnKsTextBox.Text) = "" Then CejnKsTextBox.Text = 0
        If Trim(CejnKgTextBox.Text) = "" Then CejnKgTextBox.Text = 0
        c = -1
        f = -1
        ' A count of one half rounds to 0 under CInt, so with any positive weight the pair fails
        ' on the zero-count branch.
        c = CInt(CejnKsTextBox.Text)
        f = CejnKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby cejn!") : CejnKsTextBox.Focus() : Return

        If Trim(TloustKsTextBox.Text) = "" Then TloustKsTextBox.Text = 0
        If Trim(TloustKgTextBox.Text) = "" Then TloustKgTextBox.Text = 0
        c = -1
        f = -1
        ' Text beyond the Integer range makes CInt throw, so c stays -1 and the pair is rejected
        ' through c < 0.
        c = CInt(TloustKsTextBox.Text)
        f = TloustKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("chyné údaje u ryby tloušť!") : TloustKsTextBox.Focus() : Return

        If Trim(OkounKsTextBox.Text) = "" Then OkounKsTextBox.Text = 0
        If Trim(OkounKgTextBox.Text) = "" Then OkounKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(OkounKsTextBox.Text)
        f = OkounKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby okoun!") : OkounKsTextBox.Focus() : Return

        If Trim(ParmaKsTextBox.Text) = "" Then ParmaKsTextBox.Text = 0
        If Trim(ParmaKgTextBox.Text) = "" Then ParmaKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(ParmaKsTextBox.Text)
        f = ParmaKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby parma!") : ParmaKsTextBox.Focus() : Return

        If Trim(OstroretkaKsTextBox.Text) = "" Then OstroretkaKsTextBox.Text = 0
        If Trim(OstroretkaKgTextBox.Text) = "" Then OstroretkaKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(OstroretkaKsTextBox.Text)
        f = OstroretkaKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby ostroretka!") : OstroretkaKsTextBox.Focus() : Return

        If Trim(PodoustevKsTextBox.Text) = "" Then PodoustevKsTextBox.Text = 0
        If Trim(PodoustevKgTextBox.Text) = "" Then PodoustevKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(PodoustevKsTextBox.Text)
        f = PodoustevKgTextBox.Text
        ' Only the message text differs between species; the test itself is identical, so a change
        ' to the rule has to be made in every species block alike.
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Cyhbé údaje u ryby podoustev!ů") : PodoustevKsTextBox.Focus() : Return

        If Trim(StikaKsTextBox.Text) = "" Then StikaKsTextBox.Text = 0
        If Trim(StikaKgTextBox.Text) = "" Then StikaKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(StikaKsTextBox.Text)
        f = StikaKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby štika!") : StikaKsTextBox.Focus() : Return

        If Trim(CandatKsTextBox.Text) = "" Then CandatKsTextBox.Text = 0
        If Trim(CandatKgTextBox.Text) = "" Then CandatKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(CandatKsTextBox.Text)
        f = CandatKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Cyhbé údaje u ryby candát!") : CandatKsTextBox.Focus() : Return

        If Trim(SumecKsTextBox.Text) = "" Then SumecKsTextBox.Text = 0
        If Trim(SumecKgTextBox.Text) = "" Then SumecKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(SumecKsTextBox.Text)
        f = SumecKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Cyhbné údaje u ryby sumec!") : SumecKsTextBox.Focus() : Return

        If Trim(UhorKsTextBox.Text) = "" Then UhorKsTextBox.Text = 0
        If Trim(UhorKgTextBox.Text) = "" Then UhorKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(UhorKsTextBox.Text)
        f = UhorKgTextBox.Text
        ' Species checked earlier keep any blank boxes that were rewritten to "0", even when this
        ' check fails and the routine returns.
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby úhoř!") : UhorKsTextBox.Focus() : Return

        If Trim(PObecnyKsTextBox.Text) = "" Then PObecnyKsTextBox.Text = 0
        If Trim(PObecnyKgTextBox.Text) = "" Then PObecnyKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(PObecnyKsTextBox.Text)
        f = PObecnyKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Cyhbné údaje u ryby pstruh obecný!") : PObecnyKsTextBox.Focus() : Return

        If Trim(PDuhovyKsTextBox.Text) = "" Then PDuhovyKsTextBox.Text = 0
        If Trim(PDuhovyKgTextBox.Text) = "" Then PDuhovyKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(PDuhovyKsTextBox.Text)
        f = PDuhovyKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybné údaje u ryby pstruh duhový!") : PDuhovyKsTextBox.Focus() : Return

        If Trim(LipanKsTextBox.Text) = "" Then LipanKsTextBox.Text = 0
        If Trim(LipanKgTextBox.Text) = "" Then LipanKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(LipanKsTextBox.Text)
        f = LipanKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaje u ryby lipan!") : LipanKsTextBox.Focus() : Return

        If Trim(SivenKsTextBox.Text) = "" Then SivenKsTextBox.Text = 0
        If Trim(SivenKgTextBox.Text) = "" Then SivenKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(SivenKsTextBox.Text)
        f = SivenKgTextBox.Text
        ' Only positivity is tested, so 1 piece with 0.01 kg passes; there is no minimum or
        ' maximum weight per piece.
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby siven!") : SivenKsTextBox.Focus() : Return

        If Trim(BolenKsTextBox.Text) = "" Then BolenKsTextBox.Text = 0
        If Trim(BolenKgTextBox.Text) = "" Then BolenKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(BolenKsTextBox.Text)
        f = BolenKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby bolen!") : BolenKsTextBox.Focus() : Return

        If Trim(MarenaKsTextBox.Text) = "" Then MarenaKsTextBox.Text = 0
        If Trim(MarenaKgTextBox.Text) = "" Then MarenaKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(MarenaKsTextBox.Text)
        f = MarenaKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby maréna!") : MarenaKsTextBox.Focus() : Return

        If Trim(HlavatkaKsTextBox.Text) = "" Then HlavatkaKsTextBox.Text = 0
        If Trim(HlavatkaKgTextBox.Text) = "" Then HlavatkaKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(HlavatkaKsTextBox.Text)
        f = HlavatkaKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby hlavatka!") : HlavatkaKsTextBox.Focus() : Return

        If Trim(AmurKsTextBox.Text) = "" Then AmurKsTextBox.Text = 0
        If Trim(AmurKgTextBox.Text) = "" Then AmurKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(AmurKsTextBox.Text)
        f = AmurKgTextBox.Text
        ' Each species is checked against its own two boxes only; nothing here compares the catch
        ' with the visit count or with totals.
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby amur!") : AmurKsTextBox.Focus() : Return

        If Trim(TolstolobikKsTextBox.Text) = "" Then TolstolobikKsTextBox.Text = 0
        If Trim(TolstolobikKgTextBox.Text) = "" Then TolstolobikKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(TolstolobikKsTextBox.Text)
        f = TolstolobikKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby tolstolobik!") : TolstolobikKsTextBox.Focus() : Return

        If Trim(KarasKsTextBox.Text) = "" Then KarasKsTextBox.Text = 0
        If Trim(KarasKgTextBox.Text) = "" Then KarasKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(KarasKsTextBox.Text)
        f = KarasKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby karas!") : KarasKsTextBox.Focus() : Return

        If Trim(MnikKsTextBox.Text) = "" Then MnikKsTextBox.Text = 0
        If Trim(MnikKgTextBox.Text) = "" Then MnikKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(MnikKsTextBox.Text)
        f = MnikKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby mník!") : MnikKsTextBox.Focus() : Return

        If Trim(JesenKsTextBox.Text) = "" Then JesenKsTextBox.Text = 0
        If Trim(JesenKgTextBox.Text) = "" Then JesenKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(JesenKsTextBox.Text)
        f = JesenKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby jelec jesen!") : JesenKsTextBox.Focus() : Return

        ' The "other" pair is the last one checked, under the same both-zero-or-both-positive
        ' rule, and it is the final gate before saving.
        If Trim(OstatniKsTextBox.Text) = "" Then OstatniKsTextBox.Text = 0
        If Trim(OstatniKgTextBox.Text) = "" Then OstatniKgTextBox.Text = 0
        c = -1
        f = -1
        c = CInt(OstatniKsTextBox.Text)
        f = OstatniKgTextBox.Text
        If c < 0 Or f < 0 Or f = -1 And Not c = -1 And Not c = 0 Or c = 0 And Not f = 0 And Not f = -1 Or f = 0 And Not c = 0 And Not c = -1 Then MsgBox("Chybný údaj u ryby ostatní!") : OstatniKsTextBox.Focus() : Return

        'Data jsou v pořádku, lze zapisovat
        CisloChyby = 0
        ' Reached only after every check above has passed and CisloChyby has been cleared; any
        ' earlier Return skips the save entirely.
        UlozData()

    End Sub

End Class
