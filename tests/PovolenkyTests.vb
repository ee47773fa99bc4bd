' Permits (Povolenky): the filter of issued permits with the list and report 401 it opens, guest permits, the
' member's permits at the counter with their print, the print settings and the coupon numbers as barcodes.
Public Class PovolenkyTests

    ' Three permits of 2014: a member's and two guests', the coupons' third digit telling where they are valid.
    Private Shared Function TriPovolenky() As String
        Dim data As String = NovaData15()
        Sql(data, "INSERT INTO Povolenky2014 (IDClena, Drzitel, Kupon, Legitimace, Vraceno, PovolenkuVydal, DatumVydani, Host) VALUES " &
                  "(11, 'Jan Starý', '111111400001', 11, 0, 'Pokladna', '2014-03-01 00:00:00', 0), " &
                  "(0, 'Petr Host', '113111400002', 0, 1, 'Pokladna', '2014-05-01 00:00:00', 1), " &
                  "(0, 'Karel Host', '112111400003', 0, 0, 'Pokladna', '2014-06-01 00:00:00', 1)")
        Return data
    End Function

    ' The filter as the menu opens it (CisloSestavy 0: the list), Pokračuj pressed after nastav has set it.
    Private Shared Function Filtruj(nastav As Action(Of Ryby15.FiltrPovolenek)) As Ryby15.FiltrPovolenek
        Dim filtr As Ryby15.FiltrPovolenek = Ryby15.My.MyProject.Forms.FiltrPovolenek
        filtr.Show()
        Zpracuj()
        nastav(filtr)
        filtr.Button1.PerformClick()
        Zpracuj()
        Return filtr
    End Function

    Private Shared Function Drzitele(mrizka As DataGridView) As String()
        Return mrizka.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("DataGridViewTextBoxColumn3").Value)).ToArray()
    End Function

    <Fact>
    Public Sub FiltrVydanychPovolenekUkazeHostyPlatneNaUzemi()
        NaUI(Sub()
                 TriPovolenky()
                 Ryby15.Module1.CisloSestavy = 0
                 Using dialogy As New Dialogy()
                     Filtruj(Sub(f)
                                 f.RadioButtonA3.Checked = True
                                 f.RadioButtonB2.Checked = True
                             End Sub)
                     Dim seznam As Ryby15.PovolenkyVydane = Ryby15.My.MyProject.Forms.PovolenkyVydane
                     Assert.True(seznam.Visible)
                     Assert.Equal({"Karel Host"}, Drzitele(seznam.Povolenky2014DataGridView))
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub SestavaVydanychPovolenekSPopisem()
        NaUI(Sub()
                 TriPovolenky()
                 Ryby15.Module1.CisloSestavy = 401
                 Using dialogy As New Dialogy()
                     dialogy.JinyFormular = Sub(f)
                                                Dim popis = CType(f, Ryby15.ZadejPopisSestavy)
                                                popis.TextBox1.Text = "Vrácené sumáře"
                                                popis.Button1.PerformClick()
                                            End Sub
                     Filtruj(Sub(f) f.RadioButtonVracene2.Checked = True)
                     Dim sestava As Ryby15.TiskoveSestavy = Ryby15.My.MyProject.Forms.TiskoveSestavy
                     Assert.IsType(Of Ryby15.CRVydanePovolenky)(sestava.CrystalReportViewer1.ReportSource)
                     Dim radky As DataGridView = sestava.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
                     Assert.Equal({"Petr Host"}, radky.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Drzitel").Value)))
                     Assert.Equal("Ano", radky.Rows(0).Cells("SumarVracen").Value)
                     Assert.Contains("Vrácené sumáře", sestava.CrystalReportViewer1.Controls.OfType(Of Label)().Single().Text)
                     Assert.Empty(dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' The detailed filter by the coupon's digits (a column's button clears it, one digit ticked again), and a
    ' wrong date of the period, which stops the filter with its message and opens nothing.
    <Fact>
    Public Sub FiltrPodleCislicKuponu_ChybneObdobi()
        NaUI(Sub()
                 Dim data As String = TriPovolenky()
                 Sql(data, "INSERT INTO Povolenky2014 (Drzitel, Kupon, Vraceno, Host) VALUES ('Eva MRS', '600001400005', 0, 0)")
                 Ryby15.Module1.CisloSestavy = 0
                 Using dialogy As New Dialogy()
                     Filtruj(Sub(f)
                                 f.RadioButton2.Checked = True
                                 Assert.True(f.GroupBoxRozsirene.Enabled)
                                 Assert.False(f.GroupBoxZaklad1.Enabled)
                                 f.Button3.PerformClick()
                                 Assert.False(f.CheckBoxA1.Checked)
                                 f.CheckBoxA6.Checked = True
                             End Sub)
                     Assert.Equal({"Eva MRS"}, Drzitele(Ryby15.My.MyProject.Forms.PovolenkyVydane.Povolenky2014DataGridView))
                     Ryby15.My.MyProject.Forms.PovolenkyVydane.Dispose()

                     Dim filtr = Filtruj(Sub(f)
                                             f.CheckBoxObdobi.Checked = True
                                             f.TextBox1.Text = "1.13.2014"
                                         End Sub)
                     Assert.Equal({"Chybně uvedené datum výdeje povolenky od/do!"}, dialogy.Zpravy)
                     Assert.True(filtr.Visible)
                     Assert.False(Application.OpenForms.OfType(Of Ryby15.PovolenkyVydane).Any())
                 End Using
             End Sub)
    End Sub

    ' One print setting of a form: a field's X box set and saved, the table read, the form opened again.
    Private Shared Sub Posun(Of T As {Form, New})(data As String, pole As String, nazevTabulky As String, sloupec As String, hodnota As String, dialogy As Dialogy)
        Dim okno As New T()
        okno.Show()
        Zpracuj()
        okno.Controls(pole).Text = hodnota
        CType(okno.Controls("Button1"), Button).PerformClick()
        okno.Close()
        Assert.Equal(CLng(hodnota), CLng(Tabulka(data, "SELECT " & sloupec & " FROM " & nazevTabulky).Rows(0)(0)))
        okno = New T()
        okno.Show()
        Zpracuj()
        Assert.Equal(hodnota, okno.Controls(pole).Text)
        okno.Close()
    End Sub

    <Fact>
    Public Sub NastaveniPotiskuUloziPosunyKolonek()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Posun(Of Ryby15.NastaveniPotiskuPovolenkyMRS)(data, "TxtDrzitel_Y", "TiskPovolenkyMRS", "DrzitelY", "3150", dialogy)
                     Posun(Of Ryby15.NastaveniPotiskuPovolenkyCRS)(data, "TxtVydal_X", "TiskPovolenkyCRS", "VydalX", "11500", dialogy)
                     Posun(Of Ryby15.NastaveniPotiskuPrukazkyCRS)(data, "TxtMestoPSC_Y", "TiskPrukazuCRS", "MestoPSCY", "2700", dialogy)
                     Posun(Of Ryby15.NastaveniPotiskuNalepkyPrukazkyCRS)(data, "TxtSkupinaClenu_X", "TiskNalepkyPrukazuCRS", "SkupinaClenuX", "0", dialogy)
                     Assert.Equal({"Uloženo!", "Uloženo!", "Uloženo!", "Uloženo!"}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    ' A position past a field's limit, or not a number, is refused with the field's name and nothing is saved.
    <Fact>
    Public Sub NastaveniPotiskuOdmitnePosunMimoRozsah()
        NaUI(Sub()
                 Dim data As String = NovaData15()
                 Using dialogy As New Dialogy()
                     Dim mrs As New Ryby15.NastaveniPotiskuPovolenkyMRS()
                     mrs.Show()
                     Zpracuj()
                     mrs.TxtDrzitel_X.Text = "100"
                     mrs.TxtAdresa2_Y.Text = "3301"
                     mrs.Button1.PerformClick()
                     Dim nalepka As New Ryby15.NastaveniPotiskuNalepkyPrukazkyCRS()
                     nalepka.Show()
                     Zpracuj()
                     nalepka.TxtJmeno_X.Text = "100"
                     nalepka.TxtUliceCP_Y.Text = "12a"
                     nalepka.Button1.PerformClick()
                     nalepka.TxtUliceCP_Y.Text = "4701"
                     nalepka.Button1.PerformClick()
                     Assert.Equal({"Nepovolený rozsah posunu (Adresa 2. řádek)!", "Nepovolený rozsah posunu (Ulice a č.p.)!", "Nepovolený rozsah posunu (Ulice a č.p.)!"}, dialogy.Zpravy)
                     Assert.Equal(1000L, CLng(Tabulka(data, "SELECT DrzitelX FROM TiskPovolenkyMRS").Rows(0)(0)))
                     Assert.Equal(200L, CLng(Tabulka(data, "SELECT JmenoX FROM TiskNalepkyPrukazuCRS").Rows(0)(0)))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub CislaKuponuJakoCarovyKod()
        NaUI(Sub()
                 TriPovolenky()
                 Dim okno As New Ryby15.CarovyKodPovolenky()
                 okno.Show()
                 Zpracuj()
                 Dim radky = okno.DataGridView1.Rows.Cast(Of DataGridViewRow).ToList()
                 Assert.Equal({"111111400001", "112111400003", "113111400002"}, radky.Select(Function(r) CStr(r.Cells("Kupon").Value)))
                 Assert.Equal("Karel Host", radky(1).Cells("Drzitel").Value)
                 For Each r As DataGridViewRow In radky
                     Dim kod = New ZXing.BarcodeReader().Decode(CType(r.Cells("CarovyKod").Value, System.Drawing.Bitmap))
                     Assert.Equal(ZXing.BarcodeFormat.CODE_128, kod.BarcodeFormat)
                     Assert.Equal(r.Cells("Kupon").Value, kod.Text)
                 Next
             End Sub)
    End Sub

End Class
