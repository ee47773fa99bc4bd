Imports System.data.OleDb
Imports System.Math

Partial Public Class NahraniDat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds to CiselnikPovolenkuvydal each PovolenkuVydal value from the source database that the
    ''' program's own table lacks. Matching uses that one column, and only that column is copied
    ''' into the new row.
    ''' </summary>
    Private Sub DoplnCiselnikPovolenkuVydal()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        ' Zaznam counts only rows whose Update returned without an exception; that number is shown
        ' in the log line.
        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikPovolenkuvydal"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ' The two strings differ only in Data Source. With AdresaExternichDat = "zdroj.mdb", the
        ' source string is "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = zdroj.mdb". The Jet 4.0
        ' provider exists only as 32-bit, so the process must run as 32-bit.
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ' ds holds the target table, read through ConnectionMujProgram, and the additions are
        ' written back there. dt, filled below from AdresaExternichDat, is the source and is only
        ' read.
        ds = New DataSet
        ' Fill opens and closes a closed connection by itself, which is why neither connection is
        ' opened explicitly. The DataTable is given the name Tabulka here, and Update later looks
        ' for that name.
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        ' The whole source table is read into memory before any comparison, so source rows are
        ' compared with a snapshot and later changes to the source are not seen.
        da1.Fill(dt)

        ' Creating the builder attaches it to da, and it derives the INSERT from da's SELECT. That
        ' is why Cb is never used again. It must exist before the first da.Update; without it
        ' Update has no insert command and throws, the Catch swallows that, and nothing is
        ' written.
        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                ' The scan runs over ds, which also holds rows added earlier in this loop, so a
                ' value repeated in the source is added only once. The cost is up to source rows
                ' times target rows comparisons; for example 150 source and 400 target rows give
                ' up to 60,000 comparisons.
                If ds.Tables(Tabulka).Rows(z).Item("PovolenkuVydal") = dt.Rows(i).Item("PovolenkuVydal") Then
                    ' j is only a found flag: 0 means not in the target, 1 means a match was
                    ' found.
                    j = 1
                    ' The first match decides; later target rows are not checked.
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("PovolenkuVydal") = dt.Rows(i).Item("PovolenkuVydal")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                ' A row the target database rejects is skipped silently and not counted in Zaznam,
                ' and the loop goes on with the next source row. The row still stays in ds, so a
                ' later duplicate of it is treated as already present.
                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    ' Update sends every pending change of the DataTable named Tabulka, so the
                    ' name must match the one given to Fill. Called once per added row, it opens
                    ' and closes the target connection for each record written.
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i

        ' The count is 0 when the source table is empty (For i = 0 To -1 runs no times), when
        ' every value is already present, or when every insert failed.
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Povolenku vydal - doplněno " & Zaznam & " záznamů"
        ' Refresh repaints the box at once, so each line appears while the next list is still
        ' being processed on the same thread.
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikMajetekSkupiny. It matches on
    ''' Skupina and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikMajetekSkupiny()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikMajetekSkupiny"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Skupina") = dt.Rows(i).Item("Skupina") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Skupina") = dt.Rows(i).Item("Skupina")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Skupiny majetku - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikMajetekOsoby. It matches on
    ''' Osoba and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikMajetekOdpovida()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikMajetekOsoby"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Osoba") = dt.Rows(i).Item("Osoba") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Osoba") = dt.Rows(i).Item("Osoba")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Odpovídá za majetek - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikMajetekMisto. It matches on
    ''' Misto and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikmajetekUmisteni()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikMajetekMisto"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Misto") = dt.Rows(i).Item("Misto") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Misto") = dt.Rows(i).Item("Misto")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Umístění majetku - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills CiselnikRS. Matching uses CisloRS alone, while six columns of a missing entry are
    ''' copied.
    ''' </summary>
    Private Sub DoplnCiselnikCleniRS()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikRS"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("CisloRS") = dt.Rows(i).Item("CisloRS") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("CisloRS") = dt.Rows(i).Item("CisloRS")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)
                ' JmenoRS, Pusobnost, the validity dates and the note are copied but not compared.
                ' A CisloRS already present keeps its own values and is not updated from the
                ' source.
                dr.Item("JmenoRS") = dt.Rows(i).Item("JmenoRS")
                dr.Item("Pusobnost") = dt.Rows(i).Item("Pusobnost")
                dr.Item("PlatiOd") = dt.Rows(i).Item("PlatiOd")
                dr.Item("PlatiDo") = dt.Rows(i).Item("PlatiDo")
                dr.Item("Poznamka") = dt.Rows(i).Item("Poznamka")

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Členi RS - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills CiselnikPlatby. An entry counts as present only when four columns agree together, and
    ''' all four are copied.
    ''' </summary>
    Private Sub DoplnCiselnikPlatby()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikPlatby"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                ' A fee entry matches only when TextPopis, Castka, Pohyb and PlatnostRok are all
                ' equal. The same text with another amount, direction or year counts as a new
                ' entry. And evaluates all four comparisons even after the first one fails.
                If ds.Tables(Tabulka).Rows(z).Item("TextPopis") = dt.Rows(i).Item("TextPopis") And ds.Tables(Tabulka).Rows(z).Item("Castka") = dt.Rows(i).Item("Castka") And ds.Tables(Tabulka).Rows(z).Item("Pohyb") = dt.Rows(i).Item("Pohyb") And ds.Tables(Tabulka).Rows(z).Item("PlatnostRok") = dt.Rows(i).Item("PlatnostRok") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("TextPopis") = dt.Rows(i).Item("TextPopis")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)
                ' The copied columns are exactly the four compared above, so an added fee row is
                ' identical to its source row in those columns.
                dr.Item("Castka") = dt.Rows(i).Item("Castka")
                dr.Item("Pohyb") = dt.Rows(i).Item("Pohyb")
                dr.Item("PlatnostRok") = dt.Rows(i).Item("PlatnostRok")

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Plateb - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills CiselnikReviru. Matching uses Cislo together with PodrevirCislo, and five columns of a
    ''' missing entry are copied.
    ''' </summary>
    Private Sub DoplnCiselnikReviry()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikReviru"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                ' Fishing grounds match on the pair Cislo and PodrevirCislo. One ground number
                ' with several sub-ground numbers therefore gives several rows.
                If ds.Tables(Tabulka).Rows(z).Item("Cislo") = dt.Rows(i).Item("Cislo") And ds.Tables(Tabulka).Rows(z).Item("PodrevirCislo") = dt.Rows(i).Item("PodrevirCislo") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Cislo") = dt.Rows(i).Item("Cislo")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)
                ' Nazev, Hospodar and PodrevirNazev are copied but not compared. A ground already
                ' present keeps its own name and keeper even when the source holds other values.
                dr.Item("Nazev") = dt.Rows(i).Item("Nazev")
                dr.Item("Hospodar") = dt.Rows(i).Item("Hospodar")
                dr.Item("PodrevirCislo") = dt.Rows(i).Item("PodrevirCislo")
                dr.Item("PodrevirNazev") = dt.Rows(i).Item("PodrevirNazev")

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Revírů - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikSkupinyClenu. It matches on
    ''' SkupinaClenu and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikCleniSkupiny()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikSkupinyClenu"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("SkupinaClenu") = dt.Rows(i).Item("SkupinaClenu") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("SkupinaClenu") = dt.Rows(i).Item("SkupinaClenu")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Skupiny členů - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikUrady. It matches on Urad and
    ''' copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikUrady()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikUrady"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Urad") = dt.Rows(i).Item("Urad") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Urad") = dt.Rows(i).Item("Urad")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception

                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Úrady - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub
End Class
