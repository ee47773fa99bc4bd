<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IdentifikaceClena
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IdentifikaceClena))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.CleniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleniTableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.CleniTableAdapter()
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager()
        Me.CleniBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CleniDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleniBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CleniBindingNavigator.SuspendLayout()
        CType(Me.CleniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(673, 46)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Identifikací se rozumí přiřazení čísla legiitimace člena vedené v databázi členů. " & _
            "V případě nečlena vaší MO je identifikační číslo nula!"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(17, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(254, 27)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Osoba není členem naší MO"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CleniBindingSource
        '
        Me.CleniBindingSource.DataMember = "Cleni"
        Me.CleniBindingSource.DataSource = Me.KartyClenuDataSet
        '
        'CleniTableAdapter
        '
        Me.CleniTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Brigady2014TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2015TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2016TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2017TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2018TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2019TableAdapter = Nothing
        Me.TableAdapterManager.Brigady2020TableAdapter = Nothing
        Me.TableAdapterManager.CleniTableAdapter = Me.CleniTableAdapter
        Me.TableAdapterManager.KarnaOpatreniTableAdapter = Nothing
        Me.TableAdapterManager.Platby2014TableAdapter = Nothing
        Me.TableAdapterManager.Platby2015TableAdapter = Nothing
        Me.TableAdapterManager.Platby2016TableAdapter = Nothing
        Me.TableAdapterManager.Platby2017TableAdapter = Nothing
        Me.TableAdapterManager.Platby2018TableAdapter = Nothing
        Me.TableAdapterManager.Platby2019TableAdapter = Nothing
        Me.TableAdapterManager.Platby2020TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2014TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2015TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2016TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2017TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2018TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2019TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2020TableAdapter = Nothing
        Me.TableAdapterManager.PoznamkyTableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2014TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2015TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2016TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2017TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2018TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2019TableAdapter = Nothing
        Me.TableAdapterManager.Ulovky2020TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VyznamenaniTableAdapter = Nothing
        '
        'CleniBindingNavigator
        '
        Me.CleniBindingNavigator.AddNewItem = Nothing
        Me.CleniBindingNavigator.BindingSource = Me.CleniBindingSource
        Me.CleniBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CleniBindingNavigator.DeleteItem = Nothing
        Me.CleniBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.CleniBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CleniBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CleniBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CleniBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CleniBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CleniBindingNavigator.Name = "CleniBindingNavigator"
        Me.CleniBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CleniBindingNavigator.Size = New System.Drawing.Size(701, 25)
        Me.CleniBindingNavigator.TabIndex = 0
        Me.CleniBindingNavigator.Text = "BindingNavigator1"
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
        'CleniDataGridView
        '
        Me.CleniDataGridView.AllowUserToAddRows = False
        Me.CleniDataGridView.AutoGenerateColumns = False
        Me.CleniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CleniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7})
        Me.CleniDataGridView.DataSource = Me.CleniBindingSource
        Me.CleniDataGridView.Location = New System.Drawing.Point(17, 129)
        Me.CleniDataGridView.Name = "CleniDataGridView"
        Me.CleniDataGridView.ReadOnly = True
        Me.CleniDataGridView.Size = New System.Drawing.Size(668, 232)
        Me.CleniDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Legitimace"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Legitimace"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Prijmeni"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Příjmení"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Jmeno"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Jméno"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DatumNarozeni"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Dat. nar."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 364)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(669, 26)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Dvojklikem na libovolný údaj v řádku člena přenesete jeho identifikační číslo!"
        '
        'IdentifikaceClena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 395)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CleniDataGridView)
        Me.Controls.Add(Me.CleniBindingNavigator)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "IdentifikaceClena"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Identifikace člena"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleniBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CleniBindingNavigator.ResumeLayout(False)
        Me.CleniBindingNavigator.PerformLayout()
        CType(Me.CleniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents CleniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CleniTableAdapter As Ryby15.KartyClenuDataSetTableAdapters.CleniTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CleniBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CleniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
