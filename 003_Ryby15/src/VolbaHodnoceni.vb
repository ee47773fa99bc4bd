''' <summary>
''' Builds the report query and heading for either awards (RadioButtonA1) or disciplinary measures
''' (RadioButtonA2), covering all years or, with RadioButtonB2, only the year in ComboBox1. On load,
''' the combo is seeded with Letopocet so that a year is preselected. Button1 fills
''' SQLTiskHodnoceni, NadpisSestavy and CisloSestavy, then closes this dialog and shows
''' TiskoveSestavy. Button2 only closes the dialog.
''' </summary>
Public Class VolbaHodnoceni

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub VolbaHodnoceni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' FindStringExact returns -1 when no item matches, so Letopocet is added only if it is
        ' missing, which avoids a duplicate entry.
        If ComboBox1.FindStringExact(CStr(Letopocet)) < 0 Then ComboBox1.Items.Add(CStr(Letopocet))
        ComboBox1.Text = Letopocet
    End Sub

    ''' <summary>
    ''' If neither RadioButtonA1 nor RadioButtonA2 is checked, nothing is assigned and the dialog
    ''' stays open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If RadioButtonA1.Checked Then 'tisk vyznamenaných členů

            ' SWITCH builds the display name from the four combinations of empty or filled titles.
            ' For example, TitulPred 'Ing.' with an empty TitulZa gives 'Ing. Jan Novák'. The LEFT
            ' JOIN keeps awards whose IDClena has no matching Cleni row.
            SQLTiskHodnoceni = "SELECT Vyznamenani.IDClena AS Legitimace, Vyznamenani.Datum, Vyznamenani.Duvod, Vyznamenani.Vyznamenani, " +
                "TRIM(SWITCH((Cleni.TitulZa IS NULL OR Cleni.TitulZa = '') AND (Cleni.TitulPred IS NULL OR Cleni.TitulPred = ''), Cleni.Jmeno + ' ' + Cleni.Prijmeni, " +
                "(Cleni.TitulZa IS NOT NULL AND Cleni.TitulZa <> '') AND (Cleni.TitulPred IS NULL OR Cleni.TitulPred = ''), Cleni.Jmeno + ' ' + Cleni.Prijmeni + ', ' + Cleni.TitulZa, " +
                "(Cleni.TitulZa IS NULL OR Cleni.TitulZa = '') AND (Cleni.TitulPred IS NOT NULL AND Cleni.TitulPred <> ''), Cleni.TitulPred + ' ' + Cleni.Jmeno + ' ' + Cleni.Prijmeni, " +
                "(Cleni.TitulZa IS NOT NULL AND Cleni.TitulZa <> '') AND (Cleni.TitulPred IS NOT NULL AND Cleni.TitulPred <> ''), Cleni.TitulPred + ' ' + Cleni.Jmeno + ' ' + Cleni.Prijmeni + ', ' + Cleni.TitulZa)) AS Clen, " +
                "Cleni.DatumNarozeni FROM Vyznamenani LEFT JOIN Cleni ON Vyznamenani.IDClena = Cleni.Legitimace"

            NadpisSestavy = "Přehled udělených vyznamenání"

            If RadioButtonB2.Checked Then

                ' The WHERE clause is appended before ORDER BY, which must come last. The combo
                ' text goes in as a bare number, so the text '2023' gives YEAR(Vyznamenani.Datum)
                ' = 2023.
                SQLTiskHodnoceni = SQLTiskHodnoceni + " WHERE YEAR(Vyznamenani.Datum) = " + ComboBox1.Text

                NadpisSestavy = NadpisSestavy + " v roce " + ComboBox1.Text

            End If

            SQLTiskHodnoceni = SQLTiskHodnoceni + " ORDER BY Vyznamenani.Datum"
            CisloSestavy = 1001

            ' The query, heading and report number are all assigned before TiskoveSestavy is
            ' shown.
            Me.Close()

            TiskoveSestavy.Show()

        End If

        If RadioButtonA2.Checked Then

            ' This uses the same name-building SWITCH as the awards query, applied to
            ' KarnaOpatreni with its extra columns.
            SQLTiskHodnoceni = "SELECT KarnaOpatreni.IDClena AS Legitimace, KarnaOpatreni.Datum, KarnaOpatreni.Duvod, KarnaOpatreni.Opatreni, KarnaOpatreni.Organ, KarnaOpatreni.Odklad, KarnaOpatreni.PlatiDo, " +
                "TRIM(SWITCH((Cleni.TitulZa IS NULL OR Cleni.TitulZa = '') AND (Cleni.TitulPred IS NULL OR Cleni.TitulPred = ''), Cleni.Jmeno + ' ' + Cleni.Prijmeni, " +
                "(Cleni.TitulZa IS NOT NULL AND Cleni.TitulZa <> '') AND (Cleni.TitulPred IS NULL OR Cleni.TitulPred = ''), Cleni.Jmeno + ' ' + Cleni.Prijmeni + ', ' + Cleni.TitulZa, " +
                "(Cleni.TitulZa IS NULL OR Cleni.TitulZa = '') AND (Cleni.TitulPred IS NOT NULL AND Cleni.TitulPred <> ''), Cleni.TitulPred + ' ' + Cleni.Jmeno + ' ' + Cleni.Prijmeni, " +
                "(Cleni.TitulZa IS NOT NULL AND Cleni.TitulZa <> '') AND (Cleni.TitulPred IS NOT NULL AND Cleni.TitulPred <> ''), Cleni.TitulPred + ' ' + Cleni.Jmeno + ' ' + Cleni.Prijmeni + ', ' + Cleni.TitulZa)) AS Clen, " +
                "Cleni.DatumNarozeni FROM KarnaOpatreni LEFT JOIN Cleni ON KarnaOpatreni.IDClena = Cleni.Legitimace"

            NadpisSestavy = "Přehled uložených kárných opatření"

            If RadioButtonB2.Checked Then

                SQLTiskHodnoceni = SQLTiskHodnoceni + " WHERE YEAR(KarnaOpatreni.Datum) = " + ComboBox1.Text

                NadpisSestavy = NadpisSestavy + " v roce " + ComboBox1.Text

            End If

            SQLTiskHodnoceni = SQLTiskHodnoceni + " ORDER BY KarnaOpatreni.Datum"

            CisloSestavy = 1010

            Me.Close()

            TiskoveSestavy.Show()

        End If

    End Sub

End Class
