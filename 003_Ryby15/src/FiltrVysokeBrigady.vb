''' <summary>
''' Filter of report 304 (CisloSestavy set by the menu): members whose brigade hours in the year
''' Letopocet add up to more than the given number.
''' </summary>
Public Class FiltrVysokeBrigady

    ''' <summary>
    ''' "vše" is the choice that adds no FormaPlneni condition in Button1_Click, so by default both
    ''' forms of fulfilment are summed.
    ''' </summary>
    Private Sub FiltrVysokeBrigady_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Filtr vysokých brigád za rok " & Letopocet
        ComboBoxForma.Text = "vše"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Hodiny As Single
        Try
            ' The text converts to Single by the current culture; empty or non-numeric text
            ' throws, and the Catch below reports it instead of building the query.
            Hodiny = TextBoxHodiny.Text
            ' Zero is accepted, and then every member with a positive sum of hours qualifies.
            If Hodiny < 0 Then
                MsgBox("Počet hodin nesmí být záporný!")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Počet hodin musí být číslo!")
            Exit Sub
        End Try

        ' Str writes the number with a decimal point whatever the culture.
        SQLTiskBrigad = "SELECT Legitimace, " &
                "TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ' ' + Jmeno, " &
                "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Prijmeni + ' ' + Jmeno + ', ' + TitulZa, " &
                "(TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), Prijmeni + ' ' + Jmeno + ', ' + TitulPred, " &
                "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), Prijmeni + ' ' + Jmeno + ', ' + TitulPred + ', ' + TitulZa)) AS Clen, " &
                "DatumNarozeni, BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, SUM(Hodiny) AS HodinCelkem " &
                "FROM Cleni INNER JOIN Brigady" & Letopocet & " ON Cleni.Legitimace = Brigady" & Letopocet & ".IDClena " &
                "WHERE Cleni.StavClenstvi" & Letopocet & " = 'Člen'"
        ' The shared heading text is reset so that nothing from an earlier run of the filter is
        ' kept.
        PopisFiltruBrigad = ""
        Select Case ComboBoxForma.Text
            Case "práce"
                SQLTiskBrigad += " AND Brigady" & Letopocet & ".FormaPlneni = 'práce'"
                PopisFiltruBrigad += " forma plnění: práce, "
            Case "platba"
                SQLTiskBrigad += " AND Brigady" & Letopocet & ".FormaPlneni = 'platba'"
                PopisFiltruBrigad += " forma plnění: platba, "
        End Select
        ' Every selected column that is not aggregated is grouped on. HAVING is strict, so with
        ' Hodiny 10 a member with 10.5 hours is listed and one with exactly 10 is not.
        SQLTiskBrigad += " GROUP BY Cleni.Legitimace, Cleni.TitulPred, Cleni.Jmeno, Cleni.Prijmeni, Cleni.TitulZa, Cleni.DatumNarozeni, Cleni.BrigadniOmezeni" & Letopocet &
                " HAVING SUM(Hodiny) > " & Str(Hodiny) & " ORDER BY SUM(Hodiny) DESC, Cleni.Prijmeni, Cleni.Jmeno"
        ' Here & formats Hodiny by the current culture, since this text is for the heading, not
        ' for the SQL.
        PopisFiltruBrigad += " více než " & Hodiny & " hodin"

        Me.Close()
        TiskoveSestavy.Show()

    End Sub

End Class
