Partial Class KartyClenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.CleniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Brigady2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Povolenky2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Platby2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ulovky2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KarnaOpatreniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VyznamenaniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PoznamkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleniTableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.CleniTableAdapter()
        Me.Brigady2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2014TableAdapter()
        Me.Brigady2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2015TableAdapter()
        Me.Brigady2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2016TableAdapter()
        Me.Brigady2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2017TableAdapter()
        Me.Brigady2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2018TableAdapter()
        Me.Brigady2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2019TableAdapter()
        Me.Brigady2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2020TableAdapter()
        Me.Povolenky2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2014TableAdapter()
        Me.Povolenky2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2015TableAdapter()
        Me.Povolenky2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2016TableAdapter()
        Me.Povolenky2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2017TableAdapter()
        Me.Povolenky2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2018TableAdapter()
        Me.Povolenky2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2019TableAdapter()
        Me.Povolenky2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2020TableAdapter()
        Me.Platby2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2014TableAdapter()
        Me.Platby2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2015TableAdapter()
        Me.Platby2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2016TableAdapter()
        Me.Platby2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2017TableAdapter()
        Me.Platby2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2018TableAdapter()
        Me.Platby2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2019TableAdapter()
        Me.Platby2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2020TableAdapter()
        Me.Ulovky2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2014TableAdapter()
        Me.Ulovky2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2015TableAdapter()
        Me.Ulovky2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2016TableAdapter()
        Me.Ulovky2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2017TableAdapter()
        Me.Ulovky2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2018TableAdapter()
        Me.Ulovky2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2019TableAdapter()
        Me.Ulovky2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2020TableAdapter()
        Me.KarnaOpatreniTableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.KarnaOpatreniTableAdapter()
        Me.VyznamenaniTableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.VyznamenaniTableAdapter()
        Me.PoznamkyTableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.PoznamkyTableAdapter()
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager()
        Me.CleniBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.CleniBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrSmartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObsluhaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VěkovéSkupinyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PřenosNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiltrSmartToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiltrSQLToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VšechnyKartyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DalšíVSítiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartaČlenaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČlenskýPrůkazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NálepkaČlenskéhoPrůkazuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrigádníPrůkazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdresaNaObálkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBoxHledejPrijmeni = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBoxHledejCisloLegitimace = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxCtecka = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CisloLegitimaceLabel = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelVekClena = New System.Windows.Forms.Label()
        Me.ZenaCheckBox = New System.Windows.Forms.CheckBox()
        Me.ZnackaCheckBox = New System.Windows.Forms.CheckBox()
        Me.PlatceBrigadCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TitulPredTextBox = New System.Windows.Forms.TextBox()
        Me.JmenoTextBox = New System.Windows.Forms.TextBox()
        Me.PrijmeniTextBox = New System.Windows.Forms.TextBox()
        Me.TitulZaTextBox = New System.Windows.Forms.TextBox()
        Me.DatumNarozeniTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UliceTextBox = New System.Windows.Forms.TextBox()
        Me.CPTextBox = New System.Windows.Forms.TextBox()
        Me.MestoTextBox = New System.Windows.Forms.TextBox()
        Me.PSCTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TelefonTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.ClenOdRokuTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ListekCisloTextBox = New System.Windows.Forms.TextBox()
        Me.ListekVydalComboBox = New System.Windows.Forms.ComboBox()
        Me.ListekPlatnostTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.BrigadniVyuzitiTextBox = New System.Windows.Forms.TextBox()
        Me.UpozorneniTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Skupina2014ComboBox = New System.Windows.Forms.ComboBox()
        Me.VekovaSkupina2014ComboBox = New System.Windows.Forms.ComboBox()
        Me.StavClenstvi2014ComboBox = New System.Windows.Forms.ComboBox()
        Me.BrigadniOmezeni2014ComboBox = New System.Windows.Forms.ComboBox()
        Me.Skupina2015ComboBox = New System.Windows.Forms.ComboBox()
        Me.VekovaSkupina2015ComboBox = New System.Windows.Forms.ComboBox()
        Me.StavClenstvi2015ComboBox = New System.Windows.Forms.ComboBox()
        Me.BrigadniOmezeni2015ComboBox = New System.Windows.Forms.ComboBox()
        Me.Skupina2016ComboBox = New System.Windows.Forms.ComboBox()
        Me.VekovaSkupina2016ComboBox = New System.Windows.Forms.ComboBox()
        Me.StavClenstvi2016ComboBox = New System.Windows.Forms.ComboBox()
        Me.BrigadniOmezeni2016ComboBox = New System.Windows.Forms.ComboBox()
        Me.Skupina2017ComboBox = New System.Windows.Forms.ComboBox()
        Me.VekovaSkupina2017ComboBox = New System.Windows.Forms.ComboBox()
        Me.StavClenstvi2017ComboBox = New System.Windows.Forms.ComboBox()
        Me.BrigadniOmezeni2017ComboBox = New System.Windows.Forms.ComboBox()
        Me.Skupina2018ComboBox = New System.Windows.Forms.ComboBox()
        Me.VekovaSkupina2018ComboBox = New System.Windows.Forms.ComboBox()
        Me.StavClenstvi2018ComboBox = New System.Windows.Forms.ComboBox()
        Me.BrigadniOmezeni2018ComboBox = New System.Windows.Forms.ComboBox()
        Me.Skupina2019ComboBox = New System.Windows.Forms.ComboBox()
        Me.VekovaSkupina2019ComboBox = New System.Windows.Forms.ComboBox()
        Me.StavClenstvi2019ComboBox = New System.Windows.Forms.ComboBox()
        Me.BrigadniOmezeni2019ComboBox = New System.Windows.Forms.ComboBox()
        Me.Skupina2020ComboBox = New System.Windows.Forms.ComboBox()
        Me.VekovaSkupina2020ComboBox = New System.Windows.Forms.ComboBox()
        Me.StavClenstvi2020ComboBox = New System.Windows.Forms.ComboBox()
        Me.BrigadniOmezeni2020ComboBox = New System.Windows.Forms.ComboBox()
        Me.Znamka2014CheckBox = New System.Windows.Forms.CheckBox()
        Me.Znamka2015CheckBox = New System.Windows.Forms.CheckBox()
        Me.Znamka2016CheckBox = New System.Windows.Forms.CheckBox()
        Me.Znamka2017CheckBox = New System.Windows.Forms.CheckBox()
        Me.Znamka2018CheckBox = New System.Windows.Forms.CheckBox()
        Me.Znamka2019CheckBox = New System.Windows.Forms.CheckBox()
        Me.Znamka2020CheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblBrigady2014 = New System.Windows.Forms.Label()
        Me.lblNevraceneSumare2014 = New System.Windows.Forms.Label()
        Me.lblUlovky2014 = New System.Windows.Forms.Label()
        Me.lblBrigady2015 = New System.Windows.Forms.Label()
        Me.lblNevraceneSumare2015 = New System.Windows.Forms.Label()
        Me.lblUlovky2015 = New System.Windows.Forms.Label()
        Me.lblBrigady2016 = New System.Windows.Forms.Label()
        Me.lblNevraceneSumare2016 = New System.Windows.Forms.Label()
        Me.lblUlovky2016 = New System.Windows.Forms.Label()
        Me.lblBrigady2017 = New System.Windows.Forms.Label()
        Me.lblNevraceneSumare2017 = New System.Windows.Forms.Label()
        Me.lblUlovky2017 = New System.Windows.Forms.Label()
        Me.lblBrigady2018 = New System.Windows.Forms.Label()
        Me.lblNevraceneSumare2018 = New System.Windows.Forms.Label()
        Me.lblUlovky2018 = New System.Windows.Forms.Label()
        Me.lblBrigady2019 = New System.Windows.Forms.Label()
        Me.lblNevraceneSumare2019 = New System.Windows.Forms.Label()
        Me.lblUlovky2019 = New System.Windows.Forms.Label()
        Me.lblBrigady2020 = New System.Windows.Forms.Label()
        Me.lblNevraceneSumare2020 = New System.Windows.Forms.Label()
        Me.lblUlovky2020 = New System.Windows.Forms.Label()
        Me.ButtonData = New System.Windows.Forms.Button()
        Me.Brigady2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelCelkemHodin = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LabelPovinnost = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelStav = New System.Windows.Forms.Label()
        Me.Povolenky2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Platby2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelPrijem = New System.Windows.Forms.Label()
        Me.LabelVydej = New System.Windows.Forms.Label()
        Me.Ulovky2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LabelCelkemDochazky = New System.Windows.Forms.Label()
        Me.LabelCelkemKS = New System.Windows.Forms.Label()
        Me.LabelCelkemKG = New System.Windows.Forms.Label()
        Me.KarnaOpatreniDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.VyznamenaniDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PoznamkyDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.HodinyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormaPlneniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MistoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PraceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontrolovalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KuponDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumVydaniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlatnostOdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlatnostDoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PovolenkuVydalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VracenoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DatumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextPopis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CastkaPrijemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CastkaVydejDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hotovost = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RevirDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PodrevirDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KuponDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DochazkyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CelkemKSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CelkemKGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlatiDoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpatreniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VyznamenaniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DuvodDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoznamkaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brigady2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Platby2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ulovky2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KarnaOpatreniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VyznamenaniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoznamkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleniBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CleniBindingNavigator.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Brigady2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Platby2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ulovky2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KarnaOpatreniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VyznamenaniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoznamkyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CleniBindingSource
        '
        Me.CleniBindingSource.DataMember = "Cleni"
        Me.CleniBindingSource.DataSource = Me.KartyClenuDataSet
        '
        'Brigady2014BindingSource
        '
        Me.Brigady2014BindingSource.DataMember = "Cleni_Brigady2014"
        Me.Brigady2014BindingSource.DataSource = Me.CleniBindingSource
        '
        'Povolenky2014BindingSource
        '
        Me.Povolenky2014BindingSource.DataMember = "Cleni_Povolenky2014"
        Me.Povolenky2014BindingSource.DataSource = Me.CleniBindingSource
        '
        'Platby2014BindingSource
        '
        Me.Platby2014BindingSource.DataMember = "Cleni_Platby2014"
        Me.Platby2014BindingSource.DataSource = Me.CleniBindingSource
        '
        'Ulovky2014BindingSource
        '
        Me.Ulovky2014BindingSource.DataMember = "Cleni_Ulovky2014"
        Me.Ulovky2014BindingSource.DataSource = Me.CleniBindingSource
        '
        'KarnaOpatreniBindingSource
        '
        Me.KarnaOpatreniBindingSource.DataMember = "Cleni_KarnaOpatreni"
        Me.KarnaOpatreniBindingSource.DataSource = Me.CleniBindingSource
        '
        'VyznamenaniBindingSource
        '
        Me.VyznamenaniBindingSource.DataMember = "Cleni_Vyznamenani"
        Me.VyznamenaniBindingSource.DataSource = Me.CleniBindingSource
        '
        'PoznamkyBindingSource
        '
        Me.PoznamkyBindingSource.DataMember = "Cleni_Poznamky"
        Me.PoznamkyBindingSource.DataSource = Me.CleniBindingSource
        '
        'CleniTableAdapter
        '
        Me.CleniTableAdapter.ClearBeforeFill = True
        '
        'Brigady2014TableAdapter
        '
        Me.Brigady2014TableAdapter.ClearBeforeFill = True
        '
        'Brigady2015TableAdapter
        '
        Me.Brigady2015TableAdapter.ClearBeforeFill = True
        '
        'Brigady2016TableAdapter
        '
        Me.Brigady2016TableAdapter.ClearBeforeFill = True
        '
        'Brigady2017TableAdapter
        '
        Me.Brigady2017TableAdapter.ClearBeforeFill = True
        '
        'Brigady2018TableAdapter
        '
        Me.Brigady2018TableAdapter.ClearBeforeFill = True
        '
        'Brigady2019TableAdapter
        '
        Me.Brigady2019TableAdapter.ClearBeforeFill = True
        '
        'Brigady2020TableAdapter
        '
        Me.Brigady2020TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2014TableAdapter
        '
        Me.Povolenky2014TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2015TableAdapter
        '
        Me.Povolenky2015TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2016TableAdapter
        '
        Me.Povolenky2016TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2017TableAdapter
        '
        Me.Povolenky2017TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2018TableAdapter
        '
        Me.Povolenky2018TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2019TableAdapter
        '
        Me.Povolenky2019TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2020TableAdapter
        '
        Me.Povolenky2020TableAdapter.ClearBeforeFill = True
        '
        'Platby2014TableAdapter
        '
        Me.Platby2014TableAdapter.ClearBeforeFill = True
        '
        'Platby2015TableAdapter
        '
        Me.Platby2015TableAdapter.ClearBeforeFill = True
        '
        'Platby2016TableAdapter
        '
        Me.Platby2016TableAdapter.ClearBeforeFill = True
        '
        'Platby2017TableAdapter
        '
        Me.Platby2017TableAdapter.ClearBeforeFill = True
        '
        'Platby2018TableAdapter
        '
        Me.Platby2018TableAdapter.ClearBeforeFill = True
        '
        'Platby2019TableAdapter
        '
        Me.Platby2019TableAdapter.ClearBeforeFill = True
        '
        'Platby2020TableAdapter
        '
        Me.Platby2020TableAdapter.ClearBeforeFill = True
        '
        'Ulovky2014TableAdapter
        '
        Me.Ulovky2014TableAdapter.ClearBeforeFill = True
        '
        'Ulovky2015TableAdapter
        '
        Me.Ulovky2015TableAdapter.ClearBeforeFill = True
        '
        'Ulovky2016TableAdapter
        '
        Me.Ulovky2016TableAdapter.ClearBeforeFill = True
        '
        'Ulovky2017TableAdapter
        '
        Me.Ulovky2017TableAdapter.ClearBeforeFill = True
        '
        'Ulovky2018TableAdapter
        '
        Me.Ulovky2018TableAdapter.ClearBeforeFill = True
        '
        'Ulovky2019TableAdapter
        '
        Me.Ulovky2019TableAdapter.ClearBeforeFill = True
        '
        'Ulovky2020TableAdapter
        '
        Me.Ulovky2020TableAdapter.ClearBeforeFill = True
        '
        'KarnaOpatreniTableAdapter
        '
        Me.KarnaOpatreniTableAdapter.ClearBeforeFill = True
        '
        'VyznamenaniTableAdapter
        '
        Me.VyznamenaniTableAdapter.ClearBeforeFill = True
        '
        'PoznamkyTableAdapter
        '
        Me.PoznamkyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Brigady2014TableAdapter = Me.Brigady2014TableAdapter
        Me.TableAdapterManager.Brigady2015TableAdapter = Me.Brigady2015TableAdapter
        Me.TableAdapterManager.Brigady2016TableAdapter = Me.Brigady2016TableAdapter
        Me.TableAdapterManager.Brigady2017TableAdapter = Me.Brigady2017TableAdapter
        Me.TableAdapterManager.Brigady2018TableAdapter = Me.Brigady2018TableAdapter
        Me.TableAdapterManager.Brigady2019TableAdapter = Me.Brigady2019TableAdapter
        Me.TableAdapterManager.Brigady2020TableAdapter = Me.Brigady2020TableAdapter
        Me.TableAdapterManager.CleniTableAdapter = Me.CleniTableAdapter
        Me.TableAdapterManager.KarnaOpatreniTableAdapter = Me.KarnaOpatreniTableAdapter
        Me.TableAdapterManager.Platby2014TableAdapter = Me.Platby2014TableAdapter
        Me.TableAdapterManager.Platby2015TableAdapter = Me.Platby2015TableAdapter
        Me.TableAdapterManager.Platby2016TableAdapter = Me.Platby2016TableAdapter
        Me.TableAdapterManager.Platby2017TableAdapter = Me.Platby2017TableAdapter
        Me.TableAdapterManager.Platby2018TableAdapter = Me.Platby2018TableAdapter
        Me.TableAdapterManager.Platby2019TableAdapter = Me.Platby2019TableAdapter
        Me.TableAdapterManager.Platby2020TableAdapter = Me.Platby2020TableAdapter
        Me.TableAdapterManager.Povolenky2014TableAdapter = Me.Povolenky2014TableAdapter
        Me.TableAdapterManager.Povolenky2015TableAdapter = Me.Povolenky2015TableAdapter
        Me.TableAdapterManager.Povolenky2016TableAdapter = Me.Povolenky2016TableAdapter
        Me.TableAdapterManager.Povolenky2017TableAdapter = Me.Povolenky2017TableAdapter
        Me.TableAdapterManager.Povolenky2018TableAdapter = Me.Povolenky2018TableAdapter
        Me.TableAdapterManager.Povolenky2019TableAdapter = Me.Povolenky2019TableAdapter
        Me.TableAdapterManager.Povolenky2020TableAdapter = Me.Povolenky2020TableAdapter
        Me.TableAdapterManager.PoznamkyTableAdapter = Me.PoznamkyTableAdapter
        Me.TableAdapterManager.Ulovky2014TableAdapter = Me.Ulovky2014TableAdapter
        Me.TableAdapterManager.Ulovky2015TableAdapter = Me.Ulovky2015TableAdapter
        Me.TableAdapterManager.Ulovky2016TableAdapter = Me.Ulovky2016TableAdapter
        Me.TableAdapterManager.Ulovky2017TableAdapter = Me.Ulovky2017TableAdapter
        Me.TableAdapterManager.Ulovky2018TableAdapter = Me.Ulovky2018TableAdapter
        Me.TableAdapterManager.Ulovky2019TableAdapter = Me.Ulovky2019TableAdapter
        Me.TableAdapterManager.Ulovky2020TableAdapter = Me.Ulovky2020TableAdapter
        Me.TableAdapterManager.VyznamenaniTableAdapter = Me.VyznamenaniTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CleniBindingNavigator
        '
        Me.CleniBindingNavigator.AddNewItem = Nothing
        Me.CleniBindingNavigator.BindingSource = Me.CleniBindingSource
        Me.CleniBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CleniBindingNavigator.CountItemFormat = "z {0}"
        Me.CleniBindingNavigator.DeleteItem = Nothing
        Me.CleniBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CleniBindingNavigatorSaveItem})
        Me.CleniBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.CleniBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CleniBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CleniBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CleniBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CleniBindingNavigator.Name = "CleniBindingNavigator"
        Me.CleniBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CleniBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        Me.CleniBindingNavigator.TabIndex = 1
        Me.CleniBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "První"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Předchozí"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Pozice"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "z {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Počet karet"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Další"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Poslední"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Přidat"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Přidat novou kartu člena"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Odstranit"
        Me.BindingNavigatorDeleteItem.ToolTipText = "Odstranit kartu člena"
        '
        'CleniBindingNavigatorSaveItem
        '
        Me.CleniBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CleniBindingNavigatorSaveItem.Name = "CleniBindingNavigatorSaveItem"
        Me.CleniBindingNavigatorSaveItem.Text = "Uložit"
        Me.CleniBindingNavigatorSaveItem.ToolTipText = "Uložit data"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrSmartToolStripMenuItem, Me.ObsluhaToolStripMenuItem, Me.TiskToolStripMenuItem, Me.VěkovéSkupinyToolStripMenuItem, Me.PřenosNastaveníToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FiltrSmartToolStripMenuItem
        '
        Me.FiltrSmartToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrSmartToolStripMenuItem1, Me.FiltrSQLToolStripMenuItem1, Me.VšechnyKartyToolStripMenuItem, Me.DalšíVSítiToolStripMenuItem})
        Me.FiltrSmartToolStripMenuItem.Name = "FiltrSmartToolStripMenuItem"
        Me.FiltrSmartToolStripMenuItem.Text = "Filtr"
        '
        'FiltrSmartToolStripMenuItem1
        '
        Me.FiltrSmartToolStripMenuItem1.Name = "FiltrSmartToolStripMenuItem1"
        Me.FiltrSmartToolStripMenuItem1.Text = "Filtr členů"
        '
        'FiltrSQLToolStripMenuItem1
        '
        Me.FiltrSQLToolStripMenuItem1.Name = "FiltrSQLToolStripMenuItem1"
        Me.FiltrSQLToolStripMenuItem1.Text = "Filtr SQL"
        '
        'VšechnyKartyToolStripMenuItem
        '
        Me.VšechnyKartyToolStripMenuItem.Name = "VšechnyKartyToolStripMenuItem"
        Me.VšechnyKartyToolStripMenuItem.Text = "Všechny karty"
        '
        'DalšíVSítiToolStripMenuItem
        '
        Me.DalšíVSítiToolStripMenuItem.Name = "DalšíVSítiToolStripMenuItem"
        Me.DalšíVSítiToolStripMenuItem.Text = "Další člen v síti"
        '
        'ObsluhaToolStripMenuItem
        '
        Me.ObsluhaToolStripMenuItem.Name = "ObsluhaToolStripMenuItem"
        Me.ObsluhaToolStripMenuItem.Text = "Obsluha člena"
        '
        'TiskToolStripMenuItem
        '
        Me.TiskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KartaČlenaToolStripMenuItem, Me.ČlenskýPrůkazToolStripMenuItem, Me.NálepkaČlenskéhoPrůkazuToolStripMenuItem, Me.BrigádníPrůkazToolStripMenuItem, Me.AdresaNaObálkuToolStripMenuItem})
        Me.TiskToolStripMenuItem.Name = "TiskToolStripMenuItem"
        Me.TiskToolStripMenuItem.Text = "Tisk"
        '
        'KartaČlenaToolStripMenuItem
        '
        Me.KartaČlenaToolStripMenuItem.Name = "KartaČlenaToolStripMenuItem"
        Me.KartaČlenaToolStripMenuItem.Text = "Karta člena"
        '
        'ČlenskýPrůkazToolStripMenuItem
        '
        Me.ČlenskýPrůkazToolStripMenuItem.Name = "ČlenskýPrůkazToolStripMenuItem"
        Me.ČlenskýPrůkazToolStripMenuItem.Text = "Členský průkaz"
        '
        'NálepkaČlenskéhoPrůkazuToolStripMenuItem
        '
        Me.NálepkaČlenskéhoPrůkazuToolStripMenuItem.Name = "NálepkaČlenskéhoPrůkazuToolStripMenuItem"
        Me.NálepkaČlenskéhoPrůkazuToolStripMenuItem.Text = "Nálepka členského průkazu"
        '
        'BrigádníPrůkazToolStripMenuItem
        '
        Me.BrigádníPrůkazToolStripMenuItem.Name = "BrigádníPrůkazToolStripMenuItem"
        Me.BrigádníPrůkazToolStripMenuItem.Text = "Brigádní průkaz"
        '
        'AdresaNaObálkuToolStripMenuItem
        '
        Me.AdresaNaObálkuToolStripMenuItem.Name = "AdresaNaObálkuToolStripMenuItem"
        Me.AdresaNaObálkuToolStripMenuItem.Text = "Adresa na obálku"
        '
        'VěkovéSkupinyToolStripMenuItem
        '
        Me.VěkovéSkupinyToolStripMenuItem.Name = "VěkovéSkupinyToolStripMenuItem"
        Me.VěkovéSkupinyToolStripMenuItem.Text = "Věkové skupiny"
        '
        'PřenosNastaveníToolStripMenuItem
        '
        Me.PřenosNastaveníToolStripMenuItem.Name = "PřenosNastaveníToolStripMenuItem"
        Me.PřenosNastaveníToolStripMenuItem.Text = "Přenos nastavení"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Hledat příjmení:"
        '
        'ComboBoxHledejPrijmeni
        '
        Me.ComboBoxHledejPrijmeni.Location = New System.Drawing.Point(100, 56)
        Me.ComboBoxHledejPrijmeni.Name = "ComboBoxHledejPrijmeni"
        Me.ComboBoxHledejPrijmeni.Size = New System.Drawing.Size(170, 21)
        Me.ComboBoxHledejPrijmeni.TabIndex = 2
        Me.ComboBoxHledejPrijmeni.FormattingEnabled = True
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(280, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "legitimaci:"
        '
        'ComboBoxHledejCisloLegitimace
        '
        Me.ComboBoxHledejCisloLegitimace.Location = New System.Drawing.Point(340, 56)
        Me.ComboBoxHledejCisloLegitimace.Name = "ComboBoxHledejCisloLegitimace"
        Me.ComboBoxHledejCisloLegitimace.Size = New System.Drawing.Size(90, 21)
        Me.ComboBoxHledejCisloLegitimace.TabIndex = 4
        Me.ComboBoxHledejCisloLegitimace.FormattingEnabled = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(445, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Čtečka:"
        '
        'TextBoxCtecka
        '
        Me.TextBoxCtecka.Location = New System.Drawing.Point(495, 56)
        Me.TextBoxCtecka.Name = "TextBoxCtecka"
        Me.TextBoxCtecka.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCtecka.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ClenOdRokuTextBox)
        Me.GroupBox1.Controls.Add(Me.DatumNarozeniTextBox)
        Me.GroupBox1.Controls.Add(Me.TitulZaTextBox)
        Me.GroupBox1.Controls.Add(Me.PrijmeniTextBox)
        Me.GroupBox1.Controls.Add(Me.JmenoTextBox)
        Me.GroupBox1.Controls.Add(Me.TitulPredTextBox)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.PlatceBrigadCheckBox)
        Me.GroupBox1.Controls.Add(Me.ZnackaCheckBox)
        Me.GroupBox1.Controls.Add(Me.ZenaCheckBox)
        Me.GroupBox1.Controls.Add(Me.LabelVekClena)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.CisloLegitimaceLabel)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 100)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.Text = "Člen"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Legitimace:"
        '
        'CisloLegitimaceLabel
        '
        Me.CisloLegitimaceLabel.Location = New System.Drawing.Point(78, 18)
        Me.CisloLegitimaceLabel.Name = "CisloLegitimaceLabel"
        Me.CisloLegitimaceLabel.Size = New System.Drawing.Size(80, 20)
        Me.CisloLegitimaceLabel.TabIndex = 9
        Me.CisloLegitimaceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CisloLegitimaceLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CisloLegitimaceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CisloLegitimaceLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Legitimace", True))
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(170, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Věk:"
        '
        'LabelVekClena
        '
        Me.LabelVekClena.Location = New System.Drawing.Point(200, 22)
        Me.LabelVekClena.Name = "LabelVekClena"
        Me.LabelVekClena.Size = New System.Drawing.Size(40, 13)
        Me.LabelVekClena.TabIndex = 11
        Me.LabelVekClena.Text = ""
        '
        'ZenaCheckBox
        '
        Me.ZenaCheckBox.Location = New System.Drawing.Point(255, 20)
        Me.ZenaCheckBox.Name = "ZenaCheckBox"
        Me.ZenaCheckBox.Size = New System.Drawing.Size(60, 17)
        Me.ZenaCheckBox.TabIndex = 12
        Me.ZenaCheckBox.Text = "Žena"
        Me.ZenaCheckBox.UseVisualStyleBackColor = True
        Me.ZenaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Zena", True))
        '
        'ZnackaCheckBox
        '
        Me.ZnackaCheckBox.Location = New System.Drawing.Point(320, 20)
        Me.ZnackaCheckBox.Name = "ZnackaCheckBox"
        Me.ZnackaCheckBox.Size = New System.Drawing.Size(90, 17)
        Me.ZnackaCheckBox.TabIndex = 13
        Me.ZnackaCheckBox.Text = "Označený"
        Me.ZnackaCheckBox.UseVisualStyleBackColor = True
        Me.ZnackaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znacka", True))
        '
        'PlatceBrigadCheckBox
        '
        Me.PlatceBrigadCheckBox.Location = New System.Drawing.Point(415, 20)
        Me.PlatceBrigadCheckBox.Name = "PlatceBrigadCheckBox"
        Me.PlatceBrigadCheckBox.Size = New System.Drawing.Size(110, 17)
        Me.PlatceBrigadCheckBox.TabIndex = 14
        Me.PlatceBrigadCheckBox.Text = "Plátce brigád"
        Me.PlatceBrigadCheckBox.UseVisualStyleBackColor = True
        Me.PlatceBrigadCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "PlatceBrigad", True))
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(480, 13)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Titul před, jméno, příjmení, titul za, datum narození"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(555, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 13)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "Člen od roku"
        '
        'TitulPredTextBox
        '
        Me.TitulPredTextBox.Location = New System.Drawing.Point(10, 66)
        Me.TitulPredTextBox.Name = "TitulPredTextBox"
        Me.TitulPredTextBox.Size = New System.Drawing.Size(60, 20)
        Me.TitulPredTextBox.TabIndex = 17
        Me.TitulPredTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "TitulPred", True))
        '
        'JmenoTextBox
        '
        Me.JmenoTextBox.Location = New System.Drawing.Point(75, 66)
        Me.JmenoTextBox.Name = "JmenoTextBox"
        Me.JmenoTextBox.Size = New System.Drawing.Size(140, 20)
        Me.JmenoTextBox.TabIndex = 18
        Me.JmenoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Jmeno", True))
        '
        'PrijmeniTextBox
        '
        Me.PrijmeniTextBox.Location = New System.Drawing.Point(220, 66)
        Me.PrijmeniTextBox.Name = "PrijmeniTextBox"
        Me.PrijmeniTextBox.Size = New System.Drawing.Size(170, 20)
        Me.PrijmeniTextBox.TabIndex = 19
        Me.PrijmeniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Prijmeni", True))
        '
        'TitulZaTextBox
        '
        Me.TitulZaTextBox.Location = New System.Drawing.Point(395, 66)
        Me.TitulZaTextBox.Name = "TitulZaTextBox"
        Me.TitulZaTextBox.Size = New System.Drawing.Size(60, 20)
        Me.TitulZaTextBox.TabIndex = 20
        Me.TitulZaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "TitulZa", True))
        '
        'DatumNarozeniTextBox
        '
        Me.DatumNarozeniTextBox.Location = New System.Drawing.Point(460, 66)
        Me.DatumNarozeniTextBox.Name = "DatumNarozeniTextBox"
        Me.DatumNarozeniTextBox.Size = New System.Drawing.Size(90, 20)
        Me.DatumNarozeniTextBox.TabIndex = 21
        Me.DatumNarozeniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "DatumNarozeni", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PSCTextBox)
        Me.GroupBox2.Controls.Add(Me.MestoTextBox)
        Me.GroupBox2.Controls.Add(Me.CPTextBox)
        Me.GroupBox2.Controls.Add(Me.UliceTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 190)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(640, 50)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.Text = "Adresa (ulice, číslo popisné, město, PSČ)"
        '
        'UliceTextBox
        '
        Me.UliceTextBox.Location = New System.Drawing.Point(10, 20)
        Me.UliceTextBox.Name = "UliceTextBox"
        Me.UliceTextBox.Size = New System.Drawing.Size(230, 20)
        Me.UliceTextBox.TabIndex = 23
        Me.UliceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Ulice", True))
        '
        'CPTextBox
        '
        Me.CPTextBox.Location = New System.Drawing.Point(245, 20)
        Me.CPTextBox.Name = "CPTextBox"
        Me.CPTextBox.Size = New System.Drawing.Size(60, 20)
        Me.CPTextBox.TabIndex = 24
        Me.CPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "CP", True))
        '
        'MestoTextBox
        '
        Me.MestoTextBox.Location = New System.Drawing.Point(310, 20)
        Me.MestoTextBox.Name = "MestoTextBox"
        Me.MestoTextBox.Size = New System.Drawing.Size(230, 20)
        Me.MestoTextBox.TabIndex = 25
        Me.MestoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Mesto", True))
        '
        'PSCTextBox
        '
        Me.PSCTextBox.Location = New System.Drawing.Point(545, 20)
        Me.PSCTextBox.Name = "PSCTextBox"
        Me.PSCTextBox.Size = New System.Drawing.Size(70, 20)
        Me.PSCTextBox.TabIndex = 26
        Me.PSCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "PSC", True))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.EmailTextBox)
        Me.GroupBox3.Controls.Add(Me.TelefonTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 245)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(315, 50)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.Text = "Telefon, e-mail"
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.Location = New System.Drawing.Point(10, 20)
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(110, 20)
        Me.TelefonTextBox.TabIndex = 28
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Telefon", True))
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(125, 20)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(180, 20)
        Me.EmailTextBox.TabIndex = 29
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Email", True))
        '
        'ClenOdRokuTextBox
        '
        Me.ClenOdRokuTextBox.Location = New System.Drawing.Point(555, 66)
        Me.ClenOdRokuTextBox.Name = "ClenOdRokuTextBox"
        Me.ClenOdRokuTextBox.Size = New System.Drawing.Size(70, 20)
        Me.ClenOdRokuTextBox.TabIndex = 30
        Me.ClenOdRokuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "ClenOdRoku", True))
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListekPlatnostTextBox)
        Me.GroupBox4.Controls.Add(Me.ListekVydalComboBox)
        Me.GroupBox4.Controls.Add(Me.ListekCisloTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(335, 245)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(315, 50)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.Text = "Rybářský lístek (číslo, vydal, platnost)"
        '
        'ListekCisloTextBox
        '
        Me.ListekCisloTextBox.Location = New System.Drawing.Point(10, 20)
        Me.ListekCisloTextBox.Name = "ListekCisloTextBox"
        Me.ListekCisloTextBox.Size = New System.Drawing.Size(80, 20)
        Me.ListekCisloTextBox.TabIndex = 32
        Me.ListekCisloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "ListekCislo", True))
        '
        'ListekVydalComboBox
        '
        Me.ListekVydalComboBox.Location = New System.Drawing.Point(95, 20)
        Me.ListekVydalComboBox.Name = "ListekVydalComboBox"
        Me.ListekVydalComboBox.Size = New System.Drawing.Size(130, 21)
        Me.ListekVydalComboBox.TabIndex = 33
        Me.ListekVydalComboBox.FormattingEnabled = True
        Me.ListekVydalComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "ListekVydal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'ListekPlatnostTextBox
        '
        Me.ListekPlatnostTextBox.Location = New System.Drawing.Point(230, 20)
        Me.ListekPlatnostTextBox.Name = "ListekPlatnostTextBox"
        Me.ListekPlatnostTextBox.Size = New System.Drawing.Size(75, 20)
        Me.ListekPlatnostTextBox.TabIndex = 34
        Me.ListekPlatnostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "ListekPlatnost", True))
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.UpozorneniTextBox)
        Me.GroupBox6.Controls.Add(Me.BrigadniVyuzitiTextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 300)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(640, 50)
        Me.GroupBox6.TabIndex = 35
        Me.GroupBox6.Text = "Brigádní využití, upozornění"
        '
        'BrigadniVyuzitiTextBox
        '
        Me.BrigadniVyuzitiTextBox.Location = New System.Drawing.Point(10, 20)
        Me.BrigadniVyuzitiTextBox.Name = "BrigadniVyuzitiTextBox"
        Me.BrigadniVyuzitiTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BrigadniVyuzitiTextBox.TabIndex = 36
        Me.BrigadniVyuzitiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniVyuziti", True))
        '
        'UpozorneniTextBox
        '
        Me.UpozorneniTextBox.Location = New System.Drawing.Point(215, 20)
        Me.UpozorneniTextBox.Name = "UpozorneniTextBox"
        Me.UpozorneniTextBox.Size = New System.Drawing.Size(415, 20)
        Me.UpozorneniTextBox.TabIndex = 37
        Me.UpozorneniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Upozorneni", True))
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(665, 85)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 190)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(10, 358)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(980, 335)
        Me.TabControl1.TabIndex = 38
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(972, 309)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Roční údaje"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LabelStav)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.LabelPovinnost)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.LabelCelkemHodin)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Brigady2014DataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(972, 309)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Brigády"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.Povolenky2014DataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(972, 309)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Povolenky"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.LabelVydej)
        Me.TabPage7.Controls.Add(Me.LabelPrijem)
        Me.TabPage7.Controls.Add(Me.Label16)
        Me.TabPage7.Controls.Add(Me.Button3)
        Me.TabPage7.Controls.Add(Me.Platby2014DataGridView)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(972, 309)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Platby"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.LabelCelkemKG)
        Me.TabPage8.Controls.Add(Me.LabelCelkemKS)
        Me.TabPage8.Controls.Add(Me.LabelCelkemDochazky)
        Me.TabPage8.Controls.Add(Me.Label18)
        Me.TabPage8.Controls.Add(Me.Button4)
        Me.TabPage8.Controls.Add(Me.Ulovky2014DataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(972, 309)
        Me.TabPage8.TabIndex = 4
        Me.TabPage8.Text = "Úlovky"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.KarnaOpatreniDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(972, 309)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "Kárná opatření"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button6)
        Me.TabPage5.Controls.Add(Me.VyznamenaniDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(972, 309)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "Vyznamenání"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button7)
        Me.TabPage6.Controls.Add(Me.PoznamkyDataGridView)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(972, 309)
        Me.TabPage6.TabIndex = 7
        Me.TabPage6.Text = "Poznámky"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Znamka2020CheckBox)
        Me.GroupBox5.Controls.Add(Me.Znamka2019CheckBox)
        Me.GroupBox5.Controls.Add(Me.Znamka2018CheckBox)
        Me.GroupBox5.Controls.Add(Me.Znamka2017CheckBox)
        Me.GroupBox5.Controls.Add(Me.Znamka2016CheckBox)
        Me.GroupBox5.Controls.Add(Me.Znamka2015CheckBox)
        Me.GroupBox5.Controls.Add(Me.Znamka2014CheckBox)
        Me.GroupBox5.Controls.Add(Me.BrigadniOmezeni2020ComboBox)
        Me.GroupBox5.Controls.Add(Me.StavClenstvi2020ComboBox)
        Me.GroupBox5.Controls.Add(Me.VekovaSkupina2020ComboBox)
        Me.GroupBox5.Controls.Add(Me.Skupina2020ComboBox)
        Me.GroupBox5.Controls.Add(Me.BrigadniOmezeni2019ComboBox)
        Me.GroupBox5.Controls.Add(Me.StavClenstvi2019ComboBox)
        Me.GroupBox5.Controls.Add(Me.VekovaSkupina2019ComboBox)
        Me.GroupBox5.Controls.Add(Me.Skupina2019ComboBox)
        Me.GroupBox5.Controls.Add(Me.BrigadniOmezeni2018ComboBox)
        Me.GroupBox5.Controls.Add(Me.StavClenstvi2018ComboBox)
        Me.GroupBox5.Controls.Add(Me.VekovaSkupina2018ComboBox)
        Me.GroupBox5.Controls.Add(Me.Skupina2018ComboBox)
        Me.GroupBox5.Controls.Add(Me.BrigadniOmezeni2017ComboBox)
        Me.GroupBox5.Controls.Add(Me.StavClenstvi2017ComboBox)
        Me.GroupBox5.Controls.Add(Me.VekovaSkupina2017ComboBox)
        Me.GroupBox5.Controls.Add(Me.Skupina2017ComboBox)
        Me.GroupBox5.Controls.Add(Me.BrigadniOmezeni2016ComboBox)
        Me.GroupBox5.Controls.Add(Me.StavClenstvi2016ComboBox)
        Me.GroupBox5.Controls.Add(Me.VekovaSkupina2016ComboBox)
        Me.GroupBox5.Controls.Add(Me.Skupina2016ComboBox)
        Me.GroupBox5.Controls.Add(Me.BrigadniOmezeni2015ComboBox)
        Me.GroupBox5.Controls.Add(Me.StavClenstvi2015ComboBox)
        Me.GroupBox5.Controls.Add(Me.VekovaSkupina2015ComboBox)
        Me.GroupBox5.Controls.Add(Me.Skupina2015ComboBox)
        Me.GroupBox5.Controls.Add(Me.BrigadniOmezeni2014ComboBox)
        Me.GroupBox5.Controls.Add(Me.StavClenstvi2014ComboBox)
        Me.GroupBox5.Controls.Add(Me.VekovaSkupina2014ComboBox)
        Me.GroupBox5.Controls.Add(Me.Skupina2014ComboBox)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(700, 165)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.Text = "Roční údaje členů"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(120, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "2014"
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(202, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "2015"
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(284, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "2016"
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(366, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "2017"
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(448, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "2018"
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(530, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "2019"
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(612, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "2020"
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Skupina"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "Věková skupina"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Stav členství"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 119)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 13)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "Brigádní omezení"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 143)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 13)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Členská známka"
        '
        'Skupina2014ComboBox
        '
        Me.Skupina2014ComboBox.Location = New System.Drawing.Point(120, 38)
        Me.Skupina2014ComboBox.Name = "Skupina2014ComboBox"
        Me.Skupina2014ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.Skupina2014ComboBox.TabIndex = 51
        Me.Skupina2014ComboBox.FormattingEnabled = True
        Me.Skupina2014ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Skupina2014", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'VekovaSkupina2014ComboBox
        '
        Me.VekovaSkupina2014ComboBox.Location = New System.Drawing.Point(120, 64)
        Me.VekovaSkupina2014ComboBox.Name = "VekovaSkupina2014ComboBox"
        Me.VekovaSkupina2014ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.VekovaSkupina2014ComboBox.TabIndex = 52
        Me.VekovaSkupina2014ComboBox.FormattingEnabled = True
        Me.VekovaSkupina2014ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "VekovaSkupina2014", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VekovaSkupina2014ComboBox.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        '
        'StavClenstvi2014ComboBox
        '
        Me.StavClenstvi2014ComboBox.Location = New System.Drawing.Point(120, 90)
        Me.StavClenstvi2014ComboBox.Name = "StavClenstvi2014ComboBox"
        Me.StavClenstvi2014ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.StavClenstvi2014ComboBox.TabIndex = 53
        Me.StavClenstvi2014ComboBox.FormattingEnabled = True
        Me.StavClenstvi2014ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "StavClenstvi2014", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StavClenstvi2014ComboBox.Items.AddRange(New Object() {"Člen", "Přispívá", "Čestné", "Přestoupil", "Ukončeno", "Vyloučen"})
        '
        'BrigadniOmezeni2014ComboBox
        '
        Me.BrigadniOmezeni2014ComboBox.Location = New System.Drawing.Point(120, 116)
        Me.BrigadniOmezeni2014ComboBox.Name = "BrigadniOmezeni2014ComboBox"
        Me.BrigadniOmezeni2014ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.BrigadniOmezeni2014ComboBox.TabIndex = 54
        Me.BrigadniOmezeni2014ComboBox.FormattingEnabled = True
        Me.BrigadniOmezeni2014ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniOmezeni2014", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BrigadniOmezeni2014ComboBox.Items.AddRange(New Object() {"Žádné", "Invalida", "ZTP", "Důchodce", "Sponzor", "Funkcionář", "Dítě", "Žena", "Dorost", "Osvobozen"})
        '
        'Skupina2015ComboBox
        '
        Me.Skupina2015ComboBox.Location = New System.Drawing.Point(202, 38)
        Me.Skupina2015ComboBox.Name = "Skupina2015ComboBox"
        Me.Skupina2015ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.Skupina2015ComboBox.TabIndex = 55
        Me.Skupina2015ComboBox.FormattingEnabled = True
        Me.Skupina2015ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Skupina2015", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'VekovaSkupina2015ComboBox
        '
        Me.VekovaSkupina2015ComboBox.Location = New System.Drawing.Point(202, 64)
        Me.VekovaSkupina2015ComboBox.Name = "VekovaSkupina2015ComboBox"
        Me.VekovaSkupina2015ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.VekovaSkupina2015ComboBox.TabIndex = 56
        Me.VekovaSkupina2015ComboBox.FormattingEnabled = True
        Me.VekovaSkupina2015ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "VekovaSkupina2015", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VekovaSkupina2015ComboBox.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        '
        'StavClenstvi2015ComboBox
        '
        Me.StavClenstvi2015ComboBox.Location = New System.Drawing.Point(202, 90)
        Me.StavClenstvi2015ComboBox.Name = "StavClenstvi2015ComboBox"
        Me.StavClenstvi2015ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.StavClenstvi2015ComboBox.TabIndex = 57
        Me.StavClenstvi2015ComboBox.FormattingEnabled = True
        Me.StavClenstvi2015ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "StavClenstvi2015", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StavClenstvi2015ComboBox.Items.AddRange(New Object() {"Člen", "Přispívá", "Čestné", "Přestoupil", "Ukončeno", "Vyloučen"})
        '
        'BrigadniOmezeni2015ComboBox
        '
        Me.BrigadniOmezeni2015ComboBox.Location = New System.Drawing.Point(202, 116)
        Me.BrigadniOmezeni2015ComboBox.Name = "BrigadniOmezeni2015ComboBox"
        Me.BrigadniOmezeni2015ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.BrigadniOmezeni2015ComboBox.TabIndex = 58
        Me.BrigadniOmezeni2015ComboBox.FormattingEnabled = True
        Me.BrigadniOmezeni2015ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniOmezeni2015", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BrigadniOmezeni2015ComboBox.Items.AddRange(New Object() {"Žádné", "Invalida", "ZTP", "Důchodce", "Sponzor", "Funkcionář", "Dítě", "Žena", "Dorost", "Osvobozen"})
        '
        'Skupina2016ComboBox
        '
        Me.Skupina2016ComboBox.Location = New System.Drawing.Point(284, 38)
        Me.Skupina2016ComboBox.Name = "Skupina2016ComboBox"
        Me.Skupina2016ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.Skupina2016ComboBox.TabIndex = 59
        Me.Skupina2016ComboBox.FormattingEnabled = True
        Me.Skupina2016ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Skupina2016", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'VekovaSkupina2016ComboBox
        '
        Me.VekovaSkupina2016ComboBox.Location = New System.Drawing.Point(284, 64)
        Me.VekovaSkupina2016ComboBox.Name = "VekovaSkupina2016ComboBox"
        Me.VekovaSkupina2016ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.VekovaSkupina2016ComboBox.TabIndex = 60
        Me.VekovaSkupina2016ComboBox.FormattingEnabled = True
        Me.VekovaSkupina2016ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "VekovaSkupina2016", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VekovaSkupina2016ComboBox.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        '
        'StavClenstvi2016ComboBox
        '
        Me.StavClenstvi2016ComboBox.Location = New System.Drawing.Point(284, 90)
        Me.StavClenstvi2016ComboBox.Name = "StavClenstvi2016ComboBox"
        Me.StavClenstvi2016ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.StavClenstvi2016ComboBox.TabIndex = 61
        Me.StavClenstvi2016ComboBox.FormattingEnabled = True
        Me.StavClenstvi2016ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "StavClenstvi2016", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StavClenstvi2016ComboBox.Items.AddRange(New Object() {"Člen", "Přispívá", "Čestné", "Přestoupil", "Ukončeno", "Vyloučen"})
        '
        'BrigadniOmezeni2016ComboBox
        '
        Me.BrigadniOmezeni2016ComboBox.Location = New System.Drawing.Point(284, 116)
        Me.BrigadniOmezeni2016ComboBox.Name = "BrigadniOmezeni2016ComboBox"
        Me.BrigadniOmezeni2016ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.BrigadniOmezeni2016ComboBox.TabIndex = 62
        Me.BrigadniOmezeni2016ComboBox.FormattingEnabled = True
        Me.BrigadniOmezeni2016ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniOmezeni2016", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BrigadniOmezeni2016ComboBox.Items.AddRange(New Object() {"Žádné", "Invalida", "ZTP", "Důchodce", "Sponzor", "Funkcionář", "Dítě", "Žena", "Dorost", "Osvobozen"})
        '
        'Skupina2017ComboBox
        '
        Me.Skupina2017ComboBox.Location = New System.Drawing.Point(366, 38)
        Me.Skupina2017ComboBox.Name = "Skupina2017ComboBox"
        Me.Skupina2017ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.Skupina2017ComboBox.TabIndex = 63
        Me.Skupina2017ComboBox.FormattingEnabled = True
        Me.Skupina2017ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Skupina2017", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'VekovaSkupina2017ComboBox
        '
        Me.VekovaSkupina2017ComboBox.Location = New System.Drawing.Point(366, 64)
        Me.VekovaSkupina2017ComboBox.Name = "VekovaSkupina2017ComboBox"
        Me.VekovaSkupina2017ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.VekovaSkupina2017ComboBox.TabIndex = 64
        Me.VekovaSkupina2017ComboBox.FormattingEnabled = True
        Me.VekovaSkupina2017ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "VekovaSkupina2017", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VekovaSkupina2017ComboBox.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        '
        'StavClenstvi2017ComboBox
        '
        Me.StavClenstvi2017ComboBox.Location = New System.Drawing.Point(366, 90)
        Me.StavClenstvi2017ComboBox.Name = "StavClenstvi2017ComboBox"
        Me.StavClenstvi2017ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.StavClenstvi2017ComboBox.TabIndex = 65
        Me.StavClenstvi2017ComboBox.FormattingEnabled = True
        Me.StavClenstvi2017ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "StavClenstvi2017", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StavClenstvi2017ComboBox.Items.AddRange(New Object() {"Člen", "Přispívá", "Čestné", "Přestoupil", "Ukončeno", "Vyloučen"})
        '
        'BrigadniOmezeni2017ComboBox
        '
        Me.BrigadniOmezeni2017ComboBox.Location = New System.Drawing.Point(366, 116)
        Me.BrigadniOmezeni2017ComboBox.Name = "BrigadniOmezeni2017ComboBox"
        Me.BrigadniOmezeni2017ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.BrigadniOmezeni2017ComboBox.TabIndex = 66
        Me.BrigadniOmezeni2017ComboBox.FormattingEnabled = True
        Me.BrigadniOmezeni2017ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniOmezeni2017", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BrigadniOmezeni2017ComboBox.Items.AddRange(New Object() {"Žádné", "Invalida", "ZTP", "Důchodce", "Sponzor", "Funkcionář", "Dítě", "Žena", "Dorost", "Osvobozen"})
        '
        'Skupina2018ComboBox
        '
        Me.Skupina2018ComboBox.Location = New System.Drawing.Point(448, 38)
        Me.Skupina2018ComboBox.Name = "Skupina2018ComboBox"
        Me.Skupina2018ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.Skupina2018ComboBox.TabIndex = 67
        Me.Skupina2018ComboBox.FormattingEnabled = True
        Me.Skupina2018ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Skupina2018", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'VekovaSkupina2018ComboBox
        '
        Me.VekovaSkupina2018ComboBox.Location = New System.Drawing.Point(448, 64)
        Me.VekovaSkupina2018ComboBox.Name = "VekovaSkupina2018ComboBox"
        Me.VekovaSkupina2018ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.VekovaSkupina2018ComboBox.TabIndex = 68
        Me.VekovaSkupina2018ComboBox.FormattingEnabled = True
        Me.VekovaSkupina2018ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "VekovaSkupina2018", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VekovaSkupina2018ComboBox.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        '
        'StavClenstvi2018ComboBox
        '
        Me.StavClenstvi2018ComboBox.Location = New System.Drawing.Point(448, 90)
        Me.StavClenstvi2018ComboBox.Name = "StavClenstvi2018ComboBox"
        Me.StavClenstvi2018ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.StavClenstvi2018ComboBox.TabIndex = 69
        Me.StavClenstvi2018ComboBox.FormattingEnabled = True
        Me.StavClenstvi2018ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "StavClenstvi2018", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StavClenstvi2018ComboBox.Items.AddRange(New Object() {"Člen", "Přispívá", "Čestné", "Přestoupil", "Ukončeno", "Vyloučen"})
        '
        'BrigadniOmezeni2018ComboBox
        '
        Me.BrigadniOmezeni2018ComboBox.Location = New System.Drawing.Point(448, 116)
        Me.BrigadniOmezeni2018ComboBox.Name = "BrigadniOmezeni2018ComboBox"
        Me.BrigadniOmezeni2018ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.BrigadniOmezeni2018ComboBox.TabIndex = 70
        Me.BrigadniOmezeni2018ComboBox.FormattingEnabled = True
        Me.BrigadniOmezeni2018ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniOmezeni2018", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BrigadniOmezeni2018ComboBox.Items.AddRange(New Object() {"Žádné", "Invalida", "ZTP", "Důchodce", "Sponzor", "Funkcionář", "Dítě", "Žena", "Dorost", "Osvobozen"})
        '
        'Skupina2019ComboBox
        '
        Me.Skupina2019ComboBox.Location = New System.Drawing.Point(530, 38)
        Me.Skupina2019ComboBox.Name = "Skupina2019ComboBox"
        Me.Skupina2019ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.Skupina2019ComboBox.TabIndex = 71
        Me.Skupina2019ComboBox.FormattingEnabled = True
        Me.Skupina2019ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Skupina2019", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'VekovaSkupina2019ComboBox
        '
        Me.VekovaSkupina2019ComboBox.Location = New System.Drawing.Point(530, 64)
        Me.VekovaSkupina2019ComboBox.Name = "VekovaSkupina2019ComboBox"
        Me.VekovaSkupina2019ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.VekovaSkupina2019ComboBox.TabIndex = 72
        Me.VekovaSkupina2019ComboBox.FormattingEnabled = True
        Me.VekovaSkupina2019ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "VekovaSkupina2019", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VekovaSkupina2019ComboBox.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        '
        'StavClenstvi2019ComboBox
        '
        Me.StavClenstvi2019ComboBox.Location = New System.Drawing.Point(530, 90)
        Me.StavClenstvi2019ComboBox.Name = "StavClenstvi2019ComboBox"
        Me.StavClenstvi2019ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.StavClenstvi2019ComboBox.TabIndex = 73
        Me.StavClenstvi2019ComboBox.FormattingEnabled = True
        Me.StavClenstvi2019ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "StavClenstvi2019", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StavClenstvi2019ComboBox.Items.AddRange(New Object() {"Člen", "Přispívá", "Čestné", "Přestoupil", "Ukončeno", "Vyloučen"})
        '
        'BrigadniOmezeni2019ComboBox
        '
        Me.BrigadniOmezeni2019ComboBox.Location = New System.Drawing.Point(530, 116)
        Me.BrigadniOmezeni2019ComboBox.Name = "BrigadniOmezeni2019ComboBox"
        Me.BrigadniOmezeni2019ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.BrigadniOmezeni2019ComboBox.TabIndex = 74
        Me.BrigadniOmezeni2019ComboBox.FormattingEnabled = True
        Me.BrigadniOmezeni2019ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniOmezeni2019", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BrigadniOmezeni2019ComboBox.Items.AddRange(New Object() {"Žádné", "Invalida", "ZTP", "Důchodce", "Sponzor", "Funkcionář", "Dítě", "Žena", "Dorost", "Osvobozen"})
        '
        'Skupina2020ComboBox
        '
        Me.Skupina2020ComboBox.Location = New System.Drawing.Point(612, 38)
        Me.Skupina2020ComboBox.Name = "Skupina2020ComboBox"
        Me.Skupina2020ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.Skupina2020ComboBox.TabIndex = 75
        Me.Skupina2020ComboBox.FormattingEnabled = True
        Me.Skupina2020ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "Skupina2020", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'VekovaSkupina2020ComboBox
        '
        Me.VekovaSkupina2020ComboBox.Location = New System.Drawing.Point(612, 64)
        Me.VekovaSkupina2020ComboBox.Name = "VekovaSkupina2020ComboBox"
        Me.VekovaSkupina2020ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.VekovaSkupina2020ComboBox.TabIndex = 76
        Me.VekovaSkupina2020ComboBox.FormattingEnabled = True
        Me.VekovaSkupina2020ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "VekovaSkupina2020", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VekovaSkupina2020ComboBox.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        '
        'StavClenstvi2020ComboBox
        '
        Me.StavClenstvi2020ComboBox.Location = New System.Drawing.Point(612, 90)
        Me.StavClenstvi2020ComboBox.Name = "StavClenstvi2020ComboBox"
        Me.StavClenstvi2020ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.StavClenstvi2020ComboBox.TabIndex = 77
        Me.StavClenstvi2020ComboBox.FormattingEnabled = True
        Me.StavClenstvi2020ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "StavClenstvi2020", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StavClenstvi2020ComboBox.Items.AddRange(New Object() {"Člen", "Přispívá", "Čestné", "Přestoupil", "Ukončeno", "Vyloučen"})
        '
        'BrigadniOmezeni2020ComboBox
        '
        Me.BrigadniOmezeni2020ComboBox.Location = New System.Drawing.Point(612, 116)
        Me.BrigadniOmezeni2020ComboBox.Name = "BrigadniOmezeni2020ComboBox"
        Me.BrigadniOmezeni2020ComboBox.Size = New System.Drawing.Size(78, 21)
        Me.BrigadniOmezeni2020ComboBox.TabIndex = 78
        Me.BrigadniOmezeni2020ComboBox.FormattingEnabled = True
        Me.BrigadniOmezeni2020ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CleniBindingSource, "BrigadniOmezeni2020", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BrigadniOmezeni2020ComboBox.Items.AddRange(New Object() {"Žádné", "Invalida", "ZTP", "Důchodce", "Sponzor", "Funkcionář", "Dítě", "Žena", "Dorost", "Osvobozen"})
        '
        'Znamka2014CheckBox
        '
        Me.Znamka2014CheckBox.Location = New System.Drawing.Point(120, 141)
        Me.Znamka2014CheckBox.Name = "Znamka2014CheckBox"
        Me.Znamka2014CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.Znamka2014CheckBox.TabIndex = 79
        Me.Znamka2014CheckBox.Text = "zaplacena"
        Me.Znamka2014CheckBox.UseVisualStyleBackColor = True
        Me.Znamka2014CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znamka2014", True))
        '
        'Znamka2015CheckBox
        '
        Me.Znamka2015CheckBox.Location = New System.Drawing.Point(202, 141)
        Me.Znamka2015CheckBox.Name = "Znamka2015CheckBox"
        Me.Znamka2015CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.Znamka2015CheckBox.TabIndex = 80
        Me.Znamka2015CheckBox.Text = "zaplacena"
        Me.Znamka2015CheckBox.UseVisualStyleBackColor = True
        Me.Znamka2015CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znamka2015", True))
        '
        'Znamka2016CheckBox
        '
        Me.Znamka2016CheckBox.Location = New System.Drawing.Point(284, 141)
        Me.Znamka2016CheckBox.Name = "Znamka2016CheckBox"
        Me.Znamka2016CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.Znamka2016CheckBox.TabIndex = 81
        Me.Znamka2016CheckBox.Text = "zaplacena"
        Me.Znamka2016CheckBox.UseVisualStyleBackColor = True
        Me.Znamka2016CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znamka2016", True))
        '
        'Znamka2017CheckBox
        '
        Me.Znamka2017CheckBox.Location = New System.Drawing.Point(366, 141)
        Me.Znamka2017CheckBox.Name = "Znamka2017CheckBox"
        Me.Znamka2017CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.Znamka2017CheckBox.TabIndex = 82
        Me.Znamka2017CheckBox.Text = "zaplacena"
        Me.Znamka2017CheckBox.UseVisualStyleBackColor = True
        Me.Znamka2017CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znamka2017", True))
        '
        'Znamka2018CheckBox
        '
        Me.Znamka2018CheckBox.Location = New System.Drawing.Point(448, 141)
        Me.Znamka2018CheckBox.Name = "Znamka2018CheckBox"
        Me.Znamka2018CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.Znamka2018CheckBox.TabIndex = 83
        Me.Znamka2018CheckBox.Text = "zaplacena"
        Me.Znamka2018CheckBox.UseVisualStyleBackColor = True
        Me.Znamka2018CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znamka2018", True))
        '
        'Znamka2019CheckBox
        '
        Me.Znamka2019CheckBox.Location = New System.Drawing.Point(530, 141)
        Me.Znamka2019CheckBox.Name = "Znamka2019CheckBox"
        Me.Znamka2019CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.Znamka2019CheckBox.TabIndex = 84
        Me.Znamka2019CheckBox.Text = "zaplacena"
        Me.Znamka2019CheckBox.UseVisualStyleBackColor = True
        Me.Znamka2019CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znamka2019", True))
        '
        'Znamka2020CheckBox
        '
        Me.Znamka2020CheckBox.Location = New System.Drawing.Point(612, 141)
        Me.Znamka2020CheckBox.Name = "Znamka2020CheckBox"
        Me.Znamka2020CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.Znamka2020CheckBox.TabIndex = 85
        Me.Znamka2020CheckBox.Text = "zaplacena"
        Me.Znamka2020CheckBox.UseVisualStyleBackColor = True
        Me.Znamka2020CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CleniBindingSource, "Znamka2020", True))
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ButtonData)
        Me.GroupBox7.Controls.Add(Me.lblUlovky2020)
        Me.GroupBox7.Controls.Add(Me.lblNevraceneSumare2020)
        Me.GroupBox7.Controls.Add(Me.lblBrigady2020)
        Me.GroupBox7.Controls.Add(Me.lblUlovky2019)
        Me.GroupBox7.Controls.Add(Me.lblNevraceneSumare2019)
        Me.GroupBox7.Controls.Add(Me.lblBrigady2019)
        Me.GroupBox7.Controls.Add(Me.lblUlovky2018)
        Me.GroupBox7.Controls.Add(Me.lblNevraceneSumare2018)
        Me.GroupBox7.Controls.Add(Me.lblBrigady2018)
        Me.GroupBox7.Controls.Add(Me.lblUlovky2017)
        Me.GroupBox7.Controls.Add(Me.lblNevraceneSumare2017)
        Me.GroupBox7.Controls.Add(Me.lblBrigady2017)
        Me.GroupBox7.Controls.Add(Me.lblUlovky2016)
        Me.GroupBox7.Controls.Add(Me.lblNevraceneSumare2016)
        Me.GroupBox7.Controls.Add(Me.lblBrigady2016)
        Me.GroupBox7.Controls.Add(Me.lblUlovky2015)
        Me.GroupBox7.Controls.Add(Me.lblNevraceneSumare2015)
        Me.GroupBox7.Controls.Add(Me.lblBrigady2015)
        Me.GroupBox7.Controls.Add(Me.lblUlovky2014)
        Me.GroupBox7.Controls.Add(Me.lblNevraceneSumare2014)
        Me.GroupBox7.Controls.Add(Me.lblBrigady2014)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 175)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(700, 125)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.Text = "Součty za roky (sloupce jako v ročních údajích)"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(105, 13)
        Me.Label23.TabIndex = 86
        Me.Label23.Text = "Brigády (hodin)"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 13)
        Me.Label24.TabIndex = 87
        Me.Label24.Text = "Nevrácené sumáře"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(105, 13)
        Me.Label25.TabIndex = 88
        Me.Label25.Text = "Úlovky (ks / kg)"
        '
        'lblBrigady2014
        '
        Me.lblBrigady2014.Location = New System.Drawing.Point(120, 22)
        Me.lblBrigady2014.Name = "lblBrigady2014"
        Me.lblBrigady2014.Size = New System.Drawing.Size(78, 13)
        Me.lblBrigady2014.TabIndex = 89
        Me.lblBrigady2014.Text = ""
        Me.lblBrigady2014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNevraceneSumare2014
        '
        Me.lblNevraceneSumare2014.Location = New System.Drawing.Point(120, 46)
        Me.lblNevraceneSumare2014.Name = "lblNevraceneSumare2014"
        Me.lblNevraceneSumare2014.Size = New System.Drawing.Size(78, 13)
        Me.lblNevraceneSumare2014.TabIndex = 90
        Me.lblNevraceneSumare2014.Text = ""
        Me.lblNevraceneSumare2014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUlovky2014
        '
        Me.lblUlovky2014.Location = New System.Drawing.Point(120, 70)
        Me.lblUlovky2014.Name = "lblUlovky2014"
        Me.lblUlovky2014.Size = New System.Drawing.Size(78, 13)
        Me.lblUlovky2014.TabIndex = 91
        Me.lblUlovky2014.Text = ""
        Me.lblUlovky2014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrigady2015
        '
        Me.lblBrigady2015.Location = New System.Drawing.Point(202, 22)
        Me.lblBrigady2015.Name = "lblBrigady2015"
        Me.lblBrigady2015.Size = New System.Drawing.Size(78, 13)
        Me.lblBrigady2015.TabIndex = 92
        Me.lblBrigady2015.Text = ""
        Me.lblBrigady2015.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNevraceneSumare2015
        '
        Me.lblNevraceneSumare2015.Location = New System.Drawing.Point(202, 46)
        Me.lblNevraceneSumare2015.Name = "lblNevraceneSumare2015"
        Me.lblNevraceneSumare2015.Size = New System.Drawing.Size(78, 13)
        Me.lblNevraceneSumare2015.TabIndex = 93
        Me.lblNevraceneSumare2015.Text = ""
        Me.lblNevraceneSumare2015.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUlovky2015
        '
        Me.lblUlovky2015.Location = New System.Drawing.Point(202, 70)
        Me.lblUlovky2015.Name = "lblUlovky2015"
        Me.lblUlovky2015.Size = New System.Drawing.Size(78, 13)
        Me.lblUlovky2015.TabIndex = 94
        Me.lblUlovky2015.Text = ""
        Me.lblUlovky2015.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrigady2016
        '
        Me.lblBrigady2016.Location = New System.Drawing.Point(284, 22)
        Me.lblBrigady2016.Name = "lblBrigady2016"
        Me.lblBrigady2016.Size = New System.Drawing.Size(78, 13)
        Me.lblBrigady2016.TabIndex = 95
        Me.lblBrigady2016.Text = ""
        Me.lblBrigady2016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNevraceneSumare2016
        '
        Me.lblNevraceneSumare2016.Location = New System.Drawing.Point(284, 46)
        Me.lblNevraceneSumare2016.Name = "lblNevraceneSumare2016"
        Me.lblNevraceneSumare2016.Size = New System.Drawing.Size(78, 13)
        Me.lblNevraceneSumare2016.TabIndex = 96
        Me.lblNevraceneSumare2016.Text = ""
        Me.lblNevraceneSumare2016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUlovky2016
        '
        Me.lblUlovky2016.Location = New System.Drawing.Point(284, 70)
        Me.lblUlovky2016.Name = "lblUlovky2016"
        Me.lblUlovky2016.Size = New System.Drawing.Size(78, 13)
        Me.lblUlovky2016.TabIndex = 97
        Me.lblUlovky2016.Text = ""
        Me.lblUlovky2016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrigady2017
        '
        Me.lblBrigady2017.Location = New System.Drawing.Point(366, 22)
        Me.lblBrigady2017.Name = "lblBrigady2017"
        Me.lblBrigady2017.Size = New System.Drawing.Size(78, 13)
        Me.lblBrigady2017.TabIndex = 98
        Me.lblBrigady2017.Text = ""
        Me.lblBrigady2017.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNevraceneSumare2017
        '
        Me.lblNevraceneSumare2017.Location = New System.Drawing.Point(366, 46)
        Me.lblNevraceneSumare2017.Name = "lblNevraceneSumare2017"
        Me.lblNevraceneSumare2017.Size = New System.Drawing.Size(78, 13)
        Me.lblNevraceneSumare2017.TabIndex = 99
        Me.lblNevraceneSumare2017.Text = ""
        Me.lblNevraceneSumare2017.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUlovky2017
        '
        Me.lblUlovky2017.Location = New System.Drawing.Point(366, 70)
        Me.lblUlovky2017.Name = "lblUlovky2017"
        Me.lblUlovky2017.Size = New System.Drawing.Size(78, 13)
        Me.lblUlovky2017.TabIndex = 100
        Me.lblUlovky2017.Text = ""
        Me.lblUlovky2017.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrigady2018
        '
        Me.lblBrigady2018.Location = New System.Drawing.Point(448, 22)
        Me.lblBrigady2018.Name = "lblBrigady2018"
        Me.lblBrigady2018.Size = New System.Drawing.Size(78, 13)
        Me.lblBrigady2018.TabIndex = 101
        Me.lblBrigady2018.Text = ""
        Me.lblBrigady2018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNevraceneSumare2018
        '
        Me.lblNevraceneSumare2018.Location = New System.Drawing.Point(448, 46)
        Me.lblNevraceneSumare2018.Name = "lblNevraceneSumare2018"
        Me.lblNevraceneSumare2018.Size = New System.Drawing.Size(78, 13)
        Me.lblNevraceneSumare2018.TabIndex = 102
        Me.lblNevraceneSumare2018.Text = ""
        Me.lblNevraceneSumare2018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUlovky2018
        '
        Me.lblUlovky2018.Location = New System.Drawing.Point(448, 70)
        Me.lblUlovky2018.Name = "lblUlovky2018"
        Me.lblUlovky2018.Size = New System.Drawing.Size(78, 13)
        Me.lblUlovky2018.TabIndex = 103
        Me.lblUlovky2018.Text = ""
        Me.lblUlovky2018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrigady2019
        '
        Me.lblBrigady2019.Location = New System.Drawing.Point(530, 22)
        Me.lblBrigady2019.Name = "lblBrigady2019"
        Me.lblBrigady2019.Size = New System.Drawing.Size(78, 13)
        Me.lblBrigady2019.TabIndex = 104
        Me.lblBrigady2019.Text = ""
        Me.lblBrigady2019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNevraceneSumare2019
        '
        Me.lblNevraceneSumare2019.Location = New System.Drawing.Point(530, 46)
        Me.lblNevraceneSumare2019.Name = "lblNevraceneSumare2019"
        Me.lblNevraceneSumare2019.Size = New System.Drawing.Size(78, 13)
        Me.lblNevraceneSumare2019.TabIndex = 105
        Me.lblNevraceneSumare2019.Text = ""
        Me.lblNevraceneSumare2019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUlovky2019
        '
        Me.lblUlovky2019.Location = New System.Drawing.Point(530, 70)
        Me.lblUlovky2019.Name = "lblUlovky2019"
        Me.lblUlovky2019.Size = New System.Drawing.Size(78, 13)
        Me.lblUlovky2019.TabIndex = 106
        Me.lblUlovky2019.Text = ""
        Me.lblUlovky2019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrigady2020
        '
        Me.lblBrigady2020.Location = New System.Drawing.Point(612, 22)
        Me.lblBrigady2020.Name = "lblBrigady2020"
        Me.lblBrigady2020.Size = New System.Drawing.Size(78, 13)
        Me.lblBrigady2020.TabIndex = 107
        Me.lblBrigady2020.Text = ""
        Me.lblBrigady2020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNevraceneSumare2020
        '
        Me.lblNevraceneSumare2020.Location = New System.Drawing.Point(612, 46)
        Me.lblNevraceneSumare2020.Name = "lblNevraceneSumare2020"
        Me.lblNevraceneSumare2020.Size = New System.Drawing.Size(78, 13)
        Me.lblNevraceneSumare2020.TabIndex = 108
        Me.lblNevraceneSumare2020.Text = ""
        Me.lblNevraceneSumare2020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUlovky2020
        '
        Me.lblUlovky2020.Location = New System.Drawing.Point(612, 70)
        Me.lblUlovky2020.Name = "lblUlovky2020"
        Me.lblUlovky2020.Size = New System.Drawing.Size(78, 13)
        Me.lblUlovky2020.TabIndex = 109
        Me.lblUlovky2020.Text = ""
        Me.lblUlovky2020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonData
        '
        Me.ButtonData.Location = New System.Drawing.Point(10, 92)
        Me.ButtonData.Name = "ButtonData"
        Me.ButtonData.Size = New System.Drawing.Size(105, 25)
        Me.ButtonData.TabIndex = 110
        Me.ButtonData.Text = "Sečíst"
        Me.ButtonData.UseVisualStyleBackColor = True
        '
        'Brigady2014DataGridView
        '
        Me.Brigady2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HodinyDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.FormaPlneniDataGridViewTextBoxColumn, Me.MistoDataGridViewTextBoxColumn, Me.PraceDataGridViewTextBoxColumn, Me.KontrolovalDataGridViewTextBoxColumn})
        Me.Brigady2014DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Brigady2014DataGridView.Name = "Brigady2014DataGridView"
        Me.Brigady2014DataGridView.Size = New System.Drawing.Size(760, 295)
        Me.Brigady2014DataGridView.TabIndex = 0
        Me.Brigady2014DataGridView.AllowUserToAddRows = False
        Me.Brigady2014DataGridView.AllowUserToDeleteRows = False
        Me.Brigady2014DataGridView.AutoGenerateColumns = False
        Me.Brigady2014DataGridView.ReadOnly = True
        Me.Brigady2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Brigady2014DataGridView.DataSource = Me.Brigady2014BindingSource
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(780, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Brigády člena"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(780, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Odpracováno:"
        '
        'LabelCelkemHodin
        '
        Me.LabelCelkemHodin.Location = New System.Drawing.Point(880, 50)
        Me.LabelCelkemHodin.Name = "LabelCelkemHodin"
        Me.LabelCelkemHodin.Size = New System.Drawing.Size(60, 13)
        Me.LabelCelkemHodin.TabIndex = 112
        Me.LabelCelkemHodin.Text = "0,00"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(780, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 13)
        Me.Label17.TabIndex = 113
        Me.Label17.Text = "Povinnost:"
        '
        'LabelPovinnost
        '
        Me.LabelPovinnost.Location = New System.Drawing.Point(880, 75)
        Me.LabelPovinnost.Name = "LabelPovinnost"
        Me.LabelPovinnost.Size = New System.Drawing.Size(60, 13)
        Me.LabelPovinnost.TabIndex = 114
        Me.LabelPovinnost.Text = "0,00"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(780, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Stav:"
        '
        'LabelStav
        '
        Me.LabelStav.Location = New System.Drawing.Point(880, 100)
        Me.LabelStav.Name = "LabelStav"
        Me.LabelStav.Size = New System.Drawing.Size(60, 13)
        Me.LabelStav.TabIndex = 116
        Me.LabelStav.Text = "0,00"
        '
        'Povolenky2014DataGridView
        '
        Me.Povolenky2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KuponDataGridViewTextBoxColumn, Me.DatumVydaniDataGridViewTextBoxColumn, Me.PlatnostOdDataGridViewTextBoxColumn, Me.PlatnostDoDataGridViewTextBoxColumn, Me.PovolenkuVydalDataGridViewTextBoxColumn, Me.VracenoDataGridViewCheckBoxColumn})
        Me.Povolenky2014DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Povolenky2014DataGridView.Name = "Povolenky2014DataGridView"
        Me.Povolenky2014DataGridView.Size = New System.Drawing.Size(760, 295)
        Me.Povolenky2014DataGridView.TabIndex = 0
        Me.Povolenky2014DataGridView.AllowUserToAddRows = False
        Me.Povolenky2014DataGridView.AllowUserToDeleteRows = False
        Me.Povolenky2014DataGridView.AutoGenerateColumns = False
        Me.Povolenky2014DataGridView.ReadOnly = True
        Me.Povolenky2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Povolenky2014DataGridView.DataSource = Me.Povolenky2014BindingSource
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(780, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Povolenky člena"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Platby2014DataGridView
        '
        Me.Platby2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatumDataGridViewTextBoxColumn1, Me.TextPopis, Me.CastkaPrijemDataGridViewTextBoxColumn, Me.CastkaVydejDataGridViewTextBoxColumn, Me.Hotovost})
        Me.Platby2014DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Platby2014DataGridView.Name = "Platby2014DataGridView"
        Me.Platby2014DataGridView.Size = New System.Drawing.Size(760, 295)
        Me.Platby2014DataGridView.TabIndex = 0
        Me.Platby2014DataGridView.AllowUserToAddRows = False
        Me.Platby2014DataGridView.AllowUserToDeleteRows = False
        Me.Platby2014DataGridView.AutoGenerateColumns = False
        Me.Platby2014DataGridView.ReadOnly = True
        Me.Platby2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Platby2014DataGridView.DataSource = Me.Platby2014BindingSource
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(780, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 30)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Platby člena"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(780, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(180, 13)
        Me.Label16.TabIndex = 117
        Me.Label16.Text = "Příjem / výdej celkem:"
        '
        'LabelPrijem
        '
        Me.LabelPrijem.Location = New System.Drawing.Point(780, 70)
        Me.LabelPrijem.Name = "LabelPrijem"
        Me.LabelPrijem.Size = New System.Drawing.Size(80, 13)
        Me.LabelPrijem.TabIndex = 118
        Me.LabelPrijem.Text = "0,00"
        '
        'LabelVydej
        '
        Me.LabelVydej.Location = New System.Drawing.Point(870, 70)
        Me.LabelVydej.Name = "LabelVydej"
        Me.LabelVydej.Size = New System.Drawing.Size(80, 13)
        Me.LabelVydej.TabIndex = 119
        Me.LabelVydej.Text = "0,00"
        '
        'Ulovky2014DataGridView
        '
        Me.Ulovky2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RevirDataGridViewTextBoxColumn, Me.PodrevirDataGridViewTextBoxColumn, Me.KuponDataGridViewTextBoxColumn1, Me.DochazkyDataGridViewTextBoxColumn, Me.CelkemKSDataGridViewTextBoxColumn, Me.CelkemKGDataGridViewTextBoxColumn})
        Me.Ulovky2014DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Ulovky2014DataGridView.Name = "Ulovky2014DataGridView"
        Me.Ulovky2014DataGridView.Size = New System.Drawing.Size(760, 295)
        Me.Ulovky2014DataGridView.TabIndex = 0
        Me.Ulovky2014DataGridView.AllowUserToAddRows = False
        Me.Ulovky2014DataGridView.AllowUserToDeleteRows = False
        Me.Ulovky2014DataGridView.AutoGenerateColumns = False
        Me.Ulovky2014DataGridView.ReadOnly = True
        Me.Ulovky2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ulovky2014DataGridView.DataSource = Me.Ulovky2014BindingSource
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(780, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(180, 30)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Úlovky člena"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(780, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(180, 13)
        Me.Label18.TabIndex = 120
        Me.Label18.Text = "Docházky / ks / kg celkem:"
        '
        'LabelCelkemDochazky
        '
        Me.LabelCelkemDochazky.Location = New System.Drawing.Point(780, 70)
        Me.LabelCelkemDochazky.Name = "LabelCelkemDochazky"
        Me.LabelCelkemDochazky.Size = New System.Drawing.Size(50, 13)
        Me.LabelCelkemDochazky.TabIndex = 121
        Me.LabelCelkemDochazky.Text = "0"
        '
        'LabelCelkemKS
        '
        Me.LabelCelkemKS.Location = New System.Drawing.Point(830, 70)
        Me.LabelCelkemKS.Name = "LabelCelkemKS"
        Me.LabelCelkemKS.Size = New System.Drawing.Size(50, 13)
        Me.LabelCelkemKS.TabIndex = 122
        Me.LabelCelkemKS.Text = "0"
        '
        'LabelCelkemKG
        '
        Me.LabelCelkemKG.Location = New System.Drawing.Point(880, 70)
        Me.LabelCelkemKG.Name = "LabelCelkemKG"
        Me.LabelCelkemKG.Size = New System.Drawing.Size(60, 13)
        Me.LabelCelkemKG.TabIndex = 123
        Me.LabelCelkemKG.Text = "0,0"
        '
        'KarnaOpatreniDataGridView
        '
        Me.KarnaOpatreniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatumDataGridViewTextBoxColumn2, Me.PlatiDoDataGridViewTextBoxColumn, Me.OpatreniDataGridViewTextBoxColumn})
        Me.KarnaOpatreniDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.KarnaOpatreniDataGridView.Name = "KarnaOpatreniDataGridView"
        Me.KarnaOpatreniDataGridView.Size = New System.Drawing.Size(760, 295)
        Me.KarnaOpatreniDataGridView.TabIndex = 0
        Me.KarnaOpatreniDataGridView.AllowUserToAddRows = False
        Me.KarnaOpatreniDataGridView.AllowUserToDeleteRows = False
        Me.KarnaOpatreniDataGridView.AutoGenerateColumns = False
        Me.KarnaOpatreniDataGridView.ReadOnly = True
        Me.KarnaOpatreniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KarnaOpatreniDataGridView.DataSource = Me.KarnaOpatreniBindingSource
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(780, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(180, 30)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Kárná opatření člena"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'VyznamenaniDataGridView
        '
        Me.VyznamenaniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatumDataGridViewTextBoxColumn3, Me.VyznamenaniDataGridViewTextBoxColumn, Me.DuvodDataGridViewTextBoxColumn1})
        Me.VyznamenaniDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.VyznamenaniDataGridView.Name = "VyznamenaniDataGridView"
        Me.VyznamenaniDataGridView.Size = New System.Drawing.Size(760, 295)
        Me.VyznamenaniDataGridView.TabIndex = 0
        Me.VyznamenaniDataGridView.AllowUserToAddRows = False
        Me.VyznamenaniDataGridView.AllowUserToDeleteRows = False
        Me.VyznamenaniDataGridView.AutoGenerateColumns = False
        Me.VyznamenaniDataGridView.ReadOnly = True
        Me.VyznamenaniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VyznamenaniDataGridView.DataSource = Me.VyznamenaniBindingSource
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(780, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(180, 30)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Vyznamenání člena"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PoznamkyDataGridView
        '
        Me.PoznamkyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatumDataGridViewTextBoxColumn4, Me.PoznamkaDataGridViewTextBoxColumn})
        Me.PoznamkyDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.PoznamkyDataGridView.Name = "PoznamkyDataGridView"
        Me.PoznamkyDataGridView.Size = New System.Drawing.Size(760, 295)
        Me.PoznamkyDataGridView.TabIndex = 0
        Me.PoznamkyDataGridView.AllowUserToAddRows = False
        Me.PoznamkyDataGridView.AllowUserToDeleteRows = False
        Me.PoznamkyDataGridView.AutoGenerateColumns = False
        Me.PoznamkyDataGridView.ReadOnly = True
        Me.PoznamkyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PoznamkyDataGridView.DataSource = Me.PoznamkyBindingSource
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(780, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(180, 30)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Poznámky člena"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'HodinyDataGridViewTextBoxColumn
        '
        Me.HodinyDataGridViewTextBoxColumn.DataPropertyName = "Hodiny"
        Me.HodinyDataGridViewTextBoxColumn.HeaderText = "Hodiny"
        Me.HodinyDataGridViewTextBoxColumn.Name = "HodinyDataGridViewTextBoxColumn"
        Me.HodinyDataGridViewTextBoxColumn.ReadOnly = True
        Me.HodinyDataGridViewTextBoxColumn.Width = 60
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        Me.DatumDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumDataGridViewTextBoxColumn.Width = 90
        '
        'FormaPlneniDataGridViewTextBoxColumn
        '
        Me.FormaPlneniDataGridViewTextBoxColumn.DataPropertyName = "FormaPlneni"
        Me.FormaPlneniDataGridViewTextBoxColumn.HeaderText = "Forma plnění"
        Me.FormaPlneniDataGridViewTextBoxColumn.Name = "FormaPlneniDataGridViewTextBoxColumn"
        Me.FormaPlneniDataGridViewTextBoxColumn.ReadOnly = True
        Me.FormaPlneniDataGridViewTextBoxColumn.Width = 100
        '
        'MistoDataGridViewTextBoxColumn
        '
        Me.MistoDataGridViewTextBoxColumn.DataPropertyName = "Misto"
        Me.MistoDataGridViewTextBoxColumn.HeaderText = "Místo"
        Me.MistoDataGridViewTextBoxColumn.Name = "MistoDataGridViewTextBoxColumn"
        Me.MistoDataGridViewTextBoxColumn.ReadOnly = True
        Me.MistoDataGridViewTextBoxColumn.Width = 150
        '
        'PraceDataGridViewTextBoxColumn
        '
        Me.PraceDataGridViewTextBoxColumn.DataPropertyName = "Prace"
        Me.PraceDataGridViewTextBoxColumn.HeaderText = "Práce"
        Me.PraceDataGridViewTextBoxColumn.Name = "PraceDataGridViewTextBoxColumn"
        Me.PraceDataGridViewTextBoxColumn.ReadOnly = True
        Me.PraceDataGridViewTextBoxColumn.Width = 150
        '
        'KontrolovalDataGridViewTextBoxColumn
        '
        Me.KontrolovalDataGridViewTextBoxColumn.DataPropertyName = "Kontroloval"
        Me.KontrolovalDataGridViewTextBoxColumn.HeaderText = "Kontroloval"
        Me.KontrolovalDataGridViewTextBoxColumn.Name = "KontrolovalDataGridViewTextBoxColumn"
        Me.KontrolovalDataGridViewTextBoxColumn.ReadOnly = True
        Me.KontrolovalDataGridViewTextBoxColumn.Width = 150
        '
        'KuponDataGridViewTextBoxColumn
        '
        Me.KuponDataGridViewTextBoxColumn.DataPropertyName = "Kupon"
        Me.KuponDataGridViewTextBoxColumn.HeaderText = "Kupon"
        Me.KuponDataGridViewTextBoxColumn.Name = "KuponDataGridViewTextBoxColumn"
        Me.KuponDataGridViewTextBoxColumn.ReadOnly = True
        Me.KuponDataGridViewTextBoxColumn.Width = 100
        '
        'DatumVydaniDataGridViewTextBoxColumn
        '
        Me.DatumVydaniDataGridViewTextBoxColumn.DataPropertyName = "DatumVydani"
        Me.DatumVydaniDataGridViewTextBoxColumn.HeaderText = "Vydáno"
        Me.DatumVydaniDataGridViewTextBoxColumn.Name = "DatumVydaniDataGridViewTextBoxColumn"
        Me.DatumVydaniDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumVydaniDataGridViewTextBoxColumn.Width = 90
        '
        'PlatnostOdDataGridViewTextBoxColumn
        '
        Me.PlatnostOdDataGridViewTextBoxColumn.DataPropertyName = "PlatnostOd"
        Me.PlatnostOdDataGridViewTextBoxColumn.HeaderText = "Platnost od"
        Me.PlatnostOdDataGridViewTextBoxColumn.Name = "PlatnostOdDataGridViewTextBoxColumn"
        Me.PlatnostOdDataGridViewTextBoxColumn.ReadOnly = True
        Me.PlatnostOdDataGridViewTextBoxColumn.Width = 90
        '
        'PlatnostDoDataGridViewTextBoxColumn
        '
        Me.PlatnostDoDataGridViewTextBoxColumn.DataPropertyName = "PlatnostDo"
        Me.PlatnostDoDataGridViewTextBoxColumn.HeaderText = "Platnost do"
        Me.PlatnostDoDataGridViewTextBoxColumn.Name = "PlatnostDoDataGridViewTextBoxColumn"
        Me.PlatnostDoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PlatnostDoDataGridViewTextBoxColumn.Width = 90
        '
        'PovolenkuVydalDataGridViewTextBoxColumn
        '
        Me.PovolenkuVydalDataGridViewTextBoxColumn.DataPropertyName = "PovolenkuVydal"
        Me.PovolenkuVydalDataGridViewTextBoxColumn.HeaderText = "Povolenku vydal"
        Me.PovolenkuVydalDataGridViewTextBoxColumn.Name = "PovolenkuVydalDataGridViewTextBoxColumn"
        Me.PovolenkuVydalDataGridViewTextBoxColumn.ReadOnly = True
        Me.PovolenkuVydalDataGridViewTextBoxColumn.Width = 200
        '
        'VracenoDataGridViewCheckBoxColumn
        '
        Me.VracenoDataGridViewCheckBoxColumn.DataPropertyName = "Vraceno"
        Me.VracenoDataGridViewCheckBoxColumn.HeaderText = "Vráceno"
        Me.VracenoDataGridViewCheckBoxColumn.Name = "VracenoDataGridViewCheckBoxColumn"
        Me.VracenoDataGridViewCheckBoxColumn.ReadOnly = True
        Me.VracenoDataGridViewCheckBoxColumn.Width = 60
        '
        'DatumDataGridViewTextBoxColumn1
        '
        Me.DatumDataGridViewTextBoxColumn1.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn1.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn1.Name = "DatumDataGridViewTextBoxColumn1"
        Me.DatumDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DatumDataGridViewTextBoxColumn1.Width = 90
        '
        'TextPopis
        '
        Me.TextPopis.DataPropertyName = "TextPopis"
        Me.TextPopis.HeaderText = "Položka"
        Me.TextPopis.Name = "TextPopis"
        Me.TextPopis.ReadOnly = True
        Me.TextPopis.Width = 250
        '
        'CastkaPrijemDataGridViewTextBoxColumn
        '
        Me.CastkaPrijemDataGridViewTextBoxColumn.DataPropertyName = "CastkaPrijem"
        Me.CastkaPrijemDataGridViewTextBoxColumn.HeaderText = "Příjem"
        Me.CastkaPrijemDataGridViewTextBoxColumn.Name = "CastkaPrijemDataGridViewTextBoxColumn"
        Me.CastkaPrijemDataGridViewTextBoxColumn.ReadOnly = True
        Me.CastkaPrijemDataGridViewTextBoxColumn.Width = 90
        '
        'CastkaVydejDataGridViewTextBoxColumn
        '
        Me.CastkaVydejDataGridViewTextBoxColumn.DataPropertyName = "CastkaVydej"
        Me.CastkaVydejDataGridViewTextBoxColumn.HeaderText = "Výdej"
        Me.CastkaVydejDataGridViewTextBoxColumn.Name = "CastkaVydejDataGridViewTextBoxColumn"
        Me.CastkaVydejDataGridViewTextBoxColumn.ReadOnly = True
        Me.CastkaVydejDataGridViewTextBoxColumn.Width = 90
        '
        'Hotovost
        '
        Me.Hotovost.DataPropertyName = "Hotovost"
        Me.Hotovost.HeaderText = "Převodem"
        Me.Hotovost.Name = "Hotovost"
        Me.Hotovost.ReadOnly = True
        Me.Hotovost.Width = 70
        '
        'RevirDataGridViewTextBoxColumn
        '
        Me.RevirDataGridViewTextBoxColumn.DataPropertyName = "Revir"
        Me.RevirDataGridViewTextBoxColumn.HeaderText = "Revír"
        Me.RevirDataGridViewTextBoxColumn.Name = "RevirDataGridViewTextBoxColumn"
        Me.RevirDataGridViewTextBoxColumn.ReadOnly = True
        Me.RevirDataGridViewTextBoxColumn.Width = 90
        '
        'PodrevirDataGridViewTextBoxColumn
        '
        Me.PodrevirDataGridViewTextBoxColumn.DataPropertyName = "Podrevir"
        Me.PodrevirDataGridViewTextBoxColumn.HeaderText = "Podrevír"
        Me.PodrevirDataGridViewTextBoxColumn.Name = "PodrevirDataGridViewTextBoxColumn"
        Me.PodrevirDataGridViewTextBoxColumn.ReadOnly = True
        Me.PodrevirDataGridViewTextBoxColumn.Width = 70
        '
        'KuponDataGridViewTextBoxColumn1
        '
        Me.KuponDataGridViewTextBoxColumn1.DataPropertyName = "Kupon"
        Me.KuponDataGridViewTextBoxColumn1.HeaderText = "Kupon"
        Me.KuponDataGridViewTextBoxColumn1.Name = "KuponDataGridViewTextBoxColumn1"
        Me.KuponDataGridViewTextBoxColumn1.ReadOnly = True
        Me.KuponDataGridViewTextBoxColumn1.Width = 100
        '
        'DochazkyDataGridViewTextBoxColumn
        '
        Me.DochazkyDataGridViewTextBoxColumn.DataPropertyName = "Dochazky"
        Me.DochazkyDataGridViewTextBoxColumn.HeaderText = "Docházky"
        Me.DochazkyDataGridViewTextBoxColumn.Name = "DochazkyDataGridViewTextBoxColumn"
        Me.DochazkyDataGridViewTextBoxColumn.ReadOnly = True
        Me.DochazkyDataGridViewTextBoxColumn.Width = 70
        '
        'CelkemKSDataGridViewTextBoxColumn
        '
        Me.CelkemKSDataGridViewTextBoxColumn.DataPropertyName = "CelkemKS"
        Me.CelkemKSDataGridViewTextBoxColumn.HeaderText = "Celkem ks"
        Me.CelkemKSDataGridViewTextBoxColumn.Name = "CelkemKSDataGridViewTextBoxColumn"
        Me.CelkemKSDataGridViewTextBoxColumn.ReadOnly = True
        Me.CelkemKSDataGridViewTextBoxColumn.Width = 70
        '
        'CelkemKGDataGridViewTextBoxColumn
        '
        Me.CelkemKGDataGridViewTextBoxColumn.DataPropertyName = "CelkemKG"
        Me.CelkemKGDataGridViewTextBoxColumn.HeaderText = "Celkem kg"
        Me.CelkemKGDataGridViewTextBoxColumn.Name = "CelkemKGDataGridViewTextBoxColumn"
        Me.CelkemKGDataGridViewTextBoxColumn.ReadOnly = True
        Me.CelkemKGDataGridViewTextBoxColumn.Width = 70
        '
        'DatumDataGridViewTextBoxColumn2
        '
        Me.DatumDataGridViewTextBoxColumn2.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn2.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn2.Name = "DatumDataGridViewTextBoxColumn2"
        Me.DatumDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DatumDataGridViewTextBoxColumn2.Width = 90
        '
        'PlatiDoDataGridViewTextBoxColumn
        '
        Me.PlatiDoDataGridViewTextBoxColumn.DataPropertyName = "PlatiDo"
        Me.PlatiDoDataGridViewTextBoxColumn.HeaderText = "Platí do"
        Me.PlatiDoDataGridViewTextBoxColumn.Name = "PlatiDoDataGridViewTextBoxColumn"
        Me.PlatiDoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PlatiDoDataGridViewTextBoxColumn.Width = 90
        '
        'OpatreniDataGridViewTextBoxColumn
        '
        Me.OpatreniDataGridViewTextBoxColumn.DataPropertyName = "Opatreni"
        Me.OpatreniDataGridViewTextBoxColumn.HeaderText = "Opatření"
        Me.OpatreniDataGridViewTextBoxColumn.Name = "OpatreniDataGridViewTextBoxColumn"
        Me.OpatreniDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpatreniDataGridViewTextBoxColumn.Width = 400
        '
        'DatumDataGridViewTextBoxColumn3
        '
        Me.DatumDataGridViewTextBoxColumn3.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn3.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn3.Name = "DatumDataGridViewTextBoxColumn3"
        Me.DatumDataGridViewTextBoxColumn3.ReadOnly = True
        Me.DatumDataGridViewTextBoxColumn3.Width = 90
        '
        'VyznamenaniDataGridViewTextBoxColumn
        '
        Me.VyznamenaniDataGridViewTextBoxColumn.DataPropertyName = "Vyznamenani"
        Me.VyznamenaniDataGridViewTextBoxColumn.HeaderText = "Vyznamenání"
        Me.VyznamenaniDataGridViewTextBoxColumn.Name = "VyznamenaniDataGridViewTextBoxColumn"
        Me.VyznamenaniDataGridViewTextBoxColumn.ReadOnly = True
        Me.VyznamenaniDataGridViewTextBoxColumn.Width = 250
        '
        'DuvodDataGridViewTextBoxColumn1
        '
        Me.DuvodDataGridViewTextBoxColumn1.DataPropertyName = "Duvod"
        Me.DuvodDataGridViewTextBoxColumn1.HeaderText = "Důvod"
        Me.DuvodDataGridViewTextBoxColumn1.Name = "DuvodDataGridViewTextBoxColumn1"
        Me.DuvodDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DuvodDataGridViewTextBoxColumn1.Width = 300
        '
        'DatumDataGridViewTextBoxColumn4
        '
        Me.DatumDataGridViewTextBoxColumn4.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn4.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn4.Name = "DatumDataGridViewTextBoxColumn4"
        Me.DatumDataGridViewTextBoxColumn4.ReadOnly = True
        Me.DatumDataGridViewTextBoxColumn4.Width = 90
        '
        'PoznamkaDataGridViewTextBoxColumn
        '
        Me.PoznamkaDataGridViewTextBoxColumn.DataPropertyName = "Poznamka"
        Me.PoznamkaDataGridViewTextBoxColumn.HeaderText = "Poznámka"
        Me.PoznamkaDataGridViewTextBoxColumn.Name = "PoznamkaDataGridViewTextBoxColumn"
        Me.PoznamkaDataGridViewTextBoxColumn.ReadOnly = True
        Me.PoznamkaDataGridViewTextBoxColumn.Width = 600
        '
        'KartyClenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBoxCtecka)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBoxHledejCisloLegitimace)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ComboBoxHledejPrijmeni)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.CleniBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "KartyClenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Karty členů"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brigady2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Platby2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ulovky2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KarnaOpatreniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VyznamenaniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoznamkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleniBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CleniBindingNavigator.ResumeLayout(False)
        Me.CleniBindingNavigator.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Brigady2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Platby2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ulovky2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KarnaOpatreniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VyznamenaniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoznamkyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents CleniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CleniTableAdapter As Ryby15.KartyClenuDataSetTableAdapters.CleniTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CleniBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CleniBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FiltrSmartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitulPredTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JmenoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrijmeniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitulZaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumNarozeniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MestoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Znamka2020CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Znamka2019CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Znamka2018CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Znamka2017CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Znamka2016CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Znamka2015CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Znamka2014CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxHledejPrijmeni As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxHledejCisloLegitimace As System.Windows.Forms.ComboBox
    Friend WithEvents FiltrSmartToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiltrSQLToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UliceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZenaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ZnackaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ListekPlatnostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListekCisloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListekVydalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents StavClenstvi2020ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StavClenstvi2019ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StavClenstvi2018ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StavClenstvi2017ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StavClenstvi2016ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
End Class
