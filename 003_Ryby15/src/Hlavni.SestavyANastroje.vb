' Menu handlers of the main form send the user to tools, filters and print reports. Most follow
' one pattern: an optional code-list check (TestCiselnikuClenu, TestCiselnikuPlateb or
' TestCiselnikuMajetku) returns its verdict in the shared TestCiselniku field, then shared report
' state such as CisloSestavy, NadpisSestavy, PopisSestavy, SQLPovolenky or SQLTiskSumare is
' assigned, and only then is a filter or report form shown. The assignments must therefore stay
' ahead of the Show call. A few handlers do the work themselves: compacting the database, copying
' in a licence file and ending the application, and opening the website or manual with an xdg-open
' fallback.
Imports System.Data.OleDb

Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    Private Sub KartyČlenůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KartyČlenůToolStripMenuItem.Click
        ' The check routine returns nothing and reports through the shared TestCiselniku field, so
        ' the field must be read right after the call; the value "N" stops the handler before any
        ' form opens.
        TestCiselnikuClenu()
        If TestCiselniku = "N" Then Exit Sub
        FiltrClenuSmart.Show()
    End Sub

    Private Sub VyčistitČíselníkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VyčistitČíselníkyToolStripMenuItem.Click
        CisteniCiselniku.Show()

    End Sub

    Private Sub VytvořitExportDatProRaduČRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VytvořitExportDatProRaduČRSToolStripMenuItem.Click
        ' This only warns: for a number such as 7350 the message appears and the export form still
        ' opens, while 6999 or 8000 skip the message. Both comparisons are evaluated, since And
        ' does not short-circuit.
        If LicenceCisloMO >= 7000 And LicenceCisloMO < 8000 Then
            MsgBox("Tento nástroj je určen pro export dat z MO sdružených v jiném ÚS než ÚS Ostrava přímo pro statistiku Rady ČRS! Pro MO sdružené v ÚS Ostrava je určen nástroj Export dat do ÚS Ostrava!")
        End If
        ExportCRSPraha.Show()

    End Sub

    Private Sub KomprimaceDatabázeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KomprimaceDatabázeToolStripMenuItem.Click
        Dim Otazka As MsgBoxResult
        ' Only the Yes answer reaches Komprimuj; No returns before anything is touched. The prompt
        ' asks the user to close forms and reports that show data, because the handler itself
        ' closes nothing.
        Otazka = MsgBox("Tento nástroj vyčistí databázi a tím ji také zkomprimuje." & ControlChars.NewLine & "Během komprimace nesmí být obsah databáze zobrazen na formuláři nebo tiskové sestavě! Z tohoto důvodu uzavřete všechny formuláře a tiskové sestavy!" & ControlChars.NewLine & "Chcete provést komprimaci teď?", vbYesNo)
        If Otazka = vbNo Then Exit Sub
        ' Komprimuj runs on the UI thread, and "Hotovo!" is shown only after it returns. An
        ' exception from it is not caught in this handler.
        Komprimuj()
        MsgBox("Hotovo!")
    End Sub

    Private Sub SeznamyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeznamyToolStripMenuItem.Click
        TestCiselnikuClenu()
        If TestCiselniku = "N" Then Exit Sub
        FiltrTiskClenu.Show()

    End Sub

    Private Sub NesplněnéPovinnostiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NesplněnéPovinnostiToolStripMenuItem.Click
        TestCiselnikuClenu()
        If TestCiselniku = "N" Then Exit Sub
        VolbaNesplnenychPovinnosti.Show()

    End Sub

    Private Sub ZápisBrigádToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZápisBrigádToolStripMenuItem.Click
        ZapisBrigadClenu.Show()

    End Sub

    Private Sub NačístLicenciToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NačístLicenciToolStripMenuItem.Click
        Dim Otazka As MsgBoxResult
        Try
            ' Clearing FileName stops a previous selection from being preselected, and the filter
            ' limits the dialog to files with the .15 extension.
            OpenFileDialog2.FileName = ""
            OpenFileDialog2.Title = "Načtení licence"
            OpenFileDialog2.Filter = "(*.15)|*.15"
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                Otazka = MsgBox("POZOR!" & ControlChars.NewLine & "Načtením licenčních dat nenávratně přepíšete stávající údaje!" & ControlChars.NewLine & "Opravdu načíst?", vbYesNo)
                If Otazka = vbNo Then Exit Sub
                ' The target path cuts the last 10 characters off AdresaDatabaze and appends
                ' "Licence.15". For example, "C:\Ryby\Ryby15.mdb" loses "Ryby15.mdb" and becomes
                ' "C:\Ryby\Licence.15", so the licence lands beside the database only when the
                ' database file name is exactly 10 characters long. A path shorter than 10
                ' characters makes Mid fail, and the Catch below reports it. FileCopy overwrites
                ' an existing licence file.
                FileCopy(OpenFileDialog2.FileName, Mid(AdresaDatabaze, 1, Len(AdresaDatabaze) - 10) & "Licence.15")
                ' End then stops the whole process at once, without raising the closing events of
                ' open forms; the message tells the user to start the program again.
                MsgBox("Načtení licenčních údajů dokončeno!" & ControlChars.NewLine & "Nyní bude aplikace ukončena a bude třeba ji znovu spustit.")
                End
            Else
                MsgBox("Načtení licenčních údajů bylo zrušeno!")
            End If


        Catch ex As Exception
            ' ex.ToString shows the full exception text, including the stack trace, which helps
            ' tell a failed dialog from a failed copy.
            MsgBox("Nepodařilo se načíst nebo uložit licenční údaje!" & ControlChars.Cr & ex.ToString)
        End Try
    End Sub

    Private Sub SestavaZaPracovištěToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SestavaZaPracovištěToolStripMenuItem.Click
        ' CisloSestavy is the shared report number; TiskoveSestavy is opened directly, with no
        ' filter form in between.
        CisloSestavy = 302
        TiskoveSestavy.Show()
    End Sub

    Private Sub TiskBrigádníchPrůkazůToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TiskBrigádníchPrůkazůToolStripMenuItem.Click
        CisloSestavy = 303
        FiltrPrukazu.Show()

    End Sub

    Private Sub PotiskČlenskýchPrůkazůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PotiskČlenskýchPrůkazůToolStripMenuItem.Click
        TestCiselnikuClenu()
        If TestCiselniku = "N" Then Exit Sub
        ' FiltrPrukazu is shared by several menu items (303, 150, 130 and 131 in this file), so
        ' the number set just before Show is the only thing that tells these uses apart.
        CisloSestavy = 150
        FiltrPrukazu.Show()

    End Sub

    Private Sub VydanéPovolenkyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VydanéPovolenkyToolStripMenuItem1.Click
        CisloSestavy = 401
        FiltrPovolenek.Show()
    End Sub

    Private Sub NevrácenéSumářeÚlovkůADocházekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NevrácenéSumářeÚlovkůADocházekToolStripMenuItem.Click
        CisloSestavy = 402
        PopisSestavy = "Nevrácené sumáře úlovků a docházek za všechny vydané povolnenky v rámci MO"
        ' The table name is built from the year, so Letopocet 2015 queries Povolenky2015. SWITCH
        ' turns the Boolean Vraceno into the text column SumarVracen, but because the WHERE keeps
        ' only Vraceno = false, every returned row shows 'NE'. Rows are ordered by coupon number.
        SQLPovolenky = "SELECT *, SWITCH(Vraceno = True, 'Ano', Vraceno = False, 'NE') AS SumarVracen FROM Povolenky" & Letopocet & " WHERE Vraceno = false ORDER BY Kupon"
        TiskoveSestavy.Show()
    End Sub

    Private Sub SestavaČlenůRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SestavaČlenůRSToolStripMenuItem.Click
        CisloSestavy = 701
        FiltrTiskClenoveRS.Show()

    End Sub

    Private Sub StatistikckéSestavyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistikckéSestavyToolStripMenuItem.Click
        CisloSestavy = 702
        FiltrTiskStatistikaRS.Show()
    End Sub

    Private Sub TiskovéSestavyToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiskovéSestavyToolStripMenuItem2.Click
        ' This uses the payment code-list check, yet its result still arrives in the same shared
        ' TestCiselniku field.
        TestCiselnikuPlateb()
        If TestCiselniku = "N" Then Exit Sub
        FiltrTiskPlateb.Show()
    End Sub

    Private Sub SestavaMimořádnýchÚlovkůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SestavaMimořádnýchÚlovkůToolStripMenuItem.Click
        CisloSestavy = 503
        FiltrMimoradnychUlovku.Show()
    End Sub

    Private Sub ExportDatDoÚSOstravaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportDatDoÚSOstravaToolStripMenuItem.Click
        VolbaExportUSO.Show()
    End Sub

    Private Sub AdresaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdresaToolStripMenuItem.Click
        TestCiselnikuClenu()
        If TestCiselniku = "N" Then Exit Sub
        CisloSestavy = 130
        FiltrPrukazu.Show()

    End Sub

    Private Sub LegitimaceJménoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LegitimaceJménoToolStripMenuItem.Click
        TestCiselnikuClenu()
        If TestCiselniku = "N" Then Exit Sub
        CisloSestavy = 131
        FiltrPrukazu.Show()

    End Sub

    ''' <summary>
    ''' End here ends the whole application whenever the main form closes, including any other forms
    ''' still open.
    ''' </summary>
    Private Sub Hlavni_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

  
   
    Private Sub ZarybňovacíPlánToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZarybňovacíPlánToolStripMenuItem.Click
        CisloSestavy = 901
        FiltrZarybnovaciPlan.Show()

    End Sub

    Private Sub NasazeníRybToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NasazeníRybToolStripMenuItem.Click
        CisloSestavy = 911
        FiltrZarybnovaciPlan.Show()

    End Sub

    Private Sub PřehledHospodařeníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PřehledHospodařeníToolStripMenuItem.Click
        CisloSestavy = 921
        FiltrTiskZarybnovaciPlan.Show()
    End Sub

    Private Sub OtevřiWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtevřiWebToolStripMenuItem.Click
        Try
            ' A bare address with no program behind it relies on the shell to find a handler. If
            ' that throws, the fallback below passes a full http URL to xdg-open, and any error
            ' from that second call is not caught.
            System.Diagnostics.Process.Start("www.vyrobce-aplikace.example")
        Catch ex As Exception
            ' Bez přiřazeného programu (Mono) adresu otevře systém jako webovou
            System.Diagnostics.Process.Start("xdg-open", "http://www.vyrobce-aplikace.example")
        End Try

    End Sub

    Private Sub OtevřiPříručkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtevřiPříručkuToolStripMenuItem.Click
        Try
            ' The relative name "Manual.pdf" is resolved against the process's current working
            ' directory, not necessarily the program folder. The fallback hands the same relative
            ' name to xdg-open.
            System.Diagnostics.Process.Start("Manual.pdf")
        Catch ex As Exception
            System.Diagnostics.Process.Start("xdg-open", "Manual.pdf")
        End Try
    End Sub

    Private Sub PovolenkaČRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PovolenkaČRToolStripMenuItem.Click
        NastaveniPotiskuPovolenkyCRS.Show()

    End Sub

    Private Sub PovolenkaMRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PovolenkaMRSToolStripMenuItem.Click
        NastaveniPotiskuPovolenkyMRS.Show()

    End Sub

    Private Sub PrůkazkaČRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrůkazkaČRSToolStripMenuItem.Click
        NastaveniPotiskuPrukazkyCRS.Show()
    End Sub


    Private Sub ÚlovkyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÚlovkyToolStripMenuItem1.Click
        ' ShowDialog is modal, unlike the Show calls elsewhere, so this handler does not return
        ' until the import form closes.
        ImportUSOUlovky.ShowDialog()

    End Sub

    Private Sub KontrolyRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolyRSToolStripMenuItem.Click
        ImportUSOKontrolyRS.ShowDialog()

    End Sub

    Private Sub ZPovolenkeVydanýchVMOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZPovolenkeVydanýchVMOToolStripMenuItem.Click
        ' Only the title is set before FiltrTiskSumare opens; CisloSestavy and SQLTiskSumare are
        ' not assigned in this handler.
        NadpisSestavy = "Za povolenky vydané ve vlastní MO"
        FiltrTiskSumare.Show()

    End Sub

    Private Sub ZPovolenekVydanýchJinouMOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZPovolenekVydanýchJinouMOToolStripMenuItem.Click
        ' The column list matches the two handlers below; only the WHERE differs. Subtraction
        ' binds tighter than &, so for Letopocet 2015 the coupon compared is "00000" & 15 &
        ' "00000" = "000001500000". The LEFT JOIN keeps catches whose Revir has no entry in
        ' CiselnikReviru, and NazevReviru is then null.
        SQLTiskSumare = "SELECT Ulovky" & Letopocet & ".ID, IDClena, Kupon, Ulovky" & Letopocet & ".Revir, Ulovky" & Letopocet & ".Podrevir, Dochazky, " & _
                   "KaprKS, KaprKG, LinKS, LinKG, CejnKS, CejnKG, " & _
                   "TloustKS, TloustKG, OkounKS, OkounKG, ParmaKS, ParmaKG, " & _
                   "OstroretkaKS, OstroretkaKG, PodoustevKS, PodoustevKG, StikaKS, StikaKG, " & _
                   "CandatKS, CandatKG, UhorKS, SumecKS, SumecKG, UhorKG, PObecnyKS, PObecnyKG, " & _
                   "PDuhovyKS, PDuhovyKG, LipanKS, LipanKG, SivenKS, SivenKG, BolenKS, BolenKG, " & _
                   "ManenaKS, ManenaKG, HlavatkaKS, HlavatkaKG, AmurKS, AmurKG, " & _
                   "TolstolobikKS, TolstolobikKG, KarasKS, KarasKG, MnikKS, MnikKG, " & _
                   "JesenKS, JesenKG, OstatniKS, OstatniKG, " & _
                   "CiselnikReviru.Nazev AS NazevReviru FROM Ulovky" & Letopocet & " " & _
                   "LEFT JOIN CiselnikReviru ON Ulovky" & Letopocet & ".Revir = CiselnikReviru.Cislo " & _
                   "WHERE Ulovky" & Letopocet & ".ID > 0 AND Kupon = '00000" & Letopocet - 2000 & "00000'"
        ' This handler uses report 501 like the next one, but its narrower WHERE and different
        ' title tell the two apart.
        CisloSestavy = 501
        NadpisSestavy = "Za povolenky vydané v jiné než vlastní MO"
        TiskoveSestavy.Show()

    End Sub

    Private Sub RevíryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevíryToolStripMenuItem.Click
        ' Only the ID > 0 condition applies, so catches are not limited to any coupon value.
        SQLTiskSumare = "SELECT Ulovky" & Letopocet & ".ID, IDClena, Kupon, Ulovky" & Letopocet & ".Revir, Ulovky" & Letopocet & ".Podrevir, Dochazky, " & _
                        "KaprKS, KaprKG, LinKS, LinKG, CejnKS, CejnKG, " & _
                        "TloustKS, TloustKG, OkounKS, OkounKG, ParmaKS, ParmaKG, " & _
                        "OstroretkaKS, OstroretkaKG, PodoustevKS, PodoustevKG, StikaKS, StikaKG, " & _
                        "CandatKS, CandatKG, UhorKS, SumecKS, SumecKG, UhorKG, PObecnyKS, PObecnyKG, " & _
                        "PDuhovyKS, PDuhovyKG, LipanKS, LipanKG, SivenKS, SivenKG, BolenKS, BolenKG, " & _
                        "ManenaKS, ManenaKG, HlavatkaKS, HlavatkaKG, AmurKS, AmurKG, " & _
                        "TolstolobikKS, TolstolobikKG, KarasKS, KarasKG, MnikKS, MnikKG, " & _
                        "JesenKS, JesenKG, OstatniKS, OstatniKG, " & _
                        "CiselnikReviru.Nazev AS NazevReviru FROM Ulovky" & Letopocet & " " & _
                        "LEFT JOIN CiselnikReviru ON Ulovky" & Letopocet & ".Revir = CiselnikReviru.Cislo " & _
                        "WHERE Ulovky" & Letopocet & ".ID > 0"
        ' This SQL is identical to the subréviry handler below; the report number, 501 here and
        ' 502 there, is the only difference between the two.
        CisloSestavy = 501
        NadpisSestavy = "Za povolenky vydané ve vlastní nebo jiné MO"
        TiskoveSestavy.Show()

    End Sub

    Private Sub PodrevíryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodrevíryToolStripMenuItem.Click
        ' The query and title repeat the previous handler exactly, so any change to the column
        ' list must be made in all three SQLTiskSumare builders.
        SQLTiskSumare = "SELECT Ulovky" & Letopocet & ".ID, IDClena, Kupon, Ulovky" & Letopocet & ".Revir, Ulovky" & Letopocet & ".Podrevir, Dochazky, " & _
                        "KaprKS, KaprKG, LinKS, LinKG, CejnKS, CejnKG, " & _
                        "TloustKS, TloustKG, OkounKS, OkounKG, ParmaKS, ParmaKG, " & _
                        "OstroretkaKS, OstroretkaKG, PodoustevKS, PodoustevKG, StikaKS, StikaKG, " & _
                        "CandatKS, CandatKG, UhorKS, SumecKS, SumecKG, UhorKG, PObecnyKS, PObecnyKG, " & _
                        "PDuhovyKS, PDuhovyKG, LipanKS, LipanKG, SivenKS, SivenKG, BolenKS, BolenKG, " & _
                        "ManenaKS, ManenaKG, HlavatkaKS, HlavatkaKG, AmurKS, AmurKG, " & _
                        "TolstolobikKS, TolstolobikKG, KarasKS, KarasKG, MnikKS, MnikKG, " & _
                        "JesenKS, JesenKG, OstatniKS, OstatniKG, " & _
                        "CiselnikReviru.Nazev AS NazevReviru FROM Ulovky" & Letopocet & " " & _
                        "LEFT JOIN CiselnikReviru ON Ulovky" & Letopocet & ".Revir = CiselnikReviru.Cislo " & _
                        "WHERE Ulovky" & Letopocet & ".ID > 0"
        CisloSestavy = 502
        NadpisSestavy = "Za povolenky vydané ve vlastní nebo jiné MO"
        TiskoveSestavy.Show()

    End Sub

    Private Sub NálepkaPrůkazkyČRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NálepkaPrůkazkyČRSToolStripMenuItem.Click
        NastaveniPotiskuNalepkyPrukazkyCRS.Show()
    End Sub

    Private Sub SestavaVysokýchBrigádToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SestavaVysokýchBrigádToolStripMenuItem.Click
        CisloSestavy = 304
        FiltrVysokeBrigady.Show()

    End Sub

    Private Sub VyznamenáníAKárnáOpatřeníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VyznamenáníAKárnáOpatřeníToolStripMenuItem.Click
        VolbaHodnoceni.Show()

    End Sub

    Private Sub KontrolníHlášeníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolníHlášeníToolStripMenuItem.Click
        KontrolniHlaseni.Show()

    End Sub


    Private Sub ZáznamyMajetkuToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZáznamyMajetkuToolStripMenuItem1.Click
        ' The property code list is checked before the property records open; as with the other
        ' checks, "N" in TestCiselniku cancels the handler.
        TestCiselnikuMajetku()
        If TestCiselniku = "N" Then Exit Sub
        FiltrMajetku.Show()
    End Sub

    Private Sub TiskovéSestavyMajetkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiskovéSestavyMajetkuToolStripMenuItem.Click
        ' The same property check guards the print reports, so both property menu items are
        ' blocked by the same code-list state.
        TestCiselnikuMajetku()
        If TestCiselniku = "N" Then Exit Sub
        FiltrTiskMajetku.Show()
    End Sub

    Private Sub ZáznamyPoštyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZáznamyPoštyToolStripMenuItem.Click
        FiltrPosty.Show()

    End Sub

    Private Sub TiskováSestavaPoštyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiskováSestavaPoštyToolStripMenuItem.Click
        FiltrTiskKnihaPosty.Show()
    End Sub

    Private Sub ZpátečníAdresaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZpátečníAdresaToolStripMenuItem.Click
        ZpatecniAdresa.Show()

    End Sub

    Private Sub ObsluhaČlenaVSítiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObsluhaČlenaVSítiToolStripMenuItem.Click
        FiltrClenaSit.Show()
    End Sub

    Private Sub ÍslaKuponůPovolenekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÍslaKuponůPovolenekToolStripMenuItem.Click
        CarovyKodPovolenky.Show()
    End Sub

    Private Sub SestavaÚlovkůČlenůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SestavaÚlovkůČlenůToolStripMenuItem.Click
        ' Report 504 goes straight to TiskoveSestavy with no filter form, and no SQL text or title
        ' is assigned in this handler.
        CisloSestavy = 504
        TiskoveSestavy.Show()
    End Sub
End Class
