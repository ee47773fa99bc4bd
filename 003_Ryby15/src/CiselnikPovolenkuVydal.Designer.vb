<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikPovolenkuVydal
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
        Dim CiselnikPovolenkuVydalPovolenkuVydalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikPovolenkuVydal))
        Me.PovolenkuVydalDataSet = New Ryby15.PovolenkuVydalDataSet()
        Me.CiselnikPovolenkuVydalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikPovolenkuVydalTableAdapter = New Ryby15.PovolenkuVydalDataSetTableAdapters.CiselnikPovolenkuVydalTableAdapter()
        Me.TableAdapterManager = New Ryby15.PovolenkuVydalDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikPovolenkuVydalBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CiselnikPovolenkuVydalBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikPovolenkuVydalDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PovolenkuVydalTextBox = New System.Windows.Forms.TextBox()
        CiselnikPovolenkuVydalPovolenkuVydalLabel = New System.Windows.Forms.Label()
        CType(Me.PovolenkuVydalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPovolenkuVydalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPovolenkuVydalBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikPovolenkuVydalBindingNavigator.SuspendLayout()
        CType(Me.CiselnikPovolenkuVydalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CiselnikPovolenkuVydalPovolenkuVydalLabel
        '
        CiselnikPovolenkuVydalPovolenkuVydalLabel.Location = New System.Drawing.Point(12, 34)
        CiselnikPovolenkuVydalPovolenkuVydalLabel.Name = "PovolenkuVydalLabel"
        CiselnikPovolenkuVydalPovolenkuVydalLabel.Size = New System.Drawing.Size(259, 22)
        CiselnikPovolenkuVydalPovolenkuVydalLabel.TabIndex = 1
        CiselnikPovolenkuVydalPovolenkuVydalLabel.Text = "Jméno osoby vadávající povolenku"
        '
        'PovolenkuVydalDataSet
        '
        Me.PovolenkuVydalDataSet.DataSetName = "PovolenkuVydalDataSet"
        Me.PovolenkuVydalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikPovolenkuVydalBindingSource
        '
        Me.CiselnikPovolenkuVydalBindingSource.DataMember = "CiselnikPovolenkuVydal"
        Me.CiselnikPovolenkuVydalBindingSource.DataSource = Me.PovolenkuVydalDataSet
        '
        'CiselnikPovolenkuVydalTableAdapter
        '
        Me.CiselnikPovolenkuVydalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikPovolenkuVydalTableAdapter = Me.CiselnikPovolenkuVydalTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.PovolenkuVydalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikPovolenkuVydalBindingNavigator
        '
        Me.CiselnikPovolenkuVydalBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikPovolenkuVydalBindingNavigator.BindingSource = Me.CiselnikPovolenkuVydalBindingSource
        Me.CiselnikPovolenkuVydalBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikPovolenkuVydalBindingNavigator.CountItemFormat = "z {0}"
        Me.CiselnikPovolenkuVydalBindingNavigator.DeleteItem = Nothing
        Me.CiselnikPovolenkuVydalBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiselnikPovolenkuVydalBindingNavigatorSaveItem})
        Me.CiselnikPovolenkuVydalBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikPovolenkuVydalBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikPovolenkuVydalBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikPovolenkuVydalBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikPovolenkuVydalBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikPovolenkuVydalBindingNavigator.Name = "CiselnikPovolenkuVydalBindingNavigator"
        Me.CiselnikPovolenkuVydalBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikPovolenkuVydalBindingNavigator.Size = New System.Drawing.Size(331, 25)
        Me.CiselnikPovolenkuVydalBindingNavigator.TabIndex = 0
        Me.CiselnikPovolenkuVydalBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Nový"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(29, 22)
        Me.BindingNavigatorCountItem.Text = "z {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "první"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Predchozí"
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
        Me.BindingNavigatorMoveNextItem.Text = "Náasledující"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Poslední"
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
        Me.BindingNavigatorDeleteItem.Text = "Odstranit"
        '
        'CiselnikPovolenkuVydalBindingNavigatorSaveItem
        '
        Me.CiselnikPovolenkuVydalBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikPovolenkuVydalBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikPovolenkuVydalBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikPovolenkuVydalBindingNavigatorSaveItem.Name = "CiselnikPovolenkuVydalBindingNavigatorSaveItem"
        Me.CiselnikPovolenkuVydalBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikPovolenkuVydalBindingNavigatorSaveItem.Text = "Uložit"
        '
        'CiselnikPovolenkuVydalDataGridView
        '
        Me.CiselnikPovolenkuVydalDataGridView.AllowUserToAddRows = False
        Me.CiselnikPovolenkuVydalDataGridView.AutoGenerateColumns = False
        Me.CiselnikPovolenkuVydalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikPovolenkuVydalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikPovolenkuVydalDataGridView.DataSource = Me.CiselnikPovolenkuVydalBindingSource
        Me.CiselnikPovolenkuVydalDataGridView.Location = New System.Drawing.Point(12, 94)
        Me.CiselnikPovolenkuVydalDataGridView.Name = "CiselnikPovolenkuVydalDataGridView"
        Me.CiselnikPovolenkuVydalDataGridView.ReadOnly = True
        Me.CiselnikPovolenkuVydalDataGridView.Size = New System.Drawing.Size(305, 379)
        Me.CiselnikPovolenkuVydalDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PovolenkuVydal"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Povolenku vydal"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 35
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'PovolenkuVydalTextBox
        '
        Me.PovolenkuVydalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikPovolenkuVydalBindingSource, "PovolenkuVydal", True))
        Me.PovolenkuVydalTextBox.Location = New System.Drawing.Point(15, 60)
        Me.PovolenkuVydalTextBox.MaxLength = 35
        Me.PovolenkuVydalTextBox.Name = "PovolenkuVydalTextBox"
        Me.PovolenkuVydalTextBox.Size = New System.Drawing.Size(302, 24)
        Me.PovolenkuVydalTextBox.TabIndex = 2
        '
        'CiselnikPovolenkuVydal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(331, 486)
        Me.Controls.Add(CiselnikPovolenkuVydalPovolenkuVydalLabel)
        Me.Controls.Add(Me.PovolenkuVydalTextBox)
        Me.Controls.Add(Me.CiselnikPovolenkuVydalDataGridView)
        Me.Controls.Add(Me.CiselnikPovolenkuVydalBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CiselnikPovolenkuVydal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník výdejců povolenek"
        CType(Me.PovolenkuVydalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPovolenkuVydalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPovolenkuVydalBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikPovolenkuVydalBindingNavigator.ResumeLayout(False)
        Me.CiselnikPovolenkuVydalBindingNavigator.PerformLayout()
        CType(Me.CiselnikPovolenkuVydalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PovolenkuVydalDataSet As Ryby15.PovolenkuVydalDataSet
    Friend WithEvents CiselnikPovolenkuVydalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikPovolenkuVydalTableAdapter As Ryby15.PovolenkuVydalDataSetTableAdapters.CiselnikPovolenkuVydalTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PovolenkuVydalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikPovolenkuVydalBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CiselnikPovolenkuVydalBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikPovolenkuVydalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PovolenkuVydalTextBox As System.Windows.Forms.TextBox
End Class
