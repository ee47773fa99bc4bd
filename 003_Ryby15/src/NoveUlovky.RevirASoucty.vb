' Handles keyboard navigation, live validation and the database look-ups for the form where a
' permit coupon's district, sub-district, attendance count and per-species count (Ks) and weight
' (Kg) entries are typed. KeyDown handlers chain the boxes so Enter or the arrow keys walk the
' grid, and each jump selects the target's whole text so typing overwrites it. The district,
' sub-district and attendance boxes colour themselves red or white on every change and then call
' TestKuponu, while every Ks or Kg change calls SouctyRyb. The form's open and save paths read or
' set the Vraceno flag of the coupon's row in the year-suffixed Povolenky table, and the save
' paths close this form and show KuponPovolenky.
Partial Public Class NoveUlovky
    Inherits System.Windows.Forms.Form

#Region "Přesunutí focusu při stisku klávesy enter nebo šipky vpravo, dolů, vlevo a nahoru"
    ''' <summary>
    ''' From a row's weight box, Enter, Right or Down moves to the next row's count box (UhorKs),
    ''' and Left or Up moves back to this row's own count box. Select(0, length) highlights the
    ''' whole text, so the next keystroke replaces the old value instead of appending to it.
    ''' </summary>
    Private Sub SumecKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SumecKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            UhorKsTextBox.Focus()
            UhorKsTextBox.Select(0, UhorKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            SumecKsTextBox.Focus()
            SumecKsTextBox.Select(0, SumecKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to PObecnyKs and backward keys go to UhorKs. The two If blocks test keys
    ''' that do not overlap, so at most one of them moves focus.
    ''' </summary>
    Private Sub UhorKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UhorKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PObecnyKsTextBox.Focus()
            PObecnyKsTextBox.Select(0, PObecnyKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            UhorKsTextBox.Focus()
            UhorKsTextBox.Select(0, UhorKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Forward keys go to PDuhovyKs and backward keys go back to this row's PObecnyKs.
    ''' </summary>
    Private Sub PObecnyKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PObecnyKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PDuhovyKsTextBox.Focus()
            PDuhovyKsTextBox.Select(0, PDuhovyKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PObecnyKsTextBox.Focus()
            PObecnyKsTextBox.Select(0, PObecnyKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to LipanKs and backward keys return to PDuhovyKs.
    ''' </summary>
    Private Sub PDuhovyKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PDuhovyKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            LipanKsTextBox.Focus()
            LipanKsTextBox.Select(0, LipanKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PDuhovyKsTextBox.Focus()
            PDuhovyKsTextBox.Select(0, PDuhovyKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to SivenKs and backward keys return to LipanKs.
    ''' </summary>
    Private Sub LipanKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LipanKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            SivenKsTextBox.Focus()
            SivenKsTextBox.Select(0, SivenKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            LipanKsTextBox.Focus()
            LipanKsTextBox.Select(0, LipanKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to BolenKs and backward keys return to SivenKs.
    ''' </summary>
    Private Sub SivenKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SivenKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            BolenKsTextBox.Focus()
            BolenKsTextBox.Select(0, BolenKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            SivenKsTextBox.Focus()
            SivenKsTextBox.Select(0, SivenKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to MarenaKs and backward keys return to MarenaKs's predecessor on this row,
    ''' BolenKs.
    ''' </summary>
    Private Sub BolenKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BolenKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            MarenaKsTextBox.Focus()
            MarenaKsTextBox.Select(0, MarenaKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            BolenKsTextBox.Focus()
            BolenKsTextBox.Select(0, BolenKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to HlavatkaKs and backward keys return to MarenaKs.
    ''' </summary>
    Private Sub MarenaKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MarenaKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            HlavatkaKsTextBox.Focus()
            HlavatkaKsTextBox.Select(0, HlavatkaKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            MarenaKsTextBox.Focus()
            MarenaKsTextBox.Select(0, MarenaKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to AmurKs and backward keys return to HlavatkaKs.
    ''' </summary>
    Private Sub HlavatkaKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HlavatkaKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            AmurKsTextBox.Focus()
            AmurKsTextBox.Select(0, AmurKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            HlavatkaKsTextBox.Focus()
            HlavatkaKsTextBox.Select(0, HlavatkaKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to TolstolobikKs and backward keys return to AmurKs.
    ''' </summary>
    Private Sub AmurKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AmurKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TolstolobikKsTextBox.Focus()
            TolstolobikKsTextBox.Select(0, TolstolobikKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            AmurKsTextBox.Focus()
            AmurKsTextBox.Select(0, AmurKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to KarasKs and backward keys return to TolstolobikKs.
    ''' </summary>
    Private Sub TolstolobikKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TolstolobikKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KarasKsTextBox.Focus()
            KarasKsTextBox.Select(0, KarasKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TolstolobikKsTextBox.Focus()
            TolstolobikKsTextBox.Select(0, TolstolobikKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to MnikKs and backward keys return to KarasKs.
    ''' </summary>
    Private Sub KarasKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KarasKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            MnikKsTextBox.Focus()
            MnikKsTextBox.Select(0, MnikKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            KarasKsTextBox.Focus()
            KarasKsTextBox.Select(0, KarasKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to JesenKs and backward keys return to MnikKs.
    ''' </summary>
    Private Sub MnikKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MnikKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            JesenKsTextBox.Focus()
            JesenKsTextBox.Select(0, JesenKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            MnikKsTextBox.Focus()
            MnikKsTextBox.Select(0, MnikKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to OstatniKs and backward keys return to JesenKs.
    ''' </summary>
    Private Sub JesenKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JesenKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OstatniKsTextBox.Focus()
            OstatniKsTextBox.Select(0, OstatniKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            JesenKsTextBox.Focus()
            JesenKsTextBox.Select(0, JesenKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Last weight box in this chain: forward keys keep focus here and re-select its own text, so
    ''' the cursor stops at the end of the grid; backward keys go to OstatniKs.
    ''' </summary>
    Private Sub OstatniKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstatniKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OstatniKgTextBox.Focus()
            OstatniKgTextBox.Select(0, OstatniKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            OstatniKsTextBox.Focus()
            OstatniKsTextBox.Select(0, OstatniKsTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Unlike the weight-box handlers above, this count box moves forward to its own row's weight
    ''' box (TloustKg), and Left or Up jumps back to the previous row's weight box (CejnKg).
    ''' </summary>
    Private Sub TloustKsTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TloustKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TloustKgTextBox.Focus()
            TloustKgTextBox.Select(0, TloustKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            CejnKgTextBox.Focus()
            CejnKgTextBox.Select(0, CejnKgTextBox.Text.ToString.Length)
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Shows the district name for the number in RevirTextBox. It opens its own connection string
    ''' from AdresaDatabaze each call, and Fill opens and closes the connection itself. An empty
    ''' result shows the "not found" text instead of a name.
    ''' </summary>
    Private Sub NactiRevir()
        'otevření databáze
        Dim mySqlConnection As New OleDb.OleDbConnection
        Dim provider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim mdbLocation As String = "Data Source = " & AdresaDatabaze
        mySqlConnection.ConnectionString = provider & mdbLocation
        ' CLng succeeds here because the only caller reaches this point after the same text
        ' converted to a number between 400000 and 499999. The number is embedded in the SQL text,
        ' not passed as a parameter.
        Dim mySqlDataAdapter As New OleDb.OleDbDataAdapter("SELECT Nazev FROM CiselnikReviru WHERE Cislo = " & CLng(RevirTextBox.Text), mySqlConnection)
        Dim mySqlDatatable As New DataTable
        mySqlDataAdapter.Fill(mySqlDatatable)
        ' Only the first row's Nazev is used if several rows share the number.
        If mySqlDatatable.Rows.Count = 0 Then LabelRevir.Text = "Revír nenalezen" Else LabelRevir.Text = mySqlDatatable.Rows(0).Item("Nazev")
    End Sub

    ''' <summary>
    ''' First box of the header fields: forward keys go to PodrevirTextBox, and Left or Up keeps
    ''' focus here and re-selects the text, since nothing comes before it.
    ''' </summary>
    Private Sub RevirTextBox_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RevirTextBox.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Forward keys go to DochazkyTextBox and backward keys return to RevirTextBox.
    ''' </summary>
    Private Sub PodrevirTextBox_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodrevirTextBox.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.Select(0, DochazkyTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Last header field: forward keys enter the fish grid at KaprKs, and backward keys return to
    ''' PodrevirTextBox.
    ''' </summary>
    Private Sub DochazkyTextBox_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DochazkyTextBox.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KaprKsTextBox.Focus()  'v pozadí se focus přenese na ksTextBox u 1. řádku
            KaprKsTextBox.Select(0, KaprKsTextBox.Text.ToString.Length)  'a vyznačí ho
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke. Text that cannot convert (empty, letters, too large for Long)
    ''' leaves cislorev at 0, which falls outside the accepted range and paints the box red.
    ''' </summary>
    Private Sub RevirTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevirTextBox.TextChanged
        Dim cislorev As Long = 0
        Try : cislorev = RevirTextBox.Text : Catch ex As Exception : End Try
        ' Accepted range is 400000 to 499999 inclusive: 399999 turns red and clears the name
        ' label, while 400000 turns white and triggers the database look-up in NactiRevir.
        If cislorev < 400000 Or cislorev > 499999 Then
            RevirTextBox.BackColor = Color.Red
            LabelRevir.Text = ""
        Else
            RevirTextBox.BackColor = Color.White
            NactiRevir()
        End If
        ' Called whether the number was accepted or not, so TestKuponu sees every change.
        TestKuponu()
    End Sub

    ''' <summary>
    ''' Starts at -1 so any text CInt cannot convert stays negative and turns red; for example an
    ''' empty box or a value beyond the Integer range is caught and left at -1. Zero and positive
    ''' values paint the box white.
    ''' </summary>
    Private Sub PodrevirTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PodrevirTextBox.TextChanged
        Dim cislopodrev As Long = -1
        Try : cislopodrev = CInt(PodrevirTextBox.Text) : Catch ex As Exception : End Try
        If cislopodrev >= 0 Then
            PodrevirTextBox.BackColor = Color.White
        Else
            PodrevirTextBox.BackColor = Color.Red
        End If
        TestKuponu()
    End Sub

    ''' <summary>
    ''' Starts at 0 and requires a value above zero, so an empty box, "0" or unconvertible text all
    ''' turn red, while "3" turns white.
    ''' </summary>
    Private Sub DochazkyTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DochazkyTextBox.TextChanged
        Dim pocetdochazek As Long = 0
        Try : pocetdochazek = CInt(DochazkyTextBox.Text) : Catch ex As Exception : End Try
        If pocetdochazek > 0 Then
            DochazkyTextBox.BackColor = Color.White
        Else
            DochazkyTextBox.BackColor = Color.Red
        End If
        TestKuponu()
    End Sub

    ''' <summary>
    ''' Every count and weight handler from here on does nothing but call SouctyRyb, so any edit in
    ''' any fish box triggers it once per keystroke.
    ''' </summary>
    Private Sub KaprKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KaprKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub KaprKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KaprKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LinKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LinKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CejnKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CejnKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CejnKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CejnKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TloustKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TloustKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TloustKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TloustKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OkounKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkounKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OkounKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkounKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub ParmaKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ParmaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub ParmaKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ParmaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstroretkaKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OstroretkaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstroretkaKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OstroretkaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PodoustevKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PodoustevKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PodoustevKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PodoustevKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub StikaKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StikaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub StikaKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StikaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CandatKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CandatKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CandatKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CandatKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SumecKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SumecKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SumecKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SumecKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub UhorKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UhorKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub UhorKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UhorKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PDuhovyKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PDuhovyKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PDuhovyKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PDuhovyKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LipanKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LipanKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LipanKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LipanKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SivenKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SivenKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SivenKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SivenKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub BolenKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BolenKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub BolenKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BolenKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MarenaKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarenaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MarenaKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarenaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub HlavatkaKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HlavatkaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub HlavatkaKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HlavatkaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub AmurKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmurKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub AmurKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmurKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TolstolobikKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TolstolobikKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TolstolobikKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TolstolobikKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub KarasKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KarasKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub KarasKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KarasKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MnikKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnikKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MnikKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnikKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub JesenKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JesenKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub JesenKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JesenKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstatniKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OstatniKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstatniKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OstatniKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    ''' <summary>
    ''' Whenever the total-count label's text, after Trim, equals "Err", the three save menu items
    ''' are hidden so nothing can be saved; any other text makes all three visible again.
    ''' </summary>
    Private Sub CelkemKsLabel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CelkemKsLabel.TextChanged
        If Trim(CelkemKsLabel.Text) = "Err" Then
            UložitToolStripMenuItem.Visible = False
            ToolStripMenuItem1.Visible = False
            UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Visible = False
        Else
            UložitToolStripMenuItem.Visible = True
            ToolStripMenuItem1.Visible = True
            UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' On opening, reads the Vraceno flag of the coupon's row from the Povolenky table whose name
    ''' ends with Letopocet.
    ''' </summary>
    Private Sub NoveUlovky_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mySqlConnection As New OleDb.OleDbConnection
        Dim provider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim mdbLocation As String = "Data Source = " & AdresaDatabaze
        mySqlConnection.ConnectionString = provider & mdbLocation
        ' The table name is built by concatenation, while the coupon number goes through the ?
        ' placeholder.
        Dim mySqlDataAdapter As New OleDb.OleDbDataAdapter("SELECT Vraceno FROM Povolenky" & Letopocet & " WHERE Kupon = ?", mySqlConnection)
        ' If() substitutes String.Empty when CisloKuponuPovolenky is Nothing, so the parameter
        ' always has a value.
        mySqlDataAdapter.SelectCommand.Parameters.AddWithValue("Kupon", If(CisloKuponuPovolenky, String.Empty))
        Dim mySqlDatatable As New DataTable
        mySqlDataAdapter.Fill(mySqlDatatable)
        ' Reads the first returned row; when the flag is True the user is only warned and the form
        ' still opens for editing.
        If mySqlDatatable.Rows(0).Item("Vraceno") = True Then MsgBox("POZOR, tato povolenka (výkaz úlovků a docházek) je již označena jako vrácená!")
        RevirTextBox.Focus()
    End Sub


    Private Sub PObecnyKsTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PObecnyKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PObecnyKgTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PObecnyKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    ''' <summary>
    ''' Clearing the sub-district raises its TextChanged, which paints the empty box red and reruns
    ''' TestKuponu, and focus moves there for a new entry.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PodrevirTextBox.Clear()
        PodrevirTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Marks the coupon as returned without entering any catch data.
    ''' </summary>
    Private Sub PrázdnýVýkazToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrázdnýVýkazToolStripMenuItem.Click
        'samotné uložení prázdného výkazu
        Do
            If MsgBox("Označit tuto povolenku za vrácenou?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                If MsgBox("Opravdu nezaznamenat vrácení této povolenky (výkazu úlovků a docházek)?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Exit Sub
                End If
            Else
                Exit Do
            End If
        Loop
        Dim mySqlConnection As New OleDb.OleDbConnection
        Dim provider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim mdbLocation As String = "Data Source = " & AdresaDatabaze
        mySqlConnection.ConnectionString = provider & mdbLocation
        ' The UPDATE is placed in the adapter's SelectCommand, so Fill executes it; the statement
        ' returns no rows and the DataTable stays empty.
        Dim mySqlDataAdapter As New OleDb.OleDbDataAdapter("UPDATE Povolenky" & Letopocet & " SET Vraceno = True WHERE Kupon = ?", mySqlConnection)
        ' Matches on the coupon text shown in LabelKupon, not on CisloKuponuPovolenky as the Load
        ' handler does.
        mySqlDataAdapter.SelectCommand.Parameters.AddWithValue("Kupon", LabelKupon.Text)
        Dim mySqlDatatable As New DataTable
        mySqlDataAdapter.Fill(mySqlDatatable)
        ' The form closes first and the coupon form is shown afterwards.
        Me.Close()
        KuponPovolenky.Show()
    End Sub

    ''' <summary>
    ''' Puts the cursor back in the district box each time this form regains activation, not only
    ''' when it first loads.
    ''' </summary>
    Private Sub NoveUlovky_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RevirTextBox.Focus()
    End Sub

    Private Sub UložitADalšíVýkazBezRS_Click(sender As Object, e As EventArgs) Handles UložitADalšíVýkazBezRS.Click
        ' KlavesaUlovky is set to "5" before TestDat, so the value is in place while TestDat runs.
        KlavesaUlovky = "5"
        TestDat()
        ' On an error the form stays open with the entered values so they can be corrected.
        If CisloChyby <> 0 Then
            Exit Sub
        End If
        ' Reached only when CisloChyby is 0 after TestDat; the form then closes and the coupon
        ' form is shown.
        Me.Close()
        KuponPovolenky.Show()
    End Sub
End Class
