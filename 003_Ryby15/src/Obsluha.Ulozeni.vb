' Saves one member's visit at the counter: up to four fishing-permit coupons, paid work hours for
' the previous and current year, up to six payment rows and the membership-fee flag, all in
' year-suffixed tables of an Access database reached through the Jet OLE DB provider. Control runs
' one way through a single click handler: first every input is validated and any failure shows a
' message and leaves before anything is written; only then are rows inserted in a fixed order
' (permits, work hours, payments, fee flag). The handler reads shared values kept outside it, such
' as Letopocet (the processing year used in every table name and date check), AdresaDatabaze, the
' Prenos… licence fields and HledanyClenID. It ends by offering printouts, closing the form and
' showing ZpracovaniDat and KartyClenu again at the card position stored in PoziceKarty.
Imports System.Data.OleDb

Partial Public Class Obsluha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save button. The method is split into two phases. In the validation phase every check uses
    ''' Exit Sub, so a rejected input leaves the database unchanged. In the writing phase each table
    ''' write builds its own adapter and dataset. A failed permit insert stops the method, while
    ''' failed work-hour, payment or fee writes are only reported and the method carries on. Because
    ''' of that split, a new check must go above the first write. Otherwise a rejected input could
    ''' leave a partly saved visit.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click

        ' Parsed coupon number, used only to test that the coupon has at least twelve digits.
        Dim Kupon As Long
        Dim Pocet As Integer
        ' Within one payment row, HodnotaJedne holds the parsed Výdej (expense) amount and Hodnota
        ' the parsed Příjem (income) amount.
        Dim HodnotaJedne As Single
        Dim Hodnota As Single
        ' Parsed work-hour count, reused for the previous-year and current-year fields in turn.
        Dim HodnotaKontroly As Single
        ' Set to 1 before each payment-row test and cleared to 0 only when the row passes, so 1
        ' after the test means the row is rejected.
        Dim ChybaPlatby As Single
        ' The two dates are scratch values reused several times: licence expiry against issue
        ' date, then each coupon's Platí od and Platí do, then the shared issue date.
        Dim PomocnyDatum1 As Date
        Dim PomocnyDatum2 As Date
        ' Becomes 1 as soon as any coupon field has text. Near the end it decides whether the
        ' permit printing dialog may open.
        Dim PotisknoutPovolenky As Integer

        '1. ZJIŠTĚNÍ: JDE O VŮBEC ZAPSAT POVOLENKU, VIZ DEMO VERSI
        Dim ConnectionPovolenky As New OleDbConnection 'vytvoření spojení s databází
        ' This first connection and adapter serve only the demo-limit count below. A DataAdapter
        ' opens a closed connection for Fill and closes it again, so no explicit Open or Close is
        ' needed.
        Dim AdapterPovolenky As OleDbDataAdapter
        Dim provider1 As String
        Dim datafile1 As String
        Dim connString1 As String

        ' The connection string is the Jet 4.0 provider plus "Data Source = " and the path in
        ' AdresaDatabaze, so the same database file is used for reads and writes.
        provider1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        datafile1 = "Data Source = " & AdresaDatabaze
        connString1 = provider1 & datafile1
        ConnectionPovolenky.ConnectionString = connString1 'zpřístupnění připojení

        ' The table name is built from the year, e.g. Letopocet 2015 gives Povolenky2015. Only the
        ' ID column is fetched, since only the row count is used.
        AdapterPovolenky = New OleDbDataAdapter("Select ID FROM Povolenky" & Letopocet, ConnectionPovolenky) 'vybraný nastavený sloupec
        Dim TabulkaPovolenky As New DataTable
        AdapterPovolenky.Fill(TabulkaPovolenky)


        ' The demo limit applies only when both parts hold: LicencePocetClenuMO is at most 10 and
        ' the year's table already has 10 or more permits. For example, a limit of 10 with 9
        ' stored rows still lets one more permit through, while 10 stored rows block it. A licence
        ' value above 10 never blocks.
        If LicencePocetClenuMO <= 10 And TabulkaPovolenky.Rows.Count() >= 10 Then
            MsgBox("Lituji, ale aplikace běží v režimu demoverze," & vbNewLine & _
                   "při kterém můžete vydat nejvýše deset povolenek!" & Chr(13) & _
                   "Nemohu proto založit další záznam vydané povolenky!")
            Exit Sub
        End If

        ' This second connection, with an identical string, carries every duplicate check and
        ' every write that follows.
        Dim ConnectionZpracovaneKupony As New OleDbConnection 'vytvoření spojení s databází
        Dim AdapterZpracovaneKupony As OleDbDataAdapter
        Dim provider As String
        Dim datafile As String
        Dim connString As String

        provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        datafile = "Data Source = " & AdresaDatabaze
        connString = provider & datafile
        ConnectionZpracovaneKupony.ConnectionString = connString 'zpřístupnění připojení

        ' Reset here so that a visit without coupons never reaches the permit printing dialog.
        PotisknoutPovolenky = 0
        If Trim(TextBoxKupon1.Text) <> "" Or Trim(TextBoxKupon2.Text) <> "" Or _
           Trim(TextBoxKupon3.Text) <> "" Or Trim(TextBoxKupon4.Text) <> "" Then
            'prozatím předpokládáme jejich existenci
            PotisknoutPovolenky = 1
            'tak aspoň má někdo povolenku vydat
            If ComboBox1.Text = "" Then
                ' Whenever any coupon is entered, a person who issued the permit must be chosen.
                ' Payment-only visits skip this requirement.
                MsgBox("Není uveden údaj Povolenku vydal!")
                Exit Sub
            End If
            ' The issuer name is kept in the shared PametPovolenkuVydal as well as being written
            ' into each permit row from ComboBox1.
            PametPovolenkuVydal = ComboBox1.Text
        End If

        ' Licence data from the member card is checked only when a permit is being issued. The
        ' three texts must be non-blank, and the expiry must parse as a date.
        If Trim(TextBoxKupon1.Text) <> "" Or Trim(TextBoxKupon2.Text) <> "" Or _
            Trim(TextBoxKupon3.Text) <> "" Or Trim(TextBoxKupon4.Text) <> "" Then
            'vyžadované údaje z karty člena
            If Trim(PrenosListekCislo) = "" Then
                MsgBox("Na kartě člena není uvedno číslo státního rybářského lístku!")
                Exit Sub
            End If
            If Trim(PrenosListekVydal) = "" Then
                MsgBox("Na kartě člena není uveden úřad, který vydal státní rybářský lístek!")
                Exit Sub
            End If
            If Trim(PrenosListekPlatnost) = "" Then
                MsgBox("Na kartě člena není uvedno datum konce platnosti státního rybářského lístku!")
                Exit Sub
            End If
            Try
                ' CDate follows the current culture's date format. Text that does not parse lands
                ' in the Catch and stops the save.
                PomocnyDatum1 = CDate(PrenosListekPlatnost)
            Catch ex As Exception
                MsgBox("Údaj datum konce platnosti státního rybářského lístku na kartě člena není ve správném formátu!")
                Exit Sub
            End Try
            Try
                ' The shared issue date is parsed here only when coupons exist. It is checked
                ' again further down for every visit.
                PomocnyDatum2 = CDate(TextBoxDatum.Text)
            Catch ex As Exception
                MsgBox("Údaj datum výdeje povolenek a uskutečnění plateb není ve správném formátu!")
                Exit Sub
            End Try
            ' Only an expiry strictly before the issue date is refused. An expiry on the same day
            ' as the issue date still passes.
            If PomocnyDatum1 < PomocnyDatum2 Then
                MsgBox("Nelze vydat povolenku k lovu ryb na státní rybářský lístek s prošlou dobou platnosti!")
                Exit Sub
            End If
        End If



        'kontrola zadaných kuponů v databázi povolenek
        If Trim(TextBoxKupon1.Text) <> "" Then
            ' Any coupon text that CLng cannot convert, including letters or embedded spaces,
            ' falls into the Catch. There it gets the same twelve-digit message as a short number.
            Try
                Kupon = CLng(TextBoxKupon1.Text)
                ' 100000000000 is the smallest twelve-digit value, so any number below it has too
                ' few digits. For example, 99999999999 is refused.
                If Kupon < 100000000000 Then
                    MsgBox("Číslo kuponu povolenky na prním řádku musí být dvanáctimístné!")
                    Exit Sub
                End If
                ' Characters 6 and 7 of the coupon text are read as a two-digit year and added to
                ' 2000. For example, if those characters are "15", the coupon belongs to 2015 and
                ' must match Letopocet. Mid works on the untrimmed text, so positions count any
                ' leading spaces. If CInt fails, the Catch below reports it as a twelve-digit
                ' error.
                If Letopocet <> (2000 + CInt(Mid(TextBoxKupon1.Text, 6, 2))) Then
                    MsgBox("Rok platnosti kuponu povolenky na prvním řádku neodpovídá letopočtu zpracování!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Číslo kuponu povolenky na prním řádku musí být dvanáctimístné!")
                Exit Sub
            End Try
            Try
                ' Both validity dates of a coupon must fall in the processing year. A date that
                ' does not parse and a date from another year each stop the save with their own
                ' message.
                PomocnyDatum1 = CDate(TextBoxPlatiOd1.Text)
                If PomocnyDatum1.Year <> Letopocet Then
                    MsgBox("Povolenka na prvním řádku vydávaná na rok " & Letopocet & " musí mít datu Platí od shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí od povolenky na prvním řádku!")
                Exit Sub
            End Try
            Try
                PomocnyDatum2 = CDate(TextBoxPlatiDo1.Text)
                If PomocnyDatum2.Year <> Letopocet Then
                    MsgBox("Povolenka na prvním řádku vydávaná na rok " & Letopocet & " musí mít datu Platí do shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí do povolenky na prvním řádku!")
                Exit Sub
            End Try
            'JENOM KVŮLI KONTROLE
            AdapterZpracovaneKupony = New OleDbDataAdapter("SELECT Kupon, Legitimace FROM Povolenky" & Letopocet & " WHERE Kupon = '" & CLng(TextBoxKupon1.Text) & "'", ConnectionZpracovaneKupony) 'vybraný nastavený sloupec
            Dim TableZpracovaneKupony As New DataTable
            AdapterZpracovaneKupony.Fill(TableZpracovaneKupony)
            ' If a match is found, the first matching row's Legitimace is shown so the operator
            ' can see who already holds the coupon.
            If TableZpracovaneKupony.Rows.Count > 0 Then
                MsgBox("POZOR! Povolenka s číslem kuponu " + TextBoxKupon1.Text + " již byla vydána držiteli s číslem legitimace " & TableZpracovaneKupony.Rows(0).Item("Legitimace") & "!")
                Exit Sub
            End If
        End If

        ' Row 2 goes through the same number, year, date and database checks as row 1. Then it is
        ' compared with row 1.
        If Trim(TextBoxKupon2.Text) <> "" Then
            Try
                Kupon = CLng(TextBoxKupon2.Text)
                If Kupon < 100000000000 Then
                    MsgBox("Číslo kuponu povolenky na druhém řádku musí být dvanáctimístné!")
                    Exit Sub
                End If
                If Letopocet <> (2000 + CInt(Mid(TextBoxKupon2.Text, 6, 2))) Then
                    MsgBox("Rok platnosti kuponu povolenky na druhém řádku neodpovídá letopočtu zpracování!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Číslo kuponu povolenky na druhém řádku musí být dvanáctimístné!")
                Exit Sub
            End Try
            Try
                PomocnyDatum1 = CDate(TextBoxPlatiOd2.Text)
                If PomocnyDatum1.Year <> Letopocet Then
                    MsgBox("Povolenka na druhém řádku vydávaná na rok " & Letopocet & " musí mít datu Platí od shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí od povolenky na druhém řádku!")
                Exit Sub
            End Try
            Try
                PomocnyDatum2 = CDate(TextBoxPlatiDo2.Text)
                If PomocnyDatum2.Year <> Letopocet Then
                    MsgBox("Povolenka na druhém řádku vydávaná na rok " & Letopocet & " musí mít datu Platí do shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí do povolenky na druhémm řádku!")
                Exit Sub
            End Try
            'JENOM KVŮLI KONTROLE
            AdapterZpracovaneKupony = New OleDbDataAdapter("SELECT Kupon, Legitimace FROM Povolenky" & Letopocet & " WHERE Kupon = '" & CLng(TextBoxKupon2.Text) & "'", ConnectionZpracovaneKupony) 'vybraný nastavený sloupec
            Dim TableZpracovaneKupony As New DataTable
            AdapterZpracovaneKupony.Fill(TableZpracovaneKupony)
            If TableZpracovaneKupony.Rows.Count > 0 Then
                MsgBox("POZOR! Povolenka (na druhém řádku) s číslem kuponu " + TextBoxKupon2.Text + " již byla vydána držiteli s číslem legitimace " & TableZpracovaneKupony.Rows(0).Item("Legitimace") & "!")
                Exit Sub
            End If
            ' AndAlso keeps CLng(TextBoxKupon1.Text) from running when row 1 is blank. When row 1
            ' is filled it has already passed CLng above, so this conversion cannot fail.
            If Trim(TextBoxKupon1.Text) <> "" AndAlso CLng(TextBoxKupon1.Text) = CLng(TextBoxKupon2.Text) Then
                MsgBox("POZOR! Povolenka na druhém řádku má stejné číslo kuponu " & TextBoxKupon2.Text & " jako povolenka na prvním řádku!")
                Exit Sub
            End If
        End If

        ' Row 3 repeats the checks and is compared with rows 1 and 2. Row 4 is later compared with
        ' rows 1 to 3, so every pair of filled rows is tested exactly once.
        If Trim(TextBoxKupon3.Text) <> "" Then
            Try
                Kupon = CLng(TextBoxKupon3.Text)
                If Kupon < 100000000000 Then
                    MsgBox("Číslo kuponu povolenky na třetím řádku musí být dvanáctimístné!")
                    Exit Sub
                End If
                If Letopocet <> (2000 + CInt(Mid(TextBoxKupon3.Text, 6, 2))) Then
                    MsgBox("Rok platnosti kuponu povolenky na třetím řádku neodpovídá letopočtu zpracování!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Číslo kuponu povolenky na třetím řádku musí být dvanáctimístné!")
                Exit Sub
            End Try
            Try
                PomocnyDatum1 = CDate(TextBoxPlatiOd3.Text)
                If PomocnyDatum1.Year <> Letopocet Then
                    MsgBox("Povolenka na třetím řádku vydávaná na rok " & Letopocet & " musí mít datu Platí od shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí od povolenky na třetím řádku!")
                Exit Sub
            End Try
            Try
                PomocnyDatum2 = CDate(TextBoxPlatiDo3.Text)
                If PomocnyDatum2.Year <> Letopocet Then
                    MsgBox("Povolenka na třetím řádku vydávaná na rok " & Letopocet & " musí mít datu Platí do shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí do povolenky na třetím řádku!")
                Exit Sub
            End Try
            'JENOM KVŮLI KONTROLE
            AdapterZpracovaneKupony = New OleDbDataAdapter("SELECT Kupon, Legitimace FROM Povolenky" & Letopocet & " WHERE Kupon = '" & CLng(TextBoxKupon3.Text) & "'", ConnectionZpracovaneKupony) 'vybraný nastavený sloupec
            Dim TableZpracovaneKupony As New DataTable
            AdapterZpracovaneKupony.Fill(TableZpracovaneKupony)
            If TableZpracovaneKupony.Rows.Count > 0 Then
                MsgBox("POZOR! Povolenka (na třetím řádku) s číslem kuponu " + TextBoxKupon3.Text + " již byla vydána držiteli s číslem legitimace " & TableZpracovaneKupony.Rows(0).Item("Legitimace") & "!")
                Exit Sub
            End If
            ' Comparing the CLng values rather than the texts treats "0123…" and "123…" as the
            ' same coupon, which matches how the database lookup above is built.
            If Trim(TextBoxKupon1.Text) <> "" AndAlso CLng(TextBoxKupon1.Text) = CLng(TextBoxKupon3.Text) Then
                MsgBox("POZOR! Povolenka na třetím řádku má stejné číslo kuponu " & TextBoxKupon3.Text & " jako povolenka na prvním řádku!")
                Exit Sub
            End If
            If Trim(TextBoxKupon2.Text) <> "" AndAlso CLng(TextBoxKupon2.Text) = CLng(TextBoxKupon3.Text) Then
                MsgBox("POZOR! Povolenka na třetím řádku má stejné číslo kuponu " & TextBoxKupon3.Text & " jako povolenka na druhém řádku!")
                Exit Sub
            End If
        End If

        ' The fourth coupon row gets the same set of checks as the first three.
        If Trim(TextBoxKupon4.Text) <> "" Then
            Try
                Kupon = CLng(TextBoxKupon4.Text)
                If Kupon < 100000000000 Then
                    MsgBox("Číslo kuponu povolenky na čtvrtém řádku musí být dvanáctimístné!")
                    Exit Sub
                End If
                If Letopocet <> (2000 + CInt(Mid(TextBoxKupon4.Text, 6, 2))) Then
                    MsgBox("Rok platnosti kuponu povolenky na čtvrtém řádku neodpovídá letopočtu zpracování!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Číslo kuponu povolenky na čtvrtém řádku musí být dvanáctimístné!")
                Exit Sub
            End Try
            Try
                PomocnyDatum1 = CDate(TextBoxPlatiOd4.Text)
                If PomocnyDatum1.Year <> Letopocet Then
                    MsgBox("Povolenka na čtvrtém řádku vydávaná na rok " & Letopocet & " musí mít datu Platí od shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí od povolenky na čtvrtém řádku!")
                Exit Sub
            End Try
            Try
                PomocnyDatum2 = CDate(TextBoxPlatiDo4.Text)
                If PomocnyDatum2.Year <> Letopocet Then
                    MsgBox("Povolenka na čtvrtém řádku vydávaná na rok " & Letopocet & " musí mít datu Platí do shodný letopočet!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Chyba v datu údaji Platí do povolenky na čtvrtém řádku!")
                Exit Sub
            End Try
            'JENOM KVŮLI KONTROLE
            AdapterZpracovaneKupony = New OleDbDataAdapter("SELECT Kupon, Legitimace FROM Povolenky" & Letopocet & " WHERE Kupon = '" & CLng(TextBoxKupon4.Text) & "'", ConnectionZpracovaneKupony) 'vybraný nastavený sloupec
            Dim TableZpracovaneKupony As New DataTable
            AdapterZpracovaneKupony.Fill(TableZpracovaneKupony)
            If TableZpracovaneKupony.Rows.Count > 0 Then
                MsgBox("POZOR! Povolenka (na čtvrtém řádku) s číslem kuponu " + TextBoxKupon4.Text + " již byla vydána držiteli s číslem legitimace " & TableZpracovaneKupony.Rows(0).Item("Legitimace") & "!")
                Exit Sub
            End If
            ' Together with the two checks below, this finishes the pairwise comparison. A coupon
            ' typed twice on the form is refused even though neither copy exists in the database
            ' yet.
            If Trim(TextBoxKupon1.Text) <> "" AndAlso CLng(TextBoxKupon1.Text) = CLng(TextBoxKupon4.Text) Then
                MsgBox("POZOR! Povolenka na čtvrtém řádku má stejné číslo kuponu " & TextBoxKupon4.Text & " jako povolenka na prvním řádku!")
                Exit Sub
            End If
            If Trim(TextBoxKupon2.Text) <> "" AndAlso CLng(TextBoxKupon2.Text) = CLng(TextBoxKupon4.Text) Then
                MsgBox("POZOR! Povolenka na čtvrtém řádku má stejné číslo kuponu " & TextBoxKupon4.Text & " jako povolenka na druhém řádku!")
                Exit Sub
            End If
            If Trim(TextBoxKupon3.Text) <> "" AndAlso CLng(TextBoxKupon3.Text) = CLng(TextBoxKupon4.Text) Then
                MsgBox("POZOR! Povolenka na čtvrtém řádku má stejné číslo kuponu " & TextBoxKupon4.Text & " jako povolenka na třetím řádku!")
                Exit Sub
            End If
        End If

        ' The shared date is checked for every visit, including ones with only payments or work
        ' hours. A year that differs from Letopocet is not fatal; the operator may keep it by
        ' answering Yes.
        Try
            PomocnyDatum1 = CDate(TextBoxDatum.Text)
            'vydána letos
            If Letopocet <> PomocnyDatum1.Year Then
                ' Answering No leaves with nothing saved, and the form stays open for correction.
                If MsgBox("Letopočet společného data výdeje povolenek a účtování plateb neodpovídá roku platnosti zpracování! Mám to tak ponechat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            End If

        Catch ex As Exception
            MsgBox("Chyba ve společném datu výdeje povolenek a účtování plateb!")
            Exit Sub
        End Try

        ' An unticked membership fee is also only a warning. Yes continues, and the member's fee
        ' flag is then left untouched.
        If CheckBoxPrispevky.Checked = False Then
            If MsgBox("Nebyla zatržena platba členských příspěvků! Mám to tak ponechat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        End If

        'nejprve zpracování údajů o brigádách
        Try
            ' The first work-hours field belongs to the previous year. For example, Letopocet 2015
            ' makes it 2014. An empty field cannot be converted by CSng, which is why the message
            ' asks for at least a zero. Decimal hours are accepted.
            HodnotaKontroly = CSng(TextBoxBrigady1.Text)


            If HodnotaKontroly < 0 Then
                MsgBox("Nelze platit záporný počet brigádních hodin (za rok " & CStr(Letopocet - 1) & ")!")
                Exit Sub
            End If
            ' Above 30 hours the operator must confirm. Exactly 30 passes without a question.
            If HodnotaKontroly > 30 Then
                If MsgBox("Je uveden nezvykle vysoký počet placených brigádních hodin za rok " & CStr(Letopocet - 1) & "! Mám to tak ponechat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nečíselný údaj v placení brigád za rok " & CStr(Letopocet - 1) & "! Musí být uvedena alespoň nula.")
            Exit Sub
        End Try

        Try
            ' The current-year field follows the same rules: negative values are refused, values
            ' over 30 ask for confirmation, and non-numbers stop the save.
            HodnotaKontroly = CSng(TextBoxBrigady2.Text)
            If HodnotaKontroly < 0 Then
                MsgBox("Nelze platit záporný počet brigádních hodin (za rok " & Letopocet & ")!")
                Exit Sub
            End If
            If HodnotaKontroly > 30 Then
                If MsgBox("Je uveden nezvykle vysoký počet placených brigádních hodin za rok " & Letopocet & "! Mám to tak ponechat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nečíselný údaj v placení brigád za rok " & Letopocet & "! Musí být uvedena alespoň nula.")
            Exit Sub
        End Try

        ' Pocet counts payment rows whose description is not "---". Later it decides whether a
        ' receipt number is required and whether printing is offered.
        Pocet = 0
        If ComboBoxText1.Text <> "---" Then
            Pocet = Pocet + 1
            ' Blank amount boxes are rewritten to "0" on the form itself. That lets the check
            ' below pass and lets the later CSng calls in the save step succeed.
            If Trim(TextBoxPrijem1.Text) = "" Then TextBoxPrijem1.Text = "0"
            If Trim(TextBoxVydej1.Text) = "" Then TextBoxVydej1.Text = "0"
            Try
                'převod čísla na s pevnou desetinnou čárkou
                Hodnota = CSng(TextBoxPrijem1.Text)
                HodnotaJedne = CSng(TextBoxVydej1.Text)

            Catch ex As Exception
                MsgBox("V platbě na prvním řádku, v kolonce Příjem nebo Výdej, je uveden nečíselný znak (do nevyužité kolonky vepište nulu)!")
                Exit Sub
            End Try
            'nelze obé současně: hodnota větší než jedna a přes to také jedna větší než nula
            ChybaPlatby = 1
            ' A row is valid only when exactly one side is positive and the other is exactly zero.
            ' Příjem 200 with Výdej 0 passes. 200 with 50, 0 with 0, and any negative amount leave
            ' ChybaPlatby at 1.
            If (Hodnota > 0 And HodnotaJedne = 0) Or (Hodnota = 0 And HodnotaJedne > 0) Then ChybaPlatby = 0
            If ChybaPlatby = 1 Then
                MsgBox("Byla zjištěna chyba v platbě na prvním řádku!" + Chr(13) + "Číslo (hodnota platby) jedné z kolonek Příjem nebo Výdej musí být větší než nula a druhé rovno nule!")
                Exit Sub
            End If
        End If

        ' Payment rows 2 to 6 repeat the row-1 logic with their own boxes and messages, and each
        ' filled row adds one to Pocet.
        If ComboBoxText2.Text <> "---" Then
            Pocet = Pocet + 1
            If Trim(TextBoxPrijem2.Text) = "" Then TextBoxPrijem2.Text = "0"
            If Trim(TextBoxVydej2.Text) = "" Then TextBoxVydej2.Text = "0"
            Try
                'převod čísla na s pevnou desetinnou čárkou
                Hodnota = CSng(TextBoxPrijem2.Text)
                HodnotaJedne = CSng(TextBoxVydej2.Text)

            Catch ex As Exception
                MsgBox("V platbě na druhém řádku, v kolonce Příjem nebo Výdej, je uveden nečíselný znak (do nevyužité kolonky vepište nulu)!")
                Exit Sub
            End Try
            'nelze obé současně: hodnota větší než jedna a přes to také jedna větší než nula
            ChybaPlatby = 1
            If (Hodnota > 0 And HodnotaJedne = 0) Or (Hodnota = 0 And HodnotaJedne > 0) Then ChybaPlatby = 0
            If ChybaPlatby = 1 Then
                MsgBox("Byla zjištěna chyba v platbě na druhém řádku!" + Chr(13) + "Číslo (hodnota platby) jedné z kolonek Příjem nebo Výdej musí být větší než nula a druhé rovno nule!")
                Exit Sub
            End If
        End If

        If ComboBoxText3.Text <> "---" Then
            Pocet = Pocet + 1
            If Trim(TextBoxPrijem3.Text) = "" Then TextBoxPrijem3.Text = "0"
            If Trim(TextBoxVydej3.Text) = "" Then TextBoxVydej3.Text = "0"
            Try
                'převod čísla na s pevnou desetinnou čárkou
                Hodnota = CSng(TextBoxPrijem3.Text)
                HodnotaJedne = CSng(TextBoxVydej3.Text)

            Catch ex As Exception
                MsgBox("V platbě na třetím řádku, v kolonce Příjem nebo Výdej, je uveden nečíselný znak (do nevyužité kolonky vepište nulu)!")
                Exit Sub
            End Try
            'nelze obé současně: hodnota větší než jedna a přes to také jedna větší než nula
            ChybaPlatby = 1
            If (Hodnota > 0 And HodnotaJedne = 0) Or (Hodnota = 0 And HodnotaJedne > 0) Then ChybaPlatby = 0
            If ChybaPlatby = 1 Then
                MsgBox("Byla zjištěna chyba v platbě na třetím řádku!" + Chr(13) + "Číslo (hodnota platby) jedné z kolonek Příjem nebo Výdej musí být větší než nula a druhá rovna nule!")
                Exit Sub
            End If
        End If

        If ComboBoxText4.Text <> "---" Then
            Pocet = Pocet + 1
            If Trim(TextBoxPrijem4.Text) = "" Then TextBoxPrijem4.Text = "0"
            If Trim(TextBoxVydej4.Text) = "" Then TextBoxVydej4.Text = "0"
            Try
                'převod čísla na s pevnou desetinnou čárkou
                Hodnota = CSng(TextBoxPrijem4.Text)
                HodnotaJedne = CSng(TextBoxVydej4.Text)

            Catch ex As Exception
                MsgBox("V platbě na čtvrtém řádku, v kolonce Příjem nebo Výdej, je uveden nečíselný znak (do nevyužité kolonky vepište nulu)!")
                Exit Sub
            End Try
            'nelze obé současně: hodnota větší než jedna a přes to také jedna větší než nula
            ChybaPlatby = 1
            If (Hodnota > 0 And HodnotaJedne = 0) Or (Hodnota = 0 And HodnotaJedne > 0) Then ChybaPlatby = 0
            If ChybaPlatby = 1 Then
                MsgBox("Byla zjištěna chyba v platbě na čtvrtém řádku!" + Chr(13) + "Číslo (hodnota platby) jedné z kolonek Příjem nebo Výdej musí být větší než nula a druhá rovna nule!")
                Exit Sub
            End If
        End If

        ' Row 5 follows the same rules: zero defaults, numeric conversion, and exactly one
        ' positive side.
        If ComboBoxText5.Text <> "---" Then
            Pocet = Pocet + 1
            If Trim(TextBoxPrijem5.Text) = "" Then TextBoxPrijem5.Text = "0"
            If Trim(TextBoxVydej5.Text) = "" Then TextBoxVydej5.Text = "0"
            Try
                'převod čísla na s pevnou desetinnou čárkou
                Hodnota = CSng(TextBoxPrijem5.Text)
                HodnotaJedne = CSng(TextBoxVydej5.Text)

            Catch ex As Exception
                MsgBox("V platbě na pátém řádku, v kolonce Příjem nebo Výdej, je uveden nečíselný znak (do nevyužité kolonky vepište nulu)!")
                Exit Sub
            End Try
            'nelze obé současně: hodnota větší než jedna a přes to také jedna větší než nula
            ChybaPlatby = 1
            If (Hodnota > 0 And HodnotaJedne = 0) Or (Hodnota = 0 And HodnotaJedne > 0) Then ChybaPlatby = 0
            If ChybaPlatby = 1 Then
                MsgBox("Byla zjištěna chyba v platbě na pátém řádku!" + Chr(13) + "Číslo (hodnota platby) jedné z kolonek Příjem nebo Výdej musí být větší než nula a druhá rovna nule!")
                Exit Sub
            End If
        End If

        ' Row 6 is the last payment row checked before the receipt-number test.
        If ComboBoxText6.Text <> "---" Then
            Pocet = Pocet + 1
            If Trim(TextBoxPrijem6.Text) = "" Then TextBoxPrijem6.Text = "0"
            If Trim(TextBoxVydej6.Text) = "" Then TextBoxVydej6.Text = "0"
            Try
                'převod čísla na s pevnou desetinnou čárkou
                Hodnota = CSng(TextBoxPrijem6.Text)
                HodnotaJedne = CSng(TextBoxVydej6.Text)

            Catch ex As Exception
                MsgBox("V platbě na šestém řádku, v kolonce Příjem nebo Výdej, je uveden nečíselný znak (do nevyužité kolonky vepište nulu)!")
                Exit Sub
            End Try
            'nelze obé současně: hodnota větší než jedna a přes to také jedna větší než nula
            ChybaPlatby = 1
            If (Hodnota > 0 And HodnotaJedne = 0) Or (Hodnota = 0 And HodnotaJedne > 0) Then ChybaPlatby = 0
            If ChybaPlatby = 1 Then
                MsgBox("Byla zjištěna chyba v platbě na šestém řádku!" + Chr(13) + "Číslo (hodnota platby) jedné z kolonek Příjem nebo Výdej musí být větší než nula a druhá rovna nule!")
                Exit Sub
            End If
        End If

        ' The receipt number goes into the shared HledanaPlatba. It is reused in the print
        ' question at the end and written into every payment row.
        HledanaPlatba = TextBoxDoklad.Text
        ' A receipt number is required only when at least one payment row is filled. A visit with
        ' only permits or work hours may leave it empty.
        If Trim(HledanaPlatba) = "" And Pocet > 0 Then
            MsgBox("Není uvedeno číslo pokladního dokladu! Je třeba ho doplnit!")
            Exit Sub
        End If


        ' Writing starts here, and every check above has passed. Each permit gets its own adapter
        ' and dataset. SELECT * loads the whole year's table so that NewRow has the full column
        ' schema and the command builder can derive an INSERT from it.
        If Trim(TextBoxKupon1.Text) <> "" Then

            AdapterPovolenky = New OleDbDataAdapter("SELECT * FROM Povolenky" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim DatasetPovolenky As New DataSet
            AdapterPovolenky.Fill(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            ' The OleDbCommandBuilder is never used by name. Creating it attaches it to the
            ' adapter, which then supplies the INSERT command when Update runs, so it must exist
            ' before Update.
            Dim VlozView As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPovolenky)
            Dim Radek As DataRow = DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).NewRow()
            ' IDClena and Legitimace both receive the membership number shown in LabelLegitimace.
            Radek.Item("IDClena") = LabelLegitimace.Text
            Radek.Item("Drzitel") = LabelClen.Text
            Radek.Item("Adresa") = LabelAdresa.Text
            Radek.Item("Legitimace") = LabelLegitimace.Text
            ' The holder's birth date and the licence data come from the shared Prenos… values
            ' filled from the member card, the same ones validated above.
            Radek.Item("DatumNarozeni") = PrenosDatumNarozeni
            ' The coupon is stored as the text typed in the box, not as the CLng value used in the
            ' checks.
            Radek.Item("Kupon") = TextBoxKupon1.Text
            Radek.Item("PlatnostOd") = CDate(TextBoxPlatiOd1.Text)
            Radek.Item("PlatnostDo") = CDate(TextBoxPlatiDo1.Text)
            Radek.Item("Vraceno") = False
            Radek.Item("ListekVydal") = pRENOSlISTEKvYDAL
            Radek.Item("ListekPlatnost") = PrenosListekPlatnost
            Radek.Item("ListekCislo") = PrenosListekCislo
            Radek.Item("PovolenkuVydal") = ComboBox1.Text
            ' The first character of the coupon chooses which part of LicenceUzivatel is stored in
            ' ZMO. A leading "6" takes up to 44 characters from position 15; any other first
            ' character takes the first 30 characters.
            If Mid(TextBoxKupon1.Text, 1, 1) = "6" Then
                'při vydání vlastní MO vložím název vodní plochy
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 15, 44)
            Else
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 01, 30)
            End If
            ' CDate cannot fail here, because the same text was parsed successfully during
            ' validation.
            Radek.Item("DatumVydani") = CDate(TextBoxDatum.Text)
            Radek.Item("Host") = False
            ' Rows.Add marks the new row as Added. Update therefore sends only this one row as an
            ' INSERT, and the loaded rows stay unchanged.
            DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).Rows.Add(Radek)
            ' A failed insert is reported and the method stops. Nothing else is saved and the form
            ' stays open with the entries kept. Rows saved before it stay saved, since nothing runs
            ' in a transaction.
            Try
                AdapterPovolenky.Update(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam výdeje povolenky z prvního řádku!" + Chr(13) + ex.ToString)
                Exit Sub
            End Try

        End If

        ' The second coupon is saved with a fresh adapter and dataset. An insert failure here
        ' stops the method, but the first permit stays saved.
        If Trim(TextBoxKupon2.Text) <> "" Then

            AdapterPovolenky = New OleDbDataAdapter("SELECT * FROM Povolenky" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim DatasetPovolenky As New DataSet
            AdapterPovolenky.Fill(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            Dim VlozView As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPovolenky)
            Dim Radek As DataRow = DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).NewRow()
            Radek.Item("IDClena") = LabelLegitimace.Text
            Radek.Item("Drzitel") = LabelClen.Text
            Radek.Item("Adresa") = LabelAdresa.Text
            Radek.Item("Legitimace") = LabelLegitimace.Text
            Radek.Item("DatumNarozeni") = PrenosDatumNarozeni
            Radek.Item("Kupon") = TextBoxKupon2.Text
            Radek.Item("PlatnostOd") = CDate(TextBoxPlatiOd2.Text)
            Radek.Item("PlatnostDo") = CDate(TextBoxPlatiDo2.Text)
            Radek.Item("Vraceno") = False
            Radek.Item("ListekVydal") = pRENOSlISTEKvYDAL
            Radek.Item("ListekPlatnost") = PrenosListekPlatnost
            Radek.Item("ListekCislo") = PrenosListekCislo
            Radek.Item("PovolenkuVydal") = ComboBox1.Text
            If Mid(TextBoxKupon2.Text, 1, 1) = "6" Then
                'při vydání vlastní MO vložím název vodní plochy
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 15, 44)
            Else
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 01, 30)
            End If
            Radek.Item("DatumVydani") = CDate(TextBoxDatum.Text)
            Radek.Item("Host") = False
            DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).Rows.Add(Radek)
            Try
                AdapterPovolenky.Update(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam výdeje povolenky z druhého řádku!" + Chr(13) + ex.ToString)
                Exit Sub
            End Try

        End If

        ' The third coupon follows the same pattern. The dataset is refilled, so it includes the
        ' permits just inserted above.
        If Trim(TextBoxKupon3.Text) <> "" Then

            AdapterPovolenky = New OleDbDataAdapter("SELECT * FROM Povolenky" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim DatasetPovolenky As New DataSet
            AdapterPovolenky.Fill(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            Dim VlozView As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPovolenky)
            Dim Radek As DataRow = DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).NewRow()
            Radek.Item("IDClena") = LabelLegitimace.Text
            Radek.Item("Drzitel") = LabelClen.Text
            Radek.Item("Adresa") = LabelAdresa.Text
            Radek.Item("Legitimace") = LabelLegitimace.Text
            Radek.Item("DatumNarozeni") = PrenosDatumNarozeni
            Radek.Item("Kupon") = TextBoxKupon3.Text
            Radek.Item("PlatnostOd") = CDate(TextBoxPlatiOd3.Text)
            Radek.Item("PlatnostDo") = CDate(TextBoxPlatiDo3.Text)
            Radek.Item("Vraceno") = False
            Radek.Item("ListekVydal") = pRENOSlISTEKvYDAL
            Radek.Item("ListekPlatnost") = PrenosListekPlatnost
            Radek.Item("ListekCislo") = PrenosListekCislo
            Radek.Item("PovolenkuVydal") = ComboBox1.Text
            If Mid(TextBoxKupon3.Text, 1, 1) = "6" Then
                'při vydání vlastní MO vložím název vodní plochy
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 15, 44)
            Else
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 01, 30)
            End If
            Radek.Item("DatumVydani") = CDate(TextBoxDatum.Text)
            Radek.Item("Host") = False
            DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).Rows.Add(Radek)
            Try
                AdapterPovolenky.Update(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam výdeje povolenky z třetího řádku!" + Chr(13) + ex.ToString)
                Exit Sub
            End Try

        End If

        ' The fourth coupon is the last permit write. After it, later write failures no longer
        ' stop the method.
        If Trim(TextBoxKupon4.Text) <> "" Then

            AdapterPovolenky = New OleDbDataAdapter("SELECT * FROM Povolenky" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim DatasetPovolenky As New DataSet
            AdapterPovolenky.Fill(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            Dim VlozView As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPovolenky)
            Dim Radek As DataRow = DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).NewRow()
            Radek.Item("IDClena") = LabelLegitimace.Text
            Radek.Item("Drzitel") = LabelClen.Text
            Radek.Item("Adresa") = LabelAdresa.Text
            Radek.Item("Legitimace") = LabelLegitimace.Text
            Radek.Item("DatumNarozeni") = PrenosDatumNarozeni
            Radek.Item("Kupon") = TextBoxKupon4.Text
            Radek.Item("PlatnostOd") = CDate(TextBoxPlatiOd4.Text)
            Radek.Item("PlatnostDo") = CDate(TextBoxPlatiDo4.Text)
            Radek.Item("Vraceno") = False
            Radek.Item("ListekVydal") = PrenosListekVydal
            Radek.Item("ListekPlatnost") = PrenosListekPlatnost
            Radek.Item("ListekCislo") = PrenosListekCislo
            Radek.Item("PovolenkuVydal") = ComboBox1.Text
            If Mid(TextBoxKupon4.Text, 1, 1) = "6" Then
                'při vydání vlastní MO vložím název vodní plochy
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 15, 44)
            Else
                Radek.Item("ZMO") = Mid(LicenceUzivatel, 01, 30)
            End If
            Radek.Item("DatumVydani") = CDate(TextBoxDatum.Text)
            Radek.Item("Host") = False
            DatasetPovolenky.Tables("Povolenky" & CStr(Letopocet)).Rows.Add(Radek)
            Try
                AdapterPovolenky.Update(DatasetPovolenky, "Povolenky" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam výdeje povolenky ze čtvrtého řádku!" + Chr(13) + ex.ToString)
                Exit Sub
            End Try

        End If

        'nejprve zpracování brigád za rok minulý
        If CSng(TextBoxBrigady1.Text) > 0 Then
            ' This work-hour record is written only for a positive previous-year value, so 0
            ' writes nothing. The field already passed CSng during validation, so the test above
            ' cannot throw.
            Dim AdapterBrigady2014 As OleDbDataAdapter

            ' The table follows Letopocet - 1; for example, 2015 writes to Brigady2014. The year
            ' in the variable names does not limit which table is used.
            AdapterBrigady2014 = New OleDbDataAdapter("SELECT * FROM Brigady" & CStr(Letopocet - 1), ConnectionZpracovaneKupony)
            Dim CookieDatasetBrigady2014 As New DataSet
            AdapterBrigady2014.Fill(CookieDatasetBrigady2014, "Brigady" & CStr(Letopocet - 1)) 'načtení dat z datasetu

            Dim VlozViewBrigady2014 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterBrigady2014)
            Dim RadekBrigady2014 As DataRow = CookieDatasetBrigady2014.Tables("Brigady" & CStr(Letopocet - 1)).NewRow()
            RadekBrigady2014.Item("IDClena") = LabelLegitimace.Text
            ' The hours are stored as the Single value parsed again from the box, so decimal hours
            ' are kept.
            RadekBrigady2014.Item("Hodiny") = CSng(TextBoxBrigady1.Text)
            RadekBrigady2014.Item("Datum") = CDate(TextBoxDatum.Text)
            'dosazení pevných dat o odpracování brigád
            RadekBrigady2014.Item("FormaPlneni") = "platba"
            ' Paid work hours have no place, work or checker, so these columns get the placeholder
            ' "---". FormaPlneni is set to "platba" to mark the hours as paid rather than worked.
            RadekBrigady2014.Item("Misto") = "---"
            RadekBrigady2014.Item("Prace") = "---"
            RadekBrigady2014.Item("Kontroloval") = "---"
            CookieDatasetBrigady2014.Tables("Brigady" & CStr(Letopocet - 1)).Rows.Add(RadekBrigady2014)
            Try
                ' Unlike a permit insert, a failure here is only reported. The method goes on to
                ' the payments.
                AdapterBrigady2014.Update(CookieDatasetBrigady2014, "Brigady" & CStr(Letopocet - 1))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam placených brigád za rok " & CStr(Letopocet - 1) & "!" + Chr(13) + ex.ToString)
            End Try
        End If

        ' The current-year work hours go to Brigady<Letopocet>, under the same rules as the
        ' previous-year record.
        If CSng(TextBoxBrigady2.Text) > 0 Then
            Dim AdapterBrigady2015 As OleDbDataAdapter

            AdapterBrigady2015 = New OleDbDataAdapter("SELECT * FROM Brigady" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim CookieDatasetBrigady2015 As New DataSet
            AdapterBrigady2015.Fill(CookieDatasetBrigady2015, "Brigady" & CStr(Letopocet)) 'načtení dat z datasetu

            Dim VlozViewBrigady2015 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterBrigady2015)

            Dim RadekBrigady2015 As DataRow = CookieDatasetBrigady2015.Tables("Brigady" & CStr(Letopocet)).NewRow()
            RadekBrigady2015.Item("IDClena") = LabelLegitimace.Text
            RadekBrigady2015.Item("Hodiny") = CSng(TextBoxBrigady2.Text)
            RadekBrigady2015.Item("Datum") = CDate(TextBoxDatum.Text)
            'dosazení pevných dat o odpracování brigád
            RadekBrigady2015.Item("FormaPlneni") = "platba"
            RadekBrigady2015.Item("Misto") = "---"
            RadekBrigady2015.Item("Prace") = "---"
            RadekBrigady2015.Item("Kontroloval") = "---"
            CookieDatasetBrigady2015.Tables("Brigady" & CStr(Letopocet)).Rows.Add(RadekBrigady2015)
            Try
                AdapterBrigady2015.Update(CookieDatasetBrigady2015, "Brigady" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam placených brigád za rok " & Letopocet & "!" + Chr(13) + ex.ToString)
            End Try
        End If


        ' Each filled payment row becomes one row in Platby<Letopocet>. Here the description is
        ' trimmed before comparing it with "---".
        If Trim(ComboBoxText1.Text) <> "---" Then
            Dim AdapterPlatby2016 As OleDbDataAdapter

            AdapterPlatby2016 = New OleDbDataAdapter("SELECT * FROM Platby" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim CookieDatasetPlatby2016 As New DataSet
            AdapterPlatby2016.Fill(CookieDatasetPlatby2016, "Platby" & CStr(Letopocet)) 'načtení dat z datasetu

            Dim VlozViewPlatby2016 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPlatby2016)


            Dim RadekPlatby2016 As DataRow = CookieDatasetPlatby2016.Tables("Platby" & CStr(Letopocet)).NewRow()
            RadekPlatby2016.Item("IDClena") = LabelLegitimace.Text
            RadekPlatby2016.Item("TextPopis") = ComboBoxText1.Text
            ' The amounts are converted from the boxes again. Blank boxes were rewritten to "0"
            ' during validation, so CSng succeeds.
            RadekPlatby2016.Item("CastkaPrijem") = CSng(TextBoxPrijem1.Text)
            RadekPlatby2016.Item("CastkaVydej") = CSng(TextBoxVydej1.Text)
            RadekPlatby2016.Item("Datum") = CDate(TextBoxDatum.Text)
            ' Membership number and member text are joined with ", " and cut to the first 49
            ' characters. A join of 60 characters is stored as its first 49.
            RadekPlatby2016.Item("PlatilPrevzal") = Mid(LabelLegitimace.Text + ", " + LabelClen.Text, 1, 49)
            ' Each payment row takes its cash flag from the checkbox with the same number:
            ' CheckBox1 for row 1, CheckBox2 for row 2, and so on.
            If CheckBox1.Checked = True Then
                RadekPlatby2016.Item("Hotovost") = True
            Else
                RadekPlatby2016.Item("Hotovost") = False
            End If
            ' Every payment of this visit shares the one receipt number from TextBoxDoklad.
            RadekPlatby2016.Item("Doklad") = TextBoxDoklad.Text
            CookieDatasetPlatby2016.Tables("Platby" & CStr(Letopocet)).Rows.Add(RadekPlatby2016)
            Try
                ' A failed payment insert is reported and skipped. The remaining payment rows are
                ' still attempted.
                AdapterPlatby2016.Update(CookieDatasetPlatby2016, "Platby" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby z prvního řádku!" + Chr(13) + ex.ToString)
            End Try
        End If

        ' Payment rows 2 to 6 repeat this pattern with their own combo box, amount boxes and cash
        ' checkbox.
        If Trim(ComboBoxText2.Text) <> "---" Then
            Dim AdapterPlatby2017 As OleDbDataAdapter

            AdapterPlatby2017 = New OleDbDataAdapter("SELECT * FROM Platby" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim CookieDatasetPlatby2017 As New DataSet
            AdapterPlatby2017.Fill(CookieDatasetPlatby2017, "Platby" & CStr(Letopocet)) 'načtení dat z datasetu

            Dim VlozViewPlatby2017 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPlatby2017)
            Dim RadekPlatby2017 As DataRow = CookieDatasetPlatby2017.Tables("Platby" & CStr(Letopocet)).NewRow()
            RadekPlatby2017.Item("IDClena") = LabelLegitimace.Text
            RadekPlatby2017.Item("TextPopis") = ComboBoxText2.Text
            RadekPlatby2017.Item("CastkaPrijem") = CSng(TextBoxPrijem2.Text)
            RadekPlatby2017.Item("CastkaVydej") = CSng(TextBoxVydej2.Text)
            RadekPlatby2017.Item("Datum") = CDate(TextBoxDatum.Text)
            RadekPlatby2017.Item("PlatilPrevzal") = Mid(LabelLegitimace.Text + ", " + LabelClen.Text, 1, 49)
            If CheckBox2.Checked = True Then
                RadekPlatby2017.Item("Hotovost") = True
            Else
                RadekPlatby2017.Item("Hotovost") = False
            End If
            RadekPlatby2017.Item("Doklad") = TextBoxDoklad.Text
            CookieDatasetPlatby2017.Tables("Platby" & CStr(Letopocet)).Rows.Add(RadekPlatby2017)
            Try
                AdapterPlatby2017.Update(CookieDatasetPlatby2017, "Platby" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby z druhého řádku!" + Chr(13) + ex.ToString)
            End Try
        End If

        ' Payment row 3 is built the same way from ComboBoxText3, its amount boxes and CheckBox3.
        If Trim(ComboBoxText3.Text) <> "---" Then
            Dim AdapterPlatby2018 As OleDbDataAdapter

            AdapterPlatby2018 = New OleDbDataAdapter("SELECT * FROM Platby" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim CookieDatasetPlatby2018 As New DataSet
            AdapterPlatby2018.Fill(CookieDatasetPlatby2018, "Platby" & CStr(Letopocet)) 'načtení dat z datasetu

            Dim VlozViewPlatby2018 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPlatby2018)
            Dim RadekPlatby2018 As DataRow = CookieDatasetPlatby2018.Tables("Platby" & CStr(Letopocet)).NewRow()
            RadekPlatby2018.Item("IDClena") = LabelLegitimace.Text
            RadekPlatby2018.Item("TextPopis") = ComboBoxText3.Text
            RadekPlatby2018.Item("CastkaPrijem") = CSng(TextBoxPrijem3.Text)
            RadekPlatby2018.Item("CastkaVydej") = CSng(TextBoxVydej3.Text)
            RadekPlatby2018.Item("Datum") = CDate(TextBoxDatum.Text)
            RadekPlatby2018.Item("PlatilPrevzal") = Mid(LabelLegitimace.Text + ", " + LabelClen.Text, 1, 49)
            If CheckBox3.Checked = True Then
                RadekPlatby2018.Item("Hotovost") = True
            Else
                RadekPlatby2018.Item("Hotovost") = False
            End If
            RadekPlatby2018.Item("Doklad") = TextBoxDoklad.Text
            CookieDatasetPlatby2018.Tables("Platby" & CStr(Letopocet)).Rows.Add(RadekPlatby2018)
            Try
                AdapterPlatby2018.Update(CookieDatasetPlatby2018, "Platby" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby ze třetího řádku!" + Chr(13) + ex.ToString)
            End Try
        End If

        ' In row 4 the receipt number is set before the cash flag. The order of column assignments
        ' does not change the inserted row.
        If Trim(ComboBoxText4.Text) <> "---" Then
            'dosud jen ve vlastní platbě, bez integritní tabulky
            Dim AdapterPlatby2019 As OleDbDataAdapter

            AdapterPlatby2019 = New OleDbDataAdapter("SELECT * FROM Platby" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim CookieDatasetPlatby2019 As New DataSet
            AdapterPlatby2019.Fill(CookieDatasetPlatby2019, "Platby" & CStr(Letopocet)) 'načtení dat z datasetu

            Dim VlozViewPlatby2019 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPlatby2019)
            Dim RadekPlatby2019 As DataRow = CookieDatasetPlatby2019.Tables("Platby" & CStr(Letopocet)).NewRow()
            RadekPlatby2019.Item("IDClena") = LabelLegitimace.Text
            RadekPlatby2019.Item("TextPopis") = ComboBoxText4.Text
            RadekPlatby2019.Item("CastkaPrijem") = CSng(TextBoxPrijem4.Text)
            RadekPlatby2019.Item("CastkaVydej") = CSng(TextBoxVydej4.Text)
            RadekPlatby2019.Item("Datum") = CDate(TextBoxDatum.Text)
            RadekPlatby2019.Item("PlatilPrevzal") = Mid(LabelLegitimace.Text + ", " + LabelClen.Text, 1, 49)
            RadekPlatby2019.Item("Doklad") = TextBoxDoklad.Text
            If CheckBox4.Checked = True Then
                RadekPlatby2019.Item("Hotovost") = True
            Else
                RadekPlatby2019.Item("Hotovost") = False
            End If
            CookieDatasetPlatby2019.Tables("Platby" & CStr(Letopocet)).Rows.Add(RadekPlatby2019)
            Try
                AdapterPlatby2019.Update(CookieDatasetPlatby2019, "Platby" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby ze čtvrtého řádku!" + Chr(13) + ex.ToString)
            End Try
        End If

        ' Payment row 5 uses ComboBoxText5, its amount boxes and CheckBox5.
        If Trim(ComboBoxText5.Text) <> "---" Then
            'dosud jen ve vlastní platbě, bez integritní tabulky
            Dim AdapterPlatby2020 As OleDbDataAdapter

            AdapterPlatby2020 = New OleDbDataAdapter("SELECT * FROM Platby" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim CookieDatasetPlatby2020 As New DataSet
            AdapterPlatby2020.Fill(CookieDatasetPlatby2020, "Platby" & CStr(Letopocet)) 'načtení dat z datasetu

            Dim VlozViewPlatby2020 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPlatby2020)
            Dim RadekPlatby2020 As DataRow = CookieDatasetPlatby2020.Tables("Platby" & CStr(Letopocet)).NewRow()
            RadekPlatby2020.Item("IDClena") = LabelLegitimace.Text
            RadekPlatby2020.Item("TextPopis") = ComboBoxText5.Text
            RadekPlatby2020.Item("CastkaPrijem") = CSng(TextBoxPrijem5.Text)
            RadekPlatby2020.Item("CastkaVydej") = CSng(TextBoxVydej5.Text)
            RadekPlatby2020.Item("Datum") = CDate(TextBoxDatum.Text)
            RadekPlatby2020.Item("PlatilPrevzal") = Mid(LabelLegitimace.Text + ", " + LabelClen.Text, 1, 49)
            If CheckBox5.Checked = True Then
                RadekPlatby2020.Item("Hotovost") = True
            Else
                RadekPlatby2020.Item("Hotovost") = False
            End If
            RadekPlatby2020.Item("Doklad") = TextBoxDoklad.Text
            CookieDatasetPlatby2020.Tables("Platby" & CStr(Letopocet)).Rows.Add(RadekPlatby2020)
            Try
                AdapterPlatby2020.Update(CookieDatasetPlatby2020, "Platby" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby z pátého řádku!" + Chr(13) + ex.ToString)
            End Try
        End If

        ' Payment row 6 is the last payment written before the membership-fee update.
        If Trim(ComboBoxText6.Text) <> "---" Then
            'dosud jen ve vlastní platbě, bez integritní tabulky
            Dim AdapterPlatby2021 As OleDbDataAdapter

            AdapterPlatby2021 = New OleDbDataAdapter("SELECT * FROM Platby" & CStr(Letopocet), ConnectionZpracovaneKupony)
            Dim CookieDatasetPlatby2021 As New DataSet
            AdapterPlatby2021.Fill(CookieDatasetPlatby2021, "Platby" & CStr(Letopocet)) 'načtení dat z datasetu

            Dim VlozViewPlatby2021 As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterPlatby2021)
            Dim RadekPlatby2021 As DataRow = CookieDatasetPlatby2021.Tables("Platby" & CStr(Letopocet)).NewRow()
            RadekPlatby2021.Item("IDClena") = LabelLegitimace.Text
            RadekPlatby2021.Item("TextPopis") = ComboBoxText6.Text
            RadekPlatby2021.Item("CastkaPrijem") = CSng(TextBoxPrijem6.Text)
            RadekPlatby2021.Item("CastkaVydej") = CSng(TextBoxVydej6.Text)
            RadekPlatby2021.Item("Datum") = CDate(TextBoxDatum.Text)
            RadekPlatby2021.Item("PlatilPrevzal") = Mid(LabelLegitimace.Text + ", " + LabelClen.Text, 1, 49)
            If CheckBox6.Checked = True Then
                RadekPlatby2021.Item("Hotovost") = True
            Else
                RadekPlatby2021.Item("Hotovost") = False
            End If
            RadekPlatby2021.Item("Doklad") = TextBoxDoklad.Text
            CookieDatasetPlatby2021.Tables("Platby" & CStr(Letopocet)).Rows.Add(RadekPlatby2021)
            Try
                AdapterPlatby2021.Update(CookieDatasetPlatby2021, "Platby" & CStr(Letopocet))
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam platby ze šestého řádku!" + Chr(13) + ex.ToString)
            End Try
        End If

        'pokud byly zaplaceny členské příspěvky, uvést to v tabulce členů
        If CheckBoxPrispevky.Checked = True Then
            Dim AdapterZnamky As OleDbDataAdapter

            ' The member is looked up in Cleni by HledanyClenID, inserted as a bare number. Only
            ' the first returned row is changed below.
            AdapterZnamky = New OleDbDataAdapter("SELECT * FROM Cleni WHERE Legitimace = " + CStr(HledanyClenID), ConnectionZpracovaneKupony)
            Dim CookieDatasetZnamky As New DataSet
            AdapterZnamky.Fill(CookieDatasetZnamky, "Cleni") 'načtení dat z datasetu
            Dim VlozViewZnamky As OleDbCommandBuilder = New OleDbCommandBuilder(AdapterZnamky)

            ' The processing year picks the fee column Znamka<year>, from 2014 to 2020. For any
            ' other year no column is set, so the following Update finds no change to send.
            Select Case Letopocet
                Case 2014
                    CookieDatasetZnamky.Tables("Cleni").Rows(0).Item("Znamka2014") = True
                Case 2015
                    CookieDatasetZnamky.Tables("Cleni").Rows(0).Item("Znamka2015") = True
                Case 2016
                    CookieDatasetZnamky.Tables("Cleni").Rows(0).Item("Znamka2016") = True
                Case 2017
                    CookieDatasetZnamky.Tables("Cleni").Rows(0).Item("Znamka2017") = True
                Case 2018
                    CookieDatasetZnamky.Tables("Cleni").Rows(0).Item("Znamka2018") = True
                Case 2019
                    CookieDatasetZnamky.Tables("Cleni").Rows(0).Item("Znamka2019") = True
                Case 2020
                    CookieDatasetZnamky.Tables("Cleni").Rows(0).Item("Znamka2020") = True
            End Select
            Try
                ' Here Update sends an UPDATE for the changed row instead of an INSERT. The
                ' command builder derives it from the Cleni query.
                AdapterZnamky.Update(CookieDatasetZnamky, "Cleni")
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit záznam členských příspěvků!" + Chr(13) + ex.ToString)
            End Try
        End If

        ' This message appears once the method gets this far, even if a work-hour, payment or fee
        ' write failed and was only reported.
        MsgBox("Hotovo!")

        If Pocet > 0 Then
            ' The receipt can be printed only when payments were saved. CisloSestavy is set before
            ' the modal TiskoveSestavy dialog opens, and the dialog is closed once ShowDialog
            ' returns.
            If MsgBox("Vytisknout platební doklad č. " + HledanaPlatba + "?", vbYesNo) = vbYes Then
                CisloSestavy = 603
                TiskoveSestavy.ShowDialog()
                TiskoveSestavy.Close()
            End If
        End If

        'a tisk povolenek, pokud se týkají přímo tisknoucího zařízení
        If PotisknoutPovolenky > 0 And CheckBoxPotiskPovolenek.Checked = True Then
            ' The permit print dialog opens only when a coupon was entered and the permit-printing
            ' box is ticked. Both conditions are evaluated because And does not short-circuit.
            PotiskPovolenek.ShowDialog()
            PotiskPovolenek.Close()
        End If

        ' Close does not end the method, so the lines below still run after this form is closed.
        ' They show ZpracovaniDat and the member card list again.
        Me.Close() 'zavření okna
        Me.Close()
        'otevření okna se zpracováním údajů člena
        ZpracovaniDat.Show()
        'vyrovnávací paměť Windows
        Application.DoEvents()
        ' After DoEvents has let pending window messages run, KartyClenu is shown again.
        KartyClenu.Show()

        ' Restoring PoziceKarty returns the card list to the record it showed before this form
        ' opened.
        KartyClenu.CleniBindingSource.Position = PoziceKarty

    End Sub


End Class
