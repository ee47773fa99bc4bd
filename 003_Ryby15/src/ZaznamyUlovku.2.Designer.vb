Partial Class ZaznamyUlovku
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaznamyUlovku))
        Me.LabelRevir = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PodrevirLabel = New System.Windows.Forms.Label()
        Me.PodrevirTextBox = New System.Windows.Forms.TextBox()
        Me.Ulovky2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UlovkyDataSet = New Ryby15.UlovkyDataSet()
        Me.RevirLabel = New System.Windows.Forms.Label()
        Me.RevirTextBox = New System.Windows.Forms.TextBox()
        Me.DochazkyLabel = New System.Windows.Forms.Label()
        Me.JesenKgTextBox = New System.Windows.Forms.TextBox()
        Me.JesenKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.SumecKgTextBox = New System.Windows.Forms.TextBox()
        Me.OstatniKgTextBox = New System.Windows.Forms.TextBox()
        Me.OstatniKsTextBox = New System.Windows.Forms.TextBox()
        Me.MnikKgTextBox = New System.Windows.Forms.TextBox()
        Me.MnikKsTextBox = New System.Windows.Forms.TextBox()
        Me.KarasKgTextBox = New System.Windows.Forms.TextBox()
        Me.KarasKsTextBox = New System.Windows.Forms.TextBox()
        Me.TolstolobikKgTextBox = New System.Windows.Forms.TextBox()
        Me.TolstolobikKsTextBox = New System.Windows.Forms.TextBox()
        Me.AmurKgTextBox = New System.Windows.Forms.TextBox()
        Me.AmurKsTextBox = New System.Windows.Forms.TextBox()
        Me.HlavatkaKgTextBox = New System.Windows.Forms.TextBox()
        Me.HlavatkaKsTextBox = New System.Windows.Forms.TextBox()
        Me.MarenaKgTextBox = New System.Windows.Forms.TextBox()
        Me.MarenaKsTextBox = New System.Windows.Forms.TextBox()
        Me.BolenKgTextBox = New System.Windows.Forms.TextBox()
        Me.BolenKsTextBox = New System.Windows.Forms.TextBox()
        Me.CelkemKgLabel = New System.Windows.Forms.Label()
        Me.CelkemKsLabel = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.SivenKgTextBox = New System.Windows.Forms.TextBox()
        Me.SivenKsTextBox = New System.Windows.Forms.TextBox()
        Me.LipanKgTextBox = New System.Windows.Forms.TextBox()
        Me.LipanKsTextBox = New System.Windows.Forms.TextBox()
        Me.PDuhovyKgTextBox = New System.Windows.Forms.TextBox()
        Me.PDuhovyKsTextBox = New System.Windows.Forms.TextBox()
        Me.UhorKgTextBox = New System.Windows.Forms.TextBox()
        Me.UhorKsTextBox = New System.Windows.Forms.TextBox()
        Me.SumecKsTextBox = New System.Windows.Forms.TextBox()
        Me.CandatKgTextBox = New System.Windows.Forms.TextBox()
        Me.CandatKsTextBox = New System.Windows.Forms.TextBox()
        Me.StikaKgTextBox = New System.Windows.Forms.TextBox()
        Me.StikaKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PodoustevKgTextBox = New System.Windows.Forms.TextBox()
        Me.PodoustevKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.OstroretkaKgTextBox = New System.Windows.Forms.TextBox()
        Me.OstroretkaKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ParmaKgTextBox = New System.Windows.Forms.TextBox()
        Me.ParmaKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OkounKgTextBox = New System.Windows.Forms.TextBox()
        Me.OkounKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TloustKgTextBox = New System.Windows.Forms.TextBox()
        Me.TloustKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CejnKgTextBox = New System.Windows.Forms.TextBox()
        Me.CejnKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinKgTextBox = New System.Windows.Forms.TextBox()
        Me.LinKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KaprKgTextBox = New System.Windows.Forms.TextBox()
        Me.KaprKsTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DochazkyTextBox = New System.Windows.Forms.TextBox()
        Me.LabelKupon = New System.Windows.Forms.Label()
        Me.Kupon_PovolenkyLabel = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestDatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DržitelPovolenkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZavřítToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ulovky2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.Ulovky2014BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PObecnyKSTextBox = New System.Windows.Forms.TextBox()
        Me.PObecnyKGTextBox = New System.Windows.Forms.TextBox()
        Me.Ulovky2014TableAdapter = New Ryby15.UlovkyDataSetTableAdapters.Ulovky2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.UlovkyDataSetTableAdapters.TableAdapterManager()
        Me.Ulovky2015TableAdapter = New Ryby15.UlovkyDataSetTableAdapters.Ulovky2015TableAdapter()
        Me.Ulovky2016TableAdapter = New Ryby15.UlovkyDataSetTableAdapters.Ulovky2016TableAdapter()
        Me.Ulovky2017TableAdapter = New Ryby15.UlovkyDataSetTableAdapters.Ulovky2017TableAdapter()
        Me.Ulovky2018TableAdapter = New Ryby15.UlovkyDataSetTableAdapters.Ulovky2018TableAdapter()
        Me.Ulovky2019TableAdapter = New Ryby15.UlovkyDataSetTableAdapters.Ulovky2019TableAdapter()
        Me.Ulovky2020TableAdapter = New Ryby15.UlovkyDataSetTableAdapters.Ulovky2020TableAdapter()
        CType(Me.Ulovky2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UlovkyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Ulovky2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ulovky2014BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelRevir
        '
        Me.LabelRevir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir.Location = New System.Drawing.Point(278, 41)
        Me.LabelRevir.Name = "LabelRevir"
        Me.LabelRevir.Size = New System.Drawing.Size(256, 26)
        Me.LabelRevir.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(403, 517)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(123, 24)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "CELKEM"
        '
        'PodrevirLabel
        '
        Me.PodrevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodrevirLabel.Location = New System.Drawing.Point(541, 18)
        Me.PodrevirLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PodrevirLabel.Name = "PodrevirLabel"
        Me.PodrevirLabel.Size = New System.Drawing.Size(95, 22)
        Me.PodrevirLabel.TabIndex = 8
        Me.PodrevirLabel.Text = "Č. podrevíru"
        Me.PodrevirLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PodrevirTextBox
        '
        Me.PodrevirTextBox.BackColor = System.Drawing.Color.White
        Me.PodrevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Podrevir", True))
        Me.PodrevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodrevirTextBox.Location = New System.Drawing.Point(578, 41)
        Me.PodrevirTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PodrevirTextBox.MaxLength = 2
        Me.PodrevirTextBox.Name = "PodrevirTextBox"
        Me.PodrevirTextBox.Size = New System.Drawing.Size(29, 26)
        Me.PodrevirTextBox.TabIndex = 9
        '
        'Ulovky2014BindingSource
        '
        Me.Ulovky2014BindingSource.DataMember = "Ulovky2014"
        Me.Ulovky2014BindingSource.DataSource = Me.UlovkyDataSet
        '
        'UlovkyDataSet
        '
        Me.UlovkyDataSet.DataSetName = "UlovkyDataSet"
        Me.UlovkyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RevirLabel
        '
        Me.RevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirLabel.Location = New System.Drawing.Point(192, 18)
        Me.RevirLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RevirLabel.Name = "RevirLabel"
        Me.RevirLabel.Size = New System.Drawing.Size(90, 22)
        Me.RevirLabel.TabIndex = 5
        Me.RevirLabel.Text = "Číslo revíru"
        Me.RevirLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RevirTextBox
        '
        Me.RevirTextBox.BackColor = System.Drawing.Color.White
        Me.RevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Revir", True))
        Me.RevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirTextBox.Location = New System.Drawing.Point(205, 41)
        Me.RevirTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RevirTextBox.MaxLength = 6
        Me.RevirTextBox.Name = "RevirTextBox"
        Me.RevirTextBox.Size = New System.Drawing.Size(66, 26)
        Me.RevirTextBox.TabIndex = 6
        '
        'DochazkyLabel
        '
        Me.DochazkyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DochazkyLabel.Location = New System.Drawing.Point(640, 18)
        Me.DochazkyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DochazkyLabel.Name = "DochazkyLabel"
        Me.DochazkyLabel.Size = New System.Drawing.Size(85, 22)
        Me.DochazkyLabel.TabIndex = 10
        Me.DochazkyLabel.Text = "Docházky"
        Me.DochazkyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JesenKgTextBox
        '
        Me.JesenKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "JesenKG", True))
        Me.JesenKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.JesenKgTextBox.Location = New System.Drawing.Point(623, 459)
        Me.JesenKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JesenKgTextBox.MaxLength = 7
        Me.JesenKgTextBox.Name = "JesenKgTextBox"
        Me.JesenKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.JesenKgTextBox.TabIndex = 89
        '
        'JesenKsTextBox
        '
        Me.JesenKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "JesenKS", True))
        Me.JesenKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.JesenKsTextBox.Location = New System.Drawing.Point(533, 459)
        Me.JesenKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JesenKsTextBox.MaxLength = 5
        Me.JesenKsTextBox.Name = "JesenKsTextBox"
        Me.JesenKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.JesenKsTextBox.TabIndex = 88
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(403, 459)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(123, 24)
        Me.Label34.TabIndex = 87
        Me.Label34.Text = "jelec jesen"
        '
        'SumecKgTextBox
        '
        Me.SumecKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SumecKG", True))
        Me.SumecKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SumecKgTextBox.Location = New System.Drawing.Point(233, 459)
        Me.SumecKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SumecKgTextBox.MaxLength = 7
        Me.SumecKgTextBox.Name = "SumecKgTextBox"
        Me.SumecKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.SumecKgTextBox.TabIndex = 50
        '
        'OstatniKgTextBox
        '
        Me.OstatniKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstatniKG", True))
        Me.OstatniKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstatniKgTextBox.Location = New System.Drawing.Point(623, 487)
        Me.OstatniKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstatniKgTextBox.MaxLength = 7
        Me.OstatniKgTextBox.Name = "OstatniKgTextBox"
        Me.OstatniKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.OstatniKgTextBox.TabIndex = 92
        '
        'OstatniKsTextBox
        '
        Me.OstatniKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstatniKS", True))
        Me.OstatniKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstatniKsTextBox.Location = New System.Drawing.Point(533, 487)
        Me.OstatniKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstatniKsTextBox.MaxLength = 5
        Me.OstatniKsTextBox.Name = "OstatniKsTextBox"
        Me.OstatniKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.OstatniKsTextBox.TabIndex = 91
        '
        'MnikKgTextBox
        '
        Me.MnikKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "MnikKG", True))
        Me.MnikKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MnikKgTextBox.Location = New System.Drawing.Point(623, 431)
        Me.MnikKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MnikKgTextBox.MaxLength = 7
        Me.MnikKgTextBox.Name = "MnikKgTextBox"
        Me.MnikKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.MnikKgTextBox.TabIndex = 86
        '
        'MnikKsTextBox
        '
        Me.MnikKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "MnikKS", True))
        Me.MnikKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MnikKsTextBox.Location = New System.Drawing.Point(533, 431)
        Me.MnikKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MnikKsTextBox.MaxLength = 5
        Me.MnikKsTextBox.Name = "MnikKsTextBox"
        Me.MnikKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.MnikKsTextBox.TabIndex = 85
        '
        'KarasKgTextBox
        '
        Me.KarasKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KarasKG", True))
        Me.KarasKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KarasKgTextBox.Location = New System.Drawing.Point(623, 403)
        Me.KarasKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KarasKgTextBox.MaxLength = 7
        Me.KarasKgTextBox.Name = "KarasKgTextBox"
        Me.KarasKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.KarasKgTextBox.TabIndex = 83
        '
        'KarasKsTextBox
        '
        Me.KarasKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KarasKS", True))
        Me.KarasKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KarasKsTextBox.Location = New System.Drawing.Point(533, 403)
        Me.KarasKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KarasKsTextBox.MaxLength = 5
        Me.KarasKsTextBox.Name = "KarasKsTextBox"
        Me.KarasKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.KarasKsTextBox.TabIndex = 82
        '
        'TolstolobikKgTextBox
        '
        Me.TolstolobikKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TolstolobikKG", True))
        Me.TolstolobikKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TolstolobikKgTextBox.Location = New System.Drawing.Point(623, 375)
        Me.TolstolobikKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TolstolobikKgTextBox.MaxLength = 7
        Me.TolstolobikKgTextBox.Name = "TolstolobikKgTextBox"
        Me.TolstolobikKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.TolstolobikKgTextBox.TabIndex = 80
        '
        'TolstolobikKsTextBox
        '
        Me.TolstolobikKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TolstolobikKS", True))
        Me.TolstolobikKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TolstolobikKsTextBox.Location = New System.Drawing.Point(533, 375)
        Me.TolstolobikKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TolstolobikKsTextBox.MaxLength = 5
        Me.TolstolobikKsTextBox.Name = "TolstolobikKsTextBox"
        Me.TolstolobikKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.TolstolobikKsTextBox.TabIndex = 79
        '
        'AmurKgTextBox
        '
        Me.AmurKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "AmurKG", True))
        Me.AmurKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AmurKgTextBox.Location = New System.Drawing.Point(623, 347)
        Me.AmurKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AmurKgTextBox.MaxLength = 7
        Me.AmurKgTextBox.Name = "AmurKgTextBox"
        Me.AmurKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.AmurKgTextBox.TabIndex = 77
        '
        'AmurKsTextBox
        '
        Me.AmurKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "AmurKS", True))
        Me.AmurKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AmurKsTextBox.Location = New System.Drawing.Point(533, 347)
        Me.AmurKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AmurKsTextBox.MaxLength = 5
        Me.AmurKsTextBox.Name = "AmurKsTextBox"
        Me.AmurKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.AmurKsTextBox.TabIndex = 76
        '
        'HlavatkaKgTextBox
        '
        Me.HlavatkaKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "HlavatkaKG", True))
        Me.HlavatkaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HlavatkaKgTextBox.Location = New System.Drawing.Point(623, 319)
        Me.HlavatkaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HlavatkaKgTextBox.MaxLength = 7
        Me.HlavatkaKgTextBox.Name = "HlavatkaKgTextBox"
        Me.HlavatkaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.HlavatkaKgTextBox.TabIndex = 74
        '
        'HlavatkaKsTextBox
        '
        Me.HlavatkaKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "HlavatkaKS", True))
        Me.HlavatkaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HlavatkaKsTextBox.Location = New System.Drawing.Point(533, 319)
        Me.HlavatkaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HlavatkaKsTextBox.MaxLength = 5
        Me.HlavatkaKsTextBox.Name = "HlavatkaKsTextBox"
        Me.HlavatkaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.HlavatkaKsTextBox.TabIndex = 73
        '
        'MarenaKgTextBox
        '
        Me.MarenaKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ManenaKG", True))
        Me.MarenaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarenaKgTextBox.Location = New System.Drawing.Point(623, 291)
        Me.MarenaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MarenaKgTextBox.MaxLength = 7
        Me.MarenaKgTextBox.Name = "MarenaKgTextBox"
        Me.MarenaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.MarenaKgTextBox.TabIndex = 71
        '
        'MarenaKsTextBox
        '
        Me.MarenaKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ManenaKS", True))
        Me.MarenaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarenaKsTextBox.Location = New System.Drawing.Point(533, 291)
        Me.MarenaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MarenaKsTextBox.MaxLength = 5
        Me.MarenaKsTextBox.Name = "MarenaKsTextBox"
        Me.MarenaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.MarenaKsTextBox.TabIndex = 70
        '
        'BolenKgTextBox
        '
        Me.BolenKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "BolenKG", True))
        Me.BolenKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BolenKgTextBox.Location = New System.Drawing.Point(623, 263)
        Me.BolenKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BolenKgTextBox.MaxLength = 7
        Me.BolenKgTextBox.Name = "BolenKgTextBox"
        Me.BolenKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.BolenKgTextBox.TabIndex = 68
        '
        'BolenKsTextBox
        '
        Me.BolenKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "BolenKS", True))
        Me.BolenKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BolenKsTextBox.Location = New System.Drawing.Point(533, 263)
        Me.BolenKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BolenKsTextBox.MaxLength = 5
        Me.BolenKsTextBox.Name = "BolenKsTextBox"
        Me.BolenKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.BolenKsTextBox.TabIndex = 67
        '
        'CelkemKgLabel
        '
        Me.CelkemKgLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CelkemKgLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CelkemKG", True))
        Me.CelkemKgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemKgLabel.Location = New System.Drawing.Point(623, 515)
        Me.CelkemKgLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CelkemKgLabel.Name = "CelkemKgLabel"
        Me.CelkemKgLabel.Size = New System.Drawing.Size(120, 24)
        Me.CelkemKgLabel.TabIndex = 95
        Me.CelkemKgLabel.Text = "0,00"
        Me.CelkemKgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CelkemKsLabel
        '
        Me.CelkemKsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CelkemKsLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CelkemKS", True))
        Me.CelkemKsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemKsLabel.Location = New System.Drawing.Point(533, 515)
        Me.CelkemKsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CelkemKsLabel.Name = "CelkemKsLabel"
        Me.CelkemKsLabel.Size = New System.Drawing.Size(82, 24)
        Me.CelkemKsLabel.TabIndex = 94
        Me.CelkemKsLabel.Text = "0"
        Me.CelkemKsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(403, 291)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(123, 24)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "maréna"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(403, 263)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(123, 24)
        Me.Label27.TabIndex = 66
        Me.Label27.Text = "bolen"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(403, 319)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(123, 24)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "hlavatka"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(403, 347)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(123, 24)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "amur"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(403, 375)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(123, 24)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "tolstolobik"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(403, 403)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(123, 24)
        Me.Label31.TabIndex = 81
        Me.Label31.Text = "karas"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(403, 487)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(123, 24)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "ostatní"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(403, 431)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(123, 24)
        Me.Label33.TabIndex = 84
        Me.Label33.Text = "mník"
        '
        'SivenKgTextBox
        '
        Me.SivenKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SivenKG", True))
        Me.SivenKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SivenKgTextBox.Location = New System.Drawing.Point(623, 235)
        Me.SivenKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SivenKgTextBox.MaxLength = 7
        Me.SivenKgTextBox.Name = "SivenKgTextBox"
        Me.SivenKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.SivenKgTextBox.TabIndex = 65
        '
        'SivenKsTextBox
        '
        Me.SivenKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SivenKS", True))
        Me.SivenKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SivenKsTextBox.Location = New System.Drawing.Point(533, 235)
        Me.SivenKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SivenKsTextBox.MaxLength = 5
        Me.SivenKsTextBox.Name = "SivenKsTextBox"
        Me.SivenKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.SivenKsTextBox.TabIndex = 64
        '
        'LipanKgTextBox
        '
        Me.LipanKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LipanKG", True))
        Me.LipanKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LipanKgTextBox.Location = New System.Drawing.Point(623, 207)
        Me.LipanKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LipanKgTextBox.MaxLength = 7
        Me.LipanKgTextBox.Name = "LipanKgTextBox"
        Me.LipanKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.LipanKgTextBox.TabIndex = 62
        '
        'LipanKsTextBox
        '
        Me.LipanKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LipanKS", True))
        Me.LipanKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LipanKsTextBox.Location = New System.Drawing.Point(533, 207)
        Me.LipanKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LipanKsTextBox.MaxLength = 5
        Me.LipanKsTextBox.Name = "LipanKsTextBox"
        Me.LipanKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.LipanKsTextBox.TabIndex = 61
        '
        'PDuhovyKgTextBox
        '
        Me.PDuhovyKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PDuhovyKG", True))
        Me.PDuhovyKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PDuhovyKgTextBox.Location = New System.Drawing.Point(623, 179)
        Me.PDuhovyKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PDuhovyKgTextBox.MaxLength = 7
        Me.PDuhovyKgTextBox.Name = "PDuhovyKgTextBox"
        Me.PDuhovyKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.PDuhovyKgTextBox.TabIndex = 59
        '
        'PDuhovyKsTextBox
        '
        Me.PDuhovyKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PDuhovyKS", True))
        Me.PDuhovyKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PDuhovyKsTextBox.Location = New System.Drawing.Point(533, 179)
        Me.PDuhovyKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PDuhovyKsTextBox.MaxLength = 5
        Me.PDuhovyKsTextBox.Name = "PDuhovyKsTextBox"
        Me.PDuhovyKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.PDuhovyKsTextBox.TabIndex = 58
        '
        'UhorKgTextBox
        '
        Me.UhorKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "UhorKG", True))
        Me.UhorKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UhorKgTextBox.Location = New System.Drawing.Point(233, 487)
        Me.UhorKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UhorKgTextBox.MaxLength = 7
        Me.UhorKgTextBox.Name = "UhorKgTextBox"
        Me.UhorKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.UhorKgTextBox.TabIndex = 53
        '
        'UhorKsTextBox
        '
        Me.UhorKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "UhorKS", True))
        Me.UhorKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UhorKsTextBox.Location = New System.Drawing.Point(143, 487)
        Me.UhorKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UhorKsTextBox.MaxLength = 5
        Me.UhorKsTextBox.Name = "UhorKsTextBox"
        Me.UhorKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.UhorKsTextBox.TabIndex = 52
        '
        'SumecKsTextBox
        '
        Me.SumecKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SumecKS", True))
        Me.SumecKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SumecKsTextBox.Location = New System.Drawing.Point(143, 459)
        Me.SumecKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SumecKsTextBox.MaxLength = 5
        Me.SumecKsTextBox.Name = "SumecKsTextBox"
        Me.SumecKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.SumecKsTextBox.TabIndex = 49
        '
        'CandatKgTextBox
        '
        Me.CandatKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CandatKG", True))
        Me.CandatKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CandatKgTextBox.Location = New System.Drawing.Point(233, 431)
        Me.CandatKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CandatKgTextBox.MaxLength = 7
        Me.CandatKgTextBox.Name = "CandatKgTextBox"
        Me.CandatKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.CandatKgTextBox.TabIndex = 47
        '
        'CandatKsTextBox
        '
        Me.CandatKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CandatKS", True))
        Me.CandatKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CandatKsTextBox.Location = New System.Drawing.Point(143, 431)
        Me.CandatKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CandatKsTextBox.MaxLength = 5
        Me.CandatKsTextBox.Name = "CandatKsTextBox"
        Me.CandatKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.CandatKsTextBox.TabIndex = 46
        '
        'StikaKgTextBox
        '
        Me.StikaKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "StikaKG", True))
        Me.StikaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StikaKgTextBox.Location = New System.Drawing.Point(233, 403)
        Me.StikaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StikaKgTextBox.MaxLength = 7
        Me.StikaKgTextBox.Name = "StikaKgTextBox"
        Me.StikaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.StikaKgTextBox.TabIndex = 44
        '
        'StikaKsTextBox
        '
        Me.StikaKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "StikaKS", True))
        Me.StikaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StikaKsTextBox.Location = New System.Drawing.Point(143, 403)
        Me.StikaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StikaKsTextBox.MaxLength = 5
        Me.StikaKsTextBox.Name = "StikaKsTextBox"
        Me.StikaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.StikaKsTextBox.TabIndex = 43
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(13, 431)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(123, 24)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "candát"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(13, 403)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(123, 24)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "štika"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(13, 459)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(123, 24)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "sumec"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 487)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(123, 24)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "úhoř"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(403, 179)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(123, 24)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "pstruh duhový"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(403, 235)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 24)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "siven"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(403, 207)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(123, 24)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "lipan"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(623, 142)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 26)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "kg"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(533, 142)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 26)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "ks"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(403, 142)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 26)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Druhy ryby"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 375)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(123, 24)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "podoustev"
        '
        'PodoustevKgTextBox
        '
        Me.PodoustevKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PodoustevKG", True))
        Me.PodoustevKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodoustevKgTextBox.Location = New System.Drawing.Point(233, 375)
        Me.PodoustevKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PodoustevKgTextBox.MaxLength = 7
        Me.PodoustevKgTextBox.Name = "PodoustevKgTextBox"
        Me.PodoustevKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.PodoustevKgTextBox.TabIndex = 41
        '
        'PodoustevKsTextBox
        '
        Me.PodoustevKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PodoustevKS", True))
        Me.PodoustevKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodoustevKsTextBox.Location = New System.Drawing.Point(143, 375)
        Me.PodoustevKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PodoustevKsTextBox.MaxLength = 5
        Me.PodoustevKsTextBox.Name = "PodoustevKsTextBox"
        Me.PodoustevKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.PodoustevKsTextBox.TabIndex = 40
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 347)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 24)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "ostroretka"
        '
        'OstroretkaKgTextBox
        '
        Me.OstroretkaKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstroretkaKG", True))
        Me.OstroretkaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstroretkaKgTextBox.Location = New System.Drawing.Point(233, 347)
        Me.OstroretkaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstroretkaKgTextBox.MaxLength = 7
        Me.OstroretkaKgTextBox.Name = "OstroretkaKgTextBox"
        Me.OstroretkaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.OstroretkaKgTextBox.TabIndex = 38
        '
        'OstroretkaKsTextBox
        '
        Me.OstroretkaKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstroretkaKS", True))
        Me.OstroretkaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstroretkaKsTextBox.Location = New System.Drawing.Point(143, 347)
        Me.OstroretkaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstroretkaKsTextBox.MaxLength = 5
        Me.OstroretkaKsTextBox.Name = "OstroretkaKsTextBox"
        Me.OstroretkaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.OstroretkaKsTextBox.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 319)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 24)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "parma"
        '
        'ParmaKgTextBox
        '
        Me.ParmaKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ParmaKG", True))
        Me.ParmaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ParmaKgTextBox.Location = New System.Drawing.Point(233, 319)
        Me.ParmaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ParmaKgTextBox.MaxLength = 7
        Me.ParmaKgTextBox.Name = "ParmaKgTextBox"
        Me.ParmaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.ParmaKgTextBox.TabIndex = 35
        '
        'ParmaKsTextBox
        '
        Me.ParmaKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ParmaKS", True))
        Me.ParmaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ParmaKsTextBox.Location = New System.Drawing.Point(143, 319)
        Me.ParmaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ParmaKsTextBox.MaxLength = 5
        Me.ParmaKsTextBox.Name = "ParmaKsTextBox"
        Me.ParmaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.ParmaKsTextBox.TabIndex = 34
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 291)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 24)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "okoun"
        '
        'OkounKgTextBox
        '
        Me.OkounKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OkounKG", True))
        Me.OkounKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkounKgTextBox.Location = New System.Drawing.Point(233, 291)
        Me.OkounKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OkounKgTextBox.MaxLength = 7
        Me.OkounKgTextBox.Name = "OkounKgTextBox"
        Me.OkounKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.OkounKgTextBox.TabIndex = 32
        '
        'OkounKsTextBox
        '
        Me.OkounKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OkounKS", True))
        Me.OkounKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkounKsTextBox.Location = New System.Drawing.Point(143, 291)
        Me.OkounKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OkounKsTextBox.MaxLength = 5
        Me.OkounKsTextBox.Name = "OkounKsTextBox"
        Me.OkounKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.OkounKsTextBox.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 263)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 24)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "jelec tloušť"
        '
        'TloustKgTextBox
        '
        Me.TloustKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TloustKG", True))
        Me.TloustKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TloustKgTextBox.Location = New System.Drawing.Point(233, 263)
        Me.TloustKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TloustKgTextBox.MaxLength = 7
        Me.TloustKgTextBox.Name = "TloustKgTextBox"
        Me.TloustKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.TloustKgTextBox.TabIndex = 29
        '
        'TloustKsTextBox
        '
        Me.TloustKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TloustKs", True))
        Me.TloustKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TloustKsTextBox.Location = New System.Drawing.Point(143, 263)
        Me.TloustKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TloustKsTextBox.MaxLength = 5
        Me.TloustKsTextBox.Name = "TloustKsTextBox"
        Me.TloustKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.TloustKsTextBox.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 235)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 24)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "cejn"
        '
        'CejnKgTextBox
        '
        Me.CejnKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CejnKG", True))
        Me.CejnKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CejnKgTextBox.Location = New System.Drawing.Point(233, 235)
        Me.CejnKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CejnKgTextBox.MaxLength = 7
        Me.CejnKgTextBox.Name = "CejnKgTextBox"
        Me.CejnKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.CejnKgTextBox.TabIndex = 26
        '
        'CejnKsTextBox
        '
        Me.CejnKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CejnKS", True))
        Me.CejnKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CejnKsTextBox.Location = New System.Drawing.Point(143, 235)
        Me.CejnKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CejnKsTextBox.MaxLength = 5
        Me.CejnKsTextBox.Name = "CejnKsTextBox"
        Me.CejnKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.CejnKsTextBox.TabIndex = 25
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 207)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 24)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "lín"
        '
        'LinKgTextBox
        '
        Me.LinKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LinKG", True))
        Me.LinKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinKgTextBox.Location = New System.Drawing.Point(233, 207)
        Me.LinKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LinKgTextBox.MaxLength = 7
        Me.LinKgTextBox.Name = "LinKgTextBox"
        Me.LinKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.LinKgTextBox.TabIndex = 23
        '
        'LinKsTextBox
        '
        Me.LinKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LinKS", True))
        Me.LinKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinKsTextBox.Location = New System.Drawing.Point(143, 207)
        Me.LinKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LinKsTextBox.MaxLength = 5
        Me.LinKsTextBox.Name = "LinKsTextBox"
        Me.LinKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.LinKsTextBox.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 179)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "kapr"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(233, 142)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 26)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "kg"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(143, 142)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 26)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "ks"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KaprKgTextBox
        '
        Me.KaprKgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KaprKG", True))
        Me.KaprKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KaprKgTextBox.Location = New System.Drawing.Point(233, 179)
        Me.KaprKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KaprKgTextBox.MaxLength = 7
        Me.KaprKgTextBox.Name = "KaprKgTextBox"
        Me.KaprKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.KaprKgTextBox.TabIndex = 20
        '
        'KaprKsTextBox
        '
        Me.KaprKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KaprKS", True))
        Me.KaprKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KaprKsTextBox.Location = New System.Drawing.Point(143, 179)
        Me.KaprKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KaprKsTextBox.MaxLength = 5
        Me.KaprKsTextBox.Name = "KaprKsTextBox"
        Me.KaprKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.KaprKsTextBox.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 142)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 26)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Druhy ryby"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DochazkyTextBox)
        Me.GroupBox1.Controls.Add(Me.DochazkyLabel)
        Me.GroupBox1.Controls.Add(Me.PodrevirTextBox)
        Me.GroupBox1.Controls.Add(Me.PodrevirLabel)
        Me.GroupBox1.Controls.Add(Me.LabelRevir)
        Me.GroupBox1.Controls.Add(Me.LabelKupon)
        Me.GroupBox1.Controls.Add(Me.Kupon_PovolenkyLabel)
        Me.GroupBox1.Controls.Add(Me.RevirLabel)
        Me.GroupBox1.Controls.Add(Me.RevirTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(731, 75)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Povolenka "
        '
        'DochazkyTextBox
        '
        Me.DochazkyTextBox.BackColor = System.Drawing.Color.White
        Me.DochazkyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Dochazky", True))
        Me.DochazkyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DochazkyTextBox.Location = New System.Drawing.Point(657, 41)
        Me.DochazkyTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DochazkyTextBox.MaxLength = 4
        Me.DochazkyTextBox.Name = "DochazkyTextBox"
        Me.DochazkyTextBox.Size = New System.Drawing.Size(49, 26)
        Me.DochazkyTextBox.TabIndex = 11
        '
        'LabelKupon
        '
        Me.LabelKupon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKupon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Kupon", True))
        Me.LabelKupon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKupon.Location = New System.Drawing.Point(18, 41)
        Me.LabelKupon.Name = "LabelKupon"
        Me.LabelKupon.Size = New System.Drawing.Size(180, 26)
        Me.LabelKupon.TabIndex = 4
        Me.LabelKupon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kupon_PovolenkyLabel
        '
        Me.Kupon_PovolenkyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Kupon_PovolenkyLabel.Location = New System.Drawing.Point(14, 18)
        Me.Kupon_PovolenkyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Kupon_PovolenkyLabel.Name = "Kupon_PovolenkyLabel"
        Me.Kupon_PovolenkyLabel.Size = New System.Drawing.Size(67, 22)
        Me.Kupon_PovolenkyLabel.TabIndex = 3
        Me.Kupon_PovolenkyLabel.Text = "Kupón"
        Me.Kupon_PovolenkyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Linen
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrToolStripMenuItem, Me.TestDatToolStripMenuItem, Me.DržitelPovolenkyToolStripMenuItem, Me.ZavřítToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(762, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FiltrToolStripMenuItem
        '
        Me.FiltrToolStripMenuItem.Name = "FiltrToolStripMenuItem"
        Me.FiltrToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FiltrToolStripMenuItem.Text = "Filtr"
        '
        'TestDatToolStripMenuItem
        '
        Me.TestDatToolStripMenuItem.Name = "TestDatToolStripMenuItem"
        Me.TestDatToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.TestDatToolStripMenuItem.Text = "Kontrola dat"
        '
        'DržitelPovolenkyToolStripMenuItem
        '
        Me.DržitelPovolenkyToolStripMenuItem.Name = "DržitelPovolenkyToolStripMenuItem"
        Me.DržitelPovolenkyToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.DržitelPovolenkyToolStripMenuItem.Text = "Info povolenka"
        '
        'ZavřítToolStripMenuItem
        '
        Me.ZavřítToolStripMenuItem.Name = "ZavřítToolStripMenuItem"
        Me.ZavřítToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.ZavřítToolStripMenuItem.Text = "Zavřít"
        '
        'Ulovky2014BindingNavigator
        '
        Me.Ulovky2014BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Ulovky2014BindingNavigator.BindingSource = Me.Ulovky2014BindingSource
        Me.Ulovky2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ulovky2014BindingNavigator.DeleteItem = Nothing
        Me.Ulovky2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Ulovky2014BindingNavigatorSaveItem})
        Me.Ulovky2014BindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.Ulovky2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ulovky2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ulovky2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ulovky2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ulovky2014BindingNavigator.Name = "Ulovky2014BindingNavigator"
        Me.Ulovky2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ulovky2014BindingNavigator.Size = New System.Drawing.Size(762, 25)
        Me.Ulovky2014BindingNavigator.TabIndex = 1
        Me.Ulovky2014BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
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
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'Ulovky2014BindingNavigatorSaveItem
        '
        Me.Ulovky2014BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ulovky2014BindingNavigatorSaveItem.Image = CType(resources.GetObject("Ulovky2014BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ulovky2014BindingNavigatorSaveItem.Name = "Ulovky2014BindingNavigatorSaveItem"
        Me.Ulovky2014BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ulovky2014BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 515)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 24)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "pstruh obecný"
        '
        'PObecnyKSTextBox
        '
        Me.PObecnyKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PObecnyKS", True))
        Me.PObecnyKSTextBox.Location = New System.Drawing.Point(143, 515)
        Me.PObecnyKSTextBox.MaxLength = 5
        Me.PObecnyKSTextBox.Name = "PObecnyKSTextBox"
        Me.PObecnyKSTextBox.Size = New System.Drawing.Size(82, 26)
        Me.PObecnyKSTextBox.TabIndex = 55
        '
        'PObecnyKGTextBox
        '
        Me.PObecnyKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PObecnyKG", True))
        Me.PObecnyKGTextBox.Location = New System.Drawing.Point(233, 515)
        Me.PObecnyKGTextBox.MaxLength = 7
        Me.PObecnyKGTextBox.Name = "PObecnyKGTextBox"
        Me.PObecnyKGTextBox.Size = New System.Drawing.Size(120, 26)
        Me.PObecnyKGTextBox.TabIndex = 56
        '
        'Ulovky2014TableAdapter
        '
        Me.Ulovky2014TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Ulovky2014TableAdapter = Me.Ulovky2014TableAdapter
        Me.TableAdapterManager.Ulovky2015TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2016TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2017TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2018TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2019TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2020TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ryby15.UlovkyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'ZaznamyUlovku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(762, 552)
        Me.Controls.Add(Me.PObecnyKGTextBox)
        Me.Controls.Add(Me.PObecnyKSTextBox)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Ulovky2014BindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.JesenKgTextBox)
        Me.Controls.Add(Me.JesenKsTextBox)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.SumecKgTextBox)
        Me.Controls.Add(Me.OstatniKgTextBox)
        Me.Controls.Add(Me.OstatniKsTextBox)
        Me.Controls.Add(Me.MnikKgTextBox)
        Me.Controls.Add(Me.MnikKsTextBox)
        Me.Controls.Add(Me.KarasKgTextBox)
        Me.Controls.Add(Me.KarasKsTextBox)
        Me.Controls.Add(Me.TolstolobikKgTextBox)
        Me.Controls.Add(Me.TolstolobikKsTextBox)
        Me.Controls.Add(Me.AmurKgTextBox)
        Me.Controls.Add(Me.AmurKsTextBox)
        Me.Controls.Add(Me.HlavatkaKgTextBox)
        Me.Controls.Add(Me.HlavatkaKsTextBox)
        Me.Controls.Add(Me.MarenaKgTextBox)
        Me.Controls.Add(Me.MarenaKsTextBox)
        Me.Controls.Add(Me.BolenKgTextBox)
        Me.Controls.Add(Me.BolenKsTextBox)
        Me.Controls.Add(Me.CelkemKgLabel)
        Me.Controls.Add(Me.CelkemKsLabel)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.SivenKgTextBox)
        Me.Controls.Add(Me.SivenKsTextBox)
        Me.Controls.Add(Me.LipanKgTextBox)
        Me.Controls.Add(Me.LipanKsTextBox)
        Me.Controls.Add(Me.PDuhovyKgTextBox)
        Me.Controls.Add(Me.PDuhovyKsTextBox)
        Me.Controls.Add(Me.UhorKgTextBox)
        Me.Controls.Add(Me.UhorKsTextBox)
        Me.Controls.Add(Me.SumecKsTextBox)
        Me.Controls.Add(Me.CandatKgTextBox)
        Me.Controls.Add(Me.CandatKsTextBox)
        Me.Controls.Add(Me.StikaKgTextBox)
        Me.Controls.Add(Me.StikaKsTextBox)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PodoustevKgTextBox)
        Me.Controls.Add(Me.PodoustevKsTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.OstroretkaKgTextBox)
        Me.Controls.Add(Me.OstroretkaKsTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ParmaKgTextBox)
        Me.Controls.Add(Me.ParmaKsTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.OkounKgTextBox)
        Me.Controls.Add(Me.OkounKsTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TloustKgTextBox)
        Me.Controls.Add(Me.TloustKsTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CejnKgTextBox)
        Me.Controls.Add(Me.CejnKsTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LinKgTextBox)
        Me.Controls.Add(Me.LinKsTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.KaprKgTextBox)
        Me.Controls.Add(Me.KaprKsTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ZaznamyUlovku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznamy úlovků"
        CType(Me.Ulovky2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UlovkyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Ulovky2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ulovky2014BindingNavigator.ResumeLayout(False)
        Me.Ulovky2014BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
