' Moves keyboard focus through the form's text boxes in a fixed two-way chain, so values can be
' entered without the mouse. Each KeyDown handler treats Enter, Right and Down as "next" and Left
' and Up as "previous". It then focuses the neighbouring box and selects all of its text, so the
' next keystroke replaces the old value. The boxes come in Ks/Kg pairs per name: within a pair the
' chain goes from Ks to Kg, and each Kg box forwards to the next name's Ks box. The handlers share
' no state, and the order lives only in the target each handler names, so inserting a box means
' editing both neighbours' handlers.
Imports System.Data.OleDb
Imports System.Data
Imports System.Drawing.Printing  'Pro tisk
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Drawing2D
Imports Spire.Barcode
Imports System.Drawing.Imaging

Partial Public Class ZaznamyUlovku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Head of the chain: forward goes to the paired KaprKgTextBox, and backward leaves the Ks/Kg
    ''' boxes for DochazkyTextBox. Four Enter presses from here visit KaprKg, LinKs, LinKg and then
    ''' CejnKs.
    ''' </summary>
    Private Sub KaprKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles KaprKsTextBox.KeyDown
        ' VB's Or on Booleans does not short-circuit, so all three key tests run. The forward and
        ' backward key sets are disjoint, so at most one of the two If blocks fires per key press.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KaprKgTextBox.Focus()
            ' Selecting from 0 to the text length highlights the whole value. With "7" in KaprKg,
            ' typing "9" after arriving leaves "9" rather than "79". An empty box gets a
            ' zero-length selection with the caret at 0.
            KaprKgTextBox.Select(0, KaprKgTextBox.Text.ToString.Length)
        End If
        ' Left and Up are tested whatever the caret position, so pressing Left in the middle of a
        ' value jumps to the previous box instead of moving within the text.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            ' DochazkyTextBox is the only target in these handlers that is not one of the Ks/Kg
            ' boxes.
            DochazkyTextBox.Focus()
            DochazkyTextBox.Select(0, DochazkyTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Kg box of the Kapr pair: forward crosses to the next name's Ks box (LinKs), and backward
    ''' returns to KaprKs. This makes KaprKg the link between the first two pairs.
    ''' </summary>
    Private Sub KaprKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles KaprKgTextBox.KeyDown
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
    ''' Forward stays inside the Lin pair, and backward steps to KaprKg. That mirrors KaprKg's
    ''' forward move, so Down then Up brings focus back to the starting box.
    ''' </summary>
    Private Sub LinKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles LinKsTextBox.KeyDown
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
    ''' LinKg hands off to CejnKs going forward and to LinKs going back. Changing one direction
    ''' without editing the mirrored handler would break the round trip between neighbours.
    ''' </summary>
    Private Sub LinKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles LinKgTextBox.KeyDown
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
    ''' CejnKs moves to CejnKg on Enter/Right/Down and back to LinKg on Left/Up. It follows the same
    ''' Ks-to-Kg, then next-name pattern as the pairs before it.
    ''' </summary>
    Private Sub CejnKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CejnKsTextBox.KeyDown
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
    ''' Forward from CejnKg goes to TloustKsTextBox, the Ks box of the Tloust pair, and backward
    ''' returns to CejnKs.
    ''' </summary>
    Private Sub CejnKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CejnKgTextBox.KeyDown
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
    ''' TloustKg returns to TloustKsTextBox on Left/Up and forwards to OkounKs, carrying the chain
    ''' from the Tloust pair into the Okoun pair.
    ''' </summary>
    Private Sub TloustKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TloustKgTextBox.KeyDown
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
    ''' OkounKs moves forward to its own Kg box, and backward reaches TloustKg, the Kg box of the
    ''' preceding pair.
    ''' </summary>
    Private Sub OkounKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles OkounKsTextBox.KeyDown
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
    ''' OkounKg passes focus forward to ParmaKs and back to OkounKs. Like every handler here, it
    ''' only changes focus and selection and never reads or checks the value typed.
    ''' </summary>
    Private Sub OkounKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles OkounKgTextBox.KeyDown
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
    ''' ParmaKs goes forward to ParmaKg and backward to OkounKg, the Kg box of the previous name.
    ''' </summary>
    Private Sub ParmaKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ParmaKsTextBox.KeyDown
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
    ''' ParmaKg forwards to OstroretkaKs and steps back to ParmaKs.
    ''' </summary>
    Private Sub ParmaKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ParmaKgTextBox.KeyDown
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
    ''' OstroretkaKs goes forward to OstroretkaKg and back to ParmaKg.
    ''' </summary>
    Private Sub OstroretkaKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles OstroretkaKsTextBox.KeyDown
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
    ''' OstroretkaKg hands focus forward to PodoustevKs and back to OstroretkaKs.
    ''' </summary>
    Private Sub OstroretkaKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles OstroretkaKgTextBox.KeyDown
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
    ''' PodoustevKs goes forward to its own Kg box and back to OstroretkaKg.
    ''' </summary>
    Private Sub PodoustevKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PodoustevKsTextBox.KeyDown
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
    ''' PodoustevKg forwards to StikaKs, while Left/Up return to PodoustevKs.
    ''' </summary>
    Private Sub PodoustevKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PodoustevKgTextBox.KeyDown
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
    ''' StikaKs goes forward to StikaKg and back to PodoustevKg.
    ''' </summary>
    Private Sub StikaKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles StikaKsTextBox.KeyDown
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
    ''' StikaKg forwards to CandatKs and goes backward to StikaKs.
    ''' </summary>
    Private Sub StikaKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles StikaKgTextBox.KeyDown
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
    ''' CandatKs goes forward to CandatKg and backward to StikaKg. The CandatKg handler, which
    ''' continues toward SumecKs, sits further down after OstatniKs, so file order and chain order
    ''' differ from here on.
    ''' </summary>
    Private Sub CandatKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CandatKsTextBox.KeyDown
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
    ''' SumecKs is reached from CandatKg: forward goes to SumecKg and backward to CandatKg. When
    ''' tracing the chain, follow the target names rather than where the handlers sit in the file.
    ''' </summary>
    Private Sub SumecKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles SumecKsTextBox.KeyDown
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
    ''' UhorKs goes forward to UhorKg and backward to SumecKg, whose handler appears later alongside
    ''' the other Kg boxes from Candat to Amur.
    ''' </summary>
    Private Sub UhorKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles UhorKsTextBox.KeyDown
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
    ''' The method name spells PObecnyKs, but Handles binds PObecnyKSTextBox. VB identifiers are
    ''' case-insensitive, so both spellings name the same control, as do PObecnyKG and PObecnyKg.
    ''' Forward goes to PObecnyKG and backward to UhorKg.
    ''' </summary>
    Private Sub PObecnyKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PObecnyKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PObecnyKGTextBox.Focus()
            PObecnyKGTextBox.Select(0, PObecnyKGTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            UhorKgTextBox.Focus()
            UhorKgTextBox.Select(0, UhorKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' PDuhovyKs moves on to PDuhovyKg and back to PObecnyKG, the Kg box of the pair before it.
    ''' </summary>
    Private Sub PDuhovyKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PDuhovyKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PDuhovyKgTextBox.Focus()
            PDuhovyKgTextBox.Select(0, PDuhovyKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PObecnyKGTextBox.Focus()
            PObecnyKGTextBox.Select(0, PObecnyKGTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' LipanKs goes forward to LipanKg and backward to PDuhovyKg.
    ''' </summary>
    Private Sub LipanKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles LipanKsTextBox.KeyDown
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
    ''' SivenKs goes forward to SivenKg and back to LipanKg.
    ''' </summary>
    Private Sub SivenKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles SivenKsTextBox.KeyDown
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
    ''' BolenKs goes forward to BolenKg and back to SivenKg.
    ''' </summary>
    Private Sub BolenKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles BolenKsTextBox.KeyDown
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
    ''' MarenaKs goes forward to MarenaKg and back to BolenKg.
    ''' </summary>
    Private Sub MarenaKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MarenaKsTextBox.KeyDown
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
    ''' HlavatkaKs goes forward to HlavatkaKg and back to MarenaKg.
    ''' </summary>
    Private Sub HlavatkaKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles HlavatkaKsTextBox.KeyDown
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
    ''' AmurKs goes forward to AmurKg and back to HlavatkaKg.
    ''' </summary>
    Private Sub AmurKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles AmurKsTextBox.KeyDown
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
    ''' TolstolobikKs moves forward to TolstolobikKgTextBox and back to AmurKg, whose forward link
    ''' points here.
    ''' </summary>
    Private Sub TolstolobikKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TolstolobikKsTextBox.KeyDown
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
    ''' KarasKs treats TolstolobikKg as its predecessor: Left/Up go there, and Enter/Right/Down go
    ''' to KarasKg.
    ''' </summary>
    Private Sub KarasKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles KarasKsTextBox.KeyDown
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
    ''' MnikKs goes forward to MnikKg and back to KarasKg.
    ''' </summary>
    Private Sub MnikKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MnikKsTextBox.KeyDown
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
    ''' JesenKs goes forward to JesenKg and back to MnikKg.
    ''' </summary>
    Private Sub JesenKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles JesenKsTextBox.KeyDown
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
    ''' OstatniKs goes forward to OstatniKg and back to JesenKg. It is the furthest Ks box named by
    ''' these handlers, so any box added after it needs a new link from OstatniKg.
    ''' </summary>
    Private Sub OstatniKsTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles OstatniKsTextBox.KeyDown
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
    ''' CandatKg forwards to SumecKs and back to CandatKs. Its handler sits apart from CandatKs, but
    ''' Handles binds it by control name, so its position in the file has no effect on behaviour.
    ''' </summary>
    Private Sub CandatKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CandatKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            SumecKsTextBox.Focus()
            SumecKsTextBox.Select(0, SumecKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            CandatKsTextBox.Focus()
            CandatKsTextBox.Select(0, CandatKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' SumecKg forwards to UhorKs and steps back to SumecKs, matching the backward link in the
    ''' SumecKs handler above.
    ''' </summary>
    Private Sub SumecKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles SumecKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            UhorKsTextBox.Focus()
            UhorKsTextBox.Select(0, UhorKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            SumecKsTextBox.Focus()
            SumecKsTextBox.Select(0, SumecKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' UhorKg forwards to PObecnyKSTextBox, the same control PObecnyKsTextBox_KeyDown handles, and
    ''' goes backward to UhorKs.
    ''' </summary>
    Private Sub UhorKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles UhorKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PObecnyKSTextBox.Focus()
            PObecnyKSTextBox.Select(0, PObecnyKSTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            UhorKsTextBox.Focus()
            UhorKsTextBox.Select(0, UhorKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' PObecnyKg forwards to PDuhovyKs and back to PObecnyKS. Both spellings of the control name
    ''' resolve to the same fields, because VB ignores case.
    ''' </summary>
    Private Sub PObecnyKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PObecnyKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PDuhovyKsTextBox.Focus()
            PDuhovyKsTextBox.Select(0, PDuhovyKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PObecnyKSTextBox.Focus()
            PObecnyKSTextBox.Select(0, PObecnyKSTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' PDuhovyKg forwards to LipanKs and steps back to PDuhovyKs.
    ''' </summary>
    Private Sub PDuhovyKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PDuhovyKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            LipanKsTextBox.Focus()
            LipanKsTextBox.Select(0, LipanKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PDuhovyKsTextBox.Focus()
            PDuhovyKsTextBox.Select(0, PDuhovyKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' LipanKg forwards to SivenKs and steps back to LipanKs.
    ''' </summary>
    Private Sub LipanKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles LipanKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            SivenKsTextBox.Focus()
            SivenKsTextBox.Select(0, SivenKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            LipanKsTextBox.Focus()
            LipanKsTextBox.Select(0, LipanKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' SivenKg forwards to BolenKs and steps back to SivenKs.
    ''' </summary>
    Private Sub SivenKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles SivenKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            BolenKsTextBox.Focus()
            BolenKsTextBox.Select(0, BolenKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            SivenKsTextBox.Focus()
            SivenKsTextBox.Select(0, SivenKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' BolenKg forwards to MarenaKs and steps back to BolenKs.
    ''' </summary>
    Private Sub BolenKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles BolenKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            MarenaKsTextBox.Focus()
            MarenaKsTextBox.Select(0, MarenaKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            BolenKsTextBox.Focus()
            BolenKsTextBox.Select(0, BolenKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' MarenaKg forwards to HlavatkaKs and steps back to MarenaKs.
    ''' </summary>
    Private Sub MarenaKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MarenaKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            HlavatkaKsTextBox.Focus()
            HlavatkaKsTextBox.Select(0, HlavatkaKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            MarenaKsTextBox.Focus()
            MarenaKsTextBox.Select(0, MarenaKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' HlavatkaKg forwards to AmurKs and steps back to HlavatkaKs.
    ''' </summary>
    Private Sub HlavatkaKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles HlavatkaKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            AmurKsTextBox.Focus()
            AmurKsTextBox.Select(0, AmurKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            HlavatkaKsTextBox.Focus()
            HlavatkaKsTextBox.Select(0, HlavatkaKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' AmurKg forwards to TolstolobikKs and back to AmurKs. Together with TolstolobikKs's backward
    ''' link, this joins the Amur and Tolstolobik pairs in both directions.
    ''' </summary>
    Private Sub AmurKgTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles AmurKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TolstolobikKsTextBox.Focus()
            TolstolobikKsTextBox.Select(0, TolstolobikKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            AmurKsTextBox.Focus()
            AmurKsTextBox.Select(0, AmurKsTextBox.Text.ToString.Length)
        End If
    End Sub

End Class
