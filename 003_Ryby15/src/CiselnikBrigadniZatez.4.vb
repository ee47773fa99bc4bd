Partial Public Class CiselnikBrigadniZatez
    Inherits System.Windows.Forms.Form

    'sponzori
    Private Sub Sponzor2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2020TextBox.KeyDown
        ' Enter acts like Right and moves toward the later year. 2020 is the last column, so here
        ' both keys refocus this same box and reselect its value instead of wrapping to another
        ' row.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
        ' Every branch focuses the target box first and then calls SelectAll. This way the
        ' selection is made in the box that now has the caret, and typing replaces its whole
        ' value.
        If e.KeyCode = Keys.Left Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
        ' Up and Down set the row order: Duchodce above Sponzor, then Funkcionar, Dite, Zena, and
        ' Dorost at the bottom. A new category row must be linked into the Up and Down branches of
        ' both neighbouring rows.
        If e.KeyCode = Keys.Up Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
    End Sub
    'Funkcionari
    Private Sub Funkcionar2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2016TextBox.KeyDown
        ' The keys are tested in separate If blocks rather than ElseIf. One KeyCode can match at
        ' most one block, so block order does not change which box gets focus. Any other key
        ' matches none of them and is left to the box's normal typing.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ' Funkcionar sits between Sponzor above and Dite below, always in the same year
            ' column.
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' From Funkcionar2017, Enter or Right goes to Funkcionar2018 and Left goes to Funkcionar2016.
    ''' Up goes to Sponzor2017 and Down goes to Dite2017. Left and Right keep the category; Up and
    ''' Down keep the year.
    ''' </summary>
    Private Sub Funkcionar2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
    End Sub
    Private Sub Funkcionar2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
    End Sub
    Private Sub Funkcionar2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
    End Sub
    Private Sub Funkcionar2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' This is the last year column, so Enter and Right stay on this box and reselect its
            ' value.
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
    End Sub
    'dite
    Private Sub Dite2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2016TextBox.KeyDown
        ' Dite sits between Funkcionar above and Zena below. Enter and Right step to the next year
        ' in the same row.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
    End Sub
    Private Sub Dite2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
    End Sub
    Private Sub Dite2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
    End Sub
    Private Sub Dite2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
    End Sub
    Private Sub Dite2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' This is the last year column, so Enter and Right reselect this box rather than
            ' moving on.
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2020TextBox.Focus()
            Funkcionar2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
    End Sub
    'Zena
    Private Sub Zena2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2016TextBox.KeyDown
        ' Zena sits between Dite above and Dorost below.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If
    End Sub
    Private Sub Zena2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2017TextBox.Focus()
            Dite2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If
    End Sub
    Private Sub Zena2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2018TextBox.Focus()
            Dite2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If
    End Sub
    Private Sub Zena2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2019TextBox.Focus()
            Dite2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If
    End Sub
    Private Sub Zena2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2020TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' This is the last year column, so Enter and Right stay here.
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2020TextBox.Focus()
            Dite2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If
    End Sub
    'dorost
    Private Sub Dorost2014TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2014TextBox.KeyDown

        ' Dorost is the bottom row of the grid. Up goes to Zena of the same year, and there is no
        ' row below it.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If
        ' 2014 is the first column, so Left refocuses this same box and reselects its value.
        If e.KeyCode = Keys.Left Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
        ' This is the bottom row, so Down stays on this box. The same holds for every Dorost
        ' handler.
        If e.KeyCode = Keys.Down Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If

    End Sub
    Private Sub Dorost2015TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2015TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
        ' Down has no row to move to from here, so it only reselects the value in this box.
        If e.KeyCode = Keys.Down Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If

    End Sub
    Private Sub Dorost2016TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2016TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If

    End Sub
    Private Sub Dorost2017TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2017TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2016TextBox.Focus()
            Dorost2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2017TextBox.Focus()
            Zena2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If

    End Sub
    Private Sub Dorost2018TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2018TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2017TextBox.Focus()
            Dorost2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2018TextBox.Focus()
            Zena2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If

    End Sub
    Private Sub Dorost2019TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2019TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2018TextBox.Focus()
            Dorost2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2019TextBox.Focus()
            Zena2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If

    End Sub
    Private Sub Dorost2020TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dorost2020TextBox.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' Dorost2020 is the bottom-right corner. Enter, Right and Down all stay on this box;
            ' only Left and Up move away.
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dorost2019TextBox.Focus()
            Dorost2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zena2020TextBox.Focus()
            Zena2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2020TextBox.Focus()
            Dorost2020TextBox.SelectAll()
        End If

    End Sub
End Class
