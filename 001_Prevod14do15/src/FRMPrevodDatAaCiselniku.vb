' Copies the remaining record tables from the Jet database at AdresaCleni into the one at
' AdresaData15, then fills the target's code tables from values found in the copied data.
' Everything runs in one Shown handler on the UI thread and cannot be interrupted once confirmed.
' Each transfer section pairs an adapter on a target table, whose command builder supplies the
' INSERT, with a DataTable read from the source, and writes converted rows one at a time, each
' with its own Update. One pair of counters, a 0/1 flag and one row variable are shared by all
' sections. Progress goes to TextBox1 as a log and to LabelPozice as a countdown.
Partial Public Class FRMPrevodDatAaCiselniku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once the form is first displayed, so the empty log is on screen before the long work
    ''' starts. Everything below runs synchronously, and no messages are processed until the handler
    ''' returns. That is why each change to a control is followed by an explicit Refresh, and why
    ''' the window does not respond to input during the run.
    ''' </summary>
    Private Sub FRMPrevodDatAaCiselniku_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Dotázání, zda se má pustit převod

        Dim odpoved = MsgBox("POZOR! Je připraven převod všech zbývajících dat. Jakmile ho spustíte, nebude možné ho přerušit ani ukončit. Mám spustit prpces převodu zbývajících dat?", MsgBoxStyle.YesNo)
        ' On No, the form is closed, a notice is shown and End stops the whole program at once.
        ' End is what keeps the transfer below from running: Close only returns, and execution
        ' would otherwise carry on into the first section.
        If odpoved = MsgBoxResult.No Then
            Me.Close()
            MsgBox("Nyní bude převod zbývajících dat ukončen. Můžete ho spustit později...")
            End
        End If

        ' Spuštění převodu zbývajících dat

        ' Převod záznamů vyznamenání

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů vyznamenání..." & vbNewLine
        ' Refresh repaints the box now; without it the appended line would only appear after the
        ' whole handler has finished.
        TextBox1.Refresh()

        ' Despite the names, PripojeniVyznamenani reaches the target database (AdresaData15) and
        ' serves every target table below, while PripojeniCleni reaches the source (AdresaCleni).
        ' All sections, including the code-table sections, reuse these two objects.
        Dim PripojeniVyznamenani As New OleDb.OleDbConnection
        Dim PripojeniCleni As New OleDb.OleDbConnection
        ' This is the Jet 4.0 OLE DB provider. The connections are never opened explicitly: a data
        ' adapter opens a closed connection for each Fill or Update and closes it again
        ' afterwards, so every single-row Update below opens and closes the file once.
        Dim ProviderJet As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim ZdrojData15 As String = "Data Source = " & AdresaData15
        Dim ZdrojCleni As String = "Data Source = " & AdresaCleni
        PripojeniVyznamenani.ConnectionString = ProviderJet & ZdrojData15
        PripojeniCleni.ConnectionString = ProviderJet & ZdrojCleni

        ' The whole target table is loaded so that the DataSet gets its columns. Rows already in
        ' the target stay Unchanged, so the per-row Update below never sends them back. A target
        ' that already holds records keeps them and gets the new ones added. Nothing checks
        ' whether a source record is already there, so each run adds its rows again.
        Dim daVyznamenani As New OleDb.OleDbDataAdapter("SELECT * FROM Vyznamenani", PripojeniVyznamenani)
        Dim dsVyznamenani As New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Vyznamenani")

        ' Source rows come from the Vyznamenání table of the source file into a plain DataTable,
        ' which is only read and never written back.
        Dim daCleni As New OleDb.OleDbDataAdapter("SELECT * FROM Vyznamenání", PripojeniCleni)
        Dim dtCleni As New DataTable
        daCleni.Fill(dtCleni)

        ' Constructing the command builder on the adapter gives Update an INSERT command derived
        ' from the SELECT. Without it, the first Update with an Added row would throw, and every
        ' record would land in the failure count.
        Dim cbVyznamenani As New OleDb.OleDbCommandBuilder(daVyznamenani)

        ' These success and failure counters are shared by all transfer sections. Long starts at 0
        ' here, and every later section resets both before its loop, so each logged pair covers
        ' one section only.
        Dim StazanoVyznamenani As Long
        Dim SpatneVyznamenani As Long
        ' A 0/1 flag reused by several sections: in the notes section it marks a non-empty note,
        ' in the payment and permit sections a member number that converts.
        Dim ZkouskaNaNezaplaceniLegitimace As Integer

        ' i walks the source rows of whichever section is running. RadVyznamenani is the single
        ' row variable reused for every new target row in the handler, the code tables included.
        Dim i As Long, RadVyznamenani As DataRow
        For i = 0 To dtCleni.Rows.Count - 1
            ' Countdown of rows still to process: with 250 source rows the label shows 250 at i =
            ' 0, falls by one per row and shows 1 on the last row.
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' NewRow only builds a detached row, which joins the table at Rows.Add. If an
            ' assignment below throws, the half-built row is dropped and nothing is written. A
            ' record the database refused stays Added; RejectChanges drops it, so that the next
            ' Update does not send it again. Every section does the same.
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Vyznamenani").NewRow
            ' prenesení dat do vyznamenani

            ' převod hodnoty udaje Vyznamenani
            Try
                ' CLng and CDate throw on a null or unconvertible value. The whole award then goes
                ' to the failure count, and the half-built row is never added. Vyznamenání and
                ' Důvod are copied unchanged.
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                RadVyznamenani("Vyznamenani") = dtCleni.Rows.Item(i)("Vyznamenání")
                RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("Datum"))
                RadVyznamenani("Duvod") = dtCleni.Rows.Item(i)("Důvod")
                dsVyznamenani.Tables("Vyznamenani").Rows.Add(RadVyznamenani)
                ' Update sends only the rows that are not Unchanged, which here is just the new
                ' row. After a successful insert that row is marked Unchanged, so the next call
                ' does not send it again. One record per Update means a refused record costs only
                ' itself.
                daVyznamenani.Update(dsVyznamenani, "Vyznamenani")
                ' The success count is taken only after Update returns. A refused insert jumps to
                ' the Catch and is counted as a failure instead.
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try

        Next

        ' In this section every source row lands in exactly one of the two logged numbers, because
        ' the conversion, Rows.Add and Update all share the same Try.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Dokončení převodu záznamů vyznamanení a začátek převodu záznamů přestupků

        TextBox1.Text = TextBox1.Text & "Převod záznamů vyznamenání dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        ' Putting the caret at the end of the text and scrolling to it keeps the newest log line
        ' visible as the text grows.
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů přestupků..." & vbNewLine
        TextBox1.Text = TextBox1.Text & "Upozornění: Záznamy přestupků nelze propojit se záznamy členů!" & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The same adapter, DataSet and DataTable variables are pointed at the next pair of
        ' tables. A fresh DataSet holds only the new target table, under the name the loop passes
        ' to Tables(...).
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Prestupky", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Prestupky")
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM PřestupkyRS", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        ' A new command builder is bound to the new adapter. The earlier builder stays attached to
        ' the previous adapter and does not supply commands for this one.
        Dim cbPrestupky As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Prestupky").NewRow
            ' Every offence is stored with IDClena 0, as the RS checks and record catches are
            ' further down. The source query offers no member number to read here.
            RadVyznamenani("IDClena") = 0

            ' převod hodnoty udaje PrestupceJmeno
            Try
                ' Each field has its own Try. A value that cannot be read or stored is replaced by
                ' a fallback, and the other fields of the offence still go through.
                RadVyznamenani("Osoba") = dtCleni.Rows.Item(i)("Osoba")
            Catch ex As Exception
                RadVyznamenani("Osoba") = "?"
            End Try

            ' převod hodnoty udaje Datum
            Try
                ' If the offence date fails, today's date is stored instead. Such a record then
                ' carries the date of the run, not the date of the offence.
                RadVyznamenani("Datum") = dtCleni.Rows.Item(i)("DatumPřestupku")
            Catch ex As Exception
                RadVyznamenani("Datum") = Today.Date
            End Try

            ' převod hodnoty udaje Hodina
            Try
                RadVyznamenani("Hodina") = dtCleni.Rows.Item(i)("HodinaPřestupku")
            Catch ex As Exception
                RadVyznamenani("Hodina") = "?"
            End Try

            ' převod hodnoty udaje Misto
            Try
                RadVyznamenani("Místo") = dtCleni.Rows.Item(i)("MístoPřestupku")
            Catch ex As Exception
                RadVyznamenani("Místo") = "?"
            End Try

            ' převod hodnoty udaje Popis
            Try
                RadVyznamenani("Popis") = dtCleni.Rows.Item(i)("PopisPřestupku")
            Catch ex As Exception
                RadVyznamenani("Popis") = "?"
            End Try

            ' převod hodnoty udaje ReseneiNaMiste
            Try
                RadVyznamenani("SetreninaMiste") = dtCleni.Rows.Item(i)("ŘešeníNaMístě")
            Catch ex As Exception
                RadVyznamenani("SetreniNaMiste") = "?"
            End Try

            ' převod hodnoty udaje Datumprojednani
            Try
                RadVyznamenani("DatumProjednani") = dtCleni.Rows.Item(i)("DatumProjednání")
            Catch ex As Exception
                RadVyznamenani("DatumProjednani") = "?"
            End Try

            ' převod hodnoty udaje ReseneiPoProjednani
            Try
                RadVyznamenani("ReseneiPoProjednani") = dtCleni.Rows.Item(i)("ŘeršeníPoProjednání")
            Catch ex As Exception
                RadVyznamenani("ReseneiPoProjednani") = "?"
            End Try

            ' Rows.Add and Update share this one Try. Only a failing insert counts an offence as
            ' failed; a field that fell back to "?" or today's date still counts as transferred.
            Try
                dsVyznamenani.Tables("Prestupky").Rows.Add(RadVyznamenani)
                daVyznamenani.Update(dsVyznamenani, "Prestupky")
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try

        Next

        ' The counters were reset before this loop, so these numbers cover offences only and not
        ' the awards above.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Dokončení převodu záznamů přestupků a začátek převodu záznamů poznámek

        TextBox1.Text = TextBox1.Text & "Převod záznamů přestupků dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů poznámek..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Poznamky", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Poznamky")
        ' Only two columns of Karty are read, member number and note. Every Karty row with a
        ' non-empty note becomes one target note.
        daCleni = New OleDb.OleDbDataAdapter("SELECT ČísloLegitimace, Poznámka FROM Karty", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbPoznamky As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Poznamky").NewRow

            ' kontrola zda na prislusnem radku je nejaka poznamka
            Try
                ' The flag is reset for every row, so a note found on the previous row cannot
                ' carry over. Any exception while measuring the value also leaves it at 0.
                ZkouskaNaNezaplaceniLegitimace = 0
                If (Len(dtCleni.Rows.Item(i)("Poznámka"))) > 0 Then
                    ZkouskaNaNezaplaceniLegitimace = 1
                End If
            Catch ex As Exception
                ZkouskaNaNezaplaceniLegitimace = 0
            End Try

            ' Rows without a note are skipped without touching either counter. The logged total
            ' can therefore be far smaller than the number of Karty rows.
            If ZkouskaNaNezaplaceniLegitimace = 1 Then ' pokud na radku je nejaka poznamka, zapise ji do tab. Poznamky

                Try
                    RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                    ' Only the first 199 characters are kept: a note of 250 characters is stored
                    ' as characters 1 to 199, and the rest is dropped without any message.
                    RadVyznamenani("Poznamka") = Mid(dtCleni.Rows.Item(i)("Poznámka"), 1, 199)
                    ' The source gives notes no date, so each note gets the day of the run. All
                    ' notes transferred in one run therefore share the same date.
                    RadVyznamenani("Datum") = Today.Date
                    dsVyznamenani.Tables("Poznamky").Rows.Add(RadVyznamenani)
                    daVyznamenani.Update(dsVyznamenani, "Poznamky")
                    StazanoVyznamenani = StazanoVyznamenani + 1
                Catch ex As Exception
                    SpatneVyznamenani = SpatneVyznamenani + 1
                End Try

            End If

        Next

        ' In this section the two counts add up to the number of rows that had a note, not to the
        ' number of Karty rows.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu záznamů poznámek a začátek převodu záznamů majetku

        TextBox1.Text = TextBox1.Text & "Převod záznamů poznámek dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů majetku..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' Both databases use a table named Majetek. Each source column, with diacritics, is mapped
        ' by hand to the target's plain-letter column of the same meaning.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Majetek", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Majetek")
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Majetek", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbMajetek As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Majetek").NewRow
            ' prenesení dat do Majetek
            Try
                ' nazev
                RadVyznamenani("Nazev") = dtCleni.Rows.Item(i)("Název")
                ' inventarni cislo
                RadVyznamenani("InventarniCislo") = dtCleni.Rows.Item(i)("InventárníČíslo")
                ' skupina
                RadVyznamenani("Skupina") = dtCleni.Rows.Item(i)("Skupina")
                ' datum porizeni
                RadVyznamenani("DatumPorizeni") = dtCleni.Rows.Item(i)("DatumPořízení")
                ' pocet kusu
                RadVyznamenani("Kusu") = dtCleni.Rows.Item(i)("Kusů")
                ' mera jednotky
                RadVyznamenani("MernáJednotka") = dtCleni.Rows.Item(i)("MěrnáJednotka")
                ' cena za jednotku
                RadVyznamenani("CenaZaJednotku") = dtCleni.Rows.Item(i)("CenaZaJednotku")
                ' misto uhrada
                RadVyznamenani("Misto") = dtCleni.Rows.Item(i)("Místo")
                ' osoba
                RadVyznamenani("Osoba") = dtCleni.Rows.Item(i)("OdpovědnáOsoba")
                ' Every property field is set inside one Try, so a missing source column or a
                ' value the target column cannot hold drops the whole item into the failure count.
                dsVyznamenani.Tables("Majetek").Rows.Add(RadVyznamenani)
                daVyznamenani.Update(dsVyznamenani, "Majetek")
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu záznamů majetku a začátek převodu záznamů kárných opatření

        TextBox1.Text = TextBox1.Text & "Převod záznamů majetku dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů kárných opatření..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' For disciplinary measures only the member number is converted. A record without a number
        ' that converts fails as a whole, and the other six fields are copied as they are.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM KarnaOpatreni", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "KarnaOpatreni")
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM KárnáOpatření", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbKarnaOpatreni As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("KarnaOpatreni").NewRow
            ' prenesení dat do Kárná Opatření
            Try
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                RadVyznamenani("Organ") = dtCleni.Rows.Item(i)("Orgán")
                RadVyznamenani("Opatreni") = dtCleni.Rows.Item(i)("Opatření")
                RadVyznamenani("Odklad") = dtCleni.Rows.Item(i)("Odklad")
                RadVyznamenani("Datum") = dtCleni.Rows.Item(i)("Datum")
                RadVyznamenani("Duvod") = dtCleni.Rows.Item(i)("Důvod")
                RadVyznamenani("PlatiDo") = dtCleni.Rows.Item(i)("PlatíDo")
                dsVyznamenani.Tables("KarnaOpatreni").Rows.Add(RadVyznamenani)
                daVyznamenani.Update(dsVyznamenani, "KarnaOpatreni")
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu záznamů kárných opatření a začátek převodu záznamů brigád za rok 2014

        TextBox1.Text = TextBox1.Text & "Převod záznamů kárných opatření dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '-----------------------------------------BRIGADY 2014-----------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů brigád za rok 2014..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The 2014 and 2015 brigades are separate tables on both sides and are transferred in two
        ' separate loops with identical mappings.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Brigady2014", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Brigady2014")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Brigády2014", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbBrigady2014 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Brigady2014").NewRow
            ' prenesení dat do Brigády2014
            Try
                ' ID clena
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                ' hodiny
                RadVyznamenani("Hodiny") = CSng(dtCleni.Rows.Item(i)("PočetHodin"))
                ' datum
                RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("Datum"))
                ' forma uhrady
                RadVyznamenani("FormaPlneni") = dtCleni.Rows.Item(i)("FormaPlnění")
                ' misto prace
                RadVyznamenani("Misto") = dtCleni.Rows.Item(i)("MístoPráce")
                ' popis prace
                RadVyznamenani("Prace") = dtCleni.Rows.Item(i)("PopisPráce")
                ' kontroloval
                RadVyznamenani("Kontroloval") = dtCleni.Rows.Item(i)("Ověřil")
                ' Hours go through CSng and keep their fraction, so 1.5 hours stays 1.5, unlike
                ' the catch counts further down, which go through CLng. The member number and the
                ' date must also convert, or the record fails.
                dsVyznamenani.Tables("Brigady2014").Rows.Add(RadVyznamenani)
                daVyznamenani.Update(dsVyznamenani, "Brigady2014")
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu brigád za rok 2014 a začátek převodu brigád za rok 2015

        TextBox1.Text = TextBox1.Text & "Převod záznamů brigád za rok 2014 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '----------------------------------------BRIGADY 2015------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů brigád za rok 2015..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' Same mapping as for 2014, from the source's Brigády2015 into the target's Brigady2015.
        ' The adapter and builder are again replaced, so inserts go only to the 2015 table.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Brigady2015", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Brigady2015")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Brigády2015", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbBrigady2015 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Brigady2015").NewRow
            ' prenesení dat do Brigády2015
            Try
                ' ID clena
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                ' hodiny
                RadVyznamenani("Hodiny") = CSng(dtCleni.Rows.Item(i)("PočetHodin"))
                ' datum
                RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("Datum"))
                ' forma uhrady
                RadVyznamenani("FormaPlneni") = dtCleni.Rows.Item(i)("FormaPlnění")
                ' misto prace
                RadVyznamenani("Misto") = dtCleni.Rows.Item(i)("MístoPráce")
                ' popis prace
                RadVyznamenani("Prace") = dtCleni.Rows.Item(i)("PopisPráce")
                ' kontroloval
                RadVyznamenani("Kontroloval") = dtCleni.Rows.Item(i)("Ověřil")
                dsVyznamenani.Tables("Brigady2015").Rows.Add(RadVyznamenani)
                daVyznamenani.Update(dsVyznamenani, "Brigady2015")
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu brigád za rok 2015 a začátek převodu kontrol rybářskou stráží za rok 2014

        TextBox1.Text = TextBox1.Text & "Převod záznamů brigád za rok 2015 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '----------------------------------------KONTROLA RS 2014 -------------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů kontrol rybářskou stráží za rok 2014..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' Checks by the fishing guard use the same table name in both databases. Only three source
        ' values are taken, each of them converted, and there is no member link.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM KontrolyRS2014", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "KontrolyRS2014")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM KontrolyRS2014", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbKontroly2014 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("KontrolyRS2014").NewRow
            ' prenesení dat do KontrolyRS2014
            Try
                ' CLng rounds the guard number and district number to whole numbers. A null or
                ' text value throws here, and the check is counted as failed.
                RadVyznamenani("CisloRS") = CLng(dtCleni.Rows.Item(i)("ČísloRS"))
                RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumKontroly"))
                RadVyznamenani("Revir") = CLng(dtCleni.Rows.Item(i)("RevírKontroly"))
                ' IDClena 0 is set after the conversions, so it never decides success. The check
                ' is tied to a guard number, not to a member.
                RadVyznamenani("IDClena") = 0
                dsVyznamenani.Tables("KontrolyRS2014").Rows.Add(RadVyznamenani)
                daVyznamenani.Update(dsVyznamenani, "KontrolyRS2014")
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu kontrol RS za rok 2014 a začátek převodu kontrol rybářskou stráží za rok 2015

        TextBox1.Text = TextBox1.Text & "Převod záznamů kontrol rybářskou stráží za rok 2014 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '----------------------------------------KONTROLA RS 2015 -------------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů kontrol rybářskou stráží za rok 2015..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The 2015 checks are copied with exactly the same conversions into their own target
        ' table, with counters reset.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM KontrolyRS2015", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "KontrolyRS2015")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM KontrolyRS2015", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbKontroly2015 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("KontrolyRS2015").NewRow
            ' prenesení dat do KontrolyRS2015
            Try
                RadVyznamenani("CisloRS") = CLng(dtCleni.Rows.Item(i)("ČísloRS"))
                RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumKontroly"))
                RadVyznamenani("Revir") = CLng(dtCleni.Rows.Item(i)("RevírKontroly"))
                RadVyznamenani("IDClena") = 0
                dsVyznamenani.Tables("KontrolyRS2015").Rows.Add(RadVyznamenani)
                daVyznamenani.Update(dsVyznamenani, "KontrolyRS2015")
                StazanoVyznamenani = StazanoVyznamenani + 1
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu kontrol RS za rok 2015 a začátek převodu plateb v roce 2014

        TextBox1.Text = TextBox1.Text & "Převod záznamů kontrol rybářskou stráží za rok 2015 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '-----------------------------------------PLATBY 2014-----------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů plateb za rok 2014..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The 2014 payments come from the source's Pokladna2014. Each source row holds up to five
        ' amounts, Částka1 to Částka5, with the matching texts Kapitola1 to Kapitola5. Each
        ' positive amount becomes its own target row.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2014", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Platby2014")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Pokladna2014", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbPlatby2014 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        ' Assigning the member number to this Long only tests whether it converts. The value that
        ' reaches the row is taken again through CLng below.
        Dim ZmenaId As Long
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' Amounts 2 to 5 are only examined inside this If, so a row whose first amount is empty,
            ' zero or negative transfers nothing at all. The test goes through CLng, which rounds to a
            ' whole number with halves to even: 0.4 and 0.5 give 0 and the row is skipped, while
            ' 1.5 gives 2. The amount stored below goes through CSng instead and keeps its
            ' fraction.
            If Not IsDBNull(dtCleni.Rows.Item(i)("Částka1")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka1")) > 0 Then
                dsVyznamenani.RejectChanges()
                RadVyznamenani = dsVyznamenani.Tables("Platby2014").NewRow
                ' prenesení dat do Platby2014 (1)
                ' ID clena
                ZkouskaNaNezaplaceniLegitimace = 0
                ' The implicit conversion to Long throws for a null or non-numeric member number,
                ' and the flag then stays 0.
                Try
                    ZmenaId = dtCleni.Rows.Item(i)("ČísloLegitimace")
                    ZkouskaNaNezaplaceniLegitimace = 1
                Catch ex As Exception
                    ZkouskaNaNezaplaceniLegitimace = 0
                End Try
                ' The flag guards amount 1 only. With an unreadable member number, amount 1 is
                ' skipped and counted nowhere, while amounts 2 to 5 below are still tried and each
                ' fails at CLng, adding to the failure count.
                If ZkouskaNaNezaplaceniLegitimace = 1 Then
                    Try
                        ' Each amount gets one target row. The row holds the member, the Kapitola
                        ' text, the amount on the income or expense side, the payment date, the
                        ' payer and the document number. Hotovost is always False. Pohyb is
                        ' trimmed first, so " P " counts as P; any other value, such as V, makes
                        ' the amount an expense.
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola1"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            ' The amount stored goes through CSng and keeps its fraction, so
                            ' 120.50 is stored as 120.5. The opposite column is set to 0, not left
                            ' null.
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka1"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka1"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2014").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2014")
                        ' Worked example: a row with Pohyb P, Částka1 300, Částka2 0 and Částka3
                        ' 45.5 gives two income rows, 300 under Kapitola1 and 45.5 under
                        ' Kapitola3. Částka2 adds nothing and is counted nowhere.
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' Amount 2 reuses the member, date, payer, document and direction of the same
                ' source row. Only the amount and the Kapitola2 text differ from slot 1.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka2")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka2")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2014").NewRow
                    ' prenesení dat do Platby2014 (2)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola2"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka2"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka2"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2014").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2014")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' Slot 3 follows the same pattern. A null, zero or negative amount skips the slot
                ' silently, with no count.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka3")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka3")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2014").NewRow
                    ' prenesení dat do Platby2014 (3)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola3"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka3"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka3"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2014").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2014")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' The slots do not depend on each other. A failure in slot 4 is counted once, and
                ' slot 5 is still tried.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka4")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka4")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2014").NewRow
                    ' prenesení dat do Platby2014 (4)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola4"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka4"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka4"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2014").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2014")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' This is the last slot, so one source row can yield up to five target rows and up
                ' to five counts.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka5")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka5")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2014").NewRow
                    ' prenesení dat do Platby2014 (5)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola5"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka5"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka5"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2014").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2014")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If
            End If

        Next

        ' These counts are per target row, not per source row: a source row with three positive
        ' amounts can add three to the success count.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu plateb v roce 2014 a začátek převodu plateb v roce 2015

        TextBox1.Text = TextBox1.Text & "Převod záznamů plateb za rok 2014 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '-----------------------------------------PLATBY 2015-----------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů plateb za rok 2015..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The same split into up to five rows per source row applies, from Pokladna2015 into
        ' Platby2015. ZmenaId and the flag are reused from the 2014 loop.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2015", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Platby2015")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Pokladna2015", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbPlatby2015 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' As in 2014, amount 1 gates the whole source row. The rounding test described above
            ' applies unchanged.
            If Not IsDBNull(dtCleni.Rows.Item(i)("Částka1")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka1")) > 0 Then
                dsVyznamenani.RejectChanges()
                RadVyznamenani = dsVyznamenani.Tables("Platby2015").NewRow
                ' prenesení dat do Platby2015 (1)
                ' ID clena
                ZkouskaNaNezaplaceniLegitimace = 0
                Try
                    ZmenaId = dtCleni.Rows.Item(i)("ČísloLegitimace")
                    ZkouskaNaNezaplaceniLegitimace = 1
                Catch ex As Exception
                    ZkouskaNaNezaplaceniLegitimace = 0
                End Try
                ' As for 2014, only slot 1 depends on this flag. Slots 2 to 5 each convert the
                ' member number again inside their own Try.
                If ZkouskaNaNezaplaceniLegitimace = 1 Then
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola1"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka1"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka1"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2015").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2015")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' Slot 2 of 2015, with the same fields as slot 1 and the Kapitola2 text.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka2")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka2")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2015").NewRow
                    ' prenesení dat do Platby2015 (2)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola2"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka2"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka2"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2015").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2015")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' Slot 3 of 2015. A non-positive or null amount is skipped without a count.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka3")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka3")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2015").NewRow
                    ' prenesení dat do Platby2015 (3)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola3"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka3"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka3"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2015").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2015")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' Slot 4 of 2015.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka4")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka4")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2015").NewRow
                    ' prenesení dat do Platby2015 (4)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola4"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka4"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka4"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2015").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2015")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If

                ' Slot 5 of 2015, the last amount column of the source row.
                If Not IsDBNull(dtCleni.Rows.Item(i)("Částka5")) AndAlso CLng(dtCleni.Rows.Item(i)("Částka5")) > 0 Then
                    dsVyznamenani.RejectChanges()
                    RadVyznamenani = dsVyznamenani.Tables("Platby2015").NewRow
                    ' prenesení dat do Platby2015 (5)
                    ' ID clena
                    Try
                        RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                        ' TextPopis
                        RadVyznamenani("TextPopis") = Trim(dtCleni.Rows.Item(i)("Kapitola5"))
                        ' pohyb a kolonka castka
                        If Trim(dtCleni.Rows.Item(i)("Pohyb")) = "P" Then
                            RadVyznamenani("CastkaPrijem") = CSng(dtCleni.Rows.Item(i)("Částka5"))
                            RadVyznamenani("CastkaVydej") = 0
                        Else
                            RadVyznamenani("CastkaPrijem") = 0
                            RadVyznamenani("CastkaVydej") = CSng(dtCleni.Rows.Item(i)("Částka5"))
                        End If
                        ' Datum
                        RadVyznamenani("Datum") = CDate(dtCleni.Rows.Item(i)("DatumPlatby"))
                        ' placil prevzal
                        RadVyznamenani("PlatilPrevzal") = Trim(dtCleni.Rows.Item(i)("Plátce"))
                        ' hotovost
                        RadVyznamenani("Hotovost") = False
                        ' doklad
                        RadVyznamenani("Doklad") = Trim(dtCleni.Rows.Item(i)("ČísloDokladu"))
                        dsVyznamenani.Tables("Platby2015").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Platby2015")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Catch ex As Exception
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End Try
                End If
            End If

        Next

        ' The 2015 totals count target rows, like the 2014 ones, and were reset at the start of
        ' this section.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu plateb v roce 2015 a začátek převodu vydaných povolenek v roce 2014

        TextBox1.Text = TextBox1.Text & "Převod záznamů plateb za rok 2015 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '-----------------------------------------POVOLENKY 2014-----------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů vydaných povolenek za rok 2014..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The 2014 permits use the same table name in both databases. Each permit is copied with a
        ' shortened name and address, and a coupon check decides whether it is inserted or counted
        ' as failed.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky2014", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Povolenky2014")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky2014", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbPovolenky2014 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        ' Delka2014 is a 0/1 flag for a usable coupon, reused under this name by the 2015 permits
        ' and both catch sections. KuponKontrola only receives test conversions of the coupon
        ' halves.
        Dim Delka2014 As Integer
        Dim KuponKontrola As Long
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Povolenky2014").NewRow
            ' prenesení dat do Povolenky2014 (1)
            ' ID clena
            Delka2014 = 1
            ' Both flags are reset at the top of each row, so a good member number or coupon on
            ' the previous permit does not carry over.
            ZkouskaNaNezaplaceniLegitimace = 0
            ' This first assignment is a probe. If the member number does not convert, the permit
            ' is skipped without being counted in either total.
            Try
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                ZkouskaNaNezaplaceniLegitimace = 1
            Catch ex As Exception
                ZkouskaNaNezaplaceniLegitimace = 0
            End Try
            ' Everything from here on is inside one Try, so any field that fails counts the permit
            ' as failed exactly once.
            If ZkouskaNaNezaplaceniLegitimace = 1 Then
                Try
                    ' The name is cut to its first 40 characters and the address further down to
                    ' 60. A longer value is shortened without any message, not refused.
                    RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                    ' drzitel
                    RadVyznamenani("Drzitel") = Mid(dtCleni.Rows.Item(i)("Jméno"), 1, 40)
                    ' kupón a kontrola na spravnou delku kuponu
                    If Len(dtCleni.Rows.Item(i)("Kupon")) < 12 Then
                        Delka2014 = 0
                    End If
                    ' Coupon rule: the coupon must have at least 12 characters, and characters 1
                    ' to 6 and 7 to 12 must each convert to a number. For 123456789012 both halves
                    ' convert; for 12345A789012 the first half fails and the permit is counted as
                    ' failed, not inserted. Characters after the 12th are not checked. A null
                    ' coupon also ends in the failure count.
                    Try
                        KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 1, 6)
                    Catch ex As Exception
                        Delka2014 = 0
                    End Try
                    Try
                        KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 7, 6)
                    Catch ex As Exception
                        Delka2014 = 0
                    End Try
                    ' The whole coupon is stored as it came, untrimmed here, while the catch
                    ' sections further down store it trimmed.
                    RadVyznamenani("Kupon") = dtCleni.Rows.Item(i)("Kupon")
                    ' legitimace
                    RadVyznamenani("Legitimace") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                    ' adresa
                    RadVyznamenani("Adresa") = Mid(dtCleni.Rows.Item(i)("Adresa"), 1, 60)
                    ' datum narozeni
                    Try
                        ' A birth date that cannot be converted becomes today's date instead of
                        ' failing the permit.
                        RadVyznamenani("DatumNarozeni") = CDate(dtCleni.Rows.Item(i)("DatumNarození"))
                    Catch ex As Exception
                        RadVyznamenani("DatumNarozeni") = Today.Date
                    End Try
                    ' Vraceno
                    If dtCleni.Rows.Item(i)("Vráceno") = "A" Then
                        ' Only the exact text A marks the permit as returned. Any other text, such
                        ' as a, stores False.
                        RadVyznamenani("Vraceno") = True
                    Else
                        RadVyznamenani("Vraceno") = False
                    End If
                    ' Listek
                    RadVyznamenani("ListekCislo") = dtCleni.Rows.Item(i)("LístekČíslo")
                    ' ListekVydal
                    RadVyznamenani("ListekVydal") = dtCleni.Rows.Item(i)("LístekVydal")
                    ' ListekPlatnost
                    RadVyznamenani("ListekPlatnost") = dtCleni.Rows.Item(i)("LístekDatumPlatnosti")
                    ' PovolenkuVydal
                    RadVyznamenani("PovolenkuVydal") = dtCleni.Rows.Item(i)("PovolenkuVydal")
                    ' ZMO
                    RadVyznamenani("ZMO") = dtCleni.Rows.Item(i)("ZMO")
                    ' PlatnostOd
                    RadVyznamenani("PlatnostOd") = CDate(dtCleni.Rows.Item(i)("PlatnostOd"))
                    ' PlatnostDo
                    RadVyznamenani("PlatnostDo") = CDate(dtCleni.Rows.Item(i)("PlatnostDo"))
                    ' DatumVydani
                    RadVyznamenani("DatumVydani") = CDate(dtCleni.Rows.Item(i)("DatumVydání"))
                    ' host
                    If Mid(dtCleni.Rows.Item(i)("DruhPovolenky"), 3, 1) = "1" Then
                        ' The third character of DruhPovolenky decides Host: 1 gives False,
                        ' anything else gives True. A value shorter than three characters also
                        ' gives True, because Mid then returns an empty string.
                        RadVyznamenani("Host") = False
                    Else
                        RadVyznamenani("Host") = True
                    End If
                    ' A permit that failed the coupon rule has been through every assignment, but
                    ' it is only counted as failed here and is never added.
                    If Delka2014 = 1 Then
                        dsVyznamenani.Tables("Povolenky2014").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Povolenky2014")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Else
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End If
                Catch ex As Exception
                    SpatneVyznamenani = SpatneVyznamenani + 1
                End Try
            End If
        Next

        ' Permits skipped by the member-number probe are in neither number.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu vydaných povolenek v roce 2014 a začátek převodu vydaných povolenek v roce 2015

        TextBox1.Text = TextBox1.Text & "Převod záznamů vydaných povolenek za rok 2014 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '------------------------------------------POVOLENKY 2015--------------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů vydaných povolenek za rok 2015..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The 2015 permits follow exactly the same rules as 2014: member probe, 40 and 60
        ' character cuts, coupon rule, returned flag and host flag.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky2015", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Povolenky2015")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky2015", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbPovolenky2015 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Povolenky2015").NewRow
            ' prenesení dat do Povolenky2015 (1)
            ' ID clena
            Delka2014 = 1
            ZkouskaNaNezaplaceniLegitimace = 0
            ' This is the same probe as for 2014. A permit whose member number does not convert is
            ' skipped and counted nowhere.
            Try
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                ZkouskaNaNezaplaceniLegitimace = 1
            Catch ex As Exception
                ZkouskaNaNezaplaceniLegitimace = 0
            End Try
            If ZkouskaNaNezaplaceniLegitimace = 1 Then
                Try
                    RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                    ' drzitel
                    RadVyznamenani("Drzitel") = Mid(dtCleni.Rows.Item(i)("Jméno"), 1, 40)
                    ' kupón a kontrola na spravnou delku kuponu
                    If Len(dtCleni.Rows.Item(i)("Kupon")) < 12 Then
                        Delka2014 = 0
                    End If
                    Try
                        KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 1, 6)
                    Catch ex As Exception
                        Delka2014 = 0
                    End Try
                    Try
                        KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 7, 6)
                    Catch ex As Exception
                        Delka2014 = 0
                    End Try
                    ' As in 2014, the coupon is stored unchanged, even when the checks above have
                    ' already set the flag to 0.
                    RadVyznamenani("Kupon") = dtCleni.Rows.Item(i)("Kupon")
                    ' legitimace
                    RadVyznamenani("Legitimace") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                    ' adresa
                    RadVyznamenani("Adresa") = Mid(dtCleni.Rows.Item(i)("Adresa"), 1, 60)

                    ' datum narozeni
                    Try
                        RadVyznamenani("DatumNarozeni") = CDate(dtCleni.Rows.Item(i)("DatumNarození"))
                    Catch ex As Exception
                        RadVyznamenani("DatumNarozeni") = Today.Date
                    End Try

                    ' Vraceno
                    If dtCleni.Rows.Item(i)("Vráceno") = "A" Then
                        ' Only the exact text A stores True.
                        RadVyznamenani("Vraceno") = True
                    Else
                        RadVyznamenani("Vraceno") = False
                    End If

                    ' Listek
                    RadVyznamenani("ListekCislo") = dtCleni.Rows.Item(i)("LístekČíslo")
                    ' ListekVydal
                    RadVyznamenani("ListekVydal") = dtCleni.Rows.Item(i)("LístekVydal")
                    ' ListekPlatnost
                    RadVyznamenani("ListekPlatnost") = dtCleni.Rows.Item(i)("LístekDatumPlatnosti")
                    ' PovolenkuVydal
                    RadVyznamenani("PovolenkuVydal") = dtCleni.Rows.Item(i)("PovolenkuVydal")
                    ' ZMO
                    RadVyznamenani("ZMO") = dtCleni.Rows.Item(i)("ZMO")
                    ' PlatnostOd
                    RadVyznamenani("PlatnostOd") = CDate(dtCleni.Rows.Item(i)("PlatnostOd"))
                    ' PlatnostDo
                    RadVyznamenani("PlatnostDo") = CDate(dtCleni.Rows.Item(i)("PlatnostDo"))
                    ' DatumVydani
                    RadVyznamenani("DatumVydani") = CDate(dtCleni.Rows.Item(i)("DatumVydání"))
                    ' host
                    If Mid(dtCleni.Rows.Item(i)("DruhPovolenky"), 3, 1) = "1" Then
                        ' The third character of DruhPovolenky is 1 for a non-host permit;
                        ' anything else, including a short value, marks a host.
                        RadVyznamenani("Host") = False
                    Else
                        RadVyznamenani("Host") = True
                    End If

                    ' A failed coupon check is counted as a failure here without inserting.
                    If Delka2014 = 1 Then
                        dsVyznamenani.Tables("Povolenky2015").Rows.Add(RadVyznamenani)
                        daVyznamenani.Update(dsVyznamenani, "Povolenky2015")
                        StazanoVyznamenani = StazanoVyznamenani + 1
                    Else
                        SpatneVyznamenani = SpatneVyznamenani + 1
                    End If
                Catch ex As Exception
                    SpatneVyznamenani = SpatneVyznamenani + 1
                End Try
            End If
        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu vydaných povolenek v roce 2015 a začátek převodu úlovků za rok 2014

        TextBox1.Text = TextBox1.Text & "Převod záznamů vydaných povolenek za rok 2015 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '----------------------------------------ULOVKY 2014--------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů úlovků za rok 2014..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Ulovky2014", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Ulovky2014")

        ' Each catch summary is joined to its permit by ČísloPovolenky to get the coupon. The LEFT
        ' JOIN keeps summaries that have no matching permit, and their null coupon makes them fail
        ' below. A permit number matching several permits gives one summary row per match.
        daCleni = New OleDb.OleDbDataAdapter("SELECT Sumáře2014.*, Povolenky2014.Kupon AS Kupon FROM Sumáře2014 LEFT JOIN Povolenky2014 ON Sumáře2014.ČísloPovolenky = Povolenky2014.ČísloPovolenky", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbUlovky2014 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        ' Reads the four configurable species names from the first row of the source's Nastavení.
        ' Rows.Item(0) needs that row to exist, and no Try covers these lines.
        Dim cbNastaveni As New OleDb.OleDbDataAdapter("SELECT Ryba1, Ryba2, Ryba3, Ryba4 FROM Nastavení", PripojeniCleni)
        Dim dtNastaveni As New DataTable
        cbNastaveni.Fill(dtNastaveni)

        ' RybaJesen records which of the four configurable columns holds jesen: 0 when none,
        ' otherwise 1 to 4. The checks run in order and each one overwrites the last, so if both
        ' Ryba2 and Ryba4 contain Jesen the result is 4. vbTextCompare ignores case, and ToString
        ' turns a null name into an empty string that never matches.
        Dim RybaJesen As Integer = 0
        If InStr(1, dtNastaveni.Rows.Item(0)("Ryba1").ToString(), "Jesen", vbTextCompare) > 0 Then
            RybaJesen = 1
        End If
        If InStr(1, dtNastaveni.Rows.Item(0)("Ryba2").ToString(), "Jesen", vbTextCompare) > 0 Then
            RybaJesen = 2
        End If
        If InStr(1, dtNastaveni.Rows.Item(0)("Ryba3").ToString(), "Jesen", vbTextCompare) > 0 Then
            RybaJesen = 3
        End If
        If InStr(1, dtNastaveni.Rows.Item(0)("Ryba4").ToString(), "Jesen", vbTextCompare) > 0 Then
            RybaJesen = 4
        End If

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        ' Declared here; it is filled again in the fishing guard code-table section further down.
        Dim Revir As Long

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Ulovky2014").NewRow
            ' prenesení dat do Ulovky2014
            ' ID clena
            Delka2014 = 1
            ' The coupon rule is the same as for permits and decides whether the summary is
            ' inserted. A summary without a member number that converts fails at once through the
            ' outer Catch.
            Try
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                ' kuponÓ a kontrola na spravnou delku kuponu
                If Len(dtCleni.Rows.Item(i)("Kupon")) < 12 Then
                    Delka2014 = 0
                End If
                Try
                    KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 1, 6)
                Catch ex As Exception
                    Delka2014 = 0
                End Try
                Try
                    KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 7, 6)
                Catch ex As Exception
                    Delka2014 = 0
                End Try
                ' The coupon is stored trimmed. With a null coupon from the LEFT JOIN, this Trim
                ' throws and the summary fails through the outer Catch.
                RadVyznamenani("Kupon") = Trim(dtCleni.Rows.Item(i)("Kupon"))
                ' revir
                RadVyznamenani("Revir") = CLng(Mid(dtCleni.Rows.Item(i)("RevírČíslo"), 1, 6))
                ' podrevir
                Try
                    ' The district is the first six characters of RevírČíslo and the subdistrict
                    ' the two characters from position 8, with position 7 skipped. For 123456-02
                    ' that gives 123456 and 2. A missing or non-numeric subdistrict becomes 0,
                    ' while a bad district fails the whole summary.
                    RadVyznamenani("Podrevir") = CLng(Mid(dtCleni.Rows.Item(i)("RevírČíslo"), 8, 2))
                Catch ex As Exception
                    RadVyznamenani("Podrevir") = 0
                End Try
                ' Dochazky
                RadVyznamenani("Dochazky") = CLng(dtCleni.Rows.Item(i)("Docházky"))
                ' KaprKs
                RadVyznamenani("KaprKs") = CLng(dtCleni.Rows.Item(i)("KaprKs"))
                ' KaprKg
                RadVyznamenani("KaprKg") = CLng(dtCleni.Rows.Item(i)("KaprKg"))
                ' LinKs
                RadVyznamenani("LinKs") = CLng(dtCleni.Rows.Item(i)("LínKs"))
                ' LinKg
                RadVyznamenani("LinKg") = CLng(dtCleni.Rows.Item(i)("LínKg"))
                ' CejnKs
                RadVyznamenani("CejnKs") = CLng(dtCleni.Rows.Item(i)("CejnKs"))
                ' CejnKg
                RadVyznamenani("CejnKg") = CLng(dtCleni.Rows.Item(i)("CejnKg"))
                ' TloustKs
                RadVyznamenani("TloustKs") = CLng(dtCleni.Rows.Item(i)("TloušťKs"))
                ' TloustKg
                RadVyznamenani("TloustKg") = CLng(dtCleni.Rows.Item(i)("TloušťKg"))
                ' OkounKs
                RadVyznamenani("OkounKs") = CLng(dtCleni.Rows.Item(i)("OkounKs"))
                ' OkounKg
                RadVyznamenani("OkounKg") = CLng(dtCleni.Rows.Item(i)("OkounKg"))
                ' ParmaKs
                RadVyznamenani("ParmaKs") = CLng(dtCleni.Rows.Item(i)("ParmaKs"))
                ' ParmaKg
                RadVyznamenani("ParmaKg") = CLng(dtCleni.Rows.Item(i)("ParmaKg"))
                ' OstroretkaKs
                RadVyznamenani("OstroretkaKs") = CLng(dtCleni.Rows.Item(i)("OstroretkaKs"))
                ' OstroretkaKg
                RadVyznamenani("OstroretkaKg") = CLng(dtCleni.Rows.Item(i)("OstroretkaKg"))
                ' PodoustevKs
                RadVyznamenani("PodoustevKs") = CLng(dtCleni.Rows.Item(i)("PodoustevKs"))
                ' PodoustevKg
                RadVyznamenani("PodoustevKg") = CLng(dtCleni.Rows.Item(i)("PodoustevKg"))
                ' StikaKs
                RadVyznamenani("StikaKs") = CLng(dtCleni.Rows.Item(i)("ŠtikaKs"))
                ' StikaKg
                RadVyznamenani("StikaKg") = CLng(dtCleni.Rows.Item(i)("ŠtikaKg"))
                ' CandatKs
                RadVyznamenani("CandatKs") = CLng(dtCleni.Rows.Item(i)("CandátKs"))
                ' CandatKg
                RadVyznamenani("CandatKg") = CLng(dtCleni.Rows.Item(i)("CandátKg"))
                ' SumecKs
                RadVyznamenani("SumecKs") = CLng(dtCleni.Rows.Item(i)("SumecKs"))
                ' SumecKg
                RadVyznamenani("SumecKg") = CLng(dtCleni.Rows.Item(i)("SumecKg"))
                ' UhorKs
                RadVyznamenani("UhorKs") = CLng(dtCleni.Rows.Item(i)("ÚhořKs"))
                ' UhorKg
                RadVyznamenani("UhorKg") = CLng(dtCleni.Rows.Item(i)("ÚhořKg"))
                ' PObecnyKs
                RadVyznamenani("PObecnyKs") = CLng(dtCleni.Rows.Item(i)("PObecnýKs"))
                ' PObecnyKg
                RadVyznamenani("PObecnyKg") = CLng(dtCleni.Rows.Item(i)("PObecnýKg"))
                ' PDuhovyKs
                RadVyznamenani("PDuhovyKs") = CLng(dtCleni.Rows.Item(i)("PDuhovýKs"))
                ' PDuhovyKg
                RadVyznamenani("PDuhovyKg") = CLng(dtCleni.Rows.Item(i)("PDuhovýKg"))
                ' LipanKs
                RadVyznamenani("LipanKs") = CLng(dtCleni.Rows.Item(i)("LipanKs"))
                ' LipanKg
                RadVyznamenani("LipanKg") = CLng(dtCleni.Rows.Item(i)("LipanKg"))
                ' SivenKs
                RadVyznamenani("SivenKs") = CLng(dtCleni.Rows.Item(i)("SivenKs"))
                ' SivenKg
                RadVyznamenani("SivenKg") = CLng(dtCleni.Rows.Item(i)("SivenKg"))
                ' BolenKs
                RadVyznamenani("BolenKs") = CLng(dtCleni.Rows.Item(i)("BolenKs"))
                ' BolenKg
                RadVyznamenani("BolenKg") = CLng(dtCleni.Rows.Item(i)("BolenKg"))
                ' ManenaKs
                RadVyznamenani("ManenaKs") = CLng(dtCleni.Rows.Item(i)("MarénaKs"))
                ' ManenaKg
                RadVyznamenani("ManenaKg") = CLng(dtCleni.Rows.Item(i)("MarénaKg"))
                ' HlavatkaKs
                RadVyznamenani("HlavatkaKs") = CLng(dtCleni.Rows.Item(i)("HlavatkaKs"))
                ' HlavatkaKg
                RadVyznamenani("HlavatkaKg") = CLng(dtCleni.Rows.Item(i)("HlavatkaKg"))

                ' AmurKs
                RadVyznamenani("AmurKs") = CLng(dtCleni.Rows.Item(i)("AmurKs"))
                ' AmurKg
                RadVyznamenani("AmurKg") = CLng(dtCleni.Rows.Item(i)("AmurKg"))
                ' TolstolobikKs
                RadVyznamenani("TolstolobikKs") = CLng(dtCleni.Rows.Item(i)("TolstolobikKs"))
                ' TolstolobikKg
                RadVyznamenani("TolstolobikKg") = CLng(dtCleni.Rows.Item(i)("TolstolobikKg"))
                ' KarasKs
                RadVyznamenani("KarasKs") = CLng(dtCleni.Rows.Item(i)("KarasKs"))
                ' KarasKg
                RadVyznamenani("KarasKg") = CLng(dtCleni.Rows.Item(i)("KarasKg"))
                ' MnikKs
                RadVyznamenani("MnikKs") = CLng(dtCleni.Rows.Item(i)("MníkKs"))
                ' MnikKg
                RadVyznamenani("MnikKg") = CLng(dtCleni.Rows.Item(i)("MníkKg"))

                ' rozdeleni ryb
                Select Case RybaJesen
                    ' Case 0: jesen is not among the four configured species. All four extra
                    ' columns are then summed with Ostatní into Ostatní, and jesen stays 0.
                    Case 0 ' jesen neni rybou v nastaveni
                        RadVyznamenani("JesenKs") = 0
                        RadVyznamenani("JesenKg") = 0
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba3Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba3Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    ' Example with RybaJesen 2: Ryba2Ks 4 goes to JesenKs, and OstatníKs 3 plus
                    ' Ryba1Ks 1, Ryba3Ks 0 and Ryba4Ks 2 gives OstatniKs 6. These sums use the raw
                    ' values without CLng, unlike the species counts above.
                    Case 1
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba1Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba1Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba3Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba3Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    Case 2
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba2Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba2Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba3Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba3Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    Case 3
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba3Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba3Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    Case 4
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba4Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba3Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba3Kg")
                End Select
                ' CelkemKs
                RadVyznamenani("CelkemKs") = CLng(dtCleni.Rows.Item(i)("CelkemKs"))
                ' CelkemKg
                RadVyznamenani("CelkemKg") = CLng(dtCleni.Rows.Item(i)("CelkemKg"))

                ' A summary with a bad coupon is counted as failed after all of its fields were
                ' set, and it is never added.
                If Delka2014 = 1 Then
                    dsVyznamenani.Tables("Ulovky2014").Rows.Add(RadVyznamenani)
                    daVyznamenani.Update(dsVyznamenani, "Ulovky2014")
                    StazanoVyznamenani = StazanoVyznamenani + 1
                Else
                    SpatneVyznamenani = SpatneVyznamenani + 1
                End If
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try

        Next

        ' Each summary counts once: inserted, failed on its coupon or failed on an exception.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu úlovků za rok 2014 a Začátek převodu úlovků za rok 2015

        TextBox1.Text = TextBox1.Text & "Převod záznamů úlovků za rok 2014 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '------------------------------------ULOVKY 2015---------------------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů úlovků za rok 2015..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' RybaJesen from the 2014 section is reused, so Nastavení is read only once for both
        ' years.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM Ulovky2015", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "Ulovky2015")

        ' This is the same join as for 2014, on the 2015 tables. Summaries without a matching
        ' permit get a null coupon and fail.
        daCleni = New OleDb.OleDbDataAdapter("SELECT Sumáře2015.*, Povolenky2015.Kupon AS Kupon FROM Sumáře2015 LEFT JOIN Povolenky2015 ON Sumáře2015.ČísloPovolenky = Povolenky2015.ČísloPovolenky", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbUlovky2015 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("Ulovky2015").NewRow
            ' prenesení dat do Ulovky2015
            ' ID clena
            Delka2014 = 1
            ' The 2015 summaries repeat the 2014 steps: member number, coupon rule, district
            ' split, CLng on every species count, then the jesen split.
            Try
                RadVyznamenani("IDClena") = CLng(dtCleni.Rows.Item(i)("ČísloLegitimace"))
                ' kuponÓ a kontrola na spravnou delku kuponu
                If Len(dtCleni.Rows.Item(i)("Kupon")) < 12 Then
                    Delka2014 = 0
                End If
                Try
                    KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 1, 6)
                Catch ex As Exception
                    Delka2014 = 0
                End Try
                Try
                    KuponKontrola = Mid(dtCleni.Rows.Item(i)("Kupon"), 7, 6)
                Catch ex As Exception
                    Delka2014 = 0
                End Try
                RadVyznamenani("Kupon") = Trim(dtCleni.Rows.Item(i)("Kupon"))
                ' revir
                RadVyznamenani("Revir") = CLng(Mid(dtCleni.Rows.Item(i)("RevírČíslo"), 1, 6))
                ' podrevir
                Try
                    ' As in 2014, positions 8 and 9 give the subdistrict, with 0 when they do not
                    ' convert.
                    RadVyznamenani("Podrevir") = CLng(Mid(dtCleni.Rows.Item(i)("RevírČíslo"), 8, 2))
                Catch ex As Exception
                    RadVyznamenani("Podrevir") = 0
                End Try
                ' Dochazky
                RadVyznamenani("Dochazky") = CLng(dtCleni.Rows.Item(i)("Docházky"))
                ' KaprKs
                RadVyznamenani("KaprKs") = CLng(dtCleni.Rows.Item(i)("KaprKs"))
                ' KaprKg
                RadVyznamenani("KaprKg") = CLng(dtCleni.Rows.Item(i)("KaprKg"))
                ' LinKs
                RadVyznamenani("LinKs") = CLng(dtCleni.Rows.Item(i)("LínKs"))
                ' LinKg
                RadVyznamenani("LinKg") = CLng(dtCleni.Rows.Item(i)("LínKg"))
                ' CejnKs
                RadVyznamenani("CejnKs") = CLng(dtCleni.Rows.Item(i)("CejnKs"))
                ' CejnKg
                RadVyznamenani("CejnKg") = CLng(dtCleni.Rows.Item(i)("CejnKg"))
                ' TloustKs
                RadVyznamenani("TloustKs") = CLng(dtCleni.Rows.Item(i)("TloušťKs"))
                ' TloustKg
                RadVyznamenani("TloustKg") = CLng(dtCleni.Rows.Item(i)("TloušťKg"))
                ' OkounKs
                RadVyznamenani("OkounKs") = CLng(dtCleni.Rows.Item(i)("OkounKs"))
                ' OkounKg
                RadVyznamenani("OkounKg") = CLng(dtCleni.Rows.Item(i)("OkounKg"))
                ' ParmaKs
                RadVyznamenani("ParmaKs") = CLng(dtCleni.Rows.Item(i)("ParmaKs"))
                ' ParmaKg
                RadVyznamenani("ParmaKg") = CLng(dtCleni.Rows.Item(i)("ParmaKg"))
                ' OstroretkaKs
                RadVyznamenani("OstroretkaKs") = CLng(dtCleni.Rows.Item(i)("OstroretkaKs"))
                ' OstroretkaKg
                RadVyznamenani("OstroretkaKg") = CLng(dtCleni.Rows.Item(i)("OstroretkaKg"))
                ' PodoustevKs
                RadVyznamenani("PodoustevKs") = CLng(dtCleni.Rows.Item(i)("PodoustevKs"))
                ' PodoustevKg
                RadVyznamenani("PodoustevKg") = CLng(dtCleni.Rows.Item(i)("PodoustevKg"))
                ' StikaKs
                RadVyznamenani("StikaKs") = CLng(dtCleni.Rows.Item(i)("ŠtikaKs"))
                ' StikaKg
                RadVyznamenani("StikaKg") = CLng(dtCleni.Rows.Item(i)("ŠtikaKg"))
                ' CandatKs
                RadVyznamenani("CandatKs") = CLng(dtCleni.Rows.Item(i)("CandátKs"))
                ' CandatKg
                RadVyznamenani("CandatKg") = CLng(dtCleni.Rows.Item(i)("CandátKg"))
                ' SumecKs
                RadVyznamenani("SumecKs") = CLng(dtCleni.Rows.Item(i)("SumecKs"))
                ' SumecKg
                RadVyznamenani("SumecKg") = CLng(dtCleni.Rows.Item(i)("SumecKg"))
                ' UhorKs
                RadVyznamenani("UhorKs") = CLng(dtCleni.Rows.Item(i)("ÚhořKs"))
                ' UhorKg
                RadVyznamenani("UhorKg") = CLng(dtCleni.Rows.Item(i)("ÚhořKg"))
                ' PObecnyKs
                RadVyznamenani("PObecnyKs") = CLng(dtCleni.Rows.Item(i)("PObecnýKs"))
                ' PObecnyKg
                RadVyznamenani("PObecnyKg") = CLng(dtCleni.Rows.Item(i)("PObecnýKg"))
                ' PDuhovyKs
                RadVyznamenani("PDuhovyKs") = CLng(dtCleni.Rows.Item(i)("PDuhovýKs"))
                ' PDuhovyKg
                RadVyznamenani("PDuhovyKg") = CLng(dtCleni.Rows.Item(i)("PDuhovýKg"))
                ' LipanKs
                RadVyznamenani("LipanKs") = CLng(dtCleni.Rows.Item(i)("LipanKs"))
                ' LipanKg
                RadVyznamenani("LipanKg") = CLng(dtCleni.Rows.Item(i)("LipanKg"))
                ' SivenKs
                RadVyznamenani("SivenKs") = CLng(dtCleni.Rows.Item(i)("SivenKs"))
                ' SivenKg
                RadVyznamenani("SivenKg") = CLng(dtCleni.Rows.Item(i)("SivenKg"))
                ' BolenKs
                RadVyznamenani("BolenKs") = CLng(dtCleni.Rows.Item(i)("BolenKs"))
                ' BolenKg
                RadVyznamenani("BolenKg") = CLng(dtCleni.Rows.Item(i)("BolenKg"))
                ' ManenaKs
                RadVyznamenani("ManenaKs") = CLng(dtCleni.Rows.Item(i)("MarénaKs"))
                ' ManenaKg
                RadVyznamenani("ManenaKg") = CLng(dtCleni.Rows.Item(i)("MarénaKg"))
                ' HlavatkaKs
                RadVyznamenani("HlavatkaKs") = CLng(dtCleni.Rows.Item(i)("HlavatkaKs"))
                ' HlavatkaKg
                RadVyznamenani("HlavatkaKg") = CLng(dtCleni.Rows.Item(i)("HlavatkaKg"))

                ' AmurKs
                RadVyznamenani("AmurKs") = CLng(dtCleni.Rows.Item(i)("AmurKs"))
                ' AmurKg
                RadVyznamenani("AmurKg") = CLng(dtCleni.Rows.Item(i)("AmurKg"))
                ' TolstolobikKs
                RadVyznamenani("TolstolobikKs") = CLng(dtCleni.Rows.Item(i)("TolstolobikKs"))
                ' TolstolobikKg
                RadVyznamenani("TolstolobikKg") = CLng(dtCleni.Rows.Item(i)("TolstolobikKg"))
                ' KarasKs
                RadVyznamenani("KarasKs") = CLng(dtCleni.Rows.Item(i)("KarasKs"))
                ' KarasKg
                RadVyznamenani("KarasKg") = CLng(dtCleni.Rows.Item(i)("KarasKg"))
                ' MnikKs
                RadVyznamenani("MnikKs") = CLng(dtCleni.Rows.Item(i)("MníkKs"))
                ' MnikKg
                RadVyznamenani("MnikKg") = CLng(dtCleni.Rows.Item(i)("MníkKg"))

                ' rozdeleni ryb
                Select Case RybaJesen
                    ' Same split as for 2014, driven by the same RybaJesen value.
                    Case 0 ' jesen neni rybou v nastaveni
                        RadVyznamenani("JesenKs") = 0
                        RadVyznamenani("JesenKg") = 0
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba3Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba3Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    Case 1
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba1Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba1Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba3Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba3Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    Case 2
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba2Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba2Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba3Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba3Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    Case 3
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba3Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba3Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba4Kg")
                    Case 4
                        RadVyznamenani("JesenKs") = dtCleni.Rows.Item(i)("Ryba4Ks")
                        RadVyznamenani("JesenKg") = dtCleni.Rows.Item(i)("Ryba4Kg")
                        RadVyznamenani("OstatniKs") = dtCleni.Rows.Item(i)("OstatníKs") + dtCleni.Rows.Item(i)("Ryba1Ks") + dtCleni.Rows.Item(i)("Ryba2Ks") + dtCleni.Rows.Item(i)("Ryba3Ks")
                        RadVyznamenani("OstatniKg") = dtCleni.Rows.Item(i)("OstatníKg") + dtCleni.Rows.Item(i)("Ryba1Kg") + dtCleni.Rows.Item(i)("Ryba2Kg") + dtCleni.Rows.Item(i)("Ryba3Kg")
                End Select
                ' CelkemKs
                RadVyznamenani("CelkemKs") = CLng(dtCleni.Rows.Item(i)("CelkemKs"))
                ' CelkemKg
                RadVyznamenani("CelkemKg") = CLng(dtCleni.Rows.Item(i)("CelkemKg"))

                ' The coupon flag decides the insert, as in 2014.
                If Delka2014 = 1 Then
                    dsVyznamenani.Tables("Ulovky2015").Rows.Add(RadVyznamenani)
                    daVyznamenani.Update(dsVyznamenani, "Ulovky2015")
                    StazanoVyznamenani = StazanoVyznamenani + 1
                Else
                    SpatneVyznamenani = SpatneVyznamenani + 1
                End If
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try

        Next

        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Ukončení převodu úlovků za rok 2015 a začátek převodu mimořádných úlovků za rok 2014

        TextBox1.Text = TextBox1.Text & "Převod záznamů úlovků za rok 2015 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '------------------------------------------MIMORADNE ULOVKY 2014--------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů mimořádných úlovků za rok 2014..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' Record catches of both years go into the one target table MimoradneUlovky. The 2015
        ' section below appends to it again, after filling it anew.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM MimoradneUlovky", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "MimoradneUlovky")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM MimořádnéÚlovky2014", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbMimoradneUlovky2014 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("MimoradneUlovky").NewRow
            ' prenesení dat do MimoradneUlovky
            Try
                ' ID clena
                RadVyznamenani("IDClena") = 0
                ' ryba
                Dim Ryba As String = ""
                ' The species is found by case-insensitive substring tests on Druh, run in this
                ' fixed order, and each match overwrites the previous one, so the last matching
                ' test wins. Druh perlín also contains lín, and it ends as perlín ostrobřichý
                ' because that test comes later. A null Druh throws and is counted as failed.
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "amur", vbTextCompare) > 0 Then
                    Ryba = "amur"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "candát", vbTextCompare) > 0 Then
                    Ryba = "candát obecný"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "cejn", vbTextCompare) > 0 Then
                    Ryba = "cejn velký"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "jesen", vbTextCompare) > 0 Then
                    Ryba = "jelec jesen"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "tloušť", vbTextCompare) > 0 Then
                    Ryba = "jelec tloušť"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "kapr", vbTextCompare) > 0 Then
                    Ryba = "kapr obecný"
                End If
                ' A karas is split by whether Druh also contains obecný. Any other karas text
                ' becomes karas stříbřitý.
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "karas", vbTextCompare) > 0 Then
                    If InStr(1, dtCleni.Rows.Item(i)("Druh"), "obecný", vbTextCompare) > 0 Then
                        Ryba = "karas obecný"
                    Else
                        Ryba = "karas stříbřitý"
                    End If
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "lín", vbTextCompare) > 0 Then
                    Ryba = "lín obecný"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "lipan", vbTextCompare) > 0 Then
                    Ryba = "lipan podhorní"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "okoun", vbTextCompare) > 0 Then
                    Ryba = "okoun říční"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "ostroretka", vbTextCompare) > 0 Then
                    Ryba = "ostroretka stěhovavá"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "parma", vbTextCompare) > 0 Then
                    Ryba = "parma obecná"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "perlín", vbTextCompare) > 0 Then
                    Ryba = "perlín ostrobřichý"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "plotice", vbTextCompare) > 0 Then
                    Ryba = "plotice obecná"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "podoustev", vbTextCompare) > 0 Then
                    Ryba = "podoustev říční"
                End If
                ' A pstruh is split on duhový in the same way; any other pstruh text becomes
                ' pstruh obecný.
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "pstruh", vbTextCompare) > 0 Then
                    If InStr(1, dtCleni.Rows.Item(i)("Druh"), "duhový", vbTextCompare) > 0 Then
                        Ryba = "pstruh duhový"
                    Else
                        Ryba = "pstruh obecný"
                    End If
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "siven", vbTextCompare) > 0 Then
                    Ryba = "siven americký"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "sumec", vbTextCompare) > 0 Then
                    Ryba = "sumec velký"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "štika", vbTextCompare) > 0 Then
                    Ryba = "štika obecná"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "tolstolobik", vbTextCompare) > 0 Then
                    Ryba = "tolstolobik"
                End If
                ' An empty string here means no test matched. The record is then counted as failed
                ' below instead of being inserted.
                RadVyznamenani("Ryba") = Ryba
                ' hmotnost
                RadVyznamenani("Hmotnost") = dtCleni.Rows.Item(i)("Hmotnost")
                ' delka
                RadVyznamenani("Delka") = dtCleni.Rows.Item(i)("Délka")
                ' Lovec
                RadVyznamenani("Lovec") = dtCleni.Rows.Item(i)("Lovec")
                ' Revir
                Dim Revir1 As Long
                ' The district is the first six characters of Revír, converted to Long, so 001234
                ' becomes 1234. When that fails the district is 0, and the catch is still
                ' transferred.
                Try
                    Revir1 = Mid(dtCleni.Rows.Item(i)("Revír"), 1, 6)
                Catch ex As Exception
                    Revir1 = 0
                End Try
                RadVyznamenani("Revir") = Revir1
                ' datum
                RadVyznamenani("Datum") = dtCleni.Rows.Item(i)("Datum")
                ' The species decides alone: an unrecognised one is counted as failed, whatever
                ' the other fields hold.
                If Ryba <> "" Then
                    dsVyznamenani.Tables("MimoradneUlovky").Rows.Add(RadVyznamenani)
                    daVyznamenani.Update(dsVyznamenani, "MimoradneUlovky")
                    StazanoVyznamenani = StazanoVyznamenani + 1
                Else
                    SpatneVyznamenani = SpatneVyznamenani + 1
                End If
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        ' Counted per source row: inserted, unrecognised species, or an exception.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Dokončení převodu mimořádných úlovků v roce 2014 

        TextBox1.Text = TextBox1.Text & "Převod záznamů mimořádných úlovků za rok 2014 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '-----------------------------------------MIMORADNE ULOVKY 2015-----------------------------------

        TextBox1.Text = TextBox1.Text & "Začal převod záznamů mimořádných úlovků za rok 2015..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The target table is read again here. It already contains the 2014 catches, which stay
        ' Unchanged and are not sent again.
        daVyznamenani = New OleDb.OleDbDataAdapter("SELECT * FROM MimoradneUlovky", PripojeniVyznamenani)
        dsVyznamenani = New DataSet
        daVyznamenani.Fill(dsVyznamenani, "MimoradneUlovky")

        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM MimořádnéÚlovky2015", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim cbMimoradneUlovky2015 As New OleDb.OleDbCommandBuilder(daVyznamenani)

        StazanoVyznamenani = 0
        SpatneVyznamenani = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            dsVyznamenani.RejectChanges()
            RadVyznamenani = dsVyznamenani.Tables("MimoradneUlovky").NewRow
            ' prenesení dat do MimoradneUlovky
            Try
                ' ID clena
                RadVyznamenani("IDClena") = 0
                ' ryba
                Dim Ryba As String = ""
                ' These are the same substring tests as for 2014, in the same order, so the last
                ' match wins again.
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "amur", vbTextCompare) > 0 Then
                    Ryba = "amur"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "candát", vbTextCompare) > 0 Then
                    Ryba = "candát obecný"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "cejn", vbTextCompare) > 0 Then
                    Ryba = "cejn velký"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "jesen", vbTextCompare) > 0 Then
                    Ryba = "jelec jesen"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "tloušť", vbTextCompare) > 0 Then
                    Ryba = "jelec tloušť"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "kapr", vbTextCompare) > 0 Then
                    Ryba = "kapr obecný"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "karas", vbTextCompare) > 0 Then
                    If InStr(1, dtCleni.Rows.Item(i)("Druh"), "obecný", vbTextCompare) > 0 Then
                        Ryba = "karas obecný"
                    Else
                        Ryba = "karas stříbřitý"
                    End If
                End If
                ' lín is tested before perlín here too, so perlín takes precedence.
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "lín", vbTextCompare) > 0 Then
                    Ryba = "lín obecný"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "lipan", vbTextCompare) > 0 Then
                    Ryba = "lipan podhorní"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "okoun", vbTextCompare) > 0 Then
                    Ryba = "okoun říční"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "ostroretka", vbTextCompare) > 0 Then
                    Ryba = "ostroretka stěhovavá"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "parma", vbTextCompare) > 0 Then
                    Ryba = "parma obecná"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "perlín", vbTextCompare) > 0 Then
                    Ryba = "perlín ostrobřichý"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "plotice", vbTextCompare) > 0 Then
                    Ryba = "plotice obecná"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "podoustev", vbTextCompare) > 0 Then
                    Ryba = "podoustev říční"
                End If
                ' Within pstruh, duhový picks the rainbow variant; otherwise pstruh obecný is
                ' stored.
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "pstruh", vbTextCompare) > 0 Then
                    If InStr(1, dtCleni.Rows.Item(i)("Druh"), "duhový", vbTextCompare) > 0 Then
                        Ryba = "pstruh duhový"
                    Else
                        Ryba = "pstruh obecný"
                    End If
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "siven", vbTextCompare) > 0 Then
                    Ryba = "siven americký"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "sumec", vbTextCompare) > 0 Then
                    Ryba = "sumec velký"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "štika", vbTextCompare) > 0 Then
                    Ryba = "štika obecná"
                End If
                If InStr(1, dtCleni.Rows.Item(i)("Druh"), "tolstolobik", vbTextCompare) > 0 Then
                    Ryba = "tolstolobik"
                End If
                ' Empty means unrecognised, and such a catch is counted as failed below.
                RadVyznamenani("Ryba") = Ryba
                ' hmotnost
                RadVyznamenani("Hmotnost") = dtCleni.Rows.Item(i)("Hmotnost")
                ' delka
                RadVyznamenani("Delka") = dtCleni.Rows.Item(i)("Délka")
                ' Lovec
                RadVyznamenani("Lovec") = dtCleni.Rows.Item(i)("Lovec")
                ' Revir
                Dim Revir1 As Long
                ' The first six characters become the district, with 0 when they do not convert.
                Try
                    Revir1 = Mid(dtCleni.Rows.Item(i)("Revír"), 1, 6)
                Catch ex As Exception
                    Revir1 = 0
                End Try
                RadVyznamenani("Revir") = Revir1
                ' datum
                RadVyznamenani("Datum") = dtCleni.Rows.Item(i)("Datum")
                ' Only a recognised species is inserted.
                If Ryba <> "" Then
                    dsVyznamenani.Tables("MimoradneUlovky").Rows.Add(RadVyznamenani)
                    daVyznamenani.Update(dsVyznamenani, "MimoradneUlovky")
                    StazanoVyznamenani = StazanoVyznamenani + 1
                Else
                    SpatneVyznamenani = SpatneVyznamenani + 1
                End If
            Catch ex As Exception
                SpatneVyznamenani = SpatneVyznamenani + 1
            End Try
        Next

        ' These counts cover the 2015 record catches only.
        TextBox1.Text = TextBox1.Text & "Bylo převedeno " & StazanoVyznamenani & ", nepodarilo se prevést " & SpatneVyznamenani & vbNewLine
        TextBox1.Refresh()

        ' Dokončení převodu mimořádných úlovků v roce 2015 

        TextBox1.Text = TextBox1.Text & "Převod záznamů mimořádných úlovků za rok 2015 dokončen!" & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '-----------------------------------------------------------------------------------------------------------
        '---------- GENEROVANI CISELNIKU ---------------------------------------------------------------------------
        '-----------------------------------------------------------------------------------------------------------
        TextBox1.Text = TextBox1.Text & "Začalo generování číselníků Úřady a Skupiny členů..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' Offices and member groups come from the target's Cleni table, read through
        ' PripojeniVyznamenani, not from the source.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Cleni", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim daUrady As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikUrady", PripojeniVyznamenani)
        Dim dsUrady As New DataSet
        daUrady.Fill(dsUrady, "CiselnikUrady")
        Dim daSkupinyClenu As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikSkupinyClenu", PripojeniVyznamenani)
        Dim dsSkupinyClenu As New DataSet
        daSkupinyClenu.Fill(dsSkupinyClenu, "CiselnikSkupinyClenu")

        Dim StazenoUradu As Integer = 0
        Dim StazenoSkupinyClenu As Integer = 0
        Dim cbUrady As OleDb.OleDbCommandBuilder

        ' Code-table sections share one pattern: for each data row they look the value up in the
        ' code table with a parameterised query and insert it only when no row matches. Failures
        ' are swallowed and not counted.
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani urady
            daUrady = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikUrady WHERE Urad = ?", PripojeniVyznamenani)
            ' OLE DB binds parameters to the ? marks by position, so the name @Urad is only a
            ' label. ToString sends a null office as an empty string.
            daUrady.SelectCommand.Parameters.AddWithValue("@Urad", dtCleni.Rows.Item(i)("ListekVydal").ToString())
            dsUrady = New DataSet
            daUrady.Fill(dsUrady, "CiselnikUrady")
            cbUrady = New OleDb.OleDbCommandBuilder(daUrady)
            ' Every row queries the database again, so an office inserted for an earlier member is
            ' found here and not inserted twice. The same office on members 1 and 5 is added once,
            ' at member 1.
            Dim CelkemNalezenoUrady As Integer = dsUrady.Tables("CiselnikUrady").Rows.Count
            If CelkemNalezenoUrady = 0 Then ' odted, kdy se v danem radku urad jeste vubec nevyskytl, provede:
                Dim zkouska As Integer = 0
                Try
                    ' Empty or null office names are not added, and any error during this test
                    ' counts as empty.
                    If Len(dtCleni.Rows.Item(i)("ListekVydal")) > 0 Then
                        zkouska = 1
                    End If
                Catch ex As Exception
                    zkouska = 0
                End Try
                If zkouska = 1 Then
                    Try
                        RadVyznamenani = dsUrady.Tables("CiselnikUrady").NewRow
                        RadVyznamenani("Urad") = dtCleni.Rows.Item(i)("ListekVydal")
                        dsUrady.Tables("CiselnikUrady").Rows.Add(RadVyznamenani)
                        ' A refused insert is swallowed and not counted, so the total only shows
                        ' entries actually created.
                        daUrady.Update(dsUrady, "CiselnikUrady")
                        StazenoUradu = StazenoUradu + 1
                    Catch ex As Exception

                    End Try
                End If
            End If
            ' generovani skupin clenu
            If dtCleni.Rows.Item(i)("Skupina2014") <> "---" Then
                ' The text --- means no group and is never looked up. Each year's group column is
                ' checked against the same code table, so a group seen in both years is added only
                ' once.
                daSkupinyClenu = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikSkupinyClenu WHERE SkupinaClenu = ?", PripojeniVyznamenani)
                daSkupinyClenu.SelectCommand.Parameters.AddWithValue("@SkupinaClenu", dtCleni.Rows.Item(i)("Skupina2014").ToString())
                dsSkupinyClenu = New DataSet
                daSkupinyClenu.Fill(dsSkupinyClenu, "CiselnikSkupinyClenu")
                Dim cbSkupinyClenu2014 = New OleDb.OleDbCommandBuilder(daSkupinyClenu)
                ' A match on an existing group skips the insert. Only groups not yet in the table,
                ' and with a non-empty name, are added.
                Dim CelkemNalezenoSkupinClenu2014 As Integer = dsSkupinyClenu.Tables("CiselnikSkupinyClenu").Rows.Count
                If CelkemNalezenoSkupinClenu2014 = 0 Then ' odted, kdy se v danem radku skupina clenu jeste vubec nevyskytla, provede:
                    Try
                        Dim zkouska2 As Integer = 0
                        Try
                            If Len(dtCleni.Rows.Item(i)("Skupina2014")) > 0 Then
                                zkouska2 = 1
                            End If
                        Catch ex As Exception
                            zkouska2 = 0
                        End Try
                        If zkouska2 = 1 Then
                            RadVyznamenani = dsSkupinyClenu.Tables("CiselnikSkupinyClenu").NewRow
                            RadVyznamenani("SkupinaClenu") = dtCleni.Rows.Item(i)("Skupina2014")
                            dsSkupinyClenu.Tables("CiselnikSkupinyClenu").Rows.Add(RadVyznamenani)
                            daSkupinyClenu.Update(dsSkupinyClenu, "CiselnikSkupinyClenu")
                            StazenoSkupinyClenu = StazenoSkupinyClenu + 1
                        End If
                    Catch ex As Exception

                    End Try

                End If
            End If
            ' The 2015 group column uses the same lookup-then-insert and shares
            ' StazenoSkupinyClenu with 2014.
            If dtCleni.Rows.Item(i)("Skupina2015") <> "---" Then
                daSkupinyClenu = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikSkupinyClenu WHERE SkupinaClenu = ?", PripojeniVyznamenani)
                daSkupinyClenu.SelectCommand.Parameters.AddWithValue("@SkupinaClenu", dtCleni.Rows.Item(i)("Skupina2015").ToString())
                dsSkupinyClenu = New DataSet
                daSkupinyClenu.Fill(dsSkupinyClenu, "CiselnikSkupinyClenu")
                Dim cbSkupinyClenu2015 = New OleDb.OleDbCommandBuilder(daSkupinyClenu)
                Dim CelkemNalezenoSkupinClenu2015 As Integer = dsSkupinyClenu.Tables("CiselnikSkupinyClenu").Rows.Count
                If CelkemNalezenoSkupinClenu2015 = 0 Then ' odted, kdy se v danem radku skupina clenu jeste vubec nevyskytla, provede:
                    RadVyznamenani = dsSkupinyClenu.Tables("CiselnikSkupinyClenu").NewRow
                    Try
                        Dim zkouska3 As Integer = 0
                        Try
                            If Len(dtCleni.Rows.Item(i)("Skupina2015")) > 0 Then
                                zkouska3 = 1
                            End If
                        Catch ex As Exception
                            zkouska3 = 0
                        End Try
                        If zkouska3 = 1 Then
                            RadVyznamenani("SkupinaClenu") = dtCleni.Rows.Item(i)("Skupina2015")
                            dsSkupinyClenu.Tables("CiselnikSkupinyClenu").Rows.Add(RadVyznamenani)
                            daSkupinyClenu.Update(dsSkupinyClenu, "CiselnikSkupinyClenu")
                            StazenoSkupinyClenu = StazenoSkupinyClenu + 1
                        End If
                    Catch ex As Exception

                    End Try

                End If
            End If
        Next
        ' The counts report only entries created by this run, not entries that were already
        ' present.
        TextBox1.Text = TextBox1.Text & "V číselníku úřadů bylo vytvořeno " & StazenoUradu & " záznamů úradů." & vbNewLine
        TextBox1.Text = TextBox1.Text & "V číselníku skupin bylo vytvořeno " & StazenoSkupinyClenu & " záznamů skupin členů." & vbNewLine
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Generování číselníků Skupiny členů a Úřady dokončeno." & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '---------------GENEROVANI CISELNIKU BRIGAD ---------------------------------------------------------------------------
        TextBox1.Text = TextBox1.Text & "Začalo generování číselníků brigád..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The brigade code tables are built from the Brigady2014 and Brigady2015 rows inserted
        ' into the target earlier in this handler, so this part must run after those transfers.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Brigady2014", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim daPrace As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPrace", PripojeniVyznamenani)
        Dim dsPrace As New DataSet
        daPrace.Fill(dsPrace, "CiselnikPrace")
        Dim daMistoprace As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMistoprace", PripojeniVyznamenani)
        Dim dsMistoprace As New DataSet
        daMistoprace.Fill(dsMistoprace, "CiselnikMistoPrace")
        Dim daKontroloval As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikKontroloval", PripojeniVyznamenani)
        Dim dsKontroloval As New DataSet
        daKontroloval.Fill(dsMistoprace, "CiselnikKontroloval")

        Dim StazenoKontroloval As Integer = 0
        Dim StazenoPrace As Integer = 0
        Dim StazenoMistoPrace As Integer = 0
        Dim cbPrace As OleDb.OleDbCommandBuilder
        Dim cbMistoprace As OleDb.OleDbCommandBuilder

        ' Each brigade row gets three independent lookups: work description (Prace), place (Misto
        ' stored as MistoPrace) and checker (Kontroloval). There is no emptiness check before
        ' inserting, unlike the office section.
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani Prace
            daPrace = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPrace WHERE Prace = ?", PripojeniVyznamenani)
            ' The value is passed as text, so a number or date in Prace is compared in its string
            ' form.
            daPrace.SelectCommand.Parameters.AddWithValue("@Prace", dtCleni.Rows.Item(i)("Prace").ToString())
            dsPrace = New DataSet
            daPrace.Fill(dsPrace, "CiselnikPrace")
            cbPrace = New OleDb.OleDbCommandBuilder(daPrace)
            Dim CelkemNalezenoPrace As Integer = dsPrace.Tables("CiselnikPrace").Rows.Count
            ' A description is added only when the lookup returns no row. Later rows with the same
            ' text find it and skip it.
            If CelkemNalezenoPrace = 0 Then ' odted, kdy se v danem radku popis prace jeste vubec nevyskytl, provede:
                RadVyznamenani = dsPrace.Tables("CiselnikPrace").NewRow
                Try
                    RadVyznamenani("Prace") = dtCleni.Rows.Item(i)("Prace")
                    dsPrace.Tables("CiselnikPrace").Rows.Add(RadVyznamenani)
                    daPrace.Update(dsPrace, "CiselnikPrace")
                    StazenoPrace = StazenoPrace + 1
                Catch ex As Exception

                End Try

            End If
            ' generovani Mistoprace
            daMistoprace = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMistoPrace WHERE MistoPrace = ?", PripojeniVyznamenani)
            ' The place lookup runs independently of the work lookup, so a new place is added even
            ' when the description already exists.
            daMistoprace.SelectCommand.Parameters.AddWithValue("@MistoPrace", dtCleni.Rows.Item(i)("Misto").ToString())
            dsMistoprace = New DataSet
            daMistoprace.Fill(dsMistoprace, "CiselnikMistoPrace")
            cbMistoprace = New OleDb.OleDbCommandBuilder(daMistoprace)
            Dim CelkemNalezenoMistoPrace As Integer = dsMistoprace.Tables("CiselnikMistoPrace").Rows.Count
            If CelkemNalezenoMistoPrace = 0 Then ' odted, kdy se v danem radku mistooprace jeste vubec nevyskytla, provede:
                RadVyznamenani = dsMistoprace.Tables("CiselnikMistoPrace").NewRow
                Try
                    RadVyznamenani("MistoPrace") = dtCleni.Rows.Item(i)("Misto")
                    dsMistoprace.Tables("CiselnikMistoPrace").Rows.Add(RadVyznamenani)
                    daMistoprace.Update(dsMistoprace, "CiselnikMistoPrace")
                    StazenoMistoPrace = StazenoMistoPrace + 1
                Catch ex As Exception

                End Try

            End If
            ' The checker lookup works the same way. Each of the three tables grows on its own.
            daKontroloval = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikKontroloval WHERE Kontroloval = ?", PripojeniVyznamenani)
            daKontroloval.SelectCommand.Parameters.AddWithValue("@Kontroloval", dtCleni.Rows.Item(i)("Kontroloval").ToString())
            dsKontroloval = New DataSet
            daKontroloval.Fill(dsKontroloval, "CiselnikKontroloval")
            Dim cbKontroloval As OleDb.OleDbCommandBuilder
            cbKontroloval = New OleDb.OleDbCommandBuilder(daKontroloval)
            Dim CelkemNalezenoKontroloval As Integer = dsKontroloval.Tables("CiselnikKontroloval").Rows.Count
            If CelkemNalezenoKontroloval = 0 Then ' odted, kdy se v danem radku Kontroloval jeste vubec nevyskytla, provede:
                RadVyznamenani = dsKontroloval.Tables("CiselnikKontroloval").NewRow
                Try
                    RadVyznamenani("Kontroloval") = dtCleni.Rows.Item(i)("Kontroloval")
                    dsKontroloval.Tables("CiselnikKontroloval").Rows.Add(RadVyznamenani)
                    daKontroloval.Update(dsKontroloval, "CiselnikKontroloval")
                    StazenoKontroloval = StazenoKontroloval + 1
                Catch ex As Exception
                End Try
            End If
        Next

        ' This second pass over the 2015 brigades uses the same three lookups. The counters keep
        ' adding to the 2014 totals, so the log shows one total per code table covering both
        ' years.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Brigady2015", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani Prace
            daPrace = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPrace WHERE Prace = ?", PripojeniVyznamenani)
            ' Values already added from 2014 are found here and not added again.
            daPrace.SelectCommand.Parameters.AddWithValue("@Prace", dtCleni.Rows.Item(i)("Prace").ToString())
            dsPrace = New DataSet
            daPrace.Fill(dsPrace, "CiselnikPrace")
            Dim cbPrace2 As OleDb.OleDbCommandBuilder
            cbPrace2 = New OleDb.OleDbCommandBuilder(daPrace)
            Dim CelkemNalezenoPrace As Integer = dsPrace.Tables("CiselnikPrace").Rows.Count
            If CelkemNalezenoPrace = 0 Then ' odted, kdy se v danem radku popis prace jeste vubec nevyskytl, provede:
                RadVyznamenani = dsPrace.Tables("CiselnikPrace").NewRow
                Try
                    RadVyznamenani("Prace") = dtCleni.Rows.Item(i)("Prace")
                    dsPrace.Tables("CiselnikPrace").Rows.Add(RadVyznamenani)
                    daPrace.Update(dsPrace, "CiselnikPrace")
                    StazenoPrace = StazenoPrace + 1
                Catch ex As Exception
                End Try

            End If
            ' generovani Mistoprace
            daMistoprace = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMistoPrace WHERE MistoPrace = ?", PripojeniVyznamenani)
            daMistoprace.SelectCommand.Parameters.AddWithValue("@MistoPrace", dtCleni.Rows.Item(i)("Misto").ToString())
            dsMistoprace = New DataSet
            daMistoprace.Fill(dsMistoprace, "CiselnikMistoPrace")
            Dim cbMistoPrace2 As OleDb.OleDbCommandBuilder
            cbMistoPrace2 = New OleDb.OleDbCommandBuilder(daMistoprace)
            Dim CelkemNalezenoMistoPrace As Integer = dsMistoprace.Tables("CiselnikMistoPrace").Rows.Count
            If CelkemNalezenoMistoPrace = 0 Then ' odted, kdy se v danem radku mistooprace jeste vubec nevyskytla, provede:
                RadVyznamenani = dsMistoprace.Tables("CiselnikMistoPrace").NewRow
                Try
                    RadVyznamenani("MistoPrace") = dtCleni.Rows.Item(i)("Misto")
                    dsMistoprace.Tables("CiselnikMistoPrace").Rows.Add(RadVyznamenani)
                    daMistoprace.Update(dsMistoprace, "CiselnikMistoPrace")
                    StazenoMistoPrace = StazenoMistoPrace + 1
                Catch ex As Exception
                End Try
            End If
            daKontroloval = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikKontroloval WHERE Kontroloval = ?", PripojeniVyznamenani)
            daKontroloval.SelectCommand.Parameters.AddWithValue("@Kontroloval", dtCleni.Rows.Item(i)("Kontroloval").ToString())
            dsKontroloval = New DataSet
            daKontroloval.Fill(dsKontroloval, "CiselnikKontroloval")
            Dim cbKontroloval2 As OleDb.OleDbCommandBuilder
            cbKontroloval2 = New OleDb.OleDbCommandBuilder(daKontroloval)
            Dim CelkemNalezenoKontroloval As Integer = dsKontroloval.Tables("CiselnikKontroloval").Rows.Count
            If CelkemNalezenoKontroloval = 0 Then ' odted, kdy se v danem radku Kontroloval jeste vubec nevyskytla, provede:
                RadVyznamenani = dsKontroloval.Tables("CiselnikKontroloval").NewRow
                Try
                    RadVyznamenani("Kontroloval") = dtCleni.Rows.Item(i)("Kontroloval")
                    dsKontroloval.Tables("CiselnikKontroloval").Rows.Add(RadVyznamenani)
                    daKontroloval.Update(dsKontroloval, "CiselnikKontroloval")
                    StazenoKontroloval = StazenoKontroloval + 1
                Catch ex As Exception
                End Try
            End If
        Next


        ' Each total covers both brigade years together.
        TextBox1.Text = TextBox1.Text & "V číselníku Brigády - kontroloval bylo vytvořeno " & StazenoKontroloval & " záznamů." & vbNewLine
        TextBox1.Text = TextBox1.Text & "V číselníku Brigády - místo práce bylo vytvořeno " & StazenoMistoPrace & " záznamů." & vbNewLine
        TextBox1.Text = TextBox1.Text & "V číselníku Brigády - popis práce bylo vytvořeno " & StazenoPrace & " záznamů." & vbNewLine
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Generování číselníků brigád dokončeno." & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '---------------GENEROVANI CISELNIKU MAJETEK ---------------------------------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začalo generování číselníků majetku..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The property code tables come from the Majetek rows just written to the target: place,
        ' group and responsible person.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Majetek", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim daMajetekMista As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMajetekMista", PripojeniVyznamenani)
        Dim dsMajetekMista As New DataSet
        daMajetekMista.Fill(dsMajetekMista, "CiselnikMajetekMista")
        Dim daMajetekSkupina As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikmajetekSkupiny", PripojeniVyznamenani)
        Dim dsMajetekSkupina As New DataSet
        daMajetekSkupina.Fill(dsMajetekSkupina, "CiselnikMajetekSkupina")
        Dim daMajetekOsoby As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMajetekOsoby", PripojeniVyznamenani)
        Dim dsMajetekOsoby As New DataSet
        daMajetekOsoby.Fill(dsMajetekOsoby, "CiselnikMajetekOsoby")

        Dim StazenoMajetekSkupina As Integer = 0
        Dim StazenoMajetekMista As Integer = 0
        Dim StazenoMajetekOsoby As Integer = 0
        Dim cbMajetekMista As OleDb.OleDbCommandBuilder
        Dim cbMajetekSkupina As OleDb.OleDbCommandBuilder
        Dim cbOsoby As OleDb.OleDbCommandBuilder

        ' The same pattern as for brigades applies: three separate lookups per property item, each
        ' inserting only an unseen value.
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani MajetekMista
            daMajetekMista = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMajetekMista WHERE Misto = ?", PripojeniVyznamenani)
            ' A null place is looked up as an empty string.
            daMajetekMista.SelectCommand.Parameters.AddWithValue("@Misto", dtCleni.Rows.Item(i)("Misto").ToString())
            dsMajetekMista = New DataSet
            daMajetekMista.Fill(dsMajetekMista, "CiselnikMajetekMista")
            cbMajetekMista = New OleDb.OleDbCommandBuilder(daMajetekMista)
            Dim CelkemNalezenoMajetekMista As Integer = dsMajetekMista.Tables("CiselnikMajetekMista").Rows.Count
            If CelkemNalezenoMajetekMista = 0 Then ' odted, kdy se v danem radku MajetekMista jeste vubec nevyskytla, provede:
                RadVyznamenani = dsMajetekMista.Tables("CiselnikMajetekMista").NewRow
                Try
                    RadVyznamenani("Misto") = dtCleni.Rows.Item(i)("Misto")
                    dsMajetekMista.Tables("CiselnikMajetekMista").Rows.Add(RadVyznamenani)
                    daMajetekMista.Update(dsMajetekMista, "CiselnikMajetekMista")
                    StazenoMajetekMista = StazenoMajetekMista + 1
                Catch ex As Exception
                End Try
            End If
            ' generovani Majetek Skupina
            daMajetekSkupina = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMajetekSkupiny WHERE Skupina = ?", PripojeniVyznamenani)
            ' The group lookup is separate; an existing group is never duplicated by later items.
            daMajetekSkupina.SelectCommand.Parameters.AddWithValue("@Skupina", dtCleni.Rows.Item(i)("Skupina").ToString())
            dsMajetekSkupina = New DataSet
            daMajetekSkupina.Fill(dsMajetekSkupina, "CiselnikMajetekSkupiny")
            cbMajetekSkupina = New OleDb.OleDbCommandBuilder(daMajetekSkupina)
            Dim CelkemNalezenoMajetekSkupina As Integer = dsMajetekSkupina.Tables("CiselnikMajetekSkupiny").Rows.Count
            If CelkemNalezenoMajetekSkupina = 0 Then ' odted, kdy se v danem radku majetek skupina jeste vubec nevyskytla, provede:
                RadVyznamenani = dsMajetekSkupina.Tables("CiselnikMajetekSkupiny").NewRow
                Try
                    RadVyznamenani("Skupina") = dtCleni.Rows.Item(i)("Skupina")
                    dsMajetekSkupina.Tables("CiselnikMajetekSkupiny").Rows.Add(RadVyznamenani)
                    daMajetekSkupina.Update(dsMajetekSkupina, "CiselnikMajetekSkupiny")
                    StazenoMajetekSkupina = StazenoMajetekSkupina + 1
                Catch ex As Exception
                End Try
            End If
            ' generovani Majetek Osoby
            daMajetekOsoby = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikMajetekOsoby WHERE Osoba = ?", PripojeniVyznamenani)
            ' The responsible person is looked up and added the same way.
            daMajetekOsoby.SelectCommand.Parameters.AddWithValue("@Osoba", dtCleni.Rows.Item(i)("Osoba").ToString())
            dsMajetekOsoby = New DataSet
            daMajetekOsoby.Fill(dsMajetekOsoby, "CiselnikMajetekOsoby")
            cbOsoby = New OleDb.OleDbCommandBuilder(daMajetekOsoby)
            Dim CelkemNalezenoMajetekOsoby As Integer = dsMajetekOsoby.Tables("CiselnikMajetekOsoby").Rows.Count
            If CelkemNalezenoMajetekOsoby = 0 Then ' odted, kdy se v danem radku MajetekOsob jeste vubec nevyskytla, provede:
                RadVyznamenani = dsMajetekOsoby.Tables("CiselnikMajetekOsoby").NewRow
                Try
                    RadVyznamenani("Osoba") = dtCleni.Rows.Item(i)("Osoba")
                    dsMajetekOsoby.Tables("CiselnikMajetekOsoby").Rows.Add(RadVyznamenani)
                    daMajetekOsoby.Update(dsMajetekOsoby, "CiselnikMajetekOsoby")
                    StazenoMajetekOsoby = StazenoMajetekOsoby + 1
                Catch ex As Exception
                End Try
            End If
        Next


        ' The three counters report only new entries from this run.
        TextBox1.Text = TextBox1.Text & "V číselníku Majetek - místa uložení bylo vytvořeno " & StazenoMajetekMista & " záznamů." & vbNewLine
        TextBox1.Text = TextBox1.Text & "V číselníku Majetek - odpovedné osoby bylo vytvořeno " & StazenoMajetekOsoby & " záznamů." & vbNewLine
        TextBox1.Text = TextBox1.Text & "V číselníku Majetek - skupiny bylo vytvořeno " & StazenoMajetekSkupina & " záznamů." & vbNewLine
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Generování číselníků majetku dokončeno." & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '----------------------GENEROVANI CISELNIKU POVOLENKY VYDAL------------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začalo generování číselníků vydávajících povolenky..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' Issuers are collected from the target's Povolenky2014 first, then from Povolenky2015.
        ' One counter covers both years.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky2014", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim daPovolenkuVydal As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPovolenkuVydal", PripojeniVyznamenani)
        Dim dsPovolenkuVydal As New DataSet
        daPovolenkuVydal.Fill(dsPovolenkuVydal, "CiselnikPovolenkuVydal")

        Dim StazenoPovolenky As Integer = 0
        Dim cbPovolenkuVydal As OleDb.OleDbCommandBuilder

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani Povolenky
            daPovolenkuVydal = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPovolenkuVydal WHERE PovolenkuVydal = ?", PripojeniVyznamenani)
            ' An issuer added from an earlier permit is found by this query and skipped.
            daPovolenkuVydal.SelectCommand.Parameters.AddWithValue("@PovolenkuVydal", dtCleni.Rows.Item(i)("PovolenkuVydal").ToString())
            dsPovolenkuVydal = New DataSet
            daPovolenkuVydal.Fill(dsPovolenkuVydal, "CiselnikPovolenkuVydal")
            cbPovolenkuVydal = New OleDb.OleDbCommandBuilder(daPovolenkuVydal)
            Dim CelkemNalezenoPovolenky As Integer = dsPovolenkuVydal.Tables("CiselnikPovolenkuVydal").Rows.Count
            If CelkemNalezenoPovolenky = 0 Then ' odted, kdy se v danem radku PovolenkuVydal jeste vubec nevyskytla, provede:
                RadVyznamenani = dsPovolenkuVydal.Tables("CiselnikPovolenkuVydal").NewRow
                Try
                    RadVyznamenani("PovolenkuVydal") = dtCleni.Rows.Item(i)("PovolenkuVydal")
                    dsPovolenkuVydal.Tables("CiselnikPovolenkuVydal").Rows.Add(RadVyznamenani)
                    daPovolenkuVydal.Update(dsPovolenkuVydal, "CiselnikPovolenkuVydal")
                    StazenoPovolenky = StazenoPovolenky + 1
                Catch ex As Exception
                End Try
            End If
        Next

        ' In the 2015 pass, issuers already added from 2014 permits are found and not repeated.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky2015", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        daPovolenkuVydal = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPovolenkuVydal", PripojeniVyznamenani)
        dsPovolenkuVydal = New DataSet
        daPovolenkuVydal.Fill(dsPovolenkuVydal, "CiselnikPovolenkuVydal")

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani Povolenky
            daPovolenkuVydal = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPovolenkuVydal WHERE PovolenkuVydal = ?", PripojeniVyznamenani)
            daPovolenkuVydal.SelectCommand.Parameters.AddWithValue("@PovolenkuVydal", dtCleni.Rows.Item(i)("PovolenkuVydal").ToString())
            dsPovolenkuVydal = New DataSet
            daPovolenkuVydal.Fill(dsPovolenkuVydal, "CiselnikPovolenkuVydal")
            cbPovolenkuVydal = New OleDb.OleDbCommandBuilder(daPovolenkuVydal)
            Dim CelkemNalezenoPovolenky As Integer = dsPovolenkuVydal.Tables("CiselnikPovolenkuVydal").Rows.Count
            If CelkemNalezenoPovolenky = 0 Then ' odted, kdy se v danem radku PovolenkuVydal jeste vubec nevyskytla, provede:
                RadVyznamenani = dsPovolenkuVydal.Tables("CiselnikPovolenkuVydal").NewRow
                Try
                    RadVyznamenani("PovolenkuVydal") = dtCleni.Rows.Item(i)("PovolenkuVydal")
                    dsPovolenkuVydal.Tables("CiselnikPovolenkuVydal").Rows.Add(RadVyznamenani)
                    daPovolenkuVydal.Update(dsPovolenkuVydal, "CiselnikPovolenkuVydal")
                    StazenoPovolenky = StazenoPovolenky + 1
                Catch ex As Exception
                End Try
            End If
        Next

        ' The total covers issuers added from both years.
        TextBox1.Text = TextBox1.Text & "V číselníku Povolenku vydal bylo vytvořeno " & StazenoPovolenky & " záznamů." & vbNewLine
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Generování číselníků vydávajících povolenky dokončeno." & vbNewLine & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '----------------------GENEROVANI CISELNIKU RYBARSKE STRAZE------------------------------------------------------

        TextBox1.Text = TextBox1.Text & "Začalo generování číselníku rybářské stráže..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The fishing guard code table reads the source's ČíselníkRSRevíryRyby, which keeps guards
        ' in thirty numbered column pairs, ČísloRSn and JménoRSn.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM ČíselníkRSRevíryRyby", PripojeniCleni)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim daRybarskaStraz As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikRS", PripojeniVyznamenani)
        Dim dsRybarskaStraz As New DataSet
        daRybarskaStraz.Fill(dsRybarskaStraz, "CiselnikRS")

        ' One adapter, DataSet and builder serve every slot here. A guard is not looked up before
        ' insertion, so whether a repeated number is accepted depends on the target table itself.
        Dim cbRS As New OleDb.OleDbCommandBuilder(daRybarskaStraz)
        Dim StazenoRybarskaStraz As Integer = 0

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani ruznych RS zvlast

            Try
                ' Assigning to the Long Revir throws for a null number, so an empty slot goes
                ' straight to the Catch and is not counted. Slot 1 is valid for 2015 only; slots 2
                ' to 30 for 2014 to 2020. All slots are stored as local (místní) with an empty
                ' note.
                Revir = dtCleni.Rows.Item(0)("ČísloRS1")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS1")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2015
                RadVyznamenani("PlatiDo") = 2015
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                ' A slot the database refused is dropped, so the next Update does not send it again.
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                ' From slot 2 on, the validity range is 2014 to 2020. Otherwise each slot repeats
                ' slot 1 with its own column pair.
                Revir = dtCleni.Rows.Item(0)("ČísloRS2")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS2")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try


            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS3")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS3")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS4")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS4")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS5")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS5")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS6")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS6")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS7")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS7")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS8")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS8")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS9")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS9")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS10")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS10")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS11")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS11")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS12")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS12")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS13")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS13")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS14")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS14")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try

            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS15")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS15")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS16")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS16")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS17")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS17")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS18")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS18")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS19")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS19")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS20")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS20")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS21")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS21")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS22")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS22")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS23")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS23")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS24")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS24")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS25")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS25")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS26")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS26")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS27")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS27")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS28")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS28")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS29")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS29")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
            Try
                Revir = dtCleni.Rows.Item(0)("ČísloRS30")
                RadVyznamenani = dsRybarskaStraz.Tables("CiselnikRS").NewRow
                RadVyznamenani("CisloRS") = Revir
                RadVyznamenani("JmenoRS") = dtCleni.Rows.Item(0)("JménoRS30")
                RadVyznamenani("Pusobnost") = "místní"
                RadVyznamenani("PlatiOd") = 2014
                RadVyznamenani("PlatiDo") = 2020
                RadVyznamenani("Poznamka") = ""
                dsRybarskaStraz.Tables("CiselnikRS").Rows.Add(RadVyznamenani)
                daRybarskaStraz.Update(dsRybarskaStraz, "CiselnikRS")
                StazenoRybarskaStraz = StazenoRybarskaStraz + 1
            Catch ex As Exception
                dsRybarskaStraz.RejectChanges()
            End Try
        Next
        ' The count covers every slot that was accepted by the target.
        TextBox1.Text = TextBox1.Text & "V číselníku členů rybářské stráže bylo vytvořeno " & StazenoRybarskaStraz & " záznamů." & vbNewLine
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Generování číselníku členů rybářské stráže dokončeno." & vbNewLine & vbNewLine
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        '---------------GENEROVANI CISELNIKU PLATEB  ---------------------------------------------------------------------------

        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()
        TextBox1.Text = TextBox1.Text & "Začalo generování číselníků plateb..." & vbNewLine
        TextBox1.Refresh()
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The payment code table is built from the target's Platby2014 and Platby2015 rows written
        ' earlier, with one entry per distinct TextPopis per year.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2014", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        Dim daPlatby As New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPlatby", PripojeniVyznamenani)
        Dim dsPlatby As New DataSet
        daPlatby.Fill(dsPlatby, "CiselnikPlatby")

        Dim StazenoPlatby As Integer = 0
        Dim cbPlatby As OleDb.OleDbCommandBuilder
        ' Ukoncit is 1 when exactly one of income and expense is positive, and only then is an
        ' entry inserted.
        Dim Ukoncit As Integer
        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani Platby
            daPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPlatby WHERE TextPopis = ? AND PlatnostRok = 2014", PripojeniVyznamenani)
            ' The year is part of the lookup, so the same text can exist once for 2014 and once
            ' for 2015.
            daPlatby.SelectCommand.Parameters.AddWithValue("@TextPopis", dtCleni.Rows.Item(i)("TextPopis").ToString())
            dsPlatby = New DataSet
            daPlatby.Fill(dsPlatby, "CiselnikPlatby")

            cbPlatby = New OleDb.OleDbCommandBuilder(daPlatby)
            Dim CelkemNalezenoPlatby As Integer = dsPlatby.Tables("CiselnikPlatby").Rows.Count
            If CelkemNalezenoPlatby = 0 Then ' odted, kdy se v danem radku Platby jeste vubec nevyskytla, provede:
                RadVyznamenani = dsPlatby.Tables("CiselnikPlatby").NewRow
                Try
                    RadVyznamenani("TextPopis") = dtCleni.Rows.Item(i)("TextPopis")
                    ' Example: income 200 with expense 0 gives Castka 200 and Pohyb Příjem. Income
                    ' 0 with expense 80 gives 80 and Výdej. When both are positive, Ukoncit turns
                    ' back to 0; when neither is, it stays 0. In both of those cases no entry is
                    ' made.
                    Ukoncit = 0
                    If dtCleni.Rows.Item(i)("CastkaPrijem") > 0 Then
                        RadVyznamenani("Castka") = dtCleni.Rows.Item(i)("CastkaPrijem")
                        RadVyznamenani("Pohyb") = "Příjem"
                        Ukoncit = 1
                    End If
                    If dtCleni.Rows.Item(i)("CastkaVydej") > 0 Then
                        RadVyznamenani("Castka") = dtCleni.Rows.Item(i)("CastkaVydej")
                        RadVyznamenani("Pohyb") = "Výdej"
                        If Ukoncit = 0 Then
                            Ukoncit = 1
                        Else
                            Ukoncit = 0
                        End If
                    End If
                    RadVyznamenani("PlatnostRok") = 2014
                    ' When nothing is inserted, a later payment with the same text is still tried,
                    ' because the lookup finds no entry. The first payment that qualifies fixes
                    ' the amount for that year.
                    If Ukoncit = 1 Then
                        dsPlatby.Tables("CiselnikPlatby").Rows.Add(RadVyznamenani)
                        daPlatby.Update(dsPlatby, "CiselnikPlatby")
                        StazenoPlatby = StazenoPlatby + 1
                    End If
                Catch ex As Exception
                End Try
            End If
        Next

        ' This second pass over 2015 payments uses the same rule, with 2015 as the year both in
        ' the lookup and in the stored entry.
        daCleni = New OleDb.OleDbDataAdapter("SELECT * FROM Platby2015", PripojeniVyznamenani)
        dtCleni = New DataTable
        daCleni.Fill(dtCleni)

        daPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPlatby", PripojeniVyznamenani)
        dsPlatby = New DataSet
        daPlatby.Fill(dsPlatby, "CiselnikPlatby")

        For i = 0 To dtCleni.Rows.Count - 1
            LabelPozice.Text = dtCleni.Rows.Count - i
            LabelPozice.Refresh()
            ' generovani Platby
            daPlatby = New OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPlatby WHERE TextPopis = ? AND PlatnostRok = 2015", PripojeniVyznamenani)
            ' The text is looked up with the year fixed to 2015, so an entry made for 2014 does
            ' not block a 2015 entry.
            daPlatby.SelectCommand.Parameters.AddWithValue("@TextPopis", dtCleni.Rows.Item(i)("TextPopis").ToString())
            dsPlatby = New DataSet
            daPlatby.Fill(dsPlatby, "CiselnikPlatby")
            Dim cbCiselnikPlatby2015 = New OleDb.OleDbCommandBuilder(daPlatby)
            Dim CelkemNalezenoPlatby As Integer = dsPlatby.Tables("CiselnikPlatby").Rows.Count
            If CelkemNalezenoPlatby = 0 Then ' odted, kdy se v danem radku Platby jeste vubec nevyskytla, provede:
                RadVyznamenani = dsPlatby.Tables("CiselnikPlatby").NewRow
                Try
                    RadVyznamenani("TextPopis") = dtCleni.Rows.Item(i)("TextPopis")
                    Ukoncit = 0
                    If dtCleni.Rows.Item(i)("CastkaPrijem") > 0 Then
                        RadVyznamenani("Castka") = dtCleni.Rows.Item(i)("CastkaPrijem")
                        RadVyznamenani("Pohyb") = "Příjem"
                        Ukoncit = 1
                    End If
                    If dtCleni.Rows.Item(i)("CastkaVydej") > 0 Then
                        RadVyznamenani("Castka") = dtCleni.Rows.Item(i)("CastkaVydej")
                        RadVyznamenani("Pohyb") = "Výdej"
                        If Ukoncit = 0 Then
                            Ukoncit = 1
                        Else
                            Ukoncit = 0
                        End If
                    End If
                    RadVyznamenani("PlatnostRok") = 2015
                    If Ukoncit = 1 Then
                        dsPlatby.Tables("CiselnikPlatby").Rows.Add(RadVyznamenani)
                        daPlatby.Update(dsPlatby, "CiselnikPlatby")
                        StazenoPlatby = StazenoPlatby + 1
                    End If
                Catch ex As Exception
                End Try
            End If
        Next

        ' StazenoPlatby adds up the entries created for both years.
        TextBox1.Text = TextBox1.Text & "V číselníku plateb bylo vytvořeno " & StazenoPlatby & " záznamů." & vbNewLine
        TextBox1.Refresh()

        TextBox1.Text = TextBox1.Text & "Generování číselníků plateb dokončeno." & vbNewLine & vbNewLine
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

        ' The label switches from the countdown to a finished message. The form then stays open
        ' with the full log.
        LabelPozice.Text = "Hotovo!"
        LabelPozice.Refresh()

        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
        TextBox1.Refresh()

    End Sub

End Class
