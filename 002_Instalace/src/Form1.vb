''' <summary>
''' Installs the Ryby15 application files into a new folder on a drive the user picks. On load, the
''' form fills the drive list and starts a status log. The install button checks the drive and
''' folder, then creates the folder. It then copies eleven files one by one from the installer's
''' source folder. Each copy adds a success or error line to the log and increments a shared failure
''' count. The process ends only when every copy succeeded. The second button simply ends the
''' program.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each entry is a drive root that already ends in a backslash, such as "D:\". This is why
        ' the folder name is later appended without a separator.
        Dim Drives() As String = IO.Directory.GetLogicalDrives
        Dim X As Long
        For X = Drives.GetLowerBound(0) To Drives.GetUpperBound(0)
            ComboBox1.Items.Add(Drives(X))
        Next
        ' Each install step appends one CRLF-terminated line after this one, so the box reads as a
        ' running log.
        TextBox2.Text = "Stav instalace - připraveno!" & vbCrLf
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Kazda As String
        Dim sk As Integer

        ' An empty drive text stops the handler before anything is touched on disk.
        If ComboBox1.Text = "" Then
            MsgBox("Je třeba zvolit disk, na který bude aplikace instalována!")
            Exit Sub
        End If
        ' The match ignores case and a missing trailing backslash.
        If UCase(ComboBox1.Text.TrimEnd("\"c)) = "C:" Then
            ' Answering No returns before any folder is created, so declining leaves the disk
            ' unchanged.
            If MsgBox("V případě instalace na stejný disk, na jakém máte naistalovaný operační systém, může dojít k potížím spojeným se zabezpečením operačního systému. Doporučuji provést instalaci na jiný HDD! Pokračovat v instalci na disk C:\ ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        End If

        ' For example, drive "D:\" and folder "Ryby" give "D:\Ryby". An empty folder box gives
        ' just "D:\", which always exists and is refused by the next check.
        Kazda = ComboBox1.Text & TextBox1.Text

        ' The install only ever writes into a folder it has just created. Because of this, none of
        ' the copied files can overwrite existing ones.
        If IO.Directory.Exists(Kazda) Then
            MsgBox("Zvolená složka na zvoleném disku již existuje!" & vbNewLine & "Je třeba zvolit jinou cestu (adresu) pro instalaci!")
            Exit Sub
        End If

        Try
            ' Any failure here stops the handler before the buttons are disabled or any copy is
            ' attempted. Examples are an unready drive or invalid characters in the folder name.
            MkDir(Kazda)
        Catch ex As Exception
            MsgBox("Nepodařilo se založit požadovanou složku!")
            Exit Sub
        End Try

        ' From here on, both buttons stay disabled for the rest of the handler.
        Button1.Enabled = False
        Button2.Enabled = False
        ' Counts failed files. Each of the eleven copy blocks adds at most one, so the value
        ' ranges from 0 to 11.
        sk = 0

        ' The files are taken from the installer's own folder, wherever the installer was started
        ' from; only where Ryby15.exe is not there, from the working directory.
        Dim Zdroj As String = Application.StartupPath
        If Not IO.File.Exists(IO.Path.Combine(Zdroj, "Ryby15.exe")) Then Zdroj = CurDir()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "Ryby15.exe"), Kazda & "\Ryby15.exe")
            ' Setting the normal attribute clears read-only and similar flags a copied file may
            ' carry from its source medium.
            SetAttr(Kazda & "\Ryby15.exe", vbNormal)
            TextBox2.Text = TextBox2.Text & "Ryby15.exe - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            ' This catch covers both the copy and the attribute change. A file that copied but
            ' could not be reset is still logged and counted as an error.
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "Ryby15.exe - CHYBA!" & vbCrLf
        End Try
        ' The handler blocks the UI thread until it finishes, so without this repaint the log
        ' would only appear at the end.
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "Prevod14do15.exe"), Kazda & "\Prevod14do15.exe")
            SetAttr(Kazda & "\Prevod14do15.exe", vbNormal)
            TextBox2.Text = TextBox2.Text & "Prevod14do15.exe - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "Prevod14do15.exe - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "Microsoft.VisualBasic.PowerPacks.Vs.dll"), Kazda & "\Microsoft.VisualBasic.PowerPacks.Vs.dll")
            SetAttr(Kazda & "\Microsoft.VisualBasic.PowerPacks.Vs.dll", vbNormal)
            TextBox2.Text = TextBox2.Text & "Microsoft.VisualBasic.PowerPacks.Vs.dll - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "Microsoft.VisualBasic.PowerPacks.Vs.dll - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "Ryby15.exe.config"), Kazda & "\Ryby15.exe.config")
            SetAttr(Kazda & "\Ryby15.exe.config", vbNormal)
            TextBox2.Text = TextBox2.Text & "Ryby15.exe.config - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "Ryby15.exe.config - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "Manual.pdf"), Kazda & "\Manual.pdf")
            SetAttr(Kazda & "\Manual.pdf", vbNormal)
            TextBox2.Text = TextBox2.Text & "Manual.pdf - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "Manual.pdf - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            ' The database files follow the same pattern. A failure here does not stop the
            ' remaining copies.
            FileCopy(IO.Path.Combine(Zdroj, "Data15.mdb"), Kazda & "\Data15.mdb")
            SetAttr(Kazda & "\Data15.mdb", vbNormal)
            TextBox2.Text = TextBox2.Text & "Data15.mdb - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "Data15.mdb - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "ExportUSO.mdb"), Kazda & "\ExportUSO.mdb")
            SetAttr(Kazda & "\ExportUSO.mdb", vbNormal)
            TextBox2.Text = TextBox2.Text & "ExportUSO.mdb - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "ExportUSO.mdb - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "ExportDoMO.mdb"), Kazda & "\ExportDoMO.mdb")
            SetAttr(Kazda & "\ExportDoMO.mdb", vbNormal)
            TextBox2.Text = TextBox2.Text & "ExportDoMO.mdb - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "ExportDoMO.mdb - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "VzorSumareCRS.mdb"), Kazda & "\VzorSumareCRS.mdb")
            SetAttr(Kazda & "\VzorSumareCRS.mdb", vbNormal)
            TextBox2.Text = TextBox2.Text & "VzorSumareCRS.mdb - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "VzorSumareCRS.mdb - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            FileCopy(IO.Path.Combine(Zdroj, "Spire.Barcode.dll"), Kazda & "\Spire.Barcode.dll")
            SetAttr(Kazda & "\Spire.Barcode.dll", vbNormal)
            TextBox2.Text = TextBox2.Text & "Spire.Barcode.dll - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "Spire.Barcode.dll - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        Try
            ' This is the last of the eleven independent blocks. Every file is attempted whatever
            ' happened to the ones before it.
            FileCopy(IO.Path.Combine(Zdroj, "zxing.dll"), Kazda & "\zxing.dll")
            SetAttr(Kazda & "\zxing.dll", vbNormal)
            TextBox2.Text = TextBox2.Text & "zxing.dll - nainstalováno...!" & vbCrLf
        Catch ex As Exception
            sk = sk + 1
            TextBox2.Text = TextBox2.Text & "zxing.dll - CHYBA!" & vbCrLf
        End Try
        TextBox2.Refresh()

        ' Success requires all eleven copies. End then terminates the whole application at once,
        ' right after the message closes.
        If sk = 0 Then
            MsgBox("Intalace souborů aplikace Ryby15 byla úspěšně dokončena!" & vbNewLine & "Nyní podle manálu doinstalujte komponenty Framework 4 Full a Crystal Report Engine. Bez těchto komponent není možné aplikaci Ryby15 provozovat!")
            End
        Else
            ' Files already copied and the new folder are left in place.
            MsgBox("Některé z komponent se nepodařilo naistalovat!")
        End If

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Marking every key press as handled stops typed characters from reaching the log box.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The installer closes immediately without asking for confirmation.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
