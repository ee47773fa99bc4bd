<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikRS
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
        Dim CisloRSLabel As System.Windows.Forms.Label
        Dim JmenoRSLabel As System.Windows.Forms.Label
        Dim PusobnostLabel As System.Windows.Forms.Label
        Dim PlatiOdLabel As System.Windows.Forms.Label
        Dim PlatiDoLabel As System.Windows.Forms.Label
        Dim PoznamkaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikRS))
        Me.CiselnikRSDataSet = New Ryby15.CiselnikRSDataSet()
        Me.CiselnikRSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikRSTableAdapter = New Ryby15.CiselnikRSDataSetTableAdapters.CiselnikRSTableAdapter()
        Me.TableAdapterManager = New Ryby15.CiselnikRSDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikRSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CiselnikRSBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikRSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PoznamkaTextBox = New System.Windows.Forms.TextBox()
        Me.PlatiDoTextBox = New System.Windows.Forms.TextBox()
        Me.PlatiOdTextBox = New System.Windows.Forms.TextBox()
        Me.PusobnostComboBox = New System.Windows.Forms.ComboBox()
        Me.JmenoRSTextBox = New System.Windows.Forms.TextBox()
        Me.CisloRSTextBox = New System.Windows.Forms.TextBox()
        CisloRSLabel = New System.Windows.Forms.Label()
        JmenoRSLabel = New System.Windows.Forms.Label()
        PusobnostLabel = New System.Windows.Forms.Label()
        PlatiOdLabel = New System.Windows.Forms.Label()
        PlatiDoLabel = New System.Windows.Forms.Label()
        PoznamkaLabel = New System.Windows.Forms.Label()
        CType(Me.CiselnikRSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikRSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikRSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikRSBindingNavigator.SuspendLayout()
        CType(Me.CiselnikRSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CisloRSLabel
        '
        CisloRSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CisloRSLabel.Location = New System.Drawing.Point(15, 27)
        CisloRSLabel.Name = "CisloRSLabel"
        CisloRSLabel.Size = New System.Drawing.Size(117, 20)
        CisloRSLabel.TabIndex = 2
        CisloRSLabel.Text = "Číslo odznaku"
        '
        'JmenoRSLabel
        '
        JmenoRSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        JmenoRSLabel.Location = New System.Drawing.Point(15, 57)
        JmenoRSLabel.Name = "JmenoRSLabel"
        JmenoRSLabel.Size = New System.Drawing.Size(71, 20)
        JmenoRSLabel.TabIndex = 4
        JmenoRSLabel.Text = "Jméno"
        '
        'PusobnostLabel
        '
        PusobnostLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PusobnostLabel.Location = New System.Drawing.Point(15, 87)
        PusobnostLabel.Name = "PusobnostLabel"
        PusobnostLabel.Size = New System.Drawing.Size(99, 20)
        PusobnostLabel.TabIndex = 6
        PusobnostLabel.Text = "Působnost"
        '
        'PlatiOdLabel
        '
        PlatiOdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatiOdLabel.Location = New System.Drawing.Point(15, 117)
        PlatiOdLabel.Name = "PlatiOdLabel"
        PlatiOdLabel.Size = New System.Drawing.Size(104, 20)
        PlatiOdLabel.TabIndex = 8
        PlatiOdLabel.Text = "Platí od roku"
        '
        'PlatiDoLabel
        '
        PlatiDoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatiDoLabel.Location = New System.Drawing.Point(225, 117)
        PlatiDoLabel.Name = "PlatiDoLabel"
        PlatiDoLabel.Size = New System.Drawing.Size(100, 20)
        PlatiDoLabel.TabIndex = 10
        PlatiDoLabel.Text = "Platí do roku"
        '
        'PoznamkaLabel
        '
        PoznamkaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PoznamkaLabel.Location = New System.Drawing.Point(19, 147)
        PoznamkaLabel.Name = "PoznamkaLabel"
        PoznamkaLabel.Size = New System.Drawing.Size(97, 20)
        PoznamkaLabel.TabIndex = 12
        PoznamkaLabel.Text = "Poznámka"
        '
        'CiselnikRSDataSet
        '
        Me.CiselnikRSDataSet.DataSetName = "CiselnikRSDataSet"
        Me.CiselnikRSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikRSBindingSource
        '
        Me.CiselnikRSBindingSource.DataMember = "CiselnikRS"
        Me.CiselnikRSBindingSource.DataSource = Me.CiselnikRSDataSet
        '
        'CiselnikRSTableAdapter
        '
        Me.CiselnikRSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikRSTableAdapter = Me.CiselnikRSTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.CiselnikRSDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikRSBindingNavigator
        '
        Me.CiselnikRSBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikRSBindingNavigator.BindingSource = Me.CiselnikRSBindingSource
        Me.CiselnikRSBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikRSBindingNavigator.DeleteItem = Nothing
        Me.CiselnikRSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiselnikRSBindingNavigatorSaveItem})
        Me.CiselnikRSBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikRSBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikRSBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikRSBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikRSBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikRSBindingNavigator.Name = "CiselnikRSBindingNavigator"
        Me.CiselnikRSBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikRSBindingNavigator.Size = New System.Drawing.Size(642, 25)
        Me.CiselnikRSBindingNavigator.TabIndex = 0
        Me.CiselnikRSBindingNavigator.Text = "BindingNavigator1"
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
        'CiselnikRSBindingNavigatorSaveItem
        '
        Me.CiselnikRSBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikRSBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikRSBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikRSBindingNavigatorSaveItem.Name = "CiselnikRSBindingNavigatorSaveItem"
        Me.CiselnikRSBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikRSBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CiselnikRSDataGridView
        '
        Me.CiselnikRSDataGridView.AllowUserToAddRows = False
        Me.CiselnikRSDataGridView.AutoGenerateColumns = False
        Me.CiselnikRSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikRSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.CiselnikRSDataGridView.DataSource = Me.CiselnikRSBindingSource
        Me.CiselnikRSDataGridView.Location = New System.Drawing.Point(12, 216)
        Me.CiselnikRSDataGridView.Name = "CiselnikRSDataGridView"
        Me.CiselnikRSDataGridView.ReadOnly = True
        Me.CiselnikRSDataGridView.Size = New System.Drawing.Size(618, 196)
        Me.CiselnikRSDataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CisloRS"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Odznak"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "JmenoRS"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Jméno"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PlatiOd"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Platí od"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PlatiDo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Platí do"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(PoznamkaLabel)
        Me.GroupBox1.Controls.Add(Me.PoznamkaTextBox)
        Me.GroupBox1.Controls.Add(PlatiDoLabel)
        Me.GroupBox1.Controls.Add(Me.PlatiDoTextBox)
        Me.GroupBox1.Controls.Add(PlatiOdLabel)
        Me.GroupBox1.Controls.Add(Me.PlatiOdTextBox)
        Me.GroupBox1.Controls.Add(PusobnostLabel)
        Me.GroupBox1.Controls.Add(Me.PusobnostComboBox)
        Me.GroupBox1.Controls.Add(JmenoRSLabel)
        Me.GroupBox1.Controls.Add(Me.JmenoRSTextBox)
        Me.GroupBox1.Controls.Add(CisloRSLabel)
        Me.GroupBox1.Controls.Add(Me.CisloRSTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(618, 182)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Záznam člena RS"
        '
        'PoznamkaTextBox
        '
        Me.PoznamkaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikRSBindingSource, "Poznamka", True))
        Me.PoznamkaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PoznamkaTextBox.Location = New System.Drawing.Point(142, 147)
        Me.PoznamkaTextBox.Name = "PoznamkaTextBox"
        Me.PoznamkaTextBox.Size = New System.Drawing.Size(462, 26)
        Me.PoznamkaTextBox.TabIndex = 13
        '
        'PlatiDoTextBox
        '
        Me.PlatiDoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikRSBindingSource, "PlatiDo", True))
        Me.PlatiDoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatiDoTextBox.Location = New System.Drawing.Point(341, 117)
        Me.PlatiDoTextBox.MaxLength = 4
        Me.PlatiDoTextBox.Name = "PlatiDoTextBox"
        Me.PlatiDoTextBox.Size = New System.Drawing.Size(46, 26)
        Me.PlatiDoTextBox.TabIndex = 11
        '
        'PlatiOdTextBox
        '
        Me.PlatiOdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikRSBindingSource, "PlatiOd", True))
        Me.PlatiOdTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatiOdTextBox.Location = New System.Drawing.Point(142, 117)
        Me.PlatiOdTextBox.MaxLength = 4
        Me.PlatiOdTextBox.Name = "PlatiOdTextBox"
        Me.PlatiOdTextBox.Size = New System.Drawing.Size(46, 26)
        Me.PlatiOdTextBox.TabIndex = 9
        '
        'PusobnostComboBox
        '
        Me.PusobnostComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikRSBindingSource, "Pusobnost", True))
        Me.PusobnostComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PusobnostComboBox.FormattingEnabled = True
        Me.PusobnostComboBox.Items.AddRange(New Object() {"místní", "krajská"})
        Me.PusobnostComboBox.Location = New System.Drawing.Point(142, 87)
        Me.PusobnostComboBox.Name = "PusobnostComboBox"
        Me.PusobnostComboBox.Size = New System.Drawing.Size(169, 28)
        Me.PusobnostComboBox.TabIndex = 7
        '
        'JmenoRSTextBox
        '
        Me.JmenoRSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikRSBindingSource, "JmenoRS", True))
        Me.JmenoRSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.JmenoRSTextBox.Location = New System.Drawing.Point(142, 57)
        Me.JmenoRSTextBox.MaxLength = 50
        Me.JmenoRSTextBox.Name = "JmenoRSTextBox"
        Me.JmenoRSTextBox.Size = New System.Drawing.Size(462, 26)
        Me.JmenoRSTextBox.TabIndex = 5
        '
        'CisloRSTextBox
        '
        Me.CisloRSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikRSBindingSource, "CisloRS", True))
        Me.CisloRSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CisloRSTextBox.Location = New System.Drawing.Point(142, 27)
        Me.CisloRSTextBox.MaxLength = 10
        Me.CisloRSTextBox.Name = "CisloRSTextBox"
        Me.CisloRSTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CisloRSTextBox.TabIndex = 3
        '
        'CiselnikRS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 424)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CiselnikRSDataGridView)
        Me.Controls.Add(Me.CiselnikRSBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "CiselnikRS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselní členů RS"
        CType(Me.CiselnikRSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikRSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikRSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikRSBindingNavigator.ResumeLayout(False)
        Me.CiselnikRSBindingNavigator.PerformLayout()
        CType(Me.CiselnikRSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CiselnikRSDataSet As Ryby15.CiselnikRSDataSet
    Friend WithEvents CiselnikRSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikRSTableAdapter As Ryby15.CiselnikRSDataSetTableAdapters.CiselnikRSTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.CiselnikRSDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikRSBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CiselnikRSBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikRSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PoznamkaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlatiDoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlatiOdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PusobnostComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JmenoRSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CisloRSTextBox As System.Windows.Forms.TextBox
End Class
