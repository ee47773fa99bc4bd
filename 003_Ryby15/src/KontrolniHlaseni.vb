' Builds a yearly control report for one licence number and year. On load it runs five COUNT
' queries against a Jet/Access database, shows each count in a label, and joins the licence
' number, the year, the counts and their sum into a string of digits. Each digit is then swapped
' for a random character from its own set, and the result is written to a .hus file named after
' the licence and the year. The year in Letopocet is appended to table and column names, and the
' database path comes from AdresaDatabaze.
Imports System.Data.OleDb

Public Class KontrolniHlaseni

    Private Sub KontrolniHlaseni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LblMO.Text = LicenceCisloMO
        LblRok.Text = Letopocet

        'datovy adapter pro zjisteni poctu clenu daneho roku 
        Dim MyConnection As OleDb.OleDbConnection
        Dim MyDataAdapter As OleDb.OleDbDataAdapter
        MyConnection = New OleDb.OleDbConnection
        Dim NamespaceVbRyby As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim MestoDatabase As String = "Data Source = " & AdresaDatabaze
        MyConnection.ConnectionString = NamespaceVbRyby & MestoDatabase
        ' The year is appended to the column name, so each year has its own membership status
        ' column; only rows whose status equals 'Člen' are counted.
        MyDataAdapter = New OleDb.OleDbDataAdapter("SELECT COUNT(Legitimace) As Pocet FROM Cleni WHERE StavClenstvi" & Letopocet & " = 'Člen'", MyConnection)
        Dim MyDatatable As New DataTable
        ' Fill opens the closed connection itself and closes it again after reading, so none of
        ' the five queries needs an explicit Open.
        MyDataAdapter.Fill(MyDatatable)
        ' COUNT without GROUP BY always returns exactly one row, so Rows(0) exists; the string
        ' building below parses the count back from this label text.
        LblKarty.Text = MyDatatable.Rows(0).Item("Pocet")
        MyDatatable.Clear()

        MyDataAdapter = New OleDb.OleDbDataAdapter("SELECT COUNT(CisloRS) As Pocet FROM CiselnikRS", MyConnection)
        MyDatatable = New DataTable
        MyDataAdapter.Fill(MyDatatable)
        LblCleniRS.Text = MyDatatable.Rows(0).Item("Pocet")
        MyDatatable.Clear()

        ' Permits, catches and RS checks are stored in tables with the year appended to their
        ' names, so these counts cover only the selected year.
        MyDataAdapter = New OleDb.OleDbDataAdapter("SELECT COUNT(Kupon) As Pocet FROM Povolenky" & Letopocet, MyConnection)
        MyDatatable = New DataTable
        MyDataAdapter.Fill(MyDatatable)
        LblPovolenky.Text = MyDatatable.Rows(0).Item("Pocet")
        MyDatatable.Clear()

        MyDataAdapter = New OleDb.OleDbDataAdapter("SELECT COUNT(ID) As Pocet FROM Ulovky" & Letopocet, MyConnection)
        MyDatatable = New DataTable
        MyDataAdapter.Fill(MyDatatable)
        LblUlovky.Text = MyDatatable.Rows(0).Item("Pocet")
        MyDatatable.Clear()

        MyDataAdapter = New OleDb.OleDbDataAdapter("SELECT COUNT(ID) As Pocet FROM KontrolyRS" & Letopocet, MyConnection)
        MyDatatable = New DataTable
        MyDataAdapter.Fill(MyDatatable)
        LblKontroly.Text = MyDatatable.Rows(0).Item("Pocet")
        MyDatatable.Clear()


        'sestaveni kontrolniho retezce....
        Dim Pomocny_String As String
        ' The prefix is a zero, the licence number, a zero and the year; it is taken from the
        ' labels, so the file matches what the form shows.
        Pomocny_String = "0" & LblMO.Text & "0" & LblRok.Text

        ' Left-pads the members count to five digits, adding one zero for each threshold it falls
        ' below: 42 is below 10000, 1000 and 100, so it becomes 00042, and 7 becomes 00007.
        If CDbl(LblKarty.Text) < 10000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblKarty.Text) < 1000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblKarty.Text) < 100 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblKarty.Text) < 10 Then
            Pomocny_String = Pomocny_String & "0"
        End If

        Pomocny_String = Pomocny_String & LblKarty.Text

        ' The RS register count gets the same five-digit padding.
        If CDbl(LblCleniRS.Text) < 10000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblCleniRS.Text) < 1000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblCleniRS.Text) < 100 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblCleniRS.Text) < 10 Then
            Pomocny_String = Pomocny_String & "0"
        End If

        Pomocny_String = Pomocny_String & LblCleniRS.Text

        If CDbl(LblPovolenky.Text) < 10000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblPovolenky.Text) < 1000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblPovolenky.Text) < 100 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblPovolenky.Text) < 10 Then
            Pomocny_String = Pomocny_String & "0"
        End If

        Pomocny_String = Pomocny_String & LblPovolenky.Text

        If CDbl(LblUlovky.Text) < 10000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblUlovky.Text) < 1000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblUlovky.Text) < 100 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblUlovky.Text) < 10 Then
            Pomocny_String = Pomocny_String & "0"
        End If

        Pomocny_String = Pomocny_String & LblUlovky.Text

        If CDbl(LblKontroly.Text) < 10000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblKontroly.Text) < 1000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblKontroly.Text) < 100 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If CDbl(LblKontroly.Text) < 10 Then
            Pomocny_String = Pomocny_String & "0"
        End If

        Pomocny_String = Pomocny_String & LblKontroly.Text

        'kontrolni soucet -- zapis kontrolniho retezce
        Dim PomocnaHodnotaKontrola As Long
        ' The check value is the plain sum of the licence number, the year and all five counts,
        ' appended after the counts as one more field.
        PomocnaHodnotaKontrola = CLng(LblMO.Text) + CLng(LblRok.Text) + CLng(LblKarty.Text) + CLng(LblCleniRS.Text) + CLng(LblPovolenky.Text) + CLng(LblUlovky.Text) + CLng(LblKontroly.Text)

        ' Pads the sum to six digits, one more than the counts: 1234 is below 100000 and 10000,
        ' gains two zeros and is written as 001234.
        If PomocnaHodnotaKontrola < 100000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If PomocnaHodnotaKontrola < 10000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If PomocnaHodnotaKontrola < 1000 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If PomocnaHodnotaKontrola < 100 Then
            Pomocny_String = Pomocny_String & "0"
        End If
        If PomocnaHodnotaKontrola < 10 Then
            Pomocny_String = Pomocny_String & "0"
        End If

        Pomocny_String = Pomocny_String & PomocnaHodnotaKontrola

        ' Randomize seeds the Visual Basic Rnd generator; the characters below are picked by the
        ' separate Random instance Nahoda.
        Randomize()

        'sifra pro Kontrolniho retezec....
        Dim ZasifrovanyS As String
        Dim Generator As Integer
        Dim Sifra As String

        ZasifrovanyS = ""
        ' Mid is 1-based, so Generator walks the string from its first character to its last.
        For Generator = 1 To Len(Pomocny_String)
            ' Static keeps this one Random instance across loop passes instead of creating a new
            ' one for every character.
            Static Nahoda As New Random
            ' Each digit becomes one character picked at random from its own set. The ten sets
            ' share no character, so every output character points back to exactly one digit,
            ' while the same report comes out differently on each run.
            Select Case Mid(Pomocny_String, Generator, 1)
                Case "0" : Sifra = "CFGKOPRT" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "1" : Sifra = "ADI" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "2" : Sifra = "BEL" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "3" : Sifra = "HJZ" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "4" : Sifra = "MSX" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "5" : Sifra = "NQV" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "6" : Sifra = "179" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "7" : Sifra = "258" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "8" : Sifra = "036" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

                Case "9" : Sifra = "4UY" : ZasifrovanyS = ZasifrovanyS & Sifra.Chars(Nahoda.Next(Sifra.Length))

            End Select
        Next Generator

        'ulozeni retezce do souboru .HUS
        Dim NazevSouboruS As String
        Dim soubor As IO.StreamWriter

        ' Cuts the final 11 characters from the executable path; the report name built from the
        ' licence number and the year is appended to what remains.
        NazevSouboruS = Mid(Application.ExecutablePath, 1, (Len(Application.ExecutablePath) - 11))
        NazevSouboruS = NazevSouboruS & "/Hlaseni-" & LblMO.Text & "-" & LblRok.Text & ".hus"

        ' If the file cannot be created or written, a message box reports it, and the form still
        ' opens with its counts shown.
        Try
            soubor = New IO.StreamWriter(NazevSouboruS)
            soubor.Write(ZasifrovanyS)
            soubor.Close()
        Catch ex As Exception
            MsgBox("Nepodařilo se zapsat soubor Hlášení!")
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The message appears after the form has closed. Its file name comes from the same globals
        ' that filled LblMO and LblRok, so it matches the name written on load.
        Me.Close()
        MsgBox("Soubor Hlaseni-" & LicenceCisloMO & "-" & Letopocet & ".hus naleznete ve složce programu Ryby15." & vbCrLf & "Odešlete ho na ÚS Ostrava!")
    End Sub
End Class
