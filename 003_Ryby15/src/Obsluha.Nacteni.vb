' Loads the yearly member handling form and works out each payment line's amount from a
' year-specific price list. On load, two lookup tables are read through one OleDb connection:
' permit issuers fill ComboBox1, and the payment items for Letopocet fill the six description
' combo boxes. Those payment rows stay in DTCiselnikPlateb, where the SelectedIndexChanged
' handlers later look up each row's amount and direction. The load step also checks the state
' fishing licence fields on the KartyClenu form and, if any check fails, hides GroupBox2. Closing
' the form shows ZpracovaniDat and KartyClenu again, at card position PoziceKarty.
Imports System.Data.OleDb

Partial Public Class Obsluha
    Inherits System.Windows.Forms.Form

    ' --------------------------------------------------------------------
    Private Sub Obsluha_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load

        ' Tyto tři řádky musejí jít na prvním místě !!
        Me.Text = "Obsluha člena na rok " & Letopocet
        ' The label for the previous year is Letopocet minus one, so 2015 gives "Za rok 2014".
        LabelRokBrigadLoni.Text = "Za rok " & (Letopocet - 1)
        LabelRokBrigadLetos.Text = "Za rok " & Letopocet
        CheckBoxPrispevky.Text = "rok " & Letopocet & " placeno"


        Dim i As Long
        Dim con As New OleDbConnection

        '-- propojení s databází a naplnění comboboxu PovolenkuVydal z ciselníku
        con.ConnectionString = _
            "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source = " & AdresaDatabaze
        ' The connection is never opened here; each Fill call opens and closes it itself.
        Dim adaptervydal As OleDbDataAdapter
        adaptervydal = New OleDbDataAdapter("SELECT PovolenkuVydal" & _
            " FROM CiselnikPovolenkuVydal", con)
        Dim Tabulkavydal As New DataTable
        adaptervydal.Fill(Tabulkavydal)
        For i = 0 To Tabulkavydal.Rows.Count - 1
            ComboBox1.Items.Add(Tabulkavydal.Rows(i)("PovolenkuVydal"))
        Next

        ' načtení účtových položek ČíselníkPlatby a naplnění vybíracích prvků
        Dim adapterplatby As OleDbDataAdapter
        ' Only items whose PlatnostRok equals Letopocet are loaded, sorted by TextPopis, so all
        ' six combo boxes show the same sorted list.
        adapterplatby = New OleDbDataAdapter("SELECT * FROM" & _
            " CiselnikPlatby WHERE PlatnostRok = " & Letopocet & " ORDER BY TextPopis", con)
        ' DTCiselnikPlateb is kept at form level because the description handlers search it for
        ' Castka and Pohyb by the selected text.
        DTCiselnikPlateb = New DataTable
        adapterplatby.Fill(DTCiselnikPlateb)

        For i = 0 To DTCiselnikPlateb.Rows.Count - 1
            ComboBoxText1.Items.Add(DTCiselnikPlateb.Rows(i)("TextPopis"))
            ComboBoxText2.Items.Add(DTCiselnikPlateb.Rows(i)("TextPopis"))
            ComboBoxText3.Items.Add(DTCiselnikPlateb.Rows(i)("TextPopis"))
            ComboBoxText4.Items.Add(DTCiselnikPlateb.Rows(i)("TextPopis"))
            ComboBoxText5.Items.Add(DTCiselnikPlateb.Rows(i)("TextPopis"))
            ComboBoxText6.Items.Add(DTCiselnikPlateb.Rows(i)("TextPopis"))
        Next

        'Textová pole je třeba naplnit sousobkami
        ComboBoxText1.Text = "---"
        ' "---" is set as plain text and is not a list item; the handlers treat it as "no item"
        ' and reset that line's amounts to zero.
        ComboBoxText2.Text = "---"
        ComboBoxText3.Text = "---"
        ComboBoxText4.Text = "---"
        ComboBoxText5.Text = "---"
        ComboBoxText6.Text = "---"

        ' bez řádků zobrazujících brigády za předchozí rok (v roce 2013 není možné)
        If Letopocet = 2014 Then
            ' This happens only when Letopocet is exactly 2014; every other year shows both
            ' brigade rows.
            LabelRokBrigadLoni.Visible = False
            TextBoxBrigady1.Visible = False
        End If

        ' Kontrola platnosti státní licence
        TextBoxDatum.Text = Today.Date
        ' Chyby starts at 3 and drops by one for each check that passes: the issuer has at least 5
        ' non-blank characters, a licence number is present, and the validity date is today or
        ' later. All three passing gives 0, and the form stays usable.
        Dim Chyby As Integer = 3

        ' If the validity text is not a date, CDate throws and the empty Catch swallows it, so
        ' Chyby stays above zero and the warning is shown.
        Try
            If Len(Trim(KartyClenu.ListekVydalComboBox.Text)) >= 5 Then
                Chyby -= 1
            End If
            If Len(Trim(KartyClenu.ListekCisloTextBox.Text)) > 0 Then
                Chyby -= 1
            End If
            If CDate(KartyClenu.ListekPlatnostTextBox.Text) >= Today.Date Then
                Chyby -= 1
            End If
        Catch Ex As Exception

        End Try
        If Chyby > 0 Then
            ' Hiding GroupBox2 stops permits from being issued to this member.
            GroupBox2.Visible = False
            MsgBox("Byly zjištěny nedostatky v evidenci státního rybářského lístku tohoto člena!" & vbNewLine & _
                "Z tohoto důvodu nebude možné zaevidovat výdej povolenek tomuto členovi," & vbNewLine & _
                "a to až do doby, než zaevidujete jeho platný státní rybářský lístek!")
        End If

        ' Dáme do boxu PovolenkuVydal povolenku, kterou vydal předchozí člen
        Try
            ' This pre-fills the issuer from PametPovolenkuVydal, which holds the value used for
            ' the previous member; any failure is ignored.
            ComboBox1.Text = PametPovolenkuVydal
        Catch Ex As Exception

        End Try

    End Sub

    ' --------------------------------------------------------------------
    Private Sub Button13_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles Button13.Click
        Me.Close()
        ZpracovaniDat.Show()
        ' DoEvents lets pending window messages run before KartyClenu is shown and moved back to
        ' the stored card.
        Application.DoEvents()
        KartyClenu.Show()
        KartyClenu.CleniBindingSource.Position = PoziceKarty
    End Sub

    ' --------------------------------------------------------------------
    Private Sub ComboBoxText1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText1.SelectedIndexChanged

        ' For a real item, every row is scanned; a row whose TextPopis matches puts Castka into
        ' the income box if Pohyb is "Příjem", otherwise into the expense box. For example, Castka
        ' 150 becomes "150.00". If descriptions repeat, the last match wins; if none match, both
        ' boxes stay unchanged.
        If ComboBoxText1.Text = "---" Then
            TextBoxVydej1.Text = "0"
            TextBoxPrijem1.Text = "0"
            CheckBox1.Checked = False
        Else
            For i As Long = 0 To DTCiselnikPlateb.Rows.Count - 1
                If ComboBoxText1.Text = DTCiselnikPlateb.Rows(i)("TextPopis") Then
                    If DTCiselnikPlateb.Rows(i)("Pohyb") = "Příjem" Then
                        TextBoxVydej1.Text = "0"
                        TextBoxPrijem1.Text = Format(DTCiselnikPlateb.Rows(i)("Castka"), "0.00")
                    Else
                        TextBoxVydej1.Text = Format(DTCiselnikPlateb.Rows(i)("Castka"), "0.00")
                        TextBoxPrijem1.Text = "0"
                    End If
                End If
            Next
        End If

    End Sub

    ' --------------------------------------------------------------------
    Private Sub ComboBoxText2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText2.SelectedIndexChanged

        ' Same lookup as line one, applied to the second row's boxes and CheckBox2.
        If ComboBoxText2.Text = "---" Then
            TextBoxVydej2.Text = "0"
            TextBoxPrijem2.Text = "0"
            CheckBox2.Checked = False
        Else
            For i As Long = 0 To DTCiselnikPlateb.Rows.Count - 1
                If ComboBoxText2.Text = DTCiselnikPlateb.Rows(i)("TextPopis") Then
                    If DTCiselnikPlateb.Rows(i)("Pohyb") = "Příjem" Then
                        TextBoxVydej2.Text = "0"
                        TextBoxPrijem2.Text = Format(DTCiselnikPlateb.Rows(i)("Castka"), "0.00")
                    Else
                        TextBoxVydej2.Text = Format(DTCiselnikPlateb.Rows(i)("Castka"), "0.00")
                        TextBoxPrijem2.Text = "0"
                    End If
                End If
            Next
        End If

    End Sub

    ' --------------------------------------------------------------------
    Private Sub ComboBoxText3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxText3.SelectedIndexChanged

        ' Same lookup as line one, applied to the third row's boxes and CheckBox3.
        If ComboBoxText3.Text = "---" Then
            TextBoxVydej3.Text = "0"
            TextBoxPrijem3.Text = "0"
            CheckBox3.Checked = False
        Else
            For i As Long = 0 To DTCiselnikPlateb.Rows.Count - 1
                If ComboBoxText3.Text = DTCiselnikPlateb.Rows(i)("TextPopis") Then
                    If DTCiselnikPlateb.Rows(i)("Pohyb") = "Příjem" Then
                        TextBoxVydej3.Text = "0"
                        TextBoxPrijem3.Text = Format(DTCiselnikPlateb.Rows(i)("Castka"), "0.00")
                    Else
                        TextBoxVydej3.Text = Format(DTCiselnikPlateb.Rows(i)("Castka"), "0.00")
                        TextBoxPrijem3.Text = "0"
                    End If
                End If
            Next
        End If

    End Sub

End Class
