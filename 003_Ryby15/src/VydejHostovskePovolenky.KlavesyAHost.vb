' Drives a guest fishing-permit issuing form: arrow and Enter keys move the caret along a fixed
' chain of entry fields, and typing into the combo box is blocked. Three actions query the Access
' database through a Jet OLE DB connection built from AdresaDatabaze. One warns when a guest's
' permit number belongs to a member, and one proposes the next receipt number from the current
' year's Platby table. The menu items pick the current or previous year's Povolenky table via
' Letopocet, store the query in SQLNactiHosta and the year in ZRoku, then open
' NactiHostaPovolenky.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Spire.Barcode

Partial Friend Class VydejHostovskePovolenky
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses on the click handlers below can bind to
    ''' these controls.
    ''' </summary>
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NačístDržitelePovolenkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZLetošníhoRokuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZMinuléhoRokuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxPotisk As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button

#Region "Klávesa Enter a šipky"

    ''' <summary>
    ''' Each KeyDown handler below follows one pattern: Enter or Right moves to the next field, Left
    ''' moves to the previous one. Together they form the chain TextBox4, TextBox3, TextBox2,
    ''' TextBox5 to TextBox8, Kupon1, PlatiOd1, PlatiDo1, Kupon2, PlatiOd2, PlatiDo2, then
    ''' Prijem/Vydej pairs 1 to 5, ending at TextBoxDatum. If a field is added or reordered, both
    ''' neighbours' handlers must be updated or the chain breaks in one direction.
    ''' </summary>
    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyDown
        ' Or is the non-short-circuit operator, but both operands are plain comparisons, so the
        ' result is the same as OrElse.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBox3.Focus()
            ' SelectAll after Focus means the next keystroke replaces the whole existing value
            ' rather than appending to it.
            Me.TextBox3.SelectAll()
        End If
        ' Left from the first field in the chain jumps back to TextBox1, which sits before
        ' TextBox4 in the entry order.
        If e.KeyCode = Keys.Left Then
            Me.TextBox1.Focus()
            Me.TextBox1.SelectAll()
        End If
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBox2.Focus()
            Me.TextBox2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox4.Focus()
            Me.TextBox4.SelectAll()
        End If
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBox5.Focus()
            Me.TextBox5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox3.Focus()
            Me.TextBox3.SelectAll()
        End If
    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBox6.Focus()
            Me.TextBox6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox2.Focus()
            Me.TextBox2.SelectAll()
        End If
    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox6.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBox7.Focus()
            Me.TextBox7.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox5.Focus()
            Me.TextBox5.SelectAll()
        End If
    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox7.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBox8.Focus()
            Me.TextBox8.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox6.Focus()
            Me.TextBox6.SelectAll()
        End If
    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' The last holder field hands off to the first coupon/validity block, so the Kupon,
            ' PlatiOd, PlatiDo triple repeats twice in that order.
            Me.TextBoxKupon1.Focus()
            Me.TextBoxKupon1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox7.Focus()
            Me.TextBox7.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPlatiOd1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiOd1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPlatiDo1.Focus()
            Me.TextBoxPlatiDo1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxKupon1.Focus()
            Me.TextBoxKupon1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxKupon1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxKupon1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPlatiOd1.Focus()
            Me.TextBoxPlatiOd1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox8.Focus()
            Me.TextBox8.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPlatiDo1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiDo1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxKupon2.Focus()
            Me.TextBoxKupon2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPlatiOd1.Focus()
            Me.TextBoxPlatiOd1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxKupon2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxKupon2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPlatiOd2.Focus()
            Me.TextBoxPlatiOd2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPlatiDo1.Focus()
            Me.TextBoxPlatiDo1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPlatiOd2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiOd2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPlatiDo2.Focus()
            Me.TextBoxPlatiDo2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxKupon2.Focus()
            Me.TextBoxKupon2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPlatiDo2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPlatiDo2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' After the second validity date the chain continues into the first income/expense
            ' pair; TextBoxPrijem1's Left key returns here.
            Me.TextBoxPrijem1.Focus()
            Me.TextBoxPrijem1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPlatiOd2.Focus()
            Me.TextBoxPlatiOd2.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The Prijem/Vydej fields alternate: Prijem n goes to Vydej n, and Vydej n goes to Prijem n+1.
    ''' Left always steps back to the field that precedes it in that zigzag.
    ''' </summary>
    Private Sub TextBoxPrijem2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxVydej2.Focus()
            Me.TextBoxVydej2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxVydej1.Focus()
            Me.TextBoxVydej1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPrijem3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxVydej3.Focus()
            Me.TextBoxVydej3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxVydej2.Focus()
            Me.TextBoxVydej2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPrijem4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxVydej4.Focus()
            Me.TextBoxVydej4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxVydej3.Focus()
            Me.TextBoxVydej3.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPrijem5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxVydej5.Focus()
            Me.TextBoxVydej5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxVydej4.Focus()
            Me.TextBoxVydej4.SelectAll()
        End If
    End Sub

    Private Sub TextBoxVydej1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPrijem2.Focus()
            Me.TextBoxPrijem2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPrijem1.Focus()
            Me.TextBoxPrijem1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxVydej2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPrijem3.Focus()
            Me.TextBoxPrijem3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPrijem2.Focus()
            Me.TextBoxPrijem2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxVydej3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPrijem4.Focus()
            Me.TextBoxPrijem4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPrijem3.Focus()
            Me.TextBoxPrijem3.SelectAll()
        End If
    End Sub

    Private Sub TextBoxVydej4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxPrijem5.Focus()
            Me.TextBoxPrijem5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPrijem4.Focus()
            Me.TextBoxPrijem4.SelectAll()
        End If
    End Sub

    Private Sub TextBoxVydej5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVydej5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ' The final Vydej field passes focus to the date field, the last stop in the chain.
            Me.TextBoxDatum.Focus()
            Me.TextBoxDatum.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPrijem5.Focus()
            Me.TextBoxPrijem5.SelectAll()
        End If
    End Sub

    Private Sub TextBoxPrijem1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPrijem1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxVydej1.Focus()
            Me.TextBoxVydej1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxPlatiDo2.Focus()
            Me.TextBoxPlatiDo2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum.KeyDown
        ' At the end of the chain, Enter or Right keeps focus on the date field and reselects its
        ' text instead of moving on.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBoxDatum.Focus()
            Me.TextBoxDatum.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBoxVydej5.Focus()
            Me.TextBoxVydej5.SelectAll()
        End If
    End Sub

#End Region

#Region "ComboBox"

    ''' <summary>
    ''' Marking every KeyPress as handled throws away each typed character, so the combo's text
    ''' cannot be edited by typing. Keys such as the arrows raise KeyDown but not KeyPress, so they
    ''' still move through the list.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        e.Handled = True
    End Sub

#End Region

#Region "Upozornění na stejné číslo legitimace přidělené jinému členu MO"

    ''' <summary>
    ''' Checks whether the permit number typed for a guest in TextBox2 already belongs to a member
    ''' in Cleni. It does this only after the user confirms the explanatory prompt, because a
    ''' matching number would tie the guest's permit to that member.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim Spojeni As OleDbConnection
        Dim Adapter As OleDbDataAdapter
        Dim StringPripojeni As String
        Dim StringDatabaze As String
        Dim Tabulka As DataTable

        ' Answering No exits before any connection object is built, so no database access happens.
        If MsgBox("U hostů je možné zadávat do čísla legitimace číslo 0 (nula). Samozřejmě je možné zadat i skutečné číslo legitimace. Pokud by bylo zadáno číslo shodné s číslem legitimace některého člena vaší MO, byla by mu tato povolenka přiřazena! Chcete ověřit, že toto číslo žádný člen vyší MO nemá?", vbYesNo) = vbNo Then Exit Sub

        Spojeni = New OleDbConnection
        StringPripojeni = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        StringDatabaze = "Data Source = " & AdresaDatabaze
        ' The Jet 4.0 provider string is combined with the database path, so AdresaDatabaze must
        ' point to an Access file.
        Spojeni.ConnectionString = StringPripojeni & StringDatabaze

        ' Jet OLE DB parameters are positional, so the "?" placeholder is filled by the first
        ' parameter added. The name passed to AddWithValue is not used for matching.
        Adapter = New OleDbDataAdapter("SELECT Legitimace, Jmeno, Prijmeni, DatumNarozeni FROM Cleni WHERE Legitimace = ?", Spojeni)
        ' The raw TextBox2 text is passed as the parameter value, and the provider converts it to
        ' the Legitimace column's type when the query runs.
        Adapter.SelectCommand.Parameters.AddWithValue("?", TextBox2.Text)

        Tabulka = New DataTable
        ' Fill opens the closed connection itself and closes it again once the rows are read, so
        ' no explicit Open or Close is needed here.
        Adapter.Fill(Tabulka)

        ' Only the first matching member is reported. If several members share the number, the
        ' rest are not shown.
        If Tabulka.Rows.Count > 0 Then
            MsgBox("POZOR: Toto číslo legitimace má člen vaší MO " & Tabulka.Rows(0)("Jmeno").ToString & " " & Tabulka.Rows(0)("Prijmeni").ToString & ", dat.nar. " & CDate(Tabulka.Rows(0)("DatumNarozeni")))
        End If

    End Sub

#End Region

#Region "Načítání hostů - minulý a letošní rok"

    ''' <summary>
    ''' Builds the guest-holder query for the current year's table. With Letopocet = 2015 it reads
    ''' Povolenky2015. DISTINCT collapses rows whose listed columns are all identical, so a guest
    ''' with several permits appears once unless their details differ.
    ''' </summary>
    Private Sub ZLetošníhoRokuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZLetošníhoRokuToolStripMenuItem.Click
        SQLNactiHosta = "SELECT DISTINCT Drzitel, Legitimace, Adresa, DatumNarozeni, ZMO, ListekCislo, ListekVydal, ListekPlatnost FROM Povolenky" & Letopocet & " WHERE Host = True ORDER BY Drzitel"
        ' SQLNactiHosta and ZRoku are assigned before the empty-form check, so they change even
        ' when loading is then refused.
        ZRoku = Letopocet
        ' Trim makes a holder name made only of spaces count as empty, so such a form is still
        ' accepted for loading.
        If Trim(Me.TextBox1.Text) <> "" Then
            MsgBox("Načíst údaje je možné pouze do prázdného fomuláře (části Držitel povolenky)!")
            Exit Sub
        End If
        ' The default form instance is shown modelessly, so this handler returns immediately while
        ' that form stays open.
        My.Forms.NactiHostaPovolenky.Show()
    End Sub

    Private Sub ZMinuléhoRokuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZMinuléhoRokuToolStripMenuItem.Click
        ' Arithmetic binds tighter than &, so Letopocet - 1 is computed first. With Letopocet =
        ' 2015 the table name becomes Povolenky2014, not a string with "- 1" in it.
        SQLNactiHosta = "SELECT DISTINCT Drzitel, Legitimace, Adresa, DatumNarozeni, ZMO, ListekCislo, ListekVydal, ListekPlatnost FROM Povolenky" & Letopocet - 1 & " WHERE Host = True ORDER BY Drzitel"
        ZRoku = Letopocet - 1
        If Trim(Me.TextBox1.Text) <> "" Then
            MsgBox("Načíst údaje je možné pouze do prázdného fomuláře (části Držitel povolenky)!")
            Exit Sub
        End If
        My.Forms.NactiHostaPovolenky.Show()
    End Sub

