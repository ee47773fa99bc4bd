''' <summary>
''' Builds the guard register query in the shared SQLCiselnikRS from the radio buttons, then shows
''' CiselnikRS. The fixed ID &gt; 0 condition lets a scope filter (A2 local, A3 regional) join with
''' AND. ORDER BY comes after it: B1 sorts by name and B2 by guard number.
''' </summary>
Public Class FiltrCiselnikRS

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Stejný filtr jako v FiltrTiskClenoveRS, vybraní členové RS se otevřou v číselníku CiselnikRS
        SQLCiselnikRS = "SELECT * FROM CiselnikRS WHERE ID > 0"
        If RadioButtonA2.Checked Then
            SQLCiselnikRS = SQLCiselnikRS + " AND Pusobnost = 'místní'"
        End If
        If RadioButtonA3.Checked Then
            SQLCiselnikRS = SQLCiselnikRS + " AND Pusobnost = 'krajská'"
        End If

        If RadioButtonB1.Checked Then
            SQLCiselnikRS = SQLCiselnikRS + " ORDER BY JmenoRS"
        End If
        If RadioButtonB2.Checked Then
            SQLCiselnikRS = SQLCiselnikRS + " ORDER BY CisloRS"
        End If

        Me.Close()
        CiselnikRS.Show()
    End Sub
End Class
