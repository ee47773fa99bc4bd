' Handles actions on a member card: opening the catch-detail dialog for the current row, and
' opening the Obsluha form with the member's name, address and a summary of unmet duties from the
' previous year. Data reaches the other forms through shared variables such as HledanyClenID,
' PrenosClena, SQLUlovkyClena, the Prenos* fields, PoziceKarty and BrigadniPovinnost, which are
' set before those forms are shown. The duty summary is assembled from three checks in a fixed
' order: the previous year's membership stamp, unreturned permits, then missing work-brigade
' hours. Every character typed into the per-year classification combo boxes is discarded, and the
' issuer combo box is capped at 50 characters.
Partial Public Class KartyClenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gets the member from the binding source's current row rather than from the form's text
    ''' boxes, builds the heading and query for UlovkyDetail, then opens that dialog.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Try
            ' The row is the current item of the binding source. A missing or null
            ' Legitimace makes CLng throw, which lands in the Catch below.
            HledanyClenID = CLng(CType(CleniBindingSource.Current, DataRowView).Item("Legitimace"))
            ' Empty titles are not skipped here. For example, Legitimace 123, Jmeno "Jan",
            ' Prijmeni "Novak" and both titles empty give "123,  Jan Novak, ".
            PrenosClena = CStr(CType(CleniBindingSource.Current, DataRowView).Item("Legitimace") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa"))
        Catch ex As Exception
            ' Leaving here means SQLUlovkyClena is not rebuilt and the dialog does not open.
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try
        ' The table name carries the year. Letopocet 2016 and member 123 give "SELECT * FROM
        ' Ulovky2016 WHERE IDClena = 123 ORDER BY Revir". HledanyClenID is a Long, so only digits
        ' reach the SQL text.
        SQLUlovkyClena = "SELECT * FROM Ulovky" & Letopocet & " WHERE IDClena = " & HledanyClenID & " ORDER BY Revir"
        ' ShowDialog blocks until the detail window closes, so SQLUlovkyClena and PrenosClena
        ' are already set when it opens.
        UlovkyDetail.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves first, then checks the card number, the payment code list and the birth date, stopping
    ''' at the first failure. It then fills the Obsluha labels and closes this card.
    ''' </summary>
    Private Sub ObsluhaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ObsluhaToolStripMenuItem.Click
        ' Runs before any check, so it has already happened even if the handler exits on one of
        ' the checks below.
        UpdateDatabaseObsluha()
        Try
            ' An empty or non-numeric card number label is taken to mean the card has not been
            ' saved yet, and the handler stops.
            HledanyClenID = CLng(CisloLegitimaceLabel.Text)
        Catch ex As Exception
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try
        TestCiselnikuPlateb()
        ' TestCiselnikuPlateb runs first and leaves its result in TestCiselniku. A value of "N"
        ' stops the handler before anything is copied or shown.
        If TestCiselniku = "N" Then
            Exit Sub
        Else
            ' The ticket fields are passed on as raw text with no validation, unlike the birth
            ' date below.
            PrenosListekCislo = ListekCisloTextBox.Text
            PrenosListekVydal = ListekVydalComboBox.Text
            PrenosListekPlatnost = ListekPlatnostTextBox.Text
            Try
                ' CDate parses with the current culture. Text that cannot be parsed stops the
                ' handler before Obsluha is shown.
                PrenosDatumNarozeni = CDate(DatumNarozeniTextBox.Text)
            Catch ex As Exception
                MsgBox("Chyba v datu narození člena - nelze pokračovat")
                Exit Sub
            End Try
            PoziceKarty = CleniBindingSource.Position
            ' Show is not modal, so the handler carries on and fills the labels afterwards.
            ' LabelClen, LabelAdresa and LabelPlneniPovinnosti are mostly appended to, so any text
            ' they already hold stays in front.
            Obsluha.Show()
            Obsluha.LabelLegitimace.Text = CisloLegitimaceLabel.Text
            ' Blank titles are skipped. For example, "Ing.", "Jan", "Novak", "CSc." give "Ing. Jan
            ' Novak, CSc.", and with no titles the result is "Jan Novak".
            If Trim(TitulPredTextBox.Text) <> "" Then Obsluha.LabelClen.Text = TitulPredTextBox.Text & " "
            Obsluha.LabelClen.Text = Obsluha.LabelClen.Text & JmenoTextBox.Text & " "
            Obsluha.LabelClen.Text = Obsluha.LabelClen.Text & PrijmeniTextBox.Text
            If Trim(TitulZaTextBox.Text) <> "" Then Obsluha.LabelClen.Text = Obsluha.LabelClen.Text & ", " & TitulZaTextBox.Text
            ' Street and house number are always added, joined by a space. City and postcode are
            ' added only when non-blank, for example "Hlavni 12, Brno, 60200".
            Obsluha.LabelAdresa.Text = Obsluha.LabelAdresa.Text & UliceTextBox.Text & " " & CPTextBox.Text
            If Trim(MestoTextBox.Text) <> "" Then Obsluha.LabelAdresa.Text = Obsluha.LabelAdresa.Text & ", " & MestoTextBox.Text
            If Trim(PSCTextBox.Text) <> "" Then Obsluha.LabelAdresa.Text = Obsluha.LabelAdresa.Text & ", " & PSCTextBox.Text
            ' This connection serves the Nastaveni and Brigady queries. The Povolenky query uses
            ' CleniTableAdapter.Connection instead. DataAdapter.Fill opens and closes a closed
            ' connection by itself.
            Dim Spojeni As New OleDb.OleDbConnection
            Dim Provider, DatabZdroj As String
            Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
            DatabZdroj = "Data Source = " & AdresaDatabaze
            Spojeni.ConnectionString = Provider & DatabZdroj
            ' Each year from 2015 to 2020 checks the stamp checkbox of the year before; other
            ' years add no stamp text. This assignment replaces the label text, while every later
            ' step appends to it.
            Select Case Letopocet
                Case 2015
                    If Not Znamka2014CheckBox.Checked Then Obsluha.LabelPlneniPovinnosti.Text = "nezaplacena členská známka za rok 2014, "
                Case 2016
                    If Not Znamka2015CheckBox.Checked Then Obsluha.LabelPlneniPovinnosti.Text = "nezaplacena členská známka za rok 2015, "
                Case 2017
                    If Not Znamka2016CheckBox.Checked Then Obsluha.LabelPlneniPovinnosti.Text = "nezaplacena členská známka za rok 2016, "
                Case 2018
                    If Not Znamka2017CheckBox.Checked Then Obsluha.LabelPlneniPovinnosti.Text = "nezaplacena členská známka za rok 2017, "
                Case 2019
                    If Not Znamka2018CheckBox.Checked Then Obsluha.LabelPlneniPovinnosti.Text = "nezaplacena členská známka za rok 2018, "
                Case 2020
                    If Not Znamka2019CheckBox.Checked Then Obsluha.LabelPlneniPovinnosti.Text = "nezaplacena členská známka za rok 2019, "
            End Select
            ' Lists the previous year's permits that have Vraceno = 0, by coupon number. With
            ' Letopocet 2017 and coupons 45 and 78, the text gets the heading followed by "45, 78,
            ' ".
            If Letopocet > 2014 Then
                Dim RychloktSt2 As OleDb.OleDbDataAdapter
                Dim RychloktDT2 As DataTable
                Dim i As Integer
                RychloktSt2 = New OleDb.OleDbDataAdapter("SELECT Kupon FROM Povolenky" & Letopocet - 1 & " WHERE IDClena = " & CLng(CisloLegitimaceLabel.Text) & " AND Vraceno = 0", CleniTableAdapter.Connection)
                RychloktDT2 = New DataTable
                RychloktSt2.Fill(RychloktDT2)
                ' The heading is added only when at least one row came back, so a clean record
                ' adds nothing here.
                If RychloktDT2.Rows.Count > 0 Then Obsluha.LabelPlneniPovinnosti.Text = Obsluha.LabelPlneniPovinnosti.Text & "nevráceny výkazy úlovků z povolenek č.kuponu: "
                For i = 0 To RychloktDT2.Rows.Count - 1
                    Obsluha.LabelPlneniPovinnosti.Text = Obsluha.LabelPlneniPovinnosti.Text & RychloktDT2.Rows(i)("Kupon").ToString & ", "
                Next
            End If
            Dim Tabulka As OleDb.OleDbDataAdapter
            Dim TabulkaDT As DataTable
            ' Only row 0 of Nastaveni is read, so that table must hold at least one row for the
            ' hours lookup to work.
            Tabulka = New OleDb.OleDbDataAdapter("SELECT * FROM Nastaveni", Spojeni)
            TabulkaDT = New DataTable
            Tabulka.Fill(TabulkaDT)
            ' Starting from 0 means a combo value with no matching case, or a year outside
            ' 2015–2020, requires no hours. In that case the shortfall check below never reports
            ' anything.
            BrigadniPovinnost = 0
            ' The column is chosen from the previous year's category and year suffix. For example,
            ' Letopocet 2016 with "Důchodce" reads Duchodce2015. The combo text must match a case
            ' label exactly.
            Select Case Letopocet
                Case 2015
                    Select Case BrigadniOmezeni2014ComboBox.Text 'stanovení povinných brigádních hodin
                        Case "Žádné" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zadne2014"))
                        Case "Invalida" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Invalida2014"))
                        Case "ZTP" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("ZTP2014"))
                        Case "Důchodce" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Duchodce2014"))
                        Case "Sponzor" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Sponzor2014"))
                        Case "Funkcionář" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Funkcionar2014"))
                        Case "Dítě" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dite2014"))
                        Case "Žena" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zena2014"))
                        Case "Dorost" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dorost2014"))
                    End Select
                Case 2016
                    Select Case BrigadniOmezeni2015ComboBox.Text 'stanovení povinných brigádních hodin
                        Case "Žádné" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zadne2015"))
                        Case "Invalida" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Invalida2015"))
                        Case "ZTP" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("ZTP2015"))
                        Case "Důchodce" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Duchodce2015"))
                        Case "Sponzor" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Sponzor2015"))
                        Case "Funkcionář" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Funkcionar2015"))
                        Case "Dítě" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dite2015"))
                        Case "Žena" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zena2015"))
                        Case "Dorost" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dorost2015"))
                    End Select
                Case 2017
                    Select Case BrigadniOmezeni2016ComboBox.Text 'stanovení povinných brigádních hodin
                        Case "Žádné" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zadne2016"))
                        Case "Invalida" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Invalida2016"))
                        Case "ZTP" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("ZTP2016"))
                        Case "Důchodce" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Duchodce2016"))
                        Case "Sponzor" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Sponzor2016"))
                        Case "Funkcionář" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Funkcionar2016"))
                        Case "Dítě" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dite2016"))
                        Case "Žena" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zena2016"))
                        Case "Dorost" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dorost2016"))
                    End Select
                Case 2018
                    Select Case BrigadniOmezeni2017ComboBox.Text 'stanovení povinných brigádních hodin
                        Case "Žádné" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zadne2017"))
                        Case "Invalida" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Invalida2017"))
                        Case "ZTP" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("ZTP2017"))
                        Case "Důchodce" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Duchodce2017"))
                        Case "Sponzor" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Sponzor2017"))
                        Case "Funkcionář" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Funkcionar2017"))
                        Case "Dítě" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dite2017"))
                        Case "Žena" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zena2017"))
                        Case "Dorost" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dorost2017"))
                    End Select
                Case 2019
                    Select Case BrigadniOmezeni2018ComboBox.Text 'stanovení povinných brigádních hodin
                        Case "Žádné" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zadne2018"))
                        Case "Invalida" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Invalida2018"))
                        Case "ZTP" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("ZTP2018"))
                        Case "Důchodce" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Duchodce2018"))
                        Case "Sponzor" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Sponzor2018"))
                        Case "Funkcionář" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Funkcionar2018"))
                        Case "Dítě" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dite2018"))
                        Case "Žena" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zena2018"))
                        Case "Dorost" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dorost2018"))
                    End Select
                Case 2020
                    Select Case BrigadniOmezeni2019ComboBox.Text 'stanovení povinných brigádních hodin
                        Case "Žádné" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zadne2019"))
                        Case "Invalida" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Invalida2019"))
                        Case "ZTP" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("ZTP2019"))
                        Case "Důchodce" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Duchodce2019"))
                        Case "Sponzor" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Sponzor2019"))
                        Case "Funkcionář" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Funkcionar2019"))
                        Case "Dítě" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dite2019"))
                        Case "Žena" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Zena2019"))
                        Case "Dorost" : BrigadniPovinnost = CInt(TabulkaDT.Rows(0)("Dorost2019"))
                    End Select
            End Select
            ' Adds up the member's Hodiny in the previous year's Brigady table. J is a Single, so
            ' fractional hours add up.
            If Letopocet > 2014 Then 'dotaz do databáze brigád předchozího roku
                Dim JBrigadaSt As OleDb.OleDbDataAdapter
                Dim JBrigadaDT As DataTable
                Dim J As Single
                Dim i As Integer
                JBrigadaSt = New OleDb.OleDbDataAdapter("SELECT Hodiny FROM Brigady" & Letopocet - 1 & " WHERE IDClena = " & CLng(CisloLegitimaceLabel.Text), Spojeni)
                JBrigadaDT = New DataTable
                JBrigadaSt.Fill(JBrigadaDT)
                J = 0
                For i = 0 To JBrigadaDT.Rows.Count - 1
                    J = J + JBrigadaDT.Rows(i)("Hodiny")
                Next
                ' Example: 10 required hours and rows of 4 and 3.5 give J = 7.5, so "nesplněný
                ' počet brigádních hodin: 2.5" is appended. With no rows, J stays 0 and the full
                ' requirement is reported.
                If BrigadniPovinnost > J Then Obsluha.LabelPlneniPovinnosti.Text = Obsluha.LabelPlneniPovinnosti.Text & "nesplněný počet brigádních hodin: " & BrigadniPovinnost - J
            End If
            ' Trim means a label holding only whitespace still counts as nothing found. In that
            ' case it shows "Splněno" in green; otherwise it turns orange-red.
            If Trim(Obsluha.LabelPlneniPovinnosti.Text) = "" Then
                Obsluha.LabelPlneniPovinnosti.Text = "Splněno"
                Obsluha.LabelPlneniPovinnosti.ForeColor = Color.ForestGreen
            Else
                Obsluha.LabelPlneniPovinnosti.ForeColor = Color.OrangeRed
            End If
            ' Closing comes last so that every control on this card has been read before it goes
            ' away.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the issuer text to at most 50 characters. Setting Text raises TextChanged again, but
    ''' the length is then 50, so it does not trim a second time.
    ''' </summary>
    Private Sub ListekVydalComboBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles ListekVydalComboBox.TextChanged
        Try
            If Len(ListekVydalComboBox.Text) > 50 Then
                ' Mid from position 1 for 50 characters keeps the first 50. For example, a
                ' 53-character paste loses its last 3 characters.
                ListekVydalComboBox.Text = Mid(ListekVydalComboBox.Text, 1, 50)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Setting Handled discards every typed character, so the text changes only by choosing from
    ''' the list. The handlers below repeat this for each year's combo boxes.
    ''' </summary>
    Private Sub Skupina2014ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Skupina2014ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub VekovaSkupina2014ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles VekovaSkupina2014ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub StavClenstvi2014ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StavClenstvi2014ComboBox.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The brigade-hours lookup matches this text by exact string, so blocking keystrokes keeps it
    ''' to values the case labels can recognise.
    ''' </summary>
    Private Sub BrigadniOmezeni2014ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles BrigadniOmezeni2014ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Skupina2015ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Skupina2015ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub VekovaSkupina2015ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles VekovaSkupina2015ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub StavClenstvi2015ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StavClenstvi2015ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub BrigadniOmezeni2015ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles BrigadniOmezeni2015ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Skupina2016ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Skupina2016ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub VekovaSkupina2016ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles VekovaSkupina2016ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub StavClenstvi2016ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StavClenstvi2016ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub BrigadniOmezeni2016ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles BrigadniOmezeni2016ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Skupina2017ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Skupina2017ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub VekovaSkupina2017ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles VekovaSkupina2017ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub StavClenstvi2017ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StavClenstvi2017ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub BrigadniOmezeni2017ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles BrigadniOmezeni2017ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub Skupina2018ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Skupina2018ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub VekovaSkupina2018ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles VekovaSkupina2018ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub StavClenstvi2018ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StavClenstvi2018ComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub BrigadniOmezeni2018ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles BrigadniOmezeni2018ComboBox.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The same key blocking applies to the 2019 group combo box.
    ''' </summary>
    Private Sub Skupina2019ComboBox_KeyPress_1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Skupina2019ComboBox.KeyPress
        e.Handled = True
    End Sub

End Class
