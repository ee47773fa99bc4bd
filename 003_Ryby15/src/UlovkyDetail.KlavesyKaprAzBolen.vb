' Moves the keyboard focus between the form's text boxes when Enter or an arrow key is pressed, so
' a whole record can be typed without the mouse. Every handler tests e.KeyCode in separate If
' blocks for Enter/Right, Left, Up and Down. KeyCode holds one key, so at most one block runs per
' press, and any other key does nothing here. Enter and Right step forward along one fixed chain
' of boxes, from KuponTextBox through the header boxes into the KS/KG pairs, and Left steps back
' along it. From LinKS onward, Up and Down jump two places, so the KS and KG boxes behave as two
' columns of a grid. The handlers share no state; the chain exists only as the target names
' written into each handler, and every move calls Focus and then SelectAll on its target.
Partial Public Class UlovkyDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chain position 1 with nothing before it, so Left and Up only refocus this box and reselect
    ''' its text. Enter or Right goes to position 2 (RevirTextBox). Down skips the other header
    ''' boxes and lands on KaprKS, the first box of the grid.
    ''' </summary>
    Private Sub KuponTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KuponTextBox.KeyDown
        ' KeyCode carries no modifier flags, so Shift or Ctrl with Enter or Right also moves
        ' forward. Or evaluates both comparisons, which changes nothing here because both sides
        ' are plain comparisons.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            RevirTextBox.Focus()
            ' SelectAll runs after Focus so the box that now has the caret shows its whole content
            ' selected, and the next keystroke replaces the old value instead of being inserted
            ' into it.
            RevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ' Refocusing the box that already has focus leaves focus where it is; the visible
            ' effect is that its text is selected again.
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            KaprKSTextBox.Focus()
            KaprKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 2. Right goes to PodrevirTextBox, Left back to KuponTextBox, and Up stays here.
    ''' Down jumps to CandatKS, position 23, rather than to a nearby box; Up from CandatKS goes to
    ''' StikaKS, so pressing Down then Up does not return here.
    ''' </summary>
    Private Sub RevirTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RevirTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            CandatKSTextBox.Focus()
            CandatKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 3. Down leads to HlavatkaKSTextBox, which no Enter or Right step in these handlers
    ''' reaches; among these handlers only Down from this box or from DochazkyTextBox focuses it,
    ''' and it has no handler here to move on from.
    ''' </summary>
    Private Sub PodrevirTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodrevirTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            RevirTextBox.Focus()
            RevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            HlavatkaKSTextBox.Focus()
            HlavatkaKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 4, the last header box. Enter or Right crosses into the grid at KaprKS, and
    ''' KaprKS's Left comes back here, so the two directions mirror each other. Up refocuses this
    ''' box; Down shares Podrevir's target, HlavatkaKS.
    ''' </summary>
    Private Sub DochazkyTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DochazkyTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            KaprKSTextBox.Focus()
            KaprKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            HlavatkaKSTextBox.Focus()
            HlavatkaKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 5, the top of the KS column. Up does not go two places back to Podrevir; it leaves
    ''' the grid for KuponTextBox, as Up from KaprKG does too. Down goes to LinKS two places on, and
    ''' Left returns to the last header box.
    ''' </summary>
    Private Sub KaprKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KaprKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            KaprKGTextBox.Focus()
            KaprKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.SelectAll()
        End If
        ' Both boxes of this top row send Up to the first header box rather than to the header
        ' above them.
        If e.KeyCode = Keys.Up Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            LinKSTextBox.Focus()
            LinKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 6, the top of the KG column. Right wraps to the first box of the next row, LinKS,
    ''' Left returns to KaprKS within the row, Up goes to KuponTextBox, and Down keeps to the KG
    ''' column at LinKG.
    ''' </summary>
    Private Sub KaprKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KaprKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            LinKSTextBox.Focus()
            LinKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            KaprKSTextBox.Focus()
            KaprKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            LinKGTextBox.Focus()
            LinKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' From here on the grid rule holds: a box at chain position p (Kupon = 1, KaprKS = 5, LinKS =
    ''' 7) sends Right and Enter to p+1, Left to p-1, Up to p-2 and Down to p+2. Here p = 7, so
    ''' Right is 8 (LinKG), Left is 6 (KaprKG), Up is 5 (KaprKS) and Down is 9 (CejnKS).
    ''' </summary>
    Private Sub LinKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LinKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            LinKGTextBox.Focus()
            LinKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            KaprKGTextBox.Focus()
            KaprKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            KaprKSTextBox.Focus()
            KaprKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            CejnKSTextBox.Focus()
            CejnKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 8. Right and Enter wrap to CejnKS, position 9, while Left stays in the row at
    ''' LinKS, 7. Up to KaprKG, 6, and Down to CejnKG, 10, stay in the KG column.
    ''' </summary>
    Private Sub LinKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LinKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CejnKSTextBox.Focus()
            CejnKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            LinKSTextBox.Focus()
            LinKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            KaprKGTextBox.Focus()
            KaprKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            CejnKGTextBox.Focus()
            CejnKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 9. Left crosses back to the end of the previous row, LinKG at 8; Up is LinKS at 7
    ''' and Down is TloustKs at 11.
    ''' </summary>
    Private Sub CejnKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CejnKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CejnKGTextBox.Focus()
            CejnKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            LinKGTextBox.Focus()
            LinKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            LinKSTextBox.Focus()
            LinKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            TloustKsTextBox.Focus()
            TloustKsTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 10. Right and Enter wrap to TloustKs, 11; Left is CejnKS, 9; Up is LinKG, 8; Down
    ''' is TloustKG, 12.
    ''' </summary>
    Private Sub CejnKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CejnKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TloustKsTextBox.Focus()
            TloustKsTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CejnKSTextBox.Focus()
            CejnKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            LinKGTextBox.Focus()
            LinKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            TloustKGTextBox.Focus()
            TloustKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 11. Inserting a new box into the chain at this point means editing up to four other
    ''' handlers: the Right target of the box before it, the Left target of the box after it, and
    ''' the Down and Up targets of the boxes two places either side, or the grid's p±2 steps go out
    ''' of line.
    ''' </summary>
    Private Sub TloustKsTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TloustKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TloustKGTextBox.Focus()
            TloustKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CejnKGTextBox.Focus()
            CejnKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            CejnKSTextBox.Focus()
            CejnKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OkounKSTextBox.Focus()
            OkounKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 12. Right and Enter wrap to OkounKS, 13; Left is TloustKs, 11; Up is CejnKG, 10;
    ''' Down is OkounKG, 14.
    ''' </summary>
    Private Sub TloustKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TloustKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OkounKSTextBox.Focus()
            OkounKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TloustKsTextBox.Focus()
            TloustKsTextBox.SelectAll()
        End If
        ' No handler sets e.Handled, so after the move the KeyDown event is still left unmarked as
        ' handled.
        If e.KeyCode = Keys.Up Then
            CejnKGTextBox.Focus()
            CejnKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OkounKGTextBox.Focus()
            OkounKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 13. Left is TloustKG, 12, the end of the previous row; Up is TloustKs, 11; Down is
    ''' ParmaKS, 15; Right is OkounKG, 14.
    ''' </summary>
    Private Sub OkounKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OkounKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OkounKGTextBox.Focus()
            OkounKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TloustKGTextBox.Focus()
            TloustKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            TloustKsTextBox.Focus()
            TloustKsTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ParmaKSTextBox.Focus()
            ParmaKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 14. Right and Enter go to ParmaKS, 15; Left is OkounKS, 13; Up is TloustKG, 12;
    ''' Down is ParmaKG, 16.
    ''' </summary>
    Private Sub OkounKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OkounKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ParmaKSTextBox.Focus()
            ParmaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            OkounKSTextBox.Focus()
            OkounKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            TloustKGTextBox.Focus()
            TloustKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ParmaKGTextBox.Focus()
            ParmaKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 15. Focus returns False when the target cannot take focus, for example when it is
    ''' disabled or hidden; the result is not checked and SelectAll still runs on that box.
    ''' </summary>
    Private Sub ParmaKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ParmaKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ParmaKGTextBox.Focus()
            ParmaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            OkounKGTextBox.Focus()
            OkounKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            OkounKSTextBox.Focus()
            OkounKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OstroretkaKSTextBox.Focus()
            OstroretkaKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 16. Right and Enter wrap to OstroretkaKS, 17; Left is ParmaKS, 15; Up is OkounKG,
    ''' 14; Down is OstroretkaKG, 18.
    ''' </summary>
    Private Sub ParmaKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ParmaKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OstroretkaKSTextBox.Focus()
            OstroretkaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ParmaKSTextBox.Focus()
            ParmaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            OkounKGTextBox.Focus()
            OkounKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OstroretkaKGTextBox.Focus()
            OstroretkaKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 17. Left is ParmaKG, 16; Up is ParmaKS, 15; Down is PodoustevKS, 19.
    ''' </summary>
    Private Sub OstroretkaKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstroretkaKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OstroretkaKGTextBox.Focus()
            OstroretkaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ParmaKGTextBox.Focus()
            ParmaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ParmaKSTextBox.Focus()
            ParmaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            PodoustevKSTextBox.Focus()
            PodoustevKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 18. Right and Enter wrap to PodoustevKS, 19; Up is ParmaKG, 16; Down is
    ''' PodoustevKG, 20.
    ''' </summary>
    Private Sub OstroretkaKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstroretkaKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PodoustevKSTextBox.Focus()
            PodoustevKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            OstroretkaKSTextBox.Focus()
            OstroretkaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ParmaKGTextBox.Focus()
            ParmaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            PodoustevKGTextBox.Focus()
            PodoustevKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 19. Left is OstroretkaKG, 18; Up is OstroretkaKS, 17; Down is StikaKS, 21.
    ''' </summary>
    Private Sub PodoustevKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodoustevKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PodoustevKGTextBox.Focus()
            PodoustevKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            OstroretkaKGTextBox.Focus()
            OstroretkaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            OstroretkaKSTextBox.Focus()
            OstroretkaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            StikaKSTextBox.Focus()
            StikaKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 20. Right and Enter wrap to StikaKS, 21; Up is OstroretkaKG, 18; Down is StikaKG,
    ''' 22.
    ''' </summary>
    Private Sub PodoustevKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodoustevKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            StikaKSTextBox.Focus()
            StikaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PodoustevKSTextBox.Focus()
            PodoustevKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            OstroretkaKGTextBox.Focus()
            OstroretkaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            StikaKGTextBox.Focus()
            StikaKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 21. Left is PodoustevKG, 20; Up is PodoustevKS, 19; Down is CandatKS, 23.
    ''' </summary>
    Private Sub StikaKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StikaKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            StikaKGTextBox.Focus()
            StikaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PodoustevKGTextBox.Focus()
            PodoustevKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            PodoustevKSTextBox.Focus()
            PodoustevKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            CandatKSTextBox.Focus()
            CandatKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 22. Right and Enter wrap to CandatKS, 23; Up is PodoustevKG, 20; Down is CandatKG,
    ''' 24.
    ''' </summary>
    Private Sub StikaKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StikaKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CandatKSTextBox.Focus()
            CandatKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            StikaKSTextBox.Focus()
            StikaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            PodoustevKGTextBox.Focus()
            PodoustevKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            CandatKGTextBox.Focus()
            CandatKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 23, also the Down target of RevirTextBox. Its own moves follow only the grid rule:
    ''' Left to StikaKG, 22, Up to StikaKS, 21, and Down to SumecKS, 25.
    ''' </summary>
    Private Sub CandatKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CandatKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            CandatKGTextBox.Focus()
            CandatKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            StikaKGTextBox.Focus()
            StikaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            StikaKSTextBox.Focus()
            StikaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            SumecKSTextBox.Focus()
            SumecKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 24. Right and Enter wrap to SumecKS, 25; Up is StikaKG, 22; Down is SumecKG, 26.
    ''' </summary>
    Private Sub CandatKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CandatKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            SumecKSTextBox.Focus()
            SumecKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CandatKSTextBox.Focus()
            CandatKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            StikaKGTextBox.Focus()
            StikaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            SumecKGTextBox.Focus()
            SumecKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 25. Left is CandatKG, 24; Up is CandatKS, 23; Down is UhorKS, 27.
    ''' </summary>
    Private Sub SumecKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SumecKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            SumecKGTextBox.Focus()
            SumecKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            CandatKGTextBox.Focus()
            CandatKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            CandatKSTextBox.Focus()
            CandatKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            UhorKSTextBox.Focus()
            UhorKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 26. Right and Enter wrap to UhorKS, 27; Up is CandatKG, 24; Down is UhorKG, 28.
    ''' </summary>
    Private Sub SumecKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SumecKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            UhorKSTextBox.Focus()
            UhorKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            SumecKSTextBox.Focus()
            SumecKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            CandatKGTextBox.Focus()
            CandatKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            UhorKGTextBox.Focus()
            UhorKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 27. Left is SumecKG, 26; Up is SumecKS, 25; Down is PObecnyKS, 29.
    ''' </summary>
    Private Sub UhorKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UhorKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            UhorKGTextBox.Focus()
            UhorKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            SumecKGTextBox.Focus()
            SumecKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            SumecKSTextBox.Focus()
            SumecKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            PObecnyKSTextBox.Focus()
            PObecnyKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 28. Right and Enter wrap to PObecnyKS, 29; Up is SumecKG, 26; Down is PObecnyKG,
    ''' 30.
    ''' </summary>
    Private Sub UhorKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UhorKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PObecnyKSTextBox.Focus()
            PObecnyKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            UhorKSTextBox.Focus()
            UhorKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            SumecKGTextBox.Focus()
            SumecKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            PObecnyKGTextBox.Focus()
            PObecnyKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 29. Left is UhorKG, 28; Up is UhorKS, 27; Down is PDuhovyKS, 31.
    ''' </summary>
    Private Sub PObecnyKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PObecnyKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PObecnyKGTextBox.Focus()
            PObecnyKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            UhorKGTextBox.Focus()
            UhorKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            UhorKSTextBox.Focus()
            UhorKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            PDuhovyKSTextBox.Focus()
            PDuhovyKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 30. Right and Enter wrap to PDuhovyKS, 31; Up is UhorKG, 28; Down is PDuhovyKG, 32.
    ''' </summary>
    Private Sub PObecnyKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PObecnyKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PDuhovyKSTextBox.Focus()
            PDuhovyKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PObecnyKSTextBox.Focus()
            PObecnyKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            UhorKGTextBox.Focus()
            UhorKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            PDuhovyKGTextBox.Focus()
            PDuhovyKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 31. Left is PObecnyKG, 30; Up is PObecnyKS, 29; Down is LipanKS, 33.
    ''' </summary>
    Private Sub PDuhovyKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PDuhovyKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            PDuhovyKGTextBox.Focus()
            PDuhovyKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PObecnyKGTextBox.Focus()
            PObecnyKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            PObecnyKSTextBox.Focus()
            PObecnyKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            LipanKSTextBox.Focus()
            LipanKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 32. Right and Enter wrap to LipanKS, 33; Up is PObecnyKG, 30; Down is LipanKG, 34.
    ''' </summary>
    Private Sub PDuhovyKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PDuhovyKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            LipanKSTextBox.Focus()
            LipanKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PDuhovyKSTextBox.Focus()
            PDuhovyKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            PObecnyKGTextBox.Focus()
            PObecnyKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            LipanKGTextBox.Focus()
            LipanKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 33. Left is PDuhovyKG, 32; Up is PDuhovyKS, 31; Down is SivenKS, 35.
    ''' </summary>
    Private Sub LipanKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LipanKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            LipanKGTextBox.Focus()
            LipanKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            PDuhovyKGTextBox.Focus()
            PDuhovyKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            PDuhovyKSTextBox.Focus()
            PDuhovyKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            SivenKSTextBox.Focus()
            SivenKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 34. Right and Enter wrap to SivenKS, 35; Up is PDuhovyKG, 32; Down is SivenKG, 36.
    ''' </summary>
    Private Sub LipanKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LipanKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            SivenKSTextBox.Focus()
            SivenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            LipanKSTextBox.Focus()
            LipanKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            PDuhovyKGTextBox.Focus()
            PDuhovyKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            SivenKGTextBox.Focus()
            SivenKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 35. Left is LipanKG, 34; Up is LipanKS, 33; Down is BolenKS, 37.
    ''' </summary>
    Private Sub SivenKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SivenKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            SivenKGTextBox.Focus()
            SivenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            LipanKGTextBox.Focus()
            LipanKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            LipanKSTextBox.Focus()
            LipanKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            BolenKSTextBox.Focus()
            BolenKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 36. Right and Enter wrap to BolenKS, 37; Up is LipanKG, 34; Down is BolenKG, 38.
    ''' </summary>
    Private Sub SivenKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SivenKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            BolenKSTextBox.Focus()
            BolenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            SivenKSTextBox.Focus()
            SivenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            LipanKGTextBox.Focus()
            LipanKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            BolenKGTextBox.Focus()
            BolenKGTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 37. Left is SivenKG, 36, and Up is SivenKS, 35. Down goes to ManenaKS, position 39;
    ''' that box and ManenaKG are reached only through this handler and BolenKG's, and no handler in
    ''' this file moves on from them.
    ''' </summary>
    Private Sub BolenKSTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BolenKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            BolenKGTextBox.Focus()
            BolenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            SivenKGTextBox.Focus()
            SivenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            SivenKSTextBox.Focus()
            SivenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ManenaKSTextBox.Focus()
            ManenaKSTextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Position 38, the last box with a handler here. Right and Enter wrap to ManenaKS, 39, Down
    ''' goes to ManenaKG, 40, Left is BolenKS, 37, and Up is SivenKG, 36.
    ''' </summary>
    Private Sub BolenKGTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BolenKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ManenaKSTextBox.Focus()
            ManenaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            BolenKSTextBox.Focus()
            BolenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            SivenKGTextBox.Focus()
            SivenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ManenaKGTextBox.Focus()
            ManenaKGTextBox.SelectAll()
        End If
    End Sub
End Class
