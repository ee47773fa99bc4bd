<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaznamyMajetku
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NazevLabel As System.Windows.Forms.Label
        Dim DatumPorizeniLabel As System.Windows.Forms.Label
        Dim SkupinaLabel As System.Windows.Forms.Label
        Dim OsobaLabel As System.Windows.Forms.Label
        Dim MistoLabel As System.Windows.Forms.Label
        Dim InventarniCisloLabel As System.Windows.Forms.Label
        Dim KusuLabel As System.Windows.Forms.Label
        Dim CenaZaJednotkuLabel As System.Windows.Forms.Label
        Dim JednotkaLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaznamyMajetku))
        Me.MajetekDataSet = New Ryby15.MajetekDataSet()
        Me.MajetekBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MajetekTableAdapter = New Ryby15.MajetekDataSetTableAdapters.MajetekTableAdapter()
        Me.TableAdapterManager = New Ryby15.MajetekDataSetTableAdapters.TableAdapterManager()
        Me.MajetekBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MajetekBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MajetekDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MernáJednotkaComboBox = New System.Windows.Forms.ComboBox()
        Me.OsobaComboBox = New System.Windows.Forms.ComboBox()
        Me.MistoComboBox = New System.Windows.Forms.ComboBox()
        Me.CenaZaJednotkuTextBox = New System.Windows.Forms.TextBox()
        Me.KusuTextBox = New System.Windows.Forms.TextBox()
        Me.DatumPorizeniTextBox = New System.Windows.Forms.TextBox()
        Me.SkupinaComboBox = New System.Windows.Forms.ComboBox()
        Me.InventarniCisloTextBox = New System.Windows.Forms.TextBox()
        Me.NazevTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxNajdiCislo = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNajdiNazev = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZavřiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        NazevLabel = New System.Windows.Forms.Label()
        InventarniCisloLabel = New System.Windows.Forms.Label()
        SkupinaLabel = New System.Windows.Forms.Label()
        DatumPorizeniLabel = New System.Windows.Forms.Label()
        KusuLabel = New System.Windows.Forms.Label()
        JednotkaLabel = New System.Windows.Forms.Label()
        CenaZaJednotkuLabel = New System.Windows.Forms.Label()
        MistoLabel = New System.Windows.Forms.Label()
        OsobaLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.MajetekDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MajetekBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MajetekBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MajetekBindingNavigator.SuspendLayout()
        CType(Me.MajetekDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NazevLabel
        '
        NazevLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        NazevLabel.Location = New System.Drawing.Point(21, 22)
        NazevLabel.Name = "NazevLabel"
        NazevLabel.Size = New System.Drawing.Size(63, 20)
        NazevLabel.TabIndex = 7
        NazevLabel.Text = "Název"
        '
        'InventarniCisloLabel
        '
        InventarniCisloLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        InventarniCisloLabel.Location = New System.Drawing.Point(354, 22)
        InventarniCisloLabel.Name = "InventarniCisloLabel"
        InventarniCisloLabel.Size = New System.Drawing.Size(119, 20)
        InventarniCisloLabel.TabIndex = 9
        InventarniCisloLabel.Text = "Inventární číslo"
        '
        'SkupinaLabel
        '
        SkupinaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        SkupinaLabel.Location = New System.Drawing.Point(354, 52)
        SkupinaLabel.Name = "SkupinaLabel"
        SkupinaLabel.Size = New System.Drawing.Size(130, 20)
        SkupinaLabel.TabIndex = 13
        SkupinaLabel.Text = "Skupina majetku"
        '
        'DatumPorizeniLabel
        '
        DatumPorizeniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumPorizeniLabel.Location = New System.Drawing.Point(354, 82)
        DatumPorizeniLabel.Name = "DatumPorizeniLabel"
        DatumPorizeniLabel.Size = New System.Drawing.Size(130, 20)
        DatumPorizeniLabel.TabIndex = 17
        DatumPorizeniLabel.Text = "Datum pořízení"
        '
        'KusuLabel
        '
        KusuLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KusuLabel.Location = New System.Drawing.Point(21, 112)
        KusuLabel.Name = "KusuLabel"
        KusuLabel.Size = New System.Drawing.Size(54, 20)
        KusuLabel.TabIndex = 19
        KusuLabel.Text = "Počet"
        '
        'JednotkaLabel
        '
        JednotkaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        JednotkaLabel.Location = New System.Drawing.Point(236, 112)
        JednotkaLabel.Name = "MernáJednotkaLabel"
        JednotkaLabel.Size = New System.Drawing.Size(84, 20)
        JednotkaLabel.TabIndex = 21
        JednotkaLabel.Text = "Jednotka"
        '
        'CenaZaJednotkuLabel
        '
        CenaZaJednotkuLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CenaZaJednotkuLabel.Location = New System.Drawing.Point(453, 112)
        CenaZaJednotkuLabel.Name = "CenaZaJednotkuLabel"
        CenaZaJednotkuLabel.Size = New System.Drawing.Size(140, 20)
        CenaZaJednotkuLabel.TabIndex = 23
        CenaZaJednotkuLabel.Text = "Cena za jednotku"
        '
        'MistoLabel
        '
        MistoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        MistoLabel.Location = New System.Drawing.Point(21, 52)
        MistoLabel.Name = "MistoLabel"
        MistoLabel.Size = New System.Drawing.Size(78, 20)
        MistoLabel.TabIndex = 11
        MistoLabel.Text = "Umístění"
        '
        'OsobaLabel
        '
        OsobaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OsobaLabel.Location = New System.Drawing.Point(21, 82)
        OsobaLabel.Name = "OsobaLabel"
        OsobaLabel.Size = New System.Drawing.Size(93, 20)
        OsobaLabel.TabIndex = 15
        OsobaLabel.Text = "Odpovídá"
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Linen
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label2.Location = New System.Drawing.Point(452, 29)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(71, 20)
        Label2.TabIndex = 4
        Label2.Text = "inv. číslo"
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label1.Location = New System.Drawing.Point(452, 4)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(59, 20)
        Label1.TabIndex = 2
        Label1.Text = "název"
        '
        'MajetekDataSet
        '
        Me.MajetekDataSet.DataSetName = "MajetekDataSet"
        Me.MajetekDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MajetekBindingSource
        '
        Me.MajetekBindingSource.DataMember = "Majetek"
        Me.MajetekBindingSource.DataSource = Me.MajetekDataSet
        '
        'MajetekTableAdapter
        '
        Me.MajetekTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MajetekTableAdapter = Me.MajetekTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.MajetekDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MajetekBindingNavigator
        '
        Me.MajetekBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MajetekBindingNavigator.BackColor = System.Drawing.Color.Linen
        Me.MajetekBindingNavigator.BindingSource = Me.MajetekBindingSource
        Me.MajetekBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MajetekBindingNavigator.DeleteItem = Nothing
        Me.MajetekBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MajetekBindingNavigatorSaveItem})
        Me.MajetekBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.MajetekBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MajetekBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MajetekBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MajetekBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MajetekBindingNavigator.Name = "MajetekBindingNavigator"
        Me.MajetekBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MajetekBindingNavigator.Size = New System.Drawing.Size(728, 25)
        Me.MajetekBindingNavigator.TabIndex = 1
        Me.MajetekBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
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
        'MajetekBindingNavigatorSaveItem
        '
        Me.MajetekBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MajetekBindingNavigatorSaveItem.Image = CType(resources.GetObject("MajetekBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MajetekBindingNavigatorSaveItem.Name = "MajetekBindingNavigatorSaveItem"
        Me.MajetekBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MajetekBindingNavigatorSaveItem.Text = "Save Data"
        '
        'MajetekDataGridView
        '
        Me.MajetekDataGridView.AllowUserToAddRows = False
        Me.MajetekDataGridView.AutoGenerateColumns = False
        Me.MajetekDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MajetekDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn9})
        Me.MajetekDataGridView.DataSource = Me.MajetekBindingSource
        Me.MajetekDataGridView.Location = New System.Drawing.Point(12, 215)
        Me.MajetekDataGridView.Name = "MajetekDataGridView"
        Me.MajetekDataGridView.ReadOnly = True
        Me.MajetekDataGridView.Size = New System.Drawing.Size(704, 241)
        Me.MajetekDataGridView.TabIndex = 25
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "InventarniCislo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Invent.číslo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 160
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nazev"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Název"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 160
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Skupina"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Skupina"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 160
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Misto"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Místo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 160
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MernáJednotkaComboBox)
        Me.GroupBox1.Controls.Add(OsobaLabel)
        Me.GroupBox1.Controls.Add(Me.OsobaComboBox)
        Me.GroupBox1.Controls.Add(MistoLabel)
        Me.GroupBox1.Controls.Add(Me.MistoComboBox)
        Me.GroupBox1.Controls.Add(CenaZaJednotkuLabel)
        Me.GroupBox1.Controls.Add(Me.CenaZaJednotkuTextBox)
        Me.GroupBox1.Controls.Add(JednotkaLabel)
        Me.GroupBox1.Controls.Add(KusuLabel)
        Me.GroupBox1.Controls.Add(Me.KusuTextBox)
        Me.GroupBox1.Controls.Add(DatumPorizeniLabel)
        Me.GroupBox1.Controls.Add(Me.DatumPorizeniTextBox)
        Me.GroupBox1.Controls.Add(SkupinaLabel)
        Me.GroupBox1.Controls.Add(Me.SkupinaComboBox)
        Me.GroupBox1.Controls.Add(InventarniCisloLabel)
        Me.GroupBox1.Controls.Add(Me.InventarniCisloTextBox)
        Me.GroupBox1.Controls.Add(NazevLabel)
        Me.GroupBox1.Controls.Add(Me.NazevTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(704, 145)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Karta majetku "
        '
        'MernáJednotkaComboBox
        '
        Me.MernáJednotkaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "MernáJednotka", True))
        Me.MernáJednotkaComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MernáJednotkaComboBox.FormattingEnabled = True
        Me.MernáJednotkaComboBox.Items.AddRange(New Object() {"ks", "kg", "q", "l", "hl", "m", "m2"})
        Me.MernáJednotkaComboBox.Location = New System.Drawing.Point(326, 112)
        Me.MernáJednotkaComboBox.Name = "MernáJednotkaComboBox"
        Me.MernáJednotkaComboBox.Size = New System.Drawing.Size(89, 28)
        Me.MernáJednotkaComboBox.TabIndex = 22
        '
        'OsobaComboBox
        '
        Me.OsobaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "Osoba", True))
        Me.OsobaComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OsobaComboBox.FormattingEnabled = True
        Me.OsobaComboBox.ItemHeight = 20
        Me.OsobaComboBox.Location = New System.Drawing.Point(134, 82)
        Me.OsobaComboBox.Name = "OsobaComboBox"
        Me.OsobaComboBox.Size = New System.Drawing.Size(192, 28)
        Me.OsobaComboBox.TabIndex = 16
        '
        'MistoComboBox
        '
        Me.MistoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "Misto", True))
        Me.MistoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MistoComboBox.FormattingEnabled = True
        Me.MistoComboBox.Location = New System.Drawing.Point(134, 51)
        Me.MistoComboBox.Name = "MistoComboBox"
        Me.MistoComboBox.Size = New System.Drawing.Size(192, 28)
        Me.MistoComboBox.TabIndex = 12
        '
        'CenaZaJednotkuTextBox
        '
        Me.CenaZaJednotkuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "CenaZaJednotku", True))
        Me.CenaZaJednotkuTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CenaZaJednotkuTextBox.Location = New System.Drawing.Point(599, 112)
        Me.CenaZaJednotkuTextBox.Name = "CenaZaJednotkuTextBox"
        Me.CenaZaJednotkuTextBox.Size = New System.Drawing.Size(83, 26)
        Me.CenaZaJednotkuTextBox.TabIndex = 24
        '
        'KusuTextBox
        '
        Me.KusuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "Kusu", True))
        Me.KusuTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KusuTextBox.Location = New System.Drawing.Point(134, 112)
        Me.KusuTextBox.MaxLength = 6
        Me.KusuTextBox.Name = "KusuTextBox"
        Me.KusuTextBox.Size = New System.Drawing.Size(63, 26)
        Me.KusuTextBox.TabIndex = 20
        '
        'DatumPorizeniTextBox
        '
        Me.DatumPorizeniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "DatumPorizeni", True))
        Me.DatumPorizeniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumPorizeniTextBox.Location = New System.Drawing.Point(490, 82)
        Me.DatumPorizeniTextBox.MaxLength = 10
        Me.DatumPorizeniTextBox.Name = "DatumPorizeniTextBox"
        Me.DatumPorizeniTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumPorizeniTextBox.TabIndex = 18
        '
        'SkupinaComboBox
        '
        Me.SkupinaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "Skupina", True))
        Me.SkupinaComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SkupinaComboBox.FormattingEnabled = True
        Me.SkupinaComboBox.Location = New System.Drawing.Point(490, 51)
        Me.SkupinaComboBox.Name = "SkupinaComboBox"
        Me.SkupinaComboBox.Size = New System.Drawing.Size(192, 28)
        Me.SkupinaComboBox.TabIndex = 14
        '
        'InventarniCisloTextBox
        '
        Me.InventarniCisloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "InventarniCislo", True))
        Me.InventarniCisloTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InventarniCisloTextBox.Location = New System.Drawing.Point(490, 22)
        Me.InventarniCisloTextBox.Name = "InventarniCisloTextBox"
        Me.InventarniCisloTextBox.Size = New System.Drawing.Size(192, 26)
        Me.InventarniCisloTextBox.TabIndex = 10
        '
        'NazevTextBox
        '
        Me.NazevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MajetekBindingSource, "Nazev", True))
        Me.NazevTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NazevTextBox.Location = New System.Drawing.Point(134, 22)
        Me.NazevTextBox.MaxLength = 20
        Me.NazevTextBox.Name = "NazevTextBox"
        Me.NazevTextBox.Size = New System.Drawing.Size(192, 26)
        Me.NazevTextBox.TabIndex = 8
        '
        'ComboBoxNajdiCislo
        '
        Me.ComboBoxNajdiCislo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBoxNajdiCislo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxNajdiCislo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBoxNajdiCislo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxNajdiCislo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxNajdiCislo.FormattingEnabled = True
        Me.ComboBoxNajdiCislo.Location = New System.Drawing.Point(523, 27)
        Me.ComboBoxNajdiCislo.Name = "ComboBoxNajdiCislo"
        Me.ComboBoxNajdiCislo.Size = New System.Drawing.Size(192, 24)
        Me.ComboBoxNajdiCislo.TabIndex = 5
        '
        'ComboBoxNajdiNazev
        '
        Me.ComboBoxNajdiNazev.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBoxNajdiNazev.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxNajdiNazev.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBoxNajdiNazev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxNajdiNazev.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxNajdiNazev.FormattingEnabled = True
        Me.ComboBoxNajdiNazev.Location = New System.Drawing.Point(523, 2)
        Me.ComboBoxNajdiNazev.Name = "ComboBoxNajdiNazev"
        Me.ComboBoxNajdiNazev.Size = New System.Drawing.Size(192, 24)
        Me.ComboBoxNajdiNazev.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrToolStripMenuItem, Me.ZavřiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(728, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FiltrToolStripMenuItem
        '
        Me.FiltrToolStripMenuItem.Name = "FiltrToolStripMenuItem"
        Me.FiltrToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FiltrToolStripMenuItem.Text = "Filtr"
        '
        'ZavřiToolStripMenuItem
        '
        Me.ZavřiToolStripMenuItem.Name = "ZavřiToolStripMenuItem"
        Me.ZavřiToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.ZavřiToolStripMenuItem.Text = "Zavři"
        '
        'ZaznamyMajetku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 468)
        Me.Controls.Add(Me.ComboBoxNajdiCislo)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBoxNajdiNazev)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.MajetekDataGridView)
        Me.Controls.Add(Me.MajetekBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ZaznamyMajetku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznamy majetku"
        CType(Me.MajetekDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MajetekBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MajetekBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MajetekBindingNavigator.ResumeLayout(False)
        Me.MajetekBindingNavigator.PerformLayout()
        CType(Me.MajetekDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MajetekDataSet As Ryby15.MajetekDataSet
    Friend WithEvents MajetekBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MajetekTableAdapter As Ryby15.MajetekDataSetTableAdapters.MajetekTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.MajetekDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MajetekBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MajetekBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MajetekDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MernáJednotkaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OsobaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MistoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CenaZaJednotkuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KusuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumPorizeniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SkupinaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InventarniCisloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazevTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNajdiCislo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxNajdiNazev As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FiltrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZavřiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
