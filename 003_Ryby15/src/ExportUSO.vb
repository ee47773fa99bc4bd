Imports System.Data.OleDb

''' <summary>
''' Export of the own MO's data of one year for ÚS Ostrava. CisloMO and RokExportuUSO come from
''' VolbaExportUSO, which has shown the counts of the groups exported here. The ExportUSO.mdb template
''' beside the database is copied to the chosen file and filled; every row carries the MO number, so
''' that ÚS Ostrava can join the files of its MOs into the files ImportUSOUlovky and
''' ImportUSOKontrolyRS read. InfoExport then shows what the file holds.
''' </summary>
Public Class ExportUSO

    Dim ConR As New OleDbConnection 'zdrojová databáze
    Dim ConX As New OleDbConnection 'soubor exportu

    ' Catch columns of Ulovky in the order of KodRyby 1 to 25 that ImportUSOUlovky reads (25 = other species).
    Dim Ryby() As String = {"Kapr", "Lin", "Cejn", "Tloust", "Okoun", "Parma", "Ostroretka", "Podoustev", "Stika", "Candat", "Sumec", "Uhor", "PObecny", "PDuhovy", "Lipan", "Siven", "Bolen", "Manena", "Hlavatka", "Amur", "Tolstolobik", "Karas", "Mnik", "Jesen", "Ostatni"}

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ExportUSO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelCisloMO.Text = CisloMO
        LabelRok.Text = RokExportuUSO
    End Sub

    ''' <summary>
    ''' Rows of a query on the source database; the values fill its ? in order.
    ''' </summary>
    Private Function Zdroj(ByVal Dotaz As String, ByVal ParamArray Hodnoty() As Object) As DataTable
        Dim DA As New OleDbDataAdapter(Dotaz, ConR)
        For Each Hodnota As Object In Hodnoty
            DA.SelectCommand.Parameters.AddWithValue("?", Hodnota)
        Next
        Dim Tabulka As New DataTable
        DA.Fill(Tabulka)
        Return Tabulka
    End Function

    ''' <summary>
    ''' The (empty) table of the export file in DS, with the command builder giving the INSERT of Update.
    ''' </summary>
    Private Function Cil(ByVal Tabulka As String, ByVal DS As DataSet) As OleDbDataAdapter
        Dim DA As New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConX)
        DA.Fill(DS, Tabulka)
        Dim CB As New OleDbCommandBuilder(DA)
        LabelInfo.Text = "Export tabulky " & Tabulka & "..."
        LabelInfo.Refresh()
        Return DA
    End Function

    Private Sub Uloz(ByVal DA As OleDbDataAdapter, ByVal DS As DataSet, ByVal Tabulka As String)
        Try
            DA.Update(DS, Tabulka)
        Catch exc As Exception
            MsgBox("Nepodařilo se uložit data do tabulky " & Tabulka & "!" & Chr(13) & exc.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the template and exports members, guards, inspections, catches, awards and disciplinary
    ''' measures of the year, as VolbaExportUSO counted them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim NovaDatabaze As String
        'volba cílového souboru exportu
        SaveFileDialog1.FileName = CisloMO & "-" & RokExportuUSO & ".mdb"
        SaveFileDialog1.Title = "Zvolte adresu (složku) exportu dat"
        SaveFileDialog1.Filter = "(*.mdb)|*.mdb"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            NovaDatabaze = SaveFileDialog1.FileName
        Else
            MsgBox("Volba nebyla provedena - nelze pokračovat!")
            Exit Sub
        End If
        'kopírování struktury exportní databáze do nového souboru
        Try
            FileCopy(IO.Path.Combine(IO.Path.GetDirectoryName(AdresaDatabaze), "ExportUSO.mdb"), NovaDatabaze)
        Catch exc As Exception
            MsgBox("Soubor ExportUSO.mdb nebyl ve složce zdrojového souboru (Data15.mdb) nalezen. Nelze pokračovat!" & vbCrLf & "Ve složce, ve které je soubor, ze kterého provádíte export dat (Data15.mdb), musí být i soubor ExportUSO.mdb.")
            Exit Sub
        End Try
        Button1.Visible = False
        Button2.Visible = False
        ConR.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & AdresaDatabaze
        ConX.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & NovaDatabaze
        Dim DS As DataSet
        Dim DA As OleDbDataAdapter
        Dim Qrow As DataRow

        'karty členů s členstvím v roce exportu
        DS = New DataSet
        DA = Cil("Cleni", DS)
        For Each R As DataRow In Zdroj("SELECT * FROM Cleni WHERE StavClenstvi" & RokExportuUSO & " = ? AND ID > 0", "Člen").Rows
            Qrow = DS.Tables("Cleni").NewRow
            Qrow("MO") = CisloMO
            Qrow("IDClena") = R("ID")
            Qrow("Legitimace") = R("Legitimace")
            Qrow("TitulPred") = R("TitulPred")
            Qrow("Jmeno") = R("Jmeno")
            Qrow("Prijmeni") = R("Prijmeni")
            Qrow("TitulZa") = R("TitulZa")
            Qrow("DatumNarozeni") = R("DatumNarozeni")
            Qrow("VekovaSkupina") = R("VekovaSkupina" & RokExportuUSO)
            DS.Tables("Cleni").Rows.Add(Qrow)
        Next
        Uloz(DA, DS, "Cleni")

        'členové rybářské stráže platní v roce exportu
        DS = New DataSet
        DA = Cil("CleniRS", DS)
        For Each R As DataRow In Zdroj("SELECT * FROM CiselnikRS WHERE PlatiOd <= ? AND PlatiDo >= ? AND ID > 0", CInt(RokExportuUSO), CInt(RokExportuUSO)).Rows
            Qrow = DS.Tables("CleniRS").NewRow
            Qrow("MO") = CisloMO
            Qrow("CisloRS") = R("CisloRS")
            Qrow("JmenoRS") = R("JmenoRS")
            Qrow("Pusobnost") = R("Pusobnost")
            Qrow("PlatiOd") = R("PlatiOd")
            Qrow("PlatiDo") = R("PlatiDo")
            DS.Tables("CleniRS").Rows.Add(Qrow)
        Next
        Uloz(DA, DS, "CleniRS")

        'kontroly rybářské stráže, jak je čte ImportUSOKontrolyRS
        DS = New DataSet
        DA = Cil("KontrolyRS", DS)
        For Each R As DataRow In Zdroj("SELECT * FROM KontrolyRS" & RokExportuUSO & " WHERE ID > 0").Rows
            Qrow = DS.Tables("KontrolyRS").NewRow
            Qrow("AutorMO") = CisloMO
            Qrow("CisloRS") = R("CisloRS")
            Qrow("DatumKontroly") = R("Datum")
            Qrow("RevirKontroly") = R("Revir")
            DS.Tables("KontrolyRS").Rows.Add(Qrow)
        Next
        Uloz(DA, DS, "KontrolyRS")

        'úlovky, jak je čte ImportUSOUlovky: docházky pod KodRyby 0, pak každý druh s úlovkem
        DS = New DataSet
        DA = Cil("Ulovky", DS)
        For Each R As DataRow In Zdroj("SELECT * FROM Ulovky" & RokExportuUSO & " WHERE ID > 0").Rows
            For KodRyby As Integer = 0 To Ryby.Length
                If KodRyby > 0 Then
                    If Not (R(Ryby(KodRyby - 1) & "KS") > 0 Or R(Ryby(KodRyby - 1) & "KG") > 0) Then Continue For
                End If
                Qrow = DS.Tables("Ulovky").NewRow
                Qrow("MO_Porizeni") = CisloMO
                Qrow("Kupon") = R("Kupon")
                Qrow("Revir") = R("Revir")
                Qrow("Podrevir") = R("Podrevir")
                Qrow("KodRyby") = KodRyby
                If KodRyby = 0 Then
                    Qrow("Ryba_KS") = 0
                    Qrow("Ryba_KG") = 0
                    Qrow("Dochazky") = R("Dochazky")
                Else
                    Qrow("Ryba_KS") = R(Ryby(KodRyby - 1) & "KS")
                    Qrow("Ryba_KG") = R(Ryby(KodRyby - 1) & "KG")
                    Qrow("Dochazky") = 0
                End If
                DS.Tables("Ulovky").Rows.Add(Qrow)
            Next
        Next
        Uloz(DA, DS, "Ulovky")

        'vyznamenání udělená v roce exportu
        DS = New DataSet
        DA = Cil("Vyznamenani", DS)
        For Each R As DataRow In Zdroj("SELECT * FROM Vyznamenani WHERE YEAR(Datum) = ? AND ID > 0", CInt(RokExportuUSO)).Rows
            Qrow = DS.Tables("Vyznamenani").NewRow
            Qrow("MO") = CisloMO
            Qrow("IDClena") = R("IDClena")
            Qrow("Datum") = R("Datum")
            Qrow("Vyznamenani") = R("Vyznamenani")
            Qrow("Duvod") = R("Duvod")
            DS.Tables("Vyznamenani").Rows.Add(Qrow)
        Next
        Uloz(DA, DS, "Vyznamenani")

        'kárná opatření uložená v roce exportu
        DS = New DataSet
        DA = Cil("KarnaOpatreni", DS)
        For Each R As DataRow In Zdroj("SELECT * FROM KarnaOpatreni WHERE YEAR(Datum) = ? AND ID > 0", CInt(RokExportuUSO)).Rows
            Qrow = DS.Tables("KarnaOpatreni").NewRow
            Qrow("MO") = CisloMO
            Qrow("IDClena") = R("IDClena")
            Qrow("Datum") = R("Datum")
            Qrow("Opatreni") = R("Opatreni")
            Qrow("Organ") = R("Organ")
            Qrow("Duvod") = R("Duvod")
            Qrow("Odklad") = R("Odklad")
            Qrow("PlatiDo") = R("PlatiDo")
            DS.Tables("KarnaOpatreni").Rows.Add(Qrow)
        Next
        Uloz(DA, DS, "KarnaOpatreni")

        Me.Close()
        MsgBox("Hotovo!")
        ' informační okno s obsahem souboru exportu
        InfoExport.Show()
        Dim Qtab As New DataTable
        DA = New OleDbDataAdapter("SELECT (SELECT COUNT(*) FROM Cleni) AS Cleni, (SELECT COUNT(*) FROM CleniRS) AS CleniRS, (SELECT COUNT(*) FROM KontrolyRS) AS KontrolyRS, " &
                                  "(SELECT COUNT(*) FROM Vyznamenani) AS Vyznamenani, (SELECT COUNT(*) FROM KarnaOpatreni) AS KarnaOpatreni, " &
                                  "(SELECT SUM(Ryba_KG) FROM Ulovky) AS Kila, (SELECT SUM(Ryba_KS) FROM Ulovky) AS Kusy, (SELECT SUM(Dochazky) FROM Ulovky) AS Dochazky", ConX)
        DA.Fill(Qtab)
        InfoExport.LabelCleni.Text = Qtab.Rows(0)("Cleni")
        InfoExport.LabelCleniRS.Text = Qtab.Rows(0)("CleniRS")
        InfoExport.LabelKontrolyRS.Text = Qtab.Rows(0)("KontrolyRS")
        InfoExport.LabelVyznamenani.Text = Qtab.Rows(0)("Vyznamenani")
        InfoExport.LabelKarnaOpatreni.Text = Qtab.Rows(0)("KarnaOpatreni")
        InfoExport.LabelUlovkyKG.Text = Format(Qtab.Rows(0)("Kila"), "0")
        InfoExport.LabelUlovkyKS.Text = Format(Qtab.Rows(0)("Kusy"), "0")
        InfoExport.LabelDochazky.Text = Format(Qtab.Rows(0)("Dochazky"), "0")
        'povolenky se do ÚS Ostrava neexportují
        InfoExport.LabelPovolenky.Text = "Neexportuje se"
    End Sub
End Class
