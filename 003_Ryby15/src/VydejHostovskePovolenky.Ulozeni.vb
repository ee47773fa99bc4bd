' Handles saving on the guest-permit issue form. The holder's details, up to two permit coupons, a
' shared issue date, a receipt number and up to five payment rows are read straight from the
' form's controls. Permit rows go to the table Povolenky plus Letopocet, and payment rows go to
' Platby plus Letopocet, so every query and save works on the tables of the current processing
' year. Each database step builds its own adapter on a connection string made from AdresaDatabaze,
' and some checks write normalised values ("0") back into the text boxes that the saving phase
' later reads. After saving, it can open the report form for the receipt and the permit print
' form, and then it closes itself.
Partial Class VydejHostovskePovolenky
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs every check first, in screen order, and stops at the first failure with a message, so
    ''' nothing is written unless all checks pass. It then saves up to two permit rows and up to
    ''' five payment rows, one adapter and one Update each, with no shared transaction. A failed
    ''' save of a permit row shows its error and stops with the form open, before any payment is
    ''' saved. A failed payment save shows its error and the remaining saves still run, so rows
    ''' saved before it stay in the database.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Kontrola jestli se jedná o demoverzi (proměnná LicencePocetClenuMO v modulu Module1). Pokud ano nemůže založit více než deset záznamů.
        Dim MO As New OleDb.OleDbConnection
        Dim ProviderMO As String
        Dim DataSourceMO As String
        ProviderMO = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        DataSourceMO = "Data Source = " & AdresaDatabaze
        MO.ConnectionString = ProviderMO & DataSourceMO
        ' Counts every row already in this year's permit table, member and guest permits alike,
        ' because the limit applies to the whole table and not only to guest permits.
        Dim KontrolaDemoverze As New OleDb.OleDbDataAdapter("Select ID FROM Povolenky" & Letopocet, MO)
        Dim DemoSet As New DataTable
        KontrolaDemoverze.Fill(DemoSet)
        ' Both conditions must hold: a count of 10 or more blocks saving only while
        ' LicencePocetClenuMO is 10. Any other licence value skips the limit whatever the row
        ' count.
        If LicencePocetClenuMO = 10 And DemoSet.Rows.Count >= 10 Then
            MsgBox("Lituji, ale aplikace běží v režimu demoverze," & vbNewLine & "při kterém můžete vydat nejvýše deset povolenek!" & vbCr & "Nemohu proto založit další záznam vydané povolenky!")
            Exit Sub
        End If

        'Vytvoření připojení k databázi a načtení dat do lokální tabulky
        Dim Connect As New OleDb.OleDbConnection
        Dim Provider As String
        Dim DataSource As String
        Dim myData As OleDb.OleDbDataAdapter
        Dim lokalnitabulka As DataTable
        ' This second connection object carries the same connection string as MO and is reused by
        ' every later Fill and Update. Each adapter opens and closes it on its own around each
        ' call, so it is never opened explicitly.
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        DataSource = "Data Source = " & AdresaDatabaze
        Connect.ConnectionString = Provider & DataSource

        ' OleDb matches "?" placeholders by position, not by name, so the "@Legitimace" name given
        ' below is only a label. A second placeholder would need its parameter added in the same
        ' order.
        myData = New OleDb.OleDbDataAdapter("SELECT Legitimace, Jmeno, Prijmeni, DatumNarozeni FROM Cleni WHERE Legitimace = ?", Connect)
        ' This lookup uses the card number exactly as typed. It runs before a blank card number is
        ' replaced by "0" further down, so a blank entry is looked up as blank text here.
        myData.SelectCommand.Parameters.AddWithValue("@Legitimace", TextBox2.Text)
        lokalnitabulka = New DataTable
        myData.Fill(lokalnitabulka)

        'Detekce shody čísla legitimace s členem vlastní MO
        If lokalnitabulka.Rows.Count > 0 Then
            ' Any matching member blocks the save. A guest permit may not be issued under a card
            ' number that already belongs to a member of the holder's own organisation, and only
            ' the first match is shown.
            MsgBox("POZOR: Toto číslo legitimace má člen vaší MO " & _
                   lokalnitabulka.Rows(0).Item("Jmeno").ToString & " " & _
                   lokalnitabulka.Rows(0).Item("Prijmeni").ToString & ", dat.nar. " & CDate(lokalnitabulka.Rows(0).Item("DatumNarozeni")) & vbCr & _
                   "S touto identifikací člena nelze hostovskou povolenku vydat (zapsat)!")
            Exit Sub
        End If

        'Kontrola vyplnění, at. data, nečíselných znaků apod.

        If Trim(TextBox1.Text) = "" Then
            MsgBox("Není uvedeno jméno držitele povolenky!")
            Exit Sub
        End If

        If Trim(TextBox4.Text) = "" Then
            MsgBox("Není uvedeno datum narození držitele povolenky!")
            Exit Sub
        End If

        If Trim(TextBox3.Text) = "" Then
            MsgBox("Není uvedeno trvalé bydliště držitele povolenky!")
            Exit Sub
        End If

        If Trim(TextBox2.Text) = "" Then
            ' A blank card number is written back as "0". From here on it passes the numeric check
            ' and is saved as Legitimace "0" and as the "0, " prefix of PlatilPrevzal on every
            ' payment row.
            TextBox2.Text = "0"
        End If
        Try
            ' The implicit text-to-Long conversion throws for letters or for values out of range,
            ' and the Catch below turns that into the digits-only message. The converted value is
            ' used only for the sign test and is then discarded.
            Dim cisloprovolenkach As Long = TextBox2.Text
            If cisloprovolenkach < 0 Then
                MsgBox("Číslo legitimace nemůže být záporné číslo!")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Číslo legitimace může obsahovat pouze číslice!")
            Exit Sub
        End Try


        If Trim(TextBox5.Text) = "" Then
            MsgBox("Není uvedena MO držitele povolenky!")
            Exit Sub
        End If

        ' The fishing licence details are required only when at least one coupon is filled. A save
        ' that records only payments needs no licence number, issuing office or expiry date.
        If Trim(TextBoxKupon1.Text) <> "" Or Trim(TextBoxKupon2.Text) <> "" Then
            If Trim(TextBox6.Text) = "" Then
                MsgBox("Není uvedeno číslo státního rybářského lístku!")
                Exit Sub
            End If

            If Trim(TextBox8.Text) = "" Then
                MsgBox("Není uveden úřad, který vydal státní rybářský lístek!")
                Exit Sub
            End If

            If Trim(TextBox7.Text) = "" Then
                MsgBox("Není uvedno datum konce platnosti státního rybářského lístku!")
                Exit Sub
            End If

            Dim datumlistek As Date
            Try
                ' Assigning text to a Date parses it with the current culture's date format, and a
                ' failed parse lands in the Catch. TextBoxDatum is parsed the same way just below.
                datumlistek = TextBox7.Text
            Catch ex As Exception
                MsgBox("Údaj datum konce platnosti státního rybářského lístku není ve správném formátu!")
                Exit Sub
            End Try

            Dim datumvydani As Date
            Try
                datumvydani = TextBoxDatum.Text
            Catch ex As Exception
                MsgBox("Údaj datum výdeje povolenek a uskutečnění plateb není ve správném formádu!")
                Exit Sub
            End Try

            ' The comparison is strict, so a licence that expires on the issue day itself is still
            ' accepted. It is refused only when its expiry date is earlier than the issue date.
            If datumlistek < datumvydani Then
                MsgBox("Nelze vydat povolenku k lovu ryb na státní rybářský lístek s prošlou dobou platnosti!")
                Exit Sub
            End If

        End If

        If Trim(TextBoxKupon1.Text) <> "" Or Trim(TextBoxKupon2.Text) <> "" Then
            ' An issuer must be chosen only when a permit is being issued. Payment-only saves
            ' leave ComboBox1 unchecked and do not update PametPovolenkuVydal.
            If ComboBox1.Text = "" Then
                MsgBox("Není uveden údaj Povolenku vydal!")
                Exit Sub
            Else
                'Zapamatování uživatele Povolenku vydal pro budoucí práci v programu
                PametPovolenkuVydal = ComboBox1.Text
            End If
        End If

        'PRVNÍ ŘÁDEK
        If Trim(TextBoxKupon1.Text) <> "" Then

            'Kontrola kuponu prvního řádku
            Try
                ' A conversion failure from non-digits and a failing year extraction both fall
                ' into the same Catch, so both show the twelve-digit message. Leading zeros vanish
                ' in the conversion, so "012345678901" becomes 12345678901, which is below the
                ' threshold and is rejected.
                Dim Kupon1 As Long = TextBoxKupon1.Text
                'Test 12 místného čísla
                If Kupon1 < 100000000000 Then
                    MsgBox("Číslo kuponu povolenky na prním řádku musí být dvanáctimístné!")
                    Exit Sub
                ElseIf Letopocet <> 2000 + CInt(Mid(TextBoxKupon1.Text, 6, 2)) Then
                    MsgBox("Rok platnosti kuponu povolenky na prvním řádku neodpovídá letopočtu zpracování!")
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox("Číslo kuponu povolenky na prním řádku musí být dvanáctimístné!")
                Exit Sub
            End Try

            'Kontrola data platnosti povolenky platí od
            Try
                Dim PlatnostOd1 As Date = TextBoxPlatiOd1.Text
                ' Only the year of the "valid from" date is compared with Letopocet. The next
                ' block applies the same rule to the "valid to" date.
                If PlatnostOd1.Year <> Letopocet Then
                    MsgBox("Povolenka na prvním řádku vydávaná na rok " & Letopocet & " musí mít datu Platí od shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí od povolenky na prvním řádku!")
                Exit Sub
            End Try

            'Kontrola data platnosti povolenky Platí do
            Try
                Dim PlatnostDo1 As Date = TextBoxPlatiDo1.Text
                If PlatnostDo1.Year <> Letopocet Then
                    MsgBox("Povolenka na prvním řádku vydávaná na rok " & Letopocet & " musí mít datu Platí do shodný letopočet!")
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí do povolenky na prvním řádku!")
                Exit Sub
            End Try

            'Kontrola shody čísla kuponu se Stávajícím akem
            Dim KontrolaKuponu As New OleDb.OleDbDataAdapter("SELECT Kupon, Legitimace FROM Povolenky" & Letopocet & " WHERE Kupon = '" & CLng(TextBoxKupon1.Text) & "'", Connect)
            Dim Kontrola As New DataTable
            KontrolaKuponu.Fill(Kontrola)

            ' Only the first holder found is named in the warning, even if several rows share the
            ' coupon.
            If Kontrola.Rows.Count > 0 Then
                MsgBox("POZOR! Povolenka s číslem kuponu " & TextBoxKupon1.Text & " již byla vydána držiteli s číslem legitimace " & Kontrola.Rows(0).Item("Legitimace") & "!")
                Exit Sub
            End If

        End If 'Konec prvniho radku

        'DRUHÝ ŘÁDEK
        If Trim(TextBoxKupon2.Text) <> "" Then

            'Kontrola kuponu druhého řádku
            Try
                Dim Kupon2 As Long = TextBoxKupon2.Text
                'Test 12 místného čísla
                If Kupon2 < 100000000000 Then
                    MsgBox("Číslo kuponu povolenky na druhém řádku musí být dvanáctimístné!")
                    Exit Sub
                ElseIf Letopocet <> 2000 + CInt(Mid(TextBoxKupon2.Text, 6, 2)) Then
                    MsgBox("Rok platnosti kuponu povolenky na druhém řádku neodpovídá letopočtu zpracování!")
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox("Číslo kuponu povolenky na druhém řádku musí být dvanáctimístné!")
                Exit Sub
            End Try

            'Kontrola data platnosti povolenky platí od
            Try
                Dim PlatnostOd2 As Date = TextBoxPlatiOd2.Text
                If PlatnostOd2.Year <> Letopocet Then
                    MsgBox("Povolenka na druhém řádku vydávaná na rok " & Letopocet & " musí mít datu Platí od shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí od povolenky na druhém řádku!")
                Exit Sub
            End Try

            'Kontrola data platnosti povolenky Platí do
            Try
                Dim PlatnostDo2 As Date = TextBoxPlatiDo2.Text
                If PlatnostDo2.Year <> Letopocet Then
                    MsgBox("Povolenka na druhém řádku vydávaná na rok " & Letopocet & " musí mít datu Platí do shodný letopočet!")
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí do povolenky na druhémm řádku!")
                Exit Sub
            End Try

            'Kontrola shody čísla kuponu se Stávajícím akem
            Dim KontrolaKuponu As New OleDb.OleDbDataAdapter("SELECT Kupon, Legitimace FROM Povolenky" & Letopocet & " WHERE Kupon = '" & CLng(TextBoxKupon2.Text) & "'", Connect)
            Dim Kontrola As New DataTable
            KontrolaKuponu.Fill(Kontrola)

            If Kontrola.Rows.Count > 0 Then
                MsgBox("POZOR! Povolenka (na druhém řádku) s číslem kuponu " & TextBoxKupon2.Text & " již byla vydána držiteli s číslem legitimace " & Kontrola.Rows(0).Item("Legitimace") & "!")
                Exit Sub
            End If

            ' AndAlso keeps CLng from running on an empty first coupon, because the second half is
            ' skipped when row 1 is blank. Comparing the numeric values makes "0123…" and "123…"
            ' count as the same coupon.
            If Trim(TextBoxKupon1.Text) <> "" AndAlso CLng(TextBoxKupon1.Text) = CLng(TextBoxKupon2.Text) Then
                MsgBox("POZOR! Povolenka na druhém řádku má stejné číslo kuponu " & TextBoxKupon2.Text & " jako povolenka na prvním řádku!")
                Exit Sub
            End If

        End If 'Konec druheho radku

        'TŘETÍ ŘÁDEK (kontrola pouze, pokud uživatel něco do databáze bude zadávat. Kontrola "Není zadaný doklad..." čeká až na vyplázání platebních údajů, proto je až na konci).

        Try
            ' The shared issue date is parsed even when no coupon or payment is entered. A year
            ' that differs from Letopocet is only a warning, and answering Yes keeps the date as
            ' it is.
            Dim DatumVydani As Date = TextBoxDatum.Text
            If Letopocet <> DatumVydani.Year Then
                ' Only an explicit No stops here. Answering Yes lets the save go on with an issue
                ' date from another year, and that date is then written to both the permit and
                ' payment rows.
                If MsgBox("Letopočet společného data výdeje povolenek a účtování plateb neodpovídá roku platnosti zpracování! Mám to tak ponechat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox("Chyba ve společném datu výdeje povolenek a účtování plateb!")
            Exit Sub
        End Try

        If Trim(TextBoxDoklad.Text) = "" Then
            ' The question asks whether the user wants to fill the receipt number in, so Yes
            ' returns to the form. No continues, and the payment rows are saved with an empty
            ' Doklad.
            If MsgBox("Není vyplněno číslo pokladního dokladu. Chcete ho doplnit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If


        'PRVNÍ ŘÁDEK PLATEB
        If ComboBoxText1.Text <> "---" Then

            If Trim(TextBoxPrijem1.Text) = "" Then
                ' Blank amounts are written back as "0" so that the conversions here and the CSng
                ' calls during saving read the same text. For example, an income row with Příjem
                ' 150 and an empty Výdej becomes 150 and 0 and passes.
                TextBoxPrijem1.Text = "0"
            End If

            If Trim(TextBoxVydej1.Text) = "" Then
                TextBoxVydej1.Text = "0"
            End If


            Dim PrevodPrijem1 As Single
            Dim PrevodVydej1 As Single

            Try
                ' Assigning text to a Single throws for non-numeric input, which shows the row's
                ' message and stops the save. The decimal separator follows the current culture.
                PrevodPrijem1 = TextBoxPrijem1.Text
            Catch ex As Exception
                MsgBox("V platbě na prvním řádku, v kolonce Příjem je uveden nečíselný znak!")
                Exit Sub
            End Try

            Try
                PrevodVydej1 = TextBoxVydej1.Text
            Catch ex As Exception
                MsgBox("V platbě na prvním řádku, v kolonce Výdej je uveden nečíselný znak!")
                Exit Sub
            End Try

            ' The first character of the description decides the payment type: "P" means income,
            ' and anything else is treated as an expense. Exactly one of the two amounts must be
            ' above zero, and the other must be exactly zero.
            If Mid(ComboBoxText1.Text, 1, 1) = "P" Then
                If PrevodPrijem1 <= 0 Then
                    MsgBox("V příjmové platbě na prvním řádku v kolonce Příjem je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodVydej1 <> 0 Then
                    MsgBox("V příjmové platbě na prvním řádku v kolonce Výdej je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            Else
                If PrevodVydej1 <= 0 Then
                    MsgBox("Ve výdejové platbě na prvním řádku v kolonce Výdej je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodPrijem1 <> 0 Then
                    MsgBox("Ve výdejové platbě na prvním řádku v kolonce Příjem je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            End If
        End If 'Konec prvniho radku

        'DRUHÝ ŘÁDEK PLATEB
        If ComboBoxText2.Text <> "---" Then

            ' The second payment row repeats the first row's checks, with its own controls and
            ' messages.
            If Trim(TextBoxPrijem2.Text) = "" Then
                TextBoxPrijem2.Text = "0"
            End If

            If Trim(TextBoxVydej2.Text) = "" Then
                TextBoxVydej2.Text = "0"
            End If

            Dim PrevodPrijem2 As Single
            Dim PrevodVydej2 As Single

            Try
                PrevodPrijem2 = TextBoxPrijem2.Text
            Catch ex As Exception
                MsgBox("V platbě na druhém řádku, v kolonce Příjem je uveden nečíselný znak!")
                Exit Sub
            End Try

            Try
                PrevodVydej2 = TextBoxVydej2.Text
            Catch ex As Exception
                MsgBox("V platbě na druhém řádku, v kolonce Výdej je uveden nečíselný znak!")
                Exit Sub
            End Try

            If Mid(ComboBoxText2.Text, 1, 1) = "P" Then
                If PrevodPrijem2 <= 0 Then
                    MsgBox("V příjmové platbě na druhém řádku v kolonce Příjem je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodVydej2 <> 0 Then
                    MsgBox("V příjmové platbě na druhém řádku v kolonce Výdej je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            Else
                If PrevodVydej2 <= 0 Then
                    MsgBox("Ve výdejové platbě na druhém řádku v kolonce Výdej je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodPrijem2 <> 0 Then
                    MsgBox("Ve výdejové platbě na druhém řádku v kolonce Příjem je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            End If
        End If

        'TŘETÍ ŘÁDEK
        If ComboBoxText3.Text <> "---" Then

            ' The third payment row repeats the same checks.
            If Trim(TextBoxPrijem3.Text) = "" Then
                TextBoxPrijem3.Text = "0"
            End If

            If Trim(TextBoxVydej3.Text) = "" Then
                TextBoxVydej3.Text = "0"
            End If

            Dim PrevodPrijem3 As Single
            Dim PrevodVydej3 As Single

            Try
                PrevodPrijem3 = TextBoxPrijem3.Text
            Catch ex As Exception
                MsgBox("V platbě na třetím řádku, v kolonce Příjem je uveden nečíselný znak!")
                Exit Sub
            End Try

            Try
                PrevodVydej3 = TextBoxVydej3.Text
            Catch ex As Exception
                MsgBox("V platbě na třetím řádku, v kolonce Výdej je uveden nečíselný znak!")
                Exit Sub
            End Try

            If Mid(ComboBoxText3.Text, 1, 1) = "P" Then
                If PrevodPrijem3 <= 0 Then
                    MsgBox("V příjmové platbě na třetím řádku v kolonce Příjem je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodVydej3 <> 0 Then
                    MsgBox("V příjmové platbě na třetím řádku v kolonce Výdej je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            Else
                If PrevodVydej3 <= 0 Then
                    MsgBox("Ve výdejové platbě na třetím řádku v kolonce Výdej je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodPrijem3 <> 0 Then
                    MsgBox("Ve výdejové platbě na třetím řádku v kolonce Příjem je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            End If
        End If 'Konec třetího řádku

        'ČTVRTÝ ŘÁDEK
        If ComboBoxText4.Text <> "---" Then

            ' The fourth payment row repeats the same checks.
            If Trim(TextBoxPrijem4.Text) = "" Then
                TextBoxPrijem4.Text = "0"
            End If

            If Trim(TextBoxVydej4.Text) = "" Then
                TextBoxVydej4.Text = "0"
            End If

            Dim PrevodPrijem4 As Single
            Dim PrevodVydej4 As Single

            Try
                PrevodPrijem4 = TextBoxPrijem4.Text
            Catch ex As Exception
                MsgBox("V platbě na čtvrtém řádku, v kolonce Příjem je uveden nečíselný znak!")
                Exit Sub
            End Try

            Try
                PrevodVydej4 = TextBoxVydej4.Text
            Catch ex As Exception
                MsgBox("V platbě na čtvrtém řádku, v kolonce Výdej je uveden nečíselný znak!")
                Exit Sub
            End Try

            If Mid(ComboBoxText4.Text, 1, 1) = "P" Then
                If PrevodPrijem4 <= 0 Then
                    MsgBox("V příjmové platbě na čtvrtém řádku v kolonce Příjem je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodVydej4 <> 0 Then
                    MsgBox("V příjmové platbě na čtvrtém řádku v kolonce Výdej je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            Else
                If PrevodVydej4 <= 0 Then
                    MsgBox("Ve výdejové platbě na čtvrtém řádku v kolonce Výdej je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodPrijem4 <> 0 Then
                    MsgBox("Ve výdejové platbě na čtvrtém řádku v kolonce Příjem je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            End If
        End If 'Konec čvrtého řádku

        'PÁTÝ ŘÁDEK
        If ComboBoxText5.Text <> "---" Then

            ' The fifth payment row repeats the same checks. After this block every check has
            ' passed, and nothing has been written yet.
            If Trim(TextBoxPrijem5.Text) = "" Then
                TextBoxPrijem5.Text = "0"
            End If

            If Trim(TextBoxVydej5.Text) = "" Then
                TextBoxVydej5.Text = "0"
            End If

            Dim PrevodPrijem5 As Single
            Dim PrevodVydej5 As Single

            Try
                PrevodPrijem5 = TextBoxPrijem5.Text
            Catch ex As Exception
                MsgBox("V platbě na pátém řádku, v kolonce Příjem je uveden nečíselný znak!")
                Exit Sub
            End Try

            Try
                PrevodVydej5 = TextBoxVydej5.Text
            Catch ex As Exception
                MsgBox("V platbě na pátém řádku, v kolonce Výdej je uveden nečíselný znak!")
                Exit Sub
            End Try

            If Mid(ComboBoxText5.Text, 1, 1) = "P" Then
                If PrevodPrijem5 <= 0 Then
                    MsgBox("V příjmové platbě na pátém řádku v kolonce Příjem je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodVydej5 <> 0 Then
                    MsgBox("V příjmové platbě na pátém řádku v kolonce Výdej je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            Else
                If PrevodVydej5 <= 0 Then
                    MsgBox("Ve výdejové platbě na pátém řádku v kolonce Výdej je nutné uvést částku větší než nula!")
                    Exit Sub
                ElseIf PrevodPrijem5 <> 0 Then
                    MsgBox("Ve výdejové platbě na pátém řádku v kolonce Příjem je nutné uvést částku rovnou nule!")
                    Exit Sub
                End If
            End If
        End If 'Konec pátého řádku

        'ZÁPIS DO DATABÁZE

        'Příprava adaptéru pro připojení k databázi
        'Povolenky - první řádek
        If Trim(TextBoxKupon1.Text) <> "" Then
            ' The whole year table is filled only so that NewRow produces a row with the table's
            ' columns. The SELECT * is also what the command builder below uses to generate the
            ' INSERT.
            Dim povolenky1 As New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky" & Letopocet, Connect)
            Dim dsp1 As New DataSet
            povolenky1.Fill(dsp1, "Povolenky" & Letopocet)
            ' The command builder must exist before Update. It supplies the adapter's INSERT
            ' command from the SELECT, and without it Update would have no command to insert the
            ' added row.
            Dim cbp1 As New OleDb.OleDbCommandBuilder(povolenky1)
            Dim tr As DataRow = dsp1.Tables("Povolenky" & Letopocet).NewRow

            'Vložení výdeje povolenky do databáe (první řádek)
            tr("IDClena") = 0 'V tomhle vydávání není potřeba
            tr("Drzitel") = TextBox1.Text
            tr("Adresa") = TextBox3.Text
            ' Legitimace is stored as the typed text, which may be the "0" set for a blank card
            ' number.
            tr("Legitimace") = TextBox2.Text
            tr("DatumNarozeni") = TextBox4.Text
            ' The coupon is stored as typed, while the duplicate check above searched for its CLng
            ' form.
            tr("Kupon") = TextBoxKupon1.Text
            tr("PlatnostOd") = CDate(TextBoxPlatiOd1.Text)
            tr("PlatnostDo") = CDate(TextBoxPlatiDo1.Text)
            tr("Vraceno") = False
            ' The licence fields were validated above, because this block runs only when coupon 1
            ' is filled, which also triggered the licence checks.
            tr("ListekVydal") = TextBox8.Text
            tr("ListekPlatnost") = TextBox7.Text
            tr("ListekCislo") = TextBox6.Text
            tr("PovolenkuVydal") = ComboBox1.Text
            tr("ZMO") = TextBox5.Text
            ' The shared issue date is the same value that is later written as Datum on every
            ' payment row.
            tr("DatumVydani") = CDate(TextBoxDatum.Text)
            tr("Host") = True
            dsp1.Tables("Povolenky" & Letopocet).Rows.Add(tr)
            ' A failed save is reported and the method stops. Nothing else is saved and the form
            ' stays open with the entries kept.
            Try
                ' Update sends only the rows whose state is Added, which here is the single new
                ' row. The rows loaded by Fill are unchanged and are not written back.
                povolenky1.Update(dsp1, "Povolenky" & Letopocet)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam výdeje povolenky z prvního řádku!" & vbCr & ex.ToString)
                Exit Sub
            End Try

        End If

        'Povolenky - druhý řádek
        If Trim(TextBoxKupon2.Text) <> "" Then
            ' The second permit uses a new adapter and dataset, filled again after the first
            ' insert. It does not depend on the first block's objects.
            Dim povolenky2 As New OleDb.OleDbDataAdapter("SELECT * FROM Povolenky" & Letopocet, Connect)
            Dim dsp2 As New DataSet
            povolenky2.Fill(dsp2, "Povolenky" & Letopocet)
            Dim cbp2 As New OleDb.OleDbCommandBuilder(povolenky2)
            Dim tr2 As DataRow = dsp2.Tables("Povolenky" & Letopocet).NewRow

            'Vložení výdeje povolenky do databáe (druhý řádek)
            tr2("IDClena") = 0 'V tomhle vydávání není potřeba
            tr2("Drzitel") = TextBox1.Text
            tr2("Adresa") = TextBox3.Text
            tr2("Legitimace") = TextBox2.Text
            tr2("DatumNarozeni") = TextBox4.Text
            ' Row 2 takes everything from the same holder and licence controls as row 1, except
            ' its coupon and validity dates.
            tr2("Kupon") = TextBoxKupon2.Text
            tr2("PlatnostOd") = CDate(TextBoxPlatiOd2.Text)
            tr2("PlatnostDo") = CDate(TextBoxPlatiDo2.Text)
            tr2("Vraceno") = False
            tr2("ListekVydal") = TextBox8.Text
            tr2("ListekPlatnost") = TextBox7.Text
            tr2("ListekCislo") = TextBox6.Text
            tr2("PovolenkuVydal") = ComboBox1.Text
            tr2("ZMO") = TextBox5.Text
            tr2("DatumVydani") = CDate(TextBoxDatum.Text)
            tr2("Host") = True
            dsp2.Tables("Povolenky" & Letopocet).Rows.Add(tr2)
            Try
                povolenky2.Update(dsp2, "Povolenky" & Letopocet)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam výdeje povolenky ze druhého řádku!" & vbCr & ex.ToString)
                ' If this fails, the permit from the first row, when one was entered, has already
                ' been written and stays in the table.
                Exit Sub
            End Try

        End If

        'Platby - Přepsání platebních údajů do databáze
        'Připrava adaptéru k připojení k databázi

        'Platby - Prvni řádek
        If Trim(ComboBoxText1.Text) <> "---" Then
            ' Each payment row repeats the permit pattern: fill the year's payment table, build
            ' the INSERT, add one row and update.
            Dim platba1 As New OleDb.OleDbDataAdapter("SELECT * FROM Platby" & Letopocet, Connect)
            Dim dsP1 As New DataSet
            platba1.Fill(dsP1, "Platby" & Letopocet)
            Dim cbP1 As New OleDb.OleDbCommandBuilder(platba1)
            Dim trP1 As DataRow = dsP1.Tables("Platby" & Letopocet).NewRow

            'Ukládání dat, která se týkají prvního řádku
            trP1("IDClena") = 0 'Tato hodnota v tomhle vydávání není podstatná, ale spodní platební funkce tento údaj vyžadují
            trP1("TextPopis") = ComboBoxText1.Text
            ' CSng reads the text that the check above already normalised, so a blank amount is
            ' saved as 0.
            trP1("CastkaPrijem") = CSng(TextBoxPrijem1.Text)
            trP1("CastkaVydej") = CSng(TextBoxVydej1.Text)
            ' Every payment row gets the same shared issue date, TextBoxDatum.
            trP1("Datum") = CDate(TextBoxDatum.Text)
            ' The payer field joins the card number and the holder name and keeps at most the
            ' first 49 characters. For example, a 3-digit card number plus ", " plus a
            ' 50-character name gives 55 characters, of which the last 6 are dropped, while
            ' shorter text is kept whole.
            trP1("PlatilPrevzal") = Mid((TextBox2.Text & ", " & TextBox1.Text), 1, 49)
            ' Each payment row has its own cash checkbox, so rows on one receipt can differ in
            ' Hotovost.
            If CheckBox1.Checked = True Then
                trP1("Hotovost") = True
            Else
                trP1("Hotovost") = False
            End If
            ' All payment rows share one receipt number, which may be empty if the user chose to
            ' go on without it.
            trP1("Doklad") = TextBoxDoklad.Text
            dsP1.Tables("Platby" & Letopocet).Rows.Add(trP1)

            Try
                ' Unlike the permit saves, a failure here has no Exit Sub. The error is shown and
                ' the remaining payment rows are still attempted.
                platba1.Update(dsP1, "Platby" & Letopocet)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby z prvního řádku!" & vbCr & ex.ToString)
            End Try

        End If

        'Platby - Druhý řádek
        If Trim(ComboBoxText2.Text) <> "---" Then
            ' The second payment row is saved with its own adapter, dataset and command builder,
            ' the same way as the first.
            Dim platba2 As New OleDb.OleDbDataAdapter("SELECT * FROM Platby" & Letopocet, Connect)
            Dim dsP2 As New DataSet
            platba2.Fill(dsP2, "Platby" & Letopocet)
            Dim cbP2 As New OleDb.OleDbCommandBuilder(platba2)
            Dim trP2 As DataRow = dsP2.Tables("Platby" & Letopocet).NewRow

            'Ukládání dat, která se týkají druhého řádku
            trP2("IDClena") = 0 'Tato hodnota v tomhle vydávání není podstatná, ale spodní platební funkce tento údaj vyžadují
            trP2("TextPopis") = ComboBoxText2.Text
            trP2("CastkaPrijem") = CSng(TextBoxPrijem2.Text)
            trP2("CastkaVydej") = CSng(TextBoxVydej2.Text)
            trP2("Datum") = CDate(TextBoxDatum.Text)
            trP2("PlatilPrevzal") = Mid((TextBox2.Text & ", " & TextBox1.Text), 1, 49)
            ' CheckBox2 belongs to the second payment row.
            If CheckBox2.Checked = True Then
                trP2("Hotovost") = True
            Else
                trP2("Hotovost") = False
            End If
            trP2("Doklad") = TextBoxDoklad.Text
            dsP2.Tables("Platby" & Letopocet).Rows.Add(trP2)

            Try
                platba2.Update(dsP2, "Platby" & Letopocet)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby z druhého řádku!" & vbCr & ex.ToString)
            End Try

        End If

        'Platby - Třetí řádek
        If Trim(ComboBoxText3.Text) <> "---" Then
            ' The third payment row is saved the same way, with its own objects.
            Dim platba3 As New OleDb.OleDbDataAdapter("SELECT * FROM Platby" & Letopocet, Connect)
            Dim dsP3 As New DataSet
            platba3.Fill(dsP3, "Platby" & Letopocet)
            Dim cbP3 As New OleDb.OleDbCommandBuilder(platba3)
            Dim trP3 As DataRow = dsP3.Tables("Platby" & Letopocet).NewRow

            'Ukládání dat, která se týkají třetího řádku
            trP3("IDClena") = 0 'Tato hodnota v tomhle vydávání není podstatná, ale spodní platební funkce tento údaj vyžadují
            trP3("TextPopis") = ComboBoxText3.Text
            trP3("CastkaPrijem") = CSng(TextBoxPrijem3.Text)
            trP3("CastkaVydej") = CSng(TextBoxVydej3.Text)
            trP3("Datum") = CDate(TextBoxDatum.Text)
            trP3("PlatilPrevzal") = Mid((TextBox2.Text & ", " & TextBox1.Text), 1, 49)
            If CheckBox3.Checked = True Then
                trP3("Hotovost") = True
            Else
                trP3("Hotovost") = False
            End If
            trP3("Doklad") = TextBoxDoklad.Text
            dsP3.Tables("Platby" & Letopocet).Rows.Add(trP3)

            Try
                platba3.Update(dsP3, "Platby" & Letopocet)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby ze třetího řádku!" & vbCr & ex.ToString)
            End Try

        End If


        'Platby - Čtvrtý řádek
        If Trim(ComboBoxText4.Text) <> "---" Then
            ' The fourth payment row is saved the same way.
            Dim platba4 As New OleDb.OleDbDataAdapter("SELECT * FROM Platby" & Letopocet, Connect)
            Dim dsP4 As New DataSet
            platba4.Fill(dsP4, "Platby" & Letopocet)
            Dim cbP4 As New OleDb.OleDbCommandBuilder(platba4)
            Dim trP4 As DataRow = dsP4.Tables("Platby" & Letopocet).NewRow

            'Ukládání dat, která se týkají čtvrtého řádku
            trP4("IDClena") = 0 'Tato hodnota v tomhle vydávání není podstatná, ale spodní platební funkce tento údaj vyžadují
            trP4("TextPopis") = ComboBoxText4.Text
            trP4("CastkaPrijem") = CSng(TextBoxPrijem4.Text)
            trP4("CastkaVydej") = CSng(TextBoxVydej4.Text)
            trP4("Datum") = CDate(TextBoxDatum.Text)
            trP4("PlatilPrevzal") = Mid((TextBox2.Text & ", " & TextBox1.Text), 1, 49)
            If CheckBox4.Checked = True Then
                trP4("Hotovost") = True
            Else
                trP4("Hotovost") = False
            End If
            trP4("Doklad") = TextBoxDoklad.Text
            dsP4.Tables("Platby" & Letopocet).Rows.Add(trP4)

            Try
                platba4.Update(dsP4, "Platby" & Letopocet)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby ze čtvrtého řádku!" & vbCr & ex.ToString)
            End Try

        End If

        'Platby - Pátý řádek
        If Trim(ComboBoxText5.Text) <> "---" Then
            ' The fifth payment row is saved the same way and is the last database write in this
            ' method.
            Dim platba5 As New OleDb.OleDbDataAdapter("SELECT * FROM Platby" & Letopocet, Connect)
            Dim dsP5 As New DataSet
            platba5.Fill(dsP5, "Platby" & Letopocet)
            Dim cbP5 As New OleDb.OleDbCommandBuilder(platba5)
            Dim trP5 As DataRow = dsP5.Tables("Platby" & Letopocet).NewRow

            'Ukládání dat, která se týkají pátého řádku
            trP5("IDClena") = 0 'Tato hodnota v tomhle vydávání není podstatná, ale spodní platební funkce tento údaj vyžadují
            trP5("TextPopis") = ComboBoxText5.Text
            trP5("CastkaPrijem") = CSng(TextBoxPrijem5.Text)
            trP5("CastkaVydej") = CSng(TextBoxVydej5.Text)
            trP5("Datum") = CDate(TextBoxDatum.Text)
            trP5("PlatilPrevzal") = Mid((TextBox2.Text & ", " & TextBox1.Text), 1, 49)
            If CheckBox5.Checked = True Then
                trP5("Hotovost") = True
            Else
                trP5("Hotovost") = False
            End If
            trP5("Doklad") = TextBoxDoklad.Text
            dsP5.Tables("Platby" & Letopocet).Rows.Add(trP5)

            Try
                platba5.Update(dsP5, "Platby" & Letopocet)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby z pátého řádku!" & vbCr & ex.ToString)
            End Try

        End If

        'ZÁVĚR
        MsgBox("Hotovo!")

        ' The receipt is offered for printing by number even when TextBoxDoklad is empty.
        ' HledanaPlatba and CisloSestavy are set before ShowDialog, which blocks this method until
        ' the report form closes.
        If (MsgBox("Vytisknout platební doklad č. " & TextBoxDoklad.Text & "?", MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
            HledanaPlatba = TextBoxDoklad.Text
            CisloSestavy = 603
            TiskoveSestavy.ShowDialog()
        End If

        ' The permit print form is shown modeless. Only the buttons for coupons that were filled
        ' are made visible and given their coupon numbers.
        If CheckBoxPotisk.Checked = True Then
            PotiskPovolenek.Show()
            If TextBoxKupon1.Text <> "" Then
                PotiskPovolenek.Button1.Visible = True
                PotiskPovolenek.LabelKupon1.Text = TextBoxKupon1.Text
            End If
            If TextBoxKupon2.Text <> "" Then
                PotiskPovolenek.Button2.Visible = True
                PotiskPovolenek.LabelKupon2.Text = TextBoxKupon2.Text
            End If
        End If

        ' The form closes after every save attempt, so a payment row that failed cannot be retried
        ' from the entries on this form.
        Me.Close()

    End Sub


End Class
