<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Platby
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
        Dim TextLabel As System.Windows.Forms.Label
        Dim CastkaPrijemLabel As System.Windows.Forms.Label
        Dim CastkaVydejLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim PlatilPrevzalLabel As System.Windows.Forms.Label
        Dim DokladLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Platby))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Platby2014BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Platby2014BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlatbyDataSet = New Ryby15.PlatbyDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.Platby2014BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Platby2014DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextPopis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Doklad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.IDClenaLabel1 = New System.Windows.Forms.Label()
        Me.TextPopisComboBox = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.HotovostCheckBox = New System.Windows.Forms.CheckBox()
        Me.DokladTextBox = New System.Windows.Forms.TextBox()
        Me.PlatilPrevzalTextBox = New System.Windows.Forms.TextBox()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        Me.CastkaVydejTextBox = New System.Windows.Forms.TextBox()
        Me.CastkaPrijemTextBox = New System.Windows.Forms.TextBox()
        Me.KartyClenuDataSet = New Ryby15.KartyClenuDataSet()
        Me.Platby2014TableAdapter = New Ryby15.PlatbyDataSetTableAdapters.Platby2014TableAdapter()
        Me.TableAdapterManager = New Ryby15.PlatbyDataSetTableAdapters.TableAdapterManager()
        Me.Platby2015TableAdapter = New Ryby15.PlatbyDataSetTableAdapters.Platby2015TableAdapter()
        Me.Platby2016TableAdapter = New Ryby15.PlatbyDataSetTableAdapters.Platby2016TableAdapter()
        Me.Platby2017TableAdapter = New Ryby15.PlatbyDataSetTableAdapters.Platby2017TableAdapter()
        Me.Platby2018TableAdapter = New Ryby15.PlatbyDataSetTableAdapters.Platby2018TableAdapter()
        Me.Platby2019TableAdapter = New Ryby15.PlatbyDataSetTableAdapters.Platby2019TableAdapter()
        Me.Platby2020TableAdapter = New Ryby15.PlatbyDataSetTableAdapters.Platby2020TableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TiskDokladuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        TextLabel = New System.Windows.Forms.Label()
        CastkaPrijemLabel = New System.Windows.Forms.Label()
        CastkaVydejLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        PlatilPrevzalLabel = New System.Windows.Forms.Label()
        DokladLabel = New System.Windows.Forms.Label()
        CType(Me.Platby2014BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Platby2014BindingNavigator.SuspendLayout()
        CType(Me.Platby2014BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlatbyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Platby2014DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextLabel
        '
        TextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TextLabel.Location = New System.Drawing.Point(240, 22)
        TextLabel.Name = "TextLabel"
        TextLabel.Size = New System.Drawing.Size(362, 20)
        TextLabel.TabIndex = 6
        TextLabel.Text = "Text - popis"
        '
        'CastkaPrijemLabel
        '
        CastkaPrijemLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CastkaPrijemLabel.Location = New System.Drawing.Point(10, 74)
        CastkaPrijemLabel.Name = "CastkaPrijemLabel"
        CastkaPrijemLabel.Size = New System.Drawing.Size(55, 20)
        CastkaPrijemLabel.TabIndex = 8
        CastkaPrijemLabel.Text = "Příjem"
        '
        'CastkaVydejLabel
        '
        CastkaVydejLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CastkaVydejLabel.Location = New System.Drawing.Point(130, 74)
        CastkaVydejLabel.Name = "CastkaVydejLabel"
        CastkaVydejLabel.Size = New System.Drawing.Size(55, 20)
        CastkaVydejLabel.TabIndex = 10
        CastkaVydejLabel.Text = "Výdej"
        '
        'DatumLabel
        '
        DatumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumLabel.Location = New System.Drawing.Point(10, 22)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(59, 20)
        DatumLabel.TabIndex = 2
        DatumLabel.Text = "Datum"
        '
        'PlatilPrevzalLabel
        '
        PlatilPrevzalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PlatilPrevzalLabel.Location = New System.Drawing.Point(10, 126)
        PlatilPrevzalLabel.Name = "PlatilPrevzalLabel"
        PlatilPrevzalLabel.Size = New System.Drawing.Size(116, 20)
        PlatilPrevzalLabel.TabIndex = 14
        PlatilPrevzalLabel.Text = "Platil / převzal"
        '
        'DokladLabel
        '
        DokladLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DokladLabel.Location = New System.Drawing.Point(128, 22)
        DokladLabel.Name = "DokladLabel"
        DokladLabel.Size = New System.Drawing.Size(61, 20)
        DokladLabel.TabIndex = 4
        DokladLabel.Text = "Doklad"
        '
        'Platby2014BindingNavigator
        '
        Me.Platby2014BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Platby2014BindingNavigator.BindingSource = Me.Platby2014BindingSource
        Me.Platby2014BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Platby2014BindingNavigator.DeleteItem = Nothing
        Me.Platby2014BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Platby2014BindingNavigatorSaveItem})
        Me.Platby2014BindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.Platby2014BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Platby2014BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Platby2014BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Platby2014BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Platby2014BindingNavigator.Name = "Platby2014BindingNavigator"
        Me.Platby2014BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Platby2014BindingNavigator.Size = New System.Drawing.Size(786, 25)
        Me.Platby2014BindingNavigator.TabIndex = 0
        Me.Platby2014BindingNavigator.Text = "BindingNavigator1"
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
        'Platby2014BindingSource
        '
        Me.Platby2014BindingSource.DataMember = "Platby2014"
        Me.Platby2014BindingSource.DataSource = Me.PlatbyDataSet
        '
        'PlatbyDataSet
        '
        Me.PlatbyDataSet.DataSetName = "PlatbyDataSet"
        Me.PlatbyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'Platby2014BindingNavigatorSaveItem
        '
        Me.Platby2014BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Platby2014BindingNavigatorSaveItem.Image = CType(resources.GetObject("Platby2014BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Platby2014BindingNavigatorSaveItem.Name = "Platby2014BindingNavigatorSaveItem"
        Me.Platby2014BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Platby2014BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Platby2014DataGridView
        '
        Me.Platby2014DataGridView.AllowUserToAddRows = False
        Me.Platby2014DataGridView.AutoGenerateColumns = False
        Me.Platby2014DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Platby2014DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.TextPopis, Me.Doklad, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Platby2014DataGridView.DataSource = Me.Platby2014BindingSource
        Me.Platby2014DataGridView.Location = New System.Drawing.Point(12, 249)
        Me.Platby2014DataGridView.Name = "Platby2014DataGridView"
        Me.Platby2014DataGridView.ReadOnly = True
        Me.Platby2014DataGridView.Size = New System.Drawing.Size(762, 206)
        Me.Platby2014DataGridView.TabIndex = 20
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TextPopis
        '
        Me.TextPopis.DataPropertyName = "TextPopis"
        Me.TextPopis.HeaderText = "Text - popis"
        Me.TextPopis.Name = "TextPopis"
        Me.TextPopis.ReadOnly = True
        Me.TextPopis.Width = 300
        '
        'Doklad
        '
        Me.Doklad.DataPropertyName = "Doklad"
        Me.Doklad.HeaderText = "Doklad"
        Me.Doklad.Name = "Doklad"
        Me.Doklad.ReadOnly = True
        Me.Doklad.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Doklad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CastkaPrijem"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Příjem"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CastkaVydej"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "Výdej"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.TextPopisComboBox)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.HotovostCheckBox)
        Me.GroupBox1.Controls.Add(DokladLabel)
        Me.GroupBox1.Controls.Add(Me.DokladTextBox)
        Me.GroupBox1.Controls.Add(PlatilPrevzalLabel)
        Me.GroupBox1.Controls.Add(Me.PlatilPrevzalTextBox)
        Me.GroupBox1.Controls.Add(DatumLabel)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Controls.Add(CastkaVydejLabel)
        Me.GroupBox1.Controls.Add(Me.CastkaVydejTextBox)
        Me.GroupBox1.Controls.Add(CastkaPrijemLabel)
        Me.GroupBox1.Controls.Add(Me.CastkaPrijemTextBox)
        Me.GroupBox1.Controls.Add(TextLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(762, 185)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Záznam platby"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.IDClenaLabel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(481, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(275, 53)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Legitimace "
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(208, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(57, 26)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Host"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(145, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 26)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Člen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'IDClenaLabel1
        '
        Me.IDClenaLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDClenaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "IDClena", True))
        Me.IDClenaLabel1.Location = New System.Drawing.Point(11, 21)
        Me.IDClenaLabel1.Name = "IDClenaLabel1"
        Me.IDClenaLabel1.Size = New System.Drawing.Size(128, 23)
        Me.IDClenaLabel1.TabIndex = 17
        Me.IDClenaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextPopisComboBox
        '
        Me.TextPopisComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "TextPopis", True))
        Me.TextPopisComboBox.FormattingEnabled = True
        Me.TextPopisComboBox.Location = New System.Drawing.Point(240, 44)
        Me.TextPopisComboBox.Name = "TextPopisComboBox"
        Me.TextPopisComboBox.Size = New System.Drawing.Size(407, 28)
        Me.TextPopisComboBox.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(240, 95)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(199, 28)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Načíst částky z číselníku"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'HotovostCheckBox
        '
        Me.HotovostCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Platby2014BindingSource, "Hotovost", True))
        Me.HotovostCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HotovostCheckBox.ForeColor = System.Drawing.Color.Red
        Me.HotovostCheckBox.Location = New System.Drawing.Point(481, 96)
        Me.HotovostCheckBox.Name = "HotovostCheckBox"
        Me.HotovostCheckBox.Size = New System.Drawing.Size(176, 24)
        Me.HotovostCheckBox.TabIndex = 13
        Me.HotovostCheckBox.Text = "placeno převodem"
        Me.HotovostCheckBox.UseVisualStyleBackColor = True
        '
        'DokladTextBox
        '
        Me.DokladTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "Doklad", True))
        Me.DokladTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DokladTextBox.Location = New System.Drawing.Point(128, 44)
        Me.DokladTextBox.MaxLength = 10
        Me.DokladTextBox.Name = "DokladTextBox"
        Me.DokladTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DokladTextBox.TabIndex = 5
        '
        'PlatilPrevzalTextBox
        '
        Me.PlatilPrevzalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "PlatilPrevzal", True))
        Me.PlatilPrevzalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatilPrevzalTextBox.Location = New System.Drawing.Point(10, 149)
        Me.PlatilPrevzalTextBox.Name = "PlatilPrevzalTextBox"
        Me.PlatilPrevzalTextBox.Size = New System.Drawing.Size(458, 26)
        Me.PlatilPrevzalTextBox.TabIndex = 15
        '
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(10, 44)
        Me.DatumTextBox.MaxLength = 10
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 3
        '
        'CastkaVydejTextBox
        '
        Me.CastkaVydejTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "CastkaVydej", True))
        Me.CastkaVydejTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CastkaVydejTextBox.Location = New System.Drawing.Point(128, 96)
        Me.CastkaVydejTextBox.MaxLength = 0
        Me.CastkaVydejTextBox.Name = "CastkaVydejTextBox"
        Me.CastkaVydejTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CastkaVydejTextBox.TabIndex = 11
        Me.CastkaVydejTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CastkaPrijemTextBox
        '
        Me.CastkaPrijemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Platby2014BindingSource, "CastkaPrijem", True))
        Me.CastkaPrijemTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CastkaPrijemTextBox.Location = New System.Drawing.Point(10, 96)
        Me.CastkaPrijemTextBox.MaxLength = 10
        Me.CastkaPrijemTextBox.Name = "CastkaPrijemTextBox"
        Me.CastkaPrijemTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CastkaPrijemTextBox.TabIndex = 9
        Me.CastkaPrijemTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KartyClenuDataSet
        '
        Me.KartyClenuDataSet.DataSetName = "KartyClenuDataSet"
        Me.KartyClenuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Platby2014TableAdapter
        '
        Me.Platby2014TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Platby2014TableAdapter = Me.Platby2014TableAdapter
        Me.TableAdapterManager.Platby2015TableAdapter = Me.Platby2015TableAdapter
        Me.TableAdapterManager.Platby2016TableAdapter = Me.Platby2016TableAdapter
        Me.TableAdapterManager.Platby2017TableAdapter = Me.Platby2017TableAdapter
        Me.TableAdapterManager.Platby2018TableAdapter = Me.Platby2018TableAdapter
        Me.TableAdapterManager.Platby2019TableAdapter = Me.Platby2019TableAdapter
        Me.TableAdapterManager.Platby2020TableAdapter = Me.Platby2020TableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.PlatbyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Platby2015TableAdapter
        '
        Me.Platby2015TableAdapter.ClearBeforeFill = True
        '
        'Platby2016TableAdapter
        '
        Me.Platby2016TableAdapter.ClearBeforeFill = True
        '
        'Platby2017TableAdapter
        '
        Me.Platby2017TableAdapter.ClearBeforeFill = True
        '
        'Platby2018TableAdapter
        '
        Me.Platby2018TableAdapter.ClearBeforeFill = True
        '
        'Platby2019TableAdapter
        '
        Me.Platby2019TableAdapter.ClearBeforeFill = True
        '
        'Platby2020TableAdapter
        '
        Me.Platby2020TableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiskDokladuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(786, 24)
        Me.MenuStrip1.TabIndex = 21
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TiskDokladuToolStripMenuItem
        '
        Me.TiskDokladuToolStripMenuItem.Name = "TiskDokladuToolStripMenuItem"
        Me.TiskDokladuToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.TiskDokladuToolStripMenuItem.Text = "Tisk dokladu"
        '
        'Platby
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 467)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Platby2014DataGridView)
        Me.Controls.Add(Me.Platby2014BindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Platby"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Platby"
        CType(Me.Platby2014BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Platby2014BindingNavigator.ResumeLayout(False)
        Me.Platby2014BindingNavigator.PerformLayout()
        CType(Me.Platby2014BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlatbyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Platby2014DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.KartyClenuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PlatbyDataSet As Ryby15.PlatbyDataSet
    Friend WithEvents Platby2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Platby2014TableAdapter As Ryby15.PlatbyDataSetTableAdapters.Platby2014TableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PlatbyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Platby2014BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Platby2014BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Platby2015TableAdapter As Ryby15.PlatbyDataSetTableAdapters.Platby2015TableAdapter
    Friend WithEvents Platby2014DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Platby2016TableAdapter As Ryby15.PlatbyDataSetTableAdapters.Platby2016TableAdapter
    Friend WithEvents Platby2017TableAdapter As Ryby15.PlatbyDataSetTableAdapters.Platby2017TableAdapter
    Friend WithEvents Platby2018TableAdapter As Ryby15.PlatbyDataSetTableAdapters.Platby2018TableAdapter
    Friend WithEvents Platby2020TableAdapter As Ryby15.PlatbyDataSetTableAdapters.Platby2020TableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PlatilPrevzalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CastkaVydejTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CastkaPrijemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DokladTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KartyClenuDataSet As Ryby15.KartyClenuDataSet
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Platby2019TableAdapter As Ryby15.PlatbyDataSetTableAdapters.Platby2019TableAdapter
    Friend WithEvents HotovostCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextPopis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Doklad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextPopisComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IDClenaLabel1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TiskDokladuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
