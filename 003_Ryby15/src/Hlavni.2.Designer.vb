Partial Class Hlavni
    Inherits System.Windows.Forms.Form

    'POZOR: následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Může být upravována pomocí Návrháře formulářů systému Windows.  
    'Neupravujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ČleniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartyČlenůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VýměnaLegitimaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskovéSestavyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeznamyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NesplněnéPovinnostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PotiskČlenskýchPrůkazůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ŠtítkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.A463X395MmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdresaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LegitimaceJménoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VyznamenáníAKárnáOpatřeníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObsluhaČlenaVSítiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrigádyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZápisBrigádToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SestavyPřehleduBrigádToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SestavaZaPracovištěToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskBrigádníchPrůkazůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SestavaVysokýchBrigádToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PovolenkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VýdejHostovskéPovolenkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VráceníPovolenkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VydanéPovolenkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskovéSestavyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VydanéPovolenkyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NevrácenéSumářeÚlovkůADocházekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚlovkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VráceníVýkazuÚlovkůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SumareUlovkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZPovolenkeVydanýchVMOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZPovolenekVydanýchJinouMOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZeVšechPovolenekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevíryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodrevíryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MimořádnéÚlovkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SestavaMimořádnýchÚlovkůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlatbyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZáznamyPlatebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskovéSestavyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RybářskáStrážToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZáznamyKontrolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PřestupkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SestavaČlenůRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikckéSestavyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZarybněníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZarybňovacíPlánToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NasazeníRybToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PřehledHospodařeníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OstatniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MajetekToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZáznamyMajetkuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskovéSestavyMajetkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoštaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZáznamyPoštyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskováSestavaPoštyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZpátečníAdresaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČárovýKódToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÍslaKuponůPovolenekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČíselníkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚřadyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrigádyMístoPráceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrigádyKontrolovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrigádPopisPráceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PovolenkuVydalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkupinyČlenůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČlenovéRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MajetekToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OdpovědnéOsobyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MístaUloženíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkupinyMajetkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VyčistitČíselníkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VytvořitZáložníKopiiDatabázeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NačístZáložníKopiiDatabázeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NačístVybranáDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoplnitVybranáDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VytvořitExportDatProRaduČRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KomprimaceDatabázeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NačístLicenciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚSOstravaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportDatZÚSOstravaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚlovkyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolyRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportDatDoÚSOstravaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolníHlášeníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PříručkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtevřiPříručkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtevřiWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NastaveníPotiskuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PovolenkaČRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PovolenkaMRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrůkazkaČRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NálepkaPrůkazkyČRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontaktToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblLicence = New System.Windows.Forms.Label()
        Me.lblDatabaze = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblLetopocet = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblPlatnost = New System.Windows.Forms.Label()
        Me.lblCisloLicence = New System.Windows.Forms.Label()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelVerze = New System.Windows.Forms.Label()
        Me.SestavaÚlovkůČlenůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ČleniToolStripMenuItem, Me.BrigádyToolStripMenuItem, Me.PovolenkyToolStripMenuItem, Me.ÚlovkyToolStripMenuItem, Me.PlatbyToolStripMenuItem, Me.RybářskáStrážToolStripMenuItem, Me.ZarybněníToolStripMenuItem, Me.OstatniToolStripMenuItem, Me.ČíselníkyToolStripMenuItem, Me.DataToolStripMenuItem, Me.PříručkaToolStripMenuItem, Me.KonecToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ČleniToolStripMenuItem
        '
        Me.ČleniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KartyČlenůToolStripMenuItem, Me.VýměnaLegitimaceToolStripMenuItem, Me.TiskovéSestavyToolStripMenuItem, Me.ObsluhaČlenaVSítiToolStripMenuItem})
        Me.ČleniToolStripMenuItem.Name = "ČleniToolStripMenuItem"
        Me.ČleniToolStripMenuItem.Size = New System.Drawing.Size(55, 24)
        Me.ČleniToolStripMenuItem.Text = "Členi"
        '
        'KartyČlenůToolStripMenuItem
        '
        Me.KartyČlenůToolStripMenuItem.Name = "KartyČlenůToolStripMenuItem"
        Me.KartyČlenůToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.KartyČlenůToolStripMenuItem.Size = New System.Drawing.Size(212, 24)
        Me.KartyČlenůToolStripMenuItem.Text = "Karty členů"
        '
        'VýměnaLegitimaceToolStripMenuItem
        '
        Me.VýměnaLegitimaceToolStripMenuItem.Name = "VýměnaLegitimaceToolStripMenuItem"
        Me.VýměnaLegitimaceToolStripMenuItem.Size = New System.Drawing.Size(212, 24)
        Me.VýměnaLegitimaceToolStripMenuItem.Text = "Výměna legitimace"
        '
        'TiskovéSestavyToolStripMenuItem
        '
        Me.TiskovéSestavyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeznamyToolStripMenuItem, Me.NesplněnéPovinnostiToolStripMenuItem, Me.PotiskČlenskýchPrůkazůToolStripMenuItem, Me.ŠtítkyToolStripMenuItem, Me.VyznamenáníAKárnáOpatřeníToolStripMenuItem})
        Me.TiskovéSestavyToolStripMenuItem.Name = "TiskovéSestavyToolStripMenuItem"
        Me.TiskovéSestavyToolStripMenuItem.Size = New System.Drawing.Size(212, 24)
        Me.TiskovéSestavyToolStripMenuItem.Text = "Tiskové sestavy"
        '
        'SeznamyToolStripMenuItem
        '
        Me.SeznamyToolStripMenuItem.Name = "SeznamyToolStripMenuItem"
        Me.SeznamyToolStripMenuItem.Size = New System.Drawing.Size(290, 24)
        Me.SeznamyToolStripMenuItem.Text = "Seznamy"
        '
        'NesplněnéPovinnostiToolStripMenuItem
        '
        Me.NesplněnéPovinnostiToolStripMenuItem.Name = "NesplněnéPovinnostiToolStripMenuItem"
        Me.NesplněnéPovinnostiToolStripMenuItem.Size = New System.Drawing.Size(290, 24)
        Me.NesplněnéPovinnostiToolStripMenuItem.Text = "Nesplněné povinnosti"
        '
        'PotiskČlenskýchPrůkazůToolStripMenuItem
        '
        Me.PotiskČlenskýchPrůkazůToolStripMenuItem.Name = "PotiskČlenskýchPrůkazůToolStripMenuItem"
        Me.PotiskČlenskýchPrůkazůToolStripMenuItem.Size = New System.Drawing.Size(290, 24)
        Me.PotiskČlenskýchPrůkazůToolStripMenuItem.Text = "Potisk členských průkazů"
        '
        'ŠtítkyToolStripMenuItem
        '
        Me.ŠtítkyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A463X395MmToolStripMenuItem})
        Me.ŠtítkyToolStripMenuItem.Name = "ŠtítkyToolStripMenuItem"
        Me.ŠtítkyToolStripMenuItem.Size = New System.Drawing.Size(290, 24)
        Me.ŠtítkyToolStripMenuItem.Text = "Štítky"
        '
        'A463X395MmToolStripMenuItem
        '
        Me.A463X395MmToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdresaToolStripMenuItem, Me.LegitimaceJménoToolStripMenuItem})
        Me.A463X395MmToolStripMenuItem.Name = "A463X395MmToolStripMenuItem"
        Me.A463X395MmToolStripMenuItem.Size = New System.Drawing.Size(210, 24)
        Me.A463X395MmToolStripMenuItem.Text = "A4 / 63 x 39,5 mm"
        '
        'AdresaToolStripMenuItem
        '
        Me.AdresaToolStripMenuItem.Name = "AdresaToolStripMenuItem"
        Me.AdresaToolStripMenuItem.Size = New System.Drawing.Size(323, 24)
        Me.AdresaToolStripMenuItem.Text = "Adresa"
        '
        'LegitimaceJménoToolStripMenuItem
        '
        Me.LegitimaceJménoToolStripMenuItem.Name = "LegitimaceJménoToolStripMenuItem"
        Me.LegitimaceJménoToolStripMenuItem.Size = New System.Drawing.Size(323, 24)
        Me.LegitimaceJménoToolStripMenuItem.Text = "Legitimace + jméno + rok narození"
        '
        'VyznamenáníAKárnáOpatřeníToolStripMenuItem
        '
        Me.VyznamenáníAKárnáOpatřeníToolStripMenuItem.Name = "VyznamenáníAKárnáOpatřeníToolStripMenuItem"
        Me.VyznamenáníAKárnáOpatřeníToolStripMenuItem.Size = New System.Drawing.Size(290, 24)
        Me.VyznamenáníAKárnáOpatřeníToolStripMenuItem.Text = "Vyznamenání a kárná opatření"
        '
        'ObsluhaČlenaVSítiToolStripMenuItem
        '
        Me.ObsluhaČlenaVSítiToolStripMenuItem.Name = "ObsluhaČlenaVSítiToolStripMenuItem"
        Me.ObsluhaČlenaVSítiToolStripMenuItem.Size = New System.Drawing.Size(212, 24)
        Me.ObsluhaČlenaVSítiToolStripMenuItem.Text = "Obsluha člena v síti"
        '
        'BrigádyToolStripMenuItem
        '
        Me.BrigádyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZápisBrigádToolStripMenuItem, Me.SestavyPřehleduBrigádToolStripMenuItem, Me.SestavaZaPracovištěToolStripMenuItem, Me.TiskBrigádníchPrůkazůToolStripMenuItem, Me.SestavaVysokýchBrigádToolStripMenuItem})
        Me.BrigádyToolStripMenuItem.Name = "BrigádyToolStripMenuItem"
        Me.BrigádyToolStripMenuItem.Size = New System.Drawing.Size(75, 24)
        Me.BrigádyToolStripMenuItem.Text = "Brigády"
        '
        'ZápisBrigádToolStripMenuItem
        '
        Me.ZápisBrigádToolStripMenuItem.Name = "ZápisBrigádToolStripMenuItem"
        Me.ZápisBrigádToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ZápisBrigádToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.ZápisBrigádToolStripMenuItem.Text = "Zápis brigád"
        '
        'SestavyPřehleduBrigádToolStripMenuItem
        '
        Me.SestavyPřehleduBrigádToolStripMenuItem.Name = "SestavyPřehleduBrigádToolStripMenuItem"
        Me.SestavyPřehleduBrigádToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.SestavyPřehleduBrigádToolStripMenuItem.Text = "Sestava přehledu brigád"
        '
        'SestavaZaPracovištěToolStripMenuItem
        '
        Me.SestavaZaPracovištěToolStripMenuItem.Name = "SestavaZaPracovištěToolStripMenuItem"
        Me.SestavaZaPracovištěToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.SestavaZaPracovištěToolStripMenuItem.Text = "Sumář brigád dle pracovišť"
        '
        'TiskBrigádníchPrůkazůToolStripMenuItem
        '
        Me.TiskBrigádníchPrůkazůToolStripMenuItem.Name = "TiskBrigádníchPrůkazůToolStripMenuItem"
        Me.TiskBrigádníchPrůkazůToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.TiskBrigádníchPrůkazůToolStripMenuItem.Text = "Tisk brigádních průkazů"
        '
        'SestavaVysokýchBrigádToolStripMenuItem
        '
        Me.SestavaVysokýchBrigádToolStripMenuItem.Name = "SestavaVysokýchBrigádToolStripMenuItem"
        Me.SestavaVysokýchBrigádToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.SestavaVysokýchBrigádToolStripMenuItem.Text = "Sestava vysokých brigád"
        '
        'PovolenkyToolStripMenuItem
        '
        Me.PovolenkyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VýdejHostovskéPovolenkyToolStripMenuItem, Me.VráceníPovolenkyToolStripMenuItem, Me.VydanéPovolenkyToolStripMenuItem, Me.TiskovéSestavyToolStripMenuItem1})
        Me.PovolenkyToolStripMenuItem.Name = "PovolenkyToolStripMenuItem"
        Me.PovolenkyToolStripMenuItem.Size = New System.Drawing.Size(93, 24)
        Me.PovolenkyToolStripMenuItem.Text = "Povolenky"
        '
        'VýdejHostovskéPovolenkyToolStripMenuItem
        '
        Me.VýdejHostovskéPovolenkyToolStripMenuItem.Name = "VýdejHostovskéPovolenkyToolStripMenuItem"
        Me.VýdejHostovskéPovolenkyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.VýdejHostovskéPovolenkyToolStripMenuItem.Size = New System.Drawing.Size(322, 24)
        Me.VýdejHostovskéPovolenkyToolStripMenuItem.Text = "Výdej hostovské povolenky"
        '
        'VráceníPovolenkyToolStripMenuItem
        '
        Me.VráceníPovolenkyToolStripMenuItem.Name = "VráceníPovolenkyToolStripMenuItem"
        Me.VráceníPovolenkyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.VráceníPovolenkyToolStripMenuItem.Size = New System.Drawing.Size(322, 24)
        Me.VráceníPovolenkyToolStripMenuItem.Text = "Vrácení výkazu úlovků"
        '
        'VydanéPovolenkyToolStripMenuItem
        '
        Me.VydanéPovolenkyToolStripMenuItem.Name = "VydanéPovolenkyToolStripMenuItem"
        Me.VydanéPovolenkyToolStripMenuItem.Size = New System.Drawing.Size(322, 24)
        Me.VydanéPovolenkyToolStripMenuItem.Text = "Vydané povolenky (detail)"
        '
        'TiskovéSestavyToolStripMenuItem1
        '
        Me.TiskovéSestavyToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VydanéPovolenkyToolStripMenuItem1, Me.NevrácenéSumářeÚlovkůADocházekToolStripMenuItem})
        Me.TiskovéSestavyToolStripMenuItem1.Name = "TiskovéSestavyToolStripMenuItem1"
        Me.TiskovéSestavyToolStripMenuItem1.Size = New System.Drawing.Size(322, 24)
        Me.TiskovéSestavyToolStripMenuItem1.Text = "Tiskové sestavy"
        '
        'VydanéPovolenkyToolStripMenuItem1
        '
        Me.VydanéPovolenkyToolStripMenuItem1.Name = "VydanéPovolenkyToolStripMenuItem1"
        Me.VydanéPovolenkyToolStripMenuItem1.Size = New System.Drawing.Size(208, 24)
        Me.VydanéPovolenkyToolStripMenuItem1.Text = "Vydané povolenky"
        '
        'NevrácenéSumářeÚlovkůADocházekToolStripMenuItem
        '
        Me.NevrácenéSumářeÚlovkůADocházekToolStripMenuItem.Name = "NevrácenéSumářeÚlovkůADocházekToolStripMenuItem"
        Me.NevrácenéSumářeÚlovkůADocházekToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.NevrácenéSumářeÚlovkůADocházekToolStripMenuItem.Text = "Nevrácené sumáře"
        '
        'ÚlovkyToolStripMenuItem
        '
        Me.ÚlovkyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VráceníVýkazuÚlovkůToolStripMenuItem, Me.SumareUlovkuToolStripMenuItem, Me.MimořádnéÚlovkyToolStripMenuItem, Me.SestavaMimořádnýchÚlovkůToolStripMenuItem, Me.SestavaÚlovkůČlenůToolStripMenuItem})
        Me.ÚlovkyToolStripMenuItem.Name = "ÚlovkyToolStripMenuItem"
        Me.ÚlovkyToolStripMenuItem.Size = New System.Drawing.Size(69, 24)
        Me.ÚlovkyToolStripMenuItem.Text = "Úlovky"
        '
        'VráceníVýkazuÚlovkůToolStripMenuItem
        '
        Me.VráceníVýkazuÚlovkůToolStripMenuItem.Name = "VráceníVýkazuÚlovkůToolStripMenuItem"
        Me.VráceníVýkazuÚlovkůToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.VráceníVýkazuÚlovkůToolStripMenuItem.Size = New System.Drawing.Size(303, 24)
        Me.VráceníVýkazuÚlovkůToolStripMenuItem.Text = "Záznamy úlovků (detail)"
        '
        'SumareUlovkuToolStripMenuItem
        '
        Me.SumareUlovkuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZPovolenkeVydanýchVMOToolStripMenuItem, Me.ZPovolenekVydanýchJinouMOToolStripMenuItem, Me.ZeVšechPovolenekToolStripMenuItem})
        Me.SumareUlovkuToolStripMenuItem.Name = "SumareUlovkuToolStripMenuItem"
        Me.SumareUlovkuToolStripMenuItem.Size = New System.Drawing.Size(303, 24)
        Me.SumareUlovkuToolStripMenuItem.Text = "Sumáře úlovků"
        '
        'ZPovolenkeVydanýchVMOToolStripMenuItem
        '
        Me.ZPovolenkeVydanýchVMOToolStripMenuItem.Name = "ZPovolenkeVydanýchVMOToolStripMenuItem"
        Me.ZPovolenkeVydanýchVMOToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.ZPovolenkeVydanýchVMOToolStripMenuItem.Text = "Z povolenek vydaných vlastní MO"
        '
        'ZPovolenekVydanýchJinouMOToolStripMenuItem
        '
        Me.ZPovolenekVydanýchJinouMOToolStripMenuItem.Name = "ZPovolenekVydanýchJinouMOToolStripMenuItem"
        Me.ZPovolenekVydanýchJinouMOToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.ZPovolenekVydanýchJinouMOToolStripMenuItem.Text = "Z povolenek vydaných jinou MO"
        '
        'ZeVšechPovolenekToolStripMenuItem
        '
        Me.ZeVšechPovolenekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RevíryToolStripMenuItem, Me.PodrevíryToolStripMenuItem})
        Me.ZeVšechPovolenekToolStripMenuItem.Name = "ZeVšechPovolenekToolStripMenuItem"
        Me.ZeVšechPovolenekToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.ZeVšechPovolenekToolStripMenuItem.Text = "Ze všech povolenek"
        '
        'RevíryToolStripMenuItem
        '
        Me.RevíryToolStripMenuItem.Name = "RevíryToolStripMenuItem"
        Me.RevíryToolStripMenuItem.Size = New System.Drawing.Size(145, 24)
        Me.RevíryToolStripMenuItem.Text = "Revíry"
        '
        'PodrevíryToolStripMenuItem
        '
        Me.PodrevíryToolStripMenuItem.Name = "PodrevíryToolStripMenuItem"
        Me.PodrevíryToolStripMenuItem.Size = New System.Drawing.Size(145, 24)
        Me.PodrevíryToolStripMenuItem.Text = "Podrevíry"
        '
        'MimořádnéÚlovkyToolStripMenuItem
        '
        Me.MimořádnéÚlovkyToolStripMenuItem.Name = "MimořádnéÚlovkyToolStripMenuItem"
        Me.MimořádnéÚlovkyToolStripMenuItem.Size = New System.Drawing.Size(303, 24)
        Me.MimořádnéÚlovkyToolStripMenuItem.Text = "Mimořádné úlovky"
        '
        'SestavaMimořádnýchÚlovkůToolStripMenuItem
        '
        Me.SestavaMimořádnýchÚlovkůToolStripMenuItem.Name = "SestavaMimořádnýchÚlovkůToolStripMenuItem"
        Me.SestavaMimořádnýchÚlovkůToolStripMenuItem.Size = New System.Drawing.Size(303, 24)
        Me.SestavaMimořádnýchÚlovkůToolStripMenuItem.Text = "Sestava mimořádných úlovků"
        '
        'PlatbyToolStripMenuItem
        '
        Me.PlatbyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZáznamyPlatebToolStripMenuItem, Me.TiskovéSestavyToolStripMenuItem2})
        Me.PlatbyToolStripMenuItem.Name = "PlatbyToolStripMenuItem"
        Me.PlatbyToolStripMenuItem.Size = New System.Drawing.Size(65, 24)
        Me.PlatbyToolStripMenuItem.Text = "Platby"
        '
        'ZáznamyPlatebToolStripMenuItem
        '
        Me.ZáznamyPlatebToolStripMenuItem.Name = "ZáznamyPlatebToolStripMenuItem"
        Me.ZáznamyPlatebToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ZáznamyPlatebToolStripMenuItem.Size = New System.Drawing.Size(245, 24)
        Me.ZáznamyPlatebToolStripMenuItem.Text = "Záznamy plateb"
        '
        'TiskovéSestavyToolStripMenuItem2
        '
        Me.TiskovéSestavyToolStripMenuItem2.Name = "TiskovéSestavyToolStripMenuItem2"
        Me.TiskovéSestavyToolStripMenuItem2.Size = New System.Drawing.Size(245, 24)
        Me.TiskovéSestavyToolStripMenuItem2.Text = "Tiskové sestavy"
        '
        'RybářskáStrážToolStripMenuItem
        '
        Me.RybářskáStrážToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZáznamyKontrolToolStripMenuItem, Me.PřestupkyToolStripMenuItem, Me.SestavaČlenůRSToolStripMenuItem, Me.StatistikckéSestavyToolStripMenuItem})
        Me.RybářskáStrážToolStripMenuItem.Name = "RybářskáStrážToolStripMenuItem"
        Me.RybářskáStrážToolStripMenuItem.Size = New System.Drawing.Size(123, 24)
        Me.RybářskáStrážToolStripMenuItem.Text = "Rybářská stráž"
        '
        'ZáznamyKontrolToolStripMenuItem
        '
        Me.ZáznamyKontrolToolStripMenuItem.Name = "ZáznamyKontrolToolStripMenuItem"
        Me.ZáznamyKontrolToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ZáznamyKontrolToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.ZáznamyKontrolToolStripMenuItem.Text = "Záznamy kontrol"
        '
        'PřestupkyToolStripMenuItem
        '
        Me.PřestupkyToolStripMenuItem.Name = "PřestupkyToolStripMenuItem"
        Me.PřestupkyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.PřestupkyToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.PřestupkyToolStripMenuItem.Text = "Záznamy přestupků"
        '
        'SestavaČlenůRSToolStripMenuItem
        '
        Me.SestavaČlenůRSToolStripMenuItem.Name = "SestavaČlenůRSToolStripMenuItem"
        Me.SestavaČlenůRSToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.SestavaČlenůRSToolStripMenuItem.Text = "Sestava členů RS"
        '
        'StatistikckéSestavyToolStripMenuItem
        '
        Me.StatistikckéSestavyToolStripMenuItem.Name = "StatistikckéSestavyToolStripMenuItem"
        Me.StatistikckéSestavyToolStripMenuItem.Size = New System.Drawing.Size(276, 24)
        Me.StatistikckéSestavyToolStripMenuItem.Text = "Sestava statistiky kontrol RS"
        '
        'ZarybněníToolStripMenuItem
        '
        Me.ZarybněníToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZarybňovacíPlánToolStripMenuItem, Me.NasazeníRybToolStripMenuItem, Me.PřehledHospodařeníToolStripMenuItem})
        Me.ZarybněníToolStripMenuItem.Name = "ZarybněníToolStripMenuItem"
        Me.ZarybněníToolStripMenuItem.Size = New System.Drawing.Size(91, 24)
        Me.ZarybněníToolStripMenuItem.Text = "Zarybnění"
        '
        'ZarybňovacíPlánToolStripMenuItem
        '
        Me.ZarybňovacíPlánToolStripMenuItem.Name = "ZarybňovacíPlánToolStripMenuItem"
        Me.ZarybňovacíPlánToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.ZarybňovacíPlánToolStripMenuItem.Text = "Zarybňovací plán"
        '
        'NasazeníRybToolStripMenuItem
        '
        Me.NasazeníRybToolStripMenuItem.Name = "NasazeníRybToolStripMenuItem"
        Me.NasazeníRybToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.NasazeníRybToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.NasazeníRybToolStripMenuItem.Text = "Nasazení ryb"
        '
        'PřehledHospodařeníToolStripMenuItem
        '
        Me.PřehledHospodařeníToolStripMenuItem.Name = "PřehledHospodařeníToolStripMenuItem"
        Me.PřehledHospodařeníToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.PřehledHospodařeníToolStripMenuItem.Text = "Přehled hospodaření"
        '
        'OstatniToolStripMenuItem
        '
        Me.OstatniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MajetekToolStripMenuItem2, Me.PoštaToolStripMenuItem, Me.ČárovýKódToolStripMenuItem})
        Me.OstatniToolStripMenuItem.Name = "OstatniToolStripMenuItem"
        Me.OstatniToolStripMenuItem.Size = New System.Drawing.Size(72, 24)
        Me.OstatniToolStripMenuItem.Text = "Ostatní"
        '
        'MajetekToolStripMenuItem2
        '
        Me.MajetekToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZáznamyMajetkuToolStripMenuItem1, Me.TiskovéSestavyMajetkuToolStripMenuItem})
        Me.MajetekToolStripMenuItem2.Name = "MajetekToolStripMenuItem2"
        Me.MajetekToolStripMenuItem2.Size = New System.Drawing.Size(156, 24)
        Me.MajetekToolStripMenuItem2.Text = "Majetek"
        '
        'ZáznamyMajetkuToolStripMenuItem1
        '
        Me.ZáznamyMajetkuToolStripMenuItem1.Name = "ZáznamyMajetkuToolStripMenuItem1"
        Me.ZáznamyMajetkuToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.ZáznamyMajetkuToolStripMenuItem1.Size = New System.Drawing.Size(261, 24)
        Me.ZáznamyMajetkuToolStripMenuItem1.Text = "Záznamy majetku"
        '
        'TiskovéSestavyMajetkuToolStripMenuItem
        '
        Me.TiskovéSestavyMajetkuToolStripMenuItem.Name = "TiskovéSestavyMajetkuToolStripMenuItem"
        Me.TiskovéSestavyMajetkuToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.TiskovéSestavyMajetkuToolStripMenuItem.Text = "Tiskové sestavy majetku"
        '
        'PoštaToolStripMenuItem
        '
        Me.PoštaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZáznamyPoštyToolStripMenuItem, Me.TiskováSestavaPoštyToolStripMenuItem, Me.ZpátečníAdresaToolStripMenuItem})
        Me.PoštaToolStripMenuItem.Name = "PoštaToolStripMenuItem"
        Me.PoštaToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.PoštaToolStripMenuItem.Text = "Pošta"
        '
        'ZáznamyPoštyToolStripMenuItem
        '
        Me.ZáznamyPoštyToolStripMenuItem.Name = "ZáznamyPoštyToolStripMenuItem"
        Me.ZáznamyPoštyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ZáznamyPoštyToolStripMenuItem.Size = New System.Drawing.Size(237, 24)
        Me.ZáznamyPoštyToolStripMenuItem.Text = "Záznamy pošty"
        '
        'TiskováSestavaPoštyToolStripMenuItem
        '
        Me.TiskováSestavaPoštyToolStripMenuItem.Name = "TiskováSestavaPoštyToolStripMenuItem"
        Me.TiskováSestavaPoštyToolStripMenuItem.Size = New System.Drawing.Size(237, 24)
        Me.TiskováSestavaPoštyToolStripMenuItem.Text = "Tisková sestava pošty"
        '
        'ZpátečníAdresaToolStripMenuItem
        '
        Me.ZpátečníAdresaToolStripMenuItem.Name = "ZpátečníAdresaToolStripMenuItem"
        Me.ZpátečníAdresaToolStripMenuItem.Size = New System.Drawing.Size(237, 24)
        Me.ZpátečníAdresaToolStripMenuItem.Text = "Zpáteční adresa"
        '
        'ČárovýKódToolStripMenuItem
        '
        Me.ČárovýKódToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÍslaKuponůPovolenekToolStripMenuItem})
        Me.ČárovýKódToolStripMenuItem.Name = "ČárovýKódToolStripMenuItem"
        Me.ČárovýKódToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.ČárovýKódToolStripMenuItem.Text = "Čárový kód"
        '
        'ÍslaKuponůPovolenekToolStripMenuItem
        '
        Me.ÍslaKuponůPovolenekToolStripMenuItem.Name = "ÍslaKuponůPovolenekToolStripMenuItem"
        Me.ÍslaKuponůPovolenekToolStripMenuItem.Size = New System.Drawing.Size(243, 24)
        Me.ÍslaKuponůPovolenekToolStripMenuItem.Text = "Čísla kuponů povolenek"
        '
        'ČíselníkyToolStripMenuItem
        '
        Me.ČíselníkyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÚřadyToolStripMenuItem, Me.BrigádyMístoPráceToolStripMenuItem, Me.BrigádyKontrolovalToolStripMenuItem, Me.BrigádPopisPráceToolStripMenuItem, Me.PovolenkuVydalToolStripMenuItem, Me.SkupinyČlenůToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ČlenovéRSToolStripMenuItem, Me.MajetekToolStripMenuItem1, Me.VyčistitČíselníkyToolStripMenuItem})
        Me.ČíselníkyToolStripMenuItem.Name = "ČíselníkyToolStripMenuItem"
        Me.ČíselníkyToolStripMenuItem.Size = New System.Drawing.Size(82, 24)
        Me.ČíselníkyToolStripMenuItem.Text = "Číselníky"
        '
        'ÚřadyToolStripMenuItem
        '
        Me.ÚřadyToolStripMenuItem.Name = "ÚřadyToolStripMenuItem"
        Me.ÚřadyToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.ÚřadyToolStripMenuItem.Text = "Úřady"
        '
        'BrigádyMístoPráceToolStripMenuItem
        '
        Me.BrigádyMístoPráceToolStripMenuItem.Name = "BrigádyMístoPráceToolStripMenuItem"
        Me.BrigádyMístoPráceToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.BrigádyMístoPráceToolStripMenuItem.Text = "Brigády - místo práce"
        '
        'BrigádyKontrolovalToolStripMenuItem
        '
        Me.BrigádyKontrolovalToolStripMenuItem.Name = "BrigádyKontrolovalToolStripMenuItem"
        Me.BrigádyKontrolovalToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.BrigádyKontrolovalToolStripMenuItem.Text = "Brigády - kontroloval"
        '
        'BrigádPopisPráceToolStripMenuItem
        '
        Me.BrigádPopisPráceToolStripMenuItem.Name = "BrigádPopisPráceToolStripMenuItem"
        Me.BrigádPopisPráceToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.BrigádPopisPráceToolStripMenuItem.Text = "Brigády - popis práce"
        '
        'PovolenkuVydalToolStripMenuItem
        '
        Me.PovolenkuVydalToolStripMenuItem.Name = "PovolenkuVydalToolStripMenuItem"
        Me.PovolenkuVydalToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.PovolenkuVydalToolStripMenuItem.Text = "Povolenku vydal"
        '
        'SkupinyČlenůToolStripMenuItem
        '
        Me.SkupinyČlenůToolStripMenuItem.Name = "SkupinyČlenůToolStripMenuItem"
        Me.SkupinyČlenůToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.SkupinyČlenůToolStripMenuItem.Text = "Skupiny členů"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(300, 24)
        Me.ToolStripMenuItem1.Text = "Platby"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(300, 24)
        Me.ToolStripMenuItem2.Text = "Brigádní zátěž + aktivace funkcí"
        '
        'ČlenovéRSToolStripMenuItem
        '
        Me.ČlenovéRSToolStripMenuItem.Name = "ČlenovéRSToolStripMenuItem"
        Me.ČlenovéRSToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.ČlenovéRSToolStripMenuItem.Text = "Členové RS"
        '
        'MajetekToolStripMenuItem1
        '
        Me.MajetekToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OdpovědnéOsobyToolStripMenuItem, Me.MístaUloženíToolStripMenuItem, Me.SkupinyMajetkuToolStripMenuItem})
        Me.MajetekToolStripMenuItem1.Name = "MajetekToolStripMenuItem1"
        Me.MajetekToolStripMenuItem1.Size = New System.Drawing.Size(300, 24)
        Me.MajetekToolStripMenuItem1.Text = "Majetek"
        '
        'OdpovědnéOsobyToolStripMenuItem
        '
        Me.OdpovědnéOsobyToolStripMenuItem.Name = "OdpovědnéOsobyToolStripMenuItem"
        Me.OdpovědnéOsobyToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.OdpovědnéOsobyToolStripMenuItem.Text = "Odpovědné osoby"
        '
        'MístaUloženíToolStripMenuItem
        '
        Me.MístaUloženíToolStripMenuItem.Name = "MístaUloženíToolStripMenuItem"
        Me.MístaUloženíToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.MístaUloženíToolStripMenuItem.Text = "Místa uložení"
        '
        'SkupinyMajetkuToolStripMenuItem
        '
        Me.SkupinyMajetkuToolStripMenuItem.Name = "SkupinyMajetkuToolStripMenuItem"
        Me.SkupinyMajetkuToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.SkupinyMajetkuToolStripMenuItem.Text = "Skupiny majetku"
        '
        'VyčistitČíselníkyToolStripMenuItem
        '
        Me.VyčistitČíselníkyToolStripMenuItem.Name = "VyčistitČíselníkyToolStripMenuItem"
        Me.VyčistitČíselníkyToolStripMenuItem.Size = New System.Drawing.Size(300, 24)
        Me.VyčistitČíselníkyToolStripMenuItem.Text = "Vyčistit číselníky"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VytvořitZáložníKopiiDatabázeToolStripMenuItem, Me.NačístZáložníKopiiDatabázeToolStripMenuItem, Me.NačístVybranáDataToolStripMenuItem, Me.DoplnitVybranáDataToolStripMenuItem, Me.VytvořitExportDatProRaduČRSToolStripMenuItem, Me.KomprimaceDatabázeToolStripMenuItem, Me.NačístLicenciToolStripMenuItem, Me.ÚSOstravaToolStripMenuItem})
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(54, 24)
        Me.DataToolStripMenuItem.Text = "Data"
        '
        'VytvořitZáložníKopiiDatabázeToolStripMenuItem
        '
        Me.VytvořitZáložníKopiiDatabázeToolStripMenuItem.Name = "VytvořitZáložníKopiiDatabázeToolStripMenuItem"
        Me.VytvořitZáložníKopiiDatabázeToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.VytvořitZáložníKopiiDatabázeToolStripMenuItem.Text = "Vytvořit záložní kopii databáze"
        '
        'NačístZáložníKopiiDatabázeToolStripMenuItem
        '
        Me.NačístZáložníKopiiDatabázeToolStripMenuItem.Name = "NačístZáložníKopiiDatabázeToolStripMenuItem"
        Me.NačístZáložníKopiiDatabázeToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.NačístZáložníKopiiDatabázeToolStripMenuItem.Text = "Načíst záložní kopii databáze"
        '
        'NačístVybranáDataToolStripMenuItem
        '
        Me.NačístVybranáDataToolStripMenuItem.Name = "NačístVybranáDataToolStripMenuItem"
        Me.NačístVybranáDataToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.NačístVybranáDataToolStripMenuItem.Text = "Nahrát vybraná data"
        '
        'DoplnitVybranáDataToolStripMenuItem
        '
        Me.DoplnitVybranáDataToolStripMenuItem.Name = "DoplnitVybranáDataToolStripMenuItem"
        Me.DoplnitVybranáDataToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.DoplnitVybranáDataToolStripMenuItem.Text = "Doplnit vybraná data"
        '
        'VytvořitExportDatProRaduČRSToolStripMenuItem
        '
        Me.VytvořitExportDatProRaduČRSToolStripMenuItem.Name = "VytvořitExportDatProRaduČRSToolStripMenuItem"
        Me.VytvořitExportDatProRaduČRSToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.VytvořitExportDatProRaduČRSToolStripMenuItem.Text = "Vytvořit export dat pro Radu ČRS "
        '
        'KomprimaceDatabázeToolStripMenuItem
        '
        Me.KomprimaceDatabázeToolStripMenuItem.Name = "KomprimaceDatabázeToolStripMenuItem"
        Me.KomprimaceDatabázeToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.KomprimaceDatabázeToolStripMenuItem.Text = "Komprimace databáze"
        '
        'NačístLicenciToolStripMenuItem
        '
        Me.NačístLicenciToolStripMenuItem.Name = "NačístLicenciToolStripMenuItem"
        Me.NačístLicenciToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.NačístLicenciToolStripMenuItem.Text = "Načíst licenci"
        '
        'ÚSOstravaToolStripMenuItem
        '
        Me.ÚSOstravaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportDatZÚSOstravaToolStripMenuItem, Me.ExportDatDoÚSOstravaToolStripMenuItem, Me.KontrolníHlášeníToolStripMenuItem})
        Me.ÚSOstravaToolStripMenuItem.Name = "ÚSOstravaToolStripMenuItem"
        Me.ÚSOstravaToolStripMenuItem.Size = New System.Drawing.Size(315, 24)
        Me.ÚSOstravaToolStripMenuItem.Text = "ÚS Ostrava"
        '
        'ImportDatZÚSOstravaToolStripMenuItem
        '
        Me.ImportDatZÚSOstravaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÚlovkyToolStripMenuItem1, Me.KontrolyRSToolStripMenuItem})
        Me.ImportDatZÚSOstravaToolStripMenuItem.Name = "ImportDatZÚSOstravaToolStripMenuItem"
        Me.ImportDatZÚSOstravaToolStripMenuItem.Size = New System.Drawing.Size(254, 24)
        Me.ImportDatZÚSOstravaToolStripMenuItem.Text = "Import dat z ÚS Ostrava"
        '
        'ÚlovkyToolStripMenuItem1
        '
        Me.ÚlovkyToolStripMenuItem1.Name = "ÚlovkyToolStripMenuItem1"
        Me.ÚlovkyToolStripMenuItem1.Size = New System.Drawing.Size(161, 24)
        Me.ÚlovkyToolStripMenuItem1.Text = "Úlovky"
        '
        'KontrolyRSToolStripMenuItem
        '
        Me.KontrolyRSToolStripMenuItem.Name = "KontrolyRSToolStripMenuItem"
        Me.KontrolyRSToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.KontrolyRSToolStripMenuItem.Text = "Kontroly RS"
        '
        'ExportDatDoÚSOstravaToolStripMenuItem
        '
        Me.ExportDatDoÚSOstravaToolStripMenuItem.Name = "ExportDatDoÚSOstravaToolStripMenuItem"
        Me.ExportDatDoÚSOstravaToolStripMenuItem.Size = New System.Drawing.Size(254, 24)
        Me.ExportDatDoÚSOstravaToolStripMenuItem.Text = "Export dat do ÚS Ostrava"
        '
        'KontrolníHlášeníToolStripMenuItem
        '
        Me.KontrolníHlášeníToolStripMenuItem.Name = "KontrolníHlášeníToolStripMenuItem"
        Me.KontrolníHlášeníToolStripMenuItem.Size = New System.Drawing.Size(254, 24)
        Me.KontrolníHlášeníToolStripMenuItem.Text = "Kontrolní hlášení"
        '
        'PříručkaToolStripMenuItem
        '
        Me.PříručkaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OtevřiPříručkuToolStripMenuItem, Me.OtevřiWebToolStripMenuItem, Me.NastaveníPotiskuToolStripMenuItem, Me.KontaktToolStripMenuItem})
        Me.PříručkaToolStripMenuItem.Name = "PříručkaToolStripMenuItem"
        Me.PříručkaToolStripMenuItem.Size = New System.Drawing.Size(62, 24)
        Me.PříručkaToolStripMenuItem.Text = "Servis"
        '
        'OtevřiPříručkuToolStripMenuItem
        '
        Me.OtevřiPříručkuToolStripMenuItem.Name = "OtevřiPříručkuToolStripMenuItem"
        Me.OtevřiPříručkuToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.OtevřiPříručkuToolStripMenuItem.Text = "Otevři příručku"
        '
        'OtevřiWebToolStripMenuItem
        '
        Me.OtevřiWebToolStripMenuItem.Name = "OtevřiWebToolStripMenuItem"
        Me.OtevřiWebToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.OtevřiWebToolStripMenuItem.Text = "Otevři web"
        '
        'NastaveníPotiskuToolStripMenuItem
        '
        Me.NastaveníPotiskuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PovolenkaČRToolStripMenuItem, Me.PovolenkaMRSToolStripMenuItem, Me.PrůkazkaČRSToolStripMenuItem, Me.NálepkaPrůkazkyČRSToolStripMenuItem})
        Me.NastaveníPotiskuToolStripMenuItem.Name = "NastaveníPotiskuToolStripMenuItem"
        Me.NastaveníPotiskuToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.NastaveníPotiskuToolStripMenuItem.Text = "Nastavení potisku"
        '
        'PovolenkaČRToolStripMenuItem
        '
        Me.PovolenkaČRToolStripMenuItem.Name = "PovolenkaČRToolStripMenuItem"
        Me.PovolenkaČRToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.PovolenkaČRToolStripMenuItem.Text = "Povolenka ČRS"
        '
        'PovolenkaMRSToolStripMenuItem
        '
        Me.PovolenkaMRSToolStripMenuItem.Name = "PovolenkaMRSToolStripMenuItem"
        Me.PovolenkaMRSToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.PovolenkaMRSToolStripMenuItem.Text = "Povolenka MRS"
        '
        'PrůkazkaČRSToolStripMenuItem
        '
        Me.PrůkazkaČRSToolStripMenuItem.Name = "PrůkazkaČRSToolStripMenuItem"
        Me.PrůkazkaČRSToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.PrůkazkaČRSToolStripMenuItem.Text = "Průkazka ČRS"
        '
        'NálepkaPrůkazkyČRSToolStripMenuItem
        '
        Me.NálepkaPrůkazkyČRSToolStripMenuItem.Name = "NálepkaPrůkazkyČRSToolStripMenuItem"
        Me.NálepkaPrůkazkyČRSToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.NálepkaPrůkazkyČRSToolStripMenuItem.Text = "Nálepka průkazky ČRS"
        '
        'KontaktToolStripMenuItem
        '
        Me.KontaktToolStripMenuItem.Name = "KontaktToolStripMenuItem"
        Me.KontaktToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.KontaktToolStripMenuItem.Text = "Kontakt na autora"
        '
        'KonecToolStripMenuItem
        '
        Me.KonecToolStripMenuItem.Name = "KonecToolStripMenuItem"
        Me.KonecToolStripMenuItem.Size = New System.Drawing.Size(64, 24)
        Me.KonecToolStripMenuItem.Text = "Konec"
        '
        'lblLicence
        '
        Me.lblLicence.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLicence.ForeColor = System.Drawing.Color.Black
        Me.lblLicence.Location = New System.Drawing.Point(14, 20)
        Me.lblLicence.Name = "lblLicence"
        Me.lblLicence.Size = New System.Drawing.Size(920, 20)
        Me.lblLicence.TabIndex = 2
        '
        'lblDatabaze
        '
        Me.lblDatabaze.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatabaze.Location = New System.Drawing.Point(127, 40)
        Me.lblDatabaze.Name = "lblDatabaze"
        Me.lblDatabaze.Size = New System.Drawing.Size(719, 25)
        Me.lblDatabaze.TabIndex = 4
        Me.lblDatabaze.Text = "Databáze"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Databáze"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Aktivní rok"
        '
        'lblLetopocet
        '
        Me.lblLetopocet.BackColor = System.Drawing.Color.Yellow
        Me.lblLetopocet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetopocet.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLetopocet.Location = New System.Drawing.Point(170, 167)
        Me.lblLetopocet.Name = "lblLetopocet"
        Me.lblLetopocet.Size = New System.Drawing.Size(53, 25)
        Me.lblLetopocet.TabIndex = 7
        Me.lblLetopocet.Text = "2014"
        Me.lblLetopocet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(127, 165)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 29)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "-"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(234, 165)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 29)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPlatnost)
        Me.GroupBox1.Controls.Add(Me.lblCisloLicence)
        Me.GroupBox1.Controls.Add(Me.lblLicence)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(956, 91)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Licenční údaje "
        '
        'lblPlatnost
        '
        Me.lblPlatnost.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPlatnost.ForeColor = System.Drawing.Color.Black
        Me.lblPlatnost.Location = New System.Drawing.Point(14, 64)
        Me.lblPlatnost.Name = "lblPlatnost"
        Me.lblPlatnost.Size = New System.Drawing.Size(920, 20)
        Me.lblPlatnost.TabIndex = 5
        '
        'lblCisloLicence
        '
        Me.lblCisloLicence.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCisloLicence.ForeColor = System.Drawing.Color.Black
        Me.lblCisloLicence.Location = New System.Drawing.Point(14, 42)
        Me.lblCisloLicence.Name = "lblCisloLicence"
        Me.lblCisloLicence.Size = New System.Drawing.Size(920, 20)
        Me.lblCisloLicence.TabIndex = 4
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(714, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 22)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "verze aplikace"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelVerze
        '
        Me.LabelVerze.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelVerze.ForeColor = System.Drawing.Color.Red
        Me.LabelVerze.Location = New System.Drawing.Point(858, 162)
        Me.LabelVerze.Name = "LabelVerze"
        Me.LabelVerze.Size = New System.Drawing.Size(113, 27)
        Me.LabelVerze.TabIndex = 12
        Me.LabelVerze.Text = "0"
        Me.LabelVerze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SestavaÚlovkůČlenůToolStripMenuItem
        '
        Me.SestavaÚlovkůČlenůToolStripMenuItem.Name = "SestavaÚlovkůČlenůToolStripMenuItem"
        Me.SestavaÚlovkůČlenůToolStripMenuItem.Size = New System.Drawing.Size(303, 24)
        Me.SestavaÚlovkůČlenůToolStripMenuItem.Text = "Sestava úlovků členů"
        '
        'Hlavni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 198)
        Me.Controls.Add(Me.LabelVerze)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLetopocet)
        Me.Controls.Add(Me.lblDatabaze)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Hlavni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ryby 15"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
