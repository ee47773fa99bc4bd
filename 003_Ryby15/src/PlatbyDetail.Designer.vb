<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlatbyDetail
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
        Dim DatumLabel As System.Windows.Forms.Label
        Dim TextLabel As System.Windows.Forms.Label
        Dim CastkaPrijemLabel As System.Windows.Forms.Label
        Dim CastkaVydejLabel As System.Windows.Forms.Label
        Dim DokladLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlatbyDetail))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.Platby2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Platby2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager()
        Me.Platby2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Platby2014BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Platby2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextPopis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hotovost = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextPopisLabel1 = New System.Windows.Forms.Label()
        Me.CastkaVydejTextBox = New System.Windows.Forms.TextBox()
        Me.CastkaPrijemTextBox = New System.Windows.Forms.TextBox()
        Me.DokladTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HotovostCheckBox = New System.Windows.Forms.CheckBox()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        Me.Platby2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2015TableAdapter()
        Me.Platby2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2016TableAdapter()
        Me.Platby2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2017TableAdapter()
        Me.Platby2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2018TableAdapter()
        Me.Platby2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2019TableAdapter()
        Me.Platby2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Platby2020TableAdapter()
        Me.Button4 = New System.Windows.Forms.Button()
        DatumLabel = New System.Windows.Forms.Label()
        TextLabel = New System.Windows.Forms.Label()
        CastkaPrijemLabel = New System.Windows.Forms.Label()
        CastkaVydejLabel = New System.Windows.Forms.Label()
        DokladLabel = New System.Windows.Forms.Label()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Platby2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Platby2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Platby2014BindingNavigator.SuspendLayout()
        CType(Me.Platby2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DatumLabel
        '
        DatumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumLabel.Location = New System.Drawing.Point(20, 21)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(78, 20)
        DatumLabel.TabIndex = 2
        DatumLabel.Text = "Datum"
        '
        'TextLabel
        '
        TextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TextLabel.Location = New System.Drawing.Point(20, 51)
        TextLabel.Name = "TextLabel"
        TextLabel.Size = New System.Drawing.Size(43, 20)
        TextLabel.TabIndex = 6
        TextLabel.Text = "Text"
        '
        'CastkaPrijemLabel
        '
        CastkaPrijemLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CastkaPrijemLabel.Location = New System.Drawing.Point(20, 81)
        CastkaPrijemLabel.Name = "CastkaPrijemLabel"
        CastkaPrijemLabel.Size = New System.Drawing.Size(110, 20)
        CastkaPrijemLabel.TabIndex = 9
        CastkaPrijemLabel.Text = "Částka příjem"
        '
        'CastkaVydejLabel
        '
        CastkaVydejLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CastkaVydejLabel.Location = New System.Drawing.Point(20, 111)
        CastkaVydejLabel.Name = "CastkaVydejLabel"
        CastkaVydejLabel.Size = New System.Drawing.Size(106, 20)
        CastkaVydejLabel.TabIndex = 11
        CastkaVydejLabel.Text = "Částka výdej"
        '
        'DokladLabel
        '
        DokladLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DokladLabel.Location = New System.Drawing.Point(20, 141)
        DokladLabel.Name = "DokladLabel"
        DokladLabel.Size = New System.Drawing.Size(123, 20)
        DokladLabel.TabIndex = 14
        DokladLabel.Text = "Číslo dokladu"
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Platby2014BindingSource
        '
        Me.Platby2014BindingSource.DataMember = "Platby2014"
        Me.Platby2014BindingSource.DataSource = Me.KartyClenuDataSet
        '
        'Platby2014TableAdapter
        '
        Me.Platby2014TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Platby2014TableAdapter = Me.Platby2014TableAdapter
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
        Me.TableAdapterManager.Ulovky2014TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2015TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2016TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2017TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2018TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2019TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2020TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VyznamenaniTableAdapter = Nothing
        '
        'Platby2014BindingNavigator
        '
        Me.Platby2014BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Platby2014BindingNavigator.BindingSource = Me.Platby2014BindingSource
        Me.Platby2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Platby2014BindingNavigator.DeleteItem = Nothing
        Me.Platby2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Platby2014BindingNavigatorSaveItem})
        Me.Platby2014BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Platby2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Platby2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Platby2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Platby2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Platby2014BindingNavigator.Name = "Platby2014BindingNavigator"
        Me.Platby2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Platby2014BindingNavigator.Size = New System.Drawing.Size(715, 25)
        Me.Platby2014BindingNavigator.TabIndex = 0
        Me.Platby2014BindingNavigator.Text = "BindingNavigator1"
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
        'Platby2014BindingNavigatorSaveItem
        '
        Me.Platby2014BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Platby2014BindingNavigatorSaveItem.Image = CType(resources.GetObject("Platby2014BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Platby2014BindingNavigatorSaveItem.Name = "Platby2014BindingNavigatorSaveItem"
        Me.Platby2014BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Platby2014BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Platby2014DataGridView
        '
        Me.Platby2014DataGridView.AllowUserToAddRows = False
        Me.Platby2014DataGridView.AutoGenerateColumns = False
        Me.Platby2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Platby2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.TextPopis, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Hotovost})
        Me.Platby2014DataGridView.DataSource = Me.Platby2014BindingSource
        Me.Platby2014DataGridView.Location = New System.Drawing.Point(12, 207)
        Me.Platby2014DataGridView.Name = "Platby2014DataGridView"
        Me.Platby2014DataGridView.ReadOnly = True
        Me.Platby2014DataGridView.Size = New System.Drawing.Size(691, 239)
        Me.Platby2014DataGridView.TabIndex = 16
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 110
        '
        'TextPopis
        '
        Me.TextPopis.DataPropertyName = "TextPopis"
        Me.TextPopis.HeaderText = "Text - Popis"
        Me.TextPopis.Name = "TextPopis"
        Me.TextPopis.ReadOnly = True
        Me.TextPopis.Width = 240
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CastkaPrijem"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Příjem"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 95
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CastkaVydej"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Výdej"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 95
        '
        'Hotovost
        '
        Me.Hotovost.DataPropertyName = "Hotovost"
        Me.Hotovost.HeaderText = "Převodem"
        Me.Hotovost.Name = "Hotovost"
        Me.Hotovost.ReadOnly = True
        Me.Hotovost.Width = 90
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextPopisLabel1)
        Me.GroupBox1.Controls.Add(Me.CastkaVydejTextBox)
        Me.GroupBox1.Controls.Add(Me.CastkaPrijemTextBox)
        Me.GroupBox1.Controls.Add(DokladLabel)
        Me.GroupBox1.Controls.Add(Me.DokladTextBox)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.HotovostCheckBox)
        Me.GroupBox1.Controls.Add(CastkaVydejLabel)
        Me.GroupBox1.Controls.Add(CastkaPrijemLabel)
        Me.GroupBox1.Controls.Add(TextLabel)
        Me.GroupBox1.Controls.Add(DatumLabel)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(691, 175)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Platba"
        '
        'TextPopisLabel1
        '
        Me.TextPopisLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextPopisLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "TextPopis", True))
        Me.TextPopisLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextPopisLabel1.Location = New System.Drawing.Point(149, 51)
        Me.TextPopisLabel1.Name = "TextPopisLabel1"
        Me.TextPopisLabel1.Size = New System.Drawing.Size(291, 26)
        Me.TextPopisLabel1.TabIndex = 7
        Me.TextPopisLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CastkaVydejTextBox
        '
        Me.CastkaVydejTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "CastkaVydej", True))
        Me.CastkaVydejTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CastkaVydejTextBox.Location = New System.Drawing.Point(149, 111)
        Me.CastkaVydejTextBox.MaxLength = 10
        Me.CastkaVydejTextBox.Name = "CastkaVydejTextBox"
        Me.CastkaVydejTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CastkaVydejTextBox.TabIndex = 12
        '
        'CastkaPrijemTextBox
        '
        Me.CastkaPrijemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "CastkaPrijem", True))
        Me.CastkaPrijemTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CastkaPrijemTextBox.Location = New System.Drawing.Point(149, 81)
        Me.CastkaPrijemTextBox.MaxLength = 10
        Me.CastkaPrijemTextBox.Name = "CastkaPrijemTextBox"
        Me.CastkaPrijemTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CastkaPrijemTextBox.TabIndex = 10
        '
        'DokladTextBox
        '
        Me.DokladTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "Doklad", True))
        Me.DokladTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DokladTextBox.Location = New System.Drawing.Point(149, 141)
        Me.DokladTextBox.MaxLength = 10
        Me.DokladTextBox.Name = "DokladTextBox"
        Me.DokladTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DokladTextBox.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(458, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(199, 28)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Načíst z číselníku plateb"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(565, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 28)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Včera"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(458, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Dnes"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'HotovostCheckBox
        '
        Me.HotovostCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Platby2014BindingSource, "Hotovost", True))
        Me.HotovostCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HotovostCheckBox.ForeColor = System.Drawing.Color.Red
        Me.HotovostCheckBox.Location = New System.Drawing.Point(265, 96)
        Me.HotovostCheckBox.Name = "HotovostCheckBox"
        Me.HotovostCheckBox.Size = New System.Drawing.Size(175, 24)
        Me.HotovostCheckBox.TabIndex = 13
        Me.HotovostCheckBox.Text = "Placeno převodem"
        Me.HotovostCheckBox.UseVisualStyleBackColor = True
        '
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(149, 21)
        Me.DatumTextBox.MaxLength = 10
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 3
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
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.Location = New System.Drawing.Point(256, 140)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(401, 28)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Vytisknout platební doklad plateb tohoto č. dokladu"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PlatbyDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 457)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Platby2014DataGridView)
        Me.Controls.Add(Me.Platby2014BindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "PlatbyDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Platby"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Platby2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Platby2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Platby2014BindingNavigator.ResumeLayout(False)
        Me.Platby2014BindingNavigator.PerformLayout()
        CType(Me.Platby2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents Platby2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Platby2014TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Platby2014TableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Platby2014BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Platby2014BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Platby2014DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HotovostCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Platby2015TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Platby2015TableAdapter
    Friend WithEvents Platby2016TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Platby2016TableAdapter
    Friend WithEvents Platby2017TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Platby2017TableAdapter
    Friend WithEvents Platby2018TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Platby2018TableAdapter
    Friend WithEvents Platby2019TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Platby2019TableAdapter
    Friend WithEvents Platby2020TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Platby2020TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DokladTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CastkaVydejTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CastkaPrijemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextPopisLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextPopis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hotovost As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
