<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrigadyDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BrigadyDetail))
        Dim DatumLabel As System.Windows.Forms.Label
        Dim HodinyLabel As System.Windows.Forms.Label
        Dim FormaPlneniLabel As System.Windows.Forms.Label
        Dim MistoLabel As System.Windows.Forms.Label
        Dim PraceLabel As System.Windows.Forms.Label
        Dim KontrolovalLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.Brigady2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Brigady2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager()
        Me.Brigady2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2015TableAdapter()
        Me.Brigady2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2016TableAdapter()
        Me.Brigady2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2017TableAdapter()
        Me.Brigady2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2018TableAdapter()
        Me.Brigady2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2019TableAdapter()
        Me.Brigady2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Brigady2020TableAdapter()
        Me.Brigady2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Brigady2014BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Brigady2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KontrolovalComboBox = New System.Windows.Forms.ComboBox()
        Me.PraceComboBox = New System.Windows.Forms.ComboBox()
        Me.MistoComboBox = New System.Windows.Forms.ComboBox()
        Me.FormaPlneniComboBox = New System.Windows.Forms.ComboBox()
        Me.HodinyTextBox = New System.Windows.Forms.TextBox()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        DatumLabel = New System.Windows.Forms.Label()
        HodinyLabel = New System.Windows.Forms.Label()
        FormaPlneniLabel = New System.Windows.Forms.Label()
        MistoLabel = New System.Windows.Forms.Label()
        PraceLabel = New System.Windows.Forms.Label()
        KontrolovalLabel = New System.Windows.Forms.Label()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brigady2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Brigady2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Brigady2014BindingNavigator.SuspendLayout()
        CType(Me.Brigady2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DatumLabel
        '
        DatumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumLabel.Location = New System.Drawing.Point(24, 25)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(67, 20)
        DatumLabel.TabIndex = 2
        DatumLabel.Text = "Datum"
        '
        'HodinyLabel
        '
        HodinyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HodinyLabel.Location = New System.Drawing.Point(24, 55)
        HodinyLabel.Name = "HodinyLabel"
        HodinyLabel.Size = New System.Drawing.Size(69, 20)
        HodinyLabel.TabIndex = 6
        HodinyLabel.Text = "Hodiny"
        '
        'FormaPlneniLabel
        '
        FormaPlneniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        FormaPlneniLabel.Location = New System.Drawing.Point(24, 85)
        FormaPlneniLabel.Name = "FormaPlneniLabel"
        FormaPlneniLabel.Size = New System.Drawing.Size(119, 20)
        FormaPlneniLabel.TabIndex = 10
        FormaPlneniLabel.Text = "Forma plnění"
        '
        'MistoLabel
        '
        MistoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        MistoLabel.Location = New System.Drawing.Point(289, 55)
        MistoLabel.Name = "MistoLabel"
        MistoLabel.Size = New System.Drawing.Size(57, 20)
        MistoLabel.TabIndex = 8
        MistoLabel.Text = "Místo"
        '
        'PraceLabel
        '
        PraceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PraceLabel.Location = New System.Drawing.Point(286, 25)
        PraceLabel.Name = "PraceLabel"
        PraceLabel.Size = New System.Drawing.Size(60, 20)
        PraceLabel.TabIndex = 4
        PraceLabel.Text = "Práce"
        '
        'KontrolovalLabel
        '
        KontrolovalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KontrolovalLabel.Location = New System.Drawing.Point(289, 85)
        KontrolovalLabel.Name = "KontrolovalLabel"
        KontrolovalLabel.Size = New System.Drawing.Size(103, 20)
        KontrolovalLabel.TabIndex = 12
        KontrolovalLabel.Text = "Kontroloval"
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Brigady2014BindingSource
        '
        Me.Brigady2014BindingSource.DataMember = "Brigady2014"
        Me.Brigady2014BindingSource.DataSource = Me.KartyClenuDataSet
        '
        'Brigady2014TableAdapter
        '
        Me.Brigady2014TableAdapter.ClearBeforeFill = True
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
        'Brigady2014BindingNavigator
        '
        Me.Brigady2014BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Brigady2014BindingNavigator.BindingSource = Me.Brigady2014BindingSource
        Me.Brigady2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Brigady2014BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Brigady2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Brigady2014BindingNavigatorSaveItem})
        Me.Brigady2014BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Brigady2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Brigady2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Brigady2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Brigady2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Brigady2014BindingNavigator.Name = "Brigady2014BindingNavigator"
        Me.Brigady2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Brigady2014BindingNavigator.Size = New System.Drawing.Size(729, 25)
        Me.Brigady2014BindingNavigator.TabIndex = 0
        Me.Brigady2014BindingNavigator.Text = "BindingNavigator1"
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
        'Brigady2014BindingNavigatorSaveItem
        '
        Me.Brigady2014BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Brigady2014BindingNavigatorSaveItem.Image = CType(resources.GetObject("Brigady2014BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Brigady2014BindingNavigatorSaveItem.Name = "Brigady2014BindingNavigatorSaveItem"
        Me.Brigady2014BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Brigady2014BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Brigady2014DataGridView
        '
        Me.Brigady2014DataGridView.AllowUserToAddRows = False
        Me.Brigady2014DataGridView.AutoGenerateColumns = False
        Me.Brigady2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Brigady2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8})
        Me.Brigady2014DataGridView.DataSource = Me.Brigady2014BindingSource
        Me.Brigady2014DataGridView.Location = New System.Drawing.Point(12, 159)
        Me.Brigady2014DataGridView.Name = "Brigady2014DataGridView"
        Me.Brigady2014DataGridView.ReadOnly = True
        Me.Brigady2014DataGridView.Size = New System.Drawing.Size(705, 297)
        Me.Brigady2014DataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Hodiny"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.HeaderText = "Hodiny"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "FormaPlneni"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Plnění"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Kontroloval"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Kontroloval"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 200
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(KontrolovalLabel)
        Me.GroupBox1.Controls.Add(Me.KontrolovalComboBox)
        Me.GroupBox1.Controls.Add(PraceLabel)
        Me.GroupBox1.Controls.Add(Me.PraceComboBox)
        Me.GroupBox1.Controls.Add(MistoLabel)
        Me.GroupBox1.Controls.Add(Me.MistoComboBox)
        Me.GroupBox1.Controls.Add(FormaPlneniLabel)
        Me.GroupBox1.Controls.Add(Me.FormaPlneniComboBox)
        Me.GroupBox1.Controls.Add(HodinyLabel)
        Me.GroupBox1.Controls.Add(Me.HodinyTextBox)
        Me.GroupBox1.Controls.Add(DatumLabel)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(704, 124)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Brigády"
        '
        'KontrolovalComboBox
        '
        Me.KontrolovalComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Brigady2014BindingSource, "Kontroloval", True))
        Me.KontrolovalComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KontrolovalComboBox.FormattingEnabled = True
        Me.KontrolovalComboBox.Items.AddRange(New Object() {"---"})
        Me.KontrolovalComboBox.Location = New System.Drawing.Point(398, 85)
        Me.KontrolovalComboBox.Name = "KontrolovalComboBox"
        Me.KontrolovalComboBox.Size = New System.Drawing.Size(275, 28)
        Me.KontrolovalComboBox.TabIndex = 13
        '
        'PraceComboBox
        '
        Me.PraceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Brigady2014BindingSource, "Prace", True))
        Me.PraceComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PraceComboBox.FormattingEnabled = True
        Me.PraceComboBox.Items.AddRange(New Object() {"---"})
        Me.PraceComboBox.Location = New System.Drawing.Point(398, 25)
        Me.PraceComboBox.Name = "PraceComboBox"
        Me.PraceComboBox.Size = New System.Drawing.Size(275, 28)
        Me.PraceComboBox.TabIndex = 5
        '
        'MistoComboBox
        '
        Me.MistoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Brigady2014BindingSource, "Misto", True))
        Me.MistoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MistoComboBox.FormattingEnabled = True
        Me.MistoComboBox.Items.AddRange(New Object() {"---"})
        Me.MistoComboBox.Location = New System.Drawing.Point(398, 55)
        Me.MistoComboBox.Name = "MistoComboBox"
        Me.MistoComboBox.Size = New System.Drawing.Size(275, 28)
        Me.MistoComboBox.TabIndex = 9
        '
        'FormaPlneniComboBox
        '
        Me.FormaPlneniComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Brigady2014BindingSource, "FormaPlneni", True))
        Me.FormaPlneniComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormaPlneniComboBox.FormattingEnabled = True
        Me.FormaPlneniComboBox.Items.AddRange(New Object() {"práce", "platba"})
        Me.FormaPlneniComboBox.Location = New System.Drawing.Point(149, 85)
        Me.FormaPlneniComboBox.Name = "FormaPlneniComboBox"
        Me.FormaPlneniComboBox.Size = New System.Drawing.Size(100, 28)
        Me.FormaPlneniComboBox.TabIndex = 11
        '
        'HodinyTextBox
        '
        Me.HodinyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Brigady2014BindingSource, "Hodiny", True))
        Me.HodinyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HodinyTextBox.Location = New System.Drawing.Point(149, 55)
        Me.HodinyTextBox.Name = "HodinyTextBox"
        Me.HodinyTextBox.Size = New System.Drawing.Size(100, 26)
        Me.HodinyTextBox.TabIndex = 7
        '
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Brigady2014BindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(149, 25)
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 3
        '
        'BrigadyDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 468)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Brigady2014DataGridView)
        Me.Controls.Add(Me.Brigady2014BindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "BrigadyDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brigády"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brigady2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Brigady2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Brigady2014BindingNavigator.ResumeLayout(False)
        Me.Brigady2014BindingNavigator.PerformLayout()
        CType(Me.Brigady2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents Brigady2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Brigady2014TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2014TableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Brigady2014BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Brigady2014BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Brigady2015TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2015TableAdapter
    Friend WithEvents Brigady2014DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Brigady2016TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2016TableAdapter
    Friend WithEvents Brigady2017TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2017TableAdapter
    Friend WithEvents Brigady2018TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2018TableAdapter
    Friend WithEvents Brigady2019TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2019TableAdapter
    Friend WithEvents Brigady2020TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2020TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KontrolovalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PraceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MistoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FormaPlneniComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HodinyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
End Class
