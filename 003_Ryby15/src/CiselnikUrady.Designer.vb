<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikUrady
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
        Dim UradLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikUrady))
        Me.CiselnikUradyDataGridView = New System.Windows.Forms.DataGridView()
        Me.CiselnikUradyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UradyDataSet = New Ryby15.UradyDataSet()
        Me.UradTextBox = New System.Windows.Forms.TextBox()
        Me.CiselnikUradyTableAdapter = New Ryby15.UradyDataSetTableAdapters.CiselnikUradyTableAdapter()
        Me.TableAdapterManager = New Ryby15.UradyDataSetTableAdapters.TableAdapterManager()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikUradyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikUradyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        UradLabel = New System.Windows.Forms.Label()
        CType(Me.CiselnikUradyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikUradyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UradyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikUradyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikUradyBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'UradLabel
        '
        UradLabel.Location = New System.Drawing.Point(49, 32)
        UradLabel.Name = "UradLabel"
        UradLabel.Size = New System.Drawing.Size(275, 18)
        UradLabel.TabIndex = 1
        UradLabel.Text = "Úřad vydávající státní rybářské lístky"
        '
        'CiselnikUradyDataGridView
        '
        Me.CiselnikUradyDataGridView.AllowUserToAddRows = False
        Me.CiselnikUradyDataGridView.AutoGenerateColumns = False
        Me.CiselnikUradyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikUradyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikUradyDataGridView.DataSource = Me.CiselnikUradyBindingSource
        Me.CiselnikUradyDataGridView.Location = New System.Drawing.Point(12, 83)
        Me.CiselnikUradyDataGridView.Name = "CiselnikUradyDataGridView"
        Me.CiselnikUradyDataGridView.ReadOnly = True
        Me.CiselnikUradyDataGridView.Size = New System.Drawing.Size(406, 456)
        Me.CiselnikUradyDataGridView.TabIndex = 3
        '
        'CiselnikUradyBindingSource
        '
        Me.CiselnikUradyBindingSource.DataMember = "CiselnikUrady"
        Me.CiselnikUradyBindingSource.DataSource = Me.UradyDataSet
        '
        'UradyDataSet
        '
        Me.UradyDataSet.DataSetName = "UradyDataSet"
        Me.UradyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UradTextBox
        '
        Me.UradTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikUradyBindingSource, "Urad", True))
        Me.UradTextBox.Location = New System.Drawing.Point(52, 53)
        Me.UradTextBox.MaxLength = 40
        Me.UradTextBox.Name = "UradTextBox"
        Me.UradTextBox.Size = New System.Drawing.Size(334, 24)
        Me.UradTextBox.TabIndex = 2
        '
        'CiselnikUradyTableAdapter
        '
        Me.CiselnikUradyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikUradyTableAdapter = Me.CiselnikUradyTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.UradyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(29, 22)
        Me.BindingNavigatorCountItem.Text = "z {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Nový"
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
        'CiselnikUradyBindingNavigatorSaveItem
        '
        Me.CiselnikUradyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikUradyBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikUradyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikUradyBindingNavigatorSaveItem.Name = "CiselnikUradyBindingNavigatorSaveItem"
        Me.CiselnikUradyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikUradyBindingNavigatorSaveItem.Text = "Uložit"
        '
        'CiselnikUradyBindingNavigator
        '
        Me.CiselnikUradyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikUradyBindingNavigator.BindingSource = Me.CiselnikUradyBindingSource
        Me.CiselnikUradyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikUradyBindingNavigator.CountItemFormat = "z {0}"
        Me.CiselnikUradyBindingNavigator.DeleteItem = Nothing
        Me.CiselnikUradyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiselnikUradyBindingNavigatorSaveItem})
        Me.CiselnikUradyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikUradyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikUradyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikUradyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikUradyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikUradyBindingNavigator.Name = "CiselnikUradyBindingNavigator"
        Me.CiselnikUradyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikUradyBindingNavigator.Size = New System.Drawing.Size(430, 25)
        Me.CiselnikUradyBindingNavigator.TabIndex = 0
        Me.CiselnikUradyBindingNavigator.Text = "BindingNavigator1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Urad"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Úřad vydávající státní rybářské lístky"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 340
        '
        'CiselnikUrady
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 551)
        Me.Controls.Add(UradLabel)
        Me.Controls.Add(Me.UradTextBox)
        Me.Controls.Add(Me.CiselnikUradyDataGridView)
        Me.Controls.Add(Me.CiselnikUradyBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CiselnikUrady"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník úřadů"
        CType(Me.CiselnikUradyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikUradyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UradyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikUradyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikUradyBindingNavigator.ResumeLayout(False)
        Me.CiselnikUradyBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UradyDataSet As Ryby15.UradyDataSet
    Friend WithEvents CiselnikUradyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikUradyTableAdapter As Ryby15.UradyDataSetTableAdapters.CiselnikUradyTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.UradyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikUradyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UradTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikUradyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikUradyBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
