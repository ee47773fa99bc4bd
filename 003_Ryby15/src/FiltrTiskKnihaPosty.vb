''' <summary>
''' Lets the user pick a date range and a mail direction, then prepares and opens the mail-book
''' report. Button1 parses both text boxes as dates and builds an Access-style SQL query over Posta
''' into the shared SQLTiskKnihaPosty. It also sets the shared NadpisSestavy title and CisloSestavy
''' number, closes this form and shows TiskoveSestavy. The menu handlers only fill the two text
''' boxes with month or quarter bounds in the Letopocet year. The load handler defaults them to the
''' current calendar year.
''' </summary>
Public Class FiltrTiskKnihaPosty

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim DatumOd, DatumDo As Date

        Try
            ' CDate parses with the current culture, so the day-first text the handlers write
            ' needs a day-first culture. If either date fails to parse, the handler shows a
            ' message and returns before any shared variable is changed.
            DatumOd = CDate(TextBox1.Text)
            DatumDo = CDate(TextBox2.Text)
        Catch ex As Exception
            MsgBox("Chybě zadané datum rozsahu výběru (filtru) pošty!")
            Return
        End Try

        ' The always-true ID > 0 condition lets every later filter be appended with a leading AND.
        ' SWITCH turns the Dorucena flag into the Druh label.
        SQLTiskKnihaPosty = "SELECT Doruceno, SWITCH(Dorucena = True, 'Doručená', Dorucena = False, 'Odeslaná') AS Druh, ZpusobDoruceni, Adresa1, Obsah, Postovne FROM Posta Where ID > 0"

        ' When neither radio button is checked, no direction filter is added, so both received and
        ' sent items are listed.
        If RadioButton1.Checked Then SQLTiskKnihaPosty += " AND Dorucena = True AND Odeslana = False"
        If RadioButton2.Checked Then SQLTiskKnihaPosty += " AND Odeslana = True AND Dorucena = False"

        ' Dates inside # literals are written month/day/year whatever the culture, so day 1 of
        ' month 4 becomes 4/1/ followed by the year. Both ends of the range are inclusive.
        SQLTiskKnihaPosty = SQLTiskKnihaPosty & " AND Doruceno >= #" & DatumOd.Month & "/" & DatumOd.Day & "/" & DatumOd.Year & "# AND Doruceno <= #" & DatumDo.Month & "/" & DatumDo.Day & "/" & DatumDo.Year & "#"

        SQLTiskKnihaPosty += " ORDER BY Doruceno"

        ' The title uses the typed text as entered, trimmed, rather than the parsed dates.
        NadpisSestavy = "Kniha pošty za období od " & Trim(TextBox1.Text) & " do " & Trim(TextBox2.Text)
        Me.Close()
        ' CisloSestavy is set before Show, so the report number is in place when TiskoveSestavy
        ' opens.
        CisloSestavy = 2001
        TiskoveSestavy.Show()
    End Sub


    Private Sub FiltrTiskKnihaPosty_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The default range uses today's year rather than Letopocet, which the menu handlers use.
        TextBox1.Text = "1.1." & Year(Today.Date)
        TextBox2.Text = "31.12." & Year(Today.Date)
    End Sub

    ''' <summary>
    ''' Each quarter handler writes the first and last day of that quarter in the Letopocet year.
    ''' The text is parsed again by CDate when Button1 is clicked.
    ''' </summary>
    Private Sub ČtvrtletíToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem.Click
        TextBox1.Text = "1.1." & Letopocet
        TextBox2.Text = "31.3." & Letopocet
    End Sub

    Private Sub ČtvrtletíToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem1.Click
        TextBox1.Text = "1.4." & Letopocet
        TextBox2.Text = "30.6." & Letopocet
    End Sub

    Private Sub ČtvrtletíToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem2.Click
        TextBox1.Text = "1.7." & Letopocet
        TextBox2.Text = "30.9." & Letopocet
    End Sub

    Private Sub ČtvrtletíToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem3.Click
        TextBox1.Text = "1.10." & Letopocet
        TextBox2.Text = "31.12." & Letopocet
    End Sub

    Private Sub LedenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LedenToolStripMenuItem.Click
        TextBox1.Text = "1.1." & Letopocet
        TextBox2.Text = "31.1." & Letopocet
    End Sub

    Private Sub ÚnorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÚnorToolStripMenuItem.Click
        TextBox1.Text = "1.2." & Letopocet
        ' The end of February depends only on whether Letopocet divides by 4: 29 when it does, 28
        ' otherwise.
        If Letopocet Mod 4 = 0 Then
            TextBox2.Text = "29.2." & Letopocet
        Else
            TextBox2.Text = "28.2." & Letopocet
        End If
    End Sub

    Private Sub BřezenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BřezenToolStripMenuItem.Click
        TextBox1.Text = "1.3." & Letopocet
        TextBox2.Text = "31.3." & Letopocet
    End Sub

    Private Sub DubenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DubenToolStripMenuItem.Click
        TextBox1.Text = "1.4." & Letopocet
        TextBox2.Text = "30.4." & Letopocet
    End Sub

    Private Sub KvětenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KvětenToolStripMenuItem.Click
        TextBox1.Text = "1.5." & Letopocet
        TextBox2.Text = "31.5." & Letopocet
    End Sub

    Private Sub ČervenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ČervenToolStripMenuItem.Click
        TextBox1.Text = "1.6." & Letopocet
        TextBox2.Text = "30.6." & Letopocet
    End Sub

    Private Sub ČervenecToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ČervenecToolStripMenuItem.Click
        TextBox1.Text = "1.7." & Letopocet
        TextBox2.Text = "31.7." & Letopocet
    End Sub

    Private Sub SrpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SrpenToolStripMenuItem.Click
        TextBox1.Text = "1.8." & Letopocet
        TextBox2.Text = "31.8." & Letopocet
    End Sub

    Private Sub ZáříToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZáříToolStripMenuItem.Click
        TextBox1.Text = "1.9." & Letopocet
        TextBox2.Text = "30.9." & Letopocet
    End Sub

    Private Sub ŘíjenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ŘíjenToolStripMenuItem.Click
        TextBox1.Text = "1.10." & Letopocet
        TextBox2.Text = "31.10." & Letopocet
    End Sub

    Private Sub ListopadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ListopadToolStripMenuItem.Click
        TextBox1.Text = "1.11." & Letopocet
        TextBox2.Text = "30.11." & Letopocet
    End Sub

    Private Sub ProsinecToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ProsinecToolStripMenuItem.Click
        TextBox1.Text = "1.12." & Letopocet
        TextBox2.Text = "31.12." & Letopocet
    End Sub

   
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Closes without building a query or setting the title or report number.
        Me.Close()
    End Sub

    
End Class
