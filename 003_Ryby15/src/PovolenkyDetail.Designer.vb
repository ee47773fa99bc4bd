Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PovolenkyDetail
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
        Dim DatumVydaniLabel As System.Windows.Forms.Label
        Dim PlatnostDoLabel As System.Windows.Forms.Label
        Dim PovolenkuVydalLabel As System.Windows.Forms.Label
        Dim PlatnostOdLabel As System.Windows.Forms.Label
        Dim KuponLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PovolenkyDetail))
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.Povolenky2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Povolenky2014TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager()
        Me.Povolenky2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Povolenky2014BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Povolenky2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DatumVydaniTextBox = New System.Windows.Forms.TextBox()
        Me.PlatnostDoTextBox = New System.Windows.Forms.TextBox()
        Me.PlatnostOdTextBox = New System.Windows.Forms.TextBox()
        Me.PovolenkuVydalComboBox = New System.Windows.Forms.ComboBox()
        Me.VracenoCheckBox = New System.Windows.Forms.CheckBox()
        Me.KuponTextBox = New System.Windows.Forms.TextBox()
        Me.Povolenky2015TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2015TableAdapter()
        Me.Povolenky2016TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2016TableAdapter()
        Me.Povolenky2017TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2017TableAdapter()
        Me.Povolenky2018TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2018TableAdapter()
        Me.Povolenky2019TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2019TableAdapter()
        Me.Povolenky2020TableAdapter = New Ryby15.KartyClenuDataSetTableAdapters.Povolenky2020TableAdapter()
        KuponLabel = New System.Windows.Forms.Label()
        PovolenkuVydalLabel = New System.Windows.Forms.Label()
        PlatnostOdLabel = New System.Windows.Forms.Label()
        PlatnostDoLabel = New System.Windows.Forms.Label()
        DatumVydaniLabel = New System.Windows.Forms.Label()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Povolenky2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Povolenky2014BindingNavigator.SuspendLayout()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KuponLabel
        '
        KuponLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KuponLabel.Location = New System.Drawing.Point(48, 25)
        KuponLabel.Name = "KuponLabel"
        KuponLabel.Size = New System.Drawing.Size(161, 20)
        KuponLabel.TabIndex = 2
        KuponLabel.Text = "Č. kupónu (známky)"
        '
        'PovolenkuVydalLabel
        '
        PovolenkuVydalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PovolenkuVydalLabel.Location = New System.Drawing.Point(48, 145)
        PovolenkuVydalLabel.Name = "PovolenkuVydalLabel"
        PovolenkuVydalLabel.Size = New System.Drawing.Size(145, 20)
        PovolenkuVydalLabel.TabIndex = 17
        PovolenkuVydalLabel.Text = "Povolenku Vydal:"
        '
        'PlatnostOdLabel
        '
        PlatnostOdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatnostOdLabel.Location = New System.Drawing.Point(48, 85)
        PlatnostOdLabel.Name = "PlatnostOdLabel"
        PlatnostOdLabel.Size = New System.Drawing.Size(108, 20)
        PlatnostOdLabel.TabIndex = 8
        PlatnostOdLabel.Text = "Platnost od"
        '
        'PlatnostDoLabel
        '
        PlatnostDoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatnostDoLabel.Location = New System.Drawing.Point(48, 115)
        PlatnostDoLabel.Name = "PlatnostDoLabel"
        PlatnostDoLabel.Size = New System.Drawing.Size(108, 20)
        PlatnostDoLabel.TabIndex = 13
        PlatnostDoLabel.Text = "Platnost do"
        '
        'DatumVydaniLabel
        '
        DatumVydaniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumVydaniLabel.Location = New System.Drawing.Point(48, 55)
        DatumVydaniLabel.Name = "DatumVydaniLabel"
        DatumVydaniLabel.Size = New System.Drawing.Size(126, 20)
        DatumVydaniLabel.TabIndex = 4
        DatumVydaniLabel.Text = "Datum vydání"
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Povolenky2014BindingSource
        '
        Me.Povolenky2014BindingSource.DataMember = "Povolenky2014"
        Me.Povolenky2014BindingSource.DataSource = Me.KartyClenuDataSet
        '
        'Povolenky2014TableAdapter
        '
        Me.Povolenky2014TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CleniTableAdapter = Nothing
        Me.TableAdapterManager.KarnaOpatreniTableAdapter = Nothing
        Me.TableAdapterManager.Platby2014TableAdapter = Nothing
        Me.TableAdapterManager.Platby2015TableAdapter = Nothing
        Me.TableAdapterManager.Platby2016TableAdapter = Nothing
        Me.TableAdapterManager.Platby2017TableAdapter = Nothing
        Me.TableAdapterManager.Platby2018TableAdapter = Nothing
        Me.TableAdapterManager.Platby2019TableAdapter = Nothing
        Me.TableAdapterManager.Platby2020TableAdapter = Nothing
        Me.TableAdapterManager.Povolenky2014TableAdapter = Me.Povolenky2014TableAdapter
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
        'Povolenky2014BindingNavigator
        '
        Me.Povolenky2014BindingNavigator.AddNewItem = Nothing
        Me.Povolenky2014BindingNavigator.BindingSource = Me.Povolenky2014BindingSource
        Me.Povolenky2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Povolenky2014BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Povolenky2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Povolenky2014BindingNavigatorSaveItem})
        Me.Povolenky2014BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Povolenky2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Povolenky2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Povolenky2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Povolenky2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Povolenky2014BindingNavigator.Name = "Povolenky2014BindingNavigator"
        Me.Povolenky2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Povolenky2014BindingNavigator.Size = New System.Drawing.Size(729, 25)
        Me.Povolenky2014BindingNavigator.TabIndex = 0
        Me.Povolenky2014BindingNavigator.Text = "BindingNavigator1"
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
        'Povolenky2014BindingNavigatorSaveItem
        '
        Me.Povolenky2014BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Povolenky2014BindingNavigatorSaveItem.Image = CType(resources.GetObject("Povolenky2014BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Povolenky2014BindingNavigatorSaveItem.Name = "Povolenky2014BindingNavigatorSaveItem"
        Me.Povolenky2014BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Povolenky2014BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Povolenky2014DataGridView
        '
        Me.Povolenky2014DataGridView.AllowUserToAddRows = False
        Me.Povolenky2014DataGridView.AutoGenerateColumns = False
        Me.Povolenky2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Povolenky2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn1})
        Me.Povolenky2014DataGridView.DataSource = Me.Povolenky2014BindingSource
        Me.Povolenky2014DataGridView.Location = New System.Drawing.Point(12, 243)
        Me.Povolenky2014DataGridView.Name = "Povolenky2014DataGridView"
        Me.Povolenky2014DataGridView.ReadOnly = True
        Me.Povolenky2014DataGridView.Size = New System.Drawing.Size(705, 213)
        Me.Povolenky2014DataGridView.TabIndex = 20
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Kupon"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Kupon (známka)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "DatumVydani"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Vydána dne"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PlatnostOd"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Platnost od"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "PlatnostDo"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Platnost do"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 120
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Vraceno"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Vráceno"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(DatumVydaniLabel)
        Me.GroupBox1.Controls.Add(Me.DatumVydaniTextBox)
        Me.GroupBox1.Controls.Add(PlatnostDoLabel)
        Me.GroupBox1.Controls.Add(Me.PlatnostDoTextBox)
        Me.GroupBox1.Controls.Add(PlatnostOdLabel)
        Me.GroupBox1.Controls.Add(Me.PlatnostOdTextBox)
        Me.GroupBox1.Controls.Add(PovolenkuVydalLabel)
        Me.GroupBox1.Controls.Add(Me.PovolenkuVydalComboBox)
        Me.GroupBox1.Controls.Add(Me.VracenoCheckBox)
        Me.GroupBox1.Controls.Add(KuponLabel)
        Me.GroupBox1.Controls.Add(Me.KuponTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 208)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Povolenky"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6.Location = New System.Drawing.Point(518, 115)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(60, 26)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "31.12."
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7.Location = New System.Drawing.Point(443, 115)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 26)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "30.11."
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.Location = New System.Drawing.Point(593, 85)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(60, 26)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "16.4."
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.Location = New System.Drawing.Point(518, 85)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 26)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "1.1."
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(443, 85)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 26)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Dnes"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(518, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 26)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Včera"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(443, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 26)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Dnes"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DatumVydaniTextBox
        '
        Me.DatumVydaniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "DatumVydani", True))
        Me.DatumVydaniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumVydaniTextBox.Location = New System.Drawing.Point(232, 55)
        Me.DatumVydaniTextBox.Name = "DatumVydaniTextBox"
        Me.DatumVydaniTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumVydaniTextBox.TabIndex = 5
        '
        'PlatnostDoTextBox
        '
        Me.PlatnostDoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "PlatnostDo", True))
        Me.PlatnostDoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatnostDoTextBox.Location = New System.Drawing.Point(232, 115)
        Me.PlatnostDoTextBox.Name = "PlatnostDoTextBox"
        Me.PlatnostDoTextBox.Size = New System.Drawing.Size(100, 26)
        Me.PlatnostDoTextBox.TabIndex = 14
        '
        'PlatnostOdTextBox
        '
        Me.PlatnostOdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "PlatnostOd", True))
        Me.PlatnostOdTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatnostOdTextBox.Location = New System.Drawing.Point(232, 85)
        Me.PlatnostOdTextBox.Name = "PlatnostOdTextBox"
        Me.PlatnostOdTextBox.Size = New System.Drawing.Size(100, 26)
        Me.PlatnostOdTextBox.TabIndex = 9
        '
        'PovolenkuVydalComboBox
        '
        Me.PovolenkuVydalComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "PovolenkuVydal", True))
        Me.PovolenkuVydalComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PovolenkuVydalComboBox.FormattingEnabled = True
        Me.PovolenkuVydalComboBox.Location = New System.Drawing.Point(232, 145)
        Me.PovolenkuVydalComboBox.Name = "PovolenkuVydalComboBox"
        Me.PovolenkuVydalComboBox.Size = New System.Drawing.Size(425, 28)
        Me.PovolenkuVydalComboBox.Sorted = True
        Me.PovolenkuVydalComboBox.TabIndex = 18
        '
        'VracenoCheckBox
        '
        Me.VracenoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Povolenky2014BindingSource, "Vraceno", True))
        Me.VracenoCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VracenoCheckBox.Location = New System.Drawing.Point(232, 176)
        Me.VracenoCheckBox.Name = "VracenoCheckBox"
        Me.VracenoCheckBox.Size = New System.Drawing.Size(425, 24)
        Me.VracenoCheckBox.TabIndex = 19
        Me.VracenoCheckBox.Text = "Výkaz úlovků a docházek vrácen"
        Me.VracenoCheckBox.UseVisualStyleBackColor = True
        '
        'KuponTextBox
        '
        Me.KuponTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Povolenky2014BindingSource, "Kupon", True))
        Me.KuponTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KuponTextBox.Location = New System.Drawing.Point(232, 25)
        Me.KuponTextBox.MaxLength = 12
        Me.KuponTextBox.Name = "KuponTextBox"
        Me.KuponTextBox.Size = New System.Drawing.Size(119, 26)
        Me.KuponTextBox.TabIndex = 3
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
        'PovolenkyDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 468)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Povolenky2014DataGridView)
        Me.Controls.Add(Me.Povolenky2014BindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "PovolenkyDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Povolenky vydané členovi"
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Povolenky2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Povolenky2014BindingNavigator.ResumeLayout(False)
        Me.Povolenky2014BindingNavigator.PerformLayout()
        CType(Me.Povolenky2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents Povolenky2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Povolenky2014TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Povolenky2014TableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.KartyClenuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Povolenky2014BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Povolenky2014BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Povolenky2014DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DatumVydaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlatnostDoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlatnostOdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PovolenkuVydalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VracenoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents KuponTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Povolenky2015TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Povolenky2015TableAdapter
    Friend WithEvents Povolenky2016TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Povolenky2016TableAdapter
    Friend WithEvents Povolenky2017TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Povolenky2017TableAdapter
    Friend WithEvents Povolenky2018TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Povolenky2018TableAdapter
    Friend WithEvents Povolenky2019TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Povolenky2019TableAdapter
    Friend WithEvents Povolenky2020TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Povolenky2020TableAdapter
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
