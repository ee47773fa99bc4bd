<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikMajetekSkupiny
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
        Dim SkupinaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikMajetekSkupiny))
        Me.CiselnikMajetekSkupinyDataSet = New Ryby15.CiselnikMajetekSkupinyDataSet()
        Me.CiselnikMajetekSkupinyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikMajetekSkupinyTableAdapter = New Ryby15.CiselnikMajetekSkupinyDataSetTableAdapters.CiselnikMajetekSkupinyTableAdapter()
        Me.TableAdapterManager = New Ryby15.CiselnikMajetekSkupinyDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikMajetekSkupinyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CiselnikMajetekSkupinyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikMajetekSkupinyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkupinaTextBox = New System.Windows.Forms.TextBox()
        SkupinaLabel = New System.Windows.Forms.Label()
        CType(Me.CiselnikMajetekSkupinyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikMajetekSkupinyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikMajetekSkupinyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikMajetekSkupinyBindingNavigator.SuspendLayout()
        CType(Me.CiselnikMajetekSkupinyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SkupinaLabel
        '
        SkupinaLabel.Location = New System.Drawing.Point(49, 36)
        SkupinaLabel.Name = "SkupinaLabel"
        SkupinaLabel.Size = New System.Drawing.Size(181, 20)
        SkupinaLabel.TabIndex = 1
        SkupinaLabel.Text = "Skupina majetku"
        '
        'CiselnikMajetekSkupinyDataSet
        '
        Me.CiselnikMajetekSkupinyDataSet.DataSetName = "CiselnikMajetekSkupinyDataSet"
        Me.CiselnikMajetekSkupinyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikMajetekSkupinyBindingSource
        '
        Me.CiselnikMajetekSkupinyBindingSource.DataMember = "CiselnikMajetekSkupiny"
        Me.CiselnikMajetekSkupinyBindingSource.DataSource = Me.CiselnikMajetekSkupinyDataSet
        '
        'CiselnikMajetekSkupinyTableAdapter
        '
        Me.CiselnikMajetekSkupinyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikMajetekSkupinyTableAdapter = Me.CiselnikMajetekSkupinyTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.CiselnikMajetekSkupinyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikMajetekSkupinyBindingNavigator
        '
        Me.CiselnikMajetekSkupinyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikMajetekSkupinyBindingNavigator.BindingSource = Me.CiselnikMajetekSkupinyBindingSource
        Me.CiselnikMajetekSkupinyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikMajetekSkupinyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CiselnikMajetekSkupinyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiselnikMajetekSkupinyBindingNavigatorSaveItem})
        Me.CiselnikMajetekSkupinyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikMajetekSkupinyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikMajetekSkupinyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikMajetekSkupinyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikMajetekSkupinyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikMajetekSkupinyBindingNavigator.Name = "CiselnikMajetekSkupinyBindingNavigator"
        Me.CiselnikMajetekSkupinyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikMajetekSkupinyBindingNavigator.Size = New System.Drawing.Size(307, 25)
        Me.CiselnikMajetekSkupinyBindingNavigator.TabIndex = 0
        Me.CiselnikMajetekSkupinyBindingNavigator.Text = "BindingNavigator1"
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
        'CiselnikMajetekSkupinyBindingNavigatorSaveItem
        '
        Me.CiselnikMajetekSkupinyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikMajetekSkupinyBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikMajetekSkupinyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikMajetekSkupinyBindingNavigatorSaveItem.Name = "CiselnikMajetekSkupinyBindingNavigatorSaveItem"
        Me.CiselnikMajetekSkupinyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikMajetekSkupinyBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CiselnikMajetekSkupinyDataGridView
        '
        Me.CiselnikMajetekSkupinyDataGridView.AllowUserToAddRows = False
        Me.CiselnikMajetekSkupinyDataGridView.AutoGenerateColumns = False
        Me.CiselnikMajetekSkupinyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikMajetekSkupinyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikMajetekSkupinyDataGridView.DataSource = Me.CiselnikMajetekSkupinyBindingSource
        Me.CiselnikMajetekSkupinyDataGridView.Location = New System.Drawing.Point(17, 110)
        Me.CiselnikMajetekSkupinyDataGridView.Name = "CiselnikMajetekSkupinyDataGridView"
        Me.CiselnikMajetekSkupinyDataGridView.ReadOnly = True
        Me.CiselnikMajetekSkupinyDataGridView.Size = New System.Drawing.Size(270, 429)
        Me.CiselnikMajetekSkupinyDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Skupina"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Skupina"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'SkupinaTextBox
        '
        Me.SkupinaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikMajetekSkupinyBindingSource, "Skupina", True))
        Me.SkupinaTextBox.Location = New System.Drawing.Point(53, 61)
        Me.SkupinaTextBox.MaxLength = 20
        Me.SkupinaTextBox.Name = "SkupinaTextBox"
        Me.SkupinaTextBox.Size = New System.Drawing.Size(198, 26)
        Me.SkupinaTextBox.TabIndex = 2
        '
        'CiselnikMajetekSkupiny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 559)
        Me.Controls.Add(SkupinaLabel)
        Me.Controls.Add(Me.SkupinaTextBox)
        Me.Controls.Add(Me.CiselnikMajetekSkupinyDataGridView)
        Me.Controls.Add(Me.CiselnikMajetekSkupinyBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "CiselnikMajetekSkupiny"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník skupin majetku"
        CType(Me.CiselnikMajetekSkupinyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikMajetekSkupinyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikMajetekSkupinyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikMajetekSkupinyBindingNavigator.ResumeLayout(False)
        Me.CiselnikMajetekSkupinyBindingNavigator.PerformLayout()
        CType(Me.CiselnikMajetekSkupinyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CiselnikMajetekSkupinyDataSet As Ryby15.CiselnikMajetekSkupinyDataSet
    Friend WithEvents CiselnikMajetekSkupinyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikMajetekSkupinyTableAdapter As Ryby15.CiselnikMajetekSkupinyDataSetTableAdapters.CiselnikMajetekSkupinyTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.CiselnikMajetekSkupinyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikMajetekSkupinyBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CiselnikMajetekSkupinyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikMajetekSkupinyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkupinaTextBox As System.Windows.Forms.TextBox
End Class
