<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PovolenkyVydane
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
        Dim DrzitelLabel As System.Windows.Forms.Label
        Dim KuponLabel As System.Windows.Forms.Label
        Dim LegitimaceLabel As System.Windows.Forms.Label
        Dim AdresaLabel As System.Windows.Forms.Label
        Dim DatumNarozeniLabel As System.Windows.Forms.Label
        Dim ListekCisloLabel As System.Windows.Forms.Label
        Dim ListekVydalLabel As System.Windows.Forms.Label
        Dim ListekPlatnostLabel As System.Windows.Forms.Label
        Dim PovolenkuVydalLabel As System.Windows.Forms.Label
        Dim ZMOLabel As System.Windows.Forms.Label
        Dim PlatnostOdLabel As System.Windows.Forms.Label
        Dim PlatnostDoLabel As System.Windows.Forms.Label
        Dim DatumVydaniLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PovolenkyVydane))
        Me.PovolenkyDataSet = New Ryby15.PovolenkyDataSet()
        Me.Povolenky2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Povolenky2014TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.PovolenkyDataSetTableAdapters.TableAdapterManager()
        Me.Povolenky2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Povolenky2014BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Povolenky2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LegitimaceTextBox = New System.Windows.Forms.TextBox()
        Me.DatumVydaniTextBox = New System.Windows.Forms.TextBox()
        Me.PlatnostDoTextBox = New System.Windows.Forms.TextBox()
        Me.PlatnostOdTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListekVydalComboBox = New System.Windows.Forms.ComboBox()
        Me.ListekCisloTextBox = New System.Windows.Forms.TextBox()
        Me.ListekPlatnostTextBox = New System.Windows.Forms.TextBox()
        Me.HostCheckBox = New System.Windows.Forms.CheckBox()
        Me.ZMOTextBox = New System.Windows.Forms.TextBox()
        Me.PovolenkuVydalComboBox = New System.Windows.Forms.ComboBox()
        Me.VracenoCheckBox = New System.Windows.Forms.CheckBox()
        Me.DatumNarozeniTextBox = New System.Windows.Forms.TextBox()
        Me.AdresaTextBox = New System.Windows.Forms.TextBox()
        Me.KuponTextBox = New System.Windows.Forms.TextBox()
        Me.DrzitelTextBox = New System.Windows.Forms.TextBox()
        Me.Povolenky2015TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2015TableAdapter()
        Me.Povolenky2016TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2016TableAdapter()
        Me.Povolenky2017TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2017TableAdapter()
        Me.Povolenky2018TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2018TableAdapter()
        Me.Povolenky2019TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2019TableAdapter()
        Me.Povolenky2020TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2020TableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrHlavníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiltrDetailníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PotiskPovolenkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        DrzitelLabel = New System.Windows.Forms.Label()
        KuponLabel = New System.Windows.Forms.Label()
        LegitimaceLabel = New System.Windows.Forms.Label()
        AdresaLabel = New System.Windows.Forms.Label()
        DatumNarozeniLabel = New System.Windows.Forms.Label()
        ListekCisloLabel = New System.Windows.Forms.Label()
        ListekVydalLabel = New System.Windows.Forms.Label()
        ListekPlatnostLabel = New System.Windows.Forms.Label()
        PovolenkuVydalLabel = New System.Windows.Forms.Label()
        ZMOLabel = New System.Windows.Forms.Label()
        PlatnostOdLabel = New System.Windows.Forms.Label()
        PlatnostDoLabel = New System.Windows.Forms.Label()
        DatumVydaniLabel = New System.Windows.Forms.Label()
        CType(Me.PovolenkyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Povolenky2014BindingNavigator.SuspendLayout()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DrzitelLabel
        '
        DrzitelLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DrzitelLabel.Location = New System.Drawing.Point(16, 51)
        DrzitelLabel.Name = "DrzitelLabel"
        DrzitelLabel.Size = New System.Drawing.Size(66, 20)
        DrzitelLabel.TabIndex = 6
        DrzitelLabel.Text = "Držitel"
        '
        'KuponLabel
        '
        KuponLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KuponLabel.Location = New System.Drawing.Point(16, 23)
        KuponLabel.Name = "KuponLabel"
        KuponLabel.Size = New System.Drawing.Size(106, 20)
        KuponLabel.TabIndex = 2
        KuponLabel.Text = "Číslo kuponu"
        '
        'LegitimaceLabel
        '
        LegitimaceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LegitimaceLabel.Location = New System.Drawing.Point(517, 51)
        LegitimaceLabel.Name = "LegitimaceLabel"
        LegitimaceLabel.Size = New System.Drawing.Size(101, 20)
        LegitimaceLabel.TabIndex = 10
        LegitimaceLabel.Text = "Č.legitimace"
        '
        'AdresaLabel
        '
        AdresaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        AdresaLabel.Location = New System.Drawing.Point(16, 106)
        AdresaLabel.Name = "AdresaLabel"
        AdresaLabel.Size = New System.Drawing.Size(158, 20)
        AdresaLabel.TabIndex = 14
        AdresaLabel.Text = "Trvalé bydliště"
        '
        'DatumNarozeniLabel
        '
        DatumNarozeniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumNarozeniLabel.Location = New System.Drawing.Point(405, 51)
        DatumNarozeniLabel.Name = "DatumNarozeniLabel"
        DatumNarozeniLabel.Size = New System.Drawing.Size(92, 20)
        DatumNarozeniLabel.TabIndex = 8
        DatumNarozeniLabel.Text = "Dat. naroz."
        '
        'ListekCisloLabel
        '
        ListekCisloLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ListekCisloLabel.Location = New System.Drawing.Point(6, 28)
        ListekCisloLabel.Name = "ListekCisloLabel"
        ListekCisloLabel.Size = New System.Drawing.Size(53, 20)
        ListekCisloLabel.TabIndex = 25
        ListekCisloLabel.Text = "Číslo"
        '
        'ListekVydalLabel
        '
        ListekVydalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ListekVydalLabel.Location = New System.Drawing.Point(234, 28)
        ListekVydalLabel.Name = "ListekVydalLabel"
        ListekVydalLabel.Size = New System.Drawing.Size(53, 20)
        ListekVydalLabel.TabIndex = 27
        ListekVydalLabel.Text = "Vydal"
        '
        'ListekPlatnostLabel
        '
        ListekPlatnostLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ListekPlatnostLabel.Location = New System.Drawing.Point(702, 28)
        ListekPlatnostLabel.Name = "ListekPlatnostLabel"
        ListekPlatnostLabel.Size = New System.Drawing.Size(70, 20)
        ListekPlatnostLabel.TabIndex = 29
        ListekPlatnostLabel.Text = "Platí do"
        '
        'PovolenkuVydalLabel
        '
        PovolenkuVydalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PovolenkuVydalLabel.Location = New System.Drawing.Point(583, 106)
        PovolenkuVydalLabel.Name = "PovolenkuVydalLabel"
        PovolenkuVydalLabel.Size = New System.Drawing.Size(145, 20)
        PovolenkuVydalLabel.TabIndex = 16
        PovolenkuVydalLabel.Text = "Povolenku vydal"
        '
        'ZMOLabel
        '
        ZMOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ZMOLabel.Location = New System.Drawing.Point(624, 51)
        ZMOLabel.Name = "ZMOLabel"
        ZMOLabel.Size = New System.Drawing.Size(100, 20)
        ZMOLabel.TabIndex = 12
        ZMOLabel.Text = "Člen MO"
        '
        'PlatnostOdLabel
        '
        PlatnostOdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatnostOdLabel.Location = New System.Drawing.Point(20, 164)
        PlatnostOdLabel.Name = "PlatnostOdLabel"
        PlatnostOdLabel.Size = New System.Drawing.Size(62, 20)
        PlatnostOdLabel.TabIndex = 18
        PlatnostOdLabel.Text = "Platí od"
        '
        'PlatnostDoLabel
        '
        PlatnostDoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatnostDoLabel.Location = New System.Drawing.Point(323, 164)
        PlatnostDoLabel.Name = "PlatnostDoLabel"
        PlatnostDoLabel.Size = New System.Drawing.Size(68, 20)
        PlatnostDoLabel.TabIndex = 20
        PlatnostDoLabel.Text = "Platí do"
        '
        'DatumVydaniLabel
        '
        DatumVydaniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumVydaniLabel.Location = New System.Drawing.Point(626, 164)
        DatumVydaniLabel.Name = "DatumVydaniLabel"
        DatumVydaniLabel.Size = New System.Drawing.Size(174, 20)
        DatumVydaniLabel.TabIndex = 22
        DatumVydaniLabel.Text = "Povolenka vydána dne"
        '
        'PovolenkyDataSet
        '
        Me.PovolenkyDataSet.DataSetName = "PovolenkyDataSet"
        Me.PovolenkyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Povolenky2014BindingSource
        '
        Me.Povolenky2014BindingSource.DataMember = "Povolenky2014"
        Me.Povolenky2014BindingSource.DataSource = Me.PovolenkyDataSet
        '
        'Povolenky2014TableAdapter
        '
        Me.Povolenky2014TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.Povolenky2014TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2015TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2016TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2017TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2018TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2019TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2020TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ryby15.PovolenkyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Povolenky2014BindingNavigator
        '
        Me.Povolenky2014BindingNavigator.AddNewItem = Nothing
        Me.Povolenky2014BindingNavigator.BindingSource = Me.Povolenky2014BindingSource
        Me.Povolenky2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Povolenky2014BindingNavigator.DeleteItem = Nothing
        Me.Povolenky2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Povolenky2014BindingNavigatorSaveItem})
        Me.Povolenky2014BindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.Povolenky2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Povolenky2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Povolenky2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Povolenky2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Povolenky2014BindingNavigator.Name = "Povolenky2014BindingNavigator"
        Me.Povolenky2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Povolenky2014BindingNavigator.Size = New System.Drawing.Size(952, 25)
        Me.Povolenky2014BindingNavigator.TabIndex = 0
        Me.Povolenky2014BindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(56, 23)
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
        'Povolenky2014BindingNavigatorSaveItem
        '
        Me.Povolenky2014BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Povolenky2014BindingNavigatorSaveItem.Image = CType(resources.GetObject("Povolenky2014BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Povolenky2014BindingNavigatorSaveItem.Name = "Povolenky2014BindingNavigatorSaveItem"
        Me.Povolenky2014BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Povolenky2014BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Povolenky2014DataGridView
        '
        Me.Povolenky2014DataGridView.AllowUserToAddRows = False
        Me.Povolenky2014DataGridView.AutoGenerateColumns = False
        Me.Povolenky2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Povolenky2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.Povolenky2014DataGridView.DataSource = Me.Povolenky2014BindingSource
        Me.Povolenky2014DataGridView.Location = New System.Drawing.Point(14, 332)
        Me.Povolenky2014DataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Povolenky2014DataGridView.Name = "Povolenky2014DataGridView"
        Me.Povolenky2014DataGridView.ReadOnly = True
        Me.Povolenky2014DataGridView.Size = New System.Drawing.Size(923, 254)
        Me.Povolenky2014DataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Kupon"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Kupon"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Drzitel"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Držitel"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 260
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PlatnostOd"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Platí od"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 110
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PlatnostDo"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Platí do"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 110
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "DatumVydani"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Vydáno"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 110
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Vraceno"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Vráceno"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 70
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Host"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Host"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 70
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LegitimaceTextBox)
        Me.GroupBox1.Controls.Add(DatumVydaniLabel)
        Me.GroupBox1.Controls.Add(Me.DatumVydaniTextBox)
        Me.GroupBox1.Controls.Add(PlatnostDoLabel)
        Me.GroupBox1.Controls.Add(Me.PlatnostDoTextBox)
        Me.GroupBox1.Controls.Add(PlatnostOdLabel)
        Me.GroupBox1.Controls.Add(Me.PlatnostOdTextBox)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.HostCheckBox)
        Me.GroupBox1.Controls.Add(ZMOLabel)
        Me.GroupBox1.Controls.Add(Me.ZMOTextBox)
        Me.GroupBox1.Controls.Add(PovolenkuVydalLabel)
        Me.GroupBox1.Controls.Add(Me.PovolenkuVydalComboBox)
        Me.GroupBox1.Controls.Add(Me.VracenoCheckBox)
        Me.GroupBox1.Controls.Add(DatumNarozeniLabel)
        Me.GroupBox1.Controls.Add(Me.DatumNarozeniTextBox)
        Me.GroupBox1.Controls.Add(AdresaLabel)
        Me.GroupBox1.Controls.Add(Me.AdresaTextBox)
        Me.GroupBox1.Controls.Add(LegitimaceLabel)
        Me.GroupBox1.Controls.Add(KuponLabel)
        Me.GroupBox1.Controls.Add(Me.KuponTextBox)
        Me.GroupBox1.Controls.Add(DrzitelLabel)
        Me.GroupBox1.Controls.Add(Me.DrzitelTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 54)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(935, 270)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Záznam vydané povolenky "
        '
        'LegitimaceTextBox
        '
        Me.LegitimaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "Legitimace", True))
        Me.LegitimaceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LegitimaceTextBox.Location = New System.Drawing.Point(518, 74)
        Me.LegitimaceTextBox.MaxLength = 9
        Me.LegitimaceTextBox.Name = "LegitimaceTextBox"
        Me.LegitimaceTextBox.Size = New System.Drawing.Size(100, 26)
        Me.LegitimaceTextBox.TabIndex = 11
        '
        'DatumVydaniTextBox
        '
        Me.DatumVydaniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "DatumVydani", True))
        Me.DatumVydaniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumVydaniTextBox.Location = New System.Drawing.Point(806, 164)
        Me.DatumVydaniTextBox.MaxLength = 10
        Me.DatumVydaniTextBox.Name = "DatumVydaniTextBox"
        Me.DatumVydaniTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumVydaniTextBox.TabIndex = 23
        '
        'PlatnostDoTextBox
        '
        Me.PlatnostDoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "PlatnostDo", True))
        Me.PlatnostDoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatnostDoTextBox.Location = New System.Drawing.Point(397, 164)
        Me.PlatnostDoTextBox.MaxLength = 10
        Me.PlatnostDoTextBox.Name = "PlatnostDoTextBox"
        Me.PlatnostDoTextBox.Size = New System.Drawing.Size(100, 26)
        Me.PlatnostDoTextBox.TabIndex = 21
        '
        'PlatnostOdTextBox
        '
        Me.PlatnostOdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "PlatnostOd", True))
        Me.PlatnostOdTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatnostOdTextBox.Location = New System.Drawing.Point(88, 164)
        Me.PlatnostOdTextBox.MaxLength = 10
        Me.PlatnostOdTextBox.Name = "PlatnostOdTextBox"
        Me.PlatnostOdTextBox.Size = New System.Drawing.Size(100, 26)
        Me.PlatnostOdTextBox.TabIndex = 19
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ListekVydalComboBox)
        Me.GroupBox2.Controls.Add(ListekCisloLabel)
        Me.GroupBox2.Controls.Add(Me.ListekCisloTextBox)
        Me.GroupBox2.Controls.Add(ListekVydalLabel)
        Me.GroupBox2.Controls.Add(ListekPlatnostLabel)
        Me.GroupBox2.Controls.Add(Me.ListekPlatnostTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 197)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(895, 64)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Státní rybářský lístek, ke kterému byla povolenka vydána "
        '
        'ListekVydalComboBox
        '
        Me.ListekVydalComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "ListekVydal", True))
        Me.ListekVydalComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListekVydalComboBox.FormattingEnabled = True
        Me.ListekVydalComboBox.Location = New System.Drawing.Point(293, 25)
        Me.ListekVydalComboBox.Name = "ListekVydalComboBox"
        Me.ListekVydalComboBox.Size = New System.Drawing.Size(396, 28)
        Me.ListekVydalComboBox.TabIndex = 28
        '
        'ListekCisloTextBox
        '
        Me.ListekCisloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "ListekCislo", True))
        Me.ListekCisloTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListekCisloTextBox.Location = New System.Drawing.Point(65, 25)
        Me.ListekCisloTextBox.MaxLength = 15
        Me.ListekCisloTextBox.Name = "ListekCisloTextBox"
        Me.ListekCisloTextBox.Size = New System.Drawing.Size(151, 26)
        Me.ListekCisloTextBox.TabIndex = 26
        '
        'ListekPlatnostTextBox
        '
        Me.ListekPlatnostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "ListekPlatnost", True))
        Me.ListekPlatnostTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListekPlatnostTextBox.Location = New System.Drawing.Point(775, 25)
        Me.ListekPlatnostTextBox.MaxLength = 10
        Me.ListekPlatnostTextBox.Name = "ListekPlatnostTextBox"
        Me.ListekPlatnostTextBox.Size = New System.Drawing.Size(100, 26)
        Me.ListekPlatnostTextBox.TabIndex = 30
        '
        'HostCheckBox
        '
        Me.HostCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Povolenky2014BindingSource, "Host", True))
        Me.HostCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HostCheckBox.Location = New System.Drawing.Point(565, 19)
        Me.HostCheckBox.Name = "HostCheckBox"
        Me.HostCheckBox.Size = New System.Drawing.Size(210, 24)
        Me.HostCheckBox.TabIndex = 5
        Me.HostCheckBox.Text = "hostovská povolenka"
        Me.HostCheckBox.UseVisualStyleBackColor = True
        '
        'ZMOTextBox
        '
        Me.ZMOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "ZMO", True))
        Me.ZMOTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZMOTextBox.Location = New System.Drawing.Point(628, 74)
        Me.ZMOTextBox.Name = "ZMOTextBox"
        Me.ZMOTextBox.Size = New System.Drawing.Size(278, 26)
        Me.ZMOTextBox.TabIndex = 13
        '
        'PovolenkuVydalComboBox
        '
        Me.PovolenkuVydalComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "PovolenkuVydal", True))
        Me.PovolenkuVydalComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PovolenkuVydalComboBox.FormattingEnabled = True
        Me.PovolenkuVydalComboBox.Location = New System.Drawing.Point(587, 128)
        Me.PovolenkuVydalComboBox.Name = "PovolenkuVydalComboBox"
        Me.PovolenkuVydalComboBox.Size = New System.Drawing.Size(319, 28)
        Me.PovolenkuVydalComboBox.TabIndex = 17
        '
        'VracenoCheckBox
        '
        Me.VracenoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Povolenky2014BindingSource, "Vraceno", True))
        Me.VracenoCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VracenoCheckBox.Location = New System.Drawing.Point(291, 22)
        Me.VracenoCheckBox.Name = "VracenoCheckBox"
        Me.VracenoCheckBox.Size = New System.Drawing.Size(255, 24)
        Me.VracenoCheckBox.TabIndex = 4
        Me.VracenoCheckBox.Text = "výkaz úlovků a docházek vrácen"
        Me.VracenoCheckBox.UseVisualStyleBackColor = True
        '
        'DatumNarozeniTextBox
        '
        Me.DatumNarozeniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "DatumNarozeni", True))
        Me.DatumNarozeniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumNarozeniTextBox.Location = New System.Drawing.Point(409, 74)
        Me.DatumNarozeniTextBox.MaxLength = 10
        Me.DatumNarozeniTextBox.Name = "DatumNarozeniTextBox"
        Me.DatumNarozeniTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumNarozeniTextBox.TabIndex = 9
        '
        'AdresaTextBox
        '
        Me.AdresaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "Adresa", True))
        Me.AdresaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AdresaTextBox.Location = New System.Drawing.Point(20, 129)
        Me.AdresaTextBox.MaxLength = 60
        Me.AdresaTextBox.Name = "AdresaTextBox"
        Me.AdresaTextBox.Size = New System.Drawing.Size(557, 26)
        Me.AdresaTextBox.TabIndex = 15
        '
        'KuponTextBox
        '
        Me.KuponTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KuponTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "Kupon", True))
        Me.KuponTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KuponTextBox.Location = New System.Drawing.Point(128, 23)
        Me.KuponTextBox.MaxLength = 12
        Me.KuponTextBox.Name = "KuponTextBox"
        Me.KuponTextBox.Size = New System.Drawing.Size(140, 26)
        Me.KuponTextBox.TabIndex = 3
        '
        'DrzitelTextBox
        '
        Me.DrzitelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "Drzitel", True))
        Me.DrzitelTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DrzitelTextBox.Location = New System.Drawing.Point(20, 74)
        Me.DrzitelTextBox.MaxLength = 40
        Me.DrzitelTextBox.Name = "DrzitelTextBox"
        Me.DrzitelTextBox.Size = New System.Drawing.Size(375, 26)
        Me.DrzitelTextBox.TabIndex = 7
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrHlavníToolStripMenuItem, Me.FiltrDetailníToolStripMenuItem, Me.PotiskPovolenkyToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(952, 24)
        Me.MenuStrip1.TabIndex = 33
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FiltrHlavníToolStripMenuItem
        '
        Me.FiltrHlavníToolStripMenuItem.Name = "FiltrHlavníToolStripMenuItem"
        Me.FiltrHlavníToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.FiltrHlavníToolStripMenuItem.Text = "Filtr - hlavní"
        '
        'FiltrDetailníToolStripMenuItem
        '
        Me.FiltrDetailníToolStripMenuItem.Name = "FiltrDetailníToolStripMenuItem"
        Me.FiltrDetailníToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.FiltrDetailníToolStripMenuItem.Text = "Filtr - detailní"
        '
        'PotiskPovolenkyToolStripMenuItem
        '
        Me.PotiskPovolenkyToolStripMenuItem.Name = "PotiskPovolenkyToolStripMenuItem"
        Me.PotiskPovolenkyToolStripMenuItem.Size = New System.Drawing.Size(109, 20)
        Me.PotiskPovolenkyToolStripMenuItem.Text = "Potisk povolenky"
        '
        'PovolenkyVydane
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 606)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Povolenky2014DataGridView)
        Me.Controls.Add(Me.Povolenky2014BindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "PovolenkyVydane"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vydané povolenky"
        CType(Me.PovolenkyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Povolenky2014BindingNavigator.ResumeLayout(False)
        Me.Povolenky2014BindingNavigator.PerformLayout()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PovolenkyDataSet As Ryby15.PovolenkyDataSet
    Friend WithEvents Povolenky2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Povolenky2014TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2014TableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PovolenkyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Povolenky2014BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Povolenky2014BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Povolenky2014DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ZMOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PovolenkuVydalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ListekPlatnostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListekCisloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VracenoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DatumNarozeniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KuponTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrzitelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumVydaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlatnostDoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlatnostOdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListekVydalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HostCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Povolenky2015TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2015TableAdapter
    Friend WithEvents Povolenky2016TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2016TableAdapter
    Friend WithEvents Povolenky2017TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2017TableAdapter
    Friend WithEvents Povolenky2018TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2018TableAdapter
    Friend WithEvents Povolenky2019TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2019TableAdapter
    Friend WithEvents Povolenky2020TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2020TableAdapter
    Friend WithEvents LegitimaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FiltrHlavníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiltrDetailníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PotiskPovolenkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
