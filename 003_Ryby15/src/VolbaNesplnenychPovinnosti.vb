''' <summary>
''' Lists the members (StavClenstvi 'Člen') who have not met a duty in the year Letopocet: the
''' brigade hours that Nastaveni sets for their BrigadniOmezeni, or the membership stamp.
''' </summary>
Public Class VolbaNesplnenychPovinnosti

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub VolbaNesplnenychPovinnosti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Nesplněné povinnosti členů za rok " & Letopocet
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Clen As String

        Clen = "TRIM(SWITCH((TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni, " +
            "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NULL OR TitulPred = ''), Jmeno + ' ' + Prijmeni + ', ' + TitulZa, " +
            "(TitulZa IS NULL OR TitulZa = '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni, " +
            "(TitulZa IS NOT NULL AND TitulZa <> '') AND (TitulPred IS NOT NULL AND TitulPred <> ''), TitulPred + ' ' + Jmeno + ' ' + Prijmeni + ', ' + TitulZa)) AS Clen"

        If RadioButtonA1.Checked Then 'brigádní hodiny pod povinností

            ' The duty comes from the first Nastaveni row by the member's BrigadniOmezeni, as on the
            ' member card; all hours of the year count, work and payment alike. A member with no
            ' brigade row has Odpracovano Null and is listed when the duty is above zero.
            SQLTiskClenu = "SELECT Legitimace, Clen, DatumNarozeni, BrigadniOmezeni, Povinnost, Odpracovano FROM " +
                "(SELECT Legitimace, Jmeno, Prijmeni, " + Clen + ", DatumNarozeni, BrigadniOmezeni" & Letopocet & " AS BrigadniOmezeni, " +
                "SWITCH(BrigadniOmezeni" & Letopocet & " = 'Žádné', Zadne" & Letopocet & ", BrigadniOmezeni" & Letopocet & " = 'Invalida', Invalida" & Letopocet & ", " +
                "BrigadniOmezeni" & Letopocet & " = 'ZTP', ZTP" & Letopocet & ", BrigadniOmezeni" & Letopocet & " = 'Důchodce', Duchodce" & Letopocet & ", " +
                "BrigadniOmezeni" & Letopocet & " = 'Sponzor', Sponzor" & Letopocet & ", BrigadniOmezeni" & Letopocet & " = 'Funkcionář', Funkcionar" & Letopocet & ", " +
                "BrigadniOmezeni" & Letopocet & " = 'Dítě', Dite" & Letopocet & ", BrigadniOmezeni" & Letopocet & " = 'Žena', Zena" & Letopocet & ", " +
                "BrigadniOmezeni" & Letopocet & " = 'Dorost', Dorost" & Letopocet & ", BrigadniOmezeni" & Letopocet & " = 'Osvobozen', Osvobozen" & Letopocet & ") AS Povinnost, " +
                "(SELECT SUM(Hodiny) FROM Brigady" & Letopocet & " WHERE Brigady" & Letopocet & ".IDClena = Cleni.Legitimace) AS Odpracovano " +
                "FROM Cleni, Nastaveni WHERE Cleni.StavClenstvi" & Letopocet & " = 'Člen') AS Povinnosti " +
                "WHERE Povinnost > Odpracovano OR (Povinnost > 0 AND Odpracovano IS NULL) ORDER BY Prijmeni, Jmeno"

            PopisSestavy = "Nesplněná brigádní povinnost za rok " & Letopocet

        End If

        If RadioButtonA2.Checked Then 'nezaplacená členská známka

            SQLTiskClenu = "SELECT Legitimace, " + Clen + ", DatumNarozeni, Ulice + ' ' + CP + ', ' + Mesto AS Adresa, Telefon, Email " +
                "FROM Cleni WHERE StavClenstvi" & Letopocet & " = 'Člen' AND Znamka" & Letopocet & " = False ORDER BY Prijmeni, Jmeno"

            PopisSestavy = "Nezaplacená členská známka za rok " & Letopocet

        End If

        ' The report reads SQLTiskClenu and PopisSestavy, like the other member lists.
        CisloSestavy = 108

        Me.Close()

        TiskoveSestavy.Show()

    End Sub

End Class
