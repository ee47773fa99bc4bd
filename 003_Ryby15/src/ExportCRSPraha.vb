' Exports one year's fishing permits and catch records from the working Access database into a new
' Access file, built as a copy of the VzorSumareCRS.mdb template. Button1_Click does the whole job
' in order: it picks and checks the target file name, copies the template, and writes one
' IdentifikaceMO row. It then copies each permit into prehled, reads prehled back, and turns each
' matching catch record into sumar rows keyed by id_prehled. The order matters: sumar rows need
' id_prehled values, which are only available after prehled has been written to the new file and
' read again. At the end it closes the form and fills InfoExport with a count and sums queried
' from the new file, while the Load handler only shows the licence number, user and year.
Imports System.Data.OleDb

''' <summary>
''' Form that runs the export. The target file name, the source database and the table suffixes all
''' come from the shared values LicenceCisloMO, LicenceUzivatel, Letopocet and AdresaDatabaze.
''' </summary>
Public Class ExportCRSPraha
    ''' <summary>
    ''' Closes the form without exporting anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the complete export. Every step after the file-name check writes straight into the new
    ''' file, so an interrupted run leaves a partly filled copy of the template. Errors on single
    ''' rows are shown in a message box and the loop moves on to the next row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Export dat za úlovky pro centrální statistiku ČRS do databáze Microsoft Access
        Dim NovaDatabaze As String = ""
        'otevření (vytvoření) cílového souboru pro export databáze
        Try
            ' Suggests the file name that the check below requires. For example, MO 1234 and year
            ' 2015 give "1234-2015.mdb".
            SaveFileDialog1.FileName = LicenceCisloMO & "-" & Letopocet & ".mdb"
            SaveFileDialog1.Title = "Zvolte adresu (složku) exportu dat"
            ' Limits the dialog to .mdb files, because the connection strings below use the Jet
            ' provider, which opens that format.
            SaveFileDialog1.Filter = "(*.mdb)|*.mdb"
            ' If the user cancels, the export stops here before any file is touched.
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                NovaDatabaze = SaveFileDialog1.FileName
            Else
                ' Reached only on cancel. Nothing has been created or deleted yet.
                MsgBox("Volba nebyla provedenařipojena - nelze pokračovat!")
                Exit Sub
            End If
        Catch exc As Exception
            ' After this error the code keeps going with NovaDatabaze still empty. The name check
            ' below then fails on it, shows its message and leaves the method.
            MsgBox("Nepodařilo se otevřít databázi!" & Chr(13) & exc.ToString)
        End Try
        'kontrola názvu souboru - jestli začíná číslem aktuální MO
        Try
            ' Reads fixed positions counted from the end of the full path. For "...\1234-2015.mdb"
            ' of length L, Mid(L-12, 4) gives "1234" and Mid(L-7, 4) gives "2015". This works only
            ' for a four-digit MO number and a four-digit year in the name. Any other length or
            ' format makes CInt fail or the numbers differ, and the export stops.
            If Not ((CInt(Mid(NovaDatabaze, Len(NovaDatabaze) - 12, 4)) = LicenceCisloMO) And (CInt(Mid(NovaDatabaze, Len(NovaDatabaze) - 7, 4)) = Letopocet)) Then
                MsgBox("Název souboru s exportem dat musí být složen z čísla vaší MO, pomlčky a letopočtu, za který je proveden export dat!")
                Exit Sub
            End If
        Catch exc As Exception
            ' A name that CInt cannot convert lands here and gets the same message as a mismatch.
            MsgBox("Název souboru s exportem dat musí být složen z čísla vaší MO, pomlčky a letopočtu, za který je proveden export dat!")
            Exit Sub

        End Try
        ' vymazání nového souboru pro export, pokud existuje
        Try
            ' Any error from this delete is ignored, and the export carries on.
            Kill(NovaDatabaze & LicenceCisloMO & "-" & Letopocet & ".mdb")
        Catch ex As Exception
        End Try
        'kopírování struktury statistické databáze do nového souboru
        Try
            ' Removes the last ten characters of AdresaDatabaze, which the message below names as
            ' Data15.mdb. That leaves the folder of the source file, and the template
            ' VzorSumareCRS.mdb must sit in that folder. FileCopy puts the template's empty tables
            ' into the chosen target file.
            FileCopy(Mid$(AdresaDatabaze, 1, Len(AdresaDatabaze) - 10) & "VzorSumareCRS.mdb", NovaDatabaze)
        Catch exc As Exception
            ' Without the template there is no table structure in the target, so the export stops.
            MsgBox("Soubor VzorSumareCRS.mdb nebyl ve složce zdrojového souboru (Data15.mdb) nalezen. Nelze pokračovat!" & vbCrLf & "Ve složce, ve které je soubor, ze kterého provádíte export dat (Data15.mdb), musí být i soubor VzorSumareCRS.mdb." & vbCrLf & "Tento soubor by měl být, po řádné instalaci aplikace, v původní složce aplikace (složka Ryby15)!")
            Exit Sub
        End Try
        'spojení s novou databází a vyčištění
        Dim ConX As New OleDbConnection
        Dim Prov, Sour As String
        ' Jet 4.0 OLE DB provider for .mdb files. It loads only in a 32-bit process.
        Prov = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' Sour points at the new export file. It is reused below for ConX and ConU, so every write
        ' goes to the target and never to the source database.
        Sour = "Data Source = " & NovaDatabaze
        ConX.ConnectionString = Prov & Sour

        ' One adapter variable is reassigned for every table. Each CommandBuilder is tied to the
        ' adapter object current at the time it was created.
        Dim DA As OleDbDataAdapter
        'vyčistí tabulku, pokud se import provádí opakovaně
        DA = New OleDbDataAdapter("DELETE * From IdentifikaceMO", ConX)
        Dim DSd As New DataSet
        DA.Fill(DSd, "IdentifikaceMO")
        ConX.Close()

        'vyplní tabulku identifikace mys
        DA = New OleDbDataAdapter("Select * From IdentifikaceMO", ConX) ' výběr tabulky s daty
        Dim DS As New DataSet
        DA.Fill(DS, "IdentifikaceMO")
        ' The builder derives the INSERT command from the SELECT above. DA.Update uses that
        ' command for rows that are in the Added state.
        Dim CBx As OleDbCommandBuilder = New OleDbCommandBuilder(DA) 'povela pro uložení záznamu
        Try
            Dim Qrow As DataRow = DS.Tables("IdentifikaceMO").NewRow
            ' Kód and Cislo both receive the MO number.
            Qrow("Kód") = LicenceCisloMO 'identifikace aktuální mys
            Qrow("Nazev") = LicenceUzivatel
            Qrow("Cislo") = LicenceCisloMO
            ' Integer division keeps the thousands: MO 1234 gives Svaz 1.
            Qrow("Svaz") = LicenceCisloMO \ 1000
            DS.Tables("IdentifikaceMO").Rows.Add(Qrow)
            ' Writes the single identification row at once. A failure is only reported, and the
            ' permit export still runs.
            DA.Update(DS, "IdentifikaceMO")
        Catch exc As Exception
            MsgBox("Nepodařilo se uložit informace do tabulky IdentifikaceMO!" & Chr(13) & exc.ToString)
        End Try

        'spojení s databází - povolenky
        Dim ConR As New OleDbConnection
        Dim Rezervaty As String
        ' Permits and catches are read from the working database at AdresaDatabaze. Only their
        ' copies are written to the export file.
        Rezervaty = "Data Source = " & AdresaDatabaze
        ConX.ConnectionString = Prov & Sour
        ConR.ConnectionString = Prov & Rezervaty
        'vytvoří adaptér a datovou sadu pro povolenky 
        DA = New OleDbDataAdapter("SELECT * FROM Povolenky" & Letopocet, ConR)
        Dim TablePovolenky As New DataTable
        'zaplní tabulku povolenky daty
        DA.Fill(TablePovolenky)
        'vytvoří adaptér a datovou sadu pro tabulku přehled 
        DA = New OleDbDataAdapter("SELECT * FROM prehled", ConX)
        DS = New DataSet
        DA.Fill(DS, "prehled")

        Dim Cbp As OleDbCommandBuilder = New OleDbCommandBuilder(DA) 'povela pro uložení záznamu 
        Dim i As Long
        ' Number of permits, used as the divisor for the progress bar. With zero permits the loop
        ' does not run, so there is no division by zero.
        Dim i_max As Long = TablePovolenky.Rows.Count 'kontrola
        ' Copies each permit into prehled. Each pass adds one row and writes it to disk at once
        ' with its own Update. A failing permit is reported by itself and skipped.
        For i = 0 To TablePovolenky.Rows.Count - 1 Step 1
            Try
                Dim Qrow As DataRow
                Qrow = DS.Tables("prehled").NewRow
                Qrow("Rok") = Letopocet ' navazuje na aktuální rok
                Qrow("id_mo") = LicenceCisloMO 'identifikace aktuálního mysu
                ' Mid on the coupon number gives a string. Characters 1 to 5 of "123456789012"
                ' give "12345", which the column conversion then stores.
                Qrow("kod_povol") = Mid(TablePovolenky.Rows(i)("Kupon"), 1, 5) ' kód povolenky (celé číslo, které není uloženo jako string) rovná se pěti prvním číslicím čísla kuponu
                ' Starts the permit kind code with "4" followed by the thousands of the MO number.
                ' For MO 1234 that gives "41".
                Dim sDruh As String = "4" & CStr(LicenceCisloMO \ 1000)
                'určení typu povolenky, třetí číslice čísla kuponu 1 (roční), 4 nebo 5 (týdenní), 6 (hostovacích vod), 7,9 (jednotné), 
                Dim sPovolenka As String = Mid(TablePovolenky.Rows(i)("Kupon"), 3, 1)
                ' The digit is compared numerically with the integer cases. A digit not listed (0,
                ' 8 or 9) adds nothing, and a non-digit makes the conversion throw into the Catch
                ' below.
                Select Case sPovolenka
                    Case 1, 2, 6
                        sDruh = sDruh & "1"
                    Case 3, 4, 5, 7
                        sDruh = sDruh & "3"
                End Select
                ' Second part of the code, taken from the first digit of the coupon. Coupon
                ' "123456789012" has third digit 3 and first digit 1, giving "413US". A coupon
                ' starting with 8 and third digit 1 gives "411CS" for MO 1234.
                sPovolenka = Mid(TablePovolenky.Rows(i)("Kupon"), 1, 1)
                Select Case sPovolenka
                    Case 1, 2, 3, 4, 5, 6, 7 'US
                        sDruh = sDruh & "US"
                    Case 8
                        sDruh = sDruh & "CS"
                    Case 9
                        sDruh = sDruh & "--"
                End Select
                Qrow("pov_svaz") = sDruh
                ' Characters 8 to 12 of the coupon become a number. "123456789012" gives 89012. A
                ' coupon shorter than 12 characters gives fewer digits, and a coupon shorter than
                ' 8 gives an empty string, which makes CLng throw.
                Qrow("cis_znamky") = CLng(Mid(TablePovolenky.Rows(i)("Kupon"), 8, 5))
                Qrow("jmeno") = "-"
                ' Only the first 20 characters of the holder's name are kept.
                Qrow("prijmeni") = Mid(TablePovolenky.Rows(i)("Drzitel"), 1, 20)
                Qrow("bez_ulovku") = 0
                Qrow("logo") = "-"
                ' The full coupon number is stored so that the catch export below can find this
                ' row again by comparing coupons.
                Qrow("kupon") = TablePovolenky.Rows(i)("Kupon")
                DS.Tables("prehled").Rows.Add(Qrow) 'přidá záznam do databáze
                ' Update sends only rows still in the Added state. Rows written successfully are
                ' accepted, so earlier permits are not inserted again.
                DA.Update(DS, "prehled") 'aktualizuje záznam na disk
            Catch exc As Exception
                MsgBox("Nepodařilo se uložit informaci o povolence " & TablePovolenky.Rows(i)("Kupon") & " do tabulky prehled!" & Chr(13) & exc.ToString)
            End Try
            ' i runs from 0 to i_max-1, so inside the loop the bar stops short of 100. For 200
            ' permits, i = 50 shows 25. The line after the loop sets 100.
            ProgressBarPovolenky.Value = Int(100 * i / i_max) 'vypočítá procenta zpracování
            ProgressBarPovolenky.Refresh() 'obnoví displej
        Next
        ProgressBarPovolenky.Value = 100
        ProgressBarPovolenky.Refresh() 'obnoví displej
        'spojení s databází - prehled
        Dim conp As New OleDbConnection
        ' Separate connection to the export file, used only to read prehled back.
        Dim ConU As New OleDbConnection
        ConU.ConnectionString = Prov & Sour
        'vytvoří adaptér a datovou sadu pro tabulku 
        DA = New OleDbDataAdapter("Select * From prehled", ConU)
        Dim TablePrehled As New DataTable
        'zaplní tabulku přehled daty
        DA.Fill(TablePrehled)
        'spojení s databází - sumar
        Dim SumareCRS As String = "Data Source = " & AdresaDatabaze
        conp.ConnectionString = Prov & SumareCRS
        'vytvoří adaptér a datovou sadu pro tabulku 
        DA = New OleDbDataAdapter("Select * From Ulovky" & Letopocet, conp)
        Dim TableUPovolenky As New DataTable
        'zaplní tabulku ulovky daty
        DA.Fill(TableUPovolenky)
        'spojení s novou databází pro tabulku sumar 
        DA = New OleDbDataAdapter("Select * From sumar", ConX)
        DS = New DataSet
        DA.Fill(DS, "sumar")
        Cbp = New OleDbCommandBuilder(DA) 'povela pro uložení záznamu


        'procházení tabulky TableUlOvky
        Dim j As Long

        ' The progress bar now measures catch records instead of permits.
        i_max = TableUPovolenky.Rows.Count 'kontrola
        ' For each catch record, scans prehled from the start to find the permit with the same
        ' coupon. The cost grows with catch records times permits. A catch record whose coupon is
        ' not in prehled produces no sumar rows and no message.
        For i = 0 To TableUPovolenky.Rows.Count - 1 Step 1
            'procházení tabulky prehled, zda existuje povolenka pro aktuální záznam z TableUlovky
            For j = 0 To TablePrehled.Rows.Count - 1 Step 1
                ' Both values come from object columns, so = is a late-bound comparison of the
                ' stored coupon values.
                If TablePrehled.Rows(j)("kupon") = TableUPovolenky.Rows(i)("Kupon") Then
                    'aktuAlní povolenka (záznam) v prehled, zjištěna lze pokračovat
                    ' dochazky
                    Try
                        ' Attendance row, written for every matched record whatever Dochazky
                        ' holds. It uses fish index 0 with zero pieces and weight, so that
                        ' attendance and catches can be told apart in sumar.
                        Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                        Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                        Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                        Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                        Qrow("index_ryby") = 0 'dochazky ve správné dataci
                        Qrow("ks") = 0 'kusy
                        Qrow("kg") = 0 'kilogramy
                        Qrow("doch") = TableUPovolenky.Rows(i)("Dochazky")
                        ' id_straz is first given "" and then 0 two lines later, so the row is
                        ' stored with 0.
                        Qrow("id_straz") = "" 'rozšíření pro stráže
                        Qrow("dat_straz") = "" 'rozšíření pro stráže
                        Qrow("id_straz") = 0
                        Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                        DS.Tables("sumar").Rows.Add(Qrow)
                        ' Each sumar row is written at once. If the insert fails, the row remains
                        ' in the table in the Added state, so a later Update call sends it again.
                        DA.Update(DS, "sumar")
                    Catch exc As Exception
                        MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                    End Try
                    ' Kapr
                    If (TableUPovolenky.Rows(i)("KaprKS") > 0) And (TableUPovolenky.Rows(i)("KaprKG") > 0) Then
                        Try
                            ' Same layout as the attendance row, but doch is 0 and ks/kg hold the
                            ' species' figures. Summing sumar therefore counts attendance only
                            ' once per catch record.
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            ' Index 1 marks the carp row.
                            Qrow("index_ryby") = 1
                            Qrow("ks") = TableUPovolenky.Rows(i)("KaprKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("KaprKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Lín
                    If (TableUPovolenky.Rows(i)("LinKS") > 0) And (TableUPovolenky.Rows(i)("LinKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            ' Index 2 marks the tench row.
                            Qrow("index_ryby") = 2
                            Qrow("ks") = TableUPovolenky.Rows(i)("LinKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("LinKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Cejn
                    If (TableUPovolenky.Rows(i)("CejnKS") > 0) And (TableUPovolenky.Rows(i)("CejnKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 3
                            Qrow("ks") = TableUPovolenky.Rows(i)("CejnKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("CejnKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Tloustka
                    If (TableUPovolenky.Rows(i)("TloustKS") > 0) And (TableUPovolenky.Rows(i)("TloustKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 4
                            Qrow("ks") = TableUPovolenky.Rows(i)("TloustKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("TloustKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Okoun
                    If (TableUPovolenky.Rows(i)("OkounKS") > 0) And (TableUPovolenky.Rows(i)("OkounKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 5
                            Qrow("ks") = TableUPovolenky.Rows(i)("OkounKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("OkounKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Parmice
                    If (TableUPovolenky.Rows(i)("ParmaKS") > 0) And (TableUPovolenky.Rows(i)("ParmaKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 6
                            Qrow("ks") = TableUPovolenky.Rows(i)("ParmaKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("ParmaKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Ostroretka
                    If (TableUPovolenky.Rows(i)("OstroretkaKS") > 0) And (TableUPovolenky.Rows(i)("OstroretkaKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 7
                            Qrow("ks") = TableUPovolenky.Rows(i)("OstroretkaKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("OstroretkaKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Podoustev
                    If (TableUPovolenky.Rows(i)("PodoustevKS") > 0) And (TableUPovolenky.Rows(i)("PodoustevKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 8
                            Qrow("ks") = TableUPovolenky.Rows(i)("PodoustevKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("PodoustevKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Štika
                    If (TableUPovolenky.Rows(i)("StikaKS") > 0) And (TableUPovolenky.Rows(i)("StikaKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 9
                            Qrow("ks") = TableUPovolenky.Rows(i)("StikaKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("StikaKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Candat
                    If (TableUPovolenky.Rows(i)("CandatKS") > 0) And (TableUPovolenky.Rows(i)("CandatKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 10
                            Qrow("ks") = TableUPovolenky.Rows(i)("CandatKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("CandatKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Sumec
                    If (TableUPovolenky.Rows(i)("SumecKS") > 0) And (TableUPovolenky.Rows(i)("SumecKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 11
                            Qrow("ks") = TableUPovolenky.Rows(i)("SumecKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("SumecKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Uhor
                    If (TableUPovolenky.Rows(i)("UhorKS") > 0) And (TableUPovolenky.Rows(i)("UhorKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 12
                            Qrow("ks") = TableUPovolenky.Rows(i)("UhorKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("UhorKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Pstruh obecný
                    If (TableUPovolenky.Rows(i)("PObecnyKS") > 0) And (TableUPovolenky.Rows(i)("PObecnyKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 13
                            Qrow("ks") = TableUPovolenky.Rows(i)("PObecnyKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("PObecnyKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Pstruh duhový
                    If (TableUPovolenky.Rows(i)("PDuhovyKS") > 0) And (TableUPovolenky.Rows(i)("PDuhovyKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 14
                            Qrow("ks") = TableUPovolenky.Rows(i)("PDuhovyKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("PDuhovyKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Lipan
                    If (TableUPovolenky.Rows(i)("LipanKS") > 0) And (TableUPovolenky.Rows(i)("LipanKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 15
                            Qrow("ks") = TableUPovolenky.Rows(i)("LipanKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("LipanKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Sivěn říční
                    If (TableUPovolenky.Rows(i)("SivenKS") > 0) And (TableUPovolenky.Rows(i)("SivenKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 16
                            Qrow("ks") = TableUPovolenky.Rows(i)("SivenKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("SivenKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Boleň
                    If (TableUPovolenky.Rows(i)("BolenKS") > 0) And (TableUPovolenky.Rows(i)("BolenKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 17
                            Qrow("ks") = TableUPovolenky.Rows(i)("BolenKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("BolenKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Mramena
                    If (TableUPovolenky.Rows(i)("ManenaKS") > 0) And (TableUPovolenky.Rows(i)("ManenaKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 18
                            Qrow("ks") = TableUPovolenky.Rows(i)("ManenaKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("ManenaKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Hlavatka
                    If (TableUPovolenky.Rows(i)("HlavatkaKS") > 0) And (TableUPovolenky.Rows(i)("HlavatkaKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 19
                            Qrow("ks") = TableUPovolenky.Rows(i)("HlavatkaKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("HlavatkaKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Amur
                    If (TableUPovolenky.Rows(i)("AmurKS") > 0) And (TableUPovolenky.Rows(i)("AmurKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 20
                            Qrow("ks") = TableUPovolenky.Rows(i)("AmurKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("AmurKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Tolstolobik
                    If (TableUPovolenky.Rows(i)("TolstolobikKS") > 0) And (TableUPovolenky.Rows(i)("TolstolobikKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 21
                            Qrow("ks") = TableUPovolenky.Rows(i)("TolstolobikKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("TolstolobikKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Karas
                    If (TableUPovolenky.Rows(i)("KarasKS") > 0) And (TableUPovolenky.Rows(i)("KarasKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 22
                            Qrow("ks") = TableUPovolenky.Rows(i)("KarasKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("KarasKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Mnik
                    If (TableUPovolenky.Rows(i)("MnikKS") > 0) And (TableUPovolenky.Rows(i)("MnikKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 23
                            Qrow("ks") = TableUPovolenky.Rows(i)("MnikKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("MnikKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Jesen
                    If (TableUPovolenky.Rows(i)("JesenKS") > 0) And (TableUPovolenky.Rows(i)("JesenKG") > 0) Then
                        Try
                            Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                            Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                            Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                            Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                            Qrow("index_ryby") = 24
                            Qrow("ks") = TableUPovolenky.Rows(i)("JesenKS")
                            Qrow("kg") = TableUPovolenky.Rows(i)("JesenKG")
                            Qrow("doch") = 0
                            Qrow("id_straz") = "" 'rozšíření pro stráže
                            Qrow("dat_straz") = "" 'rozšíření pro stráže
                            Qrow("id_straz") = 0
                            Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                            DS.Tables("sumar").Rows.Add(Qrow)
                            DA.Update(DS, "sumar")
                        Catch exc As Exception
                            MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                        End Try
                    End If
                    'Ostatní druhy obecně
                    If Not ((TableUPovolenky.Rows(i)("OstatniKS") > 0) And (TableUPovolenky.Rows(i)("OstatniKG") > 0)) Then
                        Exit For
                    End If
                    Try
                        Dim Qrow As DataRow = DS.Tables("sumar").NewRow
                        Qrow("id_prehled") = TablePrehled.Rows(j)("id_prehled")
                        Qrow("cis_reviru") = TableUPovolenky.Rows(i)("Revir")
                        Qrow("cis_podrev") = TableUPovolenky.Rows(i)("Podrevir")
                        ' Index 25 collects all species without a block of their own.
                        Qrow("index_ryby") = 25
                        Qrow("ks") = TableUPovolenky.Rows(i)("OstatniKS")
                        Qrow("kg") = TableUPovolenky.Rows(i)("OstatniKG")
                        Qrow("doch") = 0
                        Qrow("id_straz") = "" 'rozšíření pro stráže
                        Qrow("dat_straz") = "" 'rozšíření pro stráže
                        Qrow("id_straz") = 0
                        Qrow("kupon") = TableUPovolenky.Rows(i)("kupon")
                        DS.Tables("sumar").Rows.Add(Qrow)
                        DA.Update(DS, "sumar")
                    Catch exc As Exception
                        MsgBox("Nepodařilo se uložit informaci o úlovku z povolenky č. kuponu " & TableUPovolenky.Rows(i)("Kupon") & " do tabulky sumar!" & Chr(13) & exc.ToString)
                    End Try
                    ' Leaves the prehled scan after the first match, even if several prehled rows
                    ' share the coupon.
                    Exit For
                End If
            Next
            ' Same percentage rule as for permits, based on the count of catch records.
            ProgressBarUlovky.Value = Int(100 * i / i_max) 'vypočítá procenta zpracování
            ProgressBarUlovky.Refresh() 'obnoví displej
        Next
        ProgressBarUlovky.Value = 100
        ProgressBarUlovky.Refresh() 'obnoví displej
        ' Close does not end this method. The message box and the result window below still run
        ' after the form is hidden.
        Me.Close()
        MsgBox("Hotovo!")
        ' informační okno s výsledky exportu dat
        InfoExport.Show()
        'informace o počtu povolenek (prehled)
        Dim ConN As New OleDbConnection
        Dim Data As String
        Data = "Data Source = " & NovaDatabaze
        ' New connection to the export file, used for the summary queries.
        ConN.ConnectionString = Prov & Data
        ' Counts the permit rows that actually reached prehled. A permit whose insert failed is
        ' not counted.
        DA = New OleDbDataAdapter("SELECT COUNT(id_prehled) AS Pocet FROM prehled", ConN)
        Dim Qtab As New DataTable
        DA.Fill(Qtab)
        ' The count is assigned to a Text property, which relies on implicit conversion to String.
        InfoExport.LabelPovolenky.Text = Qtab.Rows(0)("Pocet")
        Qtab.Clear()
        DA.Dispose()
        ' The sums run over every sumar row. Attendance rows add to Dochazky only, and species
        ' rows add to kg and ks only.
        DA = New OleDbDataAdapter("SELECT SUM(kg) AS Kila, SUM(ks) AS Kusy, SUM(doch) AS Dochazky FROM sumar", ConN)
        Qtab = New DataTable
        DA.Fill(Qtab)
        ' informace o úlovcích (sumar)
        InfoExport.LabelUlovkyKG.Text = Format(Qtab.Rows(0)("Kila"), "0")
        InfoExport.LabelUlovkyKS.Text = Qtab.Rows(0)("Kusy")
        InfoExport.LabelDochazky.Text = Qtab.Rows(0)("Dochazky")
        'u SR a MO se neprovádí export dat
        InfoExport.LabelCleni.Text = "Neexportuje se"
        InfoExport.LabelVyznamenani.Text = "Neexportuje se"
        InfoExport.LabelKarnaOpatreni.Text = "Neexportuje se"
        InfoExport.LabelKontrolyRS.Text = "Neexportuje se"
        InfoExport.LabelVyznamenani.Text = "Neexportuje se"
        InfoExport.LabelCleniRS.Text = "Neexportuje se"
    End Sub

    ''' <summary>
    ''' Shows the values that the export will use, so the user can check them before starting. The
    ''' MO number and year shown here are the ones the file name must contain.
    ''' </summary>
    Private Sub ExportCRSPraha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelCisloMO.Text = LicenceCisloMO
        LabelUzivatel.Text = LicenceUzivatel
        LabelRok.Text = Letopocet

    End Sub
End Class
