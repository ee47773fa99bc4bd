' Fills a guest-permit issuing form from a Jet database and keeps five payment rows in step with a
' payment catalogue for the year in Letopocet. On load, the list of permit issuers goes into
' ComboBox1. The payment catalogue is read into DTCiselnikPlateb, and its descriptions are copied
' into the five ComboBoxText lists. DTCiselnikPlateb is the state these parts share: it is filled
' once in the Load handler and then searched by each row's selection handler, so those handlers
' depend on Load having run. The buttons write today, yesterday or fixed day.month strings ending
' in Letopocet into the date boxes.
Imports System.Data.OleDb

Partial Class VydejHostovskePovolenky
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row n of the payment grid is TextBoxVydejn for the expense and TextBoxPrijemn for the
    ''' income, and only the ComboBoxTextn handler fills them.
    ''' </summary>
    Friend WithEvents TextBoxVydej5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem1 As System.Windows.Forms.TextBox

    'datová tabulka pro výpis dat z CiselnikPlatby
    Dim DTCiselnikPlateb As Data.DataTable
    ''' <summary>
    ''' The connection is never opened here, because OleDbDataAdapter.Fill opens a closed connection
    ''' for the read and closes it again, once per Fill.
    ''' </summary>
    Private Sub VydejHostovskePovolenky_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Výdej povolenek a evidence plateb hosta na rok " & Letopocet
        Dim i As Long
        'deklarace připojení a 2 datových adaptérů k databázi
        Dim Sqlconnection1 As New OleDb.OleDbConnection
        Dim Sqldataadapter1, SqlDataAdapter2 As OleDb.OleDbDataAdapter
        'vzorový řetězec pro přípejení
        Dim Sqlstring As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Sqlstring = Sqlstring & "Data Source = " & AdresaDatabaze
        Sqlconnection1.ConnectionString = Sqlstring
        'čtení z celníku povolenek
        SqlDataAdapter2 = New OleDb.OleDbDataAdapter("SELECT PovolenkuVydal FROM CiselnikPovolenkuVydal", Sqlconnection1)
        Dim DTCiselnikPovolenkuVydal As New Data.DataTable
        SqlDataAdapter2.Fill(DTCiselnikPovolenkuVydal)
        ' Items are added as the raw column values, in the order the query returns them, with no
        ' sorting or duplicate removal.
        For i = 0 To DTCiselnikPovolenkuVydal.Rows.Count - 1
            Me.ComboBox1.Items.Add(DTCiselnikPovolenkuVydal.Rows(i).Item("PovolenkuVydal"))
        Next
        'čtení z celníku plateb daný rok
        Sqldataadapter1 = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPlatby WHERE PlatnostRok = ? ORDER BY TextPopis", Sqlconnection1)
        Sqldataadapter1.SelectCommand.Parameters.AddWithValue("PlatnostRok", Letopocet)
        DTCiselnikPlateb = New Data.DataTable
        Sqldataadapter1.Fill(DTCiselnikPlateb)
        ' The same description list goes into every row's combo, so any catalogue entry can be
        ' chosen in any of the five rows.
        For i = 0 To DTCiselnikPlateb.Rows.Count - 1
            Me.ComboBoxText1.Items.Add(DTCiselnikPlateb.Rows(i).Item("TextPopis"))
            Me.ComboBoxText2.Items.Add(DTCiselnikPlateb.Rows(i).Item("TextPopis"))
            Me.ComboBoxText3.Items.Add(DTCiselnikPlateb.Rows(i).Item("TextPopis"))
            Me.ComboBoxText4.Items.Add(DTCiselnikPlateb.Rows(i).Item("TextPopis"))
            Me.ComboBoxText5.Items.Add(DTCiselnikPlateb.Rows(i).Item("TextPopis"))
        Next
        'výchozí nastavení
        Me.ComboBoxText1.Text = "---"
        Me.ComboBoxText2.Text = "---"
        Me.ComboBoxText3.Text = "---"
        Me.ComboBoxText4.Text = "---"
        Me.ComboBoxText5.Text = "---"
        'předvolení aktuálního data
        Me.TextBoxDatum.Text = Today.Date

        'pokus o obnovení naposled zvoleného vydavatele povolenky
        Try
            ' Any exception from restoring the remembered issuer is swallowed so the form still
            ' opens.
            Me.ComboBox1.Text = PametPovolenkuVydal
        Catch ex As Exception
            'NOP
        End Try

    End Sub
    ''' <summary>
    ''' Finds the catalogue row whose TextPopis equals the chosen text by scanning every row without
    ''' stopping early, so with duplicate descriptions the last match wins. Pohyb equal to "Příjem"
    ''' puts Castka into the income box and 0 into expense; any other Pohyb does the reverse. For
    ''' example, Castka 150 with Pohyb "Příjem" gives income "150.00" and expense "0". If the text
    ''' matches no row, both boxes keep their previous values.
    ''' </summary>
    Private Sub ComboBoxText1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText1.SelectedIndexChanged
        'při prázdné volbě a reset
        If Me.ComboBoxText1.Text = "---" Then
            Me.TextBoxVydej1.Text = "0"
            Me.TextBoxPrijem1.Text = "0"
            ' Clearing the row also unchecks its checkbox, so an empty row is never left marked.
            Me.CheckBox1.Checked = False
        Else
            Dim i As Long
            For i = 0 To DTCiselnikPlateb.Rows.Count - 1
                If Me.ComboBoxText1.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    'příjem
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        Me.TextBoxVydej1.Text = "0"
                        ' Format with "0.00" always shows two decimals, using the current
                        ' culture's decimal separator.
                        Me.TextBoxPrijem1.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        'výdej
                    Else
                        Me.TextBoxVydej1.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        Me.TextBoxPrijem1.Text = "0"
                    End If

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as row 1 but for row 2's controls. The five handlers are copies, so a change to
    ''' one must be made in all.
    ''' </summary>
    Private Sub ComboBoxText2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText2.SelectedIndexChanged
        'při prázdné volbě a reset
        If Me.ComboBoxText2.Text = "---" Then
            Me.TextBoxVydej2.Text = "0"
            Me.TextBoxPrijem2.Text = "0"
            Me.CheckBox2.Checked = False
        Else
            Dim i As Long
            For i = 0 To DTCiselnikPlateb.Rows.Count - 1
                If Me.ComboBoxText2.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    'příjem
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        Me.TextBoxVydej2.Text = "0"
                        Me.TextBoxPrijem2.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        'výdej
                    Else
                        Me.TextBoxVydej2.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        Me.TextBoxPrijem2.Text = "0"
                    End If

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Row 3 version of the catalogue lookup, writing to TextBoxVydej3, TextBoxPrijem3 and
    ''' CheckBox3.
    ''' </summary>
    Private Sub ComboBoxText3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText3.SelectedIndexChanged
        'při prázdné volbě a reset
        If Me.ComboBoxText3.Text = "---" Then
            Me.TextBoxVydej3.Text = "0"
            Me.TextBoxPrijem3.Text = "0"
            Me.CheckBox3.Checked = False
        Else
            Dim i As Long
            For i = 0 To DTCiselnikPlateb.Rows.Count - 1
                If Me.ComboBoxText3.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    'příjem
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        Me.TextBoxVydej3.Text = "0"
                        Me.TextBoxPrijem3.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        'výdej
                    Else
                        Me.TextBoxVydej3.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        Me.TextBoxPrijem3.Text = "0"
                    End If

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Row 4 version of the catalogue lookup, writing to TextBoxVydej4, TextBoxPrijem4 and
    ''' CheckBox4.
    ''' </summary>
    Private Sub ComboBoxText4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText4.SelectedIndexChanged
        'při prázdné volbě a reset
        If Me.ComboBoxText4.Text = "---" Then
            Me.TextBoxVydej4.Text = "0"
            Me.TextBoxPrijem4.Text = "0"
            Me.CheckBox4.Checked = False
        Else
            Dim i As Long
            For i = 0 To DTCiselnikPlateb.Rows.Count - 1
                If Me.ComboBoxText4.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    'příjem
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        Me.TextBoxVydej4.Text = "0"
                        Me.TextBoxPrijem4.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        'výdej
                    Else
                        Me.TextBoxVydej4.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        Me.TextBoxPrijem4.Text = "0"
                    End If

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Row 5 version of the catalogue lookup, writing to TextBoxVydej5, TextBoxPrijem5 and
    ''' CheckBox5.
    ''' </summary>
    Private Sub ComboBoxText5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText5.SelectedIndexChanged
        'při prázdné volbě a reset
        If Me.ComboBoxText5.Text = "---" Then
            Me.TextBoxVydej5.Text = "0"
            Me.TextBoxPrijem5.Text = "0"
            Me.CheckBox5.Checked = False
        Else
            Dim i As Long
            For i = 0 To DTCiselnikPlateb.Rows.Count - 1
                If Me.ComboBoxText5.Text = DTCiselnikPlateb.Rows(i).Item("TextPopis") Then
                    'příjem
                    If DTCiselnikPlateb.Rows(i).Item("Pohyb") = "Příjem" Then
                        Me.TextBoxVydej5.Text = "0"
                        Me.TextBoxPrijem5.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        'výdej
                    Else
                        Me.TextBoxVydej5.Text = Format(DTCiselnikPlateb.Rows(i).Item("Castka"), "0.00")
                        Me.TextBoxPrijem5.Text = "0"
                    End If

                End If
            Next
        End If
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        'aktuální čas
        Me.TextBoxDatum.Text = Today.Date
    End Sub

    ''' <summary>
    ''' DateAdd with "d" and -1 steps back one calendar day, so on the first of a month it gives the
    ''' last day of the previous month.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        'včera
        Me.TextBoxDatum.Text = DateAdd("d", -1, Today.Date)
    End Sub

    ''' <summary>
    ''' Button3 and Button4 set the first and second "valid from" box to today in the culture date
    ''' format.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.TextBoxPlatiOd1.Text = Today.Date
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.TextBoxPlatiOd2.Text = Today.Date
    End Sub

    ''' <summary>
    ''' The fixed dates are built as text, day.month. followed by Letopocet, so they always use dot
    ''' order whatever the culture, and nothing checks them as dates.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.TextBoxPlatiOd1.Text = "1.1." & Letopocet
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.TextBoxPlatiOd2.Text = "1.1." & Letopocet
    End Sub
    ''' <summary>
    ''' Same pattern as Button1 and Button6, writing the 16.4. start date into the first "valid
    ''' from" box; Button5 does the same for the second.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.TextBoxPlatiOd1.Text = "16.4." & Letopocet
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.TextBoxPlatiOd2.Text = "16.4." & Letopocet
    End Sub

    ''' <summary>
    ''' Button24 and Button21 end validity on 30.11., while Button23 and Button20 end it on 31.12.,
    ''' all of Letopocet.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Me.TextBoxPlatiDo1.Text = "30.11." & Letopocet
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Me.TextBoxPlatiDo2.Text = "30.11." & Letopocet
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Me.TextBoxPlatiDo1.Text = "31.12." & Letopocet
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.TextBoxPlatiDo2.Text = "31.12." & Letopocet
    End Sub

    ''' <summary>
    ''' Enter or Right Arrow jumps to TextBox4 with its text selected. Left Arrow keeps focus in
    ''' TextBox1 and reselects its whole text.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            Me.TextBox4.Focus()
            Me.TextBox4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            Me.TextBox1.Focus()
            Me.TextBox1.SelectAll()
        End If
    End Sub
End Class
