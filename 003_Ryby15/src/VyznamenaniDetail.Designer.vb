<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VyznamenaniDetail
    Inherits System.Windows.Forms.Form

    'Form se přepisuje k vyčištění seznamu komponent.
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

    'Vyžadováno Návrhářem Windows Form
    Private components As System.ComponentModel.IContainer

    'POZNÁMKA: Následující procedura je vyžadována Návrhářem Windows Form
    'Může být změněna pomocí Návrháře Windows Form.  
    'Neupravovat nikdy v editoru kódu. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VyznamenaniLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim DuvodLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VyznamenaniDetail))
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet
        Me.VyznamenaniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VyznamenaniTableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.VyznamenaniTableAdapter
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
        Me.VyznamenaniBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.VyznamenaniBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.VyznamenaniDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DuvodTextBox = New System.Windows.Forms.TextBox
        Me.DatumTextBox = New System.Windows.Forms.TextBox
        Me.VyznamenaniComboBox = New System.Windows.Forms.ComboBox
        VyznamenaniLabel = New System.Windows.Forms.Label
        DatumLabel = New System.Windows.Forms.Label
        DuvodLabel = New System.Windows.Forms.Label
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VyznamenaniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VyznamenaniBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VyznamenaniBindingNavigator.SuspendLayout()
        CType(Me.VyznamenaniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'VyznamenaniLabel
        '
        VyznamenaniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        VyznamenaniLabel.Location = New System.Drawing.Point(21, 28)
        VyznamenaniLabel.Name = "VyznamenaniLabel"
        VyznamenaniLabel.Size = New System.Drawing.Size(121, 20)
        VyznamenaniLabel.TabIndex = 2
        VyznamenaniLabel.Text = "Vyznamenání"
        '
        'DatumLabel
        '
        DatumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumLabel.Location = New System.Drawing.Point(21, 62)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(67, 20)
        DatumLabel.TabIndex = 4
        DatumLabel.Text = "Datum"
        '
        'DuvodLabel
        '
        DuvodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DuvodLabel.Location = New System.Drawing.Point(21, 94)
        DuvodLabel.Name = "DuvodLabel"
        DuvodLabel.Size = New System.Drawing.Size(65, 20)
        DuvodLabel.TabIndex = 6
        DuvodLabel.Text = "Důvod"
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VyznamenaniBindingSource
        '
        Me.VyznamenaniBindingSource.DataMember = "Vyznamenani"
        Me.VyznamenaniBindingSource.DataSource = Me.KartyClenuDataSet
        '
        'VyznamenaniTableAdapter
        '
        Me.VyznamenaniTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Ulovky2014TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2015TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2016TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2017TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2018TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2019TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2020TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VyznamenaniTableAdapter = Me.VyznamenaniTableAdapter
        '
        'VyznamenaniBindingNavigator
        '
        Me.VyznamenaniBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VyznamenaniBindingNavigator.BindingSource = Me.VyznamenaniBindingSource
        Me.VyznamenaniBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VyznamenaniBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VyznamenaniBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VyznamenaniBindingNavigatorSaveItem})
        Me.VyznamenaniBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VyznamenaniBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VyznamenaniBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VyznamenaniBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VyznamenaniBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VyznamenaniBindingNavigator.Name = "VyznamenaniBindingNavigator"
        Me.VyznamenaniBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VyznamenaniBindingNavigator.Size = New System.Drawing.Size(707, 25)
        Me.VyznamenaniBindingNavigator.TabIndex = 0
        Me.VyznamenaniBindingNavigator.Text = "BindingNavigator1"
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
        'VyznamenaniBindingNavigatorSaveItem
        '
        Me.VyznamenaniBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VyznamenaniBindingNavigatorSaveItem.Image = CType(resources.GetObject("VyznamenaniBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VyznamenaniBindingNavigatorSaveItem.Name = "VyznamenaniBindingNavigatorSaveItem"
        Me.VyznamenaniBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VyznamenaniBindingNavigatorSaveItem.Text = "Save Data"
        '
        'VyznamenaniDataGridView
        '
        Me.VyznamenaniDataGridView.AllowUserToAddRows = False
        Me.VyznamenaniDataGridView.AutoGenerateColumns = False
        Me.VyznamenaniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VyznamenaniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5})
        Me.VyznamenaniDataGridView.DataSource = Me.VyznamenaniBindingSource
        Me.VyznamenaniDataGridView.Location = New System.Drawing.Point(12, 231)
        Me.VyznamenaniDataGridView.Name = "VyznamenaniDataGridView"
        Me.VyznamenaniDataGridView.ReadOnly = True
        Me.VyznamenaniDataGridView.Size = New System.Drawing.Size(683, 309)
        Me.VyznamenaniDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Vyznamenani"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Vyznamenání"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(DuvodLabel)
        Me.GroupBox1.Controls.Add(Me.DuvodTextBox)
        Me.GroupBox1.Controls.Add(DatumLabel)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Controls.Add(VyznamenaniLabel)
        Me.GroupBox1.Controls.Add(Me.VyznamenaniComboBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(682, 198)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vyznamenání"
        '
        'DuvodTextBox
        '
        Me.DuvodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VyznamenaniBindingSource, "Duvod", True))
        Me.DuvodTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DuvodTextBox.Location = New System.Drawing.Point(148, 91)
        Me.DuvodTextBox.MaxLength = 250
        Me.DuvodTextBox.Multiline = True
        Me.DuvodTextBox.Name = "DuvodTextBox"
        Me.DuvodTextBox.Size = New System.Drawing.Size(515, 100)
        Me.DuvodTextBox.TabIndex = 7
        '
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VyznamenaniBindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(148, 59)
        Me.DatumTextBox.MaxLength = 10
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 5
        '
        'VyznamenaniComboBox
        '
        Me.VyznamenaniComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VyznamenaniBindingSource, "Vyznamenani", True))
        Me.VyznamenaniComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VyznamenaniComboBox.FormattingEnabled = True
        Me.VyznamenaniComboBox.Items.AddRange(New Object() {"Čestné uznání", "Odznak za dlouholeté členství", "Odznak za významnou pomoc", "Čestný odznak ČRS III. stupně", "Čestný odznak ČRS II. stupně", "Čestný odznak ČRS I. stupně", "Medaile za mimořádné zásluhy"})
        Me.VyznamenaniComboBox.Location = New System.Drawing.Point(148, 25)
        Me.VyznamenaniComboBox.Name = "VyznamenaniComboBox"
        Me.VyznamenaniComboBox.Size = New System.Drawing.Size(515, 28)
        Me.VyznamenaniComboBox.TabIndex = 3
        '
        'VyznamenaniDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 552)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.VyznamenaniDataGridView)
        Me.Controls.Add(Me.VyznamenaniBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "VyznamenaniDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vyznamenání"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VyznamenaniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VyznamenaniBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VyznamenaniBindingNavigator.ResumeLayout(False)
        Me.VyznamenaniBindingNavigator.PerformLayout()
        CType(Me.VyznamenaniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents VyznamenaniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VyznamenaniTableAdapter As Ryby15.KartyClenuDataSetTableAdapters.VyznamenaniTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VyznamenaniBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents VyznamenaniBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VyznamenaniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DuvodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VyznamenaniComboBox As System.Windows.Forms.ComboBox
End Class
