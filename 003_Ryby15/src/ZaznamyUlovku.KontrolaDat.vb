Partial Public Class ZaznamyUlovku
    Inherits System.Windows.Forms.Form

    'Test dat - cross check values
    Private Sub TestDatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestDatToolStripMenuItem.Click
        ' i is read after the loop, so it is declared outside it.
        Dim i, pocet, pocetalarm As Long

        ' Entries are saved before checking, so a reported error is already stored. Correcting it
        ' needs another save, and rerunning the check starts again from the first row.
        UpdateDatabase()

        ' The table name carries the year. For example, Letopocet = 2014 gives "Ulovky2014". With
        ' no rows, pocet is 0, the loop does not run, and the "done" message appears.
        pocet = UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows.Count
        ' Zero means no error found. Any value from 1 to 28 identifies which check failed.
        pocetalarm = 0
        ' Every check below runs on the same row, and a failing check overwrites pocetalarm, so
        ' when one row breaks several rules the highest code wins. For example, a row with
        ' Dochazky = 0 and KaprKs = 0, KaprKg = 1.5 sets 1, then 2, and is reported as a carp
        ' error. The visit count error shows only after the carp entry is corrected and the check
        ' is run again.
        For i = 0 To (pocet - 1)
            ' A record needs at least one visit. Zero or a negative number raises alarm 1.
            If UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("Dochazky") <= 0 Then pocetalarm = 1
            ' Count and weight must agree, so both are above zero or both are zero or below.
            ' KaprKs = 3 with KaprKg = 0 makes the second half true and sets code 2. KaprKs = 0
            ' with KaprKg = 0 makes both halves false, and the row passes. VB's And and Or
            ' evaluate both sides, so all four item lookups run even when the first half already
            ' decides the result.
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KaprKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KaprKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KaprKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KaprKs") > 0) Then pocetalarm = 2
            ' Each remaining species repeats the carp test with its own column pair and the next
            ' code, 3 to 26 in order. A new species needs a new line here with a new code, a
            ' matching message below, and each column name typed twice, once in each half of the
            ' condition.
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LinKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LinKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LinKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LinKs") > 0) Then pocetalarm = 3
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CejnKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CejnKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CejnKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CejnKs") > 0) Then pocetalarm = 4
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TloustKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TloustKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TloustKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TloustKs") > 0) Then pocetalarm = 5
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OkounKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OkounKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OkounKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OkounKs") > 0) Then pocetalarm = 6
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ParmaKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ParmaKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ParmaKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ParmaKs") > 0) Then pocetalarm = 7
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstroretkaKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstroretkaKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstroretkaKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstroretkaKs") > 0) Then pocetalarm = 8
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PodoustevKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PodoustevKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PodoustevKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PodoustevKs") > 0) Then pocetalarm = 9
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("StikaKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("StikaKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("StikaKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("StikaKs") > 0) Then pocetalarm = 10
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CandatKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CandatKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CandatKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("CandatKs") > 0) Then pocetalarm = 11
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SumecKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SumecKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SumecKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SumecKs") > 0) Then pocetalarm = 12
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("UhorKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("UhorKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("UhorKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("UhorKs") > 0) Then pocetalarm = 13
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PObecnyKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PObecnyKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PObecnyKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PObecnyKs") > 0) Then pocetalarm = 14
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PDuhovyKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PDuhovyKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PDuhovyKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("PDuhovyKs") > 0) Then pocetalarm = 15
            ' Every lookup on these lines builds the table name from Letopocet again, so all
            ' checks read the same year's table as the row count taken before the loop.
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LipanKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LipanKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LipanKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("LipanKs") > 0) Then pocetalarm = 16
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SivenKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SivenKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SivenKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("SivenKs") > 0) Then pocetalarm = 17
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("BolenKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("BolenKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("BolenKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("BolenKs") > 0) Then pocetalarm = 18
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ManenaKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ManenaKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ManenaKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("ManenaKs") > 0) Then pocetalarm = 19
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("HlavatkaKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("HlavatkaKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("HlavatkaKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("HlavatkaKs") > 0) Then pocetalarm = 20
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("AmurKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("AmurKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("AmurKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("AmurKs") > 0) Then pocetalarm = 21
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TolstolobikKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TolstolobikKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TolstolobikKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("TolstolobikKs") > 0) Then pocetalarm = 22
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KarasKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KarasKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KarasKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("KarasKs") > 0) Then pocetalarm = 23
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("MnikKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("MnikKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("MnikKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("MnikKs") > 0) Then pocetalarm = 24
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("JesenKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("JesenKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("JesenKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("JesenKs") > 0) Then pocetalarm = 25
            ' Code 26 is the last pair check. The ground checks for codes 27 and 28 come after it,
            ' so a row that fails both a species pair and a ground rule is reported under 27 or
            ' 28.
            If (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstatniKs") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstatniKg") > 0) Or (UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstatniKg") <= 0 And UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("OstatniKs") > 0) Then pocetalarm = 26
            ' The allowed range is 400001 to 499999. The value 400000 itself is rejected because
            ' the test is <= 400000.
            If UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("Revir") <= 400000 Or UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("Revir") > 499999 Then pocetalarm = 27
            ' Zero is an allowed sub-ground. Only negative values raise the alarm.
            If UlovkyDataSet.Tables("Ulovky" & Letopocet).Rows(i).Item("Podrevir") < 0 Then pocetalarm = 28
            ' Leaving the loop here keeps i on the failing row, which the binding source needs
            ' below. Without the exit, scanning would go on, i would end at pocet, and a later
            ' failing row could replace the code with its own.
            If pocetalarm > 0 Then Exit For
        Next
        ' A nonzero code can only come from the exit above, so i here always lies between 0 and
        ' pocet - 1.
        If pocetalarm > 0 Then
            ' This moves the form to index i of the table. It lands on the flagged record only
            ' while the binding source lists rows in the same order as the table.
            Ulovky2014BindingSource.Position = i
            ' The message is built in two steps: first the fragment for the code, chosen below,
            ' then the common prefix and suffix wrapped around it.
            Dim zprava As String
            ' The tests below are separate If lines rather than a Select Case. Only one can match
            ' because pocetalarm holds a single value, so their order does not matter.
            zprava = ""
            ' Each code here must match the number set by the check above. A new check needs both
            ' a new code and a new message.
            If pocetalarm = 1 Then zprava = "počet docházek"
            ' Code 1 covers the visit count. Codes 2 to 26 follow the same species order as the
            ' checks above, so message n belongs to the check that sets pocetalarm = n.
            If pocetalarm = 2 Then zprava = "KS nebo KG u kapra"
            If pocetalarm = 3 Then zprava = "KS nebo KG u lína"
            If pocetalarm = 4 Then zprava = "KS nebo KG u cejna "
            If pocetalarm = 5 Then zprava = "KS nebo KG u tloustě"
            If pocetalarm = 6 Then zprava = "KS nebo KG u okouna"
            If pocetalarm = 7 Then zprava = "KS nebo KG u parmy"
            If pocetalarm = 8 Then zprava = "KS nebo KG u ostroretky"
            If pocetalarm = 9 Then zprava = "KS nebo KG u podoustve"
            If pocetalarm = 10 Then zprava = "KS nebo KG u štiky"
            If pocetalarm = 11 Then zprava = "KS nebo KG u candáta"
            If pocetalarm = 12 Then zprava = "KS nebo KG u sumce"
            If pocetalarm = 13 Then zprava = "KS nebo KG u úhoře"
            If pocetalarm = 14 Then zprava = "KS nebo KG u pstruha obecného"
            If pocetalarm = 15 Then zprava = "KS nebo KG u pstruha duhového"
            If pocetalarm = 16 Then zprava = "KS nebo KG u lipana"
            If pocetalarm = 17 Then zprava = "KS nebo KG u sivena"
            If pocetalarm = 18 Then zprava = "KS nebo KG u bolena"
            If pocetalarm = 19 Then zprava = "KS nebo KG u marény"
            If pocetalarm = 20 Then zprava = "KS nebo KG u hlavatky"
            If pocetalarm = 21 Then zprava = "KS nebo KG u amura"
            If pocetalarm = 22 Then zprava = "KS nebo KG u tolstolobika"
            If pocetalarm = 23 Then zprava = "KS nebo KG u karase"
            If pocetalarm = 24 Then zprava = "KS nebo KG u mníka"
            If pocetalarm = 25 Then zprava = "KS nebo KG u jelce jesena"
            If pocetalarm = 26 Then zprava = "KS nebo KG u ostatní ryby"
            ' Codes 27 and 28 come from the ground checks, which run after all species checks.
            ' These messages are therefore shown whenever a row also fails a ground rule, even if
            ' a species pair on that row is wrong too.
            If pocetalarm = 27 Then zprava = "chybné číslo revíru"
            ' Zero passes the Podrevir test, so this message states the same rule as the < 0 check
            ' above. Code 28 is the last check, so a negative Podrevir outranks every other
            ' failure on its row.
            If pocetalarm = 28 Then zprava = "číslo podrevíru - musí být větší nebo rovno nula"
            ' The message for code 9 keeps its own wording, and code 4's text ends with a space
            ' before the "!" is added here.
            zprava = "Nalezena chyba - " & zprava & "!"
            ' With code 27 the user sees "Nalezena chyba - chybné číslo revíru! Prosím, opravte
            ' ji!" while the form already shows the flagged row. A correction typed now is stored
            ' only when UpdateDatabase runs again, as it does at the start of the next check.
            MsgBox(zprava & " Prosím, opravte ji!")
        Else
            ' "(další)" fits a rerun after fixes. Each run reports only one error, so reaching
            ' this line means no row failed any check.
            MsgBox("Hotovo. Žádná (další) chyba nenalezena!")
        End If
    End Sub

End Class
