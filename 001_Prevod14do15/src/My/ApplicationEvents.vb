Namespace My

    ' The following events are available for MyApplication:
    ' Startup: Raised when the application starts, before the startup form is created.
    ' Shutdown: Raised after all application forms are closed.  This event is not raised if the application terminates abnormally.
    ' UnhandledException: Raised if the application encounters an unhandled exception.
    ' StartupNextInstance: Raised when launching a single-instance application and the application is already active.
    ' NetworkAvailabilityChanged: Raised when the network connection is connected or disconnected.
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Asks for the old version-14 database and for the Data15.mdb to fill, then shows
        ''' FRMPrevodKaret card after card while it asks to go on (ZnovuOtevrit 1). The startup
        ''' form FRMPrevodDatAaCiselniku then converts the remaining data.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim OpenFileDialog1 As New System.Windows.Forms.OpenFileDialog

            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Databáze staré verze Ryby 14"
            OpenFileDialog1.Filter = "(*.mdb)|*.mdb"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                AdresaCleni = OpenFileDialog1.FileName
            Else
                MsgBox("Data nepřipojena - nelze pokračovat!")
                e.Cancel = True
                Exit Sub
            End If

            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Databáze Data15.mdb, do které se data převedou"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                AdresaData15 = OpenFileDialog1.FileName
            Else
                MsgBox("Data nepřipojena - nelze pokračovat!")
                e.Cancel = True
                Exit Sub
            End If

            'převod karet členů, dokud se má otevřít další karta
            Do
                Dim Karta As New FRMPrevodKaret
                Karta.ShowDialog()
            Loop While ZnovuOtevrit = 1
        End Sub

    End Class

End Namespace
