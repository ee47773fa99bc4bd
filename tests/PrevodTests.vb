Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Prevod14do15

Public Class PrevodTests

    ' A version-14 database: an SQLite file with just the tables and columns the converter reads.
    Private Shared Function Verze14(ParamArray prikazy() As String) As String
        Dim soubor As String = Path.Combine(Path.GetTempPath(), "Data14-" & Guid.NewGuid().ToString("N") & ".mdb")
        For Each prikaz As String In prikazy
            Sql(soubor, prikaz)
        Next
        Return soubor
    End Function

    Private Const Karty As String = "CREATE TABLE Karty (ČísloLegitimace INT, Jméno TEXT, Adresa TEXT, Kontakt TEXT, ČlenOdRoku SMALLINT, " &
        "RodnéČíslo DATETIME, Profese TEXT, PlátceBrigád YESNO, Žena YESNO, Značka YESNO, LístekVydal TEXT, LístekČíslo TEXT, " &
        "LístekPlatnost TEXT, Skupina TEXT, StavČlenství TEXT, BrigádníOmezení TEXT, ČlenskéPříspěvky2014 TEXT, ČlenskéPříspěvky2015 TEXT, Poznámka TEXT)"

    Private Shared Function Karta(legitimace As Integer, jmeno As String, adresa As String, kontakt As String) As String
        Return "INSERT INTO Karty VALUES (" & legitimace & ", '" & jmeno & "', '" & adresa & "', '" & kontakt & "', 1990, '1970-05-01 00:00:00', " &
            "'zedník', 1, 0, 1, 'MěÚ Beroun', 'A123', '2020', 'A', 'člen', 'Žádné', 'A', 'N', 'pozn. " & legitimace & "')"
    End Function

    ' The program's start (My.Application's Startup): both databases through the file dialogs, then the cards.
    Private Shared Sub Start(dialogy As Dialogy)
        Dim aplikace As New Prevod14do15.My.MyApplication()
        GetType(WindowsFormsApplicationBase).GetMethod("OnStartup", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(aplikace, {New StartupEventArgs(New ReadOnlyCollection(Of String)({}))})
    End Sub

    <Fact>
    Public Sub PrevadiKartyClenu()
        NaUI(Sub()
                 Dim stara As String = Verze14(Karty, Karta(5, "Novák Jan, Ing., CSc.", "Lipová 12, Praha, 11000", "jan@novak.cz, 777123456"),
                                               Karta(7, "Dvořák Petr", "Polní 3, Brno", "608111222"), Karta(9, "Malá Eva", "Nová 1, Tábor", ""))
                 Dim data15 As String = NovaData15()
                 PosledniKarta = 0
                 Dim videne As New List(Of String)
                 Dim rozdeleno() As String = Nothing
                 For Each kolo As Integer In {1, 2}
                     Using dialogy As New Dialogy(stara, data15)
                         dialogy.JinyFormular = Sub(f)
                                                    Dim okno = DirectCast(f, FRMPrevodKaret)
                                                    videne.Add(okno.LabelLegitimace.Text)
                                                    If videne.Count = 1 Then
                                                        rozdeleno = {okno.TextBox1.Text, okno.TextBox2.Text, okno.TextBox3.Text, okno.TextBox4.Text, okno.TextBox7.Text,
                                                                     okno.TextBox8.Text, okno.TextBox9.Text, okno.TextBox10.Text, okno.TextBox11.Text, okno.TextBox12.Text}
                                                        okno.TextBox11.Text = "Praha 5"
                                                        okno.Button1.PerformClick()
                                                    Else
                                                        ' later, so that the question it asks is answered
                                                        Dim tlacitko As Button = If(videne.Count = 2, okno.Button2, okno.Button3)
                                                        okno.BeginInvoke(New MethodInvoker(AddressOf tlacitko.PerformClick))
                                                    End If
                                                End Sub
                         Start(dialogy)
                     End Using
                 Next
                 ' Saved card 5, skipped 7, stopped at 9; started again, it shows 9.
                 Assert.Equal({"5", "7", "9", "9"}, videne)
                 Assert.Equal({"Ing.", "Jan", "Novák", "CSc.", "jan@novak.cz", "777123456", "Lipová", "12", "Praha", "11000"}, rozdeleno)
                 Dim cleni As DataTable = Tabulka(data15, "SELECT Legitimace, TitulPred, Jmeno, Prijmeni, TitulZa, Email, Telefon, Ulice, CP, Mesto, PSC, DatumNarozeni, ClenOdRoku FROM Cleni")
                 Assert.Equal(1, cleni.Rows.Count)
                 Assert.Equal({5L, "Ing.", "Jan", "Novák", "CSc.", "jan@novak.cz", "777123456", "Lipová", "12", "Praha 5", 11000L, New Date(1970, 5, 1), 1990L},
                              cleni.Rows(0).ItemArray.Select(Function(h) If(TypeOf h Is Integer OrElse TypeOf h Is Short, CLng(h), h)).ToArray())
             End Sub)
    End Sub

End Class
