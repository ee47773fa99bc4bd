<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikMistoPrace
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
        Dim MistoPraceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikMistoPrace))
        Me.MistoPraceDataSet = New Ryby15.MistoPraceDataSet
        Me.CiselnikMistoPraceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikMistoPraceTableAdapter = New Ryby15.MistoPraceDataSetTableAdapters.CiselnikMistoPraceTableAdapter
        Me.TableAdapterManager = New Ryby15.MistoPraceDataSetTableAdapters.TableAdapterManager
        Me.CiselnikMistoPraceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CiselnikMistoPraceBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.CiselnikMistoPraceDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MistoPraceTextBox = New System.Windows.Forms.TextBox
        MistoPraceLabel = New System.Windows.Forms.Label
        CType(Me.MistoPraceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikMistoPraceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikMistoPraceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikMistoPraceBindingNavigator.SuspendLayout()
        CType(Me.CiselnikMistoPraceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MistoPraceLabel
        '
        MistoPraceLabel.Location = New System.Drawing.Point(52, 35)
        MistoPraceLabel.Name = "MistoPraceLabel"
        MistoPraceLabel.Size = New System.Drawing.Size(92, 18)
        MistoPraceLabel.TabIndex = 1
        MistoPraceLabel.Text = "Místo práce"
        '
        'MistoPraceDataSet
        '
        Me.MistoPraceDataSet.DataSetName = "MistoPraceDataSet"
        Me.MistoPraceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikMistoPraceBindingSource
        '
        Me.CiselnikMistoPraceBindingSource.DataMember = "CiselnikMistoPrace"
        Me.CiselnikMistoPraceBindingSource.DataSource = Me.MistoPraceDataSet
        '
        'CiselnikMistoPraceTableAdapter
        '
        Me.CiselnikMistoPraceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikMistoPraceTableAdapter = Me.CiselnikMistoPraceTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.MistoPraceDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikMistoPraceBindingNavigator
        '
        Me.CiselnikMistoPraceBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikMistoPraceBindingNavigator.BindingSource = Me.CiselnikMistoPraceBindingSource
        Me.CiselnikMistoPraceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikMistoPraceBindingNavigator.CountItemFormat = "z {0}"
        Me.CiselnikMistoPraceBindingNavigator.DeleteItem = Nothing
        Me.CiselnikMistoPraceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.CiselnikMistoPraceBindingNavigatorSaveItem})
        Me.CiselnikMistoPraceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikMistoPraceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikMistoPraceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikMistoPraceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikMistoPraceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikMistoPraceBindingNavigator.Name = "CiselnikMistoPraceBindingNavigator"
        Me.CiselnikMistoPraceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikMistoPraceBindingNavigator.Size = New System.Drawing.Size(295, 25)
        Me.CiselnikMistoPraceBindingNavigator.TabIndex = 0
        Me.CiselnikMistoPraceBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorMoveNextItem.Text = "Následující"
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
        'CiselnikMistoPraceBindingNavigatorSaveItem
        '
        Me.CiselnikMistoPraceBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikMistoPraceBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikMistoPraceBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikMistoPraceBindingNavigatorSaveItem.Name = "CiselnikMistoPraceBindingNavigatorSaveItem"
        Me.CiselnikMistoPraceBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikMistoPraceBindingNavigatorSaveItem.Text = "Uložit"
        '
        'CiselnikMistoPraceDataGridView
        '
        Me.CiselnikMistoPraceDataGridView.AllowUserToAddRows = False
        Me.CiselnikMistoPraceDataGridView.AutoGenerateColumns = False
        Me.CiselnikMistoPraceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikMistoPraceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikMistoPraceDataGridView.DataSource = Me.CiselnikMistoPraceBindingSource
        Me.CiselnikMistoPraceDataGridView.Location = New System.Drawing.Point(15, 90)
        Me.CiselnikMistoPraceDataGridView.Name = "CiselnikMistoPraceDataGridView"
        Me.CiselnikMistoPraceDataGridView.ReadOnly = True
        Me.CiselnikMistoPraceDataGridView.Size = New System.Drawing.Size(264, 441)
        Me.CiselnikMistoPraceDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MistoPrace"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Místo práce (brigády)"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 190
        '
        'MistoPraceTextBox
        '
        Me.MistoPraceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikMistoPraceBindingSource, "MistoPrace", True))
        Me.MistoPraceTextBox.Location = New System.Drawing.Point(55, 56)
        Me.MistoPraceTextBox.MaxLength = 20
        Me.MistoPraceTextBox.Name = "MistoPraceTextBox"
        Me.MistoPraceTextBox.Size = New System.Drawing.Size(169, 24)
        Me.MistoPraceTextBox.TabIndex = 2
        '
        'CiselnikMistoPrace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(295, 543)
        Me.Controls.Add(MistoPraceLabel)
        Me.Controls.Add(Me.MistoPraceTextBox)
        Me.Controls.Add(Me.CiselnikMistoPraceDataGridView)
        Me.Controls.Add(Me.CiselnikMistoPraceBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CiselnikMistoPrace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník místo práce"
        CType(Me.MistoPraceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikMistoPraceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikMistoPraceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikMistoPraceBindingNavigator.ResumeLayout(False)
        Me.CiselnikMistoPraceBindingNavigator.PerformLayout()
        CType(Me.CiselnikMistoPraceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MistoPraceDataSet As Ryby15.MistoPraceDataSet
    Friend WithEvents CiselnikMistoPraceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikMistoPraceTableAdapter As Ryby15.MistoPraceDataSetTableAdapters.CiselnikMistoPraceTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.MistoPraceDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikMistoPraceBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CiselnikMistoPraceBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikMistoPraceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MistoPraceTextBox As System.Windows.Forms.TextBox
End Class
