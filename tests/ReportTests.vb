Imports CrystalDecisions.CrystalReports.Engine

Public Class ReportTests

    ' Opens TiskoveSestavy for the report number as the calling form leaves the globals, and returns
    ' the form with the grid of its viewer.
    Private Shared Function Sestava(cislo As Integer, ByRef radky As DataGridView) As Ryby15.TiskoveSestavy
        ' The report number goes into the module global before the form is built, the way the
        ' calling filter forms leave it; the form is created anew on each call, so every call
        ' reads the value just set.
        Ryby15.Module1.CisloSestavy = cislo
        Dim okno As New Ryby15.TiskoveSestavy()
        okno.Show()
        Zpracuj()
        ' Single fails the test at once if the viewer holds no grid or more than one, so later
        ' assertions never run on the wrong control.
        radky = okno.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
        Return okno
    End Function

    <Fact>
    Public Sub ZakladniPrehledDatClenuUkazeVybraneCleny()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ' Two of the three members are women, inserted out of surname order, so the ORDER
                 ' BY of the query below puts them in order and Zena = True leaves the man out.
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, Zena) VALUES (12, 'Eva', 'Nová', 1), (11, 'Jan', 'Starý', 0), (13, 'Ida', 'Malá', 1)")
                 ' FiltrTiskClenu, item 08 with the women only, sorted by surname.
                 Ryby15.Module1.SQLTiskClenu = "SELECT Legitimace, TitulPred, TitulZa, Jmeno, Prijmeni, Datumnarozeni, Ulice, CP, Mesto, Str(PSC) AS PSC, " &
                     "VekovaSkupina2014 AS VekovaSkupina, Skupina2014 AS Skupina, BrigadniOmezeni2014 AS BrigadniOmezeni, StavClenstvi2014 AS StavClenstvi " &
                     "FROM Cleni WHERE ID>0 AND Zena = True ORDER BY Prijmeni, Jmeno"
                 Ryby15.Module1.PopisSestavy = "Členky MO"
                 Using dialogy As New Dialogy()
                     Dim radky As DataGridView = Nothing
                     Dim okno = Sestava(107, radky)
                     Assert.IsType(Of Ryby15.CRSeznamClenuData)(okno.CrystalReportViewer1.ReportSource)
                     Assert.Equal({"Malá", "Nová"}, radky.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Prijmeni").Value)))
                     ' The description set above must appear in the viewer's only Label.
                     Assert.Contains("Členky MO", okno.CrystalReportViewer1.Controls.OfType(Of Label)().Single().Text)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub PlatebniDokladUkazePlatbuDokladu_BezPlatbyPrazdny()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO Platby2014 (IDClena, CastkaPrijem, Doklad, TextPopis) VALUES (11, 300, '15', 'Příspěvek'), (12, 150, '16', 'Povolenka'), (13, 80, '16', 'Známka')")
                 Using dialogy As New Dialogy()
                     Dim radky As DataGridView = Nothing
                     ' Two payments carry Doklad 16, so the grid lists Povolenka and Známka and
                     ' not the row with 15.
                     Ryby15.Module1.HledanaPlatba = "16"
                     Dim okno = Sestava(603, radky)
                     Assert.Equal({"Povolenka", "Známka"}, radky.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("TextPopis").Value)))
                     okno.Close()

                     ' No payment has Doklad 99: the report still opens, with an empty grid and no
                     ' message.
                     Ryby15.Module1.HledanaPlatba = "99"
                     Sestava(603, radky)
                     Assert.Equal(0, radky.Rows.Count)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

End Class
