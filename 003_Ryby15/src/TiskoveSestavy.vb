Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Shows the report chosen by CisloSestavy. The rows come from the query that the calling form or
''' menu item prepared (SQLTisk..., SQLFiltrPrukazu, SQLPovolenky ...), the heading from PopisSestavy,
''' NadpisSestavy or PopisFiltruBrigad, whichever the caller sets.
''' </summary>
Public Class TiskoveSestavy

    Private Sub TiskoveSestavy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Spojeni As New OleDb.OleDbConnection
        Dim Prikaz As OleDb.OleDbDataAdapter
        Dim Tabulka As New DataTable
        Dim SQLSestavy As String = ""
        Dim Hodnota As String = Nothing
        Dim Nadpis As String = ""
        Dim Sestava As ReportDocument

        ' A number with a report class of its own gets it; every other number gets the plain
        ' report, which shows the same rows without a layout.
        Select Case CisloSestavy
            Case 101 : Sestava = New CRSeznamClenu
            Case 102 : Sestava = New CRSeznamClenuAdresy
            Case 103 : Sestava = New CRSeznamClenuKontakty
            Case 105 : Sestava = New CRSeznamClenuJubilea
            Case 107 : Sestava = New CRSeznamClenuData
            Case 150 : Sestava = New CRPrukazky
            Case 401, 402 : Sestava = New CRVydanePovolenky
            Case 501, 502 : Sestava = New CRSumarReviru
            Case 504 : Sestava = New CRUlovkyClenu
            Case 601, 602 : Sestava = New CRUzaverkaPlateb
            Case 710 : Sestava = New CRPrestupek
            Case 802 : Sestava = New CRUplnaSestavaMajetku
            Case 911 : Sestava = New CRZarybneni
            Case 1001 : Sestava = New CRVyznamenani
            Case Else : Sestava = New ReportDocument
        End Select

        Select Case CisloSestavy
            Case 101 To 108 'seznamy členů (FiltrTiskClenu, VolbaNesplnenychPovinnosti)
                SQLSestavy = SQLTiskClenu : Nadpis = PopisSestavy
            Case 130, 131, 150, 151, 152, 303 'štítky, průkazy a karta člena (FiltrPrukazu, KartyClenu)
                SQLSestavy = SQLFiltrPrukazu : Nadpis = PopisFiltruBrigad
            Case 301, 304 'přehled brigád, vysoké brigády
                SQLSestavy = SQLTiskBrigad : Nadpis = PopisFiltruBrigad
            Case 302 'sumář brigád dle pracovišť
                SQLSestavy = "SELECT Misto, SUM(Hodiny) AS HodinyCelkem FROM Brigady" & Letopocet & " GROUP BY Misto ORDER BY Misto"
            Case 401, 402 'vydané povolenky, nevrácené sumáře
                SQLSestavy = SQLPovolenky : Nadpis = PopisSestavy
            Case 420, 421 'potisk povolenky
                SQLSestavy = "SELECT * FROM Povolenky" & Letopocet & " WHERE Kupon = ?" : Hodnota = HledanaPovolenka
            Case 501, 502 'sumáře úlovků za revíry a podrevíry
                SQLSestavy = SQLTiskSumare : Nadpis = NadpisSestavy
            Case 503 'mimořádné úlovky
                SQLSestavy = SQLMimoradneUlovky : Nadpis = PopisSestavy
            Case 504 'úlovky členů
                SQLSestavy = "SELECT Cleni.Legitimace, Cleni.Prijmeni, Cleni.Jmeno, Ulovky" & Letopocet & ".* FROM Ulovky" & Letopocet & " INNER JOIN Cleni ON Ulovky" & Letopocet & ".IDClena = Cleni.Legitimace ORDER BY Cleni.Prijmeni, Cleni.Jmeno"
            Case 601, 602 'přehled a uzávěrka plateb
                SQLSestavy = SQLTiskPlatby : Nadpis = PopisSestavy
            Case 603 'platební doklad
                SQLSestavy = "SELECT * FROM Platby" & Letopocet & " WHERE Doklad = ?" : Hodnota = HledanaPlatba
            Case 701 'členové RS
                SQLSestavy = SQLTiskClenoveRS : Nadpis = PopisSestavy
            Case 702 'statistika kontrol RS
                SQLSestavy = SQLKontrolyRS : Nadpis = PopisSestavy
            Case 710 'přestupek
                SQLSestavy = SQLPrestupekTisk
            Case 801, 802, 803 'majetek
                SQLSestavy = SQLTiskMajetku : Nadpis = PopisSestavy
            Case 901, 921 'zarybňovací plán, přehled hospodaření
                SQLSestavy = SQLZarybnovaciPlan : Nadpis = PopisSestavy
            Case 911 'nasazení ryb
                SQLSestavy = SQLZarybneni : Nadpis = PopisSestavy
            Case 1001, 1010 'vyznamenání, kárná opatření
                SQLSestavy = SQLTiskHodnoceni : Nadpis = NadpisSestavy
            Case 2001 'kniha pošty
                SQLSestavy = SQLTiskKnihaPosty : Nadpis = NadpisSestavy
            Case 2011, 2012, 2013, 2014 'obálky
                SQLSestavy = SQLTiskAdresy
                Sestava.ReportDefinition.Sections(0).ReportObjects.Add(New TextObject("AdresaZpatecni", AdresaZpatecni))
        End Select

        Sestava.ReportDefinition.Sections(0).ReportObjects.Add(New TextObject("Nadpis", Nadpis))

        If SQLSestavy <> "" Then
            Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
            Prikaz = New OleDb.OleDbDataAdapter(SQLSestavy, Spojeni)
            If Hodnota IsNot Nothing Then Prikaz.SelectCommand.Parameters.AddWithValue("?", Hodnota)
            Try
                Prikaz.Fill(Tabulka)
            Catch ex As Exception
                MsgBox("Nepodařilo se načíst data tiskové sestavy!" & Chr(13) & ex.ToString)
            End Try
        End If

        Sestava.SetDataSource(Tabulka)
        CrystalReportViewer1.ReportSource = Sestava
    End Sub

End Class
