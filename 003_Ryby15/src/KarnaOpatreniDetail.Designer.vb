<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KarnaOpatreniDetail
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
        Dim OrganLabel As System.Windows.Forms.Label
        Dim OpatreniLabel As System.Windows.Forms.Label
        Dim OdkladLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim DuvodLabel As System.Windows.Forms.Label
        Dim PlatiDoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KarnaOpatreniDetail))
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.KarnaOpatreniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KarnaOpatreniTableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.KarnaOpatreniTableAdapter()
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager()
        Me.KarnaOpatreniBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.KarnaOpatreniBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.KarnaOpatreniDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PlatiDoTextBox = New System.Windows.Forms.TextBox()
        Me.DuvodTextBox = New System.Windows.Forms.TextBox()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        Me.OdkladTextBox = New System.Windows.Forms.TextBox()
        Me.OpatreniTextBox = New System.Windows.Forms.TextBox()
        Me.OrganTextBox = New System.Windows.Forms.TextBox()
        OrganLabel = New System.Windows.Forms.Label()
        OpatreniLabel = New System.Windows.Forms.Label()
        OdkladLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        DuvodLabel = New System.Windows.Forms.Label()
        PlatiDoLabel = New System.Windows.Forms.Label()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KarnaOpatreniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KarnaOpatreniBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KarnaOpatreniBindingNavigator.SuspendLayout()
        CType(Me.KarnaOpatreniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OrganLabel
        '
        OrganLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OrganLabel.Location = New System.Drawing.Point(18, 142)
        OrganLabel.Name = "OrganLabel"
        OrganLabel.Size = New System.Drawing.Size(125, 20)
        OrganLabel.TabIndex = 11
        OrganLabel.Text = "Orgán ČRS"
        '
        'OpatreniLabel
        '
        OpatreniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OpatreniLabel.Location = New System.Drawing.Point(18, 52)
        OpatreniLabel.Name = "OpatreniLabel"
        OpatreniLabel.Size = New System.Drawing.Size(83, 20)
        OpatreniLabel.TabIndex = 4
        OpatreniLabel.Text = "Opatření"
        '
        'OdkladLabel
        '
        OdkladLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OdkladLabel.Location = New System.Drawing.Point(18, 82)
        OdkladLabel.Name = "OdkladLabel"
        OdkladLabel.Size = New System.Drawing.Size(70, 20)
        OdkladLabel.TabIndex = 6
        OdkladLabel.Text = "Odklad"
        '
        'DatumLabel
        '
        DatumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumLabel.Location = New System.Drawing.Point(18, 22)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(67, 20)
        DatumLabel.TabIndex = 2
        DatumLabel.Text = "Datum"
        '
        'DuvodLabel
        '
        DuvodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DuvodLabel.Location = New System.Drawing.Point(18, 172)
        DuvodLabel.Name = "DuvodLabel"
        DuvodLabel.Size = New System.Drawing.Size(65, 20)
        DuvodLabel.TabIndex = 13
        DuvodLabel.Text = "Důvod"
        '
        'PlatiDoLabel
        '
        PlatiDoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatiDoLabel.Location = New System.Drawing.Point(18, 112)
        PlatiDoLabel.Name = "PlatiDoLabel"
        PlatiDoLabel.Size = New System.Drawing.Size(77, 20)
        PlatiDoLabel.TabIndex = 9
        PlatiDoLabel.Text = "Platí do"
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KarnaOpatreniBindingSource
        '
        Me.KarnaOpatreniBindingSource.DataMember = "KarnaOpatreni"
        Me.KarnaOpatreniBindingSource.DataSource = Me.KartyClenuDataSet
        '
        'KarnaOpatreniTableAdapter
        '
        Me.KarnaOpatreniTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.KarnaOpatreniTableAdapter = Me.KarnaOpatreniTableAdapter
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
        'KarnaOpatreniBindingNavigator
        '
        Me.KarnaOpatreniBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KarnaOpatreniBindingNavigator.BindingSource = Me.KarnaOpatreniBindingSource
        Me.KarnaOpatreniBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KarnaOpatreniBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.KarnaOpatreniBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.KarnaOpatreniBindingNavigatorSaveItem})
        Me.KarnaOpatreniBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.KarnaOpatreniBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KarnaOpatreniBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KarnaOpatreniBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KarnaOpatreniBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KarnaOpatreniBindingNavigator.Name = "KarnaOpatreniBindingNavigator"
        Me.KarnaOpatreniBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KarnaOpatreniBindingNavigator.Size = New System.Drawing.Size(707, 25)
        Me.KarnaOpatreniBindingNavigator.TabIndex = 0
        Me.KarnaOpatreniBindingNavigator.Text = "BindingNavigator1"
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
        'KarnaOpatreniBindingNavigatorSaveItem
        '
        Me.KarnaOpatreniBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KarnaOpatreniBindingNavigatorSaveItem.Image = CType(resources.GetObject("KarnaOpatreniBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.KarnaOpatreniBindingNavigatorSaveItem.Name = "KarnaOpatreniBindingNavigatorSaveItem"
        Me.KarnaOpatreniBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.KarnaOpatreniBindingNavigatorSaveItem.Text = "Save Data"
        '
        'KarnaOpatreniDataGridView
        '
        Me.KarnaOpatreniDataGridView.AllowUserToAddRows = False
        Me.KarnaOpatreniDataGridView.AutoGenerateColumns = False
        Me.KarnaOpatreniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KarnaOpatreniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn4})
        Me.KarnaOpatreniDataGridView.DataSource = Me.KarnaOpatreniBindingSource
        Me.KarnaOpatreniDataGridView.Location = New System.Drawing.Point(12, 317)
        Me.KarnaOpatreniDataGridView.Name = "KarnaOpatreniDataGridView"
        Me.KarnaOpatreniDataGridView.ReadOnly = True
        Me.KarnaOpatreniDataGridView.Size = New System.Drawing.Size(683, 177)
        Me.KarnaOpatreniDataGridView.TabIndex = 15
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Opatreni"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Opatření"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(PlatiDoLabel)
        Me.GroupBox1.Controls.Add(Me.PlatiDoTextBox)
        Me.GroupBox1.Controls.Add(DuvodLabel)
        Me.GroupBox1.Controls.Add(Me.DuvodTextBox)
        Me.GroupBox1.Controls.Add(DatumLabel)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Controls.Add(OdkladLabel)
        Me.GroupBox1.Controls.Add(Me.OdkladTextBox)
        Me.GroupBox1.Controls.Add(OpatreniLabel)
        Me.GroupBox1.Controls.Add(Me.OpatreniTextBox)
        Me.GroupBox1.Controls.Add(OrganLabel)
        Me.GroupBox1.Controls.Add(Me.OrganTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(683, 283)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opatření"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(374, 82)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 26)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "< bez odkladu"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PlatiDoTextBox
        '
        Me.PlatiDoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KarnaOpatreniBindingSource, "PlatiDo", True))
        Me.PlatiDoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatiDoTextBox.Location = New System.Drawing.Point(149, 112)
        Me.PlatiDoTextBox.MaxLength = 10
        Me.PlatiDoTextBox.Name = "PlatiDoTextBox"
        Me.PlatiDoTextBox.Size = New System.Drawing.Size(100, 26)
        Me.PlatiDoTextBox.TabIndex = 10
        '
        'DuvodTextBox
        '
        Me.DuvodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KarnaOpatreniBindingSource, "Duvod", True))
        Me.DuvodTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DuvodTextBox.Location = New System.Drawing.Point(149, 172)
        Me.DuvodTextBox.MaxLength = 250
        Me.DuvodTextBox.Multiline = True
        Me.DuvodTextBox.Name = "DuvodTextBox"
        Me.DuvodTextBox.Size = New System.Drawing.Size(482, 100)
        Me.DuvodTextBox.TabIndex = 14
        '
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KarnaOpatreniBindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(149, 22)
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 3
        '
        'OdkladTextBox
        '
        Me.OdkladTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KarnaOpatreniBindingSource, "Odklad", True))
        Me.OdkladTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OdkladTextBox.Location = New System.Drawing.Point(149, 82)
        Me.OdkladTextBox.Name = "OdkladTextBox"
        Me.OdkladTextBox.Size = New System.Drawing.Size(201, 26)
        Me.OdkladTextBox.TabIndex = 7
        '
        'OpatreniTextBox
        '
        Me.OpatreniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KarnaOpatreniBindingSource, "Opatreni", True))
        Me.OpatreniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OpatreniTextBox.Location = New System.Drawing.Point(149, 52)
        Me.OpatreniTextBox.MaxLength = 50
        Me.OpatreniTextBox.Name = "OpatreniTextBox"
        Me.OpatreniTextBox.Size = New System.Drawing.Size(482, 26)
        Me.OpatreniTextBox.TabIndex = 5
        '
        'OrganTextBox
        '
        Me.OrganTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KarnaOpatreniBindingSource, "Organ", True))
        Me.OrganTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OrganTextBox.Location = New System.Drawing.Point(149, 142)
        Me.OrganTextBox.MaxLength = 30
        Me.OrganTextBox.Name = "OrganTextBox"
        Me.OrganTextBox.Size = New System.Drawing.Size(310, 26)
        Me.OrganTextBox.TabIndex = 12
        '
        'KarnaOpatreniDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 506)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.KarnaOpatreniDataGridView)
        Me.Controls.Add(Me.KarnaOpatreniBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "KarnaOpatreniDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kárná opatření"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KarnaOpatreniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KarnaOpatreniBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KarnaOpatreniBindingNavigator.ResumeLayout(False)
        Me.KarnaOpatreniBindingNavigator.PerformLayout()
        CType(Me.KarnaOpatreniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents KarnaOpatreniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KarnaOpatreniTableAdapter As Ryby15.KartyClenuDataSetTableAdapters.KarnaOpatreniTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KarnaOpatreniBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents KarnaOpatreniBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents KarnaOpatreniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PlatiDoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DuvodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OdkladTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpatreniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrganTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
