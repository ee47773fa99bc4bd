' Handles the save commands and keyboard movement of a catch-entry form, where each species has a
' count box (Ks) and a weight box (Kg) next to the permit coupon, fishing ground, sub-ground and
' attendance boxes. The three save commands store a command code in KlavesaUlovky, call TestDat,
' and then read CisloChyby, treating zero as permission to go on. Depending on the command, the
' form then either closes and shows HromadnyZaznamKontrolRS, clears itself for another record of
' the same coupon, or copies the fishing ground into PrenosRevir before closing. The KeyDown
' handlers link the boxes into one chain in screen order: Enter, Right or Down move to the next
' box, Left or Up move to the previous one. Each move selects the target's whole text so typing
' overwrites it.
Imports System.Data.OleDb
Imports Spire.Barcode

Partial Public Class NoveUlovky
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save-and-close command. It runs the shared check with code '2' and leaves the form only when
    ''' the check reports no error. Unlike the '4' command, it does not write PrenosRevir before
    ''' closing.
    ''' </summary>
    Private Sub UložitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UložitToolStripMenuItem.Click
        ' The command code is stored before TestDat is called. '2' marks this save-and-close path,
        ' and the other two save commands use '3' and '4'.
        KlavesaUlovky = "2"c
        TestDat()
        ' Akce is reset to 0 right after the check, whether the check passed or failed.
        Akce = 0
        ' A nonzero CisloChyby keeps the form open with the entered values, so nothing is closed
        ' or shown.
        If CisloChyby = 0 Then
            ' The form is closed first and the review form is shown afterwards, so both are never
            ' open together from this path.
            Me.Close()
            HromadnyZaznamKontrolRS.Show()
        End If
    End Sub

    ''' <summary>
    ''' Empties the coupon, ground, attendance and all species count and weight boxes so the next
    ''' record starts blank. LabelKupon is not touched, which is why the save-and-next command can
    ''' keep showing the coupon.
    ''' </summary>
    Private Sub Vycisti()
        Kupon_PovolenkyTextBox.Clear()
        RevirTextBox.Clear()
        PodrevirTextBox.Clear()
        DochazkyTextBox.Clear()
        KaprKsTextBox.Clear()
        KaprKgTextBox.Clear()
        LinKsTextBox.Clear()
        LinKgTextBox.Clear()
        CejnKsTextBox.Clear()
        CejnKgTextBox.Clear()
        TloustKsTextBox.Clear()
        TloustKgTextBox.Clear()
        OkounKsTextBox.Clear()
        OkounKgTextBox.Clear()
        ParmaKsTextBox.Clear()
        ParmaKgTextBox.Clear()
        OstroretkaKsTextBox.Clear()
        OstroretkaKgTextBox.Clear()
        PodoustevKsTextBox.Clear()
        PodoustevKgTextBox.Clear()
        StikaKsTextBox.Clear()
        StikaKgTextBox.Clear()
        CandatKsTextBox.Clear()
        CandatKgTextBox.Clear()
        SumecKsTextBox.Clear()
        SumecKgTextBox.Clear()
        UhorKsTextBox.Clear()
        UhorKgTextBox.Clear()
        PObecnyKsTextBox.Clear()
        PObecnyKgTextBox.Clear()
        PDuhovyKsTextBox.Clear()
        PDuhovyKgTextBox.Clear()
        LipanKsTextBox.Clear()
        LipanKgTextBox.Clear()
        SivenKsTextBox.Clear()
        SivenKgTextBox.Clear()
        BolenKsTextBox.Clear()
        BolenKgTextBox.Clear()
        MarenaKsTextBox.Clear()
        MarenaKgTextBox.Clear()
        HlavatkaKsTextBox.Clear()
        HlavatkaKgTextBox.Clear()
        AmurKsTextBox.Clear()
        AmurKgTextBox.Clear()
        TolstolobikKsTextBox.Clear()
        TolstolobikKgTextBox.Clear()
        KarasKsTextBox.Clear()
        KarasKgTextBox.Clear()
        MnikKsTextBox.Clear()
        MnikKgTextBox.Clear()
        JesenKsTextBox.Clear()
        JesenKgTextBox.Clear()
        OstatniKsTextBox.Clear()
        OstatniKgTextBox.Clear()
        ' This runs after PodrevirTextBox.Clear above, so the sub-ground box ends as "0" rather
        ' than empty, while the other boxes stay empty.
        PodrevirTextBox.Text = "0"
    End Sub
    ''' <summary>
    ''' Save-and-next command with code '3'. It checks the data, and on success clears the boxes and
    ''' stays open for another record under the same coupon label.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        KlavesaUlovky = "3"c
        ' The label text is copied into Kuponek before TestDat, so the value from before the check
        ' can be written back afterwards.
        Kuponek = LabelKupon.Text
        TestDat()
        ' Only a passed check clears the boxes. On an error the entered values remain for
        ' correction, but the lines below still run.
        If CisloChyby = 0 Then
            Vycisti()
        End If
        ' The label is restored on both outcomes. Trim removes leading and trailing spaces, so a
        ' copied value such as " 12 " is shown as "12".
        LabelKupon.Text = Trim(Kuponek)
        ' Focus goes to the fishing-ground box and skips the coupon box, on success and on error
        ' alike, so the next record starts at the ground.
        RevirTextBox.Focus()
    End Sub


    ''' <summary>
    ''' Save-and-continue-with-another-report command with code '4'. It closes only after a passed
    ''' check, and first hands the fishing ground on through PrenosRevir.
    ''' </summary>
    Private Sub UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Click
        KlavesaUlovky = "4"c
        TestDat()
        ' On an error the form stays open with the entered values so they can be corrected.
        If CisloChyby <> 0 Then
            Exit Sub
        End If
        ' The fishing ground is read from this form's text box before Close. TestDat has passed, so
        ' it holds a six-digit number that CLng converts.
        PrenosRevir = CLng(RevirTextBox.Text)
        Me.Close()
        HromadnyZaznamKontrolRS.Show()
    End Sub


    ''' <summary>
    ''' Forward-only handler: Enter, Right or Down move into the coupon box, and the Left and Up
    ''' keys are not handled here.
    ''' </summary>
    Private Sub Cislo_legitimaceTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            Kupon_PovolenkyTextBox.Focus()
            ' Select(0, Length) highlights the whole contents so the next keystroke replaces them.
            ' On an empty box the length is 0 and only a caret is placed.
            Kupon_PovolenkyTextBox.Select(0, Kupon_PovolenkyTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' The coupon box moves forward to the fishing ground. It has no Left/Up branch, so backward
    ''' keys leave focus where it is.
    ''' </summary>
    Private Sub Kupon_PovolenkyTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Kupon_PovolenkyTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' The fishing-ground box sits between the coupon box (backward) and the sub-ground box
    ''' (forward). Forward and backward are separate If blocks with disjoint keys, so at most one of
    ''' them acts per key press.
    ''' </summary>
    Private Sub RevirTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            Kupon_PovolenkyTextBox.Focus()
            Kupon_PovolenkyTextBox.Select(0, Kupon_PovolenkyTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' The sub-ground box moves forward to attendance and back to the fishing ground. Because
    ''' Vycisti leaves it at "0", arriving here selects that "0" so a typed digit replaces it.
    ''' </summary>
    Private Sub PodrevirTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.Select(0, DochazkyTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Attendance is the last header box. Moving forward enters the first species row at the carp
    ''' count, and moving back returns to the sub-ground.
    ''' </summary>
    Private Sub DochazkyTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KaprKsTextBox.Focus()
            KaprKsTextBox.Select(0, KaprKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Species rows start here. A count box moves forward to its own weight box and back to the
    ''' previous row's weight box, or, for carp, to attendance.
    ''' </summary>
    Private Sub KaprKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KaprKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KaprKgTextBox.Focus()
            KaprKgTextBox.Select(0, KaprKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.Select(0, DochazkyTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' A weight box moves forward to the next species' count and back to its own count. For
    ''' example, three Down presses from KaprKs visit KaprKg, LinKs and then LinKg.
    ''' </summary>
    Private Sub KaprKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KaprKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            LinKsTextBox.Focus()
            LinKsTextBox.Select(0, LinKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            KaprKsTextBox.Focus()
            KaprKsTextBox.Select(0, KaprKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' The Lin count follows the carp weight going backward, keeping the reading order count,
    ''' weight, next count.
    ''' </summary>
    Private Sub LinKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LinKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            LinKgTextBox.Focus()
            LinKgTextBox.Select(0, LinKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            KaprKgTextBox.Focus()
            KaprKgTextBox.Select(0, KaprKgTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' The Lin weight leads forward into the Cejn row.
    ''' </summary>
    Private Sub LinKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LinKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            CejnKsTextBox.Focus()
            CejnKsTextBox.Select(0, CejnKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            LinKsTextBox.Focus()
            LinKsTextBox.Select(0, LinKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' The Cejn count has the same shape as the other count boxes: forward to the Cejn weight, back
    ''' to the Lin weight.
    ''' </summary>
    Private Sub CejnKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CejnKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            CejnKgTextBox.Focus()
            CejnKgTextBox.Select(0, CejnKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            LinKgTextBox.Focus()
            LinKgTextBox.Select(0, LinKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Cejn weight leads forward into the Tloust count, and Left or Up return to the Cejn
    ''' count.
    ''' </summary>
    Private Sub CejnKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CejnKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TloustKsTextBox.Focus()
            TloustKsTextBox.Select(0, TloustKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            CejnKsTextBox.Focus()
            CejnKsTextBox.Select(0, CejnKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' The Tloust weight closes that row. Forward goes on to the Okoun count, and backward goes to
    ''' the Tloust count.
    ''' </summary>
    Private Sub TloustKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TloustKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OkounKsTextBox.Focus()
            OkounKsTextBox.Select(0, OkounKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TloustKsTextBox.Focus()
            TloustKsTextBox.Select(0, TloustKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Okoun count steps back across the row boundary to the Tloust weight.
    ''' </summary>
    Private Sub OkounKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OkounKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OkounKgTextBox.Focus()
            OkounKgTextBox.Select(0, OkounKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TloustKgTextBox.Focus()
            TloustKgTextBox.Select(0, TloustKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Okoun weight passes forward to the Parma count.
    ''' </summary>
    Private Sub OkounKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OkounKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            ParmaKsTextBox.Focus()
            ParmaKsTextBox.Select(0, ParmaKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            OkounKsTextBox.Focus()
            OkounKsTextBox.Select(0, OkounKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Parma count goes back to the Okoun weight and forward to the Parma weight.
    ''' </summary>
    Private Sub ParmaKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ParmaKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            ParmaKgTextBox.Focus()
            ParmaKgTextBox.Select(0, ParmaKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            OkounKgTextBox.Focus()
            OkounKgTextBox.Select(0, OkounKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Parma weight passes forward to the Ostroretka count.
    ''' </summary>
    Private Sub ParmaKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ParmaKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OstroretkaKsTextBox.Focus()
            OstroretkaKsTextBox.Select(0, OstroretkaKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            ParmaKsTextBox.Focus()
            ParmaKsTextBox.Select(0, ParmaKsTextBox.Text.ToString.Length)
        End If

    End Sub

    ''' <summary>
    ''' The Ostroretka count goes back to the Parma weight.
    ''' </summary>
    Private Sub OstroretkaKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstroretkaKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OstroretkaKgTextBox.Focus()
            OstroretkaKgTextBox.Select(0, OstroretkaKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            ParmaKgTextBox.Focus()
            ParmaKgTextBox.Select(0, ParmaKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Ostroretka weight passes forward to the Podoustev count.
    ''' </summary>
    Private Sub OstroretkaKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstroretkaKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PodoustevKsTextBox.Focus()
            PodoustevKsTextBox.Select(0, PodoustevKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            OstroretkaKsTextBox.Focus()
            OstroretkaKsTextBox.Select(0, OstroretkaKsTextBox.Text.ToString.Length)
        End If

    End Sub

    ''' <summary>
    ''' The Podoustev count goes back to the Ostroretka weight.
    ''' </summary>
    Private Sub PodoustevKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodoustevKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PodoustevKgTextBox.Focus()
            PodoustevKgTextBox.Select(0, PodoustevKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            OstroretkaKgTextBox.Focus()
            OstroretkaKgTextBox.Select(0, OstroretkaKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Podoustev weight passes forward to the Stika count.
    ''' </summary>
    Private Sub PodoustevKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodoustevKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            StikaKsTextBox.Focus()
            StikaKsTextBox.Select(0, StikaKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PodoustevKsTextBox.Focus()
            PodoustevKsTextBox.Select(0, PodoustevKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Stika count goes back to the Podoustev weight.
    ''' </summary>
    Private Sub StikaKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StikaKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            StikaKgTextBox.Focus()
            StikaKgTextBox.Select(0, StikaKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PodoustevKgTextBox.Focus()
            PodoustevKgTextBox.Select(0, PodoustevKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Stika weight passes forward to the Candat count.
    ''' </summary>
    Private Sub StikaKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StikaKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            CandatKsTextBox.Focus()
            CandatKsTextBox.Select(0, CandatKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            StikaKsTextBox.Focus()
            StikaKsTextBox.Select(0, StikaKsTextBox.Text.ToString.Length)
        End If
    End Sub


    ''' <summary>
    ''' The Candat count goes back to the Stika weight. Its weight box's handler appears at the end
    ''' of the class and continues the chain into the Sumec row.
    ''' </summary>
    Private Sub CandatKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CandatKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            CandatKgTextBox.Focus()
            CandatKgTextBox.Select(0, CandatKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            StikaKgTextBox.Focus()
            StikaKgTextBox.Select(0, StikaKgTextBox.Text.ToString.Length)
        End If
    End Sub



    ''' <summary>
    ''' The Sumec count goes back to the Candat weight, so it pairs with the handler at the end of
    ''' the class.
    ''' </summary>
    Private Sub SumecKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SumecKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            SumecKgTextBox.Focus()
            SumecKgTextBox.Select(0, SumecKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            CandatKgTextBox.Focus()
            CandatKgTextBox.Select(0, CandatKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Uhor count goes back to the Sumec weight and forward to the Uhor weight.
    ''' </summary>
    Private Sub UhorKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UhorKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            UhorKgTextBox.Focus()
            UhorKgTextBox.Select(0, UhorKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            SumecKgTextBox.Focus()
            SumecKgTextBox.Select(0, SumecKgTextBox.Text.ToString.Length)
        End If
    End Sub


    ''' <summary>
    ''' The PObecny count goes back to the Uhor weight.
    ''' </summary>
    Private Sub PObecnyKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PObecnyKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PObecnyKgTextBox.Focus()
            PObecnyKgTextBox.Select(0, PObecnyKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            UhorKgTextBox.Focus()
            UhorKgTextBox.Select(0, UhorKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The PDuhovy count goes back to the PObecny weight.
    ''' </summary>
    Private Sub PDuhovyKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PDuhovyKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PDuhovyKgTextBox.Focus()
            PDuhovyKgTextBox.Select(0, PDuhovyKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PObecnyKgTextBox.Focus()
            PObecnyKgTextBox.Select(0, PObecnyKgTextBox.Text.ToString.Length)
        End If
    End Sub


    ''' <summary>
    ''' The Lipan count goes back to the PDuhovy weight.
    ''' </summary>
    Private Sub LipanKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LipanKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            LipanKgTextBox.Focus()
            LipanKgTextBox.Select(0, LipanKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PDuhovyKgTextBox.Focus()
            PDuhovyKgTextBox.Select(0, PDuhovyKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Siven count goes back to the Lipan weight.
    ''' </summary>
    Private Sub SivenKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SivenKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            SivenKgTextBox.Focus()
            SivenKgTextBox.Select(0, SivenKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            LipanKgTextBox.Focus()
            LipanKgTextBox.Select(0, LipanKgTextBox.Text.ToString.Length)
        End If
    End Sub


    ''' <summary>
    ''' The Bolen count goes back to the Siven weight.
    ''' </summary>
    Private Sub BolenKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BolenKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            BolenKgTextBox.Focus()
            BolenKgTextBox.Select(0, BolenKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            SivenKgTextBox.Focus()
            SivenKgTextBox.Select(0, SivenKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Marena count goes back to the Bolen weight.
    ''' </summary>
    Private Sub MarenaKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MarenaKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            MarenaKgTextBox.Focus()
            MarenaKgTextBox.Select(0, MarenaKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            BolenKgTextBox.Focus()
            BolenKgTextBox.Select(0, BolenKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Hlavatka count goes back to the Marena weight.
    ''' </summary>
    Private Sub HlavatkaKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HlavatkaKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            HlavatkaKgTextBox.Focus()
            HlavatkaKgTextBox.Select(0, HlavatkaKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            MarenaKgTextBox.Focus()
            MarenaKgTextBox.Select(0, MarenaKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Amur count goes back to the Hlavatka weight.
    ''' </summary>
    Private Sub AmurKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AmurKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            AmurKgTextBox.Focus()
            AmurKgTextBox.Select(0, AmurKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            HlavatkaKgTextBox.Focus()
            HlavatkaKgTextBox.Select(0, HlavatkaKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Tolstolobik count goes back to the Amur weight.
    ''' </summary>
    Private Sub TolstolobikKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TolstolobikKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TolstolobikKgTextBox.Focus()
            TolstolobikKgTextBox.Select(0, TolstolobikKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            AmurKgTextBox.Focus()
            AmurKgTextBox.Select(0, AmurKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Karas count goes back to the Tolstolobik weight.
    ''' </summary>
    Private Sub KarasKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KarasKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KarasKgTextBox.Focus()
            KarasKgTextBox.Select(0, KarasKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TolstolobikKgTextBox.Focus()
            TolstolobikKgTextBox.Select(0, TolstolobikKgTextBox.Text.ToString.Length)
        End If
    End Sub


    ''' <summary>
    ''' The Mnik count goes back to the Karas weight.
    ''' </summary>
    Private Sub MnikKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MnikKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            MnikKgTextBox.Focus()
            MnikKgTextBox.Select(0, MnikKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            KarasKgTextBox.Focus()
            KarasKgTextBox.Select(0, KarasKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Jesen count goes back to the Mnik weight.
    ''' </summary>
    Private Sub JesenKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JesenKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            JesenKgTextBox.Focus()
            JesenKgTextBox.Select(0, JesenKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            MnikKgTextBox.Focus()
            MnikKgTextBox.Select(0, MnikKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Ostatni row is the last species row. Its count goes back to the Jesen weight and forward
    ''' to the Ostatni weight, the last box that Vycisti empties.
    ''' </summary>
    Private Sub OstatniKsTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstatniKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OstatniKgTextBox.Focus()
            OstatniKgTextBox.Select(0, OstatniKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            JesenKgTextBox.Focus()
            JesenKgTextBox.Select(0, JesenKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Placed last in the class, but it links the Candat row to the Sumec row. Forward reaches the
    ''' Sumec count, whose Left/Up branch returns here, so the two handlers keep the chain
    ''' symmetric.
    ''' </summary>
    Private Sub CandatKgTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CandatKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            SumecKsTextBox.Focus()
            SumecKsTextBox.Select(0, SumecKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            CandatKsTextBox.Focus()
            CandatKsTextBox.Select(0, CandatKsTextBox.Text.ToString.Length)
        End If
    End Sub

End Class
