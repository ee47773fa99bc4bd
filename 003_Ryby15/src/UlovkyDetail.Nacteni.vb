' Prepares the detail form for one member's records in a single season, chosen by the global
' Letopocet, and only the years 2014 to 2020 are handled. On load it first builds the form's
' title. It then sets default values on that season's typed DataTable in KartyClenuDataSet, so
' that rows added later start with the member ID from HledanyClenID, Dochazky at 1 and every KS
' and KG column at 0. Next it clears the same table and points the shared binding source at it.
' Finally an OleDb adapter runs the SQLUlovkyClena query against the Jet database at
' AdresaDatabaze to refill the table. The defaults are set before the fill, and only the fill
' steps are wrapped in error handling.
Imports Spire.Barcode

Partial Public Class UlovkyDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads, in a fixed order: the PrazdnaPole call, the title, the column
    ''' defaults, then the fill. Every step depends on Letopocet, which is read by two Select Case
    ''' blocks that list the same seven years. Each year maps to its own table Ulovky&lt;year&gt;
    ''' and its own Ulovky&lt;year&gt;TableAdapter, but every year uses the single binding source
    ''' Ulovky2014BindingSource. Nothing is returned; the result is the refilled table and whatever
    ''' is bound to it.
    ''' </summary>
    Private Sub UlovkyDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' It is called first, with the form itself as its argument, so whatever it does to the
        ' form happens before the title and the bound data below are set.
        PrazdnaPole(Me)
        ' The & operator turns a number into its text. With Letopocet = 2016 and PrenosClena = 42,
        ' the group box reads "Úlovky 2016 člena 42". The title is set before any Select, so it
        ' shows any year, even one that loads nothing.
        GroupBox1.Text = "Úlovky " & Letopocet & " člena " & PrenosClena
        ' There is no Case Else. A Letopocet outside 2014 to 2020 sets no defaults here, and the
        ' fill Select below also matches nothing. The form then opens with only its title: no
        ' table is cleared, rebound or filled, and no message is shown.
        Select Case Letopocet
            ' Each season case makes 54 assignments in the same order: IDClena, Dochazky, 26 KS
            ' columns (25 species plus CelkemKS), then 26 KG columns in the same species order. A
            ' DataColumn's DefaultValue is used only for rows created after it is set, for example
            ' through NewRow or a binding source's AddNew. Rows already in the table keep the
            ' values they hold.
            Case 2014
                '' Vynulovat hodnoty v úlovcích - musí se napsat do záznamu, aby se nezobrazovaly prázdné hodnoty
                KartyClenuDataSet.Ulovky2014.Columns("IDClena").DefaultValue = HledanyClenID
                ' Apart from IDClena, Dochazky is the only column here with a default other than
                ' 0. A freshly added row starts with Dochazky = 1 while all its KS and KG values
                ' are 0.
                KartyClenuDataSet.Ulovky2014.Columns("Dochazky").DefaultValue = 1
                ' DefaultValue converts the assigned Integer 0 to the column's DataType and throws
                ' if it cannot. A name that matches no column makes Columns(...) return Nothing,
                ' so the assignment throws. These lines are outside the Try below, so such an
                ' error is not caught by its Catch and propagates out of the Load handler.
                KartyClenuDataSet.Ulovky2014.Columns("KaprKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("LinKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("CejnKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("TloustKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("OkounKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("ParmaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("OstroretkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("PodoustevKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("StikaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("CandatKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("SumecKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("UhorKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("PObecnyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("PDuhovyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("LipanKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("SivenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("BolenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("ManenaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("HlavatkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("AmurKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("TolstolobikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("KarasKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("MnikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("JesenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("OstatniKS").DefaultValue = 0
                ' CelkemKS defaults to 0 like the 25 species KS columns above it, so a new row
                ' starts with its total matching their sum: 25 × 0 = 0.
                KartyClenuDataSet.Ulovky2014.Columns("CelkemKS").DefaultValue = 0
                ' The KG block starts here, in the same species order as the KS block, ending with
                ' OstatniKG and then CelkemKG. The Integer 0 is converted to each column's type,
                ' so a Double column gets 0.0.
                KartyClenuDataSet.Ulovky2014.Columns("KaprKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("LinKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("CejnKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("TloustKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("OkounKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("ParmaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("OstroretkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("PodoustevKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("StikaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("CandatKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("SumecKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("UhorKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("PObecnyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("PDuhovyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("LipanKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("SivenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("BolenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("ManenaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("HlavatkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("AmurKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("TolstolobikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("KarasKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("MnikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("JesenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2014.Columns("OstatniKG").DefaultValue = 0
                ' This is the last default for 2014. Select Case runs only one branch, so no other
                ' season's table is touched on this load.
                KartyClenuDataSet.Ulovky2014.Columns("CelkemKG").DefaultValue = 0
            ' These are the same 54 defaults as for 2014, set on the separate Ulovky2015 table.
            ' Each DataTable has its own DataColumn objects, so defaults set on one season's table
            ' never carry over to another's.
            Case 2015
                '' Vynulovat hodnoty v úlovcích - musí se napsat do záznamu, aby se nezobrazovaly prázdné hodnoty
                KartyClenuDataSet.Ulovky2015.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Ulovky2015.Columns("Dochazky").DefaultValue = 1
                KartyClenuDataSet.Ulovky2015.Columns("KaprKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("LinKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("CejnKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("TloustKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("OkounKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("ParmaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("OstroretkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("PodoustevKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("StikaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("CandatKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("SumecKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("UhorKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("PObecnyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("PDuhovyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("LipanKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("SivenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("BolenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("ManenaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("HlavatkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("AmurKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("TolstolobikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("KarasKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("MnikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("JesenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("OstatniKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("CelkemKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("KaprKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("LinKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("CejnKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("TloustKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("OkounKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("ParmaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("OstroretkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("PodoustevKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("StikaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("CandatKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("SumecKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("UhorKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("PObecnyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("PDuhovyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("LipanKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("SivenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("BolenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("ManenaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("HlavatkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("AmurKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("TolstolobikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("KarasKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("MnikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("JesenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("OstatniKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2015.Columns("CelkemKG").DefaultValue = 0
            ' A DefaultValue stays on its column for as long as KartyClenuDataSet exists. Because
            ' it is reassigned on every load, the member ID default is refreshed each time the
            ' form loads this season.
            Case 2016
                '' Vynulovat hodnoty v úlovcích - musí se napsat do záznamu, aby se nezobrazovaly prázdné hodnoty
                KartyClenuDataSet.Ulovky2016.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Ulovky2016.Columns("Dochazky").DefaultValue = 1
                KartyClenuDataSet.Ulovky2016.Columns("KaprKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("LinKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("CejnKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("TloustKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("OkounKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("ParmaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("OstroretkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("PodoustevKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("StikaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("CandatKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("SumecKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("UhorKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("PObecnyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("PDuhovyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("LipanKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("SivenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("BolenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("ManenaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("HlavatkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("AmurKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("TolstolobikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("KarasKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("MnikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("JesenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("OstatniKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("CelkemKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("KaprKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("LinKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("CejnKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("TloustKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("OkounKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("ParmaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("OstroretkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("PodoustevKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("StikaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("CandatKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("SumecKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("UhorKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("PObecnyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("PDuhovyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("LipanKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("SivenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("BolenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("ManenaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("HlavatkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("AmurKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("TolstolobikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("KarasKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("MnikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("JesenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("OstatniKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2016.Columns("CelkemKG").DefaultValue = 0
            ' No case depends on values set in another case. The seven cases are independent, as
            ' long as the fill Select below keeps a case for the same years.
            Case 2017
                '' Vynulovat hodnoty v úlovcích - musí se napsat do záznamu, aby se nezobrazovaly prázdné hodnoty
                KartyClenuDataSet.Ulovky2017.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Ulovky2017.Columns("Dochazky").DefaultValue = 1
                KartyClenuDataSet.Ulovky2017.Columns("KaprKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("LinKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("CejnKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("TloustKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("OkounKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("ParmaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("OstroretkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("PodoustevKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("StikaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("CandatKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("SumecKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("UhorKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("PObecnyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("PDuhovyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("LipanKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("SivenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("BolenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("ManenaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("HlavatkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("AmurKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("TolstolobikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("KarasKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("MnikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("JesenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("OstatniKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("CelkemKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("KaprKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("LinKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("CejnKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("TloustKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("OkounKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("ParmaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("OstroretkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("PodoustevKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("StikaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("CandatKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("SumecKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("UhorKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("PObecnyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("PDuhovyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("LipanKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("SivenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("BolenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("ManenaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("HlavatkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("AmurKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("TolstolobikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("KarasKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("MnikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("JesenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("OstatniKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2017.Columns("CelkemKG").DefaultValue = 0
            ' Ulovky2018 is a typed member of KartyClenuDataSet, but the columns are looked up by
            ' string. A column renamed in the dataset must also be renamed in these strings,
            ' because the compiler does not check them.
            Case 2018
                '' Vynulovat hodnoty v úlovcích - musí se napsat do záznamu, aby se nezobrazovaly prázdné hodnoty
                KartyClenuDataSet.Ulovky2018.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Ulovky2018.Columns("Dochazky").DefaultValue = 1
                KartyClenuDataSet.Ulovky2018.Columns("KaprKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("LinKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("CejnKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("TloustKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("OkounKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("ParmaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("OstroretkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("PodoustevKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("StikaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("CandatKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("SumecKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("UhorKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("PObecnyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("PDuhovyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("LipanKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("SivenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("BolenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("ManenaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("HlavatkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("AmurKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("TolstolobikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("KarasKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("MnikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("JesenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("OstatniKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("CelkemKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("KaprKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("LinKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("CejnKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("TloustKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("OkounKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("ParmaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("OstroretkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("PodoustevKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("StikaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("CandatKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("SumecKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("UhorKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("PObecnyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("PDuhovyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("LipanKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("SivenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("BolenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("ManenaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("HlavatkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("AmurKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("TolstolobikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("KarasKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("MnikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("JesenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("OstatniKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2018.Columns("CelkemKG").DefaultValue = 0
            ' The 2019 block differs from the others only in the table it names. A misspelt column
            ' name in it would affect only loads of this season.
            Case 2019
                '' Vynulovat hodnoty v úlovcích - musí se napsat do záznamu, aby se nezobrazovaly prázdné hodnoty
                KartyClenuDataSet.Ulovky2019.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Ulovky2019.Columns("Dochazky").DefaultValue = 1
                KartyClenuDataSet.Ulovky2019.Columns("KaprKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("LinKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("CejnKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("TloustKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("OkounKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("ParmaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("OstroretkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("PodoustevKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("StikaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("CandatKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("SumecKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("UhorKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("PObecnyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("PDuhovyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("LipanKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("SivenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("BolenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("ManenaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("HlavatkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("AmurKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("TolstolobikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("KarasKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("MnikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("JesenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("OstatniKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("CelkemKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("KaprKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("LinKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("CejnKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("TloustKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("OkounKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("ParmaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("OstroretkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("PodoustevKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("StikaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("CandatKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("SumecKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("UhorKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("PObecnyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("PDuhovyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("LipanKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("SivenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("BolenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("ManenaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("HlavatkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("AmurKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("TolstolobikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("KarasKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("MnikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("JesenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("OstatniKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2019.Columns("CelkemKG").DefaultValue = 0
            ' 2020 is the last year listed in either Select. A year is loaded only when it has a
            ' table in KartyClenuDataSet, a case here for its defaults and a case in the fill
            ' Select below.
            Case 2020
                '' Vynulovat hodnoty v úlovcích - musí se napsat do záznamu, aby se nezobrazovaly prázdné hodnoty
                KartyClenuDataSet.Ulovky2020.Columns("IDClena").DefaultValue = HledanyClenID
                KartyClenuDataSet.Ulovky2020.Columns("Dochazky").DefaultValue = 1
                KartyClenuDataSet.Ulovky2020.Columns("KaprKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("LinKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("CejnKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("TloustKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("OkounKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("ParmaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("OstroretkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("PodoustevKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("StikaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("CandatKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("SumecKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("UhorKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("PObecnyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("PDuhovyKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("LipanKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("SivenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("BolenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("ManenaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("HlavatkaKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("AmurKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("TolstolobikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("KarasKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("MnikKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("JesenKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("OstatniKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("CelkemKS").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("KaprKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("LinKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("CejnKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("TloustKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("OkounKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("ParmaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("OstroretkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("PodoustevKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("StikaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("CandatKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("SumecKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("UhorKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("PObecnyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("PDuhovyKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("LipanKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("SivenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("BolenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("ManenaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("HlavatkaKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("AmurKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("TolstolobikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("KarasKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("MnikKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("JesenKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("OstatniKG").DefaultValue = 0
                KartyClenuDataSet.Ulovky2020.Columns("CelkemKG").DefaultValue = 0
        End Select

        ' Declared without a value. Each case inside the Try creates a new adapter on that
        ' season's table adapter connection before calling Fill.
        Dim Ulovkyadapter As OleDb.OleDbDataAdapter
        Dim Ulovkyconnection As New OleDb.OleDbConnection
        Dim PointPart As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim FilePart As String = "Data Source = " & AdresaDatabaze
        Ulovkyconnection.ConnectionString = PointPart & FilePart
        ' Only the clear, rebind and fill steps are guarded. Any exception in them ends in the
        ' single message box in the Catch, and the form still opens.
        Try
            ' Each case runs four steps in a fixed order: clear the season's table, point the
            ' binding source at it, set the table adapter's connection string, then fill. Clearing
            ' comes first because Fill adds rows to what the table already holds, or merges them
            ' by primary key.
            Select Case Letopocet
                Case 2014
                    ' Clear removes every row already in Ulovky2014, such as rows left from an
                    ' earlier load of this dataset. Without it, those rows could appear beside, or
                    ' merged with, the rows the query returns.
                    KartyClenuDataSet.Ulovky2014.Clear()
                    ' The one binding source serves every season. Each case sets its DataMember to
                    ' that season's table name, so controls bound to it switch to the table being
                    ' filled.
                    Ulovky2014BindingSource.DataMember = "Ulovky2014"
                    ' The connection string is rebuilt from AdresaDatabaze on every load. With
                    ' AdresaDatabaze = D it reads "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source =
                    ' D". An OleDbConnection refuses a new ConnectionString while it is open; that
                    ' would throw here and reach the Catch.
                    Ulovky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
                    ' The adapter runs SQLUlovkyClena, not the table adapter's own query. It
                    ' uses the table adapter's connection object, so the connection string set on
                    ' the line above applies. The same query text is used for every season.
                    Ulovkyadapter = New OleDb.OleDbDataAdapter(SQLUlovkyClena, Ulovky2014TableAdapter.Connection)
                    ' Fill opens the connection if it is closed and runs the query. It adds one
                    ' row per result row, matching values to columns by name, then closes the
                    ' connection it opened. Under the adapter's default MissingSchemaAction,
                    ' result columns that the table lacks are added to it.
                    Ulovkyadapter.Fill(KartyClenuDataSet.Ulovky2014)
                ' The cases for 2015 to 2020 repeat the 2014 steps, each with its own table and
                ' table adapter, and all with the shared binding source.
                Case 2015
                    KartyClenuDataSet.Ulovky2015.Clear()
                    Ulovky2014BindingSource.DataMember = "Ulovky2015"
                    Ulovky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
                    Ulovkyadapter = New OleDb.OleDbDataAdapter(SQLUlovkyClena, Ulovky2015TableAdapter.Connection)
                    Ulovkyadapter.Fill(KartyClenuDataSet.Ulovky2015)
                Case 2016
                    KartyClenuDataSet.Ulovky2016.Clear()
                    Ulovky2014BindingSource.DataMember = "Ulovky2016"
                    Ulovky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
                    Ulovkyadapter = New OleDb.OleDbDataAdapter(SQLUlovkyClena, Ulovky2016TableAdapter.Connection)
                    Ulovkyadapter.Fill(KartyClenuDataSet.Ulovky2016)
                Case 2017
                    KartyClenuDataSet.Ulovky2017.Clear()
                    Ulovky2014BindingSource.DataMember = "Ulovky2017"
                    Ulovky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
                    Ulovkyadapter = New OleDb.OleDbDataAdapter(SQLUlovkyClena, Ulovky2017TableAdapter.Connection)
                    Ulovkyadapter.Fill(KartyClenuDataSet.Ulovky2017)
                Case 2018
                    KartyClenuDataSet.Ulovky2018.Clear()
                    Ulovky2014BindingSource.DataMember = "Ulovky2018"
                    Ulovky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
                    Ulovkyadapter = New OleDb.OleDbDataAdapter(SQLUlovkyClena, Ulovky2018TableAdapter.Connection)
                    Ulovkyadapter.Fill(KartyClenuDataSet.Ulovky2018)
                Case 2019
                    KartyClenuDataSet.Ulovky2019.Clear()
                    Ulovky2014BindingSource.DataMember = "Ulovky2019"
                    Ulovky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
                    Ulovkyadapter = New OleDb.OleDbDataAdapter(SQLUlovkyClena, Ulovky2019TableAdapter.Connection)
                    Ulovkyadapter.Fill(KartyClenuDataSet.Ulovky2019)
                Case 2020
                    KartyClenuDataSet.Ulovky2020.Clear()
                    Ulovky2014BindingSource.DataMember = "Ulovky2020"
                    Ulovky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
                    Ulovkyadapter = New OleDb.OleDbDataAdapter(SQLUlovkyClena, Ulovky2020TableAdapter.Connection)
                    ' Fill is the last step of every case. The binding source already points at
                    ' the table by then, so bound controls pick up the new rows without any
                    ' further call.
                    Ulovkyadapter.Fill(KartyClenuDataSet.Ulovky2020)
            End Select
        Catch ex As Exception
            ' Reached for any exception from the guarded steps; the message is fixed and the
            ' exception's details are not shown. If the failure came after Clear, the season's
            ' table is left empty or holds only the rows read before the error. The Load handler
            ' then ends normally.
            MsgBox("Nepodařilo se otevřít záznamy úlovků!")
        End Try
    End Sub

End Class
