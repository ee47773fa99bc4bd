''' <summary>
''' Lets the user pick a date range, a direction (received or sent) and an optional text search for
''' mail records, and turns them into an SQL SELECT over the Posta table stored in SQLPosta before
''' opening KnihaPosty. The load handler prefills the current calendar year, and the month and
''' quarter menu items overwrite both date boxes with ranges in the year held in Letopocet. Nothing
''' is built until the continue button is pressed, so the menu items only change the text of the two
''' boxes.
''' </summary>
Public Class FiltrPosty

    ''' <summary>
    ''' The defaults use the year from Today, not Letopocet, so a freshly opened form can show a
    ''' different year than the menu shortcuts produce.
    ''' </summary>
    Private Sub FiltrPosty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'nastavení vychozí hodnoty filtrovacího kriteria
        ComboBox1.Text = "Adresát"

        'v případě nového založení filtru nastav textbox1 na první den v roce
        TextBox1.Text = "1.1." & Year(Today.Date)
        TextBox2.Text = "31.12." & Year(Today.Date)


    End Sub

    'STORNO okna filtru pošty bez akce
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without touching SQLPosta, so whatever query it held before stays as it was.
        Me.Close()
    End Sub
    'POKRAČUJ
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim xDatumUcetniOd, xDatumUcetniDo As Date
        'načíst rozsah účetního období
        Try
            ' Both bounds are parsed with CDate under the current culture; if either text cannot
            ' be parsed, a message is shown and the handler exits before SQLPosta is changed.
            xDatumUcetniOd = CDate(TextBox1.Text)
            xDatumUcetniDo = CDate(TextBox2.Text)
        Catch ex As Exception
            MsgBox("Chybě zadané datum rozsahu výběru (filtru) pošty!")
            Exit Sub
        End Try
        ' ID > 0 is a base condition so every later clause can be appended starting with AND. If
        ' neither RadioButton1 nor RadioButton2 is checked, no direction condition is added and
        ' both kinds of mail are included.
        SQLPosta = "SELECT * FROM Posta Where ID > 0"
        'zjistit typ filtru pošty
        If RadioButton1.Checked = True Then SQLPosta &= " AND Dorucena = True AND Odeslana = False" 'pouze doručená pošta
        If RadioButton2.Checked = True Then SQLPosta &= " AND Odeslana = True AND Dorucena = False" 'pouze odeslaná pošta
        ' The dates are written as # literals in month/day/year order, whatever order the user
        ' typed them in. For example, TextBox2 "31.12." plus year Y becomes #12/31/Y#. Both bounds
        ' are inclusive on Doruceno.
        SQLPosta &= " AND Doruceno >= #" & xDatumUcetniOd.Month & "/" & xDatumUcetniOd.Day & "/" & xDatumUcetniOd.Year & "# AND Doruceno <= #" _
        & xDatumUcetniDo.Month & "/" & xDatumUcetniDo.Day & "/" & xDatumUcetniDo.Year & "#"
        'rozšířené filtrování
        If CheckBox1.Checked = True Then
            ' Empty search text stops here with a message. SQLPosta keeps the partly built query,
            ' and the form stays open.
            If Trim(TextBox3.Text) = "" Then
                MsgBox("Pokud aktivujete filtrování textu v poště, pak musíte zadat hledaný text!")
                Exit Sub
            End If
            ' INSTR(1, field, text)>0 matches when the trimmed text occurs anywhere in the field.
            ' Apostrophes are doubled so they stay inside the quoted literal. Any ComboBox1 value
            ' other than these two adds no text condition.
            Select Case ComboBox1.Text
                Case "Adresát"
                    SQLPosta &= " AND INSTR(1, Adresa1, '" & Replace(Trim(TextBox3.Text), "'", "''") & "')>0"
                Case "Obsah"
                    SQLPosta &= " AND INSTR(1, Obsah, '" & Replace(Trim(TextBox3.Text), "'", "''") & "')>0"
            End Select
        End If
        ' Results are sorted by Doruceno, oldest first.
        SQLPosta &= " ORDER BY Doruceno"

        ' The form closes first, and KnihaPosty is shown with the finished query left in SQLPosta.
        Me.Close()
        KnihaPosty.Show()

    End Sub

    ''' <summary>
    ''' Each menu shortcut from here on fills in the first and last day of a quarter or month in
    ''' Letopocet, as text that Button1 parses later.
    ''' </summary>
    Private Sub ČtvrtletíToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem.Click
        TextBox1.Text = "1.1." & Letopocet
        TextBox2.Text = "31.3." & Letopocet
    End Sub

    Private Sub ČtvrtletíToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem1.Click
        TextBox1.Text = "1.4." & Letopocet
        TextBox2.Text = "30.6." & Letopocet
    End Sub

    Private Sub ČtvrtletíToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem2.Click
        TextBox1.Text = "1.7." & Letopocet
        TextBox2.Text = "30.9." & Letopocet
    End Sub

    Private Sub ČtvrtletíToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČtvrtletíToolStripMenuItem3.Click
        TextBox1.Text = "1.10." & Letopocet
        TextBox2.Text = "31.12." & Letopocet
    End Sub

    Private Sub LedenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedenToolStripMenuItem.Click
        TextBox1.Text = "1.1." & Letopocet
        TextBox2.Text = "31.1." & Letopocet
    End Sub

    Private Sub ÚnorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÚnorToolStripMenuItem.Click
        TextBox1.Text = "1.2." & Letopocet
        ' February ends on the 29th when Letopocet is divisible by 4, otherwise on the 28th.
        If Letopocet Mod 4 = 0 Then
            TextBox2.Text = "29.2." & Letopocet
        Else
            TextBox2.Text = "28.2." & Letopocet
        End If
    End Sub

    Private Sub BřezenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BřezenToolStripMenuItem.Click
        TextBox1.Text = "1.3." & Letopocet
        TextBox2.Text = "31.3." & Letopocet
    End Sub

    Private Sub DubenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DubenToolStripMenuItem.Click
        TextBox1.Text = "1.4." & Letopocet
        TextBox2.Text = "30.4." & Letopocet
    End Sub

    Private Sub KvětenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KvětenToolStripMenuItem.Click
        TextBox1.Text = "1.5." & Letopocet
        TextBox2.Text = "31.5." & Letopocet
    End Sub

    Private Sub ČervenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČervenToolStripMenuItem.Click
        TextBox1.Text = "1.6." & Letopocet
        TextBox2.Text = "30.6." & Letopocet
    End Sub

    Private Sub ČervenecToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČervenecToolStripMenuItem.Click
        TextBox1.Text = "1.7." & Letopocet
        TextBox2.Text = "31.7." & Letopocet
    End Sub

    Private Sub SrpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SrpenToolStripMenuItem.Click
        TextBox1.Text = "1.8." & Letopocet
        TextBox2.Text = "31.8." & Letopocet
    End Sub

    Private Sub ZáříToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZáříToolStripMenuItem.Click
        TextBox1.Text = "1.9." & Letopocet
        TextBox2.Text = "30.9." & Letopocet
    End Sub

    Private Sub ŘíjenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŘíjenToolStripMenuItem.Click
        TextBox1.Text = "1.10." & Letopocet
        TextBox2.Text = "31.10." & Letopocet
    End Sub

    Private Sub ListopadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListopadToolStripMenuItem.Click
        TextBox1.Text = "1.11." & Letopocet
        TextBox2.Text = "30.11." & Letopocet
    End Sub

    Private Sub ProsinecToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProsinecToolStripMenuItem.Click
        TextBox1.Text = "1.12." & Letopocet
        TextBox2.Text = "31.12." & Letopocet
    End Sub
End Class
