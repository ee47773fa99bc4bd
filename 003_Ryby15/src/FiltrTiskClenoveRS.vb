''' <summary>
''' Builds a SQL query over CiselnikRS and a report caption from the form's options, stores both in
''' shared variables with report number 701, then opens TiskoveSestavy.
''' </summary>
Public Class FiltrTiskClenoveRS

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The always-true "ID > 0" condition lets each later filter simply append " AND …".
        SQLTiskClenoveRS = "SELECT * From CiselnikRS WHERE ID > 0"
        PopisSestavy = ""
        If RadioButtonA1.Checked Then
            PopisSestavy = "Působnost: bez omezení"
        End If
        If RadioButtonA2.Checked Then
            SQLTiskClenoveRS = SQLTiskClenoveRS + " AND Pusobnost = 'místní'"
            PopisSestavy = "Působnost: místní"
        End If
        If RadioButtonA3.Checked Then
            SQLTiskClenoveRS = SQLTiskClenoveRS + " AND Pusobnost = 'krajská'"
            PopisSestavy = "Působnost: krajská"
        End If
        ' For example, a Letopocet of 2015 adds "PlatiOd <= 2015 AND PlatiDo >= 2015".
        If CheckBox1.Checked = True Then
            SQLTiskClenoveRS = SQLTiskClenoveRS + " AND PlatiOd <= " + CStr(Letopocet) + " AND PlatiDo >= " + CStr(Letopocet)
            PopisSestavy = PopisSestavy + ", v roce " + CStr(Letopocet) + " s platným odznakem RS"
        End If

        ' ORDER BY must follow every WHERE condition, so sorting is appended last.
        If RadioButtonB1.Checked Then
            SQLTiskClenoveRS = SQLTiskClenoveRS + " ORDER BY JmenoRS"
        End If
        If RadioButtonB2.Checked Then
            SQLTiskClenoveRS = SQLTiskClenoveRS + " ORDER BY CisloRS"
        End If

        ' The query, caption and report number are all set before Show.
        CisloSestavy = 701
        TiskoveSestavy.Show()
    End Sub
End Class
