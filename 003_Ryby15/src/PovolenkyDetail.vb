' Shows and edits one member's records in the Povolenky table that matches Letopocet (2014 through
' 2020) and saves them back to the Jet database at AdresaDatabaze. On load it sets column defaults
' for new rows from the shared HledanyClenID and Prenos* values. It then points the single
' Povolenky2014BindingSource at the chosen table, fills that table with the member's rows, and
' fills the PovolenkuVydal combo from CiselnikPovolenkuVydal. Every save goes through
' UpdateDatabase, which is called by the navigator save button or by ZavriTo when the form closes.
' The UlozeniSelhalo field carries the result of ZavriTo into FormClosing, which keeps the form
' open while unsaved changes remain. The other handlers fill date boxes, move focus with the arrow
' keys and cap how many records can be added, based on LicencePocetClenuMO.
Imports System.Data.OleDb
Imports System.Windows.Forms
Public Class PovolenkyDetail

    ''' <summary>
    ''' Set by ZavriTo and read only by the FormClosing handler; True means the user asked to save
    ''' and the dataset still reported changes afterwards.
    ''' </summary>
    Private UlozeniSelhalo As Boolean

    ''' <summary>
    ''' Runs the flush steps first, so that edits still sitting in the controls or in the current
    ''' row reach the DataTable before Update sends them. Without EndEdit, the row being edited
    ''' would not be written.
    ''' </summary>
    Private Sub UpdateDatabase()
        ' Ověří všechna pole, zda podporují data nabindovaná ke spojovacímu objektu
        Me.Validate()
        ' Called between Validate and EndEdit, the same order ZavriTo uses, so both save paths
        ' prepare the data identically.
        ZapisVazeb(Me)

        ' Uloží aktuální data z BindingSource obejktu do databáze
        Povolenky2014BindingSource.EndEdit()

        ' All exceptions are caught here, so callers never see a failure directly; the unsaved
        ' rows simply stay changed, which is what ZavriTo checks through HasChanges.
        Try

            ' Uklad dat podla aktualnie zobrazeneho letopoctu
            Select Case Letopocet

                Case 2014
                    ' Update sends the inserted, modified and deleted rows of this DataTable
                    ' through the table adapter and accepts them on success, so HasChanges turns
                    ' False for those rows.
                    Povolenky2014TableAdapter.Update(Me.KartyClenuDataSet.Povolenky2014)

                ' Same write as the 2014 case, for the 2015 table; adding another table value
                ' means adding a case here, in both Select blocks of the Load handler and nothing
                ' else.
                Case 2015
                    Povolenky2015TableAdapter.Update(Me.KartyClenuDataSet.Povolenky2015)

                ' Each remaining case follows the same pattern as 2014, with its own table adapter
                ' and DataTable.
                Case 2016
                    Povolenky2016TableAdapter.Update(Me.KartyClenuDataSet.Povolenky2016)

                Case 2017
                    Povolenky2017TableAdapter.Update(Me.KartyClenuDataSet.Povolenky2017)

                Case 2018
                    Povolenky2018TableAdapter.Update(Me.KartyClenuDataSet.Povolenky2018)

                Case 2019
                    Povolenky2019TableAdapter.Update(Me.KartyClenuDataSet.Povolenky2019)

                Case 2020
                    Povolenky2020TableAdapter.Update(Me.KartyClenuDataSet.Povolenky2020)

            End Select

            ' refresh formulare karty clenu 
            KartyClenu.AktualizujData(False)

            ' Aktualizace DataSetu Clenove pro scitani dat
            If AktivaceParametr1 = False Then
                ' Runs only after a successful Update and the KartyClenu refresh.
                ' AktivaceParametr1 alone chooses between DoplneniDat and SmazaniDat.
                DoplneniDat()
            Else
                ' Reached when AktivaceParametr1 is True; like DoplneniDat, it is skipped when
                ' Update throws, because control jumps straight to a Catch.
                SmazaniDat()
            End If

            ' Hlaska o ulozeni dat
            MsgBox("Data uložena...")

        Catch ex As DBConcurrencyException

            ' A data adapter raises DBConcurrencyException when an update or delete affects no
            ' row, for example when the record changed or vanished since it was loaded. The edits
            ' stay pending in the dataset.
            MsgBox("S daty pracuje jiný uživatel, proto je nelze uložit!")

        Catch ex As Exception

            ' ex.ToString puts the exception type, message and stack trace into the box; the
            ' pending rows are kept, just as in the concurrency case.
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.ToString)

        End Try

    End Sub


    ''' <summary>
    ''' Prompts for unsaved changes when the form closes. It resets the flag first, so that a
    ''' failure on an earlier close attempt cannot block a later one.
    ''' </summary>
    Private Sub ZavriTo()
        ' The flag stays False on every path except a Yes answer followed by a save that left
        ' changes behind.
        UlozeniSelhalo = False
        ' Ověří všechna pole, zda podporují data nabindovaná ke spojovacímu objektu
        Me.Validate()
        ' Same flush as in UpdateDatabase; without it, an edit still in a control would not count
        ' toward HasChanges and could be lost without a prompt.
        ZapisVazeb(Me)
        ' Uloží aktuální data z BindingSource obejktu do databáze
        Povolenky2014BindingSource.EndEdit()

        ' Pokud data ke spojovacímu objektu zaznamemala nějaké změny, ptá se, zda uložit
        If KartyClenuDataSet.HasChanges Then
            ' Answering No drops the unsaved edits. A failed save keeps the form open.
            Dim Odpoved = MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo)
            ' HasChanges looks at every table in KartyClenuDataSet, not only the one bound on this
            ' form.
            If Odpoved = MsgBoxResult.Yes Then
                ' UpdateDatabase reports errors only by message box, so success is inferred from
                ' the dataset afterwards rather than from a return value.
                UpdateDatabase()
                ' Example: the user edits a row and answers Yes, then Update throws
                ' DBConcurrencyException. The row stays modified, HasChanges is True, the flag
                ' becomes True and FormClosing cancels the close. After a clean save HasChanges is
                ' False and the form closes.
                UlozeniSelhalo = KartyClenuDataSet.HasChanges
            End If
        End If

    End Sub


    ''' <summary>
    ''' Saves directly, with no prompt, for whichever table the binding source was pointed at during
    ''' load.
    ''' </summary>
    Private Sub Povolenky2014BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Povolenky2014BindingNavigatorSaveItem.Click

        ' On failure the form stays open and the rows stay changed, so the user can retry or close
        ' and answer the prompt again.
        UpdateDatabase()

    End Sub


    ''' <summary>
    ''' Order matters in this handler: the column defaults are set, then the binding source is
    ''' pointed at one table and filled, and only then is the combo loaded. AddNew later relies on
    ''' the defaults set here.
    ''' </summary>
    Private Sub PovolenkyDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PrazdnaPole and NovyRadekAktualni run before any data is bound or loaded.
        PrazdnaPole(Me)
        ' The group box caption is built from the current Letopocet and PrenosClena.
        NovyRadekAktualni(Me)

        ' nastaveni caption v GroupBox 1 ... obsahuje ID clena ..
        GroupBox1.Text = "Povolenky " & Letopocet & " člena " & PrenosClena

        ' Priprava objektu pro praci s DB
        Dim myAdaptor As OleDbDataAdapter


        ' NAPLNENI zadanych hodnot pri zadani nove povolenky ..........................................
        ' přednastavení policka s cizím klíčem a detailní hodnoty pro vkladane nove polozky
        Select Case Letopocet
            ' DefaultValue affects only rows created afterwards, for example by AddNew in
            ' BindingNavigatorAddNewItem_Click. A new record therefore starts with IDClena =
            ' HledanyClenID and the holder's details, while rows loaded by Fill keep their
            ' database values.
            Case Is = 2014

                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("IDClena").DefaultValue = HledanyClenID
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("Drzitel").DefaultValue = PrenosPovolenkaDrzitel
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("Legitimace").DefaultValue = PrenosPovolenkaLegitimace
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("Adresa").DefaultValue = PrenosPovolenkaAdresa
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("DatumNarozeni").DefaultValue = PrenosPovolenkaDatumNarozeni
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("Vraceno").DefaultValue = False
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("ListekCislo").DefaultValue = PrenosPovolenkaListekCislo
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("ListekVydal").DefaultValue = PrenosPovolenkaListekVydal
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("ListekPlatnost").DefaultValue = PrenosPovolenkaListekPlatnost

                ' Mid with start 1 and length 30 keeps at most the first 30 characters; a
                ' 45-character value becomes its first 30, and a shorter one is kept whole.
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("ZMO").DefaultValue = Mid(LicenceUzivatel, 1, 30)
                ' Vraceno and Host both start as False for every new row, whatever the year.
                Me.KartyClenuDataSet.Povolenky2014.Columns.Item("Host").DefaultValue = False

            ' Same nine defaults as in the 2014 case, applied to the Povolenky2015 columns.
            Case Is = 2015

                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("IDClena").DefaultValue = HledanyClenID
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("Drzitel").DefaultValue = PrenosPovolenkaDrzitel
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("Legitimace").DefaultValue = PrenosPovolenkaLegitimace
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("Adresa").DefaultValue = PrenosPovolenkaAdresa
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("DatumNarozeni").DefaultValue = PrenosPovolenkaDatumNarozeni
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("Vraceno").DefaultValue = False
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("ListekCislo").DefaultValue = PrenosPovolenkaListekCislo
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("ListekVydal").DefaultValue = PrenosPovolenkaListekVydal
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("ListekPlatnost").DefaultValue = PrenosPovolenkaListekPlatnost

                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("ZMO").DefaultValue = Mid(LicenceUzivatel, 1, 30)
                Me.KartyClenuDataSet.Povolenky2015.Columns.Item("Host").DefaultValue = False

            ' Repeats the 2014 defaults for the 2016 table; every case must name the same columns,
            ' or new rows in that table miss a preset value.
            Case Is = 2016
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("IDClena").DefaultValue = HledanyClenID
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("Drzitel").DefaultValue = PrenosPovolenkaDrzitel
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("Legitimace").DefaultValue = PrenosPovolenkaLegitimace
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("Adresa").DefaultValue = PrenosPovolenkaAdresa
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("DatumNarozeni").DefaultValue = PrenosPovolenkaDatumNarozeni
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("Vraceno").DefaultValue = False
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("ListekCislo").DefaultValue = PrenosPovolenkaListekCislo
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("ListekVydal").DefaultValue = PrenosPovolenkaListekVydal
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("ListekPlatnost").DefaultValue = PrenosPovolenkaListekPlatnost

                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("ZMO").DefaultValue = Mid(LicenceUzivatel, 1, 30)
                Me.KartyClenuDataSet.Povolenky2016.Columns.Item("Host").DefaultValue = False

            Case Is = 2017
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("IDClena").DefaultValue = HledanyClenID
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("Drzitel").DefaultValue = PrenosPovolenkaDrzitel
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("Legitimace").DefaultValue = PrenosPovolenkaLegitimace
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("Adresa").DefaultValue = PrenosPovolenkaAdresa
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("DatumNarozeni").DefaultValue = PrenosPovolenkaDatumNarozeni
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("Vraceno").DefaultValue = False
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("ListekCislo").DefaultValue = PrenosPovolenkaListekCislo
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("ListekVydal").DefaultValue = PrenosPovolenkaListekVydal
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("ListekPlatnost").DefaultValue = PrenosPovolenkaListekPlatnost

                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("ZMO").DefaultValue = Mid(LicenceUzivatel, 1, 30)
                Me.KartyClenuDataSet.Povolenky2017.Columns.Item("Host").DefaultValue = False

            Case Is = 2018
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("IDClena").DefaultValue = HledanyClenID
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("Drzitel").DefaultValue = PrenosPovolenkaDrzitel
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("Legitimace").DefaultValue = PrenosPovolenkaLegitimace
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("Adresa").DefaultValue = PrenosPovolenkaAdresa
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("DatumNarozeni").DefaultValue = PrenosPovolenkaDatumNarozeni
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("Vraceno").DefaultValue = False
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("ListekCislo").DefaultValue = PrenosPovolenkaListekCislo
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("ListekVydal").DefaultValue = PrenosPovolenkaListekVydal
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("ListekPlatnost").DefaultValue = PrenosPovolenkaListekPlatnost

                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("ZMO").DefaultValue = Mid(LicenceUzivatel, 1, 30)
                Me.KartyClenuDataSet.Povolenky2018.Columns.Item("Host").DefaultValue = False

            Case Is = 2019
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("IDClena").DefaultValue = HledanyClenID
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("Drzitel").DefaultValue = PrenosPovolenkaDrzitel
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("Legitimace").DefaultValue = PrenosPovolenkaLegitimace
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("Adresa").DefaultValue = PrenosPovolenkaAdresa
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("DatumNarozeni").DefaultValue = PrenosPovolenkaDatumNarozeni
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("Vraceno").DefaultValue = False
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("ListekCislo").DefaultValue = PrenosPovolenkaListekCislo
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("ListekVydal").DefaultValue = PrenosPovolenkaListekVydal
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("ListekPlatnost").DefaultValue = PrenosPovolenkaListekPlatnost

                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("ZMO").DefaultValue = Mid(LicenceUzivatel, 1, 30)
                Me.KartyClenuDataSet.Povolenky2019.Columns.Item("Host").DefaultValue = False

            Case Is = 2020
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("IDClena").DefaultValue = HledanyClenID
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("Drzitel").DefaultValue = PrenosPovolenkaDrzitel
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("Legitimace").DefaultValue = PrenosPovolenkaLegitimace
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("Adresa").DefaultValue = PrenosPovolenkaAdresa
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("DatumNarozeni").DefaultValue = PrenosPovolenkaDatumNarozeni
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("Vraceno").DefaultValue = False
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("ListekCislo").DefaultValue = PrenosPovolenkaListekCislo
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("ListekVydal").DefaultValue = PrenosPovolenkaListekVydal
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("ListekPlatnost").DefaultValue = PrenosPovolenkaListekPlatnost

                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("ZMO").DefaultValue = Mid(LicenceUzivatel, 1, 30)
                Me.KartyClenuDataSet.Povolenky2020.Columns.Item("Host").DefaultValue = False

        End Select

        ' Plneni Komba naloženého v Karty clenu => Povolenka vydal 
        Dim myConn = New OleDbConnection()
        ' This connection serves only the combo query below; the record table is filled through
        ' the table adapter's own connection.
        Dim myStr1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim myStr2 As String = "Data Source = " & AdresaDatabaze

        ' The two parts give "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " followed by
        ' AdresaDatabaze.
        myConn.ConnectionString = myStr1 & myStr2


        ' Naplnění tabulek pro obsah tabulek = povoleney vydane clenum podle aktualně vybraného letopočtu
        '     Tzn uloží cast optrebných záznamů co do potřebny tabulky v KartyCLenuDataSet
        '     Naplnění Datasource Databáze pro lokální zpracování dat

        Try

            ' Each case clears its DataTable, binds it, points the adapter's connection at
            ' AdresaDatabaze and fills it with one member's rows. Letopocet values outside
            ' 2014–2020 load nothing and leave the binding source as it was.
            Select Case Letopocet
                ' Clear drops any rows already in the table, including unsaved ones, so only this
                ' member's rows are shown. Example: HledanyClenID = 57 gives "SELECT * FROM
                ' Povolenky2014 WHERE IDClena = 57 ORDER BY DatumVydani", and Fill opens and
                ' closes the connection by itself.
                Case Is = 2014

                    ' vyprazdneni dataset pro naplneni DTB daty
                    KartyClenuDataSet.Povolenky2014.Clear()
                    ' definice binding Source jako souboru s daty k detilau povolenek
                    Povolenky2014BindingSource.DataMember = "Povolenky2014"

                    ' Definice adresy pro nactení dat do tabulek pri vstupu do formulare
                    Povolenky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' definice adapteru pro nacitani dat
                    myAdaptor = New OleDbDataAdapter("SELECT * FROM Povolenky2014 WHERE IDClena = " & HledanyClenID & " ORDER BY DatumVydani", Povolenky2014TableAdapter.Connection)
                    ' naplnení datasetu daty z tabulky ..... bylo nastaveno AutoGenerate na false
                    myAdaptor.Fill(Me.KartyClenuDataSet.Povolenky2014)

                ' The one binding source, despite its 2014 name, is re-pointed here to
                ' Povolenky2015, so the navigator, EndEdit and AddNew all act on that table.
                Case Is = 2015

                    ' vyprazdneni dataset pro naplneni DTB daty
                    Me.KartyClenuDataSet.Povolenky2015.Clear()
                    ' definice binding Source jako souboru s daty k detilau povolenek
                    Povolenky2014BindingSource.DataMember = "Povolenky2015"

                    ' Definice adresy pro nacteni dat do tabulek pri vstupu do formulare
                    Povolenky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' definice adapteru pro nacitani dat
                    myAdaptor = New OleDbDataAdapter("SELECT * FROM Povolenky2015 WHERE IDClena = " & HledanyClenID & " ORDER BY DatumVydani", Povolenky2015TableAdapter.Connection)
                    ' naplnení datasetu daty z tabulky ..... bylo nastaveno AutoGenerate na false
                    myAdaptor.Fill(Me.KartyClenuDataSet.Povolenky2015)

                ' Same steps as 2014 for 2016; the ConnectionString is set on the adapter's own
                ' connection object, so the later Update in UpdateDatabase writes to the same file
                ' that was read.
                Case Is = 2016

                    ' vyprazdneni dataset pro naplneni DTB daty
                    Me.KartyClenuDataSet.Povolenky2016.Clear()
                    ' definice binding Source jako souboru s daty k detilau povolenek
                    Povolenky2014BindingSource.DataMember = "Povolenky2016"

                    ' Definice adresy pro nacteni dat do tabulek pri vstupu do formulare
                    Povolenky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' definice adapteru pro nacitani dat
                    myAdaptor = New OleDbDataAdapter("SELECT * FROM Povolenky2016 WHERE IDClena = " & HledanyClenID & " ORDER BY DatumVydani", Povolenky2016TableAdapter.Connection)
                    ' naplnení datasetu daty z tabulky ..... bylo nastaveno AutoGenerate na false
                    myAdaptor.Fill(Me.KartyClenuDataSet.Povolenky2016)

                ' Same steps for 2017; rows come back ordered by DatumVydani, which sets the
                ' navigator's record order.
                Case Is = 2017

                    ' vyprazdneni dataset pro naplneni DTB daty
                    Me.KartyClenuDataSet.Povolenky2017.Clear()
                    ' definice binding Source jako souboru s daty k detilau povolenek
                    Povolenky2014BindingSource.DataMember = "Povolenky2017"

                    ' Definice adresy pro nacteni dat do tabulek pri vstupu do formulare
                    Povolenky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' definice adapteru pro nacitani dat
                    myAdaptor = New OleDbDataAdapter("SELECT * FROM Povolenky2017 WHERE IDClena = " & HledanyClenID & " ORDER BY DatumVydani", Povolenky2017TableAdapter.Connection)
                    ' naplnení datasetu daty z tabulky ..... bylo nastaveno AutoGenerate na false
                    myAdaptor.Fill(Me.KartyClenuDataSet.Povolenky2017)


                ' Same steps for 2018, with the filter on HledanyClenID keeping other members'
                ' rows out of the table.
                Case Is = 2018

                    ' vyprazdneni dataset pro naplneni DTB daty
                    Me.KartyClenuDataSet.Povolenky2018.Clear()
                    ' definice binding Source jako souboru s daty k detilau povolenek
                    Povolenky2014BindingSource.DataMember = "Povolenky2018"

                    ' Definice adresy pro nacteni dat do tabulek pri vstupu do formulare
                    Povolenky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' definice adapteru pro nacitani dat
                    myAdaptor = New OleDbDataAdapter("SELECT * FROM Povolenky2018 WHERE IDClena = " & HledanyClenID & " ORDER BY DatumVydani", Povolenky2018TableAdapter.Connection)
                    ' naplnení datasetu daty z tabulky ..... bylo nastaveno AutoGenerate na false
                    myAdaptor.Fill(Me.KartyClenuDataSet.Povolenky2018)

                ' Same steps for 2019; Clear comes before Fill so that reopening the form does not
                ' duplicate rows.
                Case Is = 2019

                    ' vyprazdneni dataset pro naplneni DTB daty
                    Me.KartyClenuDataSet.Povolenky2019.Clear()
                    ' definice binding Source jako souboru s daty k detilau povolenek
                    Povolenky2014BindingSource.DataMember = "Povolenky2019"

                    ' Definice adresy pro nacteni dat do tabulek pri vstupu do formulare
                    Povolenky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' definice adapteru pro nacitani dat
                    myAdaptor = New OleDbDataAdapter("SELECT * FROM Povolenky2019 WHERE IDClena = " & HledanyClenID & " ORDER BY DatumVydani", Povolenky2019TableAdapter.Connection)
                    ' naplnení datasetu daty z tabulky ..... bylo nastaveno AutoGenerate na false
                    myAdaptor.Fill(Me.KartyClenuDataSet.Povolenky2019)


                ' Same steps for 2020; the table adapter and the DataMember must name the same
                ' year, or saving writes a different table from the one shown.
                Case Is = 2020

                    ' vyprazdneni dataset pro naplneni DTB daty
                    Me.KartyClenuDataSet.Povolenky2020.Clear()
                    ' definice binding Source jako souboru s daty k detailau povolenek
                    Povolenky2014BindingSource.DataMember = "Povolenky2020"

                    ' definice pripojeni do databaze
                    Povolenky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze

                    ' definice adapteru pro nacitani dat
                    myAdaptor = New OleDbDataAdapter("SELECT * FROM Povolenky2020 WHERE IDClena = " & HledanyClenID & " ORDER BY DatumVydani", Povolenky2020TableAdapter.Connection)
                    ' naplnení datasetu daty z tabulky ..... bylo nastaveno AutoGenerate na false
                    myAdaptor.Fill(Me.KartyClenuDataSet.Povolenky2020)

            End Select

        Catch ex As Exception
            ' Any error while clearing, binding or filling ends up here. The form still opens, and
            ' the combo is still loaded below.
            MsgBox("Nepodařilo se otevřít záznamy brigád!")
        End Try

        ' The combo query sits outside the Try, so an error here leaves the Load handler with an
        ' exception instead of a message box.
        Dim ComboLetopocet As String
        ComboLetopocet = "SELECT PovolenkuVydal FROM CiselnikPovolenkuVydal"

        ' The adapter opens myConn for the fill and closes it afterwards.
        Dim myAdaptor1 As OleDbDataAdapter = New OleDbDataAdapter(ComboLetopocet, myConn)
        Dim DatasetTable1 As DataTable = New DataTable()
        ' The table receives one column, PovolenkuVydal, with one row per code-list entry.
        myAdaptor1.Fill(DatasetTable1)

        ' Inicializace obsahu Combo

        PovolenkuVydalComboBox.Items.Clear()
        ' The index runs from 0 to Count − 1, so an empty code list leaves the combo empty; items
        ' are added in the order the query returned them.
        For i As Long = 0 To DatasetTable1.Rows.Count - 1
            PovolenkuVydalComboBox.Items.Add(DatasetTable1.Rows(i).Item("PovolenkuVydal"))
        Next i

    End Sub

    ''' <summary>
    ''' Cancelling here keeps the form and its pending rows alive after a failed save; answering No
    ''' lets it close.
    ''' </summary>
    Private Sub PovolenkyDetail_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ZavriTo()
        ' UlozeniSelhalo is True only after a Yes answer whose save left changes behind.
        If UlozeniSelhalo Then e.Cancel = True

    End Sub

    ''' <summary>
    ''' Marking every key press as handled stops typed characters from entering the combo's text, so
    ''' its value can come only from picking a list item.
    ''' </summary>
    Private Sub PovolenkuVydalComboBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PovolenkuVydalComboBox.KeyPress

        e.Handled = True

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Assigning a Date to Text converts it to a string in the current culture's short date
        ' format; the bound column then parses that text back.
        DatumVydaniTextBox.Text = Today.Date()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' DateAdd with "d" and −1 gives the previous calendar day, crossing month and year
        ' boundaries correctly.
        DatumVydaniTextBox.Text = DateAdd("d", -1, Today.Date)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Same conversion as Button1, but into PlatnostOdTextBox.
        PlatnostOdTextBox.Text = Today.Date()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' The button's caption is joined with Letopocet and parsed by CDate under the current
        ' culture. If the combined string is not a valid date, CDate throws InvalidCastException.
        PlatnostOdTextBox.Text = CDate(Button4.Text & Letopocet)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' Same pattern as Button4, taking the date text from Button5's caption.
        PlatnostOdTextBox.Text = CDate(Button5.Text & Letopocet)

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' Same caption-plus-Letopocet parsing, writing the end date into PlatnostDoTextBox.
        PlatnostDoTextBox.Text = CDate(Button7.Text & Letopocet)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ' Same pattern as Button7, taking the date text from Button6's caption.
        PlatnostDoTextBox.Text = CDate(Button6.Text & Letopocet)

    End Sub

    ''' <summary>
    ''' The arrow-key handlers chain the fields in the order Kupon, DatumVydani, PlatnostOd,
    ''' PlatnostDo, PovolenkuVydal. Left moves back and Right moves forward, and SelectAll lets the
    ''' next typing replace the whole value.
    ''' </summary>
    Private Sub KuponTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles KuponTextBox.KeyDown

        ' KuponTextBox is first in the chain, so Left keeps focus on it and only reselects its
        ' text.
        If e.KeyCode = Keys.Left Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            DatumVydaniTextBox.Focus()
            DatumVydaniTextBox.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Left goes back to KuponTextBox and Right goes forward to PlatnostOdTextBox.
    ''' </summary>
    Private Sub DatumVydaniTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles DatumVydaniTextBox.KeyDown

        If e.KeyCode = Keys.Left Then
            KuponTextBox.Focus()
            KuponTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            PlatnostOdTextBox.Focus()
            PlatnostOdTextBox.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Left goes back to DatumVydaniTextBox and Right goes forward to PlatnostDoTextBox.
    ''' </summary>
    Private Sub PlatnostOdTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PlatnostOdTextBox.KeyDown

        If e.KeyCode = Keys.Left Then
            DatumVydaniTextBox.Focus()
            DatumVydaniTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            PlatnostDoTextBox.Focus()
            PlatnostDoTextBox.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Right moves to the combo, the last field, whose typed input is blocked by its KeyPress
    ''' handler.
    ''' </summary>
    Private Sub PlatnostDoTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PlatnostDoTextBox.KeyDown

        If e.KeyCode = Keys.Left Then
            PlatnostOdTextBox.Focus()
            PlatnostOdTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            PovolenkuVydalComboBox.Focus()
            PovolenkuVydalComboBox.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' The combo is last in the chain, so Right keeps focus on it and only reselects its text.
    ''' </summary>
    Private Sub PovolenkuVydalComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PovolenkuVydalComboBox.KeyDown

        If e.KeyCode = Keys.Left Then
            PlatnostDoTextBox.Focus()
            PlatnostDoTextBox.SelectAll()
        End If
        If e.KeyCode = Keys.Right Then
            PovolenkuVydalComboBox.Focus()
            PovolenkuVydalComboBox.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Adds a record only within the licence limit. The count is read from the database table for
    ''' the current Letopocet and covers all members, not just the one shown.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

        ' kontrola na demoverzi .... max 10 povolenek

        Dim myConn = New OleDbConnection()
        Dim myStr1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim myStr2 As String = "Data Source = " & AdresaDatabaze

        myConn.ConnectionString = myStr1 & myStr2

        ' Example: Letopocet = 2016 gives "Select ID FROM Povolenky2016", which returns one row
        ' per stored record.
        Dim myAdaptor As OleDbDataAdapter = New OleDbDataAdapter("Select ID FROM Povolenky" & Letopocet, myConn)

        Dim DatasetTable As DataTable = New DataTable()
        ' This fill sits outside any Try, so a database error escapes the click handler. Rows
        ' added but not yet saved are not counted.
        myAdaptor.Fill(DatasetTable)

        ' Above 10, adding is never limited by the count.
        If LicencePocetClenuMO > 10 Then
            ' AddNew creates a row in the table currently bound, pre-filled from the column
            ' defaults set in the Load handler.
            Povolenky2014BindingSource.AddNew()
        End If

        ' At 10 or below, LicencePocetClenuMO is the cap. Example: with a value of 10, a table
        ' holding 9 rows allows one more, and 10 rows gives the message instead.
        If LicencePocetClenuMO <= 10 Then
            ' verze je verzi DEMO, povoleno vydat nejvyse 10 povolenek 
            If DatasetTable.Rows.Count < LicencePocetClenuMO Then
                Povolenky2014BindingSource.AddNew()
            Else
                ' The message always mentions ten, while the check compares against
                ' LicencePocetClenuMO.
                MsgBox("Lituji, ale aplikace běží v režimu demoverze," & vbCrLf & "při kterém můžete vydat nejvýše deset povolenek!" & vbCr & "Nemohu proto založit další záznam vydané povolenky!")
            End If
        End If


    End Sub
End Class
