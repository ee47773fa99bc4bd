''' <summary>
''' Puts the query that counts inspections for each guard in SQLKontrolyRS and its heading in
''' PopisSestavy, then shows TiskoveSestavy with CisloSestavy 702. The inspection table is named by
''' appending Letopocet to KontrolyRS. The scope condition on CiselnikRS goes into WHERE before
''' GROUP BY, so it filters guards before counting, and the sort goes after GROUP BY. The grouping
''' names all three selected register columns, as Jet requires of each column that is not
''' aggregated. A scope choice also extends the heading.
''' </summary>
Public Class FiltrTiskStatistikaRS

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Počet kontrol každého člena RS z číselníku v roce Letopocet, člen bez kontrol má 0;
        ' sestava 702 (TiskoveSestavy) čte dotaz z SQLKontrolyRS.
        Dim Kontroly As String = "KontrolyRS" & Letopocet
        SQLKontrolyRS = "SELECT CiselnikRS.CisloRS, CiselnikRS.JmenoRS, CiselnikRS.Pusobnost, COUNT(" & Kontroly & ".ID) AS PocetKontrol" & _
                        " FROM CiselnikRS LEFT JOIN " & Kontroly & " ON CiselnikRS.CisloRS = " & Kontroly & ".CisloRS WHERE CiselnikRS.ID > 0"
        PopisSestavy = "Statistika kontrol RS v roce " + CStr(Letopocet)
        If RadioButtonA2.Checked Then
            SQLKontrolyRS = SQLKontrolyRS + " AND CiselnikRS.Pusobnost = 'místní'"
            PopisSestavy = PopisSestavy + ", působnost: místní"
        End If
        If RadioButtonA3.Checked Then
            SQLKontrolyRS = SQLKontrolyRS + " AND CiselnikRS.Pusobnost = 'krajská'"
            PopisSestavy = PopisSestavy + ", působnost: krajská"
        End If
        SQLKontrolyRS = SQLKontrolyRS + " GROUP BY CiselnikRS.CisloRS, CiselnikRS.JmenoRS, CiselnikRS.Pusobnost"

        If RadioButtonB1.Checked Then
            SQLKontrolyRS = SQLKontrolyRS + " ORDER BY CiselnikRS.JmenoRS"
        End If
        If RadioButtonB2.Checked Then
            SQLKontrolyRS = SQLKontrolyRS + " ORDER BY CiselnikRS.CisloRS"
        End If

        CisloSestavy = 702
        TiskoveSestavy.Show()
    End Sub
End Class
