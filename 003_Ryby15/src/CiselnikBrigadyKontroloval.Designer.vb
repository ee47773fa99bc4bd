<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikBrigadyKontroloval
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
        Dim KontrolovalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikBrigadyKontroloval))
        Me.KontrolovalDataSet = New Ryby15.KontrolovalDataSet
        Me.CiselnikKontrolovalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikKontrolovalTableAdapter = New Ryby15.KontrolovalDataSetTableAdapters.CiselnikKontrolovalTableAdapter
        Me.TableAdapterManager = New Ryby15.KontrolovalDataSetTableAdapters.TableAdapterManager
        Me.CiselnikKontrolovalBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CiselnikKontrolovalBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.CiselnikKontrolovalDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KontrolovalTextBox = New System.Windows.Forms.TextBox
        KontrolovalLabel = New System.Windows.Forms.Label
        CType(Me.KontrolovalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikKontrolovalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikKontrolovalBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikKontrolovalBindingNavigator.SuspendLayout()
        CType(Me.CiselnikKontrolovalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KontrolovalLabel
        '
        KontrolovalLabel.Location = New System.Drawing.Point(49, 38)
        KontrolovalLabel.Name = "KontrolovalLabel"
        KontrolovalLabel.Size = New System.Drawing.Size(62, 18)
        KontrolovalLabel.TabIndex = 1
        KontrolovalLabel.Text = "Jméno"
        '
        'KontrolovalDataSet
        '
        Me.KontrolovalDataSet.DataSetName = "KontrolovalDataSet"
        Me.KontrolovalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikKontrolovalBindingSource
        '
        Me.CiselnikKontrolovalBindingSource.DataMember = "CiselnikKontroloval"
        Me.CiselnikKontrolovalBindingSource.DataSource = Me.KontrolovalDataSet
        '
        'CiselnikKontrolovalTableAdapter
        '
        Me.CiselnikKontrolovalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikKontrolovalTableAdapter = Me.CiselnikKontrolovalTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.KontrolovalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikKontrolovalBindingNavigator
        '
        Me.CiselnikKontrolovalBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikKontrolovalBindingNavigator.BindingSource = Me.CiselnikKontrolovalBindingSource
        Me.CiselnikKontrolovalBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikKontrolovalBindingNavigator.DeleteItem = Nothing
        Me.CiselnikKontrolovalBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.CiselnikKontrolovalBindingNavigatorSaveItem})
        Me.CiselnikKontrolovalBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikKontrolovalBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikKontrolovalBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikKontrolovalBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikKontrolovalBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikKontrolovalBindingNavigator.Name = "CiselnikKontrolovalBindingNavigator"
        Me.CiselnikKontrolovalBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikKontrolovalBindingNavigator.Size = New System.Drawing.Size(285, 25)
        Me.CiselnikKontrolovalBindingNavigator.TabIndex = 0
        Me.CiselnikKontrolovalBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorMoveFirstItem.Text = "První"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Předchozí"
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
        Me.BindingNavigatorMoveNextItem.Text = "Další"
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
        'CiselnikKontrolovalBindingNavigatorSaveItem
        '
        Me.CiselnikKontrolovalBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikKontrolovalBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikKontrolovalBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikKontrolovalBindingNavigatorSaveItem.Name = "CiselnikKontrolovalBindingNavigatorSaveItem"
        Me.CiselnikKontrolovalBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikKontrolovalBindingNavigatorSaveItem.Text = "Uložit"
        '
        'CiselnikKontrolovalDataGridView
        '
        Me.CiselnikKontrolovalDataGridView.AllowUserToAddRows = False
        Me.CiselnikKontrolovalDataGridView.AutoGenerateColumns = False
        Me.CiselnikKontrolovalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikKontrolovalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikKontrolovalDataGridView.DataSource = Me.CiselnikKontrolovalBindingSource
        Me.CiselnikKontrolovalDataGridView.Location = New System.Drawing.Point(12, 94)
        Me.CiselnikKontrolovalDataGridView.Name = "CiselnikKontrolovalDataGridView"
        Me.CiselnikKontrolovalDataGridView.ReadOnly = True
        Me.CiselnikKontrolovalDataGridView.Size = New System.Drawing.Size(259, 428)
        Me.CiselnikKontrolovalDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Kontroloval"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Kontroloval (počet hodin)"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 190
        '
        'KontrolovalTextBox
        '
        Me.KontrolovalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikKontrolovalBindingSource, "Kontroloval", True))
        Me.KontrolovalTextBox.Location = New System.Drawing.Point(52, 59)
        Me.KontrolovalTextBox.MaxLength = 20
        Me.KontrolovalTextBox.Name = "KontrolovalTextBox"
        Me.KontrolovalTextBox.Size = New System.Drawing.Size(191, 24)
        Me.KontrolovalTextBox.TabIndex = 2
        '
        'CiselnikBrigadyKontroloval
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(285, 536)
        Me.Controls.Add(KontrolovalLabel)
        Me.Controls.Add(Me.KontrolovalTextBox)
        Me.Controls.Add(Me.CiselnikKontrolovalDataGridView)
        Me.Controls.Add(Me.CiselnikKontrolovalBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CiselnikBrigadyKontroloval"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník brigády - kontroloval"
        CType(Me.KontrolovalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikKontrolovalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikKontrolovalBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikKontrolovalBindingNavigator.ResumeLayout(False)
        Me.CiselnikKontrolovalBindingNavigator.PerformLayout()
        CType(Me.CiselnikKontrolovalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KontrolovalDataSet As KontrolovalDataSet
    Friend WithEvents CiselnikKontrolovalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikKontrolovalTableAdapter As KontrolovalDataSetTableAdapters.CiselnikKontrolovalTableAdapter
    Friend WithEvents TableAdapterManager As KontrolovalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikKontrolovalBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CiselnikKontrolovalBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikKontrolovalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontrolovalTextBox As System.Windows.Forms.TextBox
End Class
