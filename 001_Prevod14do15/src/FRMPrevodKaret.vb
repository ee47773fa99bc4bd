''' <summary>
''' Copies member cards one at a time from the Karty table of one Jet database (path in AdresaCleni)
''' into a new row of the Cleni table in another (path in AdresaData15). Load picks the card with
''' the lowest ČísloLegitimace above the shared PosledniKarta value. It then fills the form and
''' splits the card's text into titles, first name and surname, e-mails and phones, and street, town
''' and postcode. Shown runs after Load and offers to split the street box into street and house
''' number. Button1 validates the boxes and inserts the row, Button2 skips the card, and Button3
''' stops. Each of them sets PosledniKarta and/or ZnovuOtevrit before closing.
''' </summary>
Public Class FRMPrevodKaret
    ''' <summary>
    ''' Loads the next card and breaks its free-text fields into the form's boxes. Every read that
    ''' can fail is wrapped in its own empty Try, so a missing column or null value only leaves its
    ''' box empty while the rest of the card still loads.
    ''' </summary>
    Private Sub FRMPrevodKaret_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim DataTable As System.Data.DataTable 'pomocná datová tabulka ze ktery se berou data
        Dim ConDataProsle,
            ConDataTabulky As System.Data.OleDb.OleDbConnection
        ConDataProsle = New System.Data.OleDb.OleDbConnection
        ConDataTabulky = New System.Data.OleDb.OleDbConnection
        Dim Adapter As System.Data.OleDb.OleDbDataAdapter
        Dim StringProvider, StringData15, StringCleni, Adresa, Kontakt, JmenoOsoby, TitulZa As String
        Dim ClenOdRoku As Long
        Dim DatumNarozeni As Date

        ' The boxes are cleared first because the title, e-mail and phone steps below append to
        ' TextBox1, TextBox4, TextBox7 and TextBox8 whenever they are not empty, so leftover text
        ' would be merged into this card's values.
        TextBoxJmeno.Clear()
        TextBoxAdresa.Clear()
        TextBoxKontakt.Clear()
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        TextBox6.Clear()
        TextBox7.Clear()
        TextBox8.Clear()
        TextBox9.Clear()
        TextBox10.Clear()
        TextBox11.Clear()
        TextBox12.Clear()
        LabelLegitimace.Text = ""
        LabelClenOdRoku.Text = ""
        LabelDatumNarození.Text = ""

        ' Both connections use the Jet 4.0 OLE DB provider and differ only in the data source
        ' path, which is taken from the shared AdresaData15 and AdresaCleni values.
        StringProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        StringData15 = "Data Source = " + AdresaData15

        StringCleni = "Data Source = " + AdresaCleni

        ConDataProsle.ConnectionString = StringProvider + StringData15
        ConDataTabulky.ConnectionString = StringProvider + StringCleni

        'beru data z karet členů. Vezmu vždy první neprevedenou kartu člena s vyšším č.l.
        Label1.Text = "Poslední zpracovaná karta ze staré verze 14 je s číslem legitimace " & CStr(PosledniKarta)
        Try
            ' OLE DB binds the "?" placeholder by position. ORDER BY makes row 0 the lowest number
            ' above PosledniKarta: with PosledniKarta 120 and cards 118, 121 and 125, the query
            ' returns 121 and 125, and 121 is shown.
            Adapter = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM Karty WHERE ČísloLegitimace > ? ORDER BY ČísloLegitimace", ConDataTabulky)
            Adapter.SelectCommand.Parameters.AddWithValue("?", CStr(PosledniKarta))
            DataTable = New System.Data.DataTable
            ' The data adapter opens the connection for Fill and closes it again, so no explicit
            ' Open or Close is needed here.
            Adapter.Fill(DataTable)
        Catch exc As System.Exception
        End Try
        ' When no card is left, ZnovuOtevrit is set to -1, the user is told, and the form closes
        ' without touching any other box.
        If DataTable.Rows.Count() = 0 Then
            ZnovuOtevrit = -1
            MsgBox("Nebyla nalezena žádná (další) nepřevedená karta člena s vyšším číslem legitimace než naposledy převedeným!")
            Close()
        Else
            ' Each value is copied in its own Try. A null or missing column then fails only its
            ' own assignment and leaves that box empty, while the remaining boxes still load.
            Try
                TextBoxJmeno.Text = DataTable.Rows(0).Item("Jméno")
            Catch exc As System.Exception
            End Try
            Try
                TextBoxAdresa.Text = DataTable.Rows(0).Item("Adresa")
            Catch exc As System.Exception
            End Try
            Try
                TextBoxKontakt.Text = DataTable.Rows(0).Item("Kontakt")
            Catch exc As System.Exception
            End Try
            Try
                LabelClenOdRoku.Text = DataTable.Rows(0).Item("ČlenOdRoku")
            Catch exc As System.Exception
            End Try
            Try
                ' The label shows the raw RodnéČíslo value. The next block converts the same value
                ' to a Date for the editable box, so a value that does not convert leaves TextBox5
                ' empty and Button1 will later refuse to save.
                LabelDatumNarození.Text = DataTable.Rows(0).Item("RodnéČíslo")
            Catch exc As System.Exception
            End Try
            Try
                LabelLegitimace.Text = DataTable.Rows(0).Item("ČísloLegitimace")
            Catch exc As System.Exception
            End Try
            Try
                ' Assigning the column to a Date variable forces the conversion. If it throws,
                ' TextBox5 stays empty.
                DatumNarozeni = DataTable.Rows(0).Item("RodnéČíslo")
                TextBox5.Text = CStr(DatumNarozeni)
            Catch exc As System.Exception
            End Try
            Try
                ' If ČlenOdRoku cannot become a Long, TextBox6 stays empty, and Button1 then
                ' offers to use the current year.
                ClenOdRoku = DataTable.Rows(0).Item("ČlenOdRoku")
                TextBox6.Text = CStr(ClenOdRoku)
            Catch exc As System.Exception
            End Try

            'rozbírám jméno na tituly před a za a jméno osoby
            JmenoOsoby = TextBoxJmeno.Text
            ' Each title is searched case-sensitively, and only its first occurrence is removed.
            ' The cut assumes the title is preceded by ", ". For "Novák Jan, Ing." the title sits
            ' at 12, Mid(1, 9) keeps "Novák Jan" and Mid(16) adds nothing. A title at the start of
            ' the name is cut alone. Titles found before the name are joined with ", " in TextBox1.
            If InStr(1, JmenoOsoby, "Bc.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", Bc."
                Else
                    TextBox1.Text = "Bc."
                End If

                ' Cut arithmetic for a title at the start: "Bc. Jan Novák" gives position 1,
                ' Math.Max(0, 1 - 3) = 0, so the left part is "" and Mid from 4 leaves " Jan
                ' Novák". Math.Max keeps the length from going negative when the title starts at
                ' position 1 or 2. The trailing space is removed by the Trim before the name
                ' split.
                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "Bc.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "Bc.", CompareMethod.Binary) + 3)
            End If
            If InStr(1, JmenoOsoby, "BcA.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", BcA."
                Else
                    TextBox1.Text = "BcA."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "BcA.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "BcA.", CompareMethod.Binary) + 4)
            End If
            ' "Ing. arch." is tested before "Ing." so that the whole two-word title is removed and
            ' recorded once. If "Ing." ran first, it would take only "Ing." and leave "arch."
            ' inside the name. The offset +10 is the length of "Ing. arch.".
            If InStr(1, JmenoOsoby, "Ing. arch.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", Ing. arch."
                Else
                    TextBox1.Text = "Ing. arch."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "Ing. arch.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "Ing. arch.", CompareMethod.Binary) + 10)
            End If
            ' Only the first "Ing." is removed, so a name that still contains "Ing." after the
            ' "Ing. arch." step records one more title here.
            If InStr(1, JmenoOsoby, "Ing.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", Ing."
                Else
                    TextBox1.Text = "Ing."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "Ing.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "Ing.", CompareMethod.Binary) + 4)
            End If
            If InStr(1, JmenoOsoby, "MUDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", MUDr."
                Else
                    TextBox1.Text = "MUDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "MUDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "MUDr.", CompareMethod.Binary) + 5)
            End If
            If InStr(1, JmenoOsoby, "MVDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", MVDr."
                Else
                    TextBox1.Text = "MVDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "MVDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "MVDr.", CompareMethod.Binary) + 5)
            End If
            If InStr(1, JmenoOsoby, "MgA.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", MgA."
                Else
                    TextBox1.Text = "MgA."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "MgA.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "MgA.", CompareMethod.Binary) + 4)
            End If
            If InStr(1, JmenoOsoby, "Mgr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", Mgr."
                Else
                    TextBox1.Text = "Mgr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "Mgr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "Mgr.", CompareMethod.Binary) + 4)
            End If
            If InStr(1, JmenoOsoby, "JUDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", JUDr."
                Else
                    TextBox1.Text = "JUDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "JUDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "JUDr.", CompareMethod.Binary) + 5)
            End If

            If InStr(1, JmenoOsoby, "PhDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", PhDr."
                Else
                    TextBox1.Text = "PhDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "PhDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "PhDr.", CompareMethod.Binary) + 5)
            End If
            If InStr(1, JmenoOsoby, "RNDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", RNDr."
                Else
                    TextBox1.Text = "RNDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "RNDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "RNDr.", CompareMethod.Binary) + 5)
            End If

            If InStr(1, JmenoOsoby, "PharmDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", PharmDr."
                Else
                    TextBox1.Text = "PharmDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "PharmDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "PharmDr.", CompareMethod.Binary) + 8)
            End If
            If InStr(1, JmenoOsoby, "ThLic.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", ThLic."
                Else
                    TextBox1.Text = "ThLic."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "ThLic.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "ThLic.", CompareMethod.Binary) + 6)
            End If
            If InStr(1, JmenoOsoby, "ThDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", ThDr."
                Else
                    TextBox1.Text = "ThDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "ThDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "ThDr.", CompareMethod.Binary) + 5)
            End If
            ' The match is case-sensitive, so lower-case "prof." and "doc." are found only in
            ' exactly that spelling. A capitalised form stays in the name.
            If InStr(1, JmenoOsoby, "prof.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", prof."
                Else
                    TextBox1.Text = "prof."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "prof.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "prof.", CompareMethod.Binary) + 5)
            End If
            If InStr(1, JmenoOsoby, "doc.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", doc."
                Else
                    TextBox1.Text = "doc."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "doc.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "doc.", CompareMethod.Binary) + 4)
            End If
            ' Both spellings, "PeadDr." and "PaedDr.", are tested. Each is copied into TextBox1
            ' exactly as it appears in the code.
            If InStr(1, JmenoOsoby, "PeadDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", PeadDr."
                Else
                    TextBox1.Text = "PeadDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "PeadDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "PeadDr.", CompareMethod.Binary) + 7)
            End If
            If InStr(1, JmenoOsoby, "PaedDr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", PaedDr."
                Else
                    TextBox1.Text = "PaedDr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "PaedDr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "PaedDr.", CompareMethod.Binary) + 7)
            End If
            ' Every longer title ending in "Dr." (MUDr., JUDr., PhDr., ThDr., PaedDr. and the
            ' rest) is removed above. Plain "Dr." therefore only matches what is left, and those
            ' titles are not counted twice.
            If InStr(1, JmenoOsoby, "Dr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", Dr."
                Else
                    TextBox1.Text = "Dr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "Dr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "Dr.", CompareMethod.Binary) + 3)
            End If
            If InStr(1, JmenoOsoby, "PhMr.", CompareMethod.Binary) > 0 Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + ", PhMr."
                Else
                    TextBox1.Text = "PhMr."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "PhMr.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "PhMr.", CompareMethod.Binary) + 5)
            End If

            ' Titles written after the name go to TextBox4 instead of TextBox1. They use the same
            ' first-occurrence cut and the same ", " joining rule as the titles before the name.
            If InStr(1, JmenoOsoby, "CSc.", CompareMethod.Binary) > 0 Then
                If TextBox4.Text <> "" Then
                    TextBox4.Text = TextBox4.Text + ", CSc."
                Else
                    TextBox4.Text = "CSc."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "CSc.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "CSc.", CompareMethod.Binary) + 4)
            End If
            If InStr(1, JmenoOsoby, "Ph.D.", CompareMethod.Binary) > 0 Then
                If TextBox4.Text <> "" Then
                    TextBox4.Text = TextBox4.Text + ", Ph.D."
                Else
                    TextBox4.Text = "Ph.D."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "Ph.D.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "Ph.D.", CompareMethod.Binary) + 5)
            End If
            If InStr(1, JmenoOsoby, "Th.D.", CompareMethod.Binary) > 0 Then
                If TextBox4.Text <> "" Then
                    TextBox4.Text = TextBox4.Text + ", Th.D."
                Else
                    TextBox4.Text = "Th.D."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "Th.D.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "Th.D.", CompareMethod.Binary) + 5)
            End If
            If InStr(1, JmenoOsoby, "DrSc.", CompareMethod.Binary) > 0 Then
                If TextBox4.Text <> "" Then
                    TextBox4.Text = TextBox4.Text + ", DrSc."
                Else
                    TextBox4.Text = "DrSc."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "DrSc.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "DrSc.", CompareMethod.Binary) + 5)
            End If
            ' Because the comparison is binary (case-sensitive), the lower-case "dr." of this
            ' title was not matched by the earlier "Dr." test and is still present here to be
            ' found.
            If InStr(1, JmenoOsoby, "dr. h. c.", CompareMethod.Binary) > 0 Then
                If TextBox4.Text <> "" Then
                    TextBox4.Text = TextBox4.Text + ", dr. h. c."
                Else
                    TextBox4.Text = "dr. h. c."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "dr. h. c.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "dr. h. c.", CompareMethod.Binary) + 10)
            End If
            If InStr(1, JmenoOsoby, "DiS.", CompareMethod.Binary) > 0 Then
                If TextBox4.Text <> "" Then
                    TextBox4.Text = TextBox4.Text + ", DiS."
                Else
                    TextBox4.Text = "DiS."
                End If

                JmenoOsoby = Mid(JmenoOsoby, 1, Math.Max(0, InStr(1, JmenoOsoby, "DiS.", CompareMethod.Binary) - 3)) + Mid(JmenoOsoby, InStr(1, JmenoOsoby, "DiS.", CompareMethod.Binary) + 4)
            End If

            ' The card stores the surname first. The text before the first space becomes the
            ' surname and the rest the first name, so "Novák Jan" gives Jméno "Jan" and Příjmení
            ' "Novák". A name of one word is taken as the surname.
            JmenoOsoby = Trim(JmenoOsoby)
            Dim Mezera As Integer = InStr(1, JmenoOsoby, " ", CompareMethod.Binary)
            ' With no space, Mezera becomes Len + 1. For "Novák" that is 6, so Mid(JmenoOsoby, 7)
            ' gives "" as the first name and Mid(JmenoOsoby, 1, 5) gives the whole word as the
            ' surname.
            If Mezera = 0 Then Mezera = Len(JmenoOsoby) + 1
            TextBox2.Text = Mid(JmenoOsoby, Mezera + 1)
            TextBox3.Text = Mid(JmenoOsoby, 1, Mezera - 1)
            '-------rozpracování kontaktu --------------
            Kontakt = TextBoxKontakt.Text

            ' Kontakt is consumed from the left, one comma-separated piece per pass. A piece
            ' containing "@" is appended to TextBox7, and any other piece goes to TextBox8, joined
            ' with ", ". Each pass either empties Kontakt or drops everything up to and including
            ' the first comma, so the loop always ends. For "A, B", where only B contains "@", A
            ' becomes a phone and " B" an e-mail (trimmed). An empty contact skips the loop
            ' entirely.
            While Len(Kontakt) > 0
                If InStr(1, Kontakt, ",", CompareMethod.Binary) = 0 Then
                    If InStr(1, Kontakt, "@", CompareMethod.Binary) > 0 Then
                        'mail
                        If TextBox7.Text = "" Then
                            TextBox7.Text = Trim(Kontakt)
                        Else
                            TextBox7.Text = TextBox7.Text + ", " + Trim(Kontakt)
                        End If
                        Kontakt = ""

                    Else
                        'telefon
                        If TextBox8.Text = "" Then
                            TextBox8.Text = Trim(Kontakt)
                        Else
                            TextBox8.Text = TextBox8.Text + ", " + Trim(Kontakt)
                        End If

                        Kontakt = ""
                    End If
                Else
                    ' TitulZa is reused here as a temporary holder for the piece before the first
                    ' comma. It has nothing to do with titles at this point.
                    TitulZa = Mid(Kontakt, 1, InStr(1, Kontakt, ",", CompareMethod.Binary) - 1)


                    If InStr(1, TitulZa, "@", CompareMethod.Binary) > 0 Then
                        If TextBox7.Text = "" Then
                            TextBox7.Text = Trim(TitulZa)
                        Else
                            TextBox7.Text = TextBox7.Text + ", " + Trim(TitulZa)
                        End If

                        ' The text after the comma keeps its leading space. Trim is applied only
                        ' when a piece is stored.
                        Kontakt = Mid(Kontakt, InStr(1, Kontakt, ",", CompareMethod.Binary) + 1)
                    Else
                        If TextBox8.Text = "" Then
                            TextBox8.Text = Trim(TitulZa)
                        Else
                            TextBox8.Text = TextBox8.Text + ", " + Trim(TitulZa)
                        End If

                        Kontakt = Mid(Kontakt, InStr(1, Kontakt, ",", CompareMethod.Binary) + 1)
                    End If

                End If
            End While

            '---------------rozpracování adresy -------------
            Adresa = TextBoxAdresa.Text
            ' The address is read as up to three comma-separated parts. In each part, a whole
            ' number above 9999 is taken as the postcode for TextBox12, while any other text,
            ' including small numbers such as a house number "12", goes to the text box for that
            ' position. CLng throws on non-numeric text, and the Catch then stores the text
            ' itself.
            If InStr(1, Adresa, ",", CompareMethod.Binary) = 0 Then
                'bydlí v zahraničí? když ano převedu jen do města
                Try
                    ' A one-part address is either just a postcode or goes whole into TextBox9.
                    ' Adresa is then emptied so the steps below find nothing more.
                    If CLng(Adresa) > 9999 Then
                        TextBox12.Text = CLng(Adresa)
                    Else
                        TextBox9.Text = Trim(Adresa)
                    End If
                Catch exc As System.Exception
                    TextBox9.Text = Adresa
                End Try
                Adresa = ""
            Else

                Try
                    ' First part of a multi-part address: a number above 9999, for example 11000,
                    ' becomes the postcode, and anything else becomes the street text in TextBox9.
                    If CLng(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1)) > 9999 Then
                        TextBox12.Text = CLng(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1))
                    Else
                        TextBox9.Text = Trim(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1))
                    End If

                Catch exc As System.Exception
                    TextBox9.Text = Trim(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1))
                End Try

                ' The rest after the first comma is trimmed and passed on to the second-part step.
                Adresa = Trim(Mid(Adresa, InStr(1, Adresa, ",", CompareMethod.Binary) + 1))
            End If


            ' After a one-part address Adresa is "" here. CLng("") throws, so TextBox11 receives
            ' an empty string, and the final step below also fails quietly.
            If InStr(1, Adresa, ",", CompareMethod.Binary) = 0 Then
                Try

                    If CLng(Adresa) > 9999 Then
                        TextBox12.Text = CLng(Adresa)
                    Else
                        TextBox11.Text = Trim(Adresa)
                    End If

                Catch exc As System.Exception
                    TextBox11.Text = Trim(Adresa)
                End Try
                Adresa = ""
            Else
                Try
                    ' Second part of the address: the town goes to TextBox11 unless the part is a
                    ' number above 9999, for example with "street, 11000, town", in which case it
                    ' becomes the postcode.
                    If CLng(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1)) > 9999 Then
                        TextBox12.Text = CLng(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1))
                    Else
                        TextBox11.Text = Trim(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1))
                    End If
                Catch exc As System.Exception
                    TextBox11.Text = Trim(Mid(Adresa, 1, InStr(1, Adresa, ",", CompareMethod.Binary) - 1))
                End Try
                Adresa = Mid(Adresa, InStr(1, Adresa, ",", CompareMethod.Binary) + 1)
            End If

            ' Whatever follows the second comma is kept only when it is a whole number above 9999,
            ' which then becomes the postcode. Any other trailing text is dropped without notice.
            Try
                If CLng(Adresa) > 9999 Then
                    TextBox12.Text = CLng(Adresa)
                End If

            Catch exc As System.Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Runs after Load has filled TextBox9. It proposes splitting the text at its last space into
    ''' street and house number and applies the split only if the user confirms.
    ''' </summary>
    Private Sub FRMPrevodKaret_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        'roztrhnu ulici a číslo popisné
        Dim Ulice, CP As String
        Dim pocitadlo As Integer
        Ulice = TextBox9.Text
        CP = ""
        ' Scanning from the end finds the last space: "Nová cesta 12" gives Ulice "Nová cesta" and
        ' CP "12". With no space the loop ends without a match, so the question still appears with
        ' the whole text as the street and an empty number.
        For pocitadlo = Len(Ulice) To 1 Step -1
            If Mid(Ulice, pocitadlo, 1) = " " Then
                CP = Mid(Ulice, pocitadlo + 1)
                Ulice = Mid(Ulice, 1, pocitadlo - 1)
                Exit For
            End If
        Next
        ' Declining leaves TextBox9 unchanged and TextBox10 empty, and both can still be edited by
        ' hand before saving.
        If MsgBox("Mám zozdělit " + TextBox9.Text + " na ulice: " + Ulice + " a č.p.: " + CP + "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            TextBox9.Text = Ulice
            TextBox10.Text = CP
        End If
    End Sub

    ''' <summary>
    ''' Skips the current card after a confirmation. PosledniKarta is set to this card's number so
    ''' that the next query starts above it, and ZnovuOtevrit is set to 1.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim Result As Integer
        Result = MsgBox("V případě zrušení přenostu dat tohoto člena již nebude možné se k přenosu těchto dat vrátit! Opravdu chcete zrušit přenesení dat z karty tohoto člena do nové verze Ryby15?", MsgBoxStyle.YesNo)
        If Result = MsgBoxResult.Yes Then
            PosledniKarta = CLng(LabelLegitimace.Text)
            Me.Close()
            ZnovuOtevrit = 1
        End If

    End Sub

    ''' <summary>
    ''' Validates the edited boxes, builds one new Cleni row from them and from the card's remaining
    ''' columns, and inserts it. Each failed check shows a message and exits while the form stays
    ''' open, so the user can correct the value and click again. ZnovuOtevrit is set to 1 first, so
    ''' it holds that value on every path through this handler.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim Adapter15, AdapterKarta As System.Data.OleDb.OleDbDataAdapter, DataSet As System.Data.DataSet, DataRow As System.Data.DataRow, DataTable As System.Data.DataTable
        Dim CommandBuilder As System.Data.OleDb.OleDbCommandBuilder
        Dim ConDataProsle, ConKarty As System.Data.OleDb.OleDbConnection
        Dim Stringprovider, StringData15, StringKarty As String
        Dim DatumNarozeni As Date
        Dim PSC As Long
        Dim Profese As String

        ZnovuOtevrit = 1

        ConDataProsle = New System.Data.OleDb.OleDbConnection
        ConKarty = New System.Data.OleDb.OleDbConnection

        '--------nastavení databáze ze které se načítají ----------
        Stringprovider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" 'jaký provider
        StringData15 = "Data Source = " + AdresaData15
        StringKarty = "Data Source = " + AdresaCleni

        'spojím stringy provider a source do connection string
        ConDataProsle.ConnectionString = Stringprovider + StringData15
        ConKarty.ConnectionString = Stringprovider + StringKarty

        ' The whole Cleni table is loaded so that NewRow has the table's schema. The command
        ' builder created from Adapter15 derives the INSERT command that Update uses for the added
        ' row.
        Adapter15 = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM Cleni", ConDataProsle) 'a do proměnné adpater přiřadím zdroj
        DataSet = New System.Data.DataSet          'vytvoří se nová prázdná dataset
        Adapter15.Fill(DataSet, "Cleni")         'zaplní se dataset daty ze zdroje
        ' The card is read again by the number in LabelLegitimace to get the columns that are not
        ' shown on the form (profession, gender, fishing ticket, group, fees and so on).
        AdapterKarta = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM Karty WHERE ČísloLegitimace = ?", ConKarty)
        AdapterKarta.SelectCommand.Parameters.AddWithValue("?", Me.LabelLegitimace.Text)
        DataTable = New System.Data.DataTable          'vytvoří se nová prázdná tabulka
        AdapterKarta.Fill(DataTable)         'zaplní se tabulka daty ze zdroje
        CommandBuilder = New System.Data.OleDb.OleDbCommandBuilder(Adapter15)

        DataRow = DataSet.Tables("Cleni").NewRow  'a na konec vytvořím nový řádek
        Try                                'pokus o převod zadaného čísla legitimace na číslo
            ' CLng fails for an empty or non-numeric label, and the handler stops before any other
            ' column is filled.
            DataRow("Legitimace") = CLng(LabelLegitimace.Text)   'ukládání do dataset
        Catch exc As System.Exception         'jinak chyba
            MsgBox("Číslo legitimace musí obsahovat pouze číslice!")
            Exit Sub                 'opouštím tuje; ve vytvoření člena se pokračovat nebude
        End Try
        DataRow("TitulPred") = Trim(TextBox1.Text)
        DataRow("TitulZa") = Trim(TextBox4.Text)
        ' Len > 1 after Trim means a blank or single-character first name is rejected, just like
        ' an empty one.
        If Len(Trim(TextBox2.Text)) > 1 Then
            DataRow("Jmeno") = Trim(TextBox2.Text)
        Else
            MsgBox("Je třeba vyplnit kolonku jméno!")
            Exit Sub
        End If
        If Len(Trim(TextBox3.Text)) > 1 Then
            DataRow("Prijmeni") = Trim(TextBox3.Text)
        Else
            MsgBox("Je třeba vyplnit kolonku příjmení!")
            Exit Sub
        End If

        Try                              'pokus o převod zadaného datumu narození na datum
            DatumNarozeni = CDate(TextBox5.Text)
            ' Only the calendar years are compared, not the full date. A year difference of 4 is
            ' rejected, 5 to 100 is accepted, and 101 is rejected. An unparsable TextBox5 throws
            ' in CDate and shows the separate "wrong date" message.
            If Today.Year - DatumNarozeni.Year < 5 Or Today.Year - DatumNarozeni.Year > 100 Then
                MsgBox("Nepovolený rozsah data narození!")
                Exit Sub
            Else
                DataRow("DatumNarozeni") = DatumNarozeni  'zapisuju až pokud je zadané číslo a datum narození
            End If
        Catch exc As System.Exception        'jinak chyba
            MsgBox("Chybně zadané datum narození!")
            Exit Sub
        End Try

        Try                              'pokus o převod zadaného roku vstupu na rok
            ' A non-integer year lets the user choose the current year instead of aborting.
            ' Answering No stops the save so the box can be corrected.
            DataRow("ClenOdRoku") = CInt(TextBox6.Text)
        Catch exc As System.Exception        'chyba
            If MsgBox("Chybný údaj Člen od roku. Mám vložit aktuální letopočet?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                DataRow("ClenOdRoku") = Today.Year
            Else
                MsgBox("Údaj Člen od roku je číselný a musí být zadán jako číslo. Opravte to prosím!")
                Exit Sub                 'opouštím tuje; ve vytvoření člena se pokračovat nebude
            End If
        End Try

        'data z karet člena
        Try
            ' Profese is reused below as a temporary holder for several card columns. Here the
            ' profession is cut to its first 50 characters, and a null or missing value becomes
            ' "".
            Profese = Mid(DataTable.Rows(0).Item("Profese"), 1, 50)
        Catch exc As System.Exception
            Profese = ""
        End Try
        DataRow("BrigadniVyuziti") = Profese ' prozatímní zápis profese

        DataRow("Email") = Trim(TextBox7.Text) 'mail
        DataRow("Telefon") = Trim(TextBox8.Text) 'telefon
        DataRow("Ulice") = Trim(TextBox9.Text) 'ulice
        DataRow("CP") = Trim(TextBox10.Text) 'Číslo popisné
        DataRow("Mesto") = Trim(TextBox11.Text) 'Město

        Try                                                          'PSČ
            PSC = CLng(TextBox12.Text)
            ' 0 is accepted as an unknown postcode. Any other value below 10000, negatives
            ' included, is rejected, so a four-digit entry such as 1100 stops the save while 11000
            ' is stored.
            If PSC <> 0 And PSC < 10000 Then
                MsgBox("Chyba v zadání PSČ! Pokud nevíte, lze zapsat nulu a později doplnit!" & vbCrLf & "(Pokud je PSČ zapsáno do kolonky Město, pak toto PSČ přepište, jako číslo bez mezery, do kolonky PSČ a z kolonky Město jej odstraňte!")
                Exit Sub
            Else
                DataRow("PSC") = PSC
            End If

        Catch exc As System.Exception
            ' Non-numeric postcode text, including an empty box, gets the same hint. The box is
            ' reset to "0" so that a second click can save with an unknown postcode.
            MsgBox("Chyba v zadání PSČ! Pokud nevíte, lze zapsat nulu a později doplnit!" & vbCrLf & "Pokud je PSČ zapsáno do kolonky Město, pak toto PSČ přepište (jako číslo bez mezery) do kolonky PSČ a z kolonky Město jej odstraňte!")
            Me.TextBox12.Text = "0"
            Exit Sub
        End Try

        Try 'plátce brigád
            Profese = DataTable.Rows(0).Item("PlátceBrigád")
        Catch exc As System.Exception
            Profese = ""
        End Try
        DataRow("PlatceBrigad") = Profese

        ' Gender and badge are copied straight from the card, outside any Try.
        DataRow("Zena") = DataTable.Rows(0).Item("Žena")
        DataRow("Znacka") = DataTable.Rows(0).Item("Značka")

        Try                              'LístekVydal
            Profese = Trim(DataTable.Rows(0).Item("LístekVydal"))
        Catch exc As System.Exception
            Profese = ""
        End Try
        DataRow("ListekVydal") = Profese

        Try                              'LístekČíslo
            Profese = Trim(DataTable.Rows(0).Item("LístekČíslo"))
        Catch exc As System.Exception
            Profese = ""
        End Try
        DataRow("ListekCislo") = Profese

        Try                              'LístekPlatnost
            Profese = Trim(DataTable.Rows(0).Item("LístekPlatnost"))
        Catch exc As System.Exception
            Profese = ""
        End Try
        DataRow("ListekPlatnost") = Profese

        Try                              'Skupina
            Profese = Trim(DataTable.Rows(0).Item("Skupina"))
        Catch exc As System.Exception
            Profese = "---"
        End Try
        ' The card's group fills only the 2014 and 2015 columns. Later years start as "---", and
        ' so does every year when the card has no group.
        DataRow("Skupina2014") = Profese
        DataRow("Skupina2015") = Profese
        DataRow("Skupina2016") = "---"
        DataRow("Skupina2017") = "---"
        DataRow("Skupina2018") = "---"
        DataRow("Skupina2019") = "---"
        DataRow("Skupina2020") = "---"

        'věková skupina podle rozdílu roku a roku narození
        If 2014 - DatumNarozeni.Year < 15 Then DataRow("VekovaSkupina2014") = "Děti"
        If 2014 - DatumNarozeni.Year >= 15 And 2014 - DatumNarozeni.Year < 18 Then DataRow("VekovaSkupina2014") = "Dorost"
        If 2014 - DatumNarozeni.Year >= 18 And 2014 - DatumNarozeni.Year < 60 Then DataRow("VekovaSkupina2014") = "Dospělí"
        If 2014 - DatumNarozeni.Year >= 60 Then DataRow("VekovaSkupina2014") = "Důchodci"
        If 2015 - DatumNarozeni.Year < 15 Then DataRow("VekovaSkupina2015") = "Děti"
        If 2015 - DatumNarozeni.Year >= 15 And 2014 - DatumNarozeni.Year < 18 Then DataRow("VekovaSkupina2015") = "Dorost"
        If 2015 - DatumNarozeni.Year >= 18 And 2014 - DatumNarozeni.Year < 60 Then DataRow("VekovaSkupina2015") = "Dospělí"
        If 2015 - DatumNarozeni.Year >= 60 Then DataRow("VekovaSkupina2015") = "Důchodci"
        If 2016 - DatumNarozeni.Year < 15 Then DataRow("VekovaSkupina2016") = "Děti"
        If 2016 - DatumNarozeni.Year >= 15 And 2014 - DatumNarozeni.Year < 18 Then DataRow("VekovaSkupina2016") = "Dorost"
        If 2016 - DatumNarozeni.Year >= 18 And 2014 - DatumNarozeni.Year < 60 Then DataRow("VekovaSkupina2016") = "Dospělí"
        If 2016 - DatumNarozeni.Year >= 60 Then DataRow("VekovaSkupina2016") = "Důchodci"
        If 2017 - DatumNarozeni.Year < 15 Then DataRow("VekovaSkupina2017") = "Děti"
        If 2017 - DatumNarozeni.Year >= 15 And 2014 - DatumNarozeni.Year < 18 Then DataRow("VekovaSkupina2017") = "Dorost"
        If 2017 - DatumNarozeni.Year >= 18 And 2014 - DatumNarozeni.Year < 60 Then DataRow("VekovaSkupina2017") = "Dospělí"
        If 2017 - DatumNarozeni.Year >= 60 Then DataRow("VekovaSkupina2017") = "Důchodci"
        If 2018 - DatumNarozeni.Year < 15 Then DataRow("VekovaSkupina2018") = "Děti"
        If 2018 - DatumNarozeni.Year >= 15 And 2014 - DatumNarozeni.Year < 18 Then DataRow("VekovaSkupina2018") = "Dorost"
        If 2018 - DatumNarozeni.Year >= 18 And 2014 - DatumNarozeni.Year < 60 Then DataRow("VekovaSkupina2018") = "Dospělí"
        If 2018 - DatumNarozeni.Year >= 60 Then DataRow("VekovaSkupina2018") = "Důchodci"
        If 2019 - DatumNarozeni.Year < 15 Then DataRow("VekovaSkupina2019") = "Děti"
        If 2019 - DatumNarozeni.Year >= 15 And 2014 - DatumNarozeni.Year < 18 Then DataRow("VekovaSkupina2019") = "Dorost"
        If 2019 - DatumNarozeni.Year >= 18 And 2014 - DatumNarozeni.Year < 60 Then DataRow("VekovaSkupina2019") = "Dospělí"
        If 2019 - DatumNarozeni.Year >= 60 Then DataRow("VekovaSkupina2019") = "Důchodci"
        If 2020 - DatumNarozeni.Year < 15 Then DataRow("VekovaSkupina2020") = "Děti"
        If 2020 - DatumNarozeni.Year >= 15 And 2014 - DatumNarozeni.Year < 18 Then DataRow("VekovaSkupina2020") = "Dorost"
        If 2020 - DatumNarozeni.Year >= 18 And 2014 - DatumNarozeni.Year < 60 Then DataRow("VekovaSkupina2020") = "Dospělí"
        If 2020 - DatumNarozeni.Year >= 60 Then DataRow("VekovaSkupina2020") = "Důchodci"

        ' Membership state is copied the same way as the group: the card value goes into 2014 and
        ' 2015, and "---" into the later years or when the value cannot be read.
        Try                                                    'stav členské základny, pokud nebylo možné načíst, pak ---
            Profese = DataTable.Rows(0).Item("StavČlenství")
        Catch exc As System.Exception
            Profese = "---"
        End Try
        DataRow("StavClenstvi2014") = Profese
        DataRow("StavClenstvi2015") = Profese
        DataRow("StavClenstvi2016") = "---"
        DataRow("StavClenstvi2017") = "---"
        DataRow("StavClenstvi2018") = "---"
        DataRow("StavClenstvi2019") = "---"
        DataRow("StavClenstvi2020") = "---"

        ' The work restriction follows the same pattern: the card value goes into 2014 and 2015,
        ' and "---" is used for the rest.
        Try '-----------------------
            Profese = DataTable.Rows(0).Item("BrigádníOmezení")
        Catch exc As System.Exception
            Profese = "---"
        End Try
        DataRow("BrigadniOmezeni2014") = Profese
        DataRow("BrigadniOmezeni2015") = Profese
        DataRow("BrigadniOmezeni2016") = "---"
        DataRow("BrigadniOmezeni2017") = "---"
        DataRow("BrigadniOmezeni2018") = "---"
        DataRow("BrigadniOmezeni2019") = "---"
        DataRow("BrigadniOmezeni2020") = "---"

        'tady nastavím, zda zde není nějaká známka. když ano, dám True jinak False
        If DataTable.Rows(0).Item("ČlenskéPříspěvky2014").ToString() = "A" Or DataTable.Rows(0).Item("ČlenskéPříspěvky2014").ToString() = "Z" Then
            DataRow("Znamka2014") = True
        Else
            DataRow("Znamka2014") = False
        End If

        If DataTable.Rows(0).Item("ČlenskéPříspěvky2015").ToString() = "A" Or DataTable.Rows(0).Item("ČlenskéPříspěvky2015").ToString() = "Z" Then
            DataRow("Znamka2015") = True
        Else
            DataRow("Znamka2015") = False
        End If
        DataRow("Znamka2016") = False
        DataRow("Znamka2017") = False
        DataRow("Znamka2018") = False
        DataRow("Znamka2019") = False
        DataRow("Znamka2020") = False

        ' The row is added to the table and Update sends the insert. PosledniKarta moves to this
        ' card only when the insert succeeds; on failure the exception text is shown, the card
        ' stays pending, and the form still closes below.
        Try                                    'vlastní zápis do datasetu a na závěr dat do databáze
            DataSet.Tables("Cleni").Rows.Add(DataRow)
            Adapter15.Update(DataSet, "Cleni")
            PosledniKarta = CLng(LabelLegitimace.Text)
        Catch exc As System.Exception
            MsgBox("Nepodařilo se uložit data!" & vbNewLine + exc.ToString)
        End Try

        Me.Close()                             'ukončuji formulář

    End Sub

    ''' <summary>
    ''' Asks before stopping. Answering No keeps the form open, and Yes sets ZnovuOtevrit to 0 and
    ''' closes without changing PosledniKarta.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If MsgBox("Opravdu ukončit převod karet členů?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        ZnovuOtevrit = 0
        Me.Close()
    End Sub
End Class
