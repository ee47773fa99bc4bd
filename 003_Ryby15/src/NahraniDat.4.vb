Imports System.Data.OleDb
Partial Public Class NahraniDat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the whole CiselnikReviru table in the internal database with the rows of the same
    ''' table in the external one, then reports how many were inserted.
    ''' </summary>
    Private Sub NahrajCiselnikReviry()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim P As Long
        Dim r As DataRow

        Tabulka = "CiselnikReviru"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        ' Both connections use the Jet 4.0 provider and differ only in the Data Source path.
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'vymazání dat v databázi
        STR_Query = "DELETE * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        ' Fill runs the adapter's select command, which here is the DELETE, so this call empties
        ' the target table. It returns no rows, and the DataSet is replaced on the next step.
        oleDA.Fill(dsZeExcelu, Tabulka)

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        ' Reloading after the delete gives an empty table with the target schema for NewRow. The
        ' command builder below attaches to this adapter, not the DELETE one, so this SELECT is
        ' what its INSERT is built from.
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        P = 0
        ' With an empty source table the loop does not run, the target stays empty after the
        ' delete, and 0 is reported.
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            r = dsZeExcelu.Tables(Tabulka).NewRow
            ' The source table must have every named column. A missing one throws here, outside
            ' the Try, and ends the import.
            r.Item("Cislo") = dtzeExcelu.Rows(Stav).Item("Cislo")
            r.Item("Nazev") = dtzeExcelu.Rows(Stav).Item("Nazev")
            r.Item("Hospodar") = dtzeExcelu.Rows(Stav).Item("Hospodar")
            r.Item("PodrevirCislo") = dtzeExcelu.Rows(Stav).Item("PodrevirCislo")
            r.Item("PodrevirNazev") = dtzeExcelu.Rows(Stav).Item("PodrevirNazev")
            Try
                dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                ' Update runs once per row. After a successful call the row is accepted, so the
                ' next call sends only the newly added row.
                oleDA.Update(dsZeExcelu, Tabulka)
                ' Counts only rows whose insert did not throw. Failed rows are skipped silently
                ' and are left out of the reported number.
                P = P + 1
            Catch ex As Exception
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Revírů - načteno " & P & " záznamů"
        ' Refresh repaints the box at once, so the line shows without waiting for the message
        ' loop.
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajCiselnikReviry for CiselnikSkupinyClenu, copying only SkupinaClenu.
    ''' </summary>
    Private Sub NahrajCiselnikCleniSkupiny()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim P As Long
        Dim r As DataRow

        Tabulka = "CiselnikSkupinyClenu"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'vymazání dat v databázi
        STR_Query = "DELETE * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        P = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            r = dsZeExcelu.Tables(Tabulka).NewRow
            r.Item("SkupinaClenu") = dtzeExcelu.Rows(Stav).Item("SkupinaClenu")
            Try
                dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                oleDA.Update(dsZeExcelu, Tabulka)
                P = P + 1
            Catch ex As Exception
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Skupiny členů - načteno " & P & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajCiselnikReviry for CiselnikUrady, copying only Urad.
    ''' </summary>
    Private Sub NahrajCiselnikUrady()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim P As Long
        Dim r As DataRow

        Tabulka = "CiselnikUrady"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'vymazání dat v databázi
        STR_Query = "DELETE * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        P = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            r = dsZeExcelu.Tables(Tabulka).NewRow
            r.Item("Urad") = dtzeExcelu.Rows(Stav).Item("Urad")
            Try
                dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                oleDA.Update(dsZeExcelu, Tabulka)
                P = P + 1
            Catch ex As Exception
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Úrady - načteno " & P & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Adds members from the external Cleni table whose Legitimace is not yet in the internal one.
    ''' No delete runs first, and existing members are left unchanged.
    ''' </summary>
    Private Sub DoplnCleny()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim leg, stav2 As Long
        Dim P, exist As Long
        Dim r As DataRow

        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM Cleni"
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, "Cleni")

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM Cleni"
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        stav2 = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            exist = 0
            For leg = 0 To (dsZeExcelu.Tables("Cleni").Rows.Count) - 1
                ' This scans every local member for each source row. Rows.Add below runs before
                ' Update, so a new row stays in the local table even if its insert throws. A
                ' Legitimace repeated in the source is therefore skipped after its first
                ' occurrence.
                If dsZeExcelu.Tables("Cleni").Rows(leg).Item("Legitimace") = dtzeExcelu.Rows(Stav).Item("Legitimace") Then
                    exist = 1
                    Exit For
                End If
            Next
            If exist = 0 Then
                r = dsZeExcelu.Tables("Cleni").NewRow

                r.Item("Legitimace") = dtzeExcelu.Rows(Stav).Item("Legitimace")
                r.Item("TitulPred") = dtzeExcelu.Rows(Stav).Item("TitulPred")
                r.Item("Jmeno") = dtzeExcelu.Rows(Stav).Item("Jmeno")
                r.Item("Prijmeni") = dtzeExcelu.Rows(Stav).Item("Prijmeni")
                r.Item("TitulZa") = dtzeExcelu.Rows(Stav).Item("TitulZa")
                r.Item("DatumNarozeni") = dtzeExcelu.Rows(Stav).Item("DatumNarozeni")

                ' The year columns are fixed from 2014 to 2020, and both databases must have each
                ' of them.
                r.Item("Skupina2014") = dtzeExcelu.Rows(Stav).Item("Skupina2014")
                r.Item("Skupina2015") = dtzeExcelu.Rows(Stav).Item("Skupina2015")
                r.Item("Skupina2016") = dtzeExcelu.Rows(Stav).Item("Skupina2016")
                r.Item("Skupina2017") = dtzeExcelu.Rows(Stav).Item("Skupina2017")
                r.Item("Skupina2018") = dtzeExcelu.Rows(Stav).Item("Skupina2018")
                r.Item("Skupina2019") = dtzeExcelu.Rows(Stav).Item("Skupina2019")
                r.Item("Skupina2020") = dtzeExcelu.Rows(Stav).Item("Skupina2020")
                r.Item("VekovaSkupina2014") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2014")
                r.Item("VekovaSkupina2015") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2015")
                r.Item("VekovaSkupina2016") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2016")
                r.Item("VekovaSkupina2017") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2017")
                r.Item("VekovaSkupina2018") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2018")
                r.Item("VekovaSkupina2019") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2019")
                r.Item("VekovaSkupina2020") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2020")
                r.Item("StavClenstvi2014") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2014")
                r.Item("StavClenstvi2015") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2015")
                r.Item("StavClenstvi2016") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2016")
                r.Item("StavClenstvi2017") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2017")
                r.Item("StavClenstvi2018") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2018")
                r.Item("StavClenstvi2019") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2019")
                r.Item("StavClenstvi2020") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2020")
                r.Item("ClenOdRoku") = dtzeExcelu.Rows(Stav).Item("ClenOdRoku")
                r.Item("BrigadniVyuziti") = dtzeExcelu.Rows(Stav).Item("BrigadniVyuziti")

                r.Item("BrigadniOmezeni2014") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2014")
                r.Item("BrigadniOmezeni2015") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2015")
                r.Item("BrigadniOmezeni2016") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2016")
                r.Item("BrigadniOmezeni2017") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2017")
                r.Item("BrigadniOmezeni2018") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2018")
                r.Item("BrigadniOmezeni2019") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2019")
                r.Item("BrigadniOmezeni2020") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2020")

                r.Item("Email") = dtzeExcelu.Rows(Stav).Item("Email")
                r.Item("Telefon") = dtzeExcelu.Rows(Stav).Item("Telefon")
                r.Item("Ulice") = dtzeExcelu.Rows(Stav).Item("Ulice")
                r.Item("CP") = dtzeExcelu.Rows(Stav).Item("CP")
                r.Item("Mesto") = dtzeExcelu.Rows(Stav).Item("Mesto")
                r.Item("PSC") = dtzeExcelu.Rows(Stav).Item("PSC")
                r.Item("PlatceBrigad") = dtzeExcelu.Rows(Stav).Item("PlatceBrigad")
                r.Item("Zena") = dtzeExcelu.Rows(Stav).Item("Zena")
                r.Item("Znacka") = dtzeExcelu.Rows(Stav).Item("Znacka")
                r.Item("ListekVydal") = dtzeExcelu.Rows(Stav).Item("ListekVydal")
                r.Item("ListekCislo") = dtzeExcelu.Rows(Stav).Item("ListekCislo")
                r.Item("ListekPlatnost") = dtzeExcelu.Rows(Stav).Item("ListekPlatnost")
                r.Item("Znamka2014") = dtzeExcelu.Rows(Stav).Item("Znamka2014")
                r.Item("Znamka2015") = dtzeExcelu.Rows(Stav).Item("Znamka2015")
                r.Item("Znamka2016") = dtzeExcelu.Rows(Stav).Item("Znamka2016")
                r.Item("Znamka2017") = dtzeExcelu.Rows(Stav).Item("Znamka2017")
                r.Item("Znamka2018") = dtzeExcelu.Rows(Stav).Item("Znamka2018")
                r.Item("Znamka2019") = dtzeExcelu.Rows(Stav).Item("Znamka2019")
                r.Item("Znamka2020") = dtzeExcelu.Rows(Stav).Item("Znamka2020")

                Try
                    dsZeExcelu.Tables("Cleni").Rows.Add(r)
                    oleDA.Update(dsZeExcelu, "Cleni")
                    stav2 = stav2 + 1
                Catch ex As Exception
                End Try
            End If
        Next

        ' Members skipped as already present and inserts that threw are not counted.
        TextBox1.Text = TextBox1.Text & vbCrLf & "Karty členů - doplněno " & stav2 & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Adds the year's work-duty records that are not already present. Existing rows are never
    ''' changed or removed.
    ''' </summary>
    Private Sub DoplnBrigady()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim B, leg, stav2 As Long
        Dim P, exist As Long
        Dim r As DataRow

        ' The table name depends on Letopocet, e.g. Brigady2015 when it is 2015, and both
        ' databases need a table of that name.
        Tabulka = "Brigady" & Letopocet
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        stav2 = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            exist = 0
            For leg = 0 To (dsZeExcelu.Tables(Tabulka).Rows.Count) - 1
                ' A record counts as existing only when all five fields match. Prace and
                ' Kontroloval are not compared, so a source row that differs only there is not
                ' added. And does not short-circuit, so all five comparisons always run.
                If (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Hodiny") = dtzeExcelu.Rows(Stav).Item("Hodiny")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("FormaPlneni") = dtzeExcelu.Rows(Stav).Item("FormaPlneni")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Misto") = dtzeExcelu.Rows(Stav).Item("Misto")) Then
                    exist = 1
                    Exit For
                End If
            Next
            If exist = 0 Then
                r = dsZeExcelu.Tables(Tabulka).NewRow

                r.Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")
                r.Item("Hodiny") = dtzeExcelu.Rows(Stav).Item("Hodiny")
                r.Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")
                r.Item("FormaPlneni") = dtzeExcelu.Rows(Stav).Item("FormaPlneni")
                r.Item("Misto") = dtzeExcelu.Rows(Stav).Item("Misto")
                r.Item("Prace") = dtzeExcelu.Rows(Stav).Item("Prace")
                r.Item("Kontroloval") = dtzeExcelu.Rows(Stav).Item("Kontroloval")
                Try
                    ' The row joins the local table before the insert, so a later identical source
                    ' row matches it and is skipped.
                    dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                    oleDA.Update(dsZeExcelu, Tabulka)
                    stav2 = stav2 + 1
                Catch ex As Exception
                End Try
            End If
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Brigady " & Letopocet & " - doplneno " & stav2 & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Adds disciplinary measures that are not yet present, matched on IDClena, Opatreni and Datum.
    ''' Existing rows are left as they are.
    ''' </summary>
    Private Sub DoplnKarnaOpatreni()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim leg, stav2 As Long
        Dim P, exist As Long
        Dim r As DataRow

        Tabulka = "KarnaOpatreni"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        stav2 = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            exist = 0
            For leg = 0 To (dsZeExcelu.Tables(Tabulka).Rows.Count) - 1
                ' Organ, Odklad, Duvod and PlatiDo are not compared. A row matching on member,
                ' measure and date is skipped even if those fields differ.
                If (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Opatreni") = dtzeExcelu.Rows(Stav).Item("Opatreni")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")) Then
                    exist = 1
                    Exit For
                End If
            Next
            If exist = 0 Then
                r = dsZeExcelu.Tables(Tabulka).NewRow
                r.Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")
                r.Item("Organ") = dtzeExcelu.Rows(Stav).Item("Organ")
                r.Item("Opatreni") = dtzeExcelu.Rows(Stav).Item("Opatreni")
                r.Item("Odklad") = dtzeExcelu.Rows(Stav).Item("Odklad")
                r.Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")
                r.Item("Duvod") = dtzeExcelu.Rows(Stav).Item("Duvod")
                r.Item("PlatiDo") = dtzeExcelu.Rows(Stav).Item("PlatiDo")
                Try
                    dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                    oleDA.Update(dsZeExcelu, Tabulka)
                    stav2 = stav2 + 1
                Catch ex As Exception
                End Try
            End If
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Kárná opatření - doplněno " & stav2 & " záznamů"
        TextBox1.Refresh()
    End Sub
End Class
