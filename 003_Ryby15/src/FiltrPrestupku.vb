''' <summary>
''' Lets the user choose a year, a person or a member filter and a sort order, then builds a query
''' on the Prestupky table in the shared variable SQLPrestupky before closing and opening
''' ZaznamyPrestupku. Two buttons step the year shown on RadioButtonA1 within 2014 to 2020.
''' </summary>
Public Class FiltrPrestupku
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The lower bound is checked before decrementing, so "2015" becomes "2014" and then stays
        ' there.
        If CDbl(RadioButtonA1.Text) > 2014 Then
            RadioButtonA1.Text = RadioButtonA1.Text - 1
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If CDbl(RadioButtonA1.Text) < 2020 Then
            RadioButtonA1.Text = RadioButtonA1.Text + 1
        End If
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' The always-true "ID >0" lets every optional filter below start with " AND".
        SQLPrestupky = "SELECT * FROM Prestupky WHERE ID >0"
        If RadioButtonA1.Checked = True Then SQLPrestupky = SQLPrestupky & " AND YEAR(Datum) = " & RadioButtonA1.Text
        ' Doubling single quotes keeps a name such as O'Neil inside the SQL string literal.
        If RadioButtonB2.Checked = True Then SQLPrestupky = SQLPrestupky & " AND InStr(1, Osoba, '" & TextBox1.Text.Replace("'", "''") & "') > 0"
        If RadioButtonB3.Checked = True Then SQLPrestupky = SQLPrestupky & " AND IDClena = " & LabelIdentifikace.Text
        If RadioButtonC1.Checked = True Then SQLPrestupky = SQLPrestupky + " ORDER BY Datum"
        If RadioButtonC2.Checked = True Then SQLPrestupky = SQLPrestupky + " ORDER BY Osoba, Datum"
        Close()
        ZaznamyPrestupku.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        AkceIdentifikace = "X"c
        IdentifikaceClena.Show()
    End Sub
End Class
