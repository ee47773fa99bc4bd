' Drives keyboard movement and live money totals on the Obsluha form's entry grid. The KeyDown
' handlers chain the text boxes into one order: each coupon row's code, from-date and to-date for
' rows 1 to 4, then the two Brigady boxes, then alternating Prijem and Vydej boxes, ending at
' TextBoxDatum. Enter or Right moves forward and Left moves back, and each move selects the
' target's text so typing replaces it. Every Prijem and Vydej TextChanged handler calls
' SoucetPenez, which re-sums both columns into LabelPrijem and LabelVydej. Coupon-code TextChanged
' handlers fill validity dates from characters of a 12-character code using the year in Letopocet,
' and button handlers propose the next document number from that year's Platby table or open the
' VlozitMRSKodPovolenky dialog for a chosen row.
Imports CrystalDecisions.CrystalReports.Engine
Imports Spire.Barcode
Imports System.Drawing


Partial Public Class Obsluha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter and Right both advance to this row's from-date box. Left stays on this first box and
    ''' reselects its text, because nothing comes before it in the order.
    ''' </summary>
    Private Sub TextBoxKupon1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxKupon1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiOd1.Focus()
            TextBoxPlatiOd1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxKupon1.Focus()
            TextBoxKupon1.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Rows 2 to 4 follow the row 1 pattern, except that Left returns to the previous row's to-date
    ''' box, so the four coupon rows form one continuous chain.
    ''' </summary>
    Private Sub TextBoxKupon2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxKupon2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiOd2.Focus()
            TextBoxPlatiOd2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiDo1.Focus()
            TextBoxPlatiDo1.SelectAll()
        End If
    End Sub
    Private Sub TextBoxKupon3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxKupon3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiOd3.Focus()
            TextBoxPlatiOd3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiDo2.Focus()
            TextBoxPlatiDo2.SelectAll()
        End If
    End Sub
    Private Sub TextBoxKupon4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxKupon4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiOd4.Focus()
            TextBoxPlatiOd4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiDo3.Focus()
            TextBoxPlatiDo3.SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' Each from-date box sits in the middle of its row: forward goes to the same row's to-date
    ''' box, backward to the same row's coupon code.
    ''' </summary>
    Private Sub TextBoxPlatiOd1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiOd1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiDo1.Focus()
            TextBoxPlatiDo1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxKupon1.Focus()
            TextBoxKupon1.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPlatiOd2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiOd2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiDo2.Focus()
            TextBoxPlatiDo2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxKupon2.Focus()
            TextBoxKupon2.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPlatiOd3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiOd3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiDo3.Focus()
            TextBoxPlatiDo3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxKupon3.Focus()
            TextBoxKupon3.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPlatiOd4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiOd4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPlatiDo4.Focus()
            TextBoxPlatiDo4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxKupon4.Focus()
            TextBoxKupon4.SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' The to-date box ends a row, so forward jumps to the next row's coupon code (PlatiDo1 to
    ''' Kupon2) and backward returns to the from-date box.
    ''' </summary>
    Private Sub TextBoxPlatiDo1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiDo1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxKupon2.Focus()
            TextBoxKupon2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiOd1.Focus()
            TextBoxPlatiOd1.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPlatiDo2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiDo2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxKupon3.Focus()
            TextBoxKupon3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiOd2.Focus()
            TextBoxPlatiOd2.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPlatiDo3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiDo3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxKupon4.Focus()
            TextBoxKupon4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiOd3.Focus()
            TextBoxPlatiOd3.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' The last coupon row hands off to the Brigady pair rather than to another coupon box.
    ''' </summary>
    Private Sub TextBoxPlatiDo4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiDo4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxBrigady1.Focus()
            TextBoxBrigady1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiOd4.Focus()
            TextBoxPlatiOd4.SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' Brigady2 leads into the money section at Prijem1. The Brigady1 handler below links back to
    ''' PlatiDo4, closing the chain between the two sections.
    ''' </summary>
    Private Sub TextBoxBrigady2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxBrigady2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPrijem1.Focus()
            TextBoxPrijem1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxBrigady1.Focus()
            TextBoxBrigady1.SelectAll()
        End If
    End Sub
    Private Sub TextBoxBrigady1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxBrigady1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxBrigady2.Focus()
            TextBoxBrigady2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPlatiDo4.Focus()
            TextBoxPlatiDo4.SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' The money boxes are visited in pairs (Prijem1, Vydej1, Prijem2, Vydej2 and so on), so each
    ''' Vydej box advances to the next Prijem box and each Prijem box steps back to the previous
    ''' Vydej box.
    ''' </summary>
    Private Sub TextBoxPrijem1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxVydej1.Focus()
            TextBoxVydej1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxBrigady2.Focus()
            TextBoxBrigady2.SelectAll()
        End If
    End Sub
    Private Sub TextBoxVydej1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPrijem2.Focus()
            TextBoxPrijem2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPrijem1.Focus()
            TextBoxPrijem1.SelectAll()
        End If
    End Sub
    Private Sub TextBoxVydej2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPrijem3.Focus()
            TextBoxPrijem3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPrijem2.Focus()
            TextBoxPrijem2.SelectAll()
        End If
    End Sub
    Private Sub TextBoxVydej3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPrijem4.Focus()
            TextBoxPrijem4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPrijem3.Focus()
            TextBoxPrijem3.SelectAll()
        End If
    End Sub
    Private Sub TextBoxVydej4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPrijem5.Focus()
            TextBoxPrijem5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPrijem4.Focus()
            TextBoxPrijem4.SelectAll()
        End If
    End Sub
    Private Sub TextBoxVydej5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxPrijem6.Focus()
            TextBoxPrijem6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPrijem5.Focus()
            TextBoxPrijem5.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Vydej6 is the last money box, so forward leaves the grid for TextBoxDatum.
    ''' </summary>
    Private Sub TextBoxVydej6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej6.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum.Focus()
            TextBoxDatum.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxPrijem6.Focus()
            TextBoxPrijem6.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Prijem2 to Prijem6 move forward to the Vydej box with the same index and back to the Vydej
    ''' box with the previous index. For example, Left in Prijem3 goes to Vydej2.
    ''' </summary>
    Private Sub TextBoxPrijem2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxVydej2.Focus()
            TextBoxVydej2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxVydej1.Focus()
            TextBoxVydej1.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPrijem3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxVydej3.Focus()
            TextBoxVydej3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxVydej2.Focus()
            TextBoxVydej2.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPrijem4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxVydej4.Focus()
            TextBoxVydej4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxVydej3.Focus()
            TextBoxVydej3.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPrijem5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxVydej5.Focus()
            TextBoxVydej5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxVydej4.Focus()
            TextBoxVydej4.SelectAll()
        End If
    End Sub
    Private Sub TextBoxPrijem6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem6.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxVydej6.Focus()
            TextBoxVydej6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxVydej5.Focus()
            TextBoxVydej5.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' TextBoxDatum ends the chain. Enter or Right keeps focus here and reselects the text, while
    ''' Left returns to Vydej6.
    ''' </summary>
    Private Sub TextBoxDatum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum.Focus()
            TextBoxDatum.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxVydej6.Focus()
            TextBoxVydej6.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Offers the next document number by reading the newest row of the current year's Platby table
    ''' and adding one to its Doklad value.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Dim Pripojeni As New OleDb.OleDbConnection
        Dim MujAdapter As OleDb.OleDbDataAdapter
        Dim ZprovznitRuzne As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim ZprovoznitZdroj As String = "Data Source = " & AdresaDatabaze

        Pripojeni.ConnectionString = ZprovznitRuzne & ZprovoznitZdroj
        ' The table name is built from Letopocet, e.g. Platby2015 when Letopocet holds 2015. ORDER
        ' BY ID DESC puts the highest ID in row 0, and only that row is read below, so the value
        ' offered comes from the latest-inserted row, not from the largest Doklad.
        MujAdapter = New OleDb.OleDbDataAdapter("SELECT ID, Doklad FROM Platby" & Letopocet & " ORDER BY ID DESC", Pripojeni)
        Dim TableCisloDokladu As New DataTable
        ' Fill opens the connection itself when it is closed and closes it again afterwards, so no
        ' explicit Open call is needed here.
        MujAdapter.Fill(TableCisloDokladu)
        ' With no rows there is nothing to increment, so the user is told to enter the number by
        ' hand and TextBoxDoklad is left as it is.
        If TableCisloDokladu.Rows.Count = 0 Then
            MsgBox("Nelze načíst naposledy uložené číslo dokladu - nebyl ještě žádný uložen nebo poslední uložený záznam neobsahuje číslo dokladu. Číslo generujte ručně. Doporučený formát je RRRRDDDDD - např. 201500001!")
            Exit Sub
        End If
        ' Only a Yes answer writes to TextBoxDoklad; No leaves its current text untouched.
        If MsgBox("Naposledy uložené číslo dokladu je " & TableCisloDokladu.Rows(0).Item("Doklad") & "." & vbNewLine & "Mám vložit číslo o jedničku vyšší?", MsgBoxStyle.YesNo) = vbYes Then
            Try
                ' CLng parses the stored value as a whole number, e.g. 201500001 becomes
                ' 201500002. Text with non-digit characters cannot be converted, so it throws and
                ' reaches the Catch.
                TextBoxDoklad.Text = CLng(TableCisloDokladu.Rows(0).Item("Doklad")) + 1
            Catch ex As Exception
                MsgBox("Naposledy uložené číslo dokladu obsahuje nečíselné znaky a nelze proto vygenerovat další číslo dokladu (o jedničku vyšší)! Číslo dokladu vygenerujte ručně!")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' RadekMRS is set before the modal dialog opens, so it holds 1 for as long as
    ''' VlozitMRSKodPovolenky is shown. Button27 to Button29 do the same with 2, 3 and 4.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        RadekMRS = 1
        ' ShowDialog is modal and returns only after the dialog closes, so this handler finishes
        ' after the user is done with it.
        VlozitMRSKodPovolenky.ShowDialog()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        RadekMRS = 2
        VlozitMRSKodPovolenky.ShowDialog()

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        RadekMRS = 3
        VlozitMRSKodPovolenky.ShowDialog()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        RadekMRS = 4
        VlozitMRSKodPovolenky.ShowDialog()
    End Sub

#Region "Součet peněz"

    ''' <summary>
    ''' Recomputes both totals from scratch on every call instead of adjusting by the changed box,
    ''' so the order of edits doesn't matter and clearing a box simply drops it from the sum.
    ''' </summary>
    Private Sub SoucetPenez()
        ' Single holds about seven significant digits; the two-decimal Format at the end rounds
        ' the result for display.
        Dim Prijem As Single = 0
        Dim Vydej As Single = 0
        Try
            ' Blank or whitespace-only boxes are skipped, so an empty field counts as zero instead
            ' of failing the conversion.
            If Len(Trim(TextBoxPrijem1.Text)) > 0 Then
                ' CType from String to Single uses the current culture's decimal separator, and
                ' text that doesn't parse throws.
                Prijem += CType(TextBoxPrijem1.Text, Single)
            End If
            If Len(Trim(TextBoxPrijem2.Text)) > 0 Then
                Prijem += CType(TextBoxPrijem2.Text, Single)
            End If
            If Len(Trim(TextBoxPrijem3.Text)) > 0 Then
                Prijem += CType(TextBoxPrijem3.Text, Single)
            End If
            If Len(Trim(TextBoxPrijem4.Text)) > 0 Then
                Prijem += CType(TextBoxPrijem4.Text, Single)
            End If
            If Len(Trim(TextBoxPrijem5.Text)) > 0 Then
                Prijem += CType(TextBoxPrijem5.Text, Single)
            End If
            If Len(Trim(TextBoxPrijem6.Text)) > 0 Then
                Prijem += CType(TextBoxPrijem6.Text, Single)
            End If

            ' Vydej is summed the same way as Prijem but into its own variable, independently of
            ' the Prijem boxes.
            If Len(Trim(TextBoxVydej1.Text)) > 0 Then
                Vydej += CType(TextBoxVydej1.Text, Single)
            End If
            If Len(Trim(TextBoxVydej2.Text)) > 0 Then
                Vydej += CType(TextBoxVydej2.Text, Single)
            End If
            If Len(Trim(TextBoxVydej3.Text)) > 0 Then
                Vydej += CType(TextBoxVydej3.Text, Single)
            End If
            If Len(Trim(TextBoxVydej4.Text)) > 0 Then
                Vydej += CType(TextBoxVydej4.Text, Single)
            End If
            If Len(Trim(TextBoxVydej5.Text)) > 0 Then
                Vydej += CType(TextBoxVydej5.Text, Single)
            End If
            If Len(Trim(TextBoxVydej6.Text)) > 0 Then
                Vydej += CType(TextBoxVydej6.Text, Single)
            End If
            ' The 0.00 pattern always shows two decimals. For example, Prijem boxes holding 100
            ' and 25.5 give 125.50, shown with the culture's decimal separator.
            LabelPrijem.Text = Format(Prijem, "0.00")
            LabelVydej.Text = Format(Vydej, "0.00")
        Catch ex As Exception
            LabelPrijem.Text = "Err"
            LabelVydej.Text = "Err"
        End Try

    End Sub

    ''' <summary>
    ''' Each Prijem and Vydej box runs the full recount on every text change, including each
    ''' keystroke, so the labels follow typing as it happens.
    ''' </summary>
    Private Sub TextBoxPrijem1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem1.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem2.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem3.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem4.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem5.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxPrijem6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPrijem6.TextChanged
        SoucetPenez()
    End Sub

    ''' <summary>
    ''' The Vydej handlers mirror the Prijem ones; all twelve money boxes feed the same recount.
    ''' </summary>
    Private Sub TextBoxVydej1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej1.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej2.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej3.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej4.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej5.TextChanged
        SoucetPenez()
    End Sub

    Private Sub TextBoxVydej6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVydej6.TextChanged
        SoucetPenez()
    End Sub

#End Region

    Private Sub TextBoxKupon1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKupon1.TextChanged
        ' The dates are filled only when the text is exactly 12 characters long and its fifth
        ' character is 1. Shorter text, such as a code still being typed, leaves the date boxes
        ' alone. And evaluates both sides, but Mid on a string too short returns an empty string
        ' instead of failing.
        If Len(TextBoxKupon1.Text) = 12 And Mid(TextBoxKupon1.Text, 5, 1) = "1" Then
            ' The third character picks the period and is compared as text. Example: a
            ' 12-character code with 4 as the third and 1 as the fifth character sets 16.4. to
            ' 30.11. of the year in Letopocet. Values 0, 8 and 9 match no case and change nothing.
            ' A match overwrites any dates typed earlier.
            Select Case Mid(TextBoxKupon1.Text, 3, 1)
                Case "1", "2", "6" '1.1.-31.12.
                    TextBoxPlatiOd1.Text = "1.1." & Letopocet
                    TextBoxPlatiDo1.Text = "31.12." & Letopocet
                Case "3", "4", "5", "7" '16.4.-30.11.
                    TextBoxPlatiOd1.Text = "16.4." & Letopocet
                    TextBoxPlatiDo1.Text = "30.11." & Letopocet
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same rule as coupon 1, writing into the row 2 date boxes.
    ''' </summary>
    Private Sub TextBoxKupon2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKupon2.TextChanged
        If Len(TextBoxKupon2.Text) = 12 And Mid(TextBoxKupon2.Text, 5, 1) = "1" Then
            Select Case Mid(TextBoxKupon2.Text, 3, 1)
                Case "1", "2", "6" '1.1.-31.12.
                    TextBoxPlatiOd2.Text = "1.1." & Letopocet
                    TextBoxPlatiDo2.Text = "31.12." & Letopocet
                Case "3", "4", "5", "7" '16.4.-30.11.
                    TextBoxPlatiOd2.Text = "16.4." & Letopocet
                    TextBoxPlatiDo2.Text = "30.11." & Letopocet
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same rule for row 3. The dates are written as day.month. followed by the year with no zero
    ''' padding, e.g. 16.4.2015 when Letopocet holds 2015.
    ''' </summary>
    Private Sub TextBoxKupon3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKupon3.TextChanged
        If Len(TextBoxKupon3.Text) = 12 And Mid(TextBoxKupon3.Text, 5, 1) = "1" Then
            Select Case Mid(TextBoxKupon3.Text, 3, 1)
                Case "1", "2", "6" '1.1.-31.12.
                    TextBoxPlatiOd3.Text = "1.1." & Letopocet
                    TextBoxPlatiDo3.Text = "31.12." & Letopocet
                Case "3", "4", "5", "7" '16.4.-30.11.
                    TextBoxPlatiOd3.Text = "16.4." & Letopocet
                    TextBoxPlatiDo3.Text = "30.11." & Letopocet
            End Select
        End If
    End Sub


End Class
