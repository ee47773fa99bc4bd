<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaznamyPrestupku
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
        Dim DatumLabel As System.Windows.Forms.Label
        Dim HodinaLabel As System.Windows.Forms.Label
        Dim MístoLabel As System.Windows.Forms.Label
        Dim PopisLabel As System.Windows.Forms.Label
        Dim SetreniNaMisteLabel As System.Windows.Forms.Label
        Dim DatumProjednaniLabel As System.Windows.Forms.Label
        Dim ReseneiPoProjednaniLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaznamyPrestupku))
        Me.PrestupkyRSDataSet = New Ryby15.PrestupkyRSDataSet()
        Me.PrestupkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrestupkyTableAdapter = New Ryby15.PrestupkyRSDataSetTableAdapters.PrestupkyTableAdapter()
        Me.TableAdapterManager = New Ryby15.PrestupkyRSDataSetTableAdapters.TableAdapterManager()
        Me.PrestupkyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.PrestupkyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PrestupkyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ReseneiPoProjednaniTextBox = New System.Windows.Forms.TextBox()
        Me.DatumProjednaniTextBox = New System.Windows.Forms.TextBox()
        Me.SetreniNaMisteTextBox = New System.Windows.Forms.TextBox()
        Me.PopisTextBox = New System.Windows.Forms.TextBox()
        Me.MístoTextBox = New System.Windows.Forms.TextBox()
        Me.HodinaTextBox = New System.Windows.Forms.TextBox()
        Me.DatumTextBox = New System.Windows.Forms.TextBox()
        Me.OsobaTextBox = New System.Windows.Forms.TextBox()
        Me.IDClenaLabel1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZavřiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        OsobaLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        HodinaLabel = New System.Windows.Forms.Label()
        MístoLabel = New System.Windows.Forms.Label()
        PopisLabel = New System.Windows.Forms.Label()
        SetreniNaMisteLabel = New System.Windows.Forms.Label()
        DatumProjednaniLabel = New System.Windows.Forms.Label()
        ReseneiPoProjednaniLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.PrestupkyRSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrestupkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrestupkyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrestupkyBindingNavigator.SuspendLayout()
        CType(Me.PrestupkyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OsobaLabel
        '
        OsobaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OsobaLabel.Location = New System.Drawing.Point(15, 25)
        OsobaLabel.Name = "OsobaLabel"
        OsobaLabel.Size = New System.Drawing.Size(66, 20)
        OsobaLabel.TabIndex = 3
        OsobaLabel.Text = "Osoba"
        '
        'DatumLabel
        '
        DatumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumLabel.Location = New System.Drawing.Point(15, 126)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(67, 20)
        DatumLabel.TabIndex = 7
        DatumLabel.Text = "Datum"
        '
        'HodinaLabel
        '
        HodinaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HodinaLabel.Location = New System.Drawing.Point(233, 126)
        HodinaLabel.Name = "HodinaLabel"
        HodinaLabel.Size = New System.Drawing.Size(63, 20)
        HodinaLabel.TabIndex = 9
        HodinaLabel.Text = "Hodina"
        '
        'MístoLabel
        '
        MístoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        MístoLabel.Location = New System.Drawing.Point(422, 126)
        MístoLabel.Name = "MístoLabel"
        MístoLabel.Size = New System.Drawing.Size(57, 20)
        MístoLabel.TabIndex = 11
        MístoLabel.Text = "Místo"
        '
        'PopisLabel
        '
        PopisLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PopisLabel.Location = New System.Drawing.Point(15, 160)
        PopisLabel.Name = "PopisLabel"
        PopisLabel.Size = New System.Drawing.Size(58, 20)
        PopisLabel.TabIndex = 13
        PopisLabel.Text = "Popis"
        '
        'SetreniNaMisteLabel
        '
        SetreniNaMisteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        SetreniNaMisteLabel.Location = New System.Drawing.Point(15, 230)
        SetreniNaMisteLabel.Name = "SetreniNaMisteLabel"
        SetreniNaMisteLabel.Size = New System.Drawing.Size(100, 45)
        SetreniNaMisteLabel.TabIndex = 15
        SetreniNaMisteLabel.Text = "Šetření na místě"
        '
        'DatumProjednaniLabel
        '
        DatumProjednaniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DatumProjednaniLabel.Location = New System.Drawing.Point(15, 300)
        DatumProjednaniLabel.Name = "DatumProjednaniLabel"
        DatumProjednaniLabel.Size = New System.Drawing.Size(157, 20)
        DatumProjednaniLabel.TabIndex = 17
        DatumProjednaniLabel.Text = "Datum projednání"
        '
        'ReseneiPoProjednaniLabel
        '
        ReseneiPoProjednaniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ReseneiPoProjednaniLabel.Location = New System.Drawing.Point(15, 329)
        ReseneiPoProjednaniLabel.Name = "ReseneiPoProjednaniLabel"
        ReseneiPoProjednaniLabel.Size = New System.Drawing.Size(100, 45)
        ReseneiPoProjednaniLabel.TabIndex = 19
        ReseneiPoProjednaniLabel.Text = "Řešení pro projednání"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label2.Location = New System.Drawing.Point(15, 95)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(100, 20)
        Label2.TabIndex = 21
        Label2.Text = "Legitimace"
        '
        'PrestupkyRSDataSet
        '
        Me.PrestupkyRSDataSet.DataSetName = "PrestupkyRSDataSet"
        Me.PrestupkyRSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrestupkyBindingSource
        '
        Me.PrestupkyBindingSource.DataMember = "Prestupky"
        Me.PrestupkyBindingSource.DataSource = Me.PrestupkyRSDataSet
        '
        'PrestupkyTableAdapter
        '
        Me.PrestupkyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PrestupkyTableAdapter = Me.PrestupkyTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.PrestupkyRSDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PrestupkyBindingNavigator
        '
        Me.PrestupkyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PrestupkyBindingNavigator.BindingSource = Me.PrestupkyBindingSource
        Me.PrestupkyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PrestupkyBindingNavigator.DeleteItem = Nothing
        Me.PrestupkyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PrestupkyBindingNavigatorSaveItem})
        Me.PrestupkyBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.PrestupkyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PrestupkyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PrestupkyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PrestupkyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PrestupkyBindingNavigator.Name = "PrestupkyBindingNavigator"
        Me.PrestupkyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PrestupkyBindingNavigator.Size = New System.Drawing.Size(967, 25)
        Me.PrestupkyBindingNavigator.TabIndex = 1
        Me.PrestupkyBindingNavigator.Text = "BindingNavigator1"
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
        'PrestupkyBindingNavigatorSaveItem
        '
        Me.PrestupkyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrestupkyBindingNavigatorSaveItem.Image = CType(resources.GetObject("PrestupkyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PrestupkyBindingNavigatorSaveItem.Name = "PrestupkyBindingNavigatorSaveItem"
        Me.PrestupkyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PrestupkyBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PrestupkyDataGridView
        '
        Me.PrestupkyDataGridView.AllowUserToAddRows = False
        Me.PrestupkyDataGridView.AutoGenerateColumns = False
        Me.PrestupkyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrestupkyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6})
        Me.PrestupkyDataGridView.DataSource = Me.PrestupkyBindingSource
        Me.PrestupkyDataGridView.Location = New System.Drawing.Point(12, 463)
        Me.PrestupkyDataGridView.Name = "PrestupkyDataGridView"
        Me.PrestupkyDataGridView.ReadOnly = True
        Me.PrestupkyDataGridView.Size = New System.Drawing.Size(943, 174)
        Me.PrestupkyDataGridView.TabIndex = 21
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Osoba"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Osoba"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 350
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Místo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Místo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 350
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(ReseneiPoProjednaniLabel)
        Me.GroupBox1.Controls.Add(Me.ReseneiPoProjednaniTextBox)
        Me.GroupBox1.Controls.Add(DatumProjednaniLabel)
        Me.GroupBox1.Controls.Add(Me.DatumProjednaniTextBox)
        Me.GroupBox1.Controls.Add(SetreniNaMisteLabel)
        Me.GroupBox1.Controls.Add(Me.SetreniNaMisteTextBox)
        Me.GroupBox1.Controls.Add(PopisLabel)
        Me.GroupBox1.Controls.Add(Me.PopisTextBox)
        Me.GroupBox1.Controls.Add(MístoLabel)
        Me.GroupBox1.Controls.Add(Me.MístoTextBox)
        Me.GroupBox1.Controls.Add(HodinaLabel)
        Me.GroupBox1.Controls.Add(Me.HodinaTextBox)
        Me.GroupBox1.Controls.Add(DatumLabel)
        Me.GroupBox1.Controls.Add(Me.DatumTextBox)
        Me.GroupBox1.Controls.Add(OsobaLabel)
        Me.GroupBox1.Controls.Add(Me.OsobaTextBox)
        Me.GroupBox1.Controls.Add(Me.IDClenaLabel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(943, 405)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Záznam přestupku"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(237, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Najdi legitimaci"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ReseneiPoProjednaniTextBox
        '
        Me.ReseneiPoProjednaniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "ReseneiPoProjednani", True))
        Me.ReseneiPoProjednaniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ReseneiPoProjednaniTextBox.Location = New System.Drawing.Point(121, 329)
        Me.ReseneiPoProjednaniTextBox.Multiline = True
        Me.ReseneiPoProjednaniTextBox.Name = "ReseneiPoProjednaniTextBox"
        Me.ReseneiPoProjednaniTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReseneiPoProjednaniTextBox.Size = New System.Drawing.Size(808, 67)
        Me.ReseneiPoProjednaniTextBox.TabIndex = 20
        '
        'DatumProjednaniTextBox
        '
        Me.DatumProjednaniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "DatumProjednani", True))
        Me.DatumProjednaniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumProjednaniTextBox.Location = New System.Drawing.Point(178, 300)
        Me.DatumProjednaniTextBox.MaxLength = 10
        Me.DatumProjednaniTextBox.Name = "DatumProjednaniTextBox"
        Me.DatumProjednaniTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumProjednaniTextBox.TabIndex = 18
        '
        'SetreniNaMisteTextBox
        '
        Me.SetreniNaMisteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "SetreniNaMiste", True))
        Me.SetreniNaMisteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SetreniNaMisteTextBox.Location = New System.Drawing.Point(121, 230)
        Me.SetreniNaMisteTextBox.MaxLength = 250
        Me.SetreniNaMisteTextBox.Multiline = True
        Me.SetreniNaMisteTextBox.Name = "SetreniNaMisteTextBox"
        Me.SetreniNaMisteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SetreniNaMisteTextBox.Size = New System.Drawing.Size(808, 67)
        Me.SetreniNaMisteTextBox.TabIndex = 16
        '
        'PopisTextBox
        '
        Me.PopisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "Popis", True))
        Me.PopisTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PopisTextBox.Location = New System.Drawing.Point(121, 157)
        Me.PopisTextBox.MaxLength = 250
        Me.PopisTextBox.Multiline = True
        Me.PopisTextBox.Name = "PopisTextBox"
        Me.PopisTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PopisTextBox.Size = New System.Drawing.Size(808, 67)
        Me.PopisTextBox.TabIndex = 14
        '
        'MístoTextBox
        '
        Me.MístoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "Místo", True))
        Me.MístoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MístoTextBox.Location = New System.Drawing.Point(489, 126)
        Me.MístoTextBox.MaxLength = 50
        Me.MístoTextBox.Name = "MístoTextBox"
        Me.MístoTextBox.Size = New System.Drawing.Size(440, 26)
        Me.MístoTextBox.TabIndex = 12
        '
        'HodinaTextBox
        '
        Me.HodinaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "Hodina", True))
        Me.HodinaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HodinaTextBox.Location = New System.Drawing.Point(302, 126)
        Me.HodinaTextBox.MaxLength = 10
        Me.HodinaTextBox.Name = "HodinaTextBox"
        Me.HodinaTextBox.Size = New System.Drawing.Size(100, 26)
        Me.HodinaTextBox.TabIndex = 10
        '
        'DatumTextBox
        '
        Me.DatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "Datum", True))
        Me.DatumTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DatumTextBox.Location = New System.Drawing.Point(121, 126)
        Me.DatumTextBox.MaxLength = 10
        Me.DatumTextBox.Name = "DatumTextBox"
        Me.DatumTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DatumTextBox.TabIndex = 8
        '
        'OsobaTextBox
        '
        Me.OsobaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "Osoba", True))
        Me.OsobaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OsobaTextBox.Location = New System.Drawing.Point(121, 25)
        Me.OsobaTextBox.MaxLength = 250
        Me.OsobaTextBox.Multiline = True
        Me.OsobaTextBox.Name = "OsobaTextBox"
        Me.OsobaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OsobaTextBox.Size = New System.Drawing.Size(808, 67)
        Me.OsobaTextBox.TabIndex = 4
        '
        'IDClenaLabel1
        '
        Me.IDClenaLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDClenaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrestupkyBindingSource, "IDClena", True))
        Me.IDClenaLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IDClenaLabel1.Location = New System.Drawing.Point(121, 97)
        Me.IDClenaLabel1.Name = "IDClenaLabel1"
        Me.IDClenaLabel1.Size = New System.Drawing.Size(109, 23)
        Me.IDClenaLabel1.TabIndex = 6
        Me.IDClenaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrToolStripMenuItem, Me.TiskToolStripMenuItem, Me.ZavřiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(967, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FiltrToolStripMenuItem
        '
        Me.FiltrToolStripMenuItem.Name = "FiltrToolStripMenuItem"
        Me.FiltrToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FiltrToolStripMenuItem.Text = "Filtr"
        '
        'TiskToolStripMenuItem
        '
        Me.TiskToolStripMenuItem.Name = "TiskToolStripMenuItem"
        Me.TiskToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.TiskToolStripMenuItem.Text = "Tisk"
        '
        'ZavřiToolStripMenuItem
        '
        Me.ZavřiToolStripMenuItem.Name = "ZavřiToolStripMenuItem"
        Me.ZavřiToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.ZavřiToolStripMenuItem.Text = "Zavři"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 644)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(758, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Dvojklikem na libolný údaj v řádku požadovaného člena přenesete identifikační čís" & _
    "lo na formulář přestupků!"
        '
        'ZaznamyPrestupku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 668)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PrestupkyDataGridView)
        Me.Controls.Add(Me.PrestupkyBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ZaznamyPrestupku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznamy přestupků"
        CType(Me.PrestupkyRSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrestupkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrestupkyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrestupkyBindingNavigator.ResumeLayout(False)
        Me.PrestupkyBindingNavigator.PerformLayout()
        CType(Me.PrestupkyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrestupkyRSDataSet As Ryby15.PrestupkyRSDataSet
    Friend WithEvents PrestupkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrestupkyTableAdapter As Ryby15.PrestupkyRSDataSetTableAdapters.PrestupkyTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PrestupkyRSDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PrestupkyBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PrestupkyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrestupkyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FiltrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZavřiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ReseneiPoProjednaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumProjednaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SetreniNaMisteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PopisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MístoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HodinaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OsobaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDClenaLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
