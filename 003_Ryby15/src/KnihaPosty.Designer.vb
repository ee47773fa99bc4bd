<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnihaPosty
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
        Dim CJNaseLabel As System.Windows.Forms.Label
        Dim CJVaseLabel As System.Windows.Forms.Label
        Dim DorucenoLabel As System.Windows.Forms.Label
        Dim PostovneLabel As System.Windows.Forms.Label
        Dim ArchivCisloLabel As System.Windows.Forms.Label
        Dim RokSkartaceLabel As System.Windows.Forms.Label
        Dim TerminVyrizeniLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KnihaPosty))
        Me.PostaDataSet = New Ryby15.PostaDataSet()
        Me.PostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostaTableAdapter = New Ryby15.PostaDataSetTableAdapters.PostaTableAdapter()
        Me.TableAdapterManager = New Ryby15.PostaDataSetTableAdapters.TableAdapterManager()
        Me.PostaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PostaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PostaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Osoba = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Doruceno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ObsahTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RokSkartaceTextBox = New System.Windows.Forms.TextBox()
        Me.ArchivCisloTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.VyrizenoCheckBox = New System.Windows.Forms.CheckBox()
        Me.TerminVyrizeniTextBox = New System.Windows.Forms.TextBox()
        Me.CJNaseTextBox = New System.Windows.Forms.TextBox()
        Me.CJVaseTextBox = New System.Windows.Forms.TextBox()
        Me.DorucenoTextBox = New System.Windows.Forms.TextBox()
        Me.PostovneTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.OsobaTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ZpusobDoruceniComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Adresa1TextBox = New System.Windows.Forms.TextBox()
        Me.Adresa2TextBox = New System.Windows.Forms.TextBox()
        Me.PSCTextBox = New System.Windows.Forms.TextBox()
        Me.Adresa3TextBox = New System.Windows.Forms.TextBox()
        Me.Adresa4TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OdeslanaRadioButton = New System.Windows.Forms.RadioButton()
        Me.DorucenaRadioButton = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FiltrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TisknoutAdresuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VložitAdresuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VložitObsahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CJNaseLabel = New System.Windows.Forms.Label()
        CJVaseLabel = New System.Windows.Forms.Label()
        DorucenoLabel = New System.Windows.Forms.Label()
        PostovneLabel = New System.Windows.Forms.Label()
        ArchivCisloLabel = New System.Windows.Forms.Label()
        RokSkartaceLabel = New System.Windows.Forms.Label()
        TerminVyrizeniLabel = New System.Windows.Forms.Label()
        CType(Me.PostaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PostaBindingNavigator.SuspendLayout()
        CType(Me.PostaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CJNaseLabel
        '
        CJNaseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CJNaseLabel.Location = New System.Drawing.Point(10, 22)
        CJNaseLabel.Name = "CJNaseLabel"
        CJNaseLabel.Size = New System.Drawing.Size(78, 20)
        CJNaseLabel.TabIndex = 10
        CJNaseLabel.Text = "Č.j. naše"
        '
        'CJVaseLabel
        '
        CJVaseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CJVaseLabel.Location = New System.Drawing.Point(10, 50)
        CJVaseLabel.Name = "CJVaseLabel"
        CJVaseLabel.Size = New System.Drawing.Size(76, 20)
        CJVaseLabel.TabIndex = 12
        CJVaseLabel.Text = "Č.j. jejich"
        '
        'DorucenoLabel
        '
        DorucenoLabel.AutoSize = True
        DorucenoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DorucenoLabel.Location = New System.Drawing.Point(10, 78)
        DorucenoLabel.Name = "DorucenoLabel"
        DorucenoLabel.Size = New System.Drawing.Size(193, 20)
        DorucenoLabel.TabIndex = 14
        DorucenoLabel.Text = "Datum odeslání / doručení"
        '
        'PostovneLabel
        '
        PostovneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PostovneLabel.Location = New System.Drawing.Point(9, 134)
        PostovneLabel.Name = "PostovneLabel"
        PostovneLabel.Size = New System.Drawing.Size(88, 20)
        PostovneLabel.TabIndex = 19
        PostovneLabel.Text = "Poštovné"
        '
        'ArchivCisloLabel
        '
        ArchivCisloLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ArchivCisloLabel.Location = New System.Drawing.Point(12, 20)
        ArchivCisloLabel.Name = "ArchivCisloLabel"
        ArchivCisloLabel.Size = New System.Drawing.Size(127, 20)
        ArchivCisloLabel.TabIndex = 30
        ArchivCisloLabel.Text = "Číslo archivační"
        '
        'RokSkartaceLabel
        '
        RokSkartaceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        RokSkartaceLabel.Location = New System.Drawing.Point(546, 20)
        RokSkartaceLabel.Name = "RokSkartaceLabel"
        RokSkartaceLabel.Size = New System.Drawing.Size(111, 20)
        RokSkartaceLabel.TabIndex = 32
        RokSkartaceLabel.Text = "Rok skartace"
        '
        'TerminVyrizeniLabel
        '
        TerminVyrizeniLabel.AutoSize = True
        TerminVyrizeniLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TerminVyrizeniLabel.Location = New System.Drawing.Point(9, 106)
        TerminVyrizeniLabel.Name = "TerminVyrizeniLabel"
        TerminVyrizeniLabel.Size = New System.Drawing.Size(171, 20)
        TerminVyrizeniLabel.TabIndex = 16
        TerminVyrizeniLabel.Text = "Termín vyřízení (datum)"
        '
        'PostaDataSet
        '
        Me.PostaDataSet.DataSetName = "PostaDataSet"
        Me.PostaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PostaBindingSource
        '
        Me.PostaBindingSource.DataMember = "Posta"
        Me.PostaBindingSource.DataSource = Me.PostaDataSet
        '
        'PostaTableAdapter
        '
        Me.PostaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PostaTableAdapter = Me.PostaTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.PostaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PostaBindingNavigator
        '
        Me.PostaBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PostaBindingNavigator.BindingSource = Me.PostaBindingSource
        Me.PostaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PostaBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PostaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PostaBindingNavigatorSaveItem})
        Me.PostaBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.PostaBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PostaBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PostaBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PostaBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PostaBindingNavigator.Name = "PostaBindingNavigator"
        Me.PostaBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PostaBindingNavigator.Size = New System.Drawing.Size(782, 25)
        Me.PostaBindingNavigator.TabIndex = 0
        Me.PostaBindingNavigator.Text = "BindingNavigator1"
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
        'PostaBindingNavigatorSaveItem
        '
        Me.PostaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PostaBindingNavigatorSaveItem.Image = CType(resources.GetObject("PostaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PostaBindingNavigatorSaveItem.Name = "PostaBindingNavigatorSaveItem"
        Me.PostaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PostaBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PostaDataGridView
        '
        Me.PostaDataGridView.AllowUserToAddRows = False
        Me.PostaDataGridView.AutoGenerateColumns = False
        Me.PostaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PostaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.Osoba, Me.Doruceno, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.PostaDataGridView.DataSource = Me.PostaBindingSource
        Me.PostaDataGridView.Location = New System.Drawing.Point(12, 450)
        Me.PostaDataGridView.Name = "PostaDataGridView"
        Me.PostaDataGridView.ReadOnly = True
        Me.PostaDataGridView.Size = New System.Drawing.Size(757, 167)
        Me.PostaDataGridView.TabIndex = 34
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Adresa1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adresát"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 210
        '
        'Osoba
        '
        Me.Osoba.DataPropertyName = "Osoba"
        Me.Osoba.HeaderText = "Kontaktní osoba"
        Me.Osoba.Name = "Osoba"
        Me.Osoba.ReadOnly = True
        Me.Osoba.Width = 210
        '
        'Doruceno
        '
        Me.Doruceno.DataPropertyName = "Doruceno"
        Me.Doruceno.HeaderText = "Datum"
        Me.Doruceno.Name = "Doruceno"
        Me.Doruceno.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Dorucena"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Doručená"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 90
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Odeslana"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Odeslaná"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 90
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(757, 390)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Záznam pošty"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ObsahTextBox)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(16, 246)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(724, 78)
        Me.GroupBox8.TabIndex = 30
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Obsah"
        '
        'ObsahTextBox
        '
        Me.ObsahTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Obsah", True))
        Me.ObsahTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ObsahTextBox.Location = New System.Drawing.Point(13, 21)
        Me.ObsahTextBox.MaxLength = 200
        Me.ObsahTextBox.Multiline = True
        Me.ObsahTextBox.Name = "ObsahTextBox"
        Me.ObsahTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ObsahTextBox.Size = New System.Drawing.Size(697, 51)
        Me.ObsahTextBox.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(ArchivCisloLabel)
        Me.GroupBox7.Controls.Add(RokSkartaceLabel)
        Me.GroupBox7.Controls.Add(Me.RokSkartaceTextBox)
        Me.GroupBox7.Controls.Add(Me.ArchivCisloTextBox)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(16, 327)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(724, 54)
        Me.GroupBox7.TabIndex = 29
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Archivační údaje"
        '
        'RokSkartaceTextBox
        '
        Me.RokSkartaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "RokSkartace", True))
        Me.RokSkartaceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RokSkartaceTextBox.Location = New System.Drawing.Point(663, 20)
        Me.RokSkartaceTextBox.MaxLength = 4
        Me.RokSkartaceTextBox.Name = "RokSkartaceTextBox"
        Me.RokSkartaceTextBox.Size = New System.Drawing.Size(47, 26)
        Me.RokSkartaceTextBox.TabIndex = 33
        '
        'ArchivCisloTextBox
        '
        Me.ArchivCisloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "ArchivCislo", True))
        Me.ArchivCisloTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ArchivCisloTextBox.Location = New System.Drawing.Point(145, 20)
        Me.ArchivCisloTextBox.MaxLength = 40
        Me.ArchivCisloTextBox.Name = "ArchivCisloTextBox"
        Me.ArchivCisloTextBox.Size = New System.Drawing.Size(374, 26)
        Me.ArchivCisloTextBox.TabIndex = 31
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button1)
        Me.GroupBox6.Controls.Add(Me.VyrizenoCheckBox)
        Me.GroupBox6.Controls.Add(TerminVyrizeniLabel)
        Me.GroupBox6.Controls.Add(Me.TerminVyrizeniTextBox)
        Me.GroupBox6.Controls.Add(Me.CJNaseTextBox)
        Me.GroupBox6.Controls.Add(CJNaseLabel)
        Me.GroupBox6.Controls.Add(Me.CJVaseTextBox)
        Me.GroupBox6.Controls.Add(CJVaseLabel)
        Me.GroupBox6.Controls.Add(Me.DorucenoTextBox)
        Me.GroupBox6.Controls.Add(Me.PostovneTextBox)
        Me.GroupBox6.Controls.Add(DorucenoLabel)
        Me.GroupBox6.Controls.Add(PostovneLabel)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(16, 78)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(399, 165)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Popis pošty"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(198, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 24)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Stejné"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'VyrizenoCheckBox
        '
        Me.VyrizenoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PostaBindingSource, "Vyrizeno", True))
        Me.VyrizenoCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VyrizenoCheckBox.Location = New System.Drawing.Point(287, 137)
        Me.VyrizenoCheckBox.Name = "VyrizenoCheckBox"
        Me.VyrizenoCheckBox.Size = New System.Drawing.Size(91, 24)
        Me.VyrizenoCheckBox.TabIndex = 21
        Me.VyrizenoCheckBox.Text = "vyřízeno"
        Me.VyrizenoCheckBox.UseVisualStyleBackColor = True
        '
        'TerminVyrizeniTextBox
        '
        Me.TerminVyrizeniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "TerminVyrizeni", True))
        Me.TerminVyrizeniTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TerminVyrizeniTextBox.Location = New System.Drawing.Point(286, 106)
        Me.TerminVyrizeniTextBox.Name = "TerminVyrizeniTextBox"
        Me.TerminVyrizeniTextBox.Size = New System.Drawing.Size(100, 26)
        Me.TerminVyrizeniTextBox.TabIndex = 18
        '
        'CJNaseTextBox
        '
        Me.CJNaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "CJNase", True))
        Me.CJNaseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CJNaseTextBox.Location = New System.Drawing.Point(88, 22)
        Me.CJNaseTextBox.MaxLength = 30
        Me.CJNaseTextBox.Name = "CJNaseTextBox"
        Me.CJNaseTextBox.Size = New System.Drawing.Size(299, 26)
        Me.CJNaseTextBox.TabIndex = 11
        '
        'CJVaseTextBox
        '
        Me.CJVaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "CJVase", True))
        Me.CJVaseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CJVaseTextBox.Location = New System.Drawing.Point(88, 50)
        Me.CJVaseTextBox.MaxLength = 30
        Me.CJVaseTextBox.Name = "CJVaseTextBox"
        Me.CJVaseTextBox.Size = New System.Drawing.Size(299, 26)
        Me.CJVaseTextBox.TabIndex = 13
        '
        'DorucenoTextBox
        '
        Me.DorucenoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Doruceno", True))
        Me.DorucenoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DorucenoTextBox.Location = New System.Drawing.Point(287, 78)
        Me.DorucenoTextBox.MaxLength = 10
        Me.DorucenoTextBox.Name = "DorucenoTextBox"
        Me.DorucenoTextBox.Size = New System.Drawing.Size(100, 26)
        Me.DorucenoTextBox.TabIndex = 15
        '
        'PostovneTextBox
        '
        Me.PostovneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Postovne", True))
        Me.PostovneTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PostovneTextBox.Location = New System.Drawing.Point(103, 134)
        Me.PostovneTextBox.MaxLength = 7
        Me.PostovneTextBox.Name = "PostovneTextBox"
        Me.PostovneTextBox.Size = New System.Drawing.Size(64, 26)
        Me.PostovneTextBox.TabIndex = 20
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.OsobaTextBox)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(421, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(319, 55)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Kontaktní osoba"
        '
        'OsobaTextBox
        '
        Me.OsobaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Osoba", True))
        Me.OsobaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OsobaTextBox.Location = New System.Drawing.Point(6, 20)
        Me.OsobaTextBox.MaxLength = 30
        Me.OsobaTextBox.Name = "OsobaTextBox"
        Me.OsobaTextBox.Size = New System.Drawing.Size(299, 26)
        Me.OsobaTextBox.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ZpusobDoruceniComboBox)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(271, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(144, 55)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Způsob"
        '
        'ZpusobDoruceniComboBox
        '
        Me.ZpusobDoruceniComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "ZpusobDoruceni", True))
        Me.ZpusobDoruceniComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZpusobDoruceniComboBox.FormattingEnabled = True
        Me.ZpusobDoruceniComboBox.Items.AddRange(New Object() {"Balík", "Doporučeně", "Doručenka", "E-mail", "Kurýrem", "Obyčejně", "Osobně"})
        Me.ZpusobDoruceniComboBox.Location = New System.Drawing.Point(11, 20)
        Me.ZpusobDoruceniComboBox.Name = "ZpusobDoruceniComboBox"
        Me.ZpusobDoruceniComboBox.Size = New System.Drawing.Size(120, 28)
        Me.ZpusobDoruceniComboBox.Sorted = True
        Me.ZpusobDoruceniComboBox.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Adresa1TextBox)
        Me.GroupBox3.Controls.Add(Me.Adresa2TextBox)
        Me.GroupBox3.Controls.Add(Me.PSCTextBox)
        Me.GroupBox3.Controls.Add(Me.Adresa3TextBox)
        Me.GroupBox3.Controls.Add(Me.Adresa4TextBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(421, 78)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(319, 165)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Odesílatel / Adresát (adresa)"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(131, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 26)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "PSČ"
        '
        'Adresa1TextBox
        '
        Me.Adresa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Adresa1", True))
        Me.Adresa1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Adresa1TextBox.Location = New System.Drawing.Point(41, 22)
        Me.Adresa1TextBox.MaxLength = 25
        Me.Adresa1TextBox.Name = "Adresa1TextBox"
        Me.Adresa1TextBox.Size = New System.Drawing.Size(241, 26)
        Me.Adresa1TextBox.TabIndex = 23
        '
        'Adresa2TextBox
        '
        Me.Adresa2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Adresa2", True))
        Me.Adresa2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Adresa2TextBox.Location = New System.Drawing.Point(41, 50)
        Me.Adresa2TextBox.MaxLength = 25
        Me.Adresa2TextBox.Name = "Adresa2TextBox"
        Me.Adresa2TextBox.Size = New System.Drawing.Size(241, 26)
        Me.Adresa2TextBox.TabIndex = 24
        '
        'PSCTextBox
        '
        Me.PSCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "PSC", True))
        Me.PSCTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PSCTextBox.Location = New System.Drawing.Point(182, 134)
        Me.PSCTextBox.MaxLength = 6
        Me.PSCTextBox.Name = "PSCTextBox"
        Me.PSCTextBox.Size = New System.Drawing.Size(100, 26)
        Me.PSCTextBox.TabIndex = 28
        '
        'Adresa3TextBox
        '
        Me.Adresa3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Adresa3", True))
        Me.Adresa3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Adresa3TextBox.Location = New System.Drawing.Point(41, 78)
        Me.Adresa3TextBox.MaxLength = 25
        Me.Adresa3TextBox.Name = "Adresa3TextBox"
        Me.Adresa3TextBox.Size = New System.Drawing.Size(241, 26)
        Me.Adresa3TextBox.TabIndex = 25
        '
        'Adresa4TextBox
        '
        Me.Adresa4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostaBindingSource, "Adresa4", True))
        Me.Adresa4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Adresa4TextBox.Location = New System.Drawing.Point(41, 106)
        Me.Adresa4TextBox.MaxLength = 25
        Me.Adresa4TextBox.Name = "Adresa4TextBox"
        Me.Adresa4TextBox.Size = New System.Drawing.Size(241, 26)
        Me.Adresa4TextBox.TabIndex = 26
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OdeslanaRadioButton)
        Me.GroupBox2.Controls.Add(Me.DorucenaRadioButton)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(249, 55)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Druh pošty"
        '
        'OdeslanaRadioButton
        '
        Me.OdeslanaRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PostaBindingSource, "Odeslana", True))
        Me.OdeslanaRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OdeslanaRadioButton.Location = New System.Drawing.Point(139, 23)
        Me.OdeslanaRadioButton.Name = "OdeslanaRadioButton"
        Me.OdeslanaRadioButton.Size = New System.Drawing.Size(104, 20)
        Me.OdeslanaRadioButton.TabIndex = 4
        Me.OdeslanaRadioButton.TabStop = True
        Me.OdeslanaRadioButton.Text = "Odeslaná"
        Me.OdeslanaRadioButton.UseVisualStyleBackColor = True
        '
        'DorucenaRadioButton
        '
        Me.DorucenaRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PostaBindingSource, "Dorucena", True))
        Me.DorucenaRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DorucenaRadioButton.Location = New System.Drawing.Point(16, 23)
        Me.DorucenaRadioButton.Name = "DorucenaRadioButton"
        Me.DorucenaRadioButton.Size = New System.Drawing.Size(104, 20)
        Me.DorucenaRadioButton.TabIndex = 3
        Me.DorucenaRadioButton.TabStop = True
        Me.DorucenaRadioButton.Text = "Doručená"
        Me.DorucenaRadioButton.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiltrToolStripMenuItem, Me.TisknoutAdresuToolStripMenuItem, Me.VložitAdresuToolStripMenuItem, Me.VložitObsahToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(782, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FiltrToolStripMenuItem
        '
        Me.FiltrToolStripMenuItem.Name = "FiltrToolStripMenuItem"
        Me.FiltrToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FiltrToolStripMenuItem.Text = "Filtr"
        '
        'TisknoutAdresuToolStripMenuItem
        '
        Me.TisknoutAdresuToolStripMenuItem.Name = "TisknoutAdresuToolStripMenuItem"
        Me.TisknoutAdresuToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.TisknoutAdresuToolStripMenuItem.Text = "Tisknout adresu"
        '
        'VložitAdresuToolStripMenuItem
        '
        Me.VložitAdresuToolStripMenuItem.Name = "VložitAdresuToolStripMenuItem"
        Me.VložitAdresuToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.VložitAdresuToolStripMenuItem.Text = "Vložit adresu"
        '
        'VložitObsahToolStripMenuItem
        '
        Me.VložitObsahToolStripMenuItem.Name = "VložitObsahToolStripMenuItem"
        Me.VložitObsahToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.VložitObsahToolStripMenuItem.Text = "Vložit obsah"
        '
        'KnihaPosty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 629)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PostaDataGridView)
        Me.Controls.Add(Me.PostaBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "KnihaPosty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznamy pošty"
        CType(Me.PostaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PostaBindingNavigator.ResumeLayout(False)
        Me.PostaBindingNavigator.PerformLayout()
        CType(Me.PostaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PostaDataSet As Ryby15.PostaDataSet
    Friend WithEvents PostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostaTableAdapter As Ryby15.PostaDataSetTableAdapters.PostaTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PostaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PostaBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PostaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PostaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Adresa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Adresa2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PSCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Adresa3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Adresa4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OdeslanaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DorucenaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DorucenoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CJVaseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CJNaseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RokSkartaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArchivCisloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostovneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VyrizenoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ZpusobDoruceniComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TerminVyrizeniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OsobaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Osoba As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Doruceno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FiltrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ObsahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TisknoutAdresuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VložitAdresuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VložitObsahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
