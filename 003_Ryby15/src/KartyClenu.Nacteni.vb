Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports Spire.Barcode


Partial Public Class KartyClenu
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the member card screen for the year in Letopocet. It fills the member data and the
    ''' chosen year's detail tables, fills the pick lists, reads the Nastaveni switch, highlights
    ''' the year and sets defaults for new member rows.
    ''' </summary>
    Private Sub KartyClenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PrazdnaPole is handed the whole form and runs first, before the title, any fill or any
        ' list is set. Whatever it does to the controls therefore happens before the data arrives.
        PrazdnaPole(Me)
        'Nastavení připojení k databázi
        Dim cn As New OleDbConnection
        ' This separate connection serves only the lookup lists and settings read after the Try.
        ' OleDbDataAdapter.Fill opens and closes it on its own when it is closed.
        Dim tstring1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' AdresaDatabaze is read each time Load runs. The same provider and path text is typed
        ' again for every table adapter below, so a change to the provider has to be made in each
        ' of those places as well as here.
        Dim tstring2 As String = "Data Source = " & AdresaDatabaze
        cn.ConnectionString = tstring1 & tstring2
        'Nadefinování proměnných
        Dim da_skupinaclenu, da_urad, da_nastaveni, da_parametr1 As OleDbDataAdapter
        Dim dt_skupinaclenu, dt_urad, dt_nastaveni, dt_parametr1 As DataTable
        ' The Long counters are row positions for the lookup loops. They run from 0 to Rows.Count
        ' - 1, so an empty table gives the range 0 to -1 and the loop body never runs.
        Dim vysledek_skupinaclenu, vysledek_urad As Long
        Dim sql_skupinaclenu, sql_urad, sql_nastaveni, sql_parametr1 As String
        ' ii is shared by the surname loop and the card-number loop, and each loop restarts it at
        ' 0.
        Dim ii As Integer
        '--------------------------------------------------------------------------------------------------------------------------------
        Me.Text = "Karty členů - " & Letopocet 'Přejmenování formuláře na kartam členů daného roku
        ' A failure in any fill jumps straight to the Catch and skips every later fill. For
        ' example, if the Vyznamenani fill throws, Poznamky and the whole yearly block stay empty,
        ' while the rest of Load still runs.
        Try
            '--------------------------------------------------------------------------------------------------------------------------------
            CleniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            '--------------------------------------------------------------------------------------------------------------------------------
            'Aktivace datových tabulek s členů
            Dim dtap1 As New OleDbDataAdapter(SQLKartyClenu, CleniTableAdapter.Connection)
            ' The member rows are filled before the tables that hang off them through the Cleni_
            ' relations. This fill uses SQLKartyClenu instead of the adapter's own query, over the
            ' connection string set just above.
            dtap1.Fill(Me.KartyClenuDataSet.Cleni)
            'Aktivace datové tabulky s povinnostmi a štáby, které člen musí absolvovat
            KarnaOpatreniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' The relation name as DataMember links these rows to the member they belong to
            ' through Cleni_KarnaOpatreni. The same pattern is used for awards and notes below.
            KarnaOpatreniBindingSource.DataMember = "Cleni_KarnaOpatreni"
            ' The adapter's own query decides which rows load. The relation set on the binding
            ' source only narrows what is shown to the current member's rows.
            KarnaOpatreniTableAdapter.Fill(Me.KartyClenuDataSet.KarnaOpatreni)
            'Aktivace datové tabulky s vyznamenáními
            VyznamenaniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' Awards follow the same order as the measures above: connection string, then relation
            ' as DataMember, then the fill.
            VyznamenaniBindingSource.DataMember = "Cleni_Vyznamenani"
            ' An error here, for example a missing table in the file, ends the Try and leaves
            ' Poznamky and all of the chosen year's tables unloaded.
            VyznamenaniTableAdapter.Fill(Me.KartyClenuDataSet.Vyznamenani)
            'Aktivace datové tabulky s poznámkami o členů
            PoznamkyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' Poznamky is the last table that is loaded the same way for every year. The tables
            ' after it depend on Letopocet.
            PoznamkyBindingSource.DataMember = "Cleni_Poznamky"
            PoznamkyTableAdapter.Fill(Me.KartyClenuDataSet.Poznamky)
            '-----------------------------------------------------------------------------------------------------------------------
            'Aktivace datových tabulek pro Brigády:
            Select Case Letopocet
                ' Only the year in Letopocet is loaded, and the other years' tables in
                ' KartyClenuDataSet stay empty. A Letopocet outside 2014 to 2020 matches no case,
                ' so no yearly table is filled and the four binding sources keep whatever
                ' DataMember they already had.
                Case 2014
                    ' Each yearly adapter gets its connection string set right before its own
                    ' fill, the same as the four tables above.
                    Brigady2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' In 2014 the binding source and the relation carry the same year. In the
                    ' later cases the 2014 binding sources are reused with another year's
                    ' relation.
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2014"
                    ' The fill target is the Brigady2014 table of the data set, the same table
                    ' that the relation Cleni_Brigady2014 points into.
                    Brigady2014TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2014)
                    'Povolenky
                    Povolenky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Permits are tied to the member through Cleni_Povolenky2014 before their rows
                    ' are filled.
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2014"
                    Povolenky2014TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2014)
                    'Platby
                    Platby2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Payments use the same three steps: connection string, relation, then fill.
                    Platby2014BindingSource.DataMember = "Cleni_Platby2014"
                    Platby2014TableAdapter.Fill(Me.KartyClenuDataSet.Platby2014)
                    'Úlovky
                    Ulovky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Catches are the fourth and last yearly table filled for 2014.
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2014"
                    Ulovky2014TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2014)
                ' From here on each case repeats the same four groups of steps, for work shifts,
                ' permits, payments and catches. Only the year in the adapter, relation and table
                ' names changes.
                Case 2015
                    Brigady2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Every year from 2015 on still points the Brigady2014, Povolenky2014,
                    ' Platby2014 and Ulovky2014 binding sources at the chosen year's relation, so
                    ' one set of binding sources serves all years. Only DataMember and the Fill
                    ' target change per year.
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2015"
                    ' The rows go into Brigady2015, while the grid reads through the 2014 binding
                    ' source. The relation name set just before is what connects the two.
                    Brigady2015TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2015)
                    'Povolenky
                    Povolenky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Permits for 2015 are shown through Povolenky2014BindingSource by way of the
                    ' Cleni_Povolenky2015 relation.
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2015"
                    Povolenky2015TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2015)
                    'Platby
                    Platby2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Payments for 2015 reach the grid through Platby2014BindingSource in the same
                    ' way.
                    Platby2014BindingSource.DataMember = "Cleni_Platby2015"
                    Platby2015TableAdapter.Fill(Me.KartyClenuDataSet.Platby2015)
                    'Úlovky
                    Ulovky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' Catches for 2015 reach the grid through Ulovky2014BindingSource in the same
                    ' way.
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2015"
                    Ulovky2015TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2015)
                ' The 2016 case follows the 2015 steps, with the 2016 adapters, relations and
                ' tables.
                Case 2016
                    Brigady2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2016"
                    Brigady2016TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2016)
                    'Povolenky
                    Povolenky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2016"
                    Povolenky2016TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2016)
                    'Platby
                    Platby2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2016"
                    Platby2016TableAdapter.Fill(Me.KartyClenuDataSet.Platby2016)
                    'Úlovky
                    Ulovky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2016"
                    Ulovky2016TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2016)
                ' The 2017 case follows the 2015 pattern, and only the year suffix differs.
                Case 2017
                    Brigady2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2017"
                    Brigady2017TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2017)
                    'Povolenky
                    Povolenky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2017"
                    Povolenky2017TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2017)
                    'Platby
                    Platby2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2017"
                    Platby2017TableAdapter.Fill(Me.KartyClenuDataSet.Platby2017)
                    'Úlovky
                    Ulovky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2017"
                    Ulovky2017TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2017)
                ' The 2018 case repeats the same four groups with the 2018 names.
                Case 2018
                    Brigady2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2018"
                    Brigady2018TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2018)
                    'Povolenky
                    Povolenky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2018"
                    Povolenky2018TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2018)
                    'Platby
                    Platby2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2018"
                    Platby2018TableAdapter.Fill(Me.KartyClenuDataSet.Platby2018)
                    'Úlovky
                    Ulovky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2018"
                    Ulovky2018TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2018)
                ' The 2019 case repeats the same four groups with the 2019 names.
                Case 2019
                    Brigady2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2019"
                    Brigady2019TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2019)
                    'Povolenky
                    Povolenky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2019"
                    Povolenky2019TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2019)
                    'Platby
                    Platby2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2019"
                    Platby2019TableAdapter.Fill(Me.KartyClenuDataSet.Platby2019)
                    'Úlovky
                    Ulovky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2019"
                    Ulovky2019TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2019)
                ' 2020 is the last year with a case here. For any later Letopocet, none of the
                ' yearly tables is filled.
                Case 2020
                    Brigady2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Brigady2014BindingSource.DataMember = "Cleni_Brigady2020"
                    Brigady2020TableAdapter.Fill(Me.KartyClenuDataSet.Brigady2020)
                    'Povolenky
                    Povolenky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2020"
                    Povolenky2020TableAdapter.Fill(Me.KartyClenuDataSet.Povolenky2020)
                    'Platby
                    Platby2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Platby2014BindingSource.DataMember = "Cleni_Platby2020"
                    Platby2020TableAdapter.Fill(Me.KartyClenuDataSet.Platby2020)
                    'Úlovky
                    Ulovky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2020"
                    ' This is the last fill inside the Try. Everything after End Try runs even
                    ' when a fill above failed.
                    Ulovky2020TableAdapter.Fill(Me.KartyClenuDataSet.Ulovky2020)
            End Select
            '-----------------------------------------------------------------------------------------------------------------------------------------
        Catch ex As Exception
            ' After this message, loading goes on. The pick lists and settings below open their
            ' own connection to the same file and are not covered by this handler.
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try
        'Načtení ze skupiny členů
        sql_skupinaclenu = "Select SkupinaClenu FROM CiselnikSkupinyClenu"
        ' The lookup adapters use cn instead of the table adapters' connections. They therefore
        ' still load when a fill in the Try failed, as long as the file at AdresaDatabaze opens.
        da_skupinaclenu = New OleDbDataAdapter(sql_skupinaclenu, cn)
        dt_skupinaclenu = New DataTable
        ' No handler covers this fill. If the file cannot be opened or CiselnikSkupinyClenu is
        ' missing, the exception leaves Load here and nothing below runs.
        da_skupinaclenu.Fill(dt_skupinaclenu)
        ' The same group names go into all seven yearly group combo boxes, in the order the query
        ' returns them, so every year offers an identical list.
        For vysledek_skupinaclenu = 0 To dt_skupinaclenu.Rows.Count - 1
            ' For example, if the query returns three groups, each of the seven combo boxes ends
            ' with the same three items at positions 0 to 2. Items are added to whatever the boxes
            ' already hold, without clearing them first.
            Skupina2014ComboBox.Items.Add(dt_skupinaclenu.Rows(vysledek_skupinaclenu).Item("SkupinaClenu"))
            Skupina2015ComboBox.Items.Add(dt_skupinaclenu.Rows(vysledek_skupinaclenu).Item("SkupinaClenu"))
            Skupina2016ComboBox.Items.Add(dt_skupinaclenu.Rows(vysledek_skupinaclenu).Item("SkupinaClenu"))
            Skupina2017ComboBox.Items.Add(dt_skupinaclenu.Rows(vysledek_skupinaclenu).Item("SkupinaClenu"))
            Skupina2018ComboBox.Items.Add(dt_skupinaclenu.Rows(vysledek_skupinaclenu).Item("SkupinaClenu"))
            Skupina2019ComboBox.Items.Add(dt_skupinaclenu.Rows(vysledek_skupinaclenu).Item("SkupinaClenu"))
            Skupina2020ComboBox.Items.Add(dt_skupinaclenu.Rows(vysledek_skupinaclenu).Item("SkupinaClenu"))
        Next
        'Načtení ze úřadů
        sql_urad = "Select Urad FROM CiselnikUrady"
        ' Offices come from CiselnikUrady through cn, the same way as the member groups.
        da_urad = New OleDbDataAdapter(sql_urad, cn)
        dt_urad = New DataTable
        ' An empty CiselnikUrady gives zero rows, so the loop below adds no items.
        da_urad.Fill(dt_urad)
        ' The offices list fills the choice for who issued the card. It is loaded once per form
        ' opening, so entries added to CiselnikUrady later only show after reopening.
        For vysledek_urad = 0 To dt_urad.Rows.Count - 1
            ' Each office is added as the raw value of the Urad column, in the order the query
            ' returns it.
            ListekVydalComboBox.Items.Add(dt_urad.Rows(vysledek_urad).Item("Urad"))
        Next
        '----------Načtení parametru1------------------------------------
        sql_nastaveni = "Select * FROM Nastaveni"
        ' The whole Nastaveni table is read into dt_nastaveni. The switch below is read through
        ' its own narrower query, not from this table.
        da_nastaveni = New OleDbDataAdapter(sql_nastaveni, cn)
        dt_nastaveni = New DataTable
        da_nastaveni.Fill(dt_nastaveni)
        '--------------------------------------------------------------------------
        sql_parametr1 = "Select Parametr1 FROM Nastaveni"
        da_parametr1 = New OleDbDataAdapter(sql_parametr1, cn)
        dt_parametr1 = New DataTable
        da_parametr1.Fill(dt_parametr1)
        ' Only the first row of Nastaveni is read. This code sits outside the Try, so an empty
        ' Nastaveni table or an unreachable database file throws here instead of showing the
        ' message above.
        AktivaceParametr1 = dt_parametr1.Rows(0).Item("Parametr1")
        ' When Parametr1 is True, the user is warned that the sums of catches and work hours and
        ' the count of unreturned catch reports are switched off on the cards. ButtonData is only
        ' visible in that state.
        If AktivaceParametr1 = True Then
            ' Load runs before the form is first shown. The warning therefore pops up before the
            ' cards appear, each time the form is opened while the switch is on.
            MsgBox("Pozor, máte deaktivované sčítání úlovků, brigádních hodin" & vbCrLf & "a nevrácených sůmářů úlovků na kartách členů!")
            Me.ButtonData.Visible = True
        Else
            ' With the switch off the button is hidden here, so its visibility does not depend on
            ' the designer setting.
            Me.ButtonData.Visible = False
        End If
        '-----------------------------------------------------------------------
        For ii = 0 To KartyClenuDataSet.Tables("Cleni").Rows.Count - 1 'Načítání příjemních pro rozbalovací nabídku
            ' Surnames are added in the order of the Cleni rows as SQLKartyClenu returned them. If
            ' the Cleni fill failed, the table has zero rows, the loop runs 0 to -1 and both
            ' search lists stay empty. Two members with the same surname give two identical items.
            Me.ComboBoxHledejPrijmeni.Items.Add(KartyClenuDataSet.Tables("Cleni").Rows(ii).Item("Prijmeni"))
        Next
        ' Card numbers come from the same rows in the same order as the surnames above.
        For ii = 0 To KartyClenuDataSet.Tables("Cleni").Rows.Count - 1 'Načítání čísel legitimací pro rozbalovací nabídku
            ' Item i of this list and item i of the surname list both come from row i of Cleni.
            ' Rows added or deleted after Load update neither list.
            Me.ComboBoxHledejCisloLegitimace.Items.Add(KartyClenuDataSet.Tables("Cleni").Rows(ii).Item("Legitimace"))
        Next
        'Nastavení znamének dle letopočtu
        Select Case Letopocet
            ' Exactly one year label and one Znamka checkbox get PaleTurquoise and the other six
            ' get Silver. The label number is the year minus 2010, so 2017 highlights Label7 and
            ' Znamka2017CheckBox.
            Case 2014
                ' Every label and checkbox is set in each case, so for a year in range their
                ' colour never depends on what the designer gave them.
                Label4.BackColor = Color.PaleTurquoise
                Label5.BackColor = Color.Silver
                Label6.BackColor = Color.Silver
                Label7.BackColor = Color.Silver
                Label8.BackColor = Color.Silver
                Label9.BackColor = Color.Silver
                Label10.BackColor = Color.Silver
                '------------------------------
                Znamka2014CheckBox.BackColor = Color.PaleTurquoise
                Znamka2015CheckBox.BackColor = Color.Silver
                Znamka2016CheckBox.BackColor = Color.Silver
                Znamka2017CheckBox.BackColor = Color.Silver
                Znamka2018CheckBox.BackColor = Color.Silver
                Znamka2019CheckBox.BackColor = Color.Silver
                Znamka2020CheckBox.BackColor = Color.Silver
                ' TabPage2, TabPage3, TabPage7 and TabPage8 hold the year-bound work shift,
                ' permit, payment and catch data, so their titles follow Letopocet. A year outside
                ' 2014 to 2020 leaves both the titles and the highlighting as designed.
                TabControl1.TabPages("TabPage2").Text = "Brigády 2014"
                TabControl1.TabPages("TabPage3").Text = "Povolenky 2014"
                TabControl1.TabPages("TabPage7").Text = "Platby 2014"
                TabControl1.TabPages("TabPage8").Text = "Úlovky 2014"
            ' The 2015 case has the same layout as 2014, with the turquoise moved to Label5 and
            ' Znamka2015CheckBox.
            Case 2015
                Label4.BackColor = Color.Silver
                Label5.BackColor = Color.PaleTurquoise
                Label6.BackColor = Color.Silver
                Label7.BackColor = Color.Silver
                Label8.BackColor = Color.Silver
                Label9.BackColor = Color.Silver
                Label10.BackColor = Color.Silver
                '------------------------------
                Znamka2014CheckBox.BackColor = Color.Silver
                Znamka2015CheckBox.BackColor = Color.PaleTurquoise
                Znamka2016CheckBox.BackColor = Color.Silver
                Znamka2017CheckBox.BackColor = Color.Silver
                Znamka2018CheckBox.BackColor = Color.Silver
                Znamka2019CheckBox.BackColor = Color.Silver
                Znamka2020CheckBox.BackColor = Color.Silver
                ' The tab titles carry the same year as the tables loaded in the Try, so the
                ' titles match the data shown under them.
                TabControl1.TabPages("TabPage2").Text = "Brigády 2015"
                TabControl1.TabPages("TabPage3").Text = "Povolenky 2015"
                TabControl1.TabPages("TabPage7").Text = "Platby 2015"
                TabControl1.TabPages("TabPage8").Text = "Úlovky 2015"
            ' For 2016 the highlight falls on Label6 and Znamka2016CheckBox, the third of the
            ' seven.
            Case 2016
                Label4.BackColor = Color.Silver
                Label5.BackColor = Color.Silver
                Label6.BackColor = Color.PaleTurquoise
                Label7.BackColor = Color.Silver
                Label8.BackColor = Color.Silver
                Label9.BackColor = Color.Silver
                Label10.BackColor = Color.Silver
                '------------------------------
                Znamka2014CheckBox.BackColor = Color.Silver
                Znamka2015CheckBox.BackColor = Color.Silver
                Znamka2016CheckBox.BackColor = Color.PaleTurquoise
                Znamka2017CheckBox.BackColor = Color.Silver
                Znamka2018CheckBox.BackColor = Color.Silver
                Znamka2019CheckBox.BackColor = Color.Silver
                Znamka2020CheckBox.BackColor = Color.Silver
                TabControl1.TabPages("TabPage2").Text = "Brigády 2016"
                TabControl1.TabPages("TabPage3").Text = "Povolenky 2016"
                TabControl1.TabPages("TabPage7").Text = "Platby 2016"
                TabControl1.TabPages("TabPage8").Text = "Úlovky 2016"
            ' For 2017 the highlight falls on the fourth label and checkbox, since 2017 minus 2010
            ' is 7.
            Case 2017
                Label4.BackColor = Color.Silver
                Label5.BackColor = Color.Silver
                Label6.BackColor = Color.Silver
                Label7.BackColor = Color.PaleTurquoise
                Label8.BackColor = Color.Silver
                Label9.BackColor = Color.Silver
                Label10.BackColor = Color.Silver
                '------------------------------
                Znamka2014CheckBox.BackColor = Color.Silver
                Znamka2015CheckBox.BackColor = Color.Silver
                Znamka2016CheckBox.BackColor = Color.Silver
                Znamka2017CheckBox.BackColor = Color.PaleTurquoise
                Znamka2018CheckBox.BackColor = Color.Silver
                Znamka2019CheckBox.BackColor = Color.Silver
                Znamka2020CheckBox.BackColor = Color.Silver
                TabControl1.TabPages("TabPage2").Text = "Brigády 2017"
                TabControl1.TabPages("TabPage3").Text = "Povolenky 2017"
                TabControl1.TabPages("TabPage7").Text = "Platby 2017"
                TabControl1.TabPages("TabPage8").Text = "Úlovky 2017"
            ' For 2018 the highlight falls on Label8 and Znamka2018CheckBox, and the rest are
            ' Silver.
            Case 2018
                Label4.BackColor = Color.Silver
                Label5.BackColor = Color.Silver
                Label6.BackColor = Color.Silver
                Label7.BackColor = Color.Silver
                Label8.BackColor = Color.PaleTurquoise
                Label9.BackColor = Color.Silver
                Label10.BackColor = Color.Silver
                '------------------------------
                Znamka2014CheckBox.BackColor = Color.Silver
                Znamka2015CheckBox.BackColor = Color.Silver
                Znamka2016CheckBox.BackColor = Color.Silver
                Znamka2017CheckBox.BackColor = Color.Silver
                Znamka2018CheckBox.BackColor = Color.PaleTurquoise
                Znamka2019CheckBox.BackColor = Color.Silver
                Znamka2020CheckBox.BackColor = Color.Silver
                TabControl1.TabPages("TabPage2").Text = "Brigády 2018"
                TabControl1.TabPages("TabPage3").Text = "Povolenky 2018"
                TabControl1.TabPages("TabPage7").Text = "Platby 2018"
                TabControl1.TabPages("TabPage8").Text = "Úlovky 2018"
            ' For 2019 the highlight falls on Label9 and Znamka2019CheckBox.
            Case 2019
                Label4.BackColor = Color.Silver
                Label5.BackColor = Color.Silver
                Label6.BackColor = Color.Silver
                Label7.BackColor = Color.Silver
                Label8.BackColor = Color.Silver
                Label9.BackColor = Color.PaleTurquoise
                Label10.BackColor = Color.Silver
                '------------------------------
                Znamka2014CheckBox.BackColor = Color.Silver
                Znamka2015CheckBox.BackColor = Color.Silver
                Znamka2016CheckBox.BackColor = Color.Silver
                Znamka2017CheckBox.BackColor = Color.Silver
                Znamka2018CheckBox.BackColor = Color.Silver
                Znamka2019CheckBox.BackColor = Color.PaleTurquoise
                Znamka2020CheckBox.BackColor = Color.Silver
                TabControl1.TabPages("TabPage2").Text = "Brigády 2019"
                TabControl1.TabPages("TabPage3").Text = "Povolenky 2019"
                TabControl1.TabPages("TabPage7").Text = "Platby 2019"
                TabControl1.TabPages("TabPage8").Text = "Úlovky 2019"
            ' 2020 is the last case. Label10 and Znamka2020CheckBox, the seventh pair, take the
            ' highlight.
            Case 2020
                Label4.BackColor = Color.Silver
                Label5.BackColor = Color.Silver
                Label6.BackColor = Color.Silver
                Label7.BackColor = Color.Silver
                Label8.BackColor = Color.Silver
                Label9.BackColor = Color.Silver
                Label10.BackColor = Color.PaleTurquoise
                '------------------------------
                Znamka2014CheckBox.BackColor = Color.Silver
                Znamka2015CheckBox.BackColor = Color.Silver
                Znamka2016CheckBox.BackColor = Color.Silver
                Znamka2017CheckBox.BackColor = Color.Silver
                Znamka2018CheckBox.BackColor = Color.Silver
                Znamka2019CheckBox.BackColor = Color.Silver
                Znamka2020CheckBox.BackColor = Color.PaleTurquoise
                TabControl1.TabPages("TabPage2").Text = "Brigády 2020"
                TabControl1.TabPages("TabPage3").Text = "Povolenky 2020"
                TabControl1.TabPages("TabPage7").Text = "Platby 2020"
                TabControl1.TabPages("TabPage8").Text = "Úlovky 2020"
        End Select
        'Výchozí nastavení
        KartyClenuDataSet.Tables(0).Columns.Item("PlatceBrigad").DefaultValue = False
        ' Zena and Znacka start as False for a new member row instead of being empty.
        KartyClenuDataSet.Tables(0).Columns.Item("Zena").DefaultValue = False
        KartyClenuDataSet.Tables(0).Columns.Item("Znacka").DefaultValue = False
        ' Titles start as empty strings, not null, for a new member.
        KartyClenuDataSet.Tables(0).Columns.Item("TitulPred").DefaultValue = ""
        KartyClenuDataSet.Tables(0).Columns.Item("TitulZa").DefaultValue = ""
        ' The year is fixed once, when the form loads. A member added after New Year in a form
        ' opened the previous day still gets the previous year.
        KartyClenuDataSet.Tables(0).Columns.Item("ClenOdRoku").DefaultValue = Today.Year
        ' PSC starts at zero, not empty, for a new member.
        KartyClenuDataSet.Tables(0).Columns.Item("PSC").DefaultValue = 0
        'Výchozí nastavení skupin
        KartyClenuDataSet.Tables(0).Columns.Item("Skupina2014").DefaultValue = "---"
        KartyClenuDataSet.Tables(0).Columns.Item("Skupina2015").DefaultValue = "---"
        KartyClenuDataSet.Tables(0).Columns.Item("Skupina2016").DefaultValue = "---"
        KartyClenuDataSet.Tables(0).Columns.Item("Skupina2017").DefaultValue = "---"
        KartyClenuDataSet.Tables(0).Columns.Item("Skupina2018").DefaultValue = "---"
        KartyClenuDataSet.Tables(0).Columns.Item("Skupina2019").DefaultValue = "---"
        KartyClenuDataSet.Tables(0).Columns.Item("Skupina2020").DefaultValue = "---"
        'Výchozí nastavení věkových skupin
        KartyClenuDataSet.Tables(0).Columns.Item("VekovaSkupina2014").DefaultValue = "Dospělí"
        KartyClenuDataSet.Tables(0).Columns.Item("VekovaSkupina2015").DefaultValue = "Dospělí"
        KartyClenuDataSet.Tables(0).Columns.Item("VekovaSkupina2016").DefaultValue = "Dospělí"
        KartyClenuDataSet.Tables(0).Columns.Item("VekovaSkupina2017").DefaultValue = "Dospělí"
        KartyClenuDataSet.Tables(0).Columns.Item("VekovaSkupina2018").DefaultValue = "Dospělí"
        KartyClenuDataSet.Tables(0).Columns.Item("VekovaSkupina2019").DefaultValue = "Dospělí"
        KartyClenuDataSet.Tables(0).Columns.Item("VekovaSkupina2020").DefaultValue = "Dospělí"
        'Výchozí nastavení stavu členství
        KartyClenuDataSet.Tables(0).Columns.Item("StavClenstvi2014").DefaultValue = "Člen"
        KartyClenuDataSet.Tables(0).Columns.Item("StavClenstvi2015").DefaultValue = "Člen"
        KartyClenuDataSet.Tables(0).Columns.Item("StavClenstvi2016").DefaultValue = "Člen"
        KartyClenuDataSet.Tables(0).Columns.Item("StavClenstvi2017").DefaultValue = "Člen"
        KartyClenuDataSet.Tables(0).Columns.Item("StavClenstvi2018").DefaultValue = "Člen"
        KartyClenuDataSet.Tables(0).Columns.Item("StavClenstvi2019").DefaultValue = "Člen"
        KartyClenuDataSet.Tables(0).Columns.Item("StavClenstvi2020").DefaultValue = "Člen"
        'Výchozí nastavení Brigadnich omezeni
        KartyClenuDataSet.Tables(0).Columns.Item("BrigadniOmezeni2014").DefaultValue = "Žádné"
        KartyClenuDataSet.Tables(0).Columns.Item("BrigadniOmezeni2015").DefaultValue = "Žádné"
        KartyClenuDataSet.Tables(0).Columns.Item("BrigadniOmezeni2016").DefaultValue = "Žádné"
        KartyClenuDataSet.Tables(0).Columns.Item("BrigadniOmezeni2017").DefaultValue = "Žádné"
        KartyClenuDataSet.Tables(0).Columns.Item("BrigadniOmezeni2018").DefaultValue = "Žádné"
        KartyClenuDataSet.Tables(0).Columns.Item("BrigadniOmezeni2019").DefaultValue = "Žádné"
        KartyClenuDataSet.Tables(0).Columns.Item("BrigadniOmezeni2020").DefaultValue = "Žádné"
        'Vychozí nastaveni zamunek
        KartyClenuDataSet.Tables(0).Columns.Item("Znamka2014").DefaultValue = False
        KartyClenuDataSet.Tables(0).Columns.Item("Znamka2015").DefaultValue = False
        KartyClenuDataSet.Tables(0).Columns.Item("Znamka2016").DefaultValue = False
        KartyClenuDataSet.Tables(0).Columns.Item("Znamka2017").DefaultValue = False
        KartyClenuDataSet.Tables(0).Columns.Item("Znamka2018").DefaultValue = False
        KartyClenuDataSet.Tables(0).Columns.Item("Znamka2019").DefaultValue = False
        KartyClenuDataSet.Tables(0).Columns.Item("Znamka2020").DefaultValue = False
        'Načtení povinnosti
        NactiPovinnosti()
        Vypocty()
        Me.TitulPredTextBox.Focus()
    End Sub

End Class
