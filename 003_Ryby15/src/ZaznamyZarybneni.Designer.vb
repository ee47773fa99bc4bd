<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaznamyZarybneni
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
        Dim VekLabel As System.Windows.Forms.Label
        Dim RybaKSLabel As System.Windows.Forms.Label
        Dim RybaKGLabel As System.Windows.Forms.Label
        Dim RybaCenaLabel As System.Windows.Forms.Label
        Dim RybaLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaznamyZarybneni))
        Me.ZarybneniDataSet = New Ryby15.ZarybneniDataSet()
        Me.ZarybneniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZarybneniTableAdapter = New Ryby15.ZarybneniDataSetTableAdapters.ZarybneniTableAdapter()
        Me.TableAdapterManager = New Ryby15.ZarybneniDataSetTableAdapters.TableAdapterManager()
        Me.ZarybneniBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ZarybneniBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ZarybneniDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.VekComboBox = New System.Windows.Forms.ComboBox()
        Me.RybaComboBox = New System.Windows.Forms.ComboBox()
        Me.RybaCenaTextBox = New System.Windows.Forms.TextBox()
        Me.RybaKGTextBox = New System.Windows.Forms.TextBox()
        Me.RybaKSTextBox = New System.Windows.Forms.TextBox()
        Me.PodrevirTextBox = New System.Windows.Forms.TextBox()
        Me.RevirTextBox = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        RevirLabel = New System.Windows.Forms.Label()
        PodrevirLabel = New System.Windows.Forms.Label()
        VekLabel = New System.Windows.Forms.Label()
        RybaKSLabel = New System.Windows.Forms.Label()
        RybaKGLabel = New System.Windows.Forms.Label()
        RybaCenaLabel = New System.Windows.Forms.Label()
        RybaLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.ZarybneniDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZarybneniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZarybneniBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ZarybneniBindingNavigator.SuspendLayout()
        CType(Me.ZarybneniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RevirLabel
        '
        RevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RevirLabel.Location = New System.Drawing.Point(44, 22)
        RevirLabel.Name = "RevirLabel"
        RevirLabel.Size = New System.Drawing.Size(92, 20)
        RevirLabel.TabIndex = 3
        RevirLabel.Text = "Číslo revíru"
        '
        'PodrevirLabel
        '
        PodrevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PodrevirLabel.Location = New System.Drawing.Point(243, 22)
        PodrevirLabel.Name = "PodrevirLabel"
        PodrevirLabel.Size = New System.Drawing.Size(115, 20)
        PodrevirLabel.TabIndex = 5
        PodrevirLabel.Text = "Číslo podrevíru"
        '
        'VekLabel
        '
        VekLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VekLabel.Location = New System.Drawing.Point(78, 82)
        VekLabel.Name = "VekLabel"
        VekLabel.Size = New System.Drawing.Size(45, 20)
        VekLabel.TabIndex = 11
        VekLabel.Text = "Věk"
        '
        'RybaKSLabel
        '
        RybaKSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RybaKSLabel.Location = New System.Drawing.Point(233, 82)
        RybaKSLabel.Name = "RybaKSLabel"
        RybaKSLabel.Size = New System.Drawing.Size(51, 20)
        RybaKSLabel.TabIndex = 13
        RybaKSLabel.Text = "Kusů"
        '
        'RybaKGLabel
        '
        RybaKGLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RybaKGLabel.Location = New System.Drawing.Point(409, 82)
        RybaKGLabel.Name = "RybaKGLabel"
        RybaKGLabel.Size = New System.Drawing.Size(32, 20)
        RybaKGLabel.TabIndex = 15
        RybaKGLabel.Text = "Kg"
        '
        'RybaCenaLabel
        '
        RybaCenaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RybaCenaLabel.Location = New System.Drawing.Point(584, 82)
        RybaCenaLabel.Name = "RybaCenaLabel"
        RybaCenaLabel.Size = New System.Drawing.Size(51, 20)
        RybaCenaLabel.TabIndex = 17
        RybaCenaLabel.Text = "Cena"
        '
        'RybaLabel
        '
        RybaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RybaLabel.Location = New System.Drawing.Point(16, 52)
        RybaLabel.Name = "RybaLabel"
        RybaLabel.Size = New System.Drawing.Size(120, 20)
        RybaLabel.TabIndex = 9
        RybaLabel.Text = "Vysazená ryba"
        '
        'ZarybneniDataSet
        '
        Me.ZarybneniDataSet.DataSetName = "ZarybneniDataSet"
        Me.ZarybneniDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZarybneniBindingSource
        '
        Me.ZarybneniBindingSource.DataMember = "Zarybneni"
        Me.ZarybneniBindingSource.DataSource = Me.ZarybneniDataSet
        '
        'ZarybneniTableAdapter
        '
        Me.ZarybneniTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Ryby15.ZarybneniDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ZarybneniTableAdapter = Me.ZarybneniTableAdapter
        '
        'ZarybneniBindingNavigator
        '
        Me.ZarybneniBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ZarybneniBindingNavigator.BindingSource = Me.ZarybneniBindingSource
        Me.ZarybneniBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ZarybneniBindingNavigator.DeleteItem = Nothing
        Me.ZarybneniBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ZarybneniBindingNavigatorSaveItem})
        Me.ZarybneniBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.ZarybneniBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ZarybneniBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ZarybneniBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ZarybneniBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ZarybneniBindingNavigator.Name = "ZarybneniBindingNavigator"
        Me.ZarybneniBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ZarybneniBindingNavigator.Size = New System.Drawing.Size(900, 25)
        Me.ZarybneniBindingNavigator.TabIndex = 1
        Me.ZarybneniBindingNavigator.Text = "BindingNavigator1"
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
        'ZarybneniBindingNavigatorSaveItem
        '
        Me.ZarybneniBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ZarybneniBindingNavigatorSaveItem.Image = CType(resources.GetObject("ZarybneniBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ZarybneniBindingNavigatorSaveItem.Name = "ZarybneniBindingNavigatorSaveItem"
        Me.ZarybneniBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ZarybneniBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ZarybneniDataGridView
        '
        Me.ZarybneniDataGridView.AllowUserToAddRows = False
        Me.ZarybneniDataGridView.AutoGenerateColumns = False
        Me.ZarybneniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZarybneniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.ZarybneniDataGridView.DataSource = Me.ZarybneniBindingSource
        Me.ZarybneniDataGridView.Location = New System.Drawing.Point(12, 186)
        Me.ZarybneniDataGridView.Name = "ZarybneniDataGridView"
        Me.ZarybneniDataGridView.ReadOnly = True
        Me.ZarybneniDataGridView.Size = New System.Drawing.Size(872, 277)
        Me.ZarybneniDataGridView.TabIndex = 19
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Rok"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Rok"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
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
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ryba"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ryba"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 220
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Vek"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn6.HeaderText = "Věk"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "RybaKS"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ks"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "RybaKG"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn8.HeaderText = "Kg"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "RybaCena"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cena"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Controls.Add(Me.VekComboBox)
        Me.GroupBox1.Controls.Add(RybaLabel)
        Me.GroupBox1.Controls.Add(Me.RybaComboBox)
        Me.GroupBox1.Controls.Add(RybaCenaLabel)
        Me.GroupBox1.Controls.Add(Me.RybaCenaTextBox)
        Me.GroupBox1.Controls.Add(RybaKGLabel)
        Me.GroupBox1.Controls.Add(Me.RybaKGTextBox)
        Me.GroupBox1.Controls.Add(RybaKSLabel)
        Me.GroupBox1.Controls.Add(Me.RybaKSTextBox)
        Me.GroupBox1.Controls.Add(VekLabel)
        Me.GroupBox1.Controls.Add(PodrevirLabel)
        Me.GroupBox1.Controls.Add(Me.PodrevirTextBox)
        Me.GroupBox1.Controls.Add(RevirLabel)
        Me.GroupBox1.Controls.Add(Me.RevirTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(877, 119)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Záznam zarybnění "
        '
        'VekComboBox
        '
        Me.VekComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "Vek", True))
        Me.VekComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VekComboBox.FormattingEnabled = True
        Me.VekComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.VekComboBox.Location = New System.Drawing.Point(142, 82)
        Me.VekComboBox.Name = "VekComboBox"
        Me.VekComboBox.Size = New System.Drawing.Size(53, 28)
        Me.VekComboBox.TabIndex = 12
        '
        'RybaComboBox
        '
        Me.RybaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "Ryba", True))
        Me.RybaComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RybaComboBox.FormattingEnabled = True
        Me.RybaComboBox.Location = New System.Drawing.Point(142, 52)
        Me.RybaComboBox.Name = "RybaComboBox"
        Me.RybaComboBox.Size = New System.Drawing.Size(287, 28)
        Me.RybaComboBox.Sorted = True
        Me.RybaComboBox.TabIndex = 10
        '
        'RybaCenaTextBox
        '
        Me.RybaCenaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "RybaCena", True))
        Me.RybaCenaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RybaCenaTextBox.Location = New System.Drawing.Point(639, 82)
        Me.RybaCenaTextBox.MaxLength = 10
        Me.RybaCenaTextBox.Name = "RybaCenaTextBox"
        Me.RybaCenaTextBox.Size = New System.Drawing.Size(100, 26)
        Me.RybaCenaTextBox.TabIndex = 18
        '
        'RybaKGTextBox
        '
        Me.RybaKGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "RybaKG", True))
        Me.RybaKGTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RybaKGTextBox.Location = New System.Drawing.Point(447, 82)
        Me.RybaKGTextBox.MaxLength = 10
        Me.RybaKGTextBox.Name = "RybaKGTextBox"
        Me.RybaKGTextBox.Size = New System.Drawing.Size(100, 26)
        Me.RybaKGTextBox.TabIndex = 16
        '
        'RybaKSTextBox
        '
        Me.RybaKSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "RybaKS", True))
        Me.RybaKSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RybaKSTextBox.Location = New System.Drawing.Point(287, 82)
        Me.RybaKSTextBox.MaxLength = 7
        Me.RybaKSTextBox.Name = "RybaKSTextBox"
        Me.RybaKSTextBox.Size = New System.Drawing.Size(79, 26)
        Me.RybaKSTextBox.TabIndex = 14
        '
        'PodrevirTextBox
        '
        Me.PodrevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "Podrevir", True))
        Me.PodrevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodrevirTextBox.Location = New System.Drawing.Point(364, 22)
        Me.PodrevirTextBox.Name = "PodrevirTextBox"
        Me.PodrevirTextBox.Size = New System.Drawing.Size(29, 26)
        Me.PodrevirTextBox.TabIndex = 6
        '
        'RevirTextBox
        '
        Me.RevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "Revir", True))
        Me.RevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirTextBox.Location = New System.Drawing.Point(142, 22)
        Me.RevirTextBox.MaxLength = 6
        Me.RevirTextBox.Name = "RevirTextBox"
        Me.RevirTextBox.Size = New System.Drawing.Size(63, 26)
        Me.RevirTextBox.TabIndex = 4
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Linen
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrToolStripMenuItem, Me.TiskToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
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
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZarybneniBindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(575, 22)
        Me.DatumTextBox.MaxLength = 10
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 8
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label1.Location = New System.Drawing.Point(440, 22)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(129, 20)
        Label1.TabIndex = 7
        Label1.Text = "Datum vysazení"
        '
        'ZaznamyZarybneni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 475)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ZarybneniDataGridView)
        Me.Controls.Add(Me.ZarybneniBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ZaznamyZarybneni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznamy zarybnění"
        CType(Me.ZarybneniDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZarybneniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZarybneniBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ZarybneniBindingNavigator.ResumeLayout(False)
        Me.ZarybneniBindingNavigator.PerformLayout()
        CType(Me.ZarybneniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ZarybneniDataSet As Ryby15.ZarybneniDataSet
    Friend WithEvents ZarybneniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZarybneniTableAdapter As Ryby15.ZarybneniDataSetTableAdapters.ZarybneniTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.ZarybneniDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ZarybneniBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ZarybneniBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZarybneniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RybaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RybaCenaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RybaKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RybaKSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PodrevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VekComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FiltrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
End Class
