Imports System.Reflection

' The lookup tables (Číselníky), the brigade load with the activation switch, the payments price list and its copy
' to the next year, and the clean-up of unused lookup entries.
' Two steps stand in for what Mono's Windows Forms leave out (see Napis and the closing in Ciselnik):
' a box typed in reaches its row when it is left or the form saves, not when the navigator moves to another row,
' and closing a form validates every bound control, which marks its row changed even where nothing was changed.
Public Class CiselnikyTests

    Private Shared Function Prvek(Of T As Control)(okno As Form, jmeno As String) As T
        Return CType(okno.Controls.Find(jmeno, True).Single(), T)
    End Function

    Private Shared Sub Klikni(okno As Form, jmeno As String)
        okno.Controls.OfType(Of BindingNavigator).Single().Items(jmeno).PerformClick()
    End Sub


    Private Shared Sub Novy(okno As Form)
        Pomoc.Novy(okno.Controls.OfType(Of BindingNavigator).Single())
    End Sub

    Private Shared Sub Napis(okno As Form, jmeno As String, text As String)
        Pomoc.Napis(Prvek(Of Control)(okno, jmeno), text)
    End Sub

    ' Delete pressed on a row picked in the grid.
    Private Shared Sub Smaz(mrizka As DataGridView, radek As Integer)
        mrizka.CurrentCell = mrizka.Rows(radek).Cells(0)
        mrizka.Rows(radek).Selected = True
        GetType(DataGridView).GetMethod("ProcessDataGridViewKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(mrizka, {New KeyEventArgs(Keys.Delete)})
    End Sub

    Private Shared Function Hodnoty(data As String, dotaz As String) As String()
        Return Tabulka(data, dotaz).Rows.Cast(Of DataRow).Select(Function(r As DataRow) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    Private Const Ulozit As String = "Byly provedeny změny v datatech. Mám změny uložit?"

    ' One lookup form: two entries added and saved on closing; then the first changed and the second deleted (with
    ' the form's delete button where it has one, else with Delete in the grid) and saved; then reopened; then changed
    ' and closed with No to the question, which is asked once and saves nothing.
    Private Shared Sub Ciselnik(Of T As {Form, New})(nazevTabulky As String, sloupec As String, pole As String, navigator As String, tlacitkoOdstranit As Boolean)
        Dim data As String = NovaData15()
        Dim mrizka As String = navigator.Replace("BindingNavigator", "DataGridView")
        Using dialogy As New Dialogy()
            Dim okno As T = Otevri(Of T)()
            For Each hodnota As String In {"Alfa", "Beta"}
                Novy(okno)
                Napis(okno, pole, hodnota)
            Next
            okno.Close()
            Assert.Equal({Ulozit, "Data uložena..."}, dialogy.Zpravy)
            Assert.Equal({"Alfa", "Beta"}, Hodnoty(data, "SELECT " & sloupec & " FROM " & nazevTabulky & " ORDER BY ID"))

            dialogy.Zpravy.Clear()
            okno = Otevri(Of T)()
            Assert.Equal(2, Prvek(Of DataGridView)(okno, mrizka).Rows.Count)
            Napis(okno, pole, "Alfa 2")
            If tlacitkoOdstranit Then
                Klikni(okno, "BindingNavigatorMoveNextItem")
                Klikni(okno, "BindingNavigatorDeleteItem")
            Else
                Smaz(Prvek(Of DataGridView)(okno, mrizka), 1)
            End If
            Klikni(okno, navigator & "SaveItem")
            Assert.Equal("Data uložena...", dialogy.Zpravy.Last())
            Assert.Equal({"Alfa 2"}, Hodnoty(data, "SELECT " & sloupec & " FROM " & nazevTabulky))
            okno.Close()

            okno = Otevri(Of T)()
            Assert.Equal({"Alfa 2"}, Prvek(Of DataGridView)(okno, mrizka).Rows.Cast(Of DataGridViewRow).Select(Function(r As DataGridViewRow) CStr(r.Cells(0).Value)).ToArray())
            okno.Close()
            Assert.DoesNotContain(dialogy.Zpravy, Function(z) z.StartsWith("Chyba") OrElse z.StartsWith("Nemohu"))
        End Using
        Using dialogy As New Dialogy("No")
            Dim okno As T = Otevri(Of T)()
            Napis(okno, pole, "Alfa 3")
            okno.Close()
            Assert.Equal({Ulozit}, dialogy.Zpravy)
        End Using
        Assert.Equal({"Alfa 2"}, Hodnoty(data, "SELECT " & sloupec & " FROM " & nazevTabulky))
    End Sub

    <Fact>
    Public Sub CiselnikyPridatZmenitOdstranit()
        NaUI(Sub()
                 Ciselnik(Of Ryby15.CiselnikUrady)("CiselnikUrady", "Urad", "UradTextBox", "CiselnikUradyBindingNavigator", True)
                 Ciselnik(Of Ryby15.CiselnikPovolenkuVydal)("CiselnikPovolenkuVydal", "PovolenkuVydal", "PovolenkuVydalTextBox", "CiselnikPovolenkuVydalBindingNavigator", True)
                 Ciselnik(Of Ryby15.CiselnikSkupinyClenu)("CiselnikSkupinyClenu", "SkupinaClenu", "SkupinaClenuTextBox", "CiselnikSkupinyClenuBindingNavigator", True)
                 Ciselnik(Of Ryby15.CiselnikMistoPrace)("CiselnikMistoPrace", "MistoPrace", "MistoPraceTextBox", "CiselnikMistoPraceBindingNavigator", False)
                 Ciselnik(Of Ryby15.CiselnikBrigadyKontroloval)("CiselnikKontroloval", "Kontroloval", "KontrolovalTextBox", "CiselnikKontrolovalBindingNavigator", False)
                 Ciselnik(Of Ryby15.CiselnikPopisPrace)("CiselnikPrace", "Prace", "PraceTextBox", "CiselnikPraceBindingNavigator", False)
             End Sub)
    End Sub

    ' Another user deletes the entry being changed here and changes the entry being deleted here (with the form's
    ' delete button where it has one, else with Delete in the grid). Each save meets one of them and asks; No drops
    ' that change alone and shows the entry as the database has it, and the third save writes the change left.
    Private Shared Sub Soubeh(Of T As {Form, New})(nazevTabulky As String, sloupec As String, pole As String, navigator As String, ParamArray odstranit As String())
        Dim data As String = NovaData15()
        Dim mrizka As String = navigator.Replace("BindingNavigator", "DataGridView")
        Sql(data, "INSERT INTO " & nazevTabulky & " (" & sloupec & ") VALUES ('Alfa'), ('Beta'), ('Gama')")
        Using dialogy As New Dialogy(odstranit.Concat({"No", "OK", "No", "OK", "No"}).ToArray())
            Dim okno As T = Otevri(Of T)()
            Napis(okno, pole, "Alfa 2")
            Klikni(okno, "BindingNavigatorMoveNextItem")
            If okno.Controls.OfType(Of BindingNavigator).Single().Items.ContainsKey("BindingNavigatorDeleteItem") Then
                Klikni(okno, "BindingNavigatorDeleteItem")
            Else
                Smaz(Prvek(Of DataGridView)(okno, mrizka), 1)
            End If
            Napis(okno, pole, "Gama 2")
            Sql(data, "DELETE FROM " & nazevTabulky & " WHERE " & sloupec & " = 'Alfa'")
            Sql(data, "UPDATE " & nazevTabulky & " SET " & sloupec & " = 'Beta 2' WHERE " & sloupec & " = 'Beta'")
            For i As Integer = 1 To 3
                Klikni(okno, navigator & "SaveItem")
            Next
            Assert.Equal(2, dialogy.Zpravy.Where(Function(z) z.Contains("Požadovaná změna: ")).Count())
            Assert.Equal("Data uložena...", dialogy.Zpravy.Last())
            Assert.Equal({"Beta 2", "Gama 2"}, Prvek(Of DataGridView)(okno, mrizka).Rows.Cast(Of DataGridViewRow).Select(Function(r As DataGridViewRow) CStr(r.Cells(0).Value)).ToArray())
            okno.Close()
        End Using
        Assert.Equal({"Beta 2", "Gama 2"}, Hodnoty(data, "SELECT " & sloupec & " FROM " & nazevTabulky & " ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub CiselnikySoubehZmen()
        NaUI(Sub()
                 Soubeh(Of Ryby15.CiselnikUrady)("CiselnikUrady", "Urad", "UradTextBox", "CiselnikUradyBindingNavigator", "Yes")
                 Soubeh(Of Ryby15.CiselnikMistoPrace)("CiselnikMistoPrace", "MistoPrace", "MistoPraceTextBox", "CiselnikMistoPraceBindingNavigator")
                 Soubeh(Of Ryby15.CiselnikMajetkuMista)("CiselnikMajetekMista", "Misto", "MistoTextBox", "CiselnikMajetekMistaBindingNavigator")
             End Sub)
    End Sub

    ' The data file out of reach when the form saves on closing: the message says why, the form stays open with
    ' the entry, and closing it once the file is back saves it.
    <Fact>
    Public Sub CiselnikNeulozenyZustaneOtevreny()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim okno = Otevri(Of Ryby15.CiselnikPopisPrace)()
                     Novy(okno)
                     Napis(okno, "PraceTextBox", "Sečení")
                     File.Move(data, data & ".pryc")
                     okno.Close()
                     File.Move(data & ".pryc", data)
                     Assert.True(okno.Visible)
                     okno.Close()
                     Assert.Equal({Ulozit, dialogy.Zpravy(1), Ulozit, "Data uložena..."}, dialogy.Zpravy)
                     Assert.Contains("database file", dialogy.Zpravy(1))
                 End Using
                 Assert.Equal({"Sečení"}, Hodnoty(data, "SELECT Prace FROM CiselnikPrace"))
             End Sub)
    End Sub

    ' A group that a member has in any year stays; the form says why.
    <Fact>
    Public Sub SkupinaClenaSeNeodstrani()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikSkupinyClenu (SkupinaClenu) VALUES ('Senior')")
                 Sql(data, "INSERT INTO Cleni (Legitimace, Jmeno, Prijmeni, Skupina2016) VALUES (1, 'Jan', 'Novák', 'Senior')")
                 Using dialogy As New Dialogy()
                     Dim okno = Otevri(Of Ryby15.CiselnikSkupinyClenu)()
                     Klikni(okno, "BindingNavigatorDeleteItem")
                     Assert.Equal("Tato skupina je použita nejméně u jednoho člena. Nelze ji proto odstranit!", dialogy.Zpravy.Last())
                     Assert.Equal(1, okno.CiselnikSkupinyClenuDataGridView.Rows.Count)
                 End Using
             End Sub)
    End Sub

    ' An empty list of offices: its delete button, confirmed, deletes nothing and throws nothing.
    <Fact>
    Public Sub PrazdnyCiselnikNicNeodstrani()
        NaUI(Sub()
                 NovaData15()
                 Using dialogy As New Dialogy()
                     Dim okno = Otevri(Of Ryby15.CiselnikUrady)()
                     Klikni(okno, "BindingNavigatorDeleteItem")
                     Assert.Equal({"Je připraveno odstranění tohoto záznamu z číselníku. Opravdu odstranit?"}, dialogy.Zpravy)
                     Assert.Equal(0, okno.CiselnikUradyBindingSource.Count)
                 End Using
             End Sub)
    End Sub

    ' A year's brigade hours and the switch that turns off the sums on the member cards: saved in Nastaveni, shown
    ' again when the form is reopened; the cards are told to read the switch again.
    <Fact>
    Public Sub BrigadniZatezANastaveni()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Ryby15.Module1.VyhledaniParametru = True
                 Using dialogy As New Dialogy()
                     Dim okno = Otevri(Of Ryby15.CiselnikBrigadniZatez)()
                     Napis(okno, "Zadne2015TextBox", "20")
                     Napis(okno, "Duchodce2015TextBox", "10")
                     Napis(okno, "Dorost2015TextBox", "5")
                     okno.Parametr1CheckBox.Checked = True
                     okno.NastaveniBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal("Data uložena...", dialogy.Zpravy.Last())
                     Assert.False(Ryby15.Module1.VyhledaniParametru)
                     Assert.Equal({"20 10 5 0 True"}, Hodnoty(data, "SELECT Zadne2015, Duchodce2015, Dorost2015, Zadne2014, Parametr1 FROM Nastaveni"))
                     okno.Close()

                     okno = Otevri(Of Ryby15.CiselnikBrigadniZatez)()
                     Assert.Equal("20", okno.Zadne2015TextBox.Text)
                     Assert.Equal("10", okno.Duchodce2015TextBox.Text)
                     Assert.Equal("5", okno.Dorost2015TextBox.Text)
                     Assert.True(okno.Parametr1CheckBox.Checked)
                     okno.Close()
                     Assert.DoesNotContain(dialogy.Zpravy, Function(z) z.StartsWith("Chyba") OrElse z.StartsWith("Nemohu"))
                 End Using
             End Sub)
    End Sub

    ' The 2014 price list filled in its form, copied to 2015 from the form's menu, and shown for 2015.
    <Fact>
    Public Sub CenikPlatebAKopieDoDalsihoRoku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim okno = Otevri(Of Ryby15.CiselnikPlateb)()
                     For Each polozka As String() In {New String() {"Členský příspěvek", "800", "Příjem"}, New String() {"Vrácení zálohy", "150,5", "Výdej"}}
                         Novy(okno)
                         Assert.Equal("2014", okno.PlatnostRokLabel1.Text)
                         Napis(okno, "TextTextBox", polozka(0))
                         Napis(okno, "CastkaTextBox", polozka(1))
                         Napis(okno, "PohybComboBox", polozka(2))
                     Next
                     okno.Close()
                     Assert.Equal({Ulozit, "Data uložena..."}, dialogy.Zpravy)
                     Dim cenik2014 As String() = Hodnoty(data, "SELECT TextPopis, Castka, Pohyb, PlatnostRok FROM CiselnikPlatby ORDER BY ID")
                     Assert.Equal({"Členský příspěvek 800 Příjem 2014", "Vrácení zálohy 150,5 Výdej 2014"}, cenik2014)

                     okno = Otevri(Of Ryby15.CiselnikPlateb)()
                     okno.PrevodNaNovyRokToolStripMenuItem.PerformClick()
                     Zpracuj()
                     Dim kopie = Application.OpenForms.OfType(Of Ryby15.KopieRokuCiselnikuPlateb)().Single()
                     Assert.Equal("Je připaveno kopírování 2 záznamů číselníku plateb" & Chr(13) & "platného pro rok 2014 do číselníku pro rok 2015!", kopie.Label1.Text)
                     kopie.Button1.PerformClick()
                     Assert.Equal("Číselník vytvořen!" & Chr(13) & "Jeho obsah uvidéte až pro přepnutí do následujícího Aktivního roku!", dialogy.Zpravy.Last())
                     okno.Close()

                     Ryby15.Module1.Letopocet = 2015
                     okno = Otevri(Of Ryby15.CiselnikPlateb)()
                     Assert.Equal(2, okno.CiselnikPlatbyDataGridView.Rows.Count)
                     okno.Close()
                 End Using
                 Assert.Equal({"Členský příspěvek 800 Příjem 2015", "Vrácení zálohy 150,5 Výdej 2015"},
                              Hodnoty(data, "SELECT TextPopis, Castka, Pohyb, PlatnostRok FROM CiselnikPlatby WHERE PlatnostRok = 2015 ORDER BY ID"))
             End Sub)
    End Sub

    ' Vyčistit číselníky: each chosen list loses the entries that no record uses and the user agrees to remove;
    ' entries in use stay. (Úřady, Členové RS and Majetek search tables of other parts and are not chosen here.)
    <Fact>
    Public Sub CisteniCiselniku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikKontroloval (Kontroloval) VALUES ('Novák'), ('Dvořák'), ('Svoboda')")
                 Sql(data, "INSERT INTO CiselnikMistoPrace (MistoPrace) VALUES ('Rybník'), ('Řeka')")
                 Sql(data, "INSERT INTO CiselnikPrace (Prace) VALUES ('Sečení'), ('Úklid')")
                 Sql(data, "INSERT INTO CiselnikSkupinyClenu (SkupinaClenu) VALUES ('Senior'), ('Junior')")
                 Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES ('Příspěvek', 800, 'Příjem', 2014), ('Poplatek', 50, 'Příjem', 2014)")
                 Sql(data, "INSERT INTO Brigady2016 (IDClena, Misto, Prace, Kontroloval) VALUES (1, 'Rybník', 'Sečení', 'Novák')")
                 Sql(data, "INSERT INTO Brigady2020 (IDClena, Kontroloval) VALUES (1, 'Svoboda')")
                 Sql(data, "INSERT INTO Cleni (Legitimace, Prijmeni, Skupina2018) VALUES (1, 'Novák', 'Senior')")
                 Sql(data, "INSERT INTO Platby2015 (IDClena, TextPopis) VALUES (1, 'Příspěvek')")
                 ' Yes to start, No for Dvořák, and Yes (the default) for the other unused entries.
                 Using dialogy As New Dialogy("Yes", "No")
                     Dim okno = Otevri(Of Ryby15.CisteniCiselniku)()
                     For Each volba As CheckBox In {okno.CheckBox2, okno.CheckBox3, okno.CheckBox4, okno.CheckBox6, okno.CheckBox7}
                         volba.Checked = True
                     Next
                     okno.Button1.PerformClick()
                     Assert.Equal(7, dialogy.Zpravy.Count)
                     Assert.StartsWith("Údaj Dvořák z číselníku Brigády - kontroloval nebyl zatím použit!", dialogy.Zpravy(1))
                     Assert.Equal("Čištění vybraných číselníků dokončeno!", dialogy.Zpravy.Last())
                     Assert.False(okno.Visible)
                 End Using
                 Assert.Equal({"Novák", "Dvořák", "Svoboda"}, Hodnoty(data, "SELECT Kontroloval FROM CiselnikKontroloval ORDER BY ID"))
                 Assert.Equal({"Rybník"}, Hodnoty(data, "SELECT MistoPrace FROM CiselnikMistoPrace"))
                 Assert.Equal({"Sečení"}, Hodnoty(data, "SELECT Prace FROM CiselnikPrace"))
                 Assert.Equal({"Senior"}, Hodnoty(data, "SELECT SkupinaClenu FROM CiselnikSkupinyClenu"))
                 Assert.Equal({"Příspěvek"}, Hodnoty(data, "SELECT TextPopis FROM CiselnikPlatby"))
             End Sub)
    End Sub

    ' The copy is offered only when this year has a price list and the next year has none.
    <Fact>
    Public Sub KopieCenikuOdmitne()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 For Each pripad As String() In {
                         New String() {"", "Pro rok 2014 nejsou definované žádné záznamy číselníku plateb!"},
                         New String() {"('Členský příspěvek', 800, 'Příjem', 2014), ('Členský příspěvek', 900, 'Příjem', 2015)",
                                       "Pro rok 2015 již byly definovány záznamy - nelze provést načtení z minulého roku!"}}
                     If pripad(0) <> "" Then Sql(data, "INSERT INTO CiselnikPlatby (TextPopis, Castka, Pohyb, PlatnostRok) VALUES " & pripad(0))
                     Using dialogy As New Dialogy()
                         Dim okno = Otevri(Of Ryby15.KopieRokuCiselnikuPlateb)()
                         Assert.Equal({pripad(1)}, dialogy.Zpravy)
                         Assert.False(okno.Button1.Visible)
                         Assert.Equal("Převod dat zrušen!", okno.Label1.Text)
                         okno.Close()
                     End Using
                 Next
             End Sub)
    End Sub

End Class
