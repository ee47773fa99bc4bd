Module Module1

    ' Databáze: stará verze 14 (zdroj) a Data15.mdb (cíl)
    Public AdresaCleni As String
    Public AdresaData15 As String

    ' Převod karet členů: -1 žádná další karta, 0 ukončit převod, 1 otevřít další kartu
    Public ZnovuOtevrit As Integer
    Public PosledniKarta As Long

End Module