#End Region

#Region "Získání posledního čísla dokladu z tabulky Platby"

    ''' <summary>
    ''' Offers to fill TextBoxDoklad with the last stored receipt number plus one, taken from the
    ''' current year's Platby table.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim Spojeni As OleDbConnection = New OleDbConnection
        Dim Adapter As OleDbDataAdapter
        Dim Tabulka As DataTable
        Dim StringPripojeni As String
        Dim StringDatabaze As String

        StringPripojeni = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        StringDatabaze = "Data Source = " & AdresaDatabaze

        Spojeni.ConnectionString = StringPripojeni & StringDatabaze
        ' Sorting by ID descending puts the record with the highest ID in row 0, so that row's
        ' Doklad is treated as the most recent receipt number.
        Adapter = New OleDbDataAdapter("SELECT ID, Doklad FROM Platby" & Letopocet & " ORDER BY ID DESC", Spojeni)

        Tabulka = New DataTable
        Adapter.Fill(Tabulka)

        ' An empty table means there is no previous number to increment. The user is told to enter
        ' one by hand, in the year-plus-five-digit form shown in the message.
        If Tabulka.Rows.Count = 0 Then
            MsgBox("Nelze načíst naposledy uložené číslo dokladu - nebyl ještě žádný uložen nebo poslední uložený záznam neobsahuje číslo dokladu. Číslo generujte ručně. Doporučený formát je RRRRDDDDD - např. 201500001!")
            Exit Sub
        End If

        ' The stored value is shown in the prompt, and it is only incremented if the user answers
        ' Yes.
        If MsgBox("Naposledy uložené číslo dokladu je " & Tabulka.Rows(0).Item("Doklad") & "." & vbNewLine & "Mám vložit číslo o jedničku vyšší?", vbYesNo) = vbYes Then
            Try
                ' CLng parses the stored text as a whole number, so "201500001" becomes 201500002.
                ' The Long result is converted back to text implicitly when assigned to the
                ' TextBox.
                TextBoxDoklad.Text = CLng(Tabulka.Rows(0).Item("Doklad")) + 1
            Catch ex As Exception
                MsgBox("Naposledu uložené číslo dokladu obsahuje nečíselné znaky a nelze proto vygenerovat další číslo dokladu (o jedničku vyšší)!")
            End Try
        End If

    End Sub

#End Region

End Class
