' The start (VolbaDatabaze, then the main window Hlavni in demo mode) and the main window's own jobs.
Public Class StartTests

    ' The start as a user makes it: the database chosen instead of the one in the program's folder, then Hlavni.
    Private Shared Function Start(dialogy As Dialogy) As Ryby15.Hlavni
        ' VolbaDatabaze is shown non-modally and Zpracuj runs before its controls are set, as when
        ' a user sees the window first.
        Dim volba As New Ryby15.VolbaDatabaze()
        volba.Show()
        Zpracuj()
        ' RadioButton2 picks a database other than the one in the program's folder; the path among
        ' the Dialogy answers is what the test then finds in AdresaDatabaze.
        volba.RadioButton2.Checked = True
        volba.PřipojitDataToolStripMenuItem.PerformClick()
        Zpracuj()
        ' The default instance from My.Forms is the window the start opened, which is why the test
        ' can check that it is visible.
        Return Ryby15.My.MyProject.Forms.Hlavni
    End Function

    <Fact>
    Public Sub StartujeDoHlavnihoOknaVDemoverzi()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ' With MaxLetopocet at zero the start takes the demo path, as the demo message
                 ' and the year 2014 asserted below show.
                 Ryby15.Module1.MaxLetopocet = 0
                 Using dialogy As New Dialogy("OK", "OK", data)
                     Dim hlavni = Start(dialogy)
                     Assert.True(hlavni.Visible)
                     Assert.Equal(data, Ryby15.Module1.AdresaDatabaze)
                     Assert.Contains("Demoverzi lze testovat pouze v rámci roku 2014!", dialogy.Zpravy)
                     Assert.Equal("2014", hlavni.lblLetopocet.Text)
                     Assert.Contains("maximální počet karet členů: 10", hlavni.lblPlatnost.Text)
                     ' Button2 fixes the year at 2014 in Letopocet and is hidden afterwards.
                     hlavni.Button2.PerformClick()
                     Assert.Equal(2014, Ryby15.Module1.Letopocet)
                     Assert.False(hlavni.Button2.Visible)
                 End Using
             End Sub)
    End Sub

    ''' <summary>
    ''' Opens the main window directly, without VolbaDatabaze, for tests that only need its menu;
    ''' Zpracuj lets its Load finish before the caller clicks.
    ''' </summary>
    Private Shared Function Hlavni() As Ryby15.Hlavni
        Dim okno = Ryby15.My.MyProject.Forms.Hlavni
        okno.Show()
        Zpracuj()
        Return okno
    End Function

    Private Shared Function Pocet(data As String, nazev As String) As Long
        Return CLng(Tabulka(data, "SELECT COUNT(*) FROM " & nazev).Rows(0)(0))
    End Function

    ' The lookups the member check asks for, all but the member groups.
    Private Shared Sub CiselnikyBezSkupin(data As String)
        Sql(data, "INSERT INTO CiselnikRS (CisloRS, JmenoRS) VALUES (306, 'Novák Jan')")
        ' Each entry is a table with its column list, so the loop builds INSERT INTO CiselnikPrace
        ' (Prace) VALUES ('x') and the like, one filler row per lookup.
        For Each tabulka As String In {"CiselnikMistoPrace (MistoPrace)", "CiselnikKontroloval (Kontroloval)", "CiselnikPrace (Prace)", "CiselnikPovolenkuVydal (PovolenkuVydal)"}
            Sql(data, "INSERT INTO " & tabulka & " VALUES ('x')")
        Next
    End Sub

    <Fact>
    Public Sub KartyClenuAzSNaplnenymiCiselniky()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 CiselnikyBezSkupin(data)
                 Using dialogy As New Dialogy()
                     Dim okno = Hlavni()
                     ' Without any member group the check stops with a single message and
                     ' FiltrClenuSmart never opens.
                     okno.KartyČlenůToolStripMenuItem.PerformClick()
                     Assert.Equal({"Nemáte naplněný číselník Skupiny členů! Nelze pokračovat...."}, dialogy.Zpravy)
                     Assert.Empty(Application.OpenForms.OfType(Of Ryby15.FiltrClenuSmart))
                     Sql(data, "INSERT INTO CiselnikSkupinyClenu (SkupinaClenu) VALUES ('Dospělí')")
                     ' With groups filled, the empty Úřady list only draws a recommendation, which
                     ' comes after the filter has opened, so the form counts once and that message
                     ' is the last.
                     okno.KartyČlenůToolStripMenuItem.PerformClick()
                     Zpracuj()
                     Assert.Equal("Nemáte naplněný číselník Úřady! Doporučujeme ho doplnit....", dialogy.Zpravy.Last())
                     Assert.Single(Application.OpenForms.OfType(Of Ryby15.FiltrClenuSmart))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ZalohaANacteniZalohyVratiData()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Dim zaloha As String = Path.Combine(Docasne, Guid.NewGuid().ToString("N") & ".mdb")
                 Sql(data, "INSERT INTO CiselnikUrady (Urad) VALUES ('MÚ Frýdek-Místek')")
                 ' Answers in prompt order: the backup takes the path and an OK; the first load
                 ' takes the path and No, so nothing is restored and the table stays empty; the
                 ' second takes the path and Yes twice and restores the one row.
                 Using dialogy As New Dialogy(zaloha, "OK", zaloha, "No", zaloha, "Yes", "Yes")
                     Dim okno = Hlavni()
                     okno.VytvořitZáložníKopiiDatabázeToolStripMenuItem.PerformClick()
                     Sql(data, "DELETE FROM CiselnikUrady")
                     okno.NačístZáložníKopiiDatabázeToolStripMenuItem.PerformClick()
                     Assert.Equal(0, Pocet(data, "CiselnikUrady"))
                     okno.NačístZáložníKopiiDatabázeToolStripMenuItem.PerformClick()
                     Assert.Equal("Načtení záložní databáze dokončeno!", dialogy.Zpravy.Last())
                     Assert.Equal(1, Pocet(data, "CiselnikUrady"))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub KomprimaceZachovaData()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 ' Fifty rows of 1000 characters grow the file; deleting all but two leaves that
                 ' space unused inside it, which only compaction gives back.
                 For i As Integer = 1 To 50
                     Sql(data, "INSERT INTO CiselnikUrady (Urad) VALUES (@1)", New String("x"c, 1000))
                 Next
                 Sql(data, "DELETE FROM CiselnikUrady WHERE ID > 2")
                 ' Size measured before compaction; the final check needs the file strictly
                 ' smaller while both remaining rows survive.
                 Dim velikost As Long = New FileInfo(data).Length
                 Using dialogy As New Dialogy("Yes")
                     Hlavni().KomprimaceDatabázeToolStripMenuItem.PerformClick()
                     Assert.Equal("Hotovo!", dialogy.Zpravy.Last())
                 End Using
                 Assert.Equal(2, Pocet(data, "CiselnikUrady"))
                 Assert.True(New FileInfo(data).Length < velikost)
             End Sub)
    End Sub

    ' Every item of the main menu reaches its form (or its message, where the item's code gives one first), on a
    ' database whose lookups the checks ask for are filled. Konec ends the program, and the web page and the manual
    ' go to the system's own programs.
    <Fact>
    Public Sub KazdaPolozkaMenuOtevreSvujFormular()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 CiselnikyBezSkupin(data)
                 Sql(data, "INSERT INTO CiselnikSkupinyClenu (SkupinaClenu) VALUES ('Dospělí')")
                 Sql(data, "INSERT INTO CiselnikUrady (Urad) VALUES ('MÚ')")
                 Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Známka', 500, 'Příjem', 2014)")
                 For Each tabulka As String In {"CiselnikMajetekSkupiny (Skupina)", "CiselnikMajetekOsoby (Osoba)", "CiselnikMajetekMista (Misto)"}
                     Sql(data, "INSERT INTO " & tabulka & " VALUES ('x')")
                 Next
                 Using dialogy As New Dialogy()
                     Dim modalni As New List(Of String)
                     ' Forms handed to JinyFormular are recorded and closed at once, so a window
                     ' that would wait for the user lets the click return and the loop go on.
                     dialogy.JinyFormular = Sub(f)
                                                modalni.Add(f.Name)
                                                f.Close()
                                            End Sub
                     Dim okno = Hlavni()
                     ' Konec would end the program and the other two start outside programs, so
                     ' they are left out.
                     Dim vynechat = {okno.KonecToolStripMenuItem, okno.OtevřiWebToolStripMenuItem, okno.OtevřiPříručkuToolStripMenuItem}
                     Dim nedosazene As New List(Of String)
                     For Each polozka As ToolStripMenuItem In Polozky(okno.MenuStrip1.Items).Except(vynechat)
                         ' Snapshot of the open forms, so that only the windows this item opened
                         ' count as new.
                         Dim pred As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
                         dialogy.Zpravy.Clear() : modalni.Clear()
                         polozka.PerformClick()
                         Zpracuj()
                         Dim nove As List(Of Form) = Application.OpenForms.Cast(Of Form).Except(pred).ToList()
                         ' An item counts as reached by a new open window, a recorded form or any
                         ' message; only an item with none of the three is listed as failing.
                         If nove.Count = 0 AndAlso modalni.Count = 0 AndAlso dialogy.Zpravy.Count = 0 Then nedosazene.Add(polozka.Text)
                         ' Disposing the new windows lets My.Forms build fresh default instances
                         ' for later items and keeps the next snapshot comparable.
                         For Each f As Form In nove
                             f.Dispose()
                         Next
                     Next
                     Assert.Empty(nedosazene)
                 End Using
             End Sub)
    End Sub

    ''' <summary>
    ''' Recursion yields only leaves: an item with a drop-down is not itself yielded but its
    ''' descendants are, so a top item with two sub-items gives just the two; OfType skips
    ''' separators and other non-menu items.
    ''' </summary>
    Private Shared Iterator Function Polozky(seznam As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        For Each polozka As ToolStripMenuItem In seznam.OfType(Of ToolStripMenuItem)
            If polozka.DropDownItems.Count = 0 Then Yield polozka
            For Each vnorena As ToolStripMenuItem In Polozky(polozka.DropDownItems)
                Yield vnorena
            Next
        Next
    End Function

End Class
