Partial Public Class CiselnikBrigadniZatez
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box in this grid has its own KeyDown handler, with its four neighbours written out by
    ''' name. Rows run top to bottom as Zadne, Invalida, ZTP, Duchodce, Sponzor, Funkcionar, Dite,
    ''' Zena, Dorost. Columns run left to right by year, from 2014 to 2020. Enter and Right move one
    ''' year on, Left moves one year back, and Up and Down move one category row. Nothing derives a
    ''' neighbour from a box's name, so adding a row or a year column means editing the handlers on
    ''' every side of the new boxes.
    ''' </summary>
    Private Sub Duchodce2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2014TextBox.KeyDown
        ' Enter moves the same way as Right, so a user can type a value and confirm it to reach
        ' the same category in the next year. Or evaluates both comparisons here, and with two
        ' Boolean tests the result is the same as OrElse.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2015TextBox.Focus()
            ' SelectAll runs after Focus so the box that now has focus shows its whole value
            ' selected. The next keystroke then replaces that value instead of being inserted into
            ' it. Every move in this form follows the same pair of calls.
            Duchodce2015TextBox.SelectAll()
        End If
        ' This box is in the 2014 column, the first year, so there is no box further left. Left
        ' refocuses the current box and reselects its text, which keeps focus inside the grid.
        If e.KeyCode = Keys.Left Then
            Duchodce2014TextBox.Focus()
            Duchodce2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2014TextBox.Focus()
            ZTP2014TextBox.SelectAll()
        End If
        ' At most one of these branches runs per keystroke, because KeyCode holds a single key.
        ' Keys other than Enter and the four arrows pass through these checks without moving
        ' focus.
        If e.KeyCode = Keys.Down Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' In every year column, Sponzor sits between Duchodce above it and Funkcionar below it.
    ''' </summary>
    Private Sub Sponzor2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
        ' This is the first year column, so Left stays on this box and reselects its text.
        If e.KeyCode = Keys.Left Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2014TextBox.Focus()
            Duchodce2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' In every year column, Funkcionar sits between Sponzor above it and Dite below it.
    ''' </summary>
    Private Sub Funkcionar2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
        ' This is the first year column, so Left stays on this box and reselects its text.
        If e.KeyCode = Keys.Left Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
    End Sub

    Private Sub Dite2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
        ' This is the first year column, so Left stays on this box and reselects its text.
        If e.KeyCode = Keys.Left Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zena sits above Dorost, the bottom category row.
    ''' </summary>
    Private Sub Zena2014TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2014TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
        ' This is the first year column, so Left stays on this box and reselects its text.
        If e.KeyCode = Keys.Left Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
        ' Down leaves Zena for the Dorost box of the same year.
        If e.KeyCode = Keys.Down Then
            Dorost2014TextBox.Focus()
            Dorost2014TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Zadne is the top category row, so this handler has no box above it to move to.
    ''' </summary>
    Private Sub Zadne2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        ' Left returns to the 2014 box of the same category.
        If e.KeyCode = Keys.Left Then
            Zadne2014TextBox.Focus()
            Zadne2014TextBox.SelectAll()
        End If
        ' Up has no row above Zadne, so it refocuses this box and reselects its text.
        If e.KeyCode = Keys.Up Then
            Zadne2015TextBox.Focus()
            Zadne2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2015TextBox.Focus()
            Invalida2015TextBox.SelectAll()
        End If
    End Sub

    Private Sub Invalida2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2014TextBox.Focus()
            Invalida2014TextBox.SelectAll()
        End If
        ' Up from Invalida reaches Zadne, the top row.
        If e.KeyCode = Keys.Up Then
            Zadne2015TextBox.Focus()
            Zadne2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2015TextBox.Focus()
            ZTP2015TextBox.SelectAll()
        End If
    End Sub

    Private Sub ZTP2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2014TextBox.Focus()
            ZTP2014TextBox.SelectAll()
        End If
        ' In every year column, ZTP sits between Invalida above it and Duchodce below it.
        If e.KeyCode = Keys.Up Then
            Invalida2015TextBox.Focus()
            Invalida2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2015TextBox.Focus()
            Duchodce2015TextBox.SelectAll()
        End If
    End Sub

    Private Sub Duchodce2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2014TextBox.Focus()
            Duchodce2014TextBox.SelectAll()
        End If
        ' In every year column, Duchodce sits between ZTP above it and Sponzor below it.
        If e.KeyCode = Keys.Up Then
            ZTP2015TextBox.Focus()
            ZTP2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
    End Sub

    Private Sub Sponzor2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2014TextBox.Focus()
            Sponzor2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2015TextBox.Focus()
            Duchodce2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
    End Sub

    Private Sub Funkcionar2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Funkcionar2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Funkcionar2014TextBox.Focus()
            Funkcionar2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
    End Sub

    Private Sub Dite2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dite2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Dite2016TextBox.Focus()
            Dite2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Dite2014TextBox.Focus()
            Dite2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Funkcionar2015TextBox.Focus()
            Funkcionar2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Zena2015TextBox.Focus()
            Zena2015TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Down leaves Zena for the Dorost box of the same year.
    ''' </summary>
    Private Sub Zena2015TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zena2015TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zena2016TextBox.Focus()
            Zena2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zena2014TextBox.Focus()
            Zena2014TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Dite2015TextBox.Focus()
            Dite2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Dorost2015TextBox.Focus()
            Dorost2015TextBox.SelectAll()
        End If
    End Sub

    Private Sub Zadne2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2015TextBox.Focus()
            Zadne2015TextBox.SelectAll()
        End If
        ' Zadne is the top row, so Up stays on this box and reselects its text.
        If e.KeyCode = Keys.Up Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        ' Following Down from here walks one column. For example, three presses from Zadne2016
        ' pass through Invalida2016 and ZTP2016 and land on Duchodce2016.
        If e.KeyCode = Keys.Down Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
    End Sub

    Private Sub Zadne2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        ' Zadne is the top row, so Up stays on this box and reselects its text.
        If e.KeyCode = Keys.Up Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
    End Sub

    Private Sub Zadne2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        ' Zadne is the top row, so Up stays on this box and reselects its text.
        If e.KeyCode = Keys.Up Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
    End Sub

    Private Sub Zadne2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        ' Zadne is the top row, so Up stays on this box and reselects its text.
        If e.KeyCode = Keys.Up Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' This box is the top-right corner of the grid: it is in the top row and the last year column.
    ''' </summary>
    Private Sub Zadne2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Zadne2020TextBox.KeyDown
        ' 2020 is the last year column, so Enter and Right refocus this box instead of moving on.
        ' For example, five presses of Enter from Zadne2016 pass through 2017, 2018, 2019 and
        ' 2020, and the fifth press stays on 2020 with the text reselected. A value typed next
        ' then overwrites the current one.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        ' This is the top row, so Up also stays on this box and reselects its text.
        If e.KeyCode = Keys.Up Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
    End Sub

    Private Sub Invalida2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2015TextBox.Focus()
            Invalida2015TextBox.SelectAll()
        End If
        ' Up from Invalida reaches Zadne, the top row of the same year.
        If e.KeyCode = Keys.Up Then
            Zadne2016TextBox.Focus()
            Zadne2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
    End Sub

    Private Sub Invalida2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2017TextBox.Focus()
            Zadne2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
    End Sub

    Private Sub Invalida2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2018TextBox.Focus()
            Zadne2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
    End Sub

    Private Sub Invalida2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Zadne2019TextBox.Focus()
            Zadne2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
    End Sub

    Private Sub Invalida2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invalida2020TextBox.KeyDown
        ' 2020 is the last year column, so Enter and Right stay on this box and reselect its text.
        ' A value typed after Enter then overwrites the current one.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
        ' Up moves to the top-row box of the last year.
        If e.KeyCode = Keys.Up Then
            Zadne2020TextBox.Focus()
            Zadne2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
    End Sub

    Private Sub ZTP2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2015TextBox.Focus()
            ZTP2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2016TextBox.Focus()
            Invalida2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
    End Sub

    Private Sub ZTP2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2017TextBox.Focus()
            Invalida2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
    End Sub

    Private Sub ZTP2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2018TextBox.Focus()
            Invalida2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
    End Sub

    Private Sub ZTP2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2019TextBox.Focus()
            Invalida2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
    End Sub

    Private Sub ZTP2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ZTP2020TextBox.KeyDown
        ' 2020 is the last year column, so Enter and Right stay on this box and reselect its text.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Invalida2020TextBox.Focus()
            Invalida2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
    End Sub

    Private Sub Duchodce2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2015TextBox.Focus()
            Duchodce2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2016TextBox.Focus()
            ZTP2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
    End Sub

    Private Sub Duchodce2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2017TextBox.Focus()
            ZTP2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
    End Sub

    Private Sub Duchodce2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2018TextBox.Focus()
            ZTP2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
    End Sub

    Private Sub Duchodce2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2019TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2019TextBox.Focus()
            ZTP2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
    End Sub

    Private Sub Duchodce2020TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Duchodce2020TextBox.KeyDown
        ' 2020 is the last year column, so Enter and Right stay on this box and reselect its text.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Duchodce2020TextBox.Focus()
            Duchodce2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            ZTP2020TextBox.Focus()
            ZTP2020TextBox.SelectAll()
        End If
        ' Down moves to the Sponzor box of the last year.
        If e.KeyCode = Keys.Down Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
    End Sub

    Private Sub Sponzor2016TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2016TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2015TextBox.Focus()
            Sponzor2015TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2016TextBox.Focus()
            Duchodce2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2016TextBox.Focus()
            Funkcionar2016TextBox.SelectAll()
        End If
    End Sub

    Private Sub Sponzor2017TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2017TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2016TextBox.Focus()
            Sponzor2016TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2017TextBox.Focus()
            Duchodce2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2017TextBox.Focus()
            Funkcionar2017TextBox.SelectAll()
        End If
    End Sub

    Private Sub Sponzor2018TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2018TextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2019TextBox.Focus()
            Sponzor2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2017TextBox.Focus()
            Sponzor2017TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2018TextBox.Focus()
            Duchodce2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2018TextBox.Focus()
            Funkcionar2018TextBox.SelectAll()
        End If
    End Sub

    Private Sub Sponzor2019TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sponzor2019TextBox.KeyDown
        ' Right from the 2019 column reaches 2020, the last year column of the Sponzor row.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Sponzor2020TextBox.Focus()
            Sponzor2020TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Sponzor2018TextBox.Focus()
            Sponzor2018TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Up Then
            Duchodce2019TextBox.Focus()
            Duchodce2019TextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Down Then
            Funkcionar2019TextBox.Focus()
            Funkcionar2019TextBox.SelectAll()
        End If
    End Sub

End Class
