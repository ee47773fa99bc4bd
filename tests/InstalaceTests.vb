''' <summary>
''' Runs the installer form on the files the build put in its output folder, then checks what it
''' copies, logs and refuses. Instalator sets the working directory first, because the installer
''' copies from there. It then fills in the disk and folder and presses install, and each test reads
''' the log in TextBox2 and the messages Dialogy collected.
''' </summary>
Public Class InstalaceTests

    ' The installer copies from the working directory: the files the build gathered beside Instalace.exe.
    Private Shared Function Instalator(disk As String, slozka As String, dialogy As Dialogy) As Instalace.Form1
        ' Relative to SlozkaTestu: three levels up, then into the installer project's Debug
        ' output.
        Environment.CurrentDirectory = Path.GetFullPath(Path.Combine(SlozkaTestu, "../../../002_Instalace/src/bin/Debug"))
        Dim okno As New Instalace.Form1()
        okno.Show()
        Zpracuj()
        okno.ComboBox1.Text = disk
        okno.TextBox1.Text = slozka
        okno.Button1.PerformClick()
        Return okno
    End Function

    <Fact>
    Public Sub InstalujeDoNoveSlozky()
        NaUI(Sub()
                 ' Ends with "/" because the target is the disk and the folder joined, just as the
                 ' checks below build it with disk & "Ryby15/".
                 Dim disk As String = Path.Combine(Docasne, Guid.NewGuid().ToString("N")) & "/"
                 Directory.CreateDirectory(disk)
                 Using dialogy As New Dialogy()
                     Dim okno = Instalator(disk, "Ryby15", dialogy)
                     For Each soubor As String In {"Ryby15.exe", "Prevod14do15.exe", "Ryby15.exe.config", "Manual.pdf", "Data15.mdb", "ExportUSO.mdb", "zxing.dll"}
                         Assert.True(File.Exists(disk & "Ryby15/" & soubor), soubor)
                         Assert.Contains(soubor & " - nainstalováno...!", okno.TextBox2.Text)
                     Next
                     ' One component is expected to fail, and that single failure produces the one
                     ' summary message.
                     Assert.Contains("Spire.Barcode.dll - CHYBA!", okno.TextBox2.Text)
                     Assert.Equal({"Některé z komponent se nepodařilo naistalovat!"}, dialogy.Zpravy)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub OdmitnePrazdnyDisk()
        NaUI(Sub()
                 Using dialogy As New Dialogy()
                     Instalator("", "Ryby15", dialogy)
                     Assert.Equal({"Je třeba zvolit disk, na který bude aplikace instalována!"}, dialogy.Zpravy)
                     ' A relative path, so this checks the working directory that Instalator set.
                     Assert.False(Directory.Exists("Ryby15"))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub OdmitneExistujiciSlozku()
        NaUI(Sub()
                 Dim disk As String = Docasne & "/"
                 Dim slozka As String = Guid.NewGuid().ToString("N")
                 Directory.CreateDirectory(disk & slozka)
                 Using dialogy As New Dialogy()
                     Instalator(disk, slozka, dialogy)
                     Assert.Single(dialogy.Zpravy)
                     Assert.StartsWith("Zvolená složka na zvoleném disku již existuje!", dialogy.Zpravy(0))
                     ' The existing folder stays empty, so the installer refused before copying
                     ' anything.
                     Assert.Empty(Directory.GetFileSystemEntries(disk & slozka))
                 End Using
             End Sub)
    End Sub

End Class
