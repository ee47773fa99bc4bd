Imports System.Data.OleDb
Imports Microsoft.Win32


Partial Public Class NahraniDat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the rows of the local Vyznamenani table with those of the external file. The order
    ''' is: delete the local rows, load the local column layout, read the external rows, insert them
    ''' one at a time, then log the count. The loaders below repeat these steps with another table
    ''' and column list.
    ''' </summary>
    Private Sub NahrajVyznamenani()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        ' This one name is used for the local table, the external table and the DataSet table, so
        ' all three must match.
        TabulkaDoDatasetu = "Vyznamenani"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' The Jet 4.0 OLE DB provider is available only to 32-bit processes and opens .mdb files.
        ' Both databases are opened through it.
        Data_Source = "Data Source = " & AdresaExternichDat
        ' Rows in this database are deleted and rewritten. The external file is only read.
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        ' Fill is used here only to run the DELETE. It opens and closes the connection on its own,
        ' and the delete is committed at once, before the external file is read. If anything later
        ' in this Sub throws, the local table is left empty.
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        ' The table is now empty, so this loads no rows. It only gives the DataSet the local
        ' column layout, which NewRow below depends on.
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        ' A missing external file or table throws here, after the local delete has been committed.
        AdapterPom.Fill(TabulkaNacist)

        ' CmdBuilder is never used again, but it has to exist: it supplies the INSERT command that
        ' Adapter.Update needs for added rows. It works from the SELECT statement of the adapter
        ' it is given, so it is built only after Adapter has been switched to the SELECT.
        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        ' If the external table is empty, the loop does not run and the log reads "načteno 0
        ' záznamů", but the local table has still been emptied.
        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            ' NewRow takes the local table's columns, so the names set below must exist locally.
            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            ' Only the columns listed here are copied, and any other local column stays unset in
            ' the new row. Item throws if either table lacks a name, and since that happens
            ' outside the Try, it ends the Sub after the local table has already been emptied.
            NovaRadka.Item("IDClena") = TabulkaNacist.Rows(CyklusHlavni).Item("IDClena")
            NovaRadka.Item("Vyznamenani") = TabulkaNacist.Rows(CyklusHlavni).Item("Vyznamenani")
            NovaRadka.Item("Datum") = TabulkaNacist.Rows(CyklusHlavni).Item("Datum")
            NovaRadka.Item("Duvod") = TabulkaNacist.Rows(CyklusHlavni).Item("Duvod")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                ' Each row is sent on its own, so one failing row does not end the loop. Update
                ' sends only rows in the Added state and marks them unchanged on success, so rows
                ' already written are not sent again.
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                ' A row is counted only when both Add and Update return without an exception. The
                ' exception is dropped, so a failure shows up only as a lower count in the log.
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Vyznamenání - načteno " & CisloPolozkyNahrano & " záznamů"
        ' Refresh repaints the text box at once, so the line appears even while the next loader
        ' keeps the form busy.
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps as NahrajVyznamenani for Zarybneni. All nine columns below must exist in both
    ''' files.
    ''' </summary>
    Private Sub NahrajZarybneni()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "Zarybneni"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Rok") = TabulkaNacist.Rows(CyklusHlavni).Item("Rok")
            NovaRadka.Item("Revir") = TabulkaNacist.Rows(CyklusHlavni).Item("Revir")
            NovaRadka.Item("Podrevir") = TabulkaNacist.Rows(CyklusHlavni).Item("Podrevir")
            NovaRadka.Item("Ryba") = TabulkaNacist.Rows(CyklusHlavni).Item("Ryba")
            NovaRadka.Item("Vek") = TabulkaNacist.Rows(CyklusHlavni).Item("Vek")
            NovaRadka.Item("RybaKG") = TabulkaNacist.Rows(CyklusHlavni).Item("RybaKG")
            NovaRadka.Item("RybaKS") = TabulkaNacist.Rows(CyklusHlavni).Item("RybaKS")
            NovaRadka.Item("RybaCena") = TabulkaNacist.Rows(CyklusHlavni).Item("RybaCena")
            NovaRadka.Item("DatumVysazeni") = TabulkaNacist.Rows(CyklusHlavni).Item("DatumVysazeni")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Zarybnění - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikKontroloval. Only the Kontroloval column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikBrigadyKontroloval()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikKontroloval"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Kontroloval") = TabulkaNacist.Rows(CyklusHlavni).Item("Kontroloval")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Brigády kontroloval - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMistoPrace. Only the MistoPrace column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikBrigadyMisto()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMistoPrace"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("MistoPrace") = TabulkaNacist.Rows(CyklusHlavni).Item("MistoPrace")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Brigády místo práce - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikPrace. Only the Prace column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikBrigadyPrace()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikPrace"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Prace") = TabulkaNacist.Rows(CyklusHlavni).Item("Prace")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Brigády popis práce - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikPovolenkuvydal. Only the PovolenkuVydal column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikPovolenkuVydal()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikPovolenkuvydal"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("PovolenkuVydal") = TabulkaNacist.Rows(CyklusHlavni).Item("PovolenkuVydal")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Povolenku vydal - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMajetekSkupiny. Only the Skupina column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikMajetekSkupiny()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMajetekSkupiny"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Skupina") = TabulkaNacist.Rows(CyklusHlavni).Item("Skupina")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Skupiny majetku - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMajetekOsoby. Only the Osoba column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikMajetekOdpovida()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMajetekOsoby"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Osoba") = TabulkaNacist.Rows(CyklusHlavni).Item("Osoba")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Odpovídá za majetek - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMajetekMisto. Only the Misto column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikmajetekUmisteni()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMajetekMisto"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Misto") = TabulkaNacist.Rows(CyklusHlavni).Item("Misto")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Umístění majetku - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikRS. All six columns below must exist in both files.
    ''' </summary>
    Private Sub NahrajCiselnikCleniRS()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikRS"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("CisloRS") = TabulkaNacist.Rows(CyklusHlavni).Item("CisloRS")
            NovaRadka.Item("JmenoRS") = TabulkaNacist.Rows(CyklusHlavni).Item("JmenoRS")
            NovaRadka.Item("Pusobnost") = TabulkaNacist.Rows(CyklusHlavni).Item("Pusobnost")
            NovaRadka.Item("PlatiOd") = TabulkaNacist.Rows(CyklusHlavni).Item("PlatiOd")
            NovaRadka.Item("PlatiDo") = TabulkaNacist.Rows(CyklusHlavni).Item("PlatiDo")
            NovaRadka.Item("Poznamka") = TabulkaNacist.Rows(CyklusHlavni).Item("Poznamka")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Členi RS - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikPlatby. All four columns below must exist in both files.
    ''' </summary>
    Private Sub NahrajCiselnikPlatby()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikPlatby"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("TextPopis") = TabulkaNacist.Rows(CyklusHlavni).Item("TextPopis")
            NovaRadka.Item("Castka") = TabulkaNacist.Rows(CyklusHlavni).Item("Castka")
            NovaRadka.Item("Pohyb") = TabulkaNacist.Rows(CyklusHlavni).Item("Pohyb")
            NovaRadka.Item("PlatnostRok") = TabulkaNacist.Rows(CyklusHlavni).Item("PlatnostRok")


            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception

            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Plateb - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
End Class
