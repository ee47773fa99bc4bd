' Reloads the member cards form from the Access database through the Jet OLE DB provider. It loads
' the member table Cleni from the SQL text in SQLKartyClenu, then the disciplinary, award and note
' tables, then the work, permit, payment and catch tables for the year held in Letopocet. Each
' related binding source is pointed at a relation named after Cleni, so its list follows the
' member rows. A loading error is shown in a message box and stops the remaining loads. Vypocty
' still runs afterwards, and unless a fresh start was asked for, the member list goes back to its
' saved index.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class KartyClenu
    Inherits System.Windows.Forms.Form

    'Tahle procedura je na aktualizaci dat
    'Pokud je jako parametr zadán True, pak pokud možno zachová na stejné pozici. Jinak pošle na začátek
    Sub AktualizujData(Optional ByVal NaZacatek As Boolean = False)

        'pokud není zadáno, že má začínat od začátku. Tak si schová aktuální pozici

        'Todle slouží k udržení aktuální pozice v BindingSource
        Dim Pozice As Long

        'Pokud nemá začínat od začátku. Tak si ulož aktuální pozici
        If Not NaZacatek Then Pozice = CleniBindingSource.Position

        ' All database work sits in one Try, so the first failing Fill ends the whole load. Tables
        ' after it keep their old rows, or none if the dataset was just cleared. The Vypocty call
        ' and the position restore sit outside the Try, so they run after a failure too.
        Try
            'Vyndá informace z databáze. V Cleni musí být načten SQL Příkaz

            Dim oDataAdapter As New OleDbDataAdapter(SQLKartyClenu, CleniTableAdapter.Connection)
            ' Fill merges into rows already in Cleni. With a primary key on the table, rows with
            ' the same key are refreshed instead of duplicated, but members deleted from the
            ' database stay in the table until it is cleared, so the whole dataset is cleared first,
            ' unless it holds changes not yet saved (such as a new card).
            If Not KartyClenuDataSet.HasChanges Then KartyClenuDataSet.Clear()
            ' Member rows are loaded before any table below, so the related rows find their member
            ' rows already present. Cleni uses the connection the CleniTableAdapter already holds.
            ' Each table below gets its connection string rebuilt from AdresaDatabaze just before
            ' its Fill, so a changed database path applies to those tables on every reload.
            oDataAdapter.Fill(KartyClenuDataSet.Cleni)

            'Načte karné opatření
            Me.KarnaOpatreniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' DataMember takes a relation name rather than a table name, so this list holds only
            ' the disciplinary records related to the member row that is current, not the whole
            ' table.
            KarnaOpatreniBindingSource.DataMember = "Cleni_KarnaOpatreni"
            ' If unsaved changes kept the dataset from being cleared, this table is also filled on
            ' top of its old rows, with matching keys refreshed.
            Me.KarnaOpatreniTableAdapter.Fill(Me.KartyClenuDataSet.KarnaOpatreni)


            'Načte vyznamenání
            Me.VyznamenaniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' Same pattern for awards: the binding source follows the Cleni-to-Vyznamenani
            ' relation, so switching members switches the award list.
            VyznamenaniBindingSource.DataMember = "Cleni_Vyznamenani"
            Me.VyznamenaniTableAdapter.Fill(Me.KartyClenuDataSet.Vyznamenani)

            'Načte poznámky
            Me.PoznamkyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' Notes follow the same relation pattern as the two tables above; the order of these
            ' three loads does not depend on one another.
            PoznamkyBindingSource.DataMember = "Cleni_Poznamky"
            Me.PoznamkyTableAdapter.Fill(Me.KartyClenuDataSet.Poznamky)

            ' Only one season's yearly tables are loaded, picked by Letopocet. A value outside
            ' 2014 to 2020 matches no Case, so no work, permit, payment or catch rows are loaded,
            ' and those four binding sources keep whatever DataMember they had before.
            Select Case Letopocet

                ' For 2014 each of the four binding sources gets the relation to its own 2014
                ' table. The later cases reuse these same four 2014-named binding sources instead
                ' of having their own.
                Case 2014

                    'Vyndá brigády
                    Me.Brigady2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' The binding source is bound before its table is filled, so the new rows
                    ' appear in it as they arrive.
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2014"
                    Me.Brigady2014TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2014)

                    'Povolenky
                    Me.Povolenky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2014"
                    Me.Povolenky2014TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2014)

                    'Platby
                    Me.Platby2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2014"
                    Me.Platby2014TableAdapter.Fill(Me.KartyClenuDataSet.Platby2014)

                    'Ulovky
                    Me.Ulovky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2014"
                    Me.Ulovky2014TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2014)

                ' From 2015 on, only the adapters and data tables are per year. The binding
                ' sources are the 2014-named ones, switched to that year's relation.
                Case 2015

                    'Vyndá brigády
                    Me.Brigady2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' For example, with Letopocet 2015 this list is pointed at Cleni_Brigady2015
                    ' while the rows come from Brigady2015TableAdapter into
                    ' KartyClenuDataSet.Brigady2015, so whatever is bound to
                    ' Brigady2014BindingSource shows 2015 work records.
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2015"
                    Me.Brigady2015TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2015)

                    'Povolenky
                    Me.Povolenky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' The permit list follows the same switch: its binding source keeps its name
                    ' but now reads the 2015 permit relation.
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2015"
                    Me.Povolenky2015TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2015)

                    'Platby
                    Me.Platby2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2015"
                    Me.Platby2015TableAdapter.Fill(Me.KartyClenuDataSet.Platby2015)

                    'Ulovky
                    Me.Ulovky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2015"
                    Me.Ulovky2015TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2015)
                ' Each later year repeats the 2015 pattern with that year's four adapters and
                ' tables, and the same four shared binding sources.
                Case 2016

                    'Vyndá brigády
                    Me.Brigady2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2016"
                    Me.Brigady2016TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2016)

                    'Povolenky
                    Me.Povolenky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2016"
                    Me.Povolenky2016TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2016)

                    'Platby
                    Me.Platby2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2016"
                    Me.Platby2016TableAdapter.Fill(Me.KartyClenuDataSet.Platby2016)

                    'Ulovky
                    Me.Ulovky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2016"
                    Me.Ulovky2016TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2016)

                ' When a new season is added, its Case must set all four shared binding sources.
                ' Otherwise a source keeps pointing at an earlier year's relation.
                Case 2017

                    'Vyndá brigády
                    Me.Brigady2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2017"
                    Me.Brigady2017TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2017)

                    'Povolenky
                    Me.Povolenky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2017"
                    Me.Povolenky2017TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2017)

                    'Platby
                    Me.Platby2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2017"
                    Me.Platby2017TableAdapter.Fill(Me.KartyClenuDataSet.Platby2017)

                    'Ulovky
                    Me.Ulovky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2017"
                    Me.Ulovky2017TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2017)

                ' Same four loads for 2018, in the same order: work, permits, payments, catches.
                Case 2018

                    'Vyndá brigády
                    Me.Brigady2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2018"
                    Me.Brigady2018TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2018)

                    'Povolenky
                    Me.Povolenky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2018"
                    Me.Povolenky2018TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2018)

                    'Platby
                    Me.Platby2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2018"
                    Me.Platby2018TableAdapter.Fill(Me.KartyClenuDataSet.Platby2018)

                    'Ulovky
                    Me.Ulovky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2018"
                    Me.Ulovky2018TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2018)

                ' Same four loads for 2019; the relation names carry the year, the binding source
                ' names do not.
                Case 2019

                    'Vyndá brigády
                    Me.Brigady2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2019"
                    Me.Brigady2019TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2019)

                    'Povolenky
                    Me.Povolenky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2019"
                    Me.Povolenky2019TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2019)

                    'Platby
                    Me.Platby2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2019"
                    Me.Platby2019TableAdapter.Fill(Me.KartyClenuDataSet.Platby2019)

                    'Ulovky
                    Me.Ulovky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2019"
                    Me.Ulovky2019TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2019)

                ' 2020 is the highest year that has a Case; a later Letopocet loads none of the
                ' yearly tables.
                Case 2020

                    'Vyndá brigády
                    Me.Brigady2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2020"
                    Me.Brigady2020TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2020)

                    'Povolenky
                    Me.Povolenky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2020"
                    Me.Povolenky2020TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2020)

                    'Platby
                    Me.Platby2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2020"
                    Me.Platby2020TableAdapter.Fill(Me.KartyClenuDataSet.Platby2020)

                    'Ulovky
                    Me.Ulovky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Ulovky2014BindingSource is the catch list for every season; here it takes
                    ' the 2020 relation.
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2020"
                    Me.Ulovky2020TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2020)

            End Select

        Catch ex As Exception
            ' The message shows the exception text after a line break. Once it is closed, the
            ' method goes on to Vypocty and the position restore with whatever rows did load.
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try

        ' Vypocty runs after every reload, whether the loads succeeded or not, so anything it
        ' derives comes from the rows now in the dataset. The position restored afterwards is only
        ' an index. If a member was inserted before index 5 in the database, index 5 now shows a
        ' different member than before the reload. When NaZacatek is True, nothing is restored and
        ' the list stays where clearing and refilling left it.
        Vypocty()

        'Vrátí se k původní pozici
        If Not NaZacatek Then CleniBindingSource.Position = CInt(Pozice)

    End Sub

End Class
