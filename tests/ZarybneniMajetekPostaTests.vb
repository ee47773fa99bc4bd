Imports System.Reflection

Public Class ZarybneniMajetekPostaTests

    ' Typing into a field as a user does: the value reaches the bound row when the focus leaves the field.
    Private Shared Sub Napis(pole As Control, text As String)
        pole.Focus()
        pole.Text = text
        pole.FindForm().SelectNextControl(pole, True, True, True, True)
    End Sub

    ' Each property lookup: a row typed in and saved reaches its table.
    <Fact>
    Public Sub CiselnikyMajetku()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim osoby As New Ryby15.CiselnikMajetkuOsoby()
                     osoby.Show() : Zpracuj()
                     osoby.BindingNavigatorAddNewItem.PerformClick()
                     Napis(osoby.OsobaTextBox, "Jan Novák")
                     osoby.CiselnikMajetekOsobyBindingNavigatorSaveItem.PerformClick()
                     Dim mista As New Ryby15.CiselnikMajetkuMista()
                     mista.Show() : Zpracuj()
                     mista.BindingNavigatorAddNewItem.PerformClick()
                     Napis(mista.MistoTextBox, "Klubovna")
                     mista.CiselnikMajetekMistaBindingNavigatorSaveItem.PerformClick()
                     Dim skupiny As New Ryby15.CiselnikMajetekSkupiny()
                     skupiny.Show() : Zpracuj()
                     skupiny.BindingNavigatorAddNewItem.PerformClick()
                     Napis(skupiny.SkupinaTextBox, "Stroje")
                     skupiny.CiselnikMajetekSkupinyBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena...", "Data uložena...", "Data uložena..."}, dialogy.Zpravy)
                 End Using
                 Assert.Equal("Jan Novák", Tabulka(data, "SELECT Osoba FROM CiselnikMajetekOsoby").Rows(0)(0))
                 Assert.Equal("Klubovna", Tabulka(data, "SELECT Misto FROM CiselnikMajetekMista").Rows(0)(0))
                 Assert.Equal("Stroje", Tabulka(data, "SELECT Skupina FROM CiselnikMajetekSkupiny").Rows(0)(0))
             End Sub)
    End Sub

    ' A property item recorded through the filter's records window, then found by the filter on its person.
    <Fact>
    Public Sub MajetekZaznamAFiltr()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Sql(data, "INSERT INTO CiselnikMajetekOsoby (Osoba) VALUES ('Jan Novák'), ('Petr Malý')")
                 Sql(data, "INSERT INTO CiselnikMajetekMista (Misto) VALUES ('Klubovna')")
                 Sql(data, "INSERT INTO CiselnikMajetekSkupiny (Skupina) VALUES ('Stroje')")
                 Sql(data, "INSERT INTO Majetek (Nazev, InventarniCislo, Skupina, Misto, Osoba) VALUES ('Loďka', 'M-002', 'Stroje', 'Klubovna', 'Petr Malý')")
                 Using dialogy As New Dialogy()
                     Dim filtr As New Ryby15.FiltrMajetku()
                     filtr.Show() : Zpracuj()
                     filtr.Button1.PerformClick()
                     Dim zaznamy As Ryby15.ZaznamyMajetku = Ryby15.My.MyProject.Forms.ZaznamyMajetku
                     Zpracuj()
                     Assert.Equal(1, zaznamy.MajetekBindingSource.Count)
                     zaznamy.BindingNavigatorAddNewItem.PerformClick()
                     Napis(zaznamy.NazevTextBox, "Sekačka")
                     Napis(zaznamy.InventarniCisloTextBox, "M-001")
                     Napis(zaznamy.MistoComboBox, "Klubovna")
                     Napis(zaznamy.SkupinaComboBox, "Stroje")
                     Napis(zaznamy.OsobaComboBox, "Jan Novák")
                     Napis(zaznamy.DatumPorizeniTextBox, "1.5.2014")
                     Napis(zaznamy.KusuTextBox, "2")
                     Napis(zaznamy.MernáJednotkaComboBox, "ks")
                     Napis(zaznamy.CenaZaJednotkuTextBox, "4500,50")
                     zaznamy.MajetekBindingNavigatorSaveItem.PerformClick()
                     Assert.Equal({"Data uložena..."}, dialogy.Zpravy)
                     zaznamy.Close()

                     filtr = New Ryby15.FiltrMajetku()
                     filtr.Show() : Zpracuj()
                     filtr.ComboBoxOsoba.Text = "Jan Novák"
                     filtr.Button1.PerformClick()
                     zaznamy = Ryby15.My.MyProject.Forms.ZaznamyMajetku
                     Zpracuj()
                     Assert.Equal(1, zaznamy.MajetekBindingSource.Count)
                     Assert.Equal("Sekačka", zaznamy.NazevTextBox.Text)
                     Assert.Equal("M-001", zaznamy.ComboBoxNajdiCislo.Items(0))
                 End Using
                 Dim radek As DataRow = Tabulka(data, "SELECT Nazev, InventarniCislo, Skupina, DatumPorizeni, Kusu, MernáJednotka, CenaZaJednotku, Misto, Osoba FROM Majetek WHERE Osoba = 'Jan Novák'").Rows(0)
                 Assert.Equal({"Sekačka", "M-001", "Stroje", New Date(2014, 5, 1), 2, "ks", 4500.5D, "Klubovna", "Jan Novák"}, radek.ItemArray)
             End Sub)
    End Sub

    ' The return address typed in Zpáteční adresa is kept in ZpetnaAdresa; a second save changes that one row.
    <Fact>
    Public Sub ZpatecniAdresaSeUlozi()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     For Each adresa As String In {"MO ČRS Test" & vbCrLf & "Hlavní 1", "MO ČRS Test" & vbCrLf & "Nábřežní 5"}
                         Dim okno As New Ryby15.ZpatecniAdresa()
                         okno.Show() : Zpracuj()
                         okno.TextBox1.Text = adresa
                         okno.Button1.PerformClick()
                     Next
                     Dim znovu As New Ryby15.ZpatecniAdresa()
                     znovu.Show() : Zpracuj()
                     Assert.Equal("MO ČRS Test" & vbCrLf & "Nábřežní 5", znovu.TextBox1.Text)
                 End Using
                 Assert.Equal(1L, Tabulka(data, "SELECT COUNT(*) FROM ZpetnaAdresa").Rows(0)(0))
             End Sub)
    End Sub

End Class
