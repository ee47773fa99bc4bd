Partial Class UlovkyDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim KuponLabel As System.Windows.Forms.Label
        Dim RevirLabel As System.Windows.Forms.Label
        Dim PodrevirLabel As System.Windows.Forms.Label
        Dim DochazkyLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim KaprKSLabel As System.Windows.Forms.Label
        Dim LinKSLabel As System.Windows.Forms.Label
        Dim CejnKSLabel As System.Windows.Forms.Label
        Dim TloustKsLabel As System.Windows.Forms.Label
        Dim OkounKSLabel As System.Windows.Forms.Label
        Dim ParmaKSLabel As System.Windows.Forms.Label
        Dim OstroretkaKSLabel As System.Windows.Forms.Label
        Dim PodoustevKSLabel As System.Windows.Forms.Label
        Dim StikaKSLabel As System.Windows.Forms.Label
        Dim CandatKSLabel As System.Windows.Forms.Label
        Dim SumecKSLabel As System.Windows.Forms.Label
        Dim UhorKSLabel As System.Windows.Forms.Label
        Dim PObecnyKSLabel As System.Windows.Forms.Label
        Dim PDuhovyKSLabel As System.Windows.Forms.Label
        Dim LipanKSLabel As System.Windows.Forms.Label
        Dim SivenKSLabel As System.Windows.Forms.Label
        Dim BolenKSLabel As System.Windows.Forms.Label
        Dim ManenaKSLabel As System.Windows.Forms.Label
        Dim HlavatkaKSLabel As System.Windows.Forms.Label
        Dim AmurKSLabel As System.Windows.Forms.Label
        Dim TolstolobikKSLabel As System.Windows.Forms.Label
        Dim KarasKSLabel As System.Windows.Forms.Label
        Dim MnikKSLabel As System.Windows.Forms.Label
        Dim JesenKSLabel As System.Windows.Forms.Label
        Dim OstatniKSLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim CelkemKGLabel As System.Windows.Forms.Label
        Dim CelkemKSLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UlovkyDetail))
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.Ulovky2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ulovky2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager()
        Me.Ulovky2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Ulovky2014BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Ulovky2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PObecnyKGTextBox = New System.Windows.Forms.TextBox()
        Me.CelkemKSLabel1 = New System.Windows.Forms.Label()
        Me.CelkemKGLabel1 = New System.Windows.Forms.Label()
        Me.OstatniKGTextBox = New System.Windows.Forms.TextBox()
        Me.JesenKGTextBox = New System.Windows.Forms.TextBox()
        Me.MnikKGTextBox = New System.Windows.Forms.TextBox()
        Me.KarasKGTextBox = New System.Windows.Forms.TextBox()
        Me.TolstolobikKGTextBox = New System.Windows.Forms.TextBox()
        Me.AmurKGTextBox = New System.Windows.Forms.TextBox()
        Me.HlavatkaKGTextBox = New System.Windows.Forms.TextBox()
        Me.ManenaKGTextBox = New System.Windows.Forms.TextBox()
        Me.BolenKGTextBox = New System.Windows.Forms.TextBox()
        Me.SivenKGTextBox = New System.Windows.Forms.TextBox()
        Me.LipanKGTextBox = New System.Windows.Forms.TextBox()
        Me.PDuhovyKGTextBox = New System.Windows.Forms.TextBox()
        Me.UhorKGTextBox = New System.Windows.Forms.TextBox()
        Me.SumecKGTextBox = New System.Windows.Forms.TextBox()
        Me.CandatKGTextBox = New System.Windows.Forms.TextBox()
        Me.StikaKGTextBox = New System.Windows.Forms.TextBox()
        Me.PodoustevKGTextBox = New System.Windows.Forms.TextBox()
        Me.OstroretkaKGTextBox = New System.Windows.Forms.TextBox()
        Me.ParmaKGTextBox = New System.Windows.Forms.TextBox()
        Me.OkounKGTextBox = New System.Windows.Forms.TextBox()
        Me.TloustKGTextBox = New System.Windows.Forms.TextBox()
        Me.CejnKGTextBox = New System.Windows.Forms.TextBox()
        Me.LinKGTextBox = New System.Windows.Forms.TextBox()
        Me.KaprKGTextBox = New System.Windows.Forms.TextBox()
        Me.OstatniKSTextBox = New System.Windows.Forms.TextBox()
        Me.JesenKSTextBox = New System.Windows.Forms.TextBox()
        Me.MnikKSTextBox = New System.Windows.Forms.TextBox()
        Me.KarasKSTextBox = New System.Windows.Forms.TextBox()
        Me.TolstolobikKSTextBox = New System.Windows.Forms.TextBox()
        Me.AmurKSTextBox = New System.Windows.Forms.TextBox()
        Me.HlavatkaKSTextBox = New System.Windows.Forms.TextBox()
        Me.ManenaKSTextBox = New System.Windows.Forms.TextBox()
        Me.BolenKSTextBox = New System.Windows.Forms.TextBox()
        Me.SivenKSTextBox = New System.Windows.Forms.TextBox()
        Me.LipanKSTextBox = New System.Windows.Forms.TextBox()
        Me.PDuhovyKSTextBox = New System.Windows.Forms.TextBox()
        Me.PObecnyKSTextBox = New System.Windows.Forms.TextBox()
        Me.UhorKSTextBox = New System.Windows.Forms.TextBox()
        Me.SumecKSTextBox = New System.Windows.Forms.TextBox()
        Me.CandatKSTextBox = New System.Windows.Forms.TextBox()
        Me.StikaKSTextBox = New System.Windows.Forms.TextBox()
        Me.PodoustevKSTextBox = New System.Windows.Forms.TextBox()
        Me.OstroretkaKSTextBox = New System.Windows.Forms.TextBox()
        Me.ParmaKSTextBox = New System.Windows.Forms.TextBox()
        Me.OkounKSTextBox = New System.Windows.Forms.TextBox()
        Me.TloustKsTextBox = New System.Windows.Forms.TextBox()
        Me.CejnKSTextBox = New System.Windows.Forms.TextBox()
        Me.LinKSTextBox = New System.Windows.Forms.TextBox()
        Me.KaprKSTextBox = New System.Windows.Forms.TextBox()
        Me.DochazkyTextBox = New System.Windows.Forms.TextBox()
        Me.PodrevirTextBox = New System.Windows.Forms.TextBox()
        Me.RevirTextBox = New System.Windows.Forms.TextBox()
        Me.KuponTextBox = New System.Windows.Forms.TextBox()
        Me.Ulovky2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2015TableAdapter()
        Me.Ulovky2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2016TableAdapter()
        Me.Ulovky2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2017TableAdapter()
        Me.Ulovky2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2018TableAdapter()
        Me.Ulovky2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2019TableAdapter()
        Me.Ulovky2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Ulovky2020TableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        KuponLabel = New System.Windows.Forms.Label()
        RevirLabel = New System.Windows.Forms.Label()
        PodrevirLabel = New System.Windows.Forms.Label()
        DochazkyLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        KaprKSLabel = New System.Windows.Forms.Label()
        LinKSLabel = New System.Windows.Forms.Label()
        CejnKSLabel = New System.Windows.Forms.Label()
        TloustKsLabel = New System.Windows.Forms.Label()
        OkounKSLabel = New System.Windows.Forms.Label()
        ParmaKSLabel = New System.Windows.Forms.Label()
        OstroretkaKSLabel = New System.Windows.Forms.Label()
        PodoustevKSLabel = New System.Windows.Forms.Label()
        StikaKSLabel = New System.Windows.Forms.Label()
        CandatKSLabel = New System.Windows.Forms.Label()
        SumecKSLabel = New System.Windows.Forms.Label()
        UhorKSLabel = New System.Windows.Forms.Label()
        PObecnyKSLabel = New System.Windows.Forms.Label()
        PDuhovyKSLabel = New System.Windows.Forms.Label()
        LipanKSLabel = New System.Windows.Forms.Label()
        SivenKSLabel = New System.Windows.Forms.Label()
        BolenKSLabel = New System.Windows.Forms.Label()
        ManenaKSLabel = New System.Windows.Forms.Label()
        HlavatkaKSLabel = New System.Windows.Forms.Label()
        AmurKSLabel = New System.Windows.Forms.Label()
        TolstolobikKSLabel = New System.Windows.Forms.Label()
        KarasKSLabel = New System.Windows.Forms.Label()
        MnikKSLabel = New System.Windows.Forms.Label()
        JesenKSLabel = New System.Windows.Forms.Label()
        OstatniKSLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CelkemKGLabel = New System.Windows.Forms.Label()
        CelkemKSLabel = New System.Windows.Forms.Label()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ulovky2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ulovky2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ulovky2014BindingNavigator.SuspendLayout()
        CType(Me.Ulovky2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KuponLabel
        '
        KuponLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KuponLabel.Location = New System.Drawing.Point(15, 25)
        KuponLabel.Name = "KuponLabel"
        KuponLabel.Size = New System.Drawing.Size(60, 20)
        KuponLabel.TabIndex = 3
        KuponLabel.Text = "Kupon"
        '
        'RevirLabel
        '
        RevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RevirLabel.Location = New System.Drawing.Point(250, 25)
        RevirLabel.Name = "RevirLabel"
        RevirLabel.Size = New System.Drawing.Size(71, 20)
        RevirLabel.TabIndex = 5
        RevirLabel.Text = "Č. revíru"
        '
        'PodrevirLabel
        '
        PodrevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PodrevirLabel.Location = New System.Drawing.Point(437, 25)
        PodrevirLabel.Name = "PodrevirLabel"
        PodrevirLabel.Size = New System.Drawing.Size(99, 20)
        PodrevirLabel.TabIndex = 7
        PodrevirLabel.Text = "Č. podrevíru"
        '
        'DochazkyLabel
        '
        DochazkyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DochazkyLabel.Location = New System.Drawing.Point(643, 25)
        DochazkyLabel.Name = "DochazkyLabel"
        DochazkyLabel.Size = New System.Drawing.Size(85, 20)
        DochazkyLabel.TabIndex = 9
        DochazkyLabel.Text = "Docházek"
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label1.Location = New System.Drawing.Point(138, 59)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(34, 20)
        Label1.TabIndex = 11
        Label1.Text = "ks"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label2.Location = New System.Drawing.Point(195, 59)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(28, 20)
        Label2.TabIndex = 12
        Label2.Text = "kg"
        '
        'KaprKSLabel
        '
        KaprKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KaprKSLabel.Location = New System.Drawing.Point(15, 80)
        KaprKSLabel.Name = "KaprKSLabel"
        KaprKSLabel.Size = New System.Drawing.Size(100, 20)
        KaprKSLabel.TabIndex = 13
        KaprKSLabel.Text = "Kapr"
        '
        'LinKSLabel
        '
        LinKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LinKSLabel.Location = New System.Drawing.Point(15, 110)
        LinKSLabel.Name = "LinKSLabel"
        LinKSLabel.Size = New System.Drawing.Size(100, 20)
        LinKSLabel.TabIndex = 16
        LinKSLabel.Text = "Lín"
        '
        'CejnKSLabel
        '
        CejnKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CejnKSLabel.Location = New System.Drawing.Point(15, 140)
        CejnKSLabel.Name = "CejnKSLabel"
        CejnKSLabel.Size = New System.Drawing.Size(100, 20)
        CejnKSLabel.TabIndex = 19
        CejnKSLabel.Text = "Cejn"
        '
        'TloustKsLabel
        '
        TloustKsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TloustKsLabel.Location = New System.Drawing.Point(15, 170)
        TloustKsLabel.Name = "TloustKsLabel"
        TloustKsLabel.Size = New System.Drawing.Size(100, 20)
        TloustKsLabel.TabIndex = 22
        TloustKsLabel.Text = "Tloušť"
        '
        'OkounKSLabel
        '
        OkounKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OkounKSLabel.Location = New System.Drawing.Point(15, 200)
        OkounKSLabel.Name = "OkounKSLabel"
        OkounKSLabel.Size = New System.Drawing.Size(100, 20)
        OkounKSLabel.TabIndex = 25
        OkounKSLabel.Text = "Okoun"
        '
        'ParmaKSLabel
        '
        ParmaKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ParmaKSLabel.Location = New System.Drawing.Point(15, 230)
        ParmaKSLabel.Name = "ParmaKSLabel"
        ParmaKSLabel.Size = New System.Drawing.Size(100, 20)
        ParmaKSLabel.TabIndex = 28
        ParmaKSLabel.Text = "Parma"
        '
        'OstroretkaKSLabel
        '
        OstroretkaKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OstroretkaKSLabel.Location = New System.Drawing.Point(15, 260)
        OstroretkaKSLabel.Name = "OstroretkaKSLabel"
        OstroretkaKSLabel.Size = New System.Drawing.Size(100, 20)
        OstroretkaKSLabel.TabIndex = 31
        OstroretkaKSLabel.Text = "Ostroretka"
        '
        'PodoustevKSLabel
        '
        PodoustevKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PodoustevKSLabel.Location = New System.Drawing.Point(15, 290)
        PodoustevKSLabel.Name = "PodoustevKSLabel"
        PodoustevKSLabel.Size = New System.Drawing.Size(100, 20)
        PodoustevKSLabel.TabIndex = 34
        PodoustevKSLabel.Text = "Podoustev"
        '
        'StikaKSLabel
        '
        StikaKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        StikaKSLabel.Location = New System.Drawing.Point(15, 320)
        StikaKSLabel.Name = "StikaKSLabel"
        StikaKSLabel.Size = New System.Drawing.Size(100, 20)
        StikaKSLabel.TabIndex = 37
        StikaKSLabel.Text = "Štika"
        '
        'CandatKSLabel
        '
        CandatKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CandatKSLabel.Location = New System.Drawing.Point(280, 80)
        CandatKSLabel.Name = "CandatKSLabel"
        CandatKSLabel.Size = New System.Drawing.Size(100, 20)
        CandatKSLabel.TabIndex = 42
        CandatKSLabel.Text = "Candát"
        '
        'SumecKSLabel
        '
        SumecKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        SumecKSLabel.Location = New System.Drawing.Point(280, 110)
        SumecKSLabel.Name = "SumecKSLabel"
        SumecKSLabel.Size = New System.Drawing.Size(100, 20)
        SumecKSLabel.TabIndex = 45
        SumecKSLabel.Text = "Sumec"
        '
        'UhorKSLabel
        '
        UhorKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        UhorKSLabel.Location = New System.Drawing.Point(280, 140)
        UhorKSLabel.Name = "UhorKSLabel"
        UhorKSLabel.Size = New System.Drawing.Size(100, 20)
        UhorKSLabel.TabIndex = 48
        UhorKSLabel.Text = "Úhoř"
        '
        'PObecnyKSLabel
        '
        PObecnyKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PObecnyKSLabel.Location = New System.Drawing.Point(280, 170)
        PObecnyKSLabel.Name = "PObecnyKSLabel"
        PObecnyKSLabel.Size = New System.Drawing.Size(100, 20)
        PObecnyKSLabel.TabIndex = 51
        PObecnyKSLabel.Text = "P.obecný"
        '
        'PDuhovyKSLabel
        '
        PDuhovyKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PDuhovyKSLabel.Location = New System.Drawing.Point(280, 200)
        PDuhovyKSLabel.Name = "PDuhovyKSLabel"
        PDuhovyKSLabel.Size = New System.Drawing.Size(100, 20)
        PDuhovyKSLabel.TabIndex = 54
        PDuhovyKSLabel.Text = "P.duhový"
        '
        'LipanKSLabel
        '
        LipanKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LipanKSLabel.Location = New System.Drawing.Point(280, 230)
        LipanKSLabel.Name = "LipanKSLabel"
        LipanKSLabel.Size = New System.Drawing.Size(100, 20)
        LipanKSLabel.TabIndex = 57
        LipanKSLabel.Text = "Lipan "
        '
        'SivenKSLabel
        '
        SivenKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        SivenKSLabel.Location = New System.Drawing.Point(280, 260)
        SivenKSLabel.Name = "SivenKSLabel"
        SivenKSLabel.Size = New System.Drawing.Size(100, 20)
        SivenKSLabel.TabIndex = 60
        SivenKSLabel.Text = "Siven"
        '
        'BolenKSLabel
        '
        BolenKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        BolenKSLabel.Location = New System.Drawing.Point(280, 290)
        BolenKSLabel.Name = "BolenKSLabel"
        BolenKSLabel.Size = New System.Drawing.Size(100, 20)
        BolenKSLabel.TabIndex = 63
        BolenKSLabel.Text = "Bolen"
        '
        'ManenaKSLabel
        '
        ManenaKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ManenaKSLabel.Location = New System.Drawing.Point(280, 320)
        ManenaKSLabel.Name = "ManenaKSLabel"
        ManenaKSLabel.Size = New System.Drawing.Size(100, 20)
        ManenaKSLabel.TabIndex = 66
        ManenaKSLabel.Text = "Maréna"
        '
        'HlavatkaKSLabel
        '
        HlavatkaKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HlavatkaKSLabel.Location = New System.Drawing.Point(545, 80)
        HlavatkaKSLabel.Name = "HlavatkaKSLabel"
        HlavatkaKSLabel.Size = New System.Drawing.Size(100, 20)
        HlavatkaKSLabel.TabIndex = 71
        HlavatkaKSLabel.Text = "Hlavatka"
        '
        'AmurKSLabel
        '
        AmurKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        AmurKSLabel.Location = New System.Drawing.Point(545, 110)
        AmurKSLabel.Name = "AmurKSLabel"
        AmurKSLabel.Size = New System.Drawing.Size(100, 20)
        AmurKSLabel.TabIndex = 74
        AmurKSLabel.Text = "Amur"
        '
        'TolstolobikKSLabel
        '
        TolstolobikKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TolstolobikKSLabel.Location = New System.Drawing.Point(545, 140)
        TolstolobikKSLabel.Name = "TolstolobikKSLabel"
        TolstolobikKSLabel.Size = New System.Drawing.Size(100, 20)
        TolstolobikKSLabel.TabIndex = 77
        TolstolobikKSLabel.Text = "Tolstolobik KS:"
        '
        'KarasKSLabel
        '
        KarasKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KarasKSLabel.Location = New System.Drawing.Point(545, 170)
        KarasKSLabel.Name = "KarasKSLabel"
        KarasKSLabel.Size = New System.Drawing.Size(100, 20)
        KarasKSLabel.TabIndex = 80
        KarasKSLabel.Text = "Karas"
        '
        'MnikKSLabel
        '
        MnikKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        MnikKSLabel.Location = New System.Drawing.Point(545, 200)
        MnikKSLabel.Name = "MnikKSLabel"
        MnikKSLabel.Size = New System.Drawing.Size(100, 20)
        MnikKSLabel.TabIndex = 83
        MnikKSLabel.Text = "Mník"
        '
        'JesenKSLabel
        '
        JesenKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        JesenKSLabel.Location = New System.Drawing.Point(545, 230)
        JesenKSLabel.Name = "JesenKSLabel"
        JesenKSLabel.Size = New System.Drawing.Size(100, 20)
        JesenKSLabel.TabIndex = 86
        JesenKSLabel.Text = "Jesen"
        '
        'OstatniKSLabel
        '
        OstatniKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OstatniKSLabel.Location = New System.Drawing.Point(545, 260)
        OstatniKSLabel.Name = "OstatniKSLabel"
        OstatniKSLabel.Size = New System.Drawing.Size(100, 20)
        OstatniKSLabel.TabIndex = 89
        OstatniKSLabel.Text = "Ostatní"
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label3.Location = New System.Drawing.Point(459, 59)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(28, 20)
        Label3.TabIndex = 41
        Label3.Text = "kg"
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label4.Location = New System.Drawing.Point(402, 59)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(34, 20)
        Label4.TabIndex = 40
        Label4.Text = "ks"
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label5.Location = New System.Drawing.Point(722, 59)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(28, 20)
        Label5.TabIndex = 70
        Label5.Text = "kg"
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label6.Location = New System.Drawing.Point(665, 59)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(34, 20)
        Label6.TabIndex = 69
        Label6.Text = "ks"
        '
        'CelkemKGLabel
        '
        CelkemKGLabel.Location = New System.Drawing.Point(545, 320)
        CelkemKGLabel.Name = "CelkemKGLabel"
        CelkemKGLabel.Size = New System.Drawing.Size(103, 20)
        CelkemKGLabel.TabIndex = 94
        CelkemKGLabel.Text = "Celkem kg"
        AddHandler CelkemKGLabel.Click, AddressOf Me.CelkemKGLabel_Click
        '
        'CelkemKSLabel
        '
        CelkemKSLabel.Location = New System.Drawing.Point(545, 290)
        CelkemKSLabel.Name = "CelkemKSLabel"
        CelkemKSLabel.Size = New System.Drawing.Size(101, 20)
        CelkemKSLabel.TabIndex = 92
        CelkemKSLabel.Text = "Celkem ks"
        AddHandler CelkemKSLabel.Click, AddressOf Me.CelkemKSLabel_Click
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ulovky2014BindingSource
        '
        Me.Ulovky2014BindingSource.DataMember = "Ulovky2014"
        Me.Ulovky2014BindingSource.DataSource = Me.KartyClenuDataSet
        '
        'Ulovky2014TableAdapter
        '
        Me.Ulovky2014TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Brigady2014TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2015TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2016TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2017TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2018TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2019TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2020TableAdapter = Nothing
        Me.TableAdapterManager.CleniTableAdapter = Nothing
        Me.TableAdapterManager.KarnaOpatreniTableAdapter = Nothing
        Me.TableAdapterManager.Platby2014TableAdapter = Nothing
        Me.TableAdapterManager.Platby2015TableAdapter = Nothing
        Me.TableAdapterManager.Platby2016TableAdapter = Nothing
        Me.TableAdapterManager.Platby2017TableAdapter = Nothing
        Me.TableAdapterManager.Platby2018TableAdapter = Nothing
        Me.TableAdapterManager.Platby2019TableAdapter = Nothing
        Me.TableAdapterManager.Platby2020TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2014TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2015TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2016TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2017TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2018TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2019TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2020TableAdapter = Nothing
        Me.TableAdapterManager.PoznamkyTableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2014TableAdapter = Me.Ulovky2014TableAdapter
        Me.TableAdapterManager.Ulovky2015TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2016TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2017TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2018TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2019TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2020TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VyznamenaniTableAdapter = Nothing
        '
        'Ulovky2014BindingNavigator
        '
        Me.Ulovky2014BindingNavigator.AddNewItem = Nothing
        Me.Ulovky2014BindingNavigator.BindingSource = Me.Ulovky2014BindingSource
        Me.Ulovky2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ulovky2014BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ulovky2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ulovky2014BindingNavigatorSaveItem})
        Me.Ulovky2014BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ulovky2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ulovky2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ulovky2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ulovky2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ulovky2014BindingNavigator.Name = "Ulovky2014BindingNavigator"
        Me.Ulovky2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ulovky2014BindingNavigator.Size = New System.Drawing.Size(819, 25)
        Me.Ulovky2014BindingNavigator.TabIndex = 0
        Me.Ulovky2014BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'Ulovky2014BindingNavigatorSaveItem
        '
        Me.Ulovky2014BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ulovky2014BindingNavigatorSaveItem.Image = CType(resources.GetObject("Ulovky2014BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ulovky2014BindingNavigatorSaveItem.Name = "Ulovky2014BindingNavigatorSaveItem"
        Me.Ulovky2014BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ulovky2014BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Ulovky2014DataGridView
        '
        Me.Ulovky2014DataGridView.AllowUserToAddRows = False
        Me.Ulovky2014DataGridView.AutoGenerateColumns = False
        Me.Ulovky2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ulovky2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn58})
        Me.Ulovky2014DataGridView.DataSource = Me.Ulovky2014BindingSource
        Me.Ulovky2014DataGridView.Location = New System.Drawing.Point(12, 394)
        Me.Ulovky2014DataGridView.Name = "Ulovky2014DataGridView"
        Me.Ulovky2014DataGridView.ReadOnly = True
        Me.Ulovky2014DataGridView.Size = New System.Drawing.Size(794, 156)
        Me.Ulovky2014DataGridView.TabIndex = 96
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Kupon"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Kupon (známka)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 170
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Revir"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Revír"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Podrevir"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Podrevír"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Dochazky"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N0"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn6.HeaderText = "Docházky"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "CelkemKS"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N0"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn32.HeaderText = "Celkem ks"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 120
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "CelkemKG"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N1"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn58.HeaderText = "Celkem kg"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Width = 120
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PObecnyKGTextBox)
        Me.GroupBox1.Controls.Add(CelkemKSLabel)
        Me.GroupBox1.Controls.Add(Me.CelkemKSLabel1)
        Me.GroupBox1.Controls.Add(CelkemKGLabel)
        Me.GroupBox1.Controls.Add(Me.CelkemKGLabel1)
        Me.GroupBox1.Controls.Add(Me.OstatniKGTextBox)
        Me.GroupBox1.Controls.Add(Me.JesenKGTextBox)
        Me.GroupBox1.Controls.Add(Me.MnikKGTextBox)
        Me.GroupBox1.Controls.Add(Me.KarasKGTextBox)
        Me.GroupBox1.Controls.Add(Me.TolstolobikKGTextBox)
        Me.GroupBox1.Controls.Add(Me.AmurKGTextBox)
        Me.GroupBox1.Controls.Add(Me.HlavatkaKGTextBox)
        Me.GroupBox1.Controls.Add(Me.ManenaKGTextBox)
        Me.GroupBox1.Controls.Add(Me.BolenKGTextBox)
        Me.GroupBox1.Controls.Add(Me.SivenKGTextBox)
        Me.GroupBox1.Controls.Add(Me.LipanKGTextBox)
        Me.GroupBox1.Controls.Add(Me.PDuhovyKGTextBox)
        Me.GroupBox1.Controls.Add(Me.UhorKGTextBox)
        Me.GroupBox1.Controls.Add(Me.SumecKGTextBox)
        Me.GroupBox1.Controls.Add(Me.CandatKGTextBox)
        Me.GroupBox1.Controls.Add(Me.StikaKGTextBox)
        Me.GroupBox1.Controls.Add(Me.PodoustevKGTextBox)
        Me.GroupBox1.Controls.Add(Me.OstroretkaKGTextBox)
        Me.GroupBox1.Controls.Add(Me.ParmaKGTextBox)
        Me.GroupBox1.Controls.Add(Me.OkounKGTextBox)
        Me.GroupBox1.Controls.Add(Me.TloustKGTextBox)
        Me.GroupBox1.Controls.Add(Me.CejnKGTextBox)
        Me.GroupBox1.Controls.Add(Me.LinKGTextBox)
        Me.GroupBox1.Controls.Add(Me.KaprKGTextBox)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(OstatniKSLabel)
        Me.GroupBox1.Controls.Add(Me.OstatniKSTextBox)
        Me.GroupBox1.Controls.Add(JesenKSLabel)
        Me.GroupBox1.Controls.Add(Me.JesenKSTextBox)
        Me.GroupBox1.Controls.Add(MnikKSLabel)
        Me.GroupBox1.Controls.Add(Me.MnikKSTextBox)
        Me.GroupBox1.Controls.Add(KarasKSLabel)
        Me.GroupBox1.Controls.Add(Me.KarasKSTextBox)
        Me.GroupBox1.Controls.Add(TolstolobikKSLabel)
        Me.GroupBox1.Controls.Add(Me.TolstolobikKSTextBox)
        Me.GroupBox1.Controls.Add(AmurKSLabel)
        Me.GroupBox1.Controls.Add(Me.AmurKSTextBox)
        Me.GroupBox1.Controls.Add(HlavatkaKSLabel)
        Me.GroupBox1.Controls.Add(Me.HlavatkaKSTextBox)
        Me.GroupBox1.Controls.Add(ManenaKSLabel)
        Me.GroupBox1.Controls.Add(Me.ManenaKSTextBox)
        Me.GroupBox1.Controls.Add(BolenKSLabel)
        Me.GroupBox1.Controls.Add(Me.BolenKSTextBox)
        Me.GroupBox1.Controls.Add(SivenKSLabel)
        Me.GroupBox1.Controls.Add(Me.SivenKSTextBox)
        Me.GroupBox1.Controls.Add(LipanKSLabel)
        Me.GroupBox1.Controls.Add(Me.LipanKSTextBox)
        Me.GroupBox1.Controls.Add(PDuhovyKSLabel)
        Me.GroupBox1.Controls.Add(Me.PDuhovyKSTextBox)
        Me.GroupBox1.Controls.Add(PObecnyKSLabel)
        Me.GroupBox1.Controls.Add(Me.PObecnyKSTextBox)
        Me.GroupBox1.Controls.Add(UhorKSLabel)
        Me.GroupBox1.Controls.Add(Me.UhorKSTextBox)
        Me.GroupBox1.Controls.Add(SumecKSLabel)
        Me.GroupBox1.Controls.Add(Me.SumecKSTextBox)
        Me.GroupBox1.Controls.Add(CandatKSLabel)
        Me.GroupBox1.Controls.Add(Me.CandatKSTextBox)
        Me.GroupBox1.Controls.Add(StikaKSLabel)
        Me.GroupBox1.Controls.Add(Me.StikaKSTextBox)
        Me.GroupBox1.Controls.Add(PodoustevKSLabel)
        Me.GroupBox1.Controls.Add(Me.PodoustevKSTextBox)
        Me.GroupBox1.Controls.Add(OstroretkaKSLabel)
        Me.GroupBox1.Controls.Add(Me.OstroretkaKSTextBox)
        Me.GroupBox1.Controls.Add(ParmaKSLabel)
        Me.GroupBox1.Controls.Add(Me.ParmaKSTextBox)
        Me.GroupBox1.Controls.Add(OkounKSLabel)
        Me.GroupBox1.Controls.Add(Me.OkounKSTextBox)
        Me.GroupBox1.Controls.Add(TloustKsLabel)
        Me.GroupBox1.Controls.Add(Me.TloustKsTextBox)
        Me.GroupBox1.Controls.Add(CejnKSLabel)
        Me.GroupBox1.Controls.Add(Me.CejnKSTextBox)
        Me.GroupBox1.Controls.Add(LinKSLabel)
        Me.GroupBox1.Controls.Add(Me.LinKSTextBox)
        Me.GroupBox1.Controls.Add(KaprKSLabel)
        Me.GroupBox1.Controls.Add(Me.KaprKSTextBox)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(DochazkyLabel)
        Me.GroupBox1.Controls.Add(Me.DochazkyTextBox)
        Me.GroupBox1.Controls.Add(PodrevirLabel)
        Me.GroupBox1.Controls.Add(Me.PodrevirTextBox)
        Me.GroupBox1.Controls.Add(RevirLabel)
        Me.GroupBox1.Controls.Add(Me.RevirTextBox)
        Me.GroupBox1.Controls.Add(KuponLabel)
        Me.GroupBox1.Controls.Add(Me.KuponTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(794, 357)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Úlovky"
        '
        'PObecnyKGTextBox
        '
        Me.PObecnyKGTextBox.BackColor = System.Drawing.Color.White
        Me.PObecnyKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PObecnyKG", True))
        Me.PObecnyKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PObecnyKGTextBox.Location = New System.Drawing.Point(445, 170)
        Me.PObecnyKGTextBox.MaxLength = 6
        Me.PObecnyKGTextBox.Name = "PObecnyKGTextBox"
        Me.PObecnyKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.PObecnyKGTextBox.TabIndex = 53
        '
        'CelkemKSLabel1
        '
        Me.CelkemKSLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CelkemKSLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CelkemKS", True))
        Me.CelkemKSLabel1.Location = New System.Drawing.Point(655, 290)
        Me.CelkemKSLabel1.Name = "CelkemKSLabel1"
        Me.CelkemKSLabel1.Size = New System.Drawing.Size(115, 23)
        Me.CelkemKSLabel1.TabIndex = 93
        Me.CelkemKSLabel1.Text = "0"
        Me.CelkemKSLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CelkemKGLabel1
        '
        Me.CelkemKGLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CelkemKGLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CelkemKG", True))
        Me.CelkemKGLabel1.Location = New System.Drawing.Point(654, 320)
        Me.CelkemKGLabel1.Name = "CelkemKGLabel1"
        Me.CelkemKGLabel1.Size = New System.Drawing.Size(116, 23)
        Me.CelkemKGLabel1.TabIndex = 95
        Me.CelkemKGLabel1.Text = "0,0"
        Me.CelkemKGLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OstatniKGTextBox
        '
        Me.OstatniKGTextBox.BackColor = System.Drawing.Color.White
        Me.OstatniKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstatniKG", True))
        Me.OstatniKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstatniKGTextBox.Location = New System.Drawing.Point(710, 260)
        Me.OstatniKGTextBox.MaxLength = 6
        Me.OstatniKGTextBox.Name = "OstatniKGTextBox"
        Me.OstatniKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.OstatniKGTextBox.TabIndex = 91
        '
        'JesenKGTextBox
        '
        Me.JesenKGTextBox.BackColor = System.Drawing.Color.White
        Me.JesenKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "JesenKG", True))
        Me.JesenKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.JesenKGTextBox.Location = New System.Drawing.Point(710, 230)
        Me.JesenKGTextBox.MaxLength = 6
        Me.JesenKGTextBox.Name = "JesenKGTextBox"
        Me.JesenKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.JesenKGTextBox.TabIndex = 88
        '
        'MnikKGTextBox
        '
        Me.MnikKGTextBox.BackColor = System.Drawing.Color.White
        Me.MnikKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "MnikKG", True))
        Me.MnikKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MnikKGTextBox.Location = New System.Drawing.Point(710, 200)
        Me.MnikKGTextBox.MaxLength = 6
        Me.MnikKGTextBox.Name = "MnikKGTextBox"
        Me.MnikKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.MnikKGTextBox.TabIndex = 85
        '
        'KarasKGTextBox
        '
        Me.KarasKGTextBox.BackColor = System.Drawing.Color.White
        Me.KarasKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KarasKG", True))
        Me.KarasKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KarasKGTextBox.Location = New System.Drawing.Point(710, 170)
        Me.KarasKGTextBox.MaxLength = 6
        Me.KarasKGTextBox.Name = "KarasKGTextBox"
        Me.KarasKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.KarasKGTextBox.TabIndex = 82
        '
        'TolstolobikKGTextBox
        '
        Me.TolstolobikKGTextBox.BackColor = System.Drawing.Color.White
        Me.TolstolobikKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TolstolobikKG", True))
        Me.TolstolobikKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TolstolobikKGTextBox.Location = New System.Drawing.Point(710, 140)
        Me.TolstolobikKGTextBox.MaxLength = 6
        Me.TolstolobikKGTextBox.Name = "TolstolobikKGTextBox"
        Me.TolstolobikKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.TolstolobikKGTextBox.TabIndex = 79
        '
        'AmurKGTextBox
        '
        Me.AmurKGTextBox.BackColor = System.Drawing.Color.White
        Me.AmurKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "AmurKG", True))
        Me.AmurKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AmurKGTextBox.Location = New System.Drawing.Point(710, 110)
        Me.AmurKGTextBox.MaxLength = 6
        Me.AmurKGTextBox.Name = "AmurKGTextBox"
        Me.AmurKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.AmurKGTextBox.TabIndex = 76
        '
        'HlavatkaKGTextBox
        '
        Me.HlavatkaKGTextBox.BackColor = System.Drawing.Color.White
        Me.HlavatkaKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "HlavatkaKG", True))
        Me.HlavatkaKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HlavatkaKGTextBox.Location = New System.Drawing.Point(710, 80)
        Me.HlavatkaKGTextBox.MaxLength = 6
        Me.HlavatkaKGTextBox.Name = "HlavatkaKGTextBox"
        Me.HlavatkaKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.HlavatkaKGTextBox.TabIndex = 73
        '
        'ManenaKGTextBox
        '
        Me.ManenaKGTextBox.BackColor = System.Drawing.Color.White
        Me.ManenaKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ManenaKG", True))
        Me.ManenaKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ManenaKGTextBox.Location = New System.Drawing.Point(445, 320)
        Me.ManenaKGTextBox.MaxLength = 6
        Me.ManenaKGTextBox.Name = "ManenaKGTextBox"
        Me.ManenaKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.ManenaKGTextBox.TabIndex = 68
        '
        'BolenKGTextBox
        '
        Me.BolenKGTextBox.BackColor = System.Drawing.Color.White
        Me.BolenKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "BolenKG", True))
        Me.BolenKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BolenKGTextBox.Location = New System.Drawing.Point(445, 290)
        Me.BolenKGTextBox.MaxLength = 6
        Me.BolenKGTextBox.Name = "BolenKGTextBox"
        Me.BolenKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.BolenKGTextBox.TabIndex = 65
        '
        'SivenKGTextBox
        '
        Me.SivenKGTextBox.BackColor = System.Drawing.Color.White
        Me.SivenKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SivenKG", True))
        Me.SivenKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SivenKGTextBox.Location = New System.Drawing.Point(445, 260)
        Me.SivenKGTextBox.MaxLength = 6
        Me.SivenKGTextBox.Name = "SivenKGTextBox"
        Me.SivenKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.SivenKGTextBox.TabIndex = 62
        '
        'LipanKGTextBox
        '
        Me.LipanKGTextBox.BackColor = System.Drawing.Color.White
        Me.LipanKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LipanKG", True))
        Me.LipanKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LipanKGTextBox.Location = New System.Drawing.Point(445, 230)
        Me.LipanKGTextBox.MaxLength = 6
        Me.LipanKGTextBox.Name = "LipanKGTextBox"
        Me.LipanKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.LipanKGTextBox.TabIndex = 59
        '
        'PDuhovyKGTextBox
        '
        Me.PDuhovyKGTextBox.BackColor = System.Drawing.Color.White
        Me.PDuhovyKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PDuhovyKG", True))
        Me.PDuhovyKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PDuhovyKGTextBox.Location = New System.Drawing.Point(445, 200)
        Me.PDuhovyKGTextBox.MaxLength = 6
        Me.PDuhovyKGTextBox.Name = "PDuhovyKGTextBox"
        Me.PDuhovyKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.PDuhovyKGTextBox.TabIndex = 56
        '
        'UhorKGTextBox
        '
        Me.UhorKGTextBox.BackColor = System.Drawing.Color.White
        Me.UhorKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "UhorKG", True))
        Me.UhorKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UhorKGTextBox.Location = New System.Drawing.Point(445, 140)
        Me.UhorKGTextBox.MaxLength = 6
        Me.UhorKGTextBox.Name = "UhorKGTextBox"
        Me.UhorKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.UhorKGTextBox.TabIndex = 50
        '
        'SumecKGTextBox
        '
        Me.SumecKGTextBox.BackColor = System.Drawing.Color.White
        Me.SumecKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SumecKG", True))
        Me.SumecKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SumecKGTextBox.Location = New System.Drawing.Point(445, 110)
        Me.SumecKGTextBox.MaxLength = 6
        Me.SumecKGTextBox.Name = "SumecKGTextBox"
        Me.SumecKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.SumecKGTextBox.TabIndex = 47
        '
        'CandatKGTextBox
        '
        Me.CandatKGTextBox.BackColor = System.Drawing.Color.White
        Me.CandatKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CandatKG", True))
        Me.CandatKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CandatKGTextBox.Location = New System.Drawing.Point(445, 80)
        Me.CandatKGTextBox.MaxLength = 6
        Me.CandatKGTextBox.Name = "CandatKGTextBox"
        Me.CandatKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.CandatKGTextBox.TabIndex = 44
        '
        'StikaKGTextBox
        '
        Me.StikaKGTextBox.BackColor = System.Drawing.Color.White
        Me.StikaKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "StikaKG", True))
        Me.StikaKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StikaKGTextBox.Location = New System.Drawing.Point(180, 320)
        Me.StikaKGTextBox.MaxLength = 6
        Me.StikaKGTextBox.Name = "StikaKGTextBox"
        Me.StikaKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.StikaKGTextBox.TabIndex = 39
        '
        'PodoustevKGTextBox
        '
        Me.PodoustevKGTextBox.BackColor = System.Drawing.Color.White
        Me.PodoustevKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PodoustevKG", True))
        Me.PodoustevKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodoustevKGTextBox.Location = New System.Drawing.Point(180, 290)
        Me.PodoustevKGTextBox.MaxLength = 6
        Me.PodoustevKGTextBox.Name = "PodoustevKGTextBox"
        Me.PodoustevKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.PodoustevKGTextBox.TabIndex = 36
        '
        'OstroretkaKGTextBox
        '
        Me.OstroretkaKGTextBox.BackColor = System.Drawing.Color.White
        Me.OstroretkaKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstroretkaKG", True))
        Me.OstroretkaKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstroretkaKGTextBox.Location = New System.Drawing.Point(180, 260)
        Me.OstroretkaKGTextBox.MaxLength = 6
        Me.OstroretkaKGTextBox.Name = "OstroretkaKGTextBox"
        Me.OstroretkaKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.OstroretkaKGTextBox.TabIndex = 33
        '
        'ParmaKGTextBox
        '
        Me.ParmaKGTextBox.BackColor = System.Drawing.Color.White
        Me.ParmaKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ParmaKG", True))
        Me.ParmaKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ParmaKGTextBox.Location = New System.Drawing.Point(180, 230)
        Me.ParmaKGTextBox.MaxLength = 6
        Me.ParmaKGTextBox.Name = "ParmaKGTextBox"
        Me.ParmaKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.ParmaKGTextBox.TabIndex = 30
        '
        'OkounKGTextBox
        '
        Me.OkounKGTextBox.BackColor = System.Drawing.Color.White
        Me.OkounKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OkounKG", True))
        Me.OkounKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkounKGTextBox.Location = New System.Drawing.Point(180, 200)
        Me.OkounKGTextBox.MaxLength = 6
        Me.OkounKGTextBox.Name = "OkounKGTextBox"
        Me.OkounKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.OkounKGTextBox.TabIndex = 27
        '
        'TloustKGTextBox
        '
        Me.TloustKGTextBox.BackColor = System.Drawing.Color.White
        Me.TloustKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TloustKG", True))
        Me.TloustKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TloustKGTextBox.Location = New System.Drawing.Point(180, 170)
        Me.TloustKGTextBox.MaxLength = 6
        Me.TloustKGTextBox.Name = "TloustKGTextBox"
        Me.TloustKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.TloustKGTextBox.TabIndex = 24
        '
        'CejnKGTextBox
        '
        Me.CejnKGTextBox.BackColor = System.Drawing.Color.White
        Me.CejnKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CejnKG", True))
        Me.CejnKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CejnKGTextBox.Location = New System.Drawing.Point(180, 140)
        Me.CejnKGTextBox.MaxLength = 6
        Me.CejnKGTextBox.Name = "CejnKGTextBox"
        Me.CejnKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.CejnKGTextBox.TabIndex = 21
        '
        'LinKGTextBox
        '
        Me.LinKGTextBox.BackColor = System.Drawing.Color.White
        Me.LinKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LinKG", True))
        Me.LinKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinKGTextBox.Location = New System.Drawing.Point(180, 110)
        Me.LinKGTextBox.MaxLength = 6
        Me.LinKGTextBox.Name = "LinKGTextBox"
        Me.LinKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.LinKGTextBox.TabIndex = 18
        '
        'KaprKGTextBox
        '
        Me.KaprKGTextBox.BackColor = System.Drawing.Color.White
        Me.KaprKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KaprKG", True))
        Me.KaprKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KaprKGTextBox.Location = New System.Drawing.Point(180, 80)
        Me.KaprKGTextBox.MaxLength = 6
        Me.KaprKGTextBox.Name = "KaprKGTextBox"
        Me.KaprKGTextBox.Size = New System.Drawing.Size(60, 26)
        Me.KaprKGTextBox.TabIndex = 15
        '
        'OstatniKSTextBox
        '
        Me.OstatniKSTextBox.BackColor = System.Drawing.Color.White
        Me.OstatniKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstatniKS", True))
        Me.OstatniKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstatniKSTextBox.Location = New System.Drawing.Point(655, 260)
        Me.OstatniKSTextBox.MaxLength = 5
        Me.OstatniKSTextBox.Name = "OstatniKSTextBox"
        Me.OstatniKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.OstatniKSTextBox.TabIndex = 90
        '
        'JesenKSTextBox
        '
        Me.JesenKSTextBox.BackColor = System.Drawing.Color.White
        Me.JesenKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "JesenKS", True))
        Me.JesenKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.JesenKSTextBox.Location = New System.Drawing.Point(655, 230)
        Me.JesenKSTextBox.MaxLength = 5
        Me.JesenKSTextBox.Name = "JesenKSTextBox"
        Me.JesenKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.JesenKSTextBox.TabIndex = 87
        '
        'MnikKSTextBox
        '
        Me.MnikKSTextBox.BackColor = System.Drawing.Color.White
        Me.MnikKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "MnikKS", True))
        Me.MnikKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MnikKSTextBox.Location = New System.Drawing.Point(655, 200)
        Me.MnikKSTextBox.MaxLength = 5
        Me.MnikKSTextBox.Name = "MnikKSTextBox"
        Me.MnikKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.MnikKSTextBox.TabIndex = 84
        '
        'KarasKSTextBox
        '
        Me.KarasKSTextBox.BackColor = System.Drawing.Color.White
        Me.KarasKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KarasKS", True))
        Me.KarasKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KarasKSTextBox.Location = New System.Drawing.Point(655, 170)
        Me.KarasKSTextBox.MaxLength = 5
        Me.KarasKSTextBox.Name = "KarasKSTextBox"
        Me.KarasKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.KarasKSTextBox.TabIndex = 81
        '
        'TolstolobikKSTextBox
        '
        Me.TolstolobikKSTextBox.BackColor = System.Drawing.Color.White
        Me.TolstolobikKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TolstolobikKS", True))
        Me.TolstolobikKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TolstolobikKSTextBox.Location = New System.Drawing.Point(655, 140)
        Me.TolstolobikKSTextBox.MaxLength = 5
        Me.TolstolobikKSTextBox.Name = "TolstolobikKSTextBox"
        Me.TolstolobikKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.TolstolobikKSTextBox.TabIndex = 78
        '
        'AmurKSTextBox
        '
        Me.AmurKSTextBox.BackColor = System.Drawing.Color.White
        Me.AmurKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "AmurKS", True))
        Me.AmurKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AmurKSTextBox.Location = New System.Drawing.Point(655, 110)
        Me.AmurKSTextBox.MaxLength = 5
        Me.AmurKSTextBox.Name = "AmurKSTextBox"
        Me.AmurKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.AmurKSTextBox.TabIndex = 75
        '
        'HlavatkaKSTextBox
        '
        Me.HlavatkaKSTextBox.BackColor = System.Drawing.Color.White
        Me.HlavatkaKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "HlavatkaKS", True))
        Me.HlavatkaKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HlavatkaKSTextBox.Location = New System.Drawing.Point(655, 80)
        Me.HlavatkaKSTextBox.MaxLength = 5
        Me.HlavatkaKSTextBox.Name = "HlavatkaKSTextBox"
        Me.HlavatkaKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.HlavatkaKSTextBox.TabIndex = 72
        '
        'ManenaKSTextBox
        '
        Me.ManenaKSTextBox.BackColor = System.Drawing.Color.White
        Me.ManenaKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ManenaKS", True))
        Me.ManenaKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ManenaKSTextBox.Location = New System.Drawing.Point(390, 320)
        Me.ManenaKSTextBox.MaxLength = 5
        Me.ManenaKSTextBox.Name = "ManenaKSTextBox"
        Me.ManenaKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.ManenaKSTextBox.TabIndex = 67
        '
        'BolenKSTextBox
        '
        Me.BolenKSTextBox.BackColor = System.Drawing.Color.White
        Me.BolenKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "BolenKS", True))
        Me.BolenKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BolenKSTextBox.Location = New System.Drawing.Point(390, 290)
        Me.BolenKSTextBox.MaxLength = 5
        Me.BolenKSTextBox.Name = "BolenKSTextBox"
        Me.BolenKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.BolenKSTextBox.TabIndex = 64
        '
        'SivenKSTextBox
        '
        Me.SivenKSTextBox.BackColor = System.Drawing.Color.White
        Me.SivenKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SivenKS", True))
        Me.SivenKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SivenKSTextBox.Location = New System.Drawing.Point(390, 260)
        Me.SivenKSTextBox.MaxLength = 5
        Me.SivenKSTextBox.Name = "SivenKSTextBox"
        Me.SivenKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.SivenKSTextBox.TabIndex = 61
        '
        'LipanKSTextBox
        '
        Me.LipanKSTextBox.BackColor = System.Drawing.Color.White
        Me.LipanKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LipanKS", True))
        Me.LipanKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LipanKSTextBox.Location = New System.Drawing.Point(390, 230)
        Me.LipanKSTextBox.MaxLength = 5
        Me.LipanKSTextBox.Name = "LipanKSTextBox"
        Me.LipanKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.LipanKSTextBox.TabIndex = 58
        '
        'PDuhovyKSTextBox
        '
        Me.PDuhovyKSTextBox.BackColor = System.Drawing.Color.White
        Me.PDuhovyKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PDuhovyKS", True))
        Me.PDuhovyKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PDuhovyKSTextBox.Location = New System.Drawing.Point(390, 200)
        Me.PDuhovyKSTextBox.MaxLength = 5
        Me.PDuhovyKSTextBox.Name = "PDuhovyKSTextBox"
        Me.PDuhovyKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.PDuhovyKSTextBox.TabIndex = 55
        '
        'PObecnyKSTextBox
        '
        Me.PObecnyKSTextBox.BackColor = System.Drawing.Color.White
        Me.PObecnyKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PObecnyKS", True))
        Me.PObecnyKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PObecnyKSTextBox.Location = New System.Drawing.Point(390, 170)
        Me.PObecnyKSTextBox.MaxLength = 5
        Me.PObecnyKSTextBox.Name = "PObecnyKSTextBox"
        Me.PObecnyKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.PObecnyKSTextBox.TabIndex = 52
        '
        'UhorKSTextBox
        '
        Me.UhorKSTextBox.BackColor = System.Drawing.Color.White
        Me.UhorKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "UhorKS", True))
        Me.UhorKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UhorKSTextBox.Location = New System.Drawing.Point(390, 140)
        Me.UhorKSTextBox.MaxLength = 5
        Me.UhorKSTextBox.Name = "UhorKSTextBox"
        Me.UhorKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.UhorKSTextBox.TabIndex = 49
        '
        'SumecKSTextBox
        '
        Me.SumecKSTextBox.BackColor = System.Drawing.Color.White
        Me.SumecKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "SumecKS", True))
        Me.SumecKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SumecKSTextBox.Location = New System.Drawing.Point(390, 110)
        Me.SumecKSTextBox.MaxLength = 5
        Me.SumecKSTextBox.Name = "SumecKSTextBox"
        Me.SumecKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.SumecKSTextBox.TabIndex = 46
        '
        'CandatKSTextBox
        '
        Me.CandatKSTextBox.BackColor = System.Drawing.Color.White
        Me.CandatKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CandatKS", True))
        Me.CandatKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CandatKSTextBox.Location = New System.Drawing.Point(390, 80)
        Me.CandatKSTextBox.MaxLength = 5
        Me.CandatKSTextBox.Name = "CandatKSTextBox"
        Me.CandatKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.CandatKSTextBox.TabIndex = 43
        '
        'StikaKSTextBox
        '
        Me.StikaKSTextBox.BackColor = System.Drawing.Color.White
        Me.StikaKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "StikaKS", True))
        Me.StikaKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StikaKSTextBox.Location = New System.Drawing.Point(125, 320)
        Me.StikaKSTextBox.MaxLength = 5
        Me.StikaKSTextBox.Name = "StikaKSTextBox"
        Me.StikaKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.StikaKSTextBox.TabIndex = 38
        '
        'PodoustevKSTextBox
        '
        Me.PodoustevKSTextBox.BackColor = System.Drawing.Color.White
        Me.PodoustevKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "PodoustevKS", True))
        Me.PodoustevKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodoustevKSTextBox.Location = New System.Drawing.Point(125, 290)
        Me.PodoustevKSTextBox.MaxLength = 5
        Me.PodoustevKSTextBox.Name = "PodoustevKSTextBox"
        Me.PodoustevKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.PodoustevKSTextBox.TabIndex = 35
        '
        'OstroretkaKSTextBox
        '
        Me.OstroretkaKSTextBox.BackColor = System.Drawing.Color.White
        Me.OstroretkaKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OstroretkaKS", True))
        Me.OstroretkaKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstroretkaKSTextBox.Location = New System.Drawing.Point(125, 260)
        Me.OstroretkaKSTextBox.MaxLength = 5
        Me.OstroretkaKSTextBox.Name = "OstroretkaKSTextBox"
        Me.OstroretkaKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.OstroretkaKSTextBox.TabIndex = 32
        '
        'ParmaKSTextBox
        '
        Me.ParmaKSTextBox.BackColor = System.Drawing.Color.White
        Me.ParmaKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "ParmaKS", True))
        Me.ParmaKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ParmaKSTextBox.Location = New System.Drawing.Point(125, 230)
        Me.ParmaKSTextBox.MaxLength = 5
        Me.ParmaKSTextBox.Name = "ParmaKSTextBox"
        Me.ParmaKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.ParmaKSTextBox.TabIndex = 29
        '
        'OkounKSTextBox
        '
        Me.OkounKSTextBox.BackColor = System.Drawing.Color.White
        Me.OkounKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "OkounKS", True))
        Me.OkounKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkounKSTextBox.Location = New System.Drawing.Point(125, 200)
        Me.OkounKSTextBox.MaxLength = 5
        Me.OkounKSTextBox.Name = "OkounKSTextBox"
        Me.OkounKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.OkounKSTextBox.TabIndex = 26
        '
        'TloustKsTextBox
        '
        Me.TloustKsTextBox.BackColor = System.Drawing.Color.White
        Me.TloustKsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "TloustKs", True))
        Me.TloustKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TloustKsTextBox.Location = New System.Drawing.Point(125, 170)
        Me.TloustKsTextBox.MaxLength = 5
        Me.TloustKsTextBox.Name = "TloustKsTextBox"
        Me.TloustKsTextBox.Size = New System.Drawing.Size(50, 26)
        Me.TloustKsTextBox.TabIndex = 23
        '
        'CejnKSTextBox
        '
        Me.CejnKSTextBox.BackColor = System.Drawing.Color.White
        Me.CejnKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "CejnKS", True))
        Me.CejnKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CejnKSTextBox.Location = New System.Drawing.Point(125, 140)
        Me.CejnKSTextBox.MaxLength = 5
        Me.CejnKSTextBox.Name = "CejnKSTextBox"
        Me.CejnKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.CejnKSTextBox.TabIndex = 20
        '
        'LinKSTextBox
        '
        Me.LinKSTextBox.BackColor = System.Drawing.Color.White
        Me.LinKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "LinKS", True))
        Me.LinKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinKSTextBox.Location = New System.Drawing.Point(125, 110)
        Me.LinKSTextBox.MaxLength = 5
        Me.LinKSTextBox.Name = "LinKSTextBox"
        Me.LinKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.LinKSTextBox.TabIndex = 17
        '
        'KaprKSTextBox
        '
        Me.KaprKSTextBox.BackColor = System.Drawing.Color.White
        Me.KaprKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "KaprKS", True))
        Me.KaprKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KaprKSTextBox.Location = New System.Drawing.Point(125, 80)
        Me.KaprKSTextBox.MaxLength = 5
        Me.KaprKSTextBox.Name = "KaprKSTextBox"
        Me.KaprKSTextBox.Size = New System.Drawing.Size(50, 26)
        Me.KaprKSTextBox.TabIndex = 14
        '
        'DochazkyTextBox
        '
        Me.DochazkyTextBox.BackColor = System.Drawing.Color.White
        Me.DochazkyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Dochazky", True))
        Me.DochazkyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DochazkyTextBox.Location = New System.Drawing.Point(733, 25)
        Me.DochazkyTextBox.MaxLength = 3
        Me.DochazkyTextBox.Name = "DochazkyTextBox"
        Me.DochazkyTextBox.Size = New System.Drawing.Size(38, 26)
        Me.DochazkyTextBox.TabIndex = 10
        '
        'PodrevirTextBox
        '
        Me.PodrevirTextBox.BackColor = System.Drawing.Color.White
        Me.PodrevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Podrevir", True))
        Me.PodrevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodrevirTextBox.Location = New System.Drawing.Point(542, 25)
        Me.PodrevirTextBox.MaxLength = 3
        Me.PodrevirTextBox.Name = "PodrevirTextBox"
        Me.PodrevirTextBox.Size = New System.Drawing.Size(38, 26)
        Me.PodrevirTextBox.TabIndex = 8
        '
        'RevirTextBox
        '
        Me.RevirTextBox.BackColor = System.Drawing.Color.White
        Me.RevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Revir", True))
        Me.RevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirTextBox.Location = New System.Drawing.Point(327, 25)
        Me.RevirTextBox.MaxLength = 6
        Me.RevirTextBox.Name = "RevirTextBox"
        Me.RevirTextBox.Size = New System.Drawing.Size(66, 26)
        Me.RevirTextBox.TabIndex = 6
        '
        'KuponTextBox
        '
        Me.KuponTextBox.BackColor = System.Drawing.Color.White
        Me.KuponTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ulovky2014BindingSource, "Kupon", True))
        Me.KuponTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KuponTextBox.Location = New System.Drawing.Point(82, 25)
        Me.KuponTextBox.MaxLength = 12
        Me.KuponTextBox.Name = "KuponTextBox"
        Me.KuponTextBox.Size = New System.Drawing.Size(126, 26)
        Me.KuponTextBox.TabIndex = 4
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
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(303, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Zavřít"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'UlovkyDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(819, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Ulovky2014DataGridView)
        Me.Controls.Add(Me.Ulovky2014BindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "UlovkyDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Úlovky"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ulovky2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ulovky2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ulovky2014BindingNavigator.ResumeLayout(False)
        Me.Ulovky2014BindingNavigator.PerformLayout()
        CType(Me.Ulovky2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
