<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikSkupinyClenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikSkupinyClenu))
        Dim SkupinaClenuLabel As System.Windows.Forms.Label
        Me.SkupinyClenuDataSet = New Ryby15.SkupinyClenuDataSet()
        Me.CiselnikSkupinyClenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikSkupinyClenuTableAdapter = New Ryby15.SkupinyClenuDataSetTableAdapters.CiselnikSkupinyClenuTableAdapter()
        Me.TableAdapterManager = New Ryby15.SkupinyClenuDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikSkupinyClenuBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CiselnikSkupinyClenuBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikSkupinyClenuDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkupinaClenuTextBox = New System.Windows.Forms.TextBox()
        SkupinaClenuLabel = New System.Windows.Forms.Label()
        CType(Me.SkupinyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikSkupinyClenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikSkupinyClenuBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikSkupinyClenuBindingNavigator.SuspendLayout()
        CType(Me.CiselnikSkupinyClenuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SkupinaClenuLabel
        '
        SkupinaClenuLabel.Location = New System.Drawing.Point(86, 37)
        SkupinaClenuLabel.Name = "SkupinaClenuLabel"
        SkupinaClenuLabel.Size = New System.Drawing.Size(107, 18)
        SkupinaClenuLabel.TabIndex = 1
        SkupinaClenuLabel.Text = "Skupina členů"
        '
        'SkupinyClenuDataSet
        '
        Me.SkupinyClenuDataSet.DataSetName = "SkupinyClenuDataSet"
        Me.SkupinyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikSkupinyClenuBindingSource
        '
        Me.CiselnikSkupinyClenuBindingSource.DataMember = "CiselnikSkupinyClenu"
        Me.CiselnikSkupinyClenuBindingSource.DataSource = Me.SkupinyClenuDataSet
        '
        'CiselnikSkupinyClenuTableAdapter
        '
        Me.CiselnikSkupinyClenuTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikSkupinyClenuTableAdapter = Me.CiselnikSkupinyClenuTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.SkupinyClenuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikSkupinyClenuBindingNavigator
        '
        Me.CiselnikSkupinyClenuBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikSkupinyClenuBindingNavigator.BindingSource = Me.CiselnikSkupinyClenuBindingSource
        Me.CiselnikSkupinyClenuBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikSkupinyClenuBindingNavigator.DeleteItem = Nothing
        Me.CiselnikSkupinyClenuBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiselnikSkupinyClenuBindingNavigatorSaveItem})
        Me.CiselnikSkupinyClenuBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikSkupinyClenuBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikSkupinyClenuBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikSkupinyClenuBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikSkupinyClenuBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikSkupinyClenuBindingNavigator.Name = "CiselnikSkupinyClenuBindingNavigator"
        Me.CiselnikSkupinyClenuBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikSkupinyClenuBindingNavigator.Size = New System.Drawing.Size(291, 25)
        Me.CiselnikSkupinyClenuBindingNavigator.TabIndex = 0
        Me.CiselnikSkupinyClenuBindingNavigator.Text = "BindingNavigator1"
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
        'CiselnikSkupinyClenuBindingNavigatorSaveItem
        '
        Me.CiselnikSkupinyClenuBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikSkupinyClenuBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikSkupinyClenuBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikSkupinyClenuBindingNavigatorSaveItem.Name = "CiselnikSkupinyClenuBindingNavigatorSaveItem"
        Me.CiselnikSkupinyClenuBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikSkupinyClenuBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CiselnikSkupinyClenuDataGridView
        '
        Me.CiselnikSkupinyClenuDataGridView.AllowUserToAddRows = False
        Me.CiselnikSkupinyClenuDataGridView.AutoGenerateColumns = False
        Me.CiselnikSkupinyClenuDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikSkupinyClenuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikSkupinyClenuDataGridView.DataSource = Me.CiselnikSkupinyClenuBindingSource
        Me.CiselnikSkupinyClenuDataGridView.Location = New System.Drawing.Point(37, 88)
        Me.CiselnikSkupinyClenuDataGridView.Name = "CiselnikSkupinyClenuDataGridView"
        Me.CiselnikSkupinyClenuDataGridView.ReadOnly = True
        Me.CiselnikSkupinyClenuDataGridView.Size = New System.Drawing.Size(218, 425)
        Me.CiselnikSkupinyClenuDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SkupinaClenu"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Skupina členů"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'SkupinaClenuTextBox
        '
        Me.SkupinaClenuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikSkupinyClenuBindingSource, "SkupinaClenu", True))
        Me.SkupinaClenuTextBox.Location = New System.Drawing.Point(89, 58)
        Me.SkupinaClenuTextBox.MaxLength = 10
        Me.SkupinaClenuTextBox.Name = "SkupinaClenuTextBox"
        Me.SkupinaClenuTextBox.Size = New System.Drawing.Size(100, 24)
        Me.SkupinaClenuTextBox.TabIndex = 2
        '
        'CiselnikSkupinyClenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 532)
        Me.Controls.Add(SkupinaClenuLabel)
        Me.Controls.Add(Me.SkupinaClenuTextBox)
        Me.Controls.Add(Me.CiselnikSkupinyClenuDataGridView)
        Me.Controls.Add(Me.CiselnikSkupinyClenuBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CiselnikSkupinyClenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník skupiny členů "
        CType(Me.SkupinyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikSkupinyClenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikSkupinyClenuBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikSkupinyClenuBindingNavigator.ResumeLayout(False)
        Me.CiselnikSkupinyClenuBindingNavigator.PerformLayout()
        CType(Me.CiselnikSkupinyClenuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SkupinyClenuDataSet As Ryby15.SkupinyClenuDataSet
    Friend WithEvents CiselnikSkupinyClenuTableAdapter As Ryby15.SkupinyClenuDataSetTableAdapters.CiselnikSkupinyClenuTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.SkupinyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikSkupinyClenuBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CiselnikSkupinyClenuBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikSkupinyClenuDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkupinaClenuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CiselnikSkupinyClenuBindingSource As System.Windows.Forms.BindingSource
End Class
