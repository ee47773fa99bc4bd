<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NactiHostaPovolenky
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NactiHostaPovolenky))
        Me.PovolenkyDataSet = New Ryby15.PovolenkyDataSet()
        Me.Povolenky2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Povolenky2014TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.PovolenkyDataSetTableAdapters.TableAdapterManager()
        Me.Povolenky2015TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2015TableAdapter()
        Me.Povolenky2016TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2016TableAdapter()
        Me.Povolenky2017TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2017TableAdapter()
        Me.Povolenky2018TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2018TableAdapter()
        Me.Povolenky2019TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2019TableAdapter()
        Me.Povolenky2020TableAdapter = New Ryby15.PovolenkyDataSetTableAdapters.Povolenky2020TableAdapter()
        Me.Povolenky2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Povolenky2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZMO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListekCislo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListekVydal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListekPlatnost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PovolenkyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Povolenky2014BindingNavigator.SuspendLayout()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PovolenkyDataSet
        '
        Me.PovolenkyDataSet.DataSetName = "PovolenkyDataSet"
        Me.PovolenkyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Povolenky2014BindingSource
        '
        Me.Povolenky2014BindingSource.DataMember = "Povolenky2014"
        Me.Povolenky2014BindingSource.DataSource = Me.PovolenkyDataSet
        '
        'Povolenky2014TableAdapter
        '
        Me.Povolenky2014TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Povolenky2014TableAdapter = Me.Povolenky2014TableAdapter
        Me.TableAdapterManager.Povolenky2015TableAdapter = Me.Povolenky2015TableAdapter
        Me.TableAdapterManager.Povolenky2016TableAdapter = Me.Povolenky2016TableAdapter
        Me.TableAdapterManager.Povolenky2017TableAdapter = Me.Povolenky2017TableAdapter
        Me.TableAdapterManager.Povolenky2018TableAdapter = Me.Povolenky2018TableAdapter
        Me.TableAdapterManager.Povolenky2019TableAdapter = Me.Povolenky2019TableAdapter
        Me.TableAdapterManager.Povolenky2020TableAdapter = Me.Povolenky2020TableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.PovolenkyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Povolenky2015TableAdapter
        '
        Me.Povolenky2015TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2016TableAdapter
        '
        Me.Povolenky2016TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2017TableAdapter
        '
        Me.Povolenky2017TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2018TableAdapter
        '
        Me.Povolenky2018TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2019TableAdapter
        '
        Me.Povolenky2019TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2020TableAdapter
        '
        Me.Povolenky2020TableAdapter.ClearBeforeFill = True
        '
        'Povolenky2014BindingNavigator
        '
        Me.Povolenky2014BindingNavigator.AddNewItem = Nothing
        Me.Povolenky2014BindingNavigator.BindingSource = Me.Povolenky2014BindingSource
        Me.Povolenky2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Povolenky2014BindingNavigator.DeleteItem = Nothing
        Me.Povolenky2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.Povolenky2014BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Povolenky2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Povolenky2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Povolenky2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Povolenky2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Povolenky2014BindingNavigator.Name = "Povolenky2014BindingNavigator"
        Me.Povolenky2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Povolenky2014BindingNavigator.Size = New System.Drawing.Size(940, 25)
        Me.Povolenky2014BindingNavigator.TabIndex = 0
        Me.Povolenky2014BindingNavigator.Text = "BindingNavigator1"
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
        'Povolenky2014DataGridView
        '
        Me.Povolenky2014DataGridView.AllowUserToAddRows = False
        Me.Povolenky2014DataGridView.AutoGenerateColumns = False
        Me.Povolenky2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Povolenky2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.ZMO, Me.DataGridViewTextBoxColumn5, Me.ListekCislo, Me.ListekVydal, Me.ListekPlatnost})
        Me.Povolenky2014DataGridView.DataSource = Me.Povolenky2014BindingSource
        Me.Povolenky2014DataGridView.Location = New System.Drawing.Point(12, 34)
        Me.Povolenky2014DataGridView.Name = "Povolenky2014DataGridView"
        Me.Povolenky2014DataGridView.ReadOnly = True
        Me.Povolenky2014DataGridView.Size = New System.Drawing.Size(916, 244)
        Me.Povolenky2014DataGridView.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 281)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(801, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Kliknutím na libovolný údaj z řádku požadovaného držitele povolenky vložíte požado" &
    "vané údaje!"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Drzitel"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Držitel"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 250
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Adresa"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Adresa"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 250
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DatumNarozeni"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Dat. nar."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'ZMO
        '
        Me.ZMO.DataPropertyName = "ZMO"
        Me.ZMO.HeaderText = "Z MO"
        Me.ZMO.Name = "ZMO"
        Me.ZMO.ReadOnly = True
        Me.ZMO.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Legitimace"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Legitimace"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'ListekCislo
        '
        Me.ListekCislo.DataPropertyName = "ListekCislo"
        Me.ListekCislo.HeaderText = "Lístek číslo"
        Me.ListekCislo.Name = "ListekCislo"
        Me.ListekCislo.ReadOnly = True
        Me.ListekCislo.Width = 120
        '
        'ListekVydal
        '
        Me.ListekVydal.DataPropertyName = "ListekVydal"
        Me.ListekVydal.HeaderText = "Lístek vydal"
        Me.ListekVydal.Name = "ListekVydal"
        Me.ListekVydal.ReadOnly = True
        Me.ListekVydal.Width = 200
        '
        'ListekPlatnost
        '
        Me.ListekPlatnost.DataPropertyName = "ListekPlatnost"
        Me.ListekPlatnost.HeaderText = "Lístek platnost"
        Me.ListekPlatnost.Name = "ListekPlatnost"
        Me.ListekPlatnost.ReadOnly = True
        Me.ListekPlatnost.Width = 120
        '
        'NactiHostaPovolenky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 309)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Povolenky2014DataGridView)
        Me.Controls.Add(Me.Povolenky2014BindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "NactiHostaPovolenky"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Načti držitele hostovské povolenky"
        CType(Me.PovolenkyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Povolenky2014BindingNavigator.ResumeLayout(False)
        Me.Povolenky2014BindingNavigator.PerformLayout()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PovolenkyDataSet As Ryby15.PovolenkyDataSet
    Friend WithEvents Povolenky2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Povolenky2014TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2014TableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PovolenkyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Povolenky2014BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Povolenky2014DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Povolenky2015TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2015TableAdapter
    Friend WithEvents Povolenky2016TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2016TableAdapter
    Friend WithEvents Povolenky2017TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2017TableAdapter
    Friend WithEvents Povolenky2018TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2018TableAdapter
    Friend WithEvents Povolenky2019TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2019TableAdapter
    Friend WithEvents Povolenky2020TableAdapter As Ryby15.PovolenkyDataSetTableAdapters.Povolenky2020TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZMO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListekCislo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListekVydal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListekPlatnost As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
