Imports System.IO
Imports System.IO.Compression

Public Class VolbaDatabaze
    ''' <summary>
    ''' Ends the whole process at once through End, without closing other forms first.
    ''' </summary>
    Private Sub KonecToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KonecToolStripMenuItem.Click
        End
    End Sub
    ''' <summary>
    ''' Overwrites every licence global with fixed demo values. It is called both when the licence
    ''' file fails to parse and when its checksum does not match, so afterwards the rest of the
    ''' program sees a single demo licence.
    ''' </summary>
    Private Sub NactiDemo()
        LicenceUzivatel = "Demoverze"
        LicenceCislo = 0
        LicenceCisloMO = 0
        LicencePocetClenuMO = 10
        LicenceRokPlatnosti = 2014
        LicenceDatum = CDate("1.1.2014")
        MaxLetopocet = 2014
        MsgBox("Demoverzi lze testovat pouze v rámci roku 2014!")
    End Sub
    ''' <summary>
    ''' Unpacks a GZip file next to itself. The decompress stream wraps the already opened source
    ''' stream, so the nested Using blocks release the decompressor before the output file and the
    ''' source.
    ''' </summary>
    Private Sub Decompress(ByVal fileToDecompress As FileInfo)
        ' Open the stream and get the original file name
        Using originalFileStream As FileStream = fileToDecompress.OpenRead()
            Dim currentFileName As String = fileToDecompress.FullName
            ' Drops only the last extension, e.g. "Aktualizator.exe.gz" minus ".gz" gives
            ' "Aktualizator.exe".
            Dim newFileName As String = currentFileName.Remove(currentFileName.Length - fileToDecompress.Extension.Length)

            'create new file stream and set up decompression stream
            Using decompressedFileStream As FileStream = File.Create(newFileName)
                Using decompressionStream As GZipStream = New GZipStream(originalFileStream, CompressionMode.Decompress)
                    Try
                        'copy from the decompression stream into the decompressed file stream
                        decompressionStream.CopyTo(decompressedFileStream)
                    Catch ex As Exception
                        ' The output file must be closed before File.Delete can remove the partial
                        ' file. Throw then passes the error to the caller, whose Catch reports it.
                        decompressedFileStream.Close()
                        File.Delete(newFileName)
                        Throw
                    End Try

                End Using
            End Using
        End Using
    End Sub
    Private Sub OverAktualizaci()
        ' Drops the last 10 characters of the executable path. The result is the program folder
        ' with its trailing backslash only when the executable's file name is exactly 10
        ' characters long.
        Dim SADBA As String = Mid(Application.ExecutablePath, 1, Len(Application.ExecutablePath) - 10)

        'načti verzi souboru

        Dim VerzeTemp As Integer
        Dim Server As System.IO.DirectoryInfo

        ' Removes any earlier copy, so the existence check after the download reflects this run. A
        ' failed delete is ignored.
        If System.IO.File.Exists(SADBA & "verze.txt") = True Then
            Try
                System.IO.File.Delete(SADBA & "verze.txt")
            Catch ex As Exception

            End Try
        End If

        Try
            My.Computer.Network.DownloadFile("https://www.updates.example/podpora/verze.txt", SADBA & "verze.txt")
        Catch ex As Exception
            MsgBox("Nepodařilo se zjistit, zda na internetu existuje novější verze programu." & vbCr & "Pro ověření dostupnosti nové aktualizace připojte váš počítač  k internetu a program znovu spuťte!")
            Exit Sub
        End Try

        If System.IO.File.Exists(SADBA & "verze.txt") = True Then
            Dim objreader As System.IO.StreamReader
            objreader = New System.IO.StreamReader(SADBA & "verze.txt")
            Dim Radek As String = objreader.ReadToEnd
            objreader.Close()
            Try
                ' Takes the text after the first dot and converts it implicitly to Integer, e.g.
                ' "1.40" gives "40", which gives 40. With no dot, InStr returns 0 and the whole
                ' text is converted. Text that is not a number throws and yields 0, which never
                ' exceeds the current version.
                VerzeTemp = Mid(Radek, InStr(1, Radek, ".") + 1)
            Catch ex As Exception
                MsgBox("Nepodařilo se zjistit, zda neexistuje novější verze programu...")
                VerzeTemp = 0
            End Try
        Else
            MsgBox("Nepodařilo se zjistit, zda neexistuje novější verze programu...")
            VerzeTemp = 0
        End If


        If VerzeTemp > VerzeProgramu Then '''''''''''''''''' OTEVŘENI OKNA ZADANI DAT

            ' Clears a leftover archive so DownloadFile can write a fresh one.
            If System.IO.File.Exists(SADBA & "Aktualizator.exe.gz") = True Then
                Try
                    System.IO.File.Delete(SADBA & "Aktualizator.exe.gz")
                Catch ex As Exception

                End Try
            End If

            Try
                My.Computer.Network.DownloadFile("https://www.updates.example/podpora/Aktualizator.exe.gz", SADBA & "Aktualizator.exe.gz")
            Catch ex As Exception
                MsgBox("Nepodařilo se stáhnout aktuálizátor programu...." & vbCr & ex.ToString)
                Exit Sub
            End Try

            Server = New System.IO.DirectoryInfo(SADBA)

            Dim oFile As System.IO.FileInfo
            Try
                ' The exact file name matches at most this one archive. Any exception from
                ' Decompress lands in the Catch below.
                For Each oFile In Server.GetFiles("Aktualizator.exe.gz")
                    Decompress(oFile)
                Next
            Catch ex As Exception
                MsgBox("Nepodařilo se rozbalit aktuálizátor programu...." & vbCr & ex.ToString)
                Exit Sub
            End Try

            If System.IO.File.Exists(SADBA & "Aktualizator.exe.gz") = True Then
                Try
                    System.IO.File.Delete(SADBA & "Aktualizator.exe.gz")
                Catch ex As Exception

                End Try
            End If

            ' The form is closed and the extracted updater started, then End stops this process,
            ' so nothing after this point runs.
            Me.Close()
            System.Diagnostics.Process.Start(SADBA & "Aktualizator.exe")
            End
        End If ''''''''''''''''' KONEC načtení

    End Sub
    ''' <summary>
    ''' VerzeProgramu must be set before OverAktualizaci compares against it. The licence is read
    ''' only after the update check returns, which happens only when no update is started.
    ''' </summary>
    Private Sub VolbaDatabaze_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        VerzeProgramu = 39
        OverAktualizaci()

        'načtení licence
        Try
            AdresaLicence = "F:\Licence.15"
            AdresaLicence = Mid(Application.ExecutablePath, 1, Len(Application.ExecutablePath) - 10) & "Licence.15"
            Dim SR As StreamReader = My.Computer.FileSystem.OpenTextFileReader(AdresaLicence)
            Dim Radek As String = SR.ReadLine

            ' Fixed-width fields by character position: 1–5, 6–9, 10–14, 15–18, 19–28 and 29–70,
            ' with 71–85 holding the checksum digits. Implicit conversion of a non-numeric field
            ' throws and leads to demo mode.
            LicenceCislo = Mid(Radek, 1, 5)
            LicenceCisloMO = Mid(Radek, 6, 4)
            LicencePocetClenuMO = Mid(Radek, 10, 5)
            LicenceRokPlatnosti = Mid(Radek, 15, 4)
            MaxLetopocet = LicenceRokPlatnosti
            LicenceDatum = Mid(Radek, 19, 10)
            LicenceUzivatel = Trim(Mid(Radek, 29, 42))

            ' Mid from position 8 skips the 7 characters of the prefix and its following space,
            ' and keeps the rest of the name.
            If InStr(1, LicenceUzivatel, "ČRS MO") = 1 Then LicenceUzivatel = "ČRS, z.s., MO " & Mid(LicenceUzivatel, 8) ' nahrazuje název ČRS LO
            If InStr(1, LicenceUzivatel, "MRS MO") = 1 Then LicenceUzivatel = "MRS, z.s., MO " & Mid(LicenceUzivatel, 8) ' nahrazuje název ČRS LO
            ' výpočet kontrolního součtu
            ' nejprve složím radek z Ascii kodů
            Dim Pom As String = ""
            Dim AsciiRadek As Long = 0
            ' Sums the character codes of every character except the last 15, which on a full
            ' 85-character line are exactly the checksum characters.
            For p = 1 To Len(Radek) - 15
                AsciiRadek = AsciiRadek + Asc(Mid$(Radek, p, 1))
            Next p
            ' vytvoření dalšího řádku pro číselný součet
            For J = 71 To 85
                ' Maps each checksum character to a base-3 digit. A character in none of the lists
                ' adds no digit, so Pom ends up shorter than 15. CInt of the empty Mid result then
                ' throws and the Catch selects demo mode.
                Select Case Mid$(Radek, J, 1)
                    Case "2", "4", "A", "G", "J", "K", "L", "O", "S", "Y"
                        Pom = Pom & "0"
                    Case "0", "3", "5", "8", "B", "C", "D", "E", "X", "Z"
                        Pom = Pom & "1"
                    Case "1", "6", "7", "9", "F", "H", "I", "P", "Q", "R"
                        Pom = Pom & "2"
                End Select
            Next J
            ' vypočet cisla v trojkove soustave
            Dim vysledek As Long = 0
            For u = 1 To 15
                ' Pom is read as a base-3 number with the first digit weighted 3^14. For example,
                ' "000000000000012" gives 1*3 + 2 = 5.
                vysledek = vysledek + (CInt(Mid$(Pom, u, 1)) * (3 ^ (15 - u)))
            Next u
            SR.Close()
            ' kontrola součtu
            If AsciiRadek <> vysledek Then
                NactiDemo()
            End If

        Catch ex As Exception
            NactiDemo()
        End Try

        ' Preselects the database stored beside the program.
        RadioButton1.Checked = True

    End Sub

    ''' <summary>
    ''' The first option uses Data15.mdb from the program folder. Otherwise the user picks an .mdb
    ''' file, and cancelling stops here. If the dialog throws, execution still continues and opens
    ''' Hlavni with whatever AdresaDatabaze held before.
    ''' </summary>
    Private Sub PřipojitDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PřipojitDataToolStripMenuItem.Click

        If RadioButton1.Checked = True Then
            AdresaDatabaze = "F:\Data15.mdb"
            AdresaDatabaze = Mid(Application.ExecutablePath, 1, Len(Application.ExecutablePath) - 10) & "Data15.mdb"
        Else
            Try
                OpenFileDialog1.FileName = ""
                OpenFileDialog1.Title = "Připojení databáze"
                OpenFileDialog1.Filter = "(*.mdb)|*.mdb"
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    AdresaDatabaze = OpenFileDialog1.FileName
                Else
                    MsgBox("Data nepřipojena - nelze pokračovat!")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Nepodařilo se otevřít databázi!" & vbCr & ex.ToString)
            End Try
        End If

        ' The form is hidden rather than closed, and VyhledaniParametru is reset before Hlavni
        ' opens.
        Me.Visible = False
        VyhledaniParametru = False
        Hlavni.Show()

    End Sub
End Class
