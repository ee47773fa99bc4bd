' Main window of the application, backed by a Jet database file whose path is held in
' AdresaDatabaze. On load it fills the labels with version and licence data, clamps the working
' year Letopocet, and seeds the member-filter flags in ParametrySQLCleni. Most menu handlers just
' open another form, and several first set a shared variable such as CisloSestavy, MenuAkce or
' VolbaPrenosuDat, so the value is in place before that form shows. Before a form opens, the check
' routines confirm that the code tables it needs are not empty. They report the result in the
' shared flag TestCiselniku, which is "A" for pass and "N" for fail, and callers must read that
' flag right after the call. Backup and restore copy the database file as a whole.
Option Strict Off
Option Explicit On
Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the code tables for members one after another, and stops at the first empty one with
    ''' a message and TestCiselniku set to "N". The Fill calls open and close the connection
    ''' themselves, because it is never opened here. The office table CiselnikUrady is checked last
    ''' and only gives a warning: an empty office table still leaves TestCiselniku at "A".
    ''' </summary>
    Private Sub TestCiselnikuClenu()
        Dim Spojeni As New OleDb.OleDbConnection 'Definice připojení k databázi
        Dim Retezec As String
        Dim Tabulka As DataTable
        Dim Adapter As OleDb.OleDbDataAdapter
        Retezec = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Retezec = Retezec & "Data Source = " & AdresaDatabaze
        Spojeni.ConnectionString = Retezec
        ' Starts from a pass, so that a run in which every table has rows ends at "A".
        TestCiselniku = "A"
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikSkupinyClenu", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Skupiny členů! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikRS", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Členové RS (rybářské stráže)! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikMistoPrace", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Brigády - místo práce! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikKontroloval", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Brigády - kontroloval! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikPrace", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Brigády - popis práce! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikPovolenkuVydal", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Povolenku vydal! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikUrady", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            ' Stays "A" on purpose, so that an empty office table does not block the caller.
            TestCiselniku = "A"
            MsgBox("Nemáte naplněný číselník Úřady! Doporučujeme ho doplnit....")
        End If
    End Sub

    ''' <summary>
    ''' Passes only when the payment table has at least one row for the working year. For example,
    ''' with Letopocet 2016 the query becomes "... WHERE PlatnostRok = 2016". The menu handler for
    ''' payment records calls this and checks TestCiselniku before it opens FiltrPlateb.
    ''' </summary>
    Private Sub TestCiselnikuPlateb()
        Dim Spojeni As New OleDb.OleDbConnection 'Definice připojení k databázi
        Dim Retezec As String
        Dim Tabulka As DataTable
        Dim Adapter As OleDb.OleDbDataAdapter
        Retezec = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Retezec = Retezec & "Data Source = " & AdresaDatabaze
        Spojeni.ConnectionString = Retezec
        TestCiselniku = "A"
        ' Letopocet is an integer, so the year is concatenated into the SQL without quotes.
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikPlatby WHERE PlatnostRok = " & Letopocet, Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Platby pro tento rok! Nelze pokračovat....")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the member check, over the three property tables, and stops at the
    ''' first empty one with TestCiselniku set to "N".
    ''' </summary>
    Private Sub TestCiselnikuMajetku()
        Dim Spojeni As New OleDb.OleDbConnection 'Definice připojení k databázi
        Dim Retezec As String
        Dim Tabulka As DataTable
        Dim Adapter As OleDb.OleDbDataAdapter
        Retezec = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Retezec = Retezec & "Data Source = " & AdresaDatabaze
        Spojeni.ConnectionString = Retezec
        TestCiselniku = "A"
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikMajetekSkupiny", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Majetek - Skupiny majetku! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikMajetekOsoby", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Majetek - Odpovědné osoby! Nelze pokračovat....")
            Exit Sub
        End If
        Adapter = New OleDb.OleDbDataAdapter("Select * FROM CiselnikMajetekMista", Spojeni)
        Tabulka = New DataTable
        Adapter.Fill(Tabulka)
        If Tabulka.Rows.Count = 0 Then
            TestCiselniku = "N"
            MsgBox("Nemáte naplněný číselník Majetek - Místa uložení! Nelze pokračovat....")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Compacts the database at AdresaDatabaze: Jet's JRO.JetEngine writes a compacted copy, which then
    ''' replaces the original file.
    ''' </summary>
    Private Sub Komprimuj()
        ' The compacted copy is written beside the database under a temporary extension. The
        ' original file is then deleted and the copy takes its name, so the path in AdresaDatabaze
        ' stays the same.
        Dim Kopie As String = AdresaDatabaze & ".komprimace"
        ' Late binding through CreateObject relies on Option Strict Off. The JRO COM component
        ' must be registered on the machine.
        Dim Jro As Object = CreateObject("JRO.JetEngine")
        Jro.CompactDatabase("PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & AdresaDatabaze, "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & Kopie)
        Kill(AdresaDatabaze)
        Rename(Kopie, AdresaDatabaze)
    End Sub

    ''' <summary>
    ''' The End statement ends the process at once, so FormClosing and similar events of open forms
    ''' are not raised.
    ''' </summary>
    Private Sub KonecToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KonecToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Here and in the other menu handlers, Show uses the VB default form instance, so clicking a
    ''' menu item again reuses the same form rather than creating a new one.
    ''' </summary>
    Private Sub ÚřadyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÚřadyToolStripMenuItem.Click
        CiselnikUrady.Show()
    End Sub

    Private Sub BrigádyMístoPráceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrigádyMístoPráceToolStripMenuItem.Click
        CiselnikMistoPrace.Show()
    End Sub

    Private Sub BrigádyKontrolovalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrigádyKontrolovalToolStripMenuItem.Click
        CiselnikBrigadyKontroloval.Show()
    End Sub

    Private Sub BrigádPopisPráceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrigádPopisPráceToolStripMenuItem.Click
        CiselnikPopisPrace.Show()
    End Sub

    Private Sub SkupinyČlenůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkupinyČlenůToolStripMenuItem.Click
        CiselnikSkupinyClenu.Show()
    End Sub

    ''' <summary>
    ''' Clicking the top-level code-table menu resets the shared counter CislovatPovolenky to 0.
    ''' </summary>
    Private Sub ČíselníkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČíselníkyToolStripMenuItem.Click
        CislovatPovolenky = 0
    End Sub

    Private Sub Hlavni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        ' The window title and version label prefix VerzeProgramu with the major version "15.".
        Me.Text = "Ryby 15." & VerzeProgramu
        LabelVerze.Text = "15." & VerzeProgramu
        lblDatabaze.Text = AdresaDatabaze
        lblLicence.Text = "Držitel licence: " & Trim(LicenceUzivatel) & ", číslo MO: " & LicenceCisloMO
        lblCisloLicence.Text = "Číslo licence: " & Trim(LicenceCislo) & ", licence přidělena dne: " & LicenceDatum
        lblPlatnost.Text = "Platnost licence do konce roku: " & LicenceRokPlatnosti & ", maximální počet karet členů: " & LicencePocetClenuMO
        ' The working year starts from today's date and is clamped into 2012..2020, then capped
        ' again by MaxLetopocet. For example, a system year of 2024 becomes 2020, and if
        ' MaxLetopocet is 2018 it ends at 2018.
        Letopocet = DateAndTime.Year(Today)
        If Letopocet < 2012 Then Letopocet = 2012
        If Letopocet > 2020 Then Letopocet = 2020
        If Letopocet > MaxLetopocet Then Letopocet = MaxLetopocet
        lblLetopocet.Text = Letopocet
        ' The default filter sets flags 1 to 13 to 1 and flags 14 to 26 to 0. Flags 18 and 25 are
        ' then switched back to 1, so this order of steps must be kept.
        For I = 1 To 13 ' číselníky řídící obsah filtru členů
            ParametrySQLCleni(I) = 1
        Next
        For I = 14 To 26 ' číselníky řídící obsah filtru členů
            ParametrySQLCleni(I) = 0
        Next
        ParametrySQLCleni(18) = 1
        ParametrySQLCleni(25) = 1
        ' An empty ParametrSkupina means that no group is chosen when the member filter is first
        ' used.
        ParametrSkupina = ""
    End Sub

    ''' <summary>
    ''' Shows the author's contact details in a message box, with Chr(13) line breaks.
    ''' </summary>
    Private Sub KontaktToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontaktToolStripMenuItem.Click
        MsgBox("Ing.Jan Novák" & Chr(13) & Chr(13) & "e-mail: kontakt@vyvojar.example" & Chr(13) & "www.vyvojar.example")
    End Sub

    Private Sub PovolenkuVydalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PovolenkuVydalToolStripMenuItem.Click
        CiselnikPovolenkuVydal.Show()
    End Sub

    ''' <summary>
    ''' Moves the working year one step back, with 2014 as the floor. The button hides only after a
    ''' click tries to go below 2014. For example, at 2014 a click gives 2013, which is reset to
    ''' 2014, and Button1 is then hidden. The forward button is always shown again because a step
    ''' back leaves room to go forward.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Letopocet = Letopocet - 1
        If Letopocet < 2014 Then
            Letopocet = 2014
            Button1.Visible = False
        End If
        Button2.Visible = True
        lblLetopocet.Text = Letopocet
    End Sub

    ''' <summary>
    ''' Moves the working year one step forward, up to MaxLetopocet. As with the back button,
    ''' Button2 hides only when a click overshoots the limit and the year is pulled back to it, and
    ''' Button1 is shown again every time.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Letopocet = Letopocet + 1
        If Letopocet > MaxLetopocet Then
            Letopocet = MaxLetopocet
            Button2.Visible = False
        End If
        Button1.Visible = True
        lblLetopocet.Text = Letopocet
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        CiselnikBrigadniZatez.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        CiselnikPlateb.Show()
    End Sub

    Private Sub VýdejHostovskéPovolenkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VýdejHostovskéPovolenkyToolStripMenuItem.Click
        VydejHostovskePovolenky.Show()
    End Sub

    ''' <summary>
    ''' The report number is set to 0 before the issued-permits filter opens. The work-brigade
    ''' filter opens with 301 instead.
    ''' </summary>
    Private Sub VydanéPovolenkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VydanéPovolenkyToolStripMenuItem.Click
        CisloSestavy = 0
        FiltrPovolenek.Show()
    End Sub

    Private Sub SestavyPřehleduBrigádToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SestavyPřehleduBrigádToolStripMenuItem.Click
        CisloSestavy = 301
        FiltrBrigad.Show()
    End Sub

    ''' <summary>
    ''' The payment filter opens only if the payment table has rows for the current working year.
    ''' Otherwise TestCiselnikuPlateb has already shown its message.
    ''' </summary>
    Private Sub ZáznamyPlatebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZáznamyPlatebToolStripMenuItem.Click
        TestCiselnikuPlateb()
        If TestCiselniku = "N" Then Exit Sub
        FiltrPlateb.Show()
    End Sub

    ''' <summary>
    ''' MenuAkce "K" marks that the permit coupon form was opened from the return menu item.
    ''' </summary>
    Private Sub VráceníPovolenkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VráceníPovolenkyToolStripMenuItem.Click
        MenuAkce = "K"
        KuponPovolenky.Show()
    End Sub

    Private Sub ČlenovéRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČlenovéRSToolStripMenuItem.Click
        FiltrCiselnikRS.Show()
    End Sub

    Private Sub ZáznamyKontrolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZáznamyKontrolToolStripMenuItem.Click
        FiltrKontrolRS.Show()
    End Sub

    Private Sub VráceníVýkazuÚlovkůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VráceníVýkazuÚlovkůToolStripMenuItem.Click
        FiltrUlovku.Show()
    End Sub

    Private Sub PřestupkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PřestupkyToolStripMenuItem.Click
        FiltrPrestupku.Show()
    End Sub

    Private Sub OdpovědnéOsobyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OdpovědnéOsobyToolStripMenuItem.Click
        CiselnikMajetkuOsoby.Show()
    End Sub

    Private Sub MístaUloženíToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MístaUloženíToolStripMenuItem.Click
        CiselnikMajetkuMista.Show()
    End Sub

    Private Sub SkupinyMajetkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkupinyMajetkuToolStripMenuItem.Click
        CiselnikMajetekSkupiny.Show()
    End Sub

    ''' <summary>
    ''' Copies the live database file to a location the user picks, with a default file name
    ''' offered. Any failure, such as a locked file or a bad path, is caught and shown together with
    ''' the full exception text.
    ''' </summary>
    Private Sub VytvořitZáložníKopiiDatabázeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VytvořitZáložníKopiiDatabázeToolStripMenuItem.Click
        Try
            SaveFileDialog1.FileName = "Data15.mdb"
            SaveFileDialog1.Title = "Žáloha databáze"
            SaveFileDialog1.Filter = "(*.mdb)|*.mdb"
            If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                FileCopy(AdresaDatabaze, SaveFileDialog1.FileName)
                MsgBox("Záloha databáze vytvořena na adrese " & Chr(13) & SaveFileDialog1.FileName)
            Else
                MsgBox("Akce zrušena!")
            End If
        Catch EX As Exception
            MsgBox("Nepodařilo se vytvořit zálohu databáze!" & Chr(13) & EX.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the live database with a chosen backup file. The user must answer Yes to two
    ''' confirmations in a row, and a No to either one leaves the current file untouched. The copy
    ''' goes straight onto AdresaDatabaze, so it can fail if the file is locked; the catch block
    ''' then reports the error.
    ''' </summary>
    Private Sub NačístZáložníKopiiDatabázeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NačístZáložníKopiiDatabázeToolStripMenuItem.Click
        Try
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Připojení databáze"
            OpenFileDialog1.Filter = "(*.mdb)|*.mdb"
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If (MsgBox("VAROVÁNÍ : Touto operací nenávratně ztratíte všechna data aktuální databáze! Opravdu chcete načíst záložní databázi a přepsat jí databázi původní?", MsgBoxStyle.YesNo)) = MsgBoxResult.No Then Exit Sub
                If (MsgBox("POSLEDNÍ VAROVÁNÍ : Opravdu přepsat původní databázi databází ze zálohy?", MsgBoxStyle.YesNo)) = MsgBoxResult.No Then Exit Sub
                FileCopy(OpenFileDialog1.FileName, AdresaDatabaze)
                MsgBox("Načtení záložní databáze dokončeno!")
            Else
                MsgBox("Načtení databáze zrušeno!")
            End If
        Catch EX As Exception
            MsgBox("Nepodařilo se načíst nebo uložit záložní databázi!" & Chr(13) & EX.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Both data-transfer menu items open the same VolbaDat form. VolbaPrenosuDat is set to "N"
    ''' here for loading and to "D" in the next handler for appending.
    ''' </summary>
    Private Sub NačístVybranáDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NačístVybranáDataToolStripMenuItem.Click
        VolbaPrenosuDat = "N"
        VolbaDat.Show()
    End Sub

    Private Sub DoplnitVybranáDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoplnitVybranáDataToolStripMenuItem.Click
        VolbaPrenosuDat = "D"
        VolbaDat.Show()
    End Sub

    ''' <summary>
    ''' The report number is reset to 0 before the extraordinary-catch filter opens, in the same way
    ''' as for the issued-permits filter.
    ''' </summary>
    Private Sub MimořádnéÚlovkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MimořádnéÚlovkyToolStripMenuItem.Click
        CisloSestavy = 0
        FiltrMimoradnychUlovku.Show()
    End Sub

    Private Sub VýměnaLegitimaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VýměnaLegitimaceToolStripMenuItem.Click
        ZmenaLegitimace.Show()
    End Sub

End Class
