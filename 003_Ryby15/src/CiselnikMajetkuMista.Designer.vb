<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikMajetkuMista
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
    Me.components = New System.ComponentModel.Container
    Dim MistoLabel As System.Windows.Forms.Label
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikMajetkuMista))
    Me.CiselnikMajetekMistaDataSet = New Ryby15.CiselnikMajetekMistaDataSet
    Me.CiselnikMajetekMistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.CiselnikMajetekMistaTableAdapter = New Ryby15.CiselnikMajetekMistaDataSetTableAdapters.CiselnikMajetekMistaTableAdapter
    Me.TableAdapterManager = New Ryby15.CiselnikMajetekMistaDataSetTableAdapters.TableAdapterManager
    Me.CiselnikMajetekMistaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
    Me.CiselnikMajetekMistaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
    Me.CiselnikMajetekMistaDataGridView = New System.Windows.Forms.DataGridView
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MistoTextBox = New System.Windows.Forms.TextBox
    MistoLabel = New System.Windows.Forms.Label
    CType(Me.CiselnikMajetekMistaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CiselnikMajetekMistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CiselnikMajetekMistaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.CiselnikMajetekMistaBindingNavigator.SuspendLayout()
    CType(Me.CiselnikMajetekMistaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'MistoLabel
    '
    MistoLabel.Location = New System.Drawing.Point(52, 37)
    MistoLabel.Name = "MistoLabel"
    MistoLabel.Size = New System.Drawing.Size(199, 20)
    MistoLabel.TabIndex = 1
    MistoLabel.Text = "Umístění majetku"
    '
    'CiselnikMajetekMistaDataSet
    '
    Me.CiselnikMajetekMistaDataSet.DataSetName = "CiselnikMajetekMistaDataSet"
    Me.CiselnikMajetekMistaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'CiselnikMajetekMistaBindingSource
    '
    Me.CiselnikMajetekMistaBindingSource.DataMember = "CiselnikMajetekMista"
    Me.CiselnikMajetekMistaBindingSource.DataSource = Me.CiselnikMajetekMistaDataSet
    '
    'CiselnikMajetekMistaTableAdapter
    '
    Me.CiselnikMajetekMistaTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager
    '
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.CiselnikMajetekMistaTableAdapter = Me.CiselnikMajetekMistaTableAdapter
    Me.TableAdapterManager.UpdateOrder = Ryby15.CiselnikMajetekMistaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    '
    'CiselnikMajetekMistaBindingNavigator
    '
    Me.CiselnikMajetekMistaBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
    Me.CiselnikMajetekMistaBindingNavigator.BindingSource = Me.CiselnikMajetekMistaBindingSource
    Me.CiselnikMajetekMistaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
    Me.CiselnikMajetekMistaBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
    Me.CiselnikMajetekMistaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiselnikMajetekMistaBindingNavigatorSaveItem})
    Me.CiselnikMajetekMistaBindingNavigator.Location = New System.Drawing.Point(0, 0)
    Me.CiselnikMajetekMistaBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
    Me.CiselnikMajetekMistaBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
    Me.CiselnikMajetekMistaBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
    Me.CiselnikMajetekMistaBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
    Me.CiselnikMajetekMistaBindingNavigator.Name = "CiselnikMajetekMistaBindingNavigator"
    Me.CiselnikMajetekMistaBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
    Me.CiselnikMajetekMistaBindingNavigator.Size = New System.Drawing.Size(304, 25)
    Me.CiselnikMajetekMistaBindingNavigator.TabIndex = 0
    Me.CiselnikMajetekMistaBindingNavigator.Text = "BindingNavigator1"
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
    'CiselnikMajetekMistaBindingNavigatorSaveItem
    '
    Me.CiselnikMajetekMistaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.CiselnikMajetekMistaBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikMajetekMistaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
    Me.CiselnikMajetekMistaBindingNavigatorSaveItem.Name = "CiselnikMajetekMistaBindingNavigatorSaveItem"
    Me.CiselnikMajetekMistaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
    Me.CiselnikMajetekMistaBindingNavigatorSaveItem.Text = "Save Data"
    '
    'CiselnikMajetekMistaDataGridView
    '
    Me.CiselnikMajetekMistaDataGridView.AllowUserToAddRows = False
    Me.CiselnikMajetekMistaDataGridView.AutoGenerateColumns = False
    Me.CiselnikMajetekMistaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.CiselnikMajetekMistaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
    Me.CiselnikMajetekMistaDataGridView.DataSource = Me.CiselnikMajetekMistaBindingSource
    Me.CiselnikMajetekMistaDataGridView.Location = New System.Drawing.Point(16, 102)
    Me.CiselnikMajetekMistaDataGridView.Name = "CiselnikMajetekMistaDataGridView"
    Me.CiselnikMajetekMistaDataGridView.ReadOnly = True
    Me.CiselnikMajetekMistaDataGridView.Size = New System.Drawing.Size(272, 437)
    Me.CiselnikMajetekMistaDataGridView.TabIndex = 3
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "Misto"
    Me.DataGridViewTextBoxColumn2.HeaderText = "Místo"
    Me.DataGridViewTextBoxColumn2.MaxInputLength = 20
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.ReadOnly = True
    Me.DataGridViewTextBoxColumn2.Width = 200
    '
    'MistoTextBox
    '
    Me.MistoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikMajetekMistaBindingSource, "Misto", True))
    Me.MistoTextBox.Location = New System.Drawing.Point(56, 60)
    Me.MistoTextBox.MaxLength = 20
    Me.MistoTextBox.Name = "MistoTextBox"
    Me.MistoTextBox.Size = New System.Drawing.Size(195, 26)
    Me.MistoTextBox.TabIndex = 2
    '
    'CiselnikMajetkuMista
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(304, 551)
    Me.Controls.Add(MistoLabel)
    Me.Controls.Add(Me.MistoTextBox)
    Me.Controls.Add(Me.CiselnikMajetekMistaDataGridView)
    Me.Controls.Add(Me.CiselnikMajetekMistaBindingNavigator)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.Name = "CiselnikMajetkuMista"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Číselník umístění majetku"
    CType(Me.CiselnikMajetekMistaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CiselnikMajetekMistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CiselnikMajetekMistaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
    Me.CiselnikMajetekMistaBindingNavigator.ResumeLayout(False)
    Me.CiselnikMajetekMistaBindingNavigator.PerformLayout()
    CType(Me.CiselnikMajetekMistaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents CiselnikMajetekMistaDataSet As Ryby15.CiselnikMajetekMistaDataSet
  Friend WithEvents CiselnikMajetekMistaBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents CiselnikMajetekMistaTableAdapter As Ryby15.CiselnikMajetekMistaDataSetTableAdapters.CiselnikMajetekMistaTableAdapter
  Friend WithEvents TableAdapterManager As Ryby15.CiselnikMajetekMistaDataSetTableAdapters.TableAdapterManager
  Friend WithEvents CiselnikMajetekMistaBindingNavigator As System.Windows.Forms.BindingNavigator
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
  Friend WithEvents CiselnikMajetekMistaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
  Friend WithEvents CiselnikMajetekMistaDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents MistoTextBox As System.Windows.Forms.TextBox
End Class
