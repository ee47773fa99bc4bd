Imports System.Data.OleDb

Partial Public Class NahraniDat
    Inherits System.Windows.Forms.Form


#Region "Subs"

    ''' <summary>
    ''' Replaces the whole Majetek table in the current database with the rows of the same table in
    ''' the older one, then appends the loaded count to TextBox1. Both databases must contain a
    ''' table named Majetek with every column listed below.
    ''' </summary>
    Private Sub NahrajMajetek()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Majetek"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        ' Both files are opened with the Jet 4.0 provider, which reads .mdb files, so the older
        ' and the current database must both be in that format.
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        ' Fill runs whatever command the adapter holds, so this executes the DELETE. It opens and
        ' closes NovaDB itself and returns no rows, and the DataSet is discarded on the next line.
        ' TabulkaAktualni is concatenated into the SQL text, so it must stay a plain table name.
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        ' After the DELETE this returns no rows. It is kept for the column schema of the target
        ' table, which NewRow uses to build rows with that table's columns and types.
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        ' The older database is read only after the target table was emptied. A missing file or
        ' table throws here, nothing in this sub catches it, and Majetek is left empty in the
        ' current database.
        NovyAdapterPridejSelect.Fill(DataTable)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        ' Counts only rows whose Add and Update both succeed; for example, 120 source rows with 3
        ' rejected report 117. An empty source table leaves the target empty and reports 0.
        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            ' The new row has the columns of the current database's table, not the older one's. A
            ' column present only in the older table is never carried over.
            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            ' Only the columns listed here are copied, and any other column of the target row
            ' keeps its default value. Each name must exist in both tables exactly as written,
            ' including the accented MernáJednotka.
            Prazdny.Item("Nazev") = DataTable.Rows(Radek).Item("Nazev")
            Prazdny.Item("InventarniCislo") = DataTable.Rows(Radek).Item("InventarniCislo")
            Prazdny.Item("Skupina") = DataTable.Rows(Radek).Item("Skupina")
            Prazdny.Item("DatumPorizeni") = DataTable.Rows(Radek).Item("DatumPorizeni")
            Prazdny.Item("Kusu") = DataTable.Rows(Radek).Item("Kusu")
            Prazdny.Item("MernáJednotka") = DataTable.Rows(Radek).Item("MernáJednotka")
            Prazdny.Item("CenaZaJednotku") = DataTable.Rows(Radek).Item("CenaZaJednotku")
            Prazdny.Item("Osoba") = DataTable.Rows(Radek).Item("Osoba")
            Prazdny.Item("Misto") = DataTable.Rows(Radek).Item("Misto")

            ' Any exception from Add or Update is caught and discarded. That row is skipped
            ' without a message and not counted, and the loop goes on with the next row.
            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                ' Update sends only rows in the Added state, so here each call inserts the one new
                ' row, and on success marks it Unchanged so it is not sent again. A row whose
                ' INSERT fails keeps the Added state and stays in the table for every later Update
                ' call in this loop. The INSERT command comes from the OleDbCommandBuilder
                ' attached to AdapterVymazSelect. That builder must be created after
                ' AdapterVymazSelect is reassigned to the SELECT adapter, because the DELETE
                ' adapter is a different object.
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
            End Try
        Next

        ' Each call appends its own line, so over a run the box holds one line per loaded table.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Majetek" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        ' The subs run on the UI thread, and the form does not repaint until control returns to
        ' the message loop. Refresh shows each table's line as soon as it is written.
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for MimoradneUlovky. The target table is emptied first, then
    ''' filled row by row from the older database, and only successful inserts are counted.
    ''' </summary>
    Private Sub NahrajMimoradneUlovky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "MimoradneUlovky"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            ' IDClena is copied as stored, so each catch keeps the member ID it had in the older
            ' database.
            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Ryba") = DataTable.Rows(Radek).Item("Ryba")
            Prazdny.Item("Hmotnost") = DataTable.Rows(Radek).Item("Hmotnost")
            Prazdny.Item("Delka") = DataTable.Rows(Radek).Item("Delka")
            Prazdny.Item("Lovec") = DataTable.Rows(Radek).Item("Lovec")
            Prazdny.Item("Revir") = DataTable.Rows(Radek).Item("Revir")
            Prazdny.Item("Datum") = DataTable.Rows(Radek).Item("Datum")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Mimořádné úlovky" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for Poznamky.
    ''' </summary>
    Private Sub NahrajPoznamky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Poznamky"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            ' Only IDClena, Datum and Poznamka are copied; any other target column keeps its
            ' default.
            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Datum") = DataTable.Rows(Radek).Item("Datum")
            Prazdny.Item("Poznamka") = DataTable.Rows(Radek).Item("Poznamka")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Poznamky k členům" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for the yearly permit table, whose name is "Povolenky" followed
    ''' by Letopocet. A table with that exact name must exist in both databases, and only that
    ''' year's table is emptied and reloaded.
    ''' </summary>
    Private Sub NahrajPovolenky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Povolenky" & Letopocet

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Drzitel") = DataTable.Rows(Radek).Item("Drzitel")
            Prazdny.Item("Kupon") = DataTable.Rows(Radek).Item("Kupon")
            Prazdny.Item("Legitimace") = DataTable.Rows(Radek).Item("Legitimace")
            Prazdny.Item("Adresa") = DataTable.Rows(Radek).Item("Adresa")
            Prazdny.Item("DatumNarozeni") = DataTable.Rows(Radek).Item("DatumNarozeni")
            Prazdny.Item("Vraceno") = DataTable.Rows(Radek).Item("Vraceno")
            Prazdny.Item("ListekCislo") = DataTable.Rows(Radek).Item("ListekCislo")
            Prazdny.Item("ListekVydal") = DataTable.Rows(Radek).Item("ListekVydal")
            Prazdny.Item("ListekPlatnost") = DataTable.Rows(Radek).Item("ListekPlatnost")
            Prazdny.Item("PovolenkuVydal") = DataTable.Rows(Radek).Item("PovolenkuVydal")
            Prazdny.Item("ZMO") = DataTable.Rows(Radek).Item("ZMO")
            Prazdny.Item("PlatnostOd") = DataTable.Rows(Radek).Item("PlatnostOd")
            Prazdny.Item("PlatnostDo") = DataTable.Rows(Radek).Item("PlatnostDo")
            Prazdny.Item("DatumVydani") = DataTable.Rows(Radek).Item("DatumVydani")
            Prazdny.Item("Host") = DataTable.Rows(Radek).Item("Host")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
            End Try
        Next

        ' The year is part of the report line so the user can see which yearly table was loaded.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Povolenky " & CStr(Letopocet) & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for Prestupky.
    ''' </summary>
    Private Sub NahrajPrestupky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Prestupky"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Osoba") = DataTable.Rows(Radek).Item("Osoba")
            Prazdny.Item("Datum") = DataTable.Rows(Radek).Item("Datum")
            Prazdny.Item("Hodina") = DataTable.Rows(Radek).Item("Hodina")
            ' "Místo" with the accent and ReseneiPoProjednani must match the column names in both
            ' tables exactly as written.
            Prazdny.Item("Místo") = DataTable.Rows(Radek).Item("Místo")
            Prazdny.Item("Popis") = DataTable.Rows(Radek).Item("Popis")
            Prazdny.Item("SetreniNaMiste") = DataTable.Rows(Radek).Item("SetreniNaMiste")
            Prazdny.Item("DatumProjednani") = DataTable.Rows(Radek).Item("DatumProjednani")
            Prazdny.Item("ReseneiPoProjednani") = DataTable.Rows(Radek).Item("ReseneiPoProjednani")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Přestupky" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for the yearly catch table, named "Ulovky" followed by
    ''' Letopocet. Only that year's table is emptied and reloaded, and it must exist in both
    ''' databases.
    ''' </summary>
    Private Sub NahrajUlovky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Ulovky" & Letopocet

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Kupon") = DataTable.Rows(Radek).Item("Kupon")
            Prazdny.Item("Revir") = DataTable.Rows(Radek).Item("Revir")
            Prazdny.Item("Podrevir") = DataTable.Rows(Radek).Item("Podrevir")
            Prazdny.Item("Dochazky") = DataTable.Rows(Radek).Item("Dochazky")
            Prazdny.Item("KaprKS") = DataTable.Rows(Radek).Item("KaprKS")
            Prazdny.Item("KaprKG") = DataTable.Rows(Radek).Item("KaprKG")
            Prazdny.Item("LinKS") = DataTable.Rows(Radek).Item("LinKS")
            Prazdny.Item("LinKG") = DataTable.Rows(Radek).Item("LinKG")
            Prazdny.Item("CejnKS") = DataTable.Rows(Radek).Item("CejnKS")
            Prazdny.Item("CejnKG") = DataTable.Rows(Radek).Item("CejnKG")
            Prazdny.Item("TloustKS") = DataTable.Rows(Radek).Item("TloustKS")
            Prazdny.Item("TloustKG") = DataTable.Rows(Radek).Item("TloustKG")
            Prazdny.Item("OkounKS") = DataTable.Rows(Radek).Item("OkounKS")
            Prazdny.Item("OkounKG") = DataTable.Rows(Radek).Item("OkounKG")
            Prazdny.Item("ParmaKS") = DataTable.Rows(Radek).Item("ParmaKS")
            Prazdny.Item("ParmaKG") = DataTable.Rows(Radek).Item("ParmaKG")
            Prazdny.Item("OstroretkaKS") = DataTable.Rows(Radek).Item("OstroretkaKS")
            Prazdny.Item("OstroretkaKG") = DataTable.Rows(Radek).Item("OstroretkaKG")
            Prazdny.Item("PodoustevKS") = DataTable.Rows(Radek).Item("PodoustevKS")
            Prazdny.Item("PodoustevKG") = DataTable.Rows(Radek).Item("PodoustevKG")
            Prazdny.Item("StikaKS") = DataTable.Rows(Radek).Item("StikaKS")
            Prazdny.Item("StikaKG") = DataTable.Rows(Radek).Item("StikaKG")
            Prazdny.Item("CandatKS") = DataTable.Rows(Radek).Item("CandatKS")
            Prazdny.Item("CandatKG") = DataTable.Rows(Radek).Item("CandatKG")
            Prazdny.Item("SumecKS") = DataTable.Rows(Radek).Item("SumecKS")
            Prazdny.Item("SumecKG") = DataTable.Rows(Radek).Item("SumecKG")
            Prazdny.Item("UhorKS") = DataTable.Rows(Radek).Item("UhorKS")
            Prazdny.Item("UhorKG") = DataTable.Rows(Radek).Item("UhorKG")
            Prazdny.Item("PObecnyKS") = DataTable.Rows(Radek).Item("PObecnyKS")
            Prazdny.Item("PObecnyKG") = DataTable.Rows(Radek).Item("PObecnyKG")
            Prazdny.Item("PDuhovyKS") = DataTable.Rows(Radek).Item("PDuhovyKS")
            Prazdny.Item("PDuhovyKG") = DataTable.Rows(Radek).Item("PDuhovyKG")
            Prazdny.Item("LipanKS") = DataTable.Rows(Radek).Item("LipanKS")
            Prazdny.Item("LipanKG") = DataTable.Rows(Radek).Item("LipanKG")
            Prazdny.Item("SivenKS") = DataTable.Rows(Radek).Item("SivenKS")
            Prazdny.Item("SivenKG") = DataTable.Rows(Radek).Item("SivenKG")
            Prazdny.Item("BolenKS") = DataTable.Rows(Radek).Item("BolenKS")
            Prazdny.Item("BolenKG") = DataTable.Rows(Radek).Item("BolenKG")
            Prazdny.Item("ManenaKS") = DataTable.Rows(Radek).Item("ManenaKS")
            Prazdny.Item("ManenaKG") = DataTable.Rows(Radek).Item("ManenaKG")
            Prazdny.Item("HlavatkaKS") = DataTable.Rows(Radek).Item("HlavatkaKS")
            Prazdny.Item("HlavatkaKG") = DataTable.Rows(Radek).Item("HlavatkaKG")
            Prazdny.Item("AmurKS") = DataTable.Rows(Radek).Item("AmurKS")
            Prazdny.Item("AmurKG") = DataTable.Rows(Radek).Item("AmurKG")
            Prazdny.Item("TolstolobikKS") = DataTable.Rows(Radek).Item("TolstolobikKS")
            Prazdny.Item("TolstolobikKG") = DataTable.Rows(Radek).Item("TolstolobikKG")
            Prazdny.Item("KarasKS") = DataTable.Rows(Radek).Item("KarasKS")
            Prazdny.Item("KarasKG") = DataTable.Rows(Radek).Item("KarasKG")
            Prazdny.Item("MnikKS") = DataTable.Rows(Radek).Item("MnikKS")
            Prazdny.Item("MnikKG") = DataTable.Rows(Radek).Item("MnikKG")
            Prazdny.Item("JesenKS") = DataTable.Rows(Radek).Item("JesenKS")
            Prazdny.Item("JesenKG") = DataTable.Rows(Radek).Item("JesenKG")
            Prazdny.Item("OstatniKS") = DataTable.Rows(Radek).Item("OstatniKS")
            Prazdny.Item("OstatniKG") = DataTable.Rows(Radek).Item("OstatniKG")
            ' CelkemKS and CelkemKG are copied as stored, not recomputed from the per-species
            ' columns, so the totals match whatever the older database held.
            Prazdny.Item("CelkemKS") = DataTable.Rows(Radek).Item("CelkemKS")
            Prazdny.Item("CelkemKG") = DataTable.Rows(Radek).Item("CelkemKG")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
            End Try
        Next

        ' The year is part of the report line so the user can see which yearly table was loaded.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Úlovky " & CStr(Letopocet) & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

#End Region


End Class
