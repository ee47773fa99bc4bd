<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MimoradneUlovky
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
        Dim RybaLabel As System.Windows.Forms.Label
        Dim HmotnostLabel As System.Windows.Forms.Label
        Dim DelkaLabel As System.Windows.Forms.Label
        Dim LovecLabel As System.Windows.Forms.Label
        Dim RevirLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MimoradneUlovky))
        Me.MimoradneUlovkyDataSet = New Ryby15.MimoradneUlovkyDataSet()
        Me.MimoradneUlovkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MimoradneUlovkyTableAdapter = New Ryby15.MimoradneUlovkyDataSetTableAdapters.MimoradneUlovkyTableAdapter()
        Me.TableAdapterManager = New Ryby15.MimoradneUlovkyDataSetTableAdapters.TableAdapterManager()
        Me.MimoradneUlovkyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MimoradneUlovkyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MimoradneUlovkyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        Me.RevirTextBox = New System.Windows.Forms.TextBox()
        Me.LovecTextBox = New System.Windows.Forms.TextBox()
        Me.DelkaTextBox = New System.Windows.Forms.TextBox()
        Me.HmotnostTextBox = New System.Windows.Forms.TextBox()
        Me.RybaComboBox = New System.Windows.Forms.ComboBox()
        RybaLabel = New System.Windows.Forms.Label()
        HmotnostLabel = New System.Windows.Forms.Label()
        DelkaLabel = New System.Windows.Forms.Label()
        LovecLabel = New System.Windows.Forms.Label()
        RevirLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        CType(Me.MimoradneUlovkyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MimoradneUlovkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MimoradneUlovkyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MimoradneUlovkyBindingNavigator.SuspendLayout()
        CType(Me.MimoradneUlovkyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RybaLabel
        '
        RybaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RybaLabel.Location = New System.Drawing.Point(15, 28)
        RybaLabel.Name = "RybaLabel"
        RybaLabel.Size = New System.Drawing.Size(55, 20)
        RybaLabel.TabIndex = 0
        RybaLabel.Text = "Ryba"
        '
        'HmotnostLabel
        '
        HmotnostLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HmotnostLabel.Location = New System.Drawing.Point(287, 28)
        HmotnostLabel.Name = "HmotnostLabel"
        HmotnostLabel.Size = New System.Drawing.Size(113, 20)
        HmotnostLabel.TabIndex = 2
        HmotnostLabel.Text = "Hmotnost [kg]"
        '
        'DelkaLabel
        '
        DelkaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DelkaLabel.Location = New System.Drawing.Point(466, 28)
        DelkaLabel.Name = "DelkaLabel"
        DelkaLabel.Size = New System.Drawing.Size(92, 20)
        DelkaLabel.TabIndex = 4
        DelkaLabel.Text = "Délka [cm]"
        '
        'LovecLabel
        '
        LovecLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LovecLabel.Location = New System.Drawing.Point(15, 62)
        LovecLabel.Name = "LovecLabel"
        LovecLabel.Size = New System.Drawing.Size(106, 20)
        LovecLabel.TabIndex = 6
        LovecLabel.Text = "Rybu ulovil"
        '
        'RevirLabel
        '
        RevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RevirLabel.Location = New System.Drawing.Point(15, 96)
        RevirLabel.Name = "RevirLabel"
        RevirLabel.Size = New System.Drawing.Size(106, 20)
        RevirLabel.TabIndex = 8
        RevirLabel.Text = "Číslo revíru"
        '
        'DatumLabel
        '
        DatumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumLabel.Location = New System.Drawing.Point(252, 96)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(122, 20)
        DatumLabel.TabIndex = 10
        DatumLabel.Text = "Datum ulovení"
        '
        'MimoradneUlovkyDataSet
        '
        Me.MimoradneUlovkyDataSet.DataSetName = "MimoradneUlovkyDataSet"
        Me.MimoradneUlovkyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MimoradneUlovkyBindingSource
        '
        Me.MimoradneUlovkyBindingSource.DataMember = "MimoradneUlovky"
        Me.MimoradneUlovkyBindingSource.DataSource = Me.MimoradneUlovkyDataSet
        '
        'MimoradneUlovkyTableAdapter
        '
        Me.MimoradneUlovkyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MimoradneUlovkyTableAdapter = Me.MimoradneUlovkyTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.MimoradneUlovkyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MimoradneUlovkyBindingNavigator
        '
        Me.MimoradneUlovkyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MimoradneUlovkyBindingNavigator.BindingSource = Me.MimoradneUlovkyBindingSource
        Me.MimoradneUlovkyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MimoradneUlovkyBindingNavigator.DeleteItem = Nothing
        Me.MimoradneUlovkyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MimoradneUlovkyBindingNavigatorSaveItem})
        Me.MimoradneUlovkyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MimoradneUlovkyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MimoradneUlovkyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MimoradneUlovkyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MimoradneUlovkyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MimoradneUlovkyBindingNavigator.Name = "MimoradneUlovkyBindingNavigator"
        Me.MimoradneUlovkyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MimoradneUlovkyBindingNavigator.Size = New System.Drawing.Size(656, 25)
        Me.MimoradneUlovkyBindingNavigator.TabIndex = 0
        Me.MimoradneUlovkyBindingNavigator.Text = "BindingNavigator1"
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
        'MimoradneUlovkyBindingNavigatorSaveItem
        '
        Me.MimoradneUlovkyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MimoradneUlovkyBindingNavigatorSaveItem.Image = CType(resources.GetObject("MimoradneUlovkyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MimoradneUlovkyBindingNavigatorSaveItem.Name = "MimoradneUlovkyBindingNavigatorSaveItem"
        Me.MimoradneUlovkyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MimoradneUlovkyBindingNavigatorSaveItem.Text = "Save Data"
        '
        'MimoradneUlovkyDataGridView
        '
        Me.MimoradneUlovkyDataGridView.AllowUserToAddRows = False
        Me.MimoradneUlovkyDataGridView.AutoGenerateColumns = False
        Me.MimoradneUlovkyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MimoradneUlovkyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.MimoradneUlovkyDataGridView.DataSource = Me.MimoradneUlovkyBindingSource
        Me.MimoradneUlovkyDataGridView.Location = New System.Drawing.Point(12, 169)
        Me.MimoradneUlovkyDataGridView.Name = "MimoradneUlovkyDataGridView"
        Me.MimoradneUlovkyDataGridView.ReadOnly = True
        Me.MimoradneUlovkyDataGridView.Size = New System.Drawing.Size(630, 208)
        Me.MimoradneUlovkyDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Ryba"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ryba"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 220
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Hmotnost"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Hmotnost [kg]"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Delka"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Délka [cm]"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Revir"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Číslo revíru"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(DatumLabel)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Controls.Add(RevirLabel)
        Me.GroupBox1.Controls.Add(Me.RevirTextBox)
        Me.GroupBox1.Controls.Add(LovecLabel)
        Me.GroupBox1.Controls.Add(Me.LovecTextBox)
        Me.GroupBox1.Controls.Add(DelkaLabel)
        Me.GroupBox1.Controls.Add(Me.DelkaTextBox)
        Me.GroupBox1.Controls.Add(HmotnostLabel)
        Me.GroupBox1.Controls.Add(Me.HmotnostTextBox)
        Me.GroupBox1.Controls.Add(RybaLabel)
        Me.GroupBox1.Controls.Add(Me.RybaComboBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(629, 134)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mimořádný úlovek"
        '
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MimoradneUlovkyBindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(399, 91)
        Me.DatumTextBox.MaxLength = 10
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 11
        '
        'RevirTextBox
        '
        Me.RevirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MimoradneUlovkyBindingSource, "Revir", True))
        Me.RevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirTextBox.Location = New System.Drawing.Point(127, 91)
        Me.RevirTextBox.MaxLength = 6
        Me.RevirTextBox.Name = "RevirTextBox"
        Me.RevirTextBox.Size = New System.Drawing.Size(70, 26)
        Me.RevirTextBox.TabIndex = 9
        '
        'LovecTextBox
        '
        Me.LovecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MimoradneUlovkyBindingSource, "Lovec", True))
        Me.LovecTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LovecTextBox.Location = New System.Drawing.Point(127, 59)
        Me.LovecTextBox.MaxLength = 40
        Me.LovecTextBox.Name = "LovecTextBox"
        Me.LovecTextBox.Size = New System.Drawing.Size(372, 26)
        Me.LovecTextBox.TabIndex = 7
        '
        'DelkaTextBox
        '
        Me.DelkaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MimoradneUlovkyBindingSource, "Delka", True))
        Me.DelkaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DelkaTextBox.Location = New System.Drawing.Point(564, 25)
        Me.DelkaTextBox.MaxLength = 5
        Me.DelkaTextBox.Name = "DelkaTextBox"
        Me.DelkaTextBox.Size = New System.Drawing.Size(53, 26)
        Me.DelkaTextBox.TabIndex = 5
        '
        'HmotnostTextBox
        '
        Me.HmotnostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MimoradneUlovkyBindingSource, "Hmotnost", True))
        Me.HmotnostTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HmotnostTextBox.Location = New System.Drawing.Point(406, 25)
        Me.HmotnostTextBox.MaxLength = 5
        Me.HmotnostTextBox.Name = "HmotnostTextBox"
        Me.HmotnostTextBox.Size = New System.Drawing.Size(53, 26)
        Me.HmotnostTextBox.TabIndex = 3
        '
        'RybaComboBox
        '
        Me.RybaComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RybaComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RybaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MimoradneUlovkyBindingSource, "Ryba", True))
        Me.RybaComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RybaComboBox.FormattingEnabled = True
        Me.RybaComboBox.Items.AddRange(New Object() {"amur", "bolen dravý", "candát obecný", "jelec jesen", "jelec tloušť", "kapr obecný", "karas obecný", "karas stříbřitý", "lín obecný", "lipan podhorní", "okoun říční", "ostroretka stěhovavá", "parma obecná", "perlín ostrobřichý", "plotice obecná", "podoustev říční", "pstruh duhový", "pstruh obecný", "siven americký", "sumec velký", "štika obecná", "tolstolobik"})
        Me.RybaComboBox.Location = New System.Drawing.Point(76, 25)
        Me.RybaComboBox.Name = "RybaComboBox"
        Me.RybaComboBox.Size = New System.Drawing.Size(205, 28)
        Me.RybaComboBox.Sorted = True
        Me.RybaComboBox.TabIndex = 1
        '
        'MimoradneUlovky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 389)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MimoradneUlovkyDataGridView)
        Me.Controls.Add(Me.MimoradneUlovkyBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "MimoradneUlovky"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mimořádné úlovky"
        CType(Me.MimoradneUlovkyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MimoradneUlovkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MimoradneUlovkyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MimoradneUlovkyBindingNavigator.ResumeLayout(False)
        Me.MimoradneUlovkyBindingNavigator.PerformLayout()
        CType(Me.MimoradneUlovkyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MimoradneUlovkyDataSet As Ryby15.MimoradneUlovkyDataSet
    Friend WithEvents MimoradneUlovkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MimoradneUlovkyTableAdapter As Ryby15.MimoradneUlovkyDataSetTableAdapters.MimoradneUlovkyTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.MimoradneUlovkyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MimoradneUlovkyBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MimoradneUlovkyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MimoradneUlovkyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LovecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelkaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HmotnostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RybaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
