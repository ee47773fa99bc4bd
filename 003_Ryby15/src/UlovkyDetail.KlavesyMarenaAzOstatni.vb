' Moves keyboard focus around a two-column grid of text boxes so that entering catch values works
' like a spreadsheet. Each row is one kind of fish, from Manena down to Ostatni, with a KS box on
' the left and a KG box on the right. Each KeyDown handler sends Enter and Right to the next box
' in reading order, Left to the previous box, and Up and Down to the same column in the
' neighbouring row. Every move calls Focus and then SelectAll, so the next keystrokes replace the
' old value instead of appending to it. The handlers share no state: the grid exists only as the
' targets written into each handler, so inserting or reordering a row means editing the handlers
' of the rows above and below it too.
Partial Public Class UlovkyDetail
    Inherits System.Windows.Forms.Form

#Region "Tabular navigation"

    ''' <summary>
    ''' ManenaKS is the first row's left cell. Left goes back to BolenKG, the end of the row above,
    ''' and Up goes to BolenKS, so the reading order carries on across the row boundary.
    ''' </summary>
    Private Sub ManenaKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ManenaKSTextBox.KeyDown
        ' Enter is treated the same as Right, so a user can type a number and press Enter to
        ' advance. KeyCode holds one key per event, so at most one of the four If blocks runs even
        ' though they are not chained with ElseIf.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ManenaKGTextBox.Focus()
            ' Selecting after focusing highlights the whole existing value, so typing overwrites
            ' it rather than inserting at the caret.
            ManenaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            BolenKGTextBox.Focus()
            BolenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            BolenKSTextBox.Focus()
            BolenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            HlavatkaKSTextBox.Focus()
            HlavatkaKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' KG is the last column, so Right or Enter wraps to the first cell of the next row
    ''' (HlavatkaKS) rather than stopping at the row end.
    ''' </summary>
    Private Sub ManenaKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ManenaKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            HlavatkaKSTextBox.Focus()
            HlavatkaKSTextBox.SelectAll()
        End If
        ' Left from a KG box stays in the same row and returns to its KS partner.
        If e.KeyCode = Keys.Left Then
            ManenaKSTextBox.Focus()
            ManenaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            BolenKGTextBox.Focus()
            BolenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            HlavatkaKGTextBox.Focus()
            HlavatkaKGTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Tracing from ManenaKS, pressing Enter twice lands here via ManenaKG, while pressing Down
    ''' once reaches the same box directly.
    ''' </summary>
    Private Sub HlavatkaKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HlavatkaKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            HlavatkaKGTextBox.Focus()
            HlavatkaKGTextBox.SelectAll()
        End If
        ' Left from a KS box crosses back to the KG box of the row above, which mirrors ManenaKG
        ' sending Right here.
        If e.KeyCode = Keys.Left Then
            ManenaKGTextBox.Focus()
            ManenaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ManenaKSTextBox.Focus()
            ManenaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            AmurKSTextBox.Focus()
            AmurKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The same pattern as ManenaKG: Right wraps forward to AmurKS, and Up and Down keep to the KG
    ''' column.
    ''' </summary>
    Private Sub HlavatkaKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HlavatkaKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            AmurKSTextBox.Focus()
            AmurKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            HlavatkaKSTextBox.Focus()
            HlavatkaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ManenaKGTextBox.Focus()
            ManenaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            AmurKGTextBox.Focus()
            AmurKGTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Up and Down never change column: from AmurKS they reach HlavatkaKS and TolstolobikKS.
    ''' </summary>
    Private Sub AmurKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AmurKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            AmurKGTextBox.Focus()
            AmurKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            HlavatkaKGTextBox.Focus()
            HlavatkaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            HlavatkaKSTextBox.Focus()
            HlavatkaKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            TolstolobikKSTextBox.Focus()
            TolstolobikKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Each forward target here must match the backward target of the receiving box. TolstolobikKS
    ''' sends Left back to AmurKG, so the two keys undo each other.
    ''' </summary>
    Private Sub AmurKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AmurKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TolstolobikKSTextBox.Focus()
            TolstolobikKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            AmurKSTextBox.Focus()
            AmurKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            HlavatkaKGTextBox.Focus()
            HlavatkaKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            TolstolobikKGTextBox.Focus()
            TolstolobikKGTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Tolstolobik row, left cell. Its neighbours are the Amur row above and the Karas row below.
    ''' </summary>
    Private Sub TolstolobikKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TolstolobikKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TolstolobikKGTextBox.Focus()
            TolstolobikKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            AmurKGTextBox.Focus()
            AmurKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            AmurKSTextBox.Focus()
            AmurKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            KarasKSTextBox.Focus()
            KarasKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Right wraps to KarasKS at the start of the next row, and Down stays in the KG column at
    ''' KarasKG.
    ''' </summary>
    Private Sub TolstolobikKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TolstolobikKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            KarasKSTextBox.Focus()
            KarasKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TolstolobikKSTextBox.Focus()
            TolstolobikKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            AmurKGTextBox.Focus()
            AmurKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            KarasKGTextBox.Focus()
            KarasKGTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Karas row, left cell. Left returns to TolstolobikKG at the end of the previous row.
    ''' </summary>
    Private Sub KarasKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KarasKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            KarasKGTextBox.Focus()
            KarasKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TolstolobikKGTextBox.Focus()
            TolstolobikKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            TolstolobikKSTextBox.Focus()
            TolstolobikKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            MnikKSTextBox.Focus()
            MnikKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The Karas row's last cell hands forward to the Mnik row.
    ''' </summary>
    Private Sub KarasKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KarasKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            MnikKSTextBox.Focus()
            MnikKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            KarasKSTextBox.Focus()
            KarasKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            TolstolobikKGTextBox.Focus()
            TolstolobikKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            MnikKGTextBox.Focus()
            MnikKGTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Mnik row, left cell. Down leads to JesenKS, the second-to-last row.
    ''' </summary>
    Private Sub MnikKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MnikKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            MnikKGTextBox.Focus()
            MnikKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            KarasKGTextBox.Focus()
            KarasKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            KarasKSTextBox.Focus()
            KarasKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            JesenKSTextBox.Focus()
            JesenKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Right wraps to JesenKS, and Up goes back to KarasKG in the same column.
    ''' </summary>
    Private Sub MnikKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MnikKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            JesenKSTextBox.Focus()
            JesenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            MnikKSTextBox.Focus()
            MnikKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            KarasKGTextBox.Focus()
            KarasKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            JesenKGTextBox.Focus()
            JesenKGTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Jesen row, left cell. Down enters the Ostatni row, which is the bottom of the grid.
    ''' </summary>
    Private Sub JesenKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JesenKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            JesenKGTextBox.Focus()
            JesenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            MnikKGTextBox.Focus()
            MnikKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            MnikKSTextBox.Focus()
            MnikKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OstatniKSTextBox.Focus()
            OstatniKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The last wrap in the grid: Right or Enter moves from the Jesen row to OstatniKS.
    ''' </summary>
    Private Sub JesenKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JesenKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OstatniKSTextBox.Focus()
            OstatniKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            JesenKSTextBox.Focus()
            JesenKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            MnikKGTextBox.Focus()
            MnikKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            OstatniKGTextBox.Focus()
            OstatniKGTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Ostatni is the bottom row, so Left, Up and Right behave as in the other rows, but Down has
    ''' no row below it.
    ''' </summary>
    Private Sub OstatniKSTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstatniKSTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            OstatniKGTextBox.Focus()
            OstatniKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            JesenKGTextBox.Focus()
            JesenKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            JesenKSTextBox.Focus()
            JesenKSTextBox.SelectAll()
        End If
        ' With nothing below, Down refocuses this same box and reselects its text instead of
        ' leaving the grid.
        If e.KeyCode = Keys.Down Then
            OstatniKSTextBox.Focus()
            OstatniKSTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' OstatniKG is the final cell in reading order. Only Left and Up move focus away from it.
    ''' </summary>
    Private Sub OstatniKGTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstatniKGTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' Enter or Right here has no next cell, so it keeps focus on this box and reselects
            ' the value. Pressing Enter repeatedly therefore stays on this box.
            OstatniKGTextBox.Focus()
            OstatniKGTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            OstatniKSTextBox.Focus()
            OstatniKSTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            JesenKGTextBox.Focus()
            JesenKGTextBox.SelectAll()
        End If
        ' Down behaves like Enter here: it refocuses and reselects this box, because there is no
        ' row below it.
        If e.KeyCode = Keys.Down Then
            OstatniKGTextBox.Focus()
            OstatniKGTextBox.SelectAll()
        End If
    End Sub

#End Region

End Class
