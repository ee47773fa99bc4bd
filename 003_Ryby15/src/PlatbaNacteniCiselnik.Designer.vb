<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlatbaNacteniCiselnik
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlatbaNacteniCiselnik))
        Me.CiselnikPlatebDataSet = New Ryby15.CiselnikPlatebDataSet()
        Me.CiselnikPlatbyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikPlatbyTableAdapter = New Ryby15.CiselnikPlatebDataSetTableAdapters.CiselnikPlatbyTableAdapter()
        Me.TableAdapterManager = New Ryby15.CiselnikPlatebDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikPlatbyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CiselnikPlatbyDataGridView = New System.Windows.Forms.DataGridView()
        Me.TextPopis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.CiselnikPlatebDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPlatbyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPlatbyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikPlatbyBindingNavigator.SuspendLayout()
        CType(Me.CiselnikPlatbyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CiselnikPlatebDataSet
        '
        Me.CiselnikPlatebDataSet.DataSetName = "CiselnikPlatebDataSet"
        Me.CiselnikPlatebDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikPlatbyBindingSource
        '
        Me.CiselnikPlatbyBindingSource.DataMember = "CiselnikPlatby"
        Me.CiselnikPlatbyBindingSource.DataSource = Me.CiselnikPlatebDataSet
        '
        'CiselnikPlatbyTableAdapter
        '
        Me.CiselnikPlatbyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikPlatbyTableAdapter = Me.CiselnikPlatbyTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.CiselnikPlatebDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikPlatbyBindingNavigator
        '
        Me.CiselnikPlatbyBindingNavigator.AddNewItem = Nothing
        Me.CiselnikPlatbyBindingNavigator.BindingSource = Me.CiselnikPlatbyBindingSource
        Me.CiselnikPlatbyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikPlatbyBindingNavigator.DeleteItem = Nothing
        Me.CiselnikPlatbyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.CiselnikPlatbyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikPlatbyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikPlatbyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikPlatbyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikPlatbyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikPlatbyBindingNavigator.Name = "CiselnikPlatbyBindingNavigator"
        Me.CiselnikPlatbyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikPlatbyBindingNavigator.Size = New System.Drawing.Size(628, 25)
        Me.CiselnikPlatbyBindingNavigator.TabIndex = 0
        Me.CiselnikPlatbyBindingNavigator.Text = "BindingNavigator1"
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
        'CiselnikPlatbyDataGridView
        '
        Me.CiselnikPlatbyDataGridView.AllowUserToAddRows = False
        Me.CiselnikPlatbyDataGridView.AutoGenerateColumns = False
        Me.CiselnikPlatbyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikPlatbyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TextPopis, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.CiselnikPlatbyDataGridView.DataSource = Me.CiselnikPlatbyBindingSource
        Me.CiselnikPlatbyDataGridView.Location = New System.Drawing.Point(16, 28)
        Me.CiselnikPlatbyDataGridView.Name = "CiselnikPlatbyDataGridView"
        Me.CiselnikPlatbyDataGridView.ReadOnly = True
        Me.CiselnikPlatbyDataGridView.Size = New System.Drawing.Size(600, 371)
        Me.CiselnikPlatbyDataGridView.TabIndex = 1
        '
        'TextPopis
        '
        Me.TextPopis.DataPropertyName = "TextPopis"
        Me.TextPopis.HeaderText = "Text - popis"
        Me.TextPopis.Name = "TextPopis"
        Me.TextPopis.ReadOnly = True
        Me.TextPopis.Width = 340
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Castka"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Částka"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Pohyb"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pohyb"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 402)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(600, 26)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Dvojklikem na libovolný údaj v řádku člena přenesete jeho identifikační číslo!"
        '
        'PlatbaNacteniCiselnik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 425)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CiselnikPlatbyDataGridView)
        Me.Controls.Add(Me.CiselnikPlatbyBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "PlatbaNacteniCiselnik"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Načtení platby z číselníku"
        CType(Me.CiselnikPlatebDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPlatbyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPlatbyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikPlatbyBindingNavigator.ResumeLayout(False)
        Me.CiselnikPlatbyBindingNavigator.PerformLayout()
        CType(Me.CiselnikPlatbyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CiselnikPlatebDataSet As Ryby15.CiselnikPlatebDataSet
    Friend WithEvents CiselnikPlatbyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikPlatbyTableAdapter As Ryby15.CiselnikPlatebDataSetTableAdapters.CiselnikPlatbyTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.CiselnikPlatebDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikPlatbyBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CiselnikPlatbyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextPopis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
