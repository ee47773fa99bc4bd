Imports System.Data.OleDb

Partial Public Class NahraniDat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies inspection rows for the year in Letopocet from the external file into the main file.
    ''' A row is copied only when no row in the main table has the same IDClena, Revir, Datum and
    ''' CisloRS.
    ''' </summary>
    Private Sub DoplnKontrolyRS()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim ChybejiciZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        ' The table name is the base name followed by Letopocet, so each call merges only that
        ' year's table. The table must exist under that name in both files.
        TabulkaInfo = "KontrolyRS" & Letopocet

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' conn1 reads the external file and conn2 reads the main file. So datapd1 and dats hold
        ' the main (target) table, and datapd2 and dt hold the external (source) rows.
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        ' The builder produces the INSERT that datapd1.Update needs. It takes the command text
        ' from datapd1's SELECT, so it must exist before the first Update.
        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        ' Every external row is checked against the whole main table, so the work grows with the
        ' product of the two row counts.
        For i = 0 To dt.Rows.Count - 1

            ChybejiciZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' These four columns decide whether two rows are the same record. Rows added in
                ' earlier passes are already in this table, so a duplicate inside the external
                ' file is added only once.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Revir") = dt.Rows(i).Item("Revir") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("CisloRS") = dt.Rows(i).Item("CisloRS") Then
                    ' Here 1 means a matching row already exists in the main table, and the
                    ' external row is skipped.
                    ChybejiciZaznam = 1
                    Exit For
                End If

            Next

            ' Only the listed columns are copied. Any other column in the new row is left unset.
            If ChybejiciZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("CisloRS") = dt.Rows(i).Item("CisloRS")
                dr("Datum") = dt.Rows(i).Item("Datum")
                dr("Revir") = dt.Rows(i).Item("Revir")
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    ' Each new row is saved on its own, so the count goes up only when that row's
                    ' Update succeeds. A failed row is not counted and the loop carries on with
                    ' the next one.
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception

                End Try
            End If

        Next

        ' Each routine adds its own line to TextBox1, so running several of them builds up a
        ' summary, one table per line.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Kontroly RS " & Letopocet & " - doplněno " & PridanychZaznamu & " záznamů"
        ' The merge runs on the form's thread, so Refresh makes the line appear now rather than
        ' when all the routines are done.
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies property rows. A row counts as present when the main table already has its
    ''' InventarniCislo.
    ''' </summary>
    Private Sub DoplnMajetek()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim ChybejiciZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        ' This table name has no year suffix, so all years share the same table in both files.
        TabulkaInfo = "Majetek"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            ChybejiciZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' InventarniCislo alone identifies a property record here.
                If dats.Tables(TabulkaInfo).Rows(j).Item("InventarniCislo") = dt.Rows(i).Item("InventarniCislo") Then
                    ChybejiciZaznam = 1
                    Exit For
                End If

            Next

            If ChybejiciZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("Nazev") = dt.Rows(i).Item("Nazev")
                dr("InventarniCislo") = dt.Rows(i).Item("InventarniCislo")
                dr("Skupina") = dt.Rows(i).Item("Skupina")
                dr("DatumPorizeni") = dt.Rows(i).Item("DatumPorizeni")
                dr("Kusu") = dt.Rows(i).Item("Kusu")
                dr("MernáJednotka") = dt.Rows(i).Item("MernáJednotka")
                dr("CenaZaJednotku") = dt.Rows(i).Item("CenaZaJednotku")
                dr("Osoba") = dt.Rows(i).Item("Osoba")
                dr("Misto") = dt.Rows(i).Item("Misto")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception

                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Majetek - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies notable catch rows. A row is copied only when no main row has the same IDClena, Ryba,
    ''' Hmotnost, Revir and Datum.
    ''' </summary>
    Private Sub DoplnMimoradneUlovky()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim ChybejiciZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "MimoradneUlovky"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            ChybejiciZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' Delka and Lovec are copied but are not part of the match, so rows that differ
                ' only in those columns count as the same catch.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Ryba") = dt.Rows(i).Item("Ryba") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Hmotnost") = dt.Rows(i).Item("Hmotnost") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Revir") = dt.Rows(i).Item("Revir") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") Then
                    ChybejiciZaznam = 1
                    Exit For
                End If

            Next

            If ChybejiciZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Ryba") = dt.Rows(i).Item("Ryba")
                dr("Hmotnost") = dt.Rows(i).Item("Hmotnost")
                dr("Delka") = dt.Rows(i).Item("Delka")
                dr("Lovec") = dt.Rows(i).Item("Lovec")
                dr("Revir") = dt.Rows(i).Item("Revir")
                dr("Datum") = dt.Rows(i).Item("Datum")
                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception

                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Mimořádné úlovky - doplneno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies member notes. A note is present when IDClena, Poznamka and Datum all match a main
    ''' row.
    ''' </summary>
    Private Sub DoplnPoznamky()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim ChybejiciZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "Poznamky"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            ChybejiciZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' The note text itself is part of the key, so two different notes for the same
                ' member on the same day are both kept.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Poznamka") = dt.Rows(i).Item("Poznamka") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") Then
                    ChybejiciZaznam = 1
                    Exit For
                End If

            Next

            If ChybejiciZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Datum") = dt.Rows(i).Item("Datum")
                dr("Poznamka") = dt.Rows(i).Item("Poznamka")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception

                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Poznamky k členům - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies the permits for the year in Letopocet. A permit is present when its Kupon is already
    ''' in the main table.
    ''' </summary>
    Private Sub DoplnPovolenky()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim ChybejiciZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        ' As with the inspections, the year in Letopocet picks which yearly permit table is
        ' merged.
        TabulkaInfo = "Povolenky" & Letopocet

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            ChybejiciZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' Kupon alone identifies a permit. A holder with several coupons gets one row for
                ' each coupon.
                If dats.Tables(TabulkaInfo).Rows(j).Item("Kupon") = dt.Rows(i).Item("Kupon") Then
                    ChybejiciZaznam = 1
                    Exit For
                End If

            Next

            If ChybejiciZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Drzitel") = dt.Rows(i).Item("Drzitel")
                dr("Kupon") = dt.Rows(i).Item("Kupon")
                dr("Legitimace") = dt.Rows(i).Item("Legitimace")
                dr("Adresa") = dt.Rows(i).Item("Adresa")
                dr("DatumNarozeni") = dt.Rows(i).Item("DatumNarozeni")
                dr("Vraceno") = dt.Rows(i).Item("Vraceno")
                dr("ListekCislo") = dt.Rows(i).Item("ListekCislo")
                dr("ListekVydal") = dt.Rows(i).Item("ListekVydal")
                dr("ListekPlatnost") = dt.Rows(i).Item("ListekPlatnost")
                dr("PovolenkuVydal") = dt.Rows(i).Item("PovolenkuVydal")
                dr("ZMO") = dt.Rows(i).Item("ZMO")
                dr("PlatnostOd") = dt.Rows(i).Item("PlatnostOd")
                dr("PlatnostDo") = dt.Rows(i).Item("PlatnostDo")
                dr("DatumVydani") = dt.Rows(i).Item("DatumVydani")
                dr("Host") = dt.Rows(i).Item("Host")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception

                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Povolenky " & Letopocet & " - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies offence rows. An offence is present when IDClena, Datum and Misto match a main row.
    ''' </summary>
    Private Sub DoplnPrestupky()

        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim ChybejiciZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "Prestupky"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            ChybejiciZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' Hodina is not part of the key, so two offences by one member on the same day at
                ' the same place count as one.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Misto") = dt.Rows(i).Item("Misto") Then
                    ChybejiciZaznam = 1
                    Exit For
                End If

            Next

            If ChybejiciZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Osoba") = dt.Rows(i).Item("Osoba")
                dr("Datum") = dt.Rows(i).Item("Datum")
                dr("Hodina") = dt.Rows(i).Item("Hodina")
                dr("Místo") = dt.Rows(i).Item("Místo")
                dr("Popis") = dt.Rows(i).Item("Popis")
                dr("SetreniNaMiste") = dt.Rows(i).Item("SetreniNaMiste")
                dr("DatumProjednani") = dt.Rows(i).Item("DatumProjednani")
                dr("ReseneiPoProjednani") = dt.Rows(i).Item("ReseneiPoProjednani")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception

                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Přestupky - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub


End Class
