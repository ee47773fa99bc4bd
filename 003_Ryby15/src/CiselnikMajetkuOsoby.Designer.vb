<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikMajetkuOsoby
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
        Dim OsobaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikMajetkuOsoby))
        Me.CiselnikmajetekOsobyDataSet = New Ryby15.CiselnikmajetekOsobyDataSet()
        Me.CiselnikMajetekOsobyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikMajetekOsobyTableAdapter = New Ryby15.CiselnikmajetekOsobyDataSetTableAdapters.CiselnikMajetekOsobyTableAdapter()
        Me.TableAdapterManager = New Ryby15.CiselnikmajetekOsobyDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikMajetekOsobyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CiselnikMajetekOsobyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikMajetekOsobyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OsobaTextBox = New System.Windows.Forms.TextBox()
        OsobaLabel = New System.Windows.Forms.Label()
        CType(Me.CiselnikmajetekOsobyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikMajetekOsobyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikMajetekOsobyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikMajetekOsobyBindingNavigator.SuspendLayout()
        CType(Me.CiselnikMajetekOsobyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OsobaLabel
        '
        OsobaLabel.Location = New System.Drawing.Point(47, 39)
        OsobaLabel.Name = "OsobaLabel"
        OsobaLabel.Size = New System.Drawing.Size(156, 20)
        OsobaLabel.TabIndex = 1
        OsobaLabel.Text = "Odpovědná osoba"
        '
        'CiselnikmajetekOsobyDataSet
        '
        Me.CiselnikmajetekOsobyDataSet.DataSetName = "CiselnikmajetekOsobyDataSet"
        Me.CiselnikmajetekOsobyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikMajetekOsobyBindingSource
        '
        Me.CiselnikMajetekOsobyBindingSource.DataMember = "CiselnikMajetekOsoby"
        Me.CiselnikMajetekOsobyBindingSource.DataSource = Me.CiselnikmajetekOsobyDataSet
        '
        'CiselnikMajetekOsobyTableAdapter
        '
        Me.CiselnikMajetekOsobyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikMajetekOsobyTableAdapter = Me.CiselnikMajetekOsobyTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.CiselnikmajetekOsobyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikMajetekOsobyBindingNavigator
        '
        Me.CiselnikMajetekOsobyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikMajetekOsobyBindingNavigator.BindingSource = Me.CiselnikMajetekOsobyBindingSource
        Me.CiselnikMajetekOsobyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikMajetekOsobyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CiselnikMajetekOsobyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CiselnikMajetekOsobyBindingNavigatorSaveItem})
        Me.CiselnikMajetekOsobyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiselnikMajetekOsobyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikMajetekOsobyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikMajetekOsobyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikMajetekOsobyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikMajetekOsobyBindingNavigator.Name = "CiselnikMajetekOsobyBindingNavigator"
        Me.CiselnikMajetekOsobyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikMajetekOsobyBindingNavigator.Size = New System.Drawing.Size(296, 25)
        Me.CiselnikMajetekOsobyBindingNavigator.TabIndex = 0
        Me.CiselnikMajetekOsobyBindingNavigator.Text = "BindingNavigator1"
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
        'CiselnikMajetekOsobyBindingNavigatorSaveItem
        '
        Me.CiselnikMajetekOsobyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikMajetekOsobyBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikMajetekOsobyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikMajetekOsobyBindingNavigatorSaveItem.Name = "CiselnikMajetekOsobyBindingNavigatorSaveItem"
        Me.CiselnikMajetekOsobyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikMajetekOsobyBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CiselnikMajetekOsobyDataGridView
        '
        Me.CiselnikMajetekOsobyDataGridView.AllowUserToAddRows = False
        Me.CiselnikMajetekOsobyDataGridView.AutoGenerateColumns = False
        Me.CiselnikMajetekOsobyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikMajetekOsobyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.CiselnikMajetekOsobyDataGridView.DataSource = Me.CiselnikMajetekOsobyBindingSource
        Me.CiselnikMajetekOsobyDataGridView.Location = New System.Drawing.Point(12, 108)
        Me.CiselnikMajetekOsobyDataGridView.Name = "CiselnikMajetekOsobyDataGridView"
        Me.CiselnikMajetekOsobyDataGridView.ReadOnly = True
        Me.CiselnikMajetekOsobyDataGridView.Size = New System.Drawing.Size(271, 423)
        Me.CiselnikMajetekOsobyDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Osoba"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Odpovědná osoba"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'OsobaTextBox
        '
        Me.OsobaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikMajetekOsobyBindingSource, "Osoba", True))
        Me.OsobaTextBox.Location = New System.Drawing.Point(51, 62)
        Me.OsobaTextBox.MaxLength = 20
        Me.OsobaTextBox.Name = "OsobaTextBox"
        Me.OsobaTextBox.Size = New System.Drawing.Size(195, 26)
        Me.OsobaTextBox.TabIndex = 2
        '
        'CiselnikMajetkuOsoby
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(296, 551)
        Me.Controls.Add(OsobaLabel)
        Me.Controls.Add(Me.OsobaTextBox)
        Me.Controls.Add(Me.CiselnikMajetekOsobyDataGridView)
        Me.Controls.Add(Me.CiselnikMajetekOsobyBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "CiselnikMajetkuOsoby"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Odpovědné osoby"
        CType(Me.CiselnikmajetekOsobyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikMajetekOsobyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikMajetekOsobyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikMajetekOsobyBindingNavigator.ResumeLayout(False)
        Me.CiselnikMajetekOsobyBindingNavigator.PerformLayout()
        CType(Me.CiselnikMajetekOsobyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CiselnikmajetekOsobyDataSet As Ryby15.CiselnikmajetekOsobyDataSet
    Friend WithEvents CiselnikMajetekOsobyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikMajetekOsobyTableAdapter As Ryby15.CiselnikmajetekOsobyDataSetTableAdapters.CiselnikMajetekOsobyTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.CiselnikmajetekOsobyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikMajetekOsobyBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CiselnikMajetekOsobyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikMajetekOsobyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OsobaTextBox As System.Windows.Forms.TextBox
End Class
