<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikPopisPrace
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
        Dim PraceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikPopisPrace))
        Me.PopisPraceDataSet = New Ryby15.PopisPraceDataSet()
        Me.CiselnikPraceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikPraceTableAdapter = New Ryby15.PopisPraceDataSetTableAdapters.CiselnikPraceTableAdapter()
        Me.TableAdapterManager = New Ryby15.PopisPraceDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikPraceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CiselnikPraceBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikPraceDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PraceTextBox = New System.Windows.Forms.TextBox()
        PraceLabel = New System.Windows.Forms.Label()
        CType(Me.PopisPraceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPraceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPraceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikPraceBindingNavigator.SuspendLayout()
        CType(Me.CiselnikPraceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PraceLabel
        '
        PraceLabel.Location = New System.Drawing.Point(52, 37)
        PraceLabel.Name = "PraceLabel"
        PraceLabel.Size = New System.Drawing.Size(97, 18)
        PraceLabel.TabIndex = 1
        PraceLabel.Text = "Popis práce"
        '
        'PopisPraceDataSet
        '
        Me.PopisPraceDataSet.DataSetName = "PopisPraceDataSet"
        Me.PopisPraceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikPraceBindingSource
        '
        Me.CiselnikPraceBindingSource.DataMember = "CiselnikPrace"
        Me.CiselnikPraceBindingSource.DataSource = Me.PopisPraceDataSet
        '
        'CiselnikPraceTableAdapter
        '
        Me.CiselnikPraceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikPraceTableAdapter = Me.CiselnikPraceTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.PopisPraceDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikPraceBindingNavigator
        '
        Me.CiselnikPraceBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikPraceBindingNavigator.BindingSource = Me.CiselnikPraceBindingSource
        Me.CiselnikPraceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikPraceBindingNavigator.CountItemFormat = "z {0}"
        Me.CiselnikPraceBindingNavigator.DeleteItem = Nothing
        Me.CiselnikPraceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.CiselnikPraceBindingNavigatorSaveItem})
        Me.CiselnikPraceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikPraceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikPraceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikPraceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikPraceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikPraceBindingNavigator.Name = "CiselnikPraceBindingNavigator"
        Me.CiselnikPraceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikPraceBindingNavigator.Size = New System.Drawing.Size(302, 25)
        Me.CiselnikPraceBindingNavigator.TabIndex = 0
        Me.CiselnikPraceBindingNavigator.Text = "BindingNavigator1"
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
        'CiselnikPraceBindingNavigatorSaveItem
        '
        Me.CiselnikPraceBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikPraceBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikPraceBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikPraceBindingNavigatorSaveItem.Name = "CiselnikPraceBindingNavigatorSaveItem"
        Me.CiselnikPraceBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikPraceBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CiselnikPraceDataGridView
        '
        Me.CiselnikPraceDataGridView.AllowUserToAddRows = False
        Me.CiselnikPraceDataGridView.AutoGenerateColumns = False
        Me.CiselnikPraceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikPraceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikPraceDataGridView.DataSource = Me.CiselnikPraceBindingSource
        Me.CiselnikPraceDataGridView.Location = New System.Drawing.Point(12, 96)
        Me.CiselnikPraceDataGridView.Name = "CiselnikPraceDataGridView"
        Me.CiselnikPraceDataGridView.ReadOnly = True
        Me.CiselnikPraceDataGridView.Size = New System.Drawing.Size(278, 425)
        Me.CiselnikPraceDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Prace"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Popis práce"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 190
        '
        'PraceTextBox
        '
        Me.PraceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikPraceBindingSource, "Prace", True))
        Me.PraceTextBox.Location = New System.Drawing.Point(55, 58)
        Me.PraceTextBox.MaxLength = 20
        Me.PraceTextBox.Name = "PraceTextBox"
        Me.PraceTextBox.Size = New System.Drawing.Size(176, 24)
        Me.PraceTextBox.TabIndex = 2
        '
        'CiselnikPopisPrace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 541)
        Me.Controls.Add(PraceLabel)
        Me.Controls.Add(Me.PraceTextBox)
        Me.Controls.Add(Me.CiselnikPraceDataGridView)
        Me.Controls.Add(Me.CiselnikPraceBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CiselnikPopisPrace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník popis práce"
        CType(Me.PopisPraceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPraceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPraceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikPraceBindingNavigator.ResumeLayout(False)
        Me.CiselnikPraceBindingNavigator.PerformLayout()
        CType(Me.CiselnikPraceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PopisPraceDataSet As Ryby15.PopisPraceDataSet
    Friend WithEvents CiselnikPraceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikPraceTableAdapter As Ryby15.PopisPraceDataSetTableAdapters.CiselnikPraceTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PopisPraceDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikPraceBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CiselnikPraceBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikPraceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PraceTextBox As System.Windows.Forms.TextBox
End Class
