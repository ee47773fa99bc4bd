<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZarybnovaciPlan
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
        Dim RevirLabel As System.Windows.Forms.Label
        Dim PodrevirLabel As System.Windows.Forms.Label
        Dim RybaLabel As System.Windows.Forms.Label
        Dim VekLabel As System.Windows.Forms.Label
        Dim RybaKSLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZarybnovaciPlan))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RybaKSTextBox = New System.Windows.Forms.TextBox()
        Me.ZarybnovaciPlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZarybnovaciPlanDataSet = New Ryby15.ZarybnovaciPlanDataSet()
        Me.VekComboBox = New System.Windows.Forms.ComboBox()
        Me.RybaComboBox = New System.Windows.Forms.ComboBox()
        Me.PodrevirTextBox = New System.Windows.Forms.TextBox()
        Me.RevirTextBox = New System.Windows.Forms.TextBox()
        Me.ZarybnovaciPlanTableAdapter = New Ryby15.ZarybnovaciPlanDataSetTableAdapters.ZarybnovaciPlanTableAdapter()
        Me.TableAdapterManager = New Ryby15.ZarybnovaciPlanDataSetTableAdapters.TableAdapterManager()
        Me.ZarybnovaciPlanBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ZarybnovaciPlanBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ZarybnovaciPlanDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NačístkopieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        RevirLabel = New System.Windows.Forms.Label()
        PodrevirLabel = New System.Windows.Forms.Label()
        RybaLabel = New System.Windows.Forms.Label()
        VekLabel = New System.Windows.Forms.Label()
        RybaKSLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ZarybnovaciPlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZarybnovaciPlanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZarybnovaciPlanBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ZarybnovaciPlanBindingNavigator.SuspendLayout()
        CType(Me.ZarybnovaciPlanDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RevirLabel
        '
        RevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RevirLabel.Location = New System.Drawing.Point(19, 22)
        RevirLabel.Name = "RevirLabel"
        RevirLabel.Size = New System.Drawing.Size(98, 20)
        RevirLabel.TabIndex = 3
        RevirLabel.Text = "Číslo revíru"
        '
        'PodrevirLabel
        '
        PodrevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PodrevirLabel.Location = New System.Drawing.Point(114, 22)
        PodrevirLabel.Name = "PodrevirLabel"
        PodrevirLabel.Size = New System.Drawing.Size(120, 20)
        PodrevirLabel.TabIndex = 5
        PodrevirLabel.Text = "Číslo podrevíru"
        '
        'RybaLabel
        '
        RybaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RybaLabel.Location = New System.Drawing.Point(240, 22)
        RybaLabel.Name = "RybaLabel"
        RybaLabel.Size = New System.Drawing.Size(55, 20)
        RybaLabel.TabIndex = 7
        RybaLabel.Text = "Ryba"
        '
        'VekLabel
        '
        VekLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VekLabel.Location = New System.Drawing.Point(524, 22)
        VekLabel.Name = "VekLabel"
        VekLabel.Size = New System.Drawing.Size(45, 20)
        VekLabel.TabIndex = 9
        VekLabel.Text = "Věk"
        '
        'RybaKSLabel
        '
        RybaKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RybaKSLabel.Location = New System.Drawing.Point(597, 22)
        RybaKSLabel.Name = "RybaKSLabel"
        RybaKSLabel.Size = New System.Drawing.Size(83, 20)
        RybaKSLabel.TabIndex = 11
        RybaKSLabel.Text = "Kusů"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(RybaKSLabel)
        Me.GroupBox1.Controls.Add(Me.RybaKSTextBox)
        Me.GroupBox1.Controls.Add(VekLabel)
        Me.GroupBox1.Controls.Add(Me.VekComboBox)
        Me.GroupBox1.Controls.Add(RybaLabel)
        Me.GroupBox1.Controls.Add(Me.RybaComboBox)
        Me.GroupBox1.Controls.Add(PodrevirLabel)
        Me.GroupBox1.Controls.Add(Me.PodrevirTextBox)
        Me.GroupBox1.Controls.Add(RevirLabel)
        Me.GroupBox1.Controls.Add(Me.RevirTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(711, 82)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Záznam zarybňovacího plánu "
        '
        'RybaKSTextBox
        '
        Me.RybaKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybnovaciPlanBindingSource, "RybaKS", True))
        Me.RybaKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RybaKSTextBox.Location = New System.Drawing.Point(601, 45)
        Me.RybaKSTextBox.MaxLength = 7
        Me.RybaKSTextBox.Name = "RybaKSTextBox"
        Me.RybaKSTextBox.Size = New System.Drawing.Size(91, 26)
        Me.RybaKSTextBox.TabIndex = 12
        '
        'ZarybnovaciPlanBindingSource
        '
        Me.ZarybnovaciPlanBindingSource.DataMember = "ZarybnovaciPlan"
        Me.ZarybnovaciPlanBindingSource.DataSource = Me.ZarybnovaciPlanDataSet
        '
        'ZarybnovaciPlanDataSet
        '
        Me.ZarybnovaciPlanDataSet.DataSetName = "ZarybnovaciPlanDataSet"
        Me.ZarybnovaciPlanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VekComboBox
        '
        Me.VekComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybnovaciPlanBindingSource, "Vek", True))
        Me.VekComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VekComboBox.FormattingEnabled = True
        Me.VekComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.VekComboBox.Location = New System.Drawing.Point(528, 43)
        Me.VekComboBox.Name = "VekComboBox"
        Me.VekComboBox.Size = New System.Drawing.Size(56, 28)
        Me.VekComboBox.TabIndex = 10
        '
        'RybaComboBox
        '
        Me.RybaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybnovaciPlanBindingSource, "Ryba", True))
        Me.RybaComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RybaComboBox.FormattingEnabled = True
        Me.RybaComboBox.Location = New System.Drawing.Point(244, 43)
        Me.RybaComboBox.Name = "RybaComboBox"
        Me.RybaComboBox.Size = New System.Drawing.Size(267, 28)
        Me.RybaComboBox.Sorted = True
        Me.RybaComboBox.TabIndex = 8
        '
        'PodrevirTextBox
        '
        Me.PodrevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybnovaciPlanBindingSource, "Podrevir", True))
        Me.PodrevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodrevirTextBox.Location = New System.Drawing.Point(118, 43)
        Me.PodrevirTextBox.MaxLength = 2
        Me.PodrevirTextBox.Name = "PodrevirTextBox"
        Me.PodrevirTextBox.Size = New System.Drawing.Size(33, 26)
        Me.PodrevirTextBox.TabIndex = 6
        '
        'RevirTextBox
        '
        Me.RevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybnovaciPlanBindingSource, "Revir", True))
        Me.RevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirTextBox.Location = New System.Drawing.Point(23, 43)
        Me.RevirTextBox.MaxLength = 6
        Me.RevirTextBox.Name = "RevirTextBox"
        Me.RevirTextBox.Size = New System.Drawing.Size(60, 26)
        Me.RevirTextBox.TabIndex = 4
        '
        'ZarybnovaciPlanTableAdapter
        '
        Me.ZarybnovaciPlanTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Ryby15.ZarybnovaciPlanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ZarybnovaciPlanTableAdapter = Me.ZarybnovaciPlanTableAdapter
        '
        'ZarybnovaciPlanBindingNavigator
        '
        Me.ZarybnovaciPlanBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ZarybnovaciPlanBindingNavigator.BackColor = System.Drawing.Color.Linen
        Me.ZarybnovaciPlanBindingNavigator.BindingSource = Me.ZarybnovaciPlanBindingSource
        Me.ZarybnovaciPlanBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ZarybnovaciPlanBindingNavigator.DeleteItem = Nothing
        Me.ZarybnovaciPlanBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ZarybnovaciPlanBindingNavigatorSaveItem})
        Me.ZarybnovaciPlanBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.ZarybnovaciPlanBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ZarybnovaciPlanBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ZarybnovaciPlanBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ZarybnovaciPlanBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ZarybnovaciPlanBindingNavigator.Name = "ZarybnovaciPlanBindingNavigator"
        Me.ZarybnovaciPlanBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ZarybnovaciPlanBindingNavigator.Size = New System.Drawing.Size(735, 25)
        Me.ZarybnovaciPlanBindingNavigator.TabIndex = 1
        Me.ZarybnovaciPlanBindingNavigator.Text = "BindingNavigator1"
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
        'ZarybnovaciPlanBindingNavigatorSaveItem
        '
        Me.ZarybnovaciPlanBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ZarybnovaciPlanBindingNavigatorSaveItem.Image = CType(resources.GetObject("ZarybnovaciPlanBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ZarybnovaciPlanBindingNavigatorSaveItem.Name = "ZarybnovaciPlanBindingNavigatorSaveItem"
        Me.ZarybnovaciPlanBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ZarybnovaciPlanBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ZarybnovaciPlanDataGridView
        '
        Me.ZarybnovaciPlanDataGridView.AllowUserToAddRows = False
        Me.ZarybnovaciPlanDataGridView.AutoGenerateColumns = False
        Me.ZarybnovaciPlanDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZarybnovaciPlanDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.ZarybnovaciPlanDataGridView.DataSource = Me.ZarybnovaciPlanBindingSource
        Me.ZarybnovaciPlanDataGridView.Location = New System.Drawing.Point(12, 140)
        Me.ZarybnovaciPlanDataGridView.Name = "ZarybnovaciPlanDataGridView"
        Me.ZarybnovaciPlanDataGridView.ReadOnly = True
        Me.ZarybnovaciPlanDataGridView.Size = New System.Drawing.Size(710, 362)
        Me.ZarybnovaciPlanDataGridView.TabIndex = 13
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Rok"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Rok"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ryba"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ryba"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 250
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Revir"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Revír"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Podrevir"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Podrevír"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Vek"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Věk"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "RybaKS"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Kusů"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrToolStripMenuItem, Me.TiskToolStripMenuItem, Me.NačístkopieToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(735, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FiltrToolStripMenuItem
        '
        Me.FiltrToolStripMenuItem.Name = "FiltrToolStripMenuItem"
        Me.FiltrToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FiltrToolStripMenuItem.Text = "Filtr"
        '
        'TiskToolStripMenuItem
        '
        Me.TiskToolStripMenuItem.Name = "TiskToolStripMenuItem"
        Me.TiskToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.TiskToolStripMenuItem.Text = "Tisk"
        '
        'NačístkopieToolStripMenuItem
        '
        Me.NačístkopieToolStripMenuItem.Name = "NačístkopieToolStripMenuItem"
        Me.NačístkopieToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.NačístkopieToolStripMenuItem.Text = "Kopírovat data"
        '
        'ZarybnovaciPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 514)
        Me.Controls.Add(Me.ZarybnovaciPlanDataGridView)
        Me.Controls.Add(Me.ZarybnovaciPlanBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ZarybnovaciPlan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zarybňovací plán"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ZarybnovaciPlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZarybnovaciPlanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZarybnovaciPlanBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ZarybnovaciPlanBindingNavigator.ResumeLayout(False)
        Me.ZarybnovaciPlanBindingNavigator.PerformLayout()
        CType(Me.ZarybnovaciPlanDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ZarybnovaciPlanDataSet As Ryby15.ZarybnovaciPlanDataSet
    Friend WithEvents ZarybnovaciPlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZarybnovaciPlanTableAdapter As Ryby15.ZarybnovaciPlanDataSetTableAdapters.ZarybnovaciPlanTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.ZarybnovaciPlanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ZarybnovaciPlanBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ZarybnovaciPlanBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZarybnovaciPlanDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FiltrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NačístkopieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RybaKSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VekComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RybaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PodrevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RevirTextBox As System.Windows.Forms.TextBox
End Class
