Partial Class CiselnikBrigadniZatez
    Inherits System.Windows.Forms.Form

    'POZNÁMKA: následující postup je nutný pro Návrháře formulářů
    'Můžete jej upravit pomocí Návrháře formulářů.  
    'Neupravujte jej pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Zena2014Label As System.Windows.Forms.Label
        Dim Dite2014Label As System.Windows.Forms.Label
        Dim Funkcionar2014Label As System.Windows.Forms.Label
        Dim Sponzor2014Label As System.Windows.Forms.Label
        Dim Duchodce2014Label As System.Windows.Forms.Label
        Dim ZTP2014Label As System.Windows.Forms.Label
        Dim Invalida2014Label As System.Windows.Forms.Label
        Dim Zadne2014Label As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikBrigadniZatez))
        Me.BrigadniZatezDataSet = New Ryby15.BrigadniZatezDataSet()
        Me.NastaveniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NastaveniTableAdapter = New Ryby15.BrigadniZatezDataSetTableAdapters.NastaveniTableAdapter()
        Me.TableAdapterManager = New Ryby15.BrigadniZatezDataSetTableAdapters.TableAdapterManager()
        Me.NastaveniBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.NastaveniBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Zena2020TextBox = New System.Windows.Forms.TextBox()
        Me.Dite2020TextBox = New System.Windows.Forms.TextBox()
        Me.Funkcionar2020TextBox = New System.Windows.Forms.TextBox()
        Me.Sponzor2020TextBox = New System.Windows.Forms.TextBox()
        Me.Duchodce2020TextBox = New System.Windows.Forms.TextBox()
        Me.ZTP2020TextBox = New System.Windows.Forms.TextBox()
        Me.Invalida2020TextBox = New System.Windows.Forms.TextBox()
        Me.Zadne2020TextBox = New System.Windows.Forms.TextBox()
        Me.Zena2019TextBox = New System.Windows.Forms.TextBox()
        Me.Dite2019TextBox = New System.Windows.Forms.TextBox()
        Me.Funkcionar2019TextBox = New System.Windows.Forms.TextBox()
        Me.Sponzor2019TextBox = New System.Windows.Forms.TextBox()
        Me.Duchodce2019TextBox = New System.Windows.Forms.TextBox()
        Me.ZTP2019TextBox = New System.Windows.Forms.TextBox()
        Me.Invalida2019TextBox = New System.Windows.Forms.TextBox()
        Me.Zadne2019TextBox = New System.Windows.Forms.TextBox()
        Me.Zena2018TextBox = New System.Windows.Forms.TextBox()
        Me.Dite2018TextBox = New System.Windows.Forms.TextBox()
        Me.Funkcionar2018TextBox = New System.Windows.Forms.TextBox()
        Me.Sponzor2018TextBox = New System.Windows.Forms.TextBox()
        Me.Duchodce2018TextBox = New System.Windows.Forms.TextBox()
        Me.ZTP2018TextBox = New System.Windows.Forms.TextBox()
        Me.Invalida2018TextBox = New System.Windows.Forms.TextBox()
        Me.Zadne2018TextBox = New System.Windows.Forms.TextBox()
        Me.Zena2017TextBox = New System.Windows.Forms.TextBox()
        Me.Funkcionar2017TextBox = New System.Windows.Forms.TextBox()
        Me.Dite2017TextBox = New System.Windows.Forms.TextBox()
        Me.Sponzor2017TextBox = New System.Windows.Forms.TextBox()
        Me.Duchodce2017TextBox = New System.Windows.Forms.TextBox()
        Me.ZTP2017TextBox = New System.Windows.Forms.TextBox()
        Me.Invalida2017TextBox = New System.Windows.Forms.TextBox()
        Me.Zadne2017TextBox = New System.Windows.Forms.TextBox()
        Me.Zena2016TextBox = New System.Windows.Forms.TextBox()
        Me.Dite2016TextBox = New System.Windows.Forms.TextBox()
        Me.Funkcionar2016TextBox = New System.Windows.Forms.TextBox()
        Me.Sponzor2016TextBox = New System.Windows.Forms.TextBox()
        Me.Duchodce2016TextBox = New System.Windows.Forms.TextBox()
        Me.ZTP2016TextBox = New System.Windows.Forms.TextBox()
        Me.Invalida2016TextBox = New System.Windows.Forms.TextBox()
        Me.Zadne2016TextBox = New System.Windows.Forms.TextBox()
        Me.Zena2015TextBox = New System.Windows.Forms.TextBox()
        Me.Dite2015TextBox = New System.Windows.Forms.TextBox()
        Me.Funkcionar2015TextBox = New System.Windows.Forms.TextBox()
        Me.Sponzor2015TextBox = New System.Windows.Forms.TextBox()
        Me.Duchodce2015TextBox = New System.Windows.Forms.TextBox()
        Me.ZTP2015TextBox = New System.Windows.Forms.TextBox()
        Me.Invalida2015TextBox = New System.Windows.Forms.TextBox()
        Me.Zadne2015TextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Zena2014TextBox = New System.Windows.Forms.TextBox()
        Me.Dite2014TextBox = New System.Windows.Forms.TextBox()
        Me.Funkcionar2014TextBox = New System.Windows.Forms.TextBox()
        Me.Sponzor2014TextBox = New System.Windows.Forms.TextBox()
        Me.Duchodce2014TextBox = New System.Windows.Forms.TextBox()
        Me.ZTP2014TextBox = New System.Windows.Forms.TextBox()
        Me.Invalida2014TextBox = New System.Windows.Forms.TextBox()
        Me.Zadne2014TextBox = New System.Windows.Forms.TextBox()
        Me.Dorost2014TextBox = New System.Windows.Forms.TextBox()
        Me.Dorost2015TextBox = New System.Windows.Forms.TextBox()
        Me.Dorost2016TextBox = New System.Windows.Forms.TextBox()
        Me.Dorost2017TextBox = New System.Windows.Forms.TextBox()
        Me.Dorost2018TextBox = New System.Windows.Forms.TextBox()
        Me.Dorost2019TextBox = New System.Windows.Forms.TextBox()
        Me.Dorost2020TextBox = New System.Windows.Forms.TextBox()
        Me.Osvobozen2014Label1 = New System.Windows.Forms.Label()
        Me.Osvobozen2016Label1 = New System.Windows.Forms.Label()
        Me.Osvobozen2015Label1 = New System.Windows.Forms.Label()
        Me.Osvobozen2017Label1 = New System.Windows.Forms.Label()
        Me.Osvobozen2019Label1 = New System.Windows.Forms.Label()
        Me.Osvobozen2018Label1 = New System.Windows.Forms.Label()
        Me.Osvobozen2020Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Parametr1CheckBox = New System.Windows.Forms.CheckBox()
        Zena2014Label = New System.Windows.Forms.Label()
        Dite2014Label = New System.Windows.Forms.Label()
        Funkcionar2014Label = New System.Windows.Forms.Label()
        Sponzor2014Label = New System.Windows.Forms.Label()
        Duchodce2014Label = New System.Windows.Forms.Label()
        ZTP2014Label = New System.Windows.Forms.Label()
        Invalida2014Label = New System.Windows.Forms.Label()
        Zadne2014Label = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        CType(Me.BrigadniZatezDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NastaveniBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NastaveniBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Zena2014Label
        '
        Zena2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Zena2014Label.Location = New System.Drawing.Point(21, 224)
        Zena2014Label.Name = "Zena2014Label"
        Zena2014Label.Size = New System.Drawing.Size(100, 20)
        Zena2014Label.TabIndex = 16
        Zena2014Label.Text = "Žena"
        '
        'Dite2014Label
        '
        Dite2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Dite2014Label.Location = New System.Drawing.Point(21, 199)
        Dite2014Label.Name = "Dite2014Label"
        Dite2014Label.Size = New System.Drawing.Size(100, 20)
        Dite2014Label.TabIndex = 15
        Dite2014Label.Text = "Dítě"
        '
        'Funkcionar2014Label
        '
        Funkcionar2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Funkcionar2014Label.Location = New System.Drawing.Point(21, 174)
        Funkcionar2014Label.Name = "Funkcionar2014Label"
        Funkcionar2014Label.Size = New System.Drawing.Size(100, 20)
        Funkcionar2014Label.TabIndex = 14
        Funkcionar2014Label.Text = "Funkcionář"
        '
        'Sponzor2014Label
        '
        Sponzor2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Sponzor2014Label.Location = New System.Drawing.Point(21, 149)
        Sponzor2014Label.Name = "Sponzor2014Label"
        Sponzor2014Label.Size = New System.Drawing.Size(100, 20)
        Sponzor2014Label.TabIndex = 13
        Sponzor2014Label.Text = "Sponzor"
        '
        'Duchodce2014Label
        '
        Duchodce2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Duchodce2014Label.Location = New System.Drawing.Point(21, 124)
        Duchodce2014Label.Name = "Duchodce2014Label"
        Duchodce2014Label.Size = New System.Drawing.Size(100, 20)
        Duchodce2014Label.TabIndex = 12
        Duchodce2014Label.Text = "Důchodce"
        '
        'ZTP2014Label
        '
        ZTP2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ZTP2014Label.Location = New System.Drawing.Point(21, 99)
        ZTP2014Label.Name = "ZTP2014Label"
        ZTP2014Label.Size = New System.Drawing.Size(100, 20)
        ZTP2014Label.TabIndex = 11
        ZTP2014Label.Text = "ZTP"
        '
        'Invalida2014Label
        '
        Invalida2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Invalida2014Label.Location = New System.Drawing.Point(21, 74)
        Invalida2014Label.Name = "Invalida2014Label"
        Invalida2014Label.Size = New System.Drawing.Size(100, 20)
        Invalida2014Label.TabIndex = 10
        Invalida2014Label.Text = "Invalida"
        '
        'Zadne2014Label
        '
        Zadne2014Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Zadne2014Label.Location = New System.Drawing.Point(21, 49)
        Zadne2014Label.Name = "Zadne2014Label"
        Zadne2014Label.Size = New System.Drawing.Size(100, 20)
        Zadne2014Label.TabIndex = 9
        Zadne2014Label.Text = "Žádné"
        '
        'Label9
        '
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label9.Location = New System.Drawing.Point(21, 249)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(100, 20)
        Label9.TabIndex = 17
        Label9.Text = "Dorost"
        '
        'Label10
        '
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label10.Location = New System.Drawing.Point(21, 274)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(100, 20)
        Label10.TabIndex = 18
        Label10.Text = "Osvobozen"
        '
        'BrigadniZatezDataSet
        '
        Me.BrigadniZatezDataSet.DataSetName = "BrigadniZatezDataSet"
        Me.BrigadniZatezDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NastaveniBindingSource
        '
        Me.NastaveniBindingSource.DataMember = "Nastaveni"
        Me.NastaveniBindingSource.DataSource = Me.BrigadniZatezDataSet
        '
        'NastaveniTableAdapter
        '
        Me.NastaveniTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.NastaveniTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ryby15.BrigadniZatezDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NastaveniBindingNavigator
        '
        Me.NastaveniBindingNavigator.AddNewItem = Nothing
        Me.NastaveniBindingNavigator.BindingSource = Me.NastaveniBindingSource
        Me.NastaveniBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.NastaveniBindingNavigator.DeleteItem = Nothing
        Me.NastaveniBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.NastaveniBindingNavigatorSaveItem})
        Me.NastaveniBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.NastaveniBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.NastaveniBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.NastaveniBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.NastaveniBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.NastaveniBindingNavigator.Name = "NastaveniBindingNavigator"
        Me.NastaveniBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.NastaveniBindingNavigator.Size = New System.Drawing.Size(554, 25)
        Me.NastaveniBindingNavigator.TabIndex = 0
        Me.NastaveniBindingNavigator.Text = "BindingNavigator1"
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
        'NastaveniBindingNavigatorSaveItem
        '
        Me.NastaveniBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NastaveniBindingNavigatorSaveItem.Image = CType(resources.GetObject("NastaveniBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.NastaveniBindingNavigatorSaveItem.Name = "NastaveniBindingNavigatorSaveItem"
        Me.NastaveniBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.NastaveniBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Zena2020TextBox
        '
        Me.Zena2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zena2020", True))
        Me.Zena2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zena2020TextBox.Location = New System.Drawing.Point(489, 221)
        Me.Zena2020TextBox.MaxLength = 2
        Me.Zena2020TextBox.Name = "Zena2020TextBox"
        Me.Zena2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zena2020TextBox.TabIndex = 86
        '
        'Dite2020TextBox
        '
        Me.Dite2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dite2020", True))
        Me.Dite2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dite2020TextBox.Location = New System.Drawing.Point(489, 196)
        Me.Dite2020TextBox.MaxLength = 2
        Me.Dite2020TextBox.Name = "Dite2020TextBox"
        Me.Dite2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dite2020TextBox.TabIndex = 85
        '
        'Funkcionar2020TextBox
        '
        Me.Funkcionar2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Funkcionar2020", True))
        Me.Funkcionar2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Funkcionar2020TextBox.Location = New System.Drawing.Point(489, 171)
        Me.Funkcionar2020TextBox.MaxLength = 2
        Me.Funkcionar2020TextBox.Name = "Funkcionar2020TextBox"
        Me.Funkcionar2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Funkcionar2020TextBox.TabIndex = 84
        '
        'Sponzor2020TextBox
        '
        Me.Sponzor2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Sponzor2020", True))
        Me.Sponzor2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sponzor2020TextBox.Location = New System.Drawing.Point(489, 146)
        Me.Sponzor2020TextBox.MaxLength = 2
        Me.Sponzor2020TextBox.Name = "Sponzor2020TextBox"
        Me.Sponzor2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Sponzor2020TextBox.TabIndex = 83
        '
        'Duchodce2020TextBox
        '
        Me.Duchodce2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Duchodce2020", True))
        Me.Duchodce2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Duchodce2020TextBox.Location = New System.Drawing.Point(489, 122)
        Me.Duchodce2020TextBox.MaxLength = 2
        Me.Duchodce2020TextBox.Name = "Duchodce2020TextBox"
        Me.Duchodce2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Duchodce2020TextBox.TabIndex = 82
        '
        'ZTP2020TextBox
        '
        Me.ZTP2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZTP2020", True))
        Me.ZTP2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZTP2020TextBox.Location = New System.Drawing.Point(489, 96)
        Me.ZTP2020TextBox.MaxLength = 2
        Me.ZTP2020TextBox.Name = "ZTP2020TextBox"
        Me.ZTP2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.ZTP2020TextBox.TabIndex = 81
        '
        'Invalida2020TextBox
        '
        Me.Invalida2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Invalida2020", True))
        Me.Invalida2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Invalida2020TextBox.Location = New System.Drawing.Point(489, 71)
        Me.Invalida2020TextBox.MaxLength = 2
        Me.Invalida2020TextBox.Name = "Invalida2020TextBox"
        Me.Invalida2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Invalida2020TextBox.TabIndex = 80
        '
        'Zadne2020TextBox
        '
        Me.Zadne2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zadne2020", True))
        Me.Zadne2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zadne2020TextBox.Location = New System.Drawing.Point(489, 46)
        Me.Zadne2020TextBox.MaxLength = 2
        Me.Zadne2020TextBox.Name = "Zadne2020TextBox"
        Me.Zadne2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zadne2020TextBox.TabIndex = 79
        '
        'Zena2019TextBox
        '
        Me.Zena2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zena2019", True))
        Me.Zena2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zena2019TextBox.Location = New System.Drawing.Point(429, 221)
        Me.Zena2019TextBox.MaxLength = 2
        Me.Zena2019TextBox.Name = "Zena2019TextBox"
        Me.Zena2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zena2019TextBox.TabIndex = 76
        '
        'Dite2019TextBox
        '
        Me.Dite2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dite2019", True))
        Me.Dite2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dite2019TextBox.Location = New System.Drawing.Point(429, 196)
        Me.Dite2019TextBox.MaxLength = 2
        Me.Dite2019TextBox.Name = "Dite2019TextBox"
        Me.Dite2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dite2019TextBox.TabIndex = 75
        '
        'Funkcionar2019TextBox
        '
        Me.Funkcionar2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Funkcionar2019", True))
        Me.Funkcionar2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Funkcionar2019TextBox.Location = New System.Drawing.Point(429, 171)
        Me.Funkcionar2019TextBox.MaxLength = 2
        Me.Funkcionar2019TextBox.Name = "Funkcionar2019TextBox"
        Me.Funkcionar2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Funkcionar2019TextBox.TabIndex = 74
        '
        'Sponzor2019TextBox
        '
        Me.Sponzor2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Sponzor2019", True))
        Me.Sponzor2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sponzor2019TextBox.Location = New System.Drawing.Point(429, 146)
        Me.Sponzor2019TextBox.MaxLength = 2
        Me.Sponzor2019TextBox.Name = "Sponzor2019TextBox"
        Me.Sponzor2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Sponzor2019TextBox.TabIndex = 73
        '
        'Duchodce2019TextBox
        '
        Me.Duchodce2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Duchodce2019", True))
        Me.Duchodce2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Duchodce2019TextBox.Location = New System.Drawing.Point(429, 121)
        Me.Duchodce2019TextBox.MaxLength = 2
        Me.Duchodce2019TextBox.Name = "Duchodce2019TextBox"
        Me.Duchodce2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Duchodce2019TextBox.TabIndex = 72
        '
        'ZTP2019TextBox
        '
        Me.ZTP2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZTP2019", True))
        Me.ZTP2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZTP2019TextBox.Location = New System.Drawing.Point(429, 96)
        Me.ZTP2019TextBox.MaxLength = 2
        Me.ZTP2019TextBox.Name = "ZTP2019TextBox"
        Me.ZTP2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.ZTP2019TextBox.TabIndex = 71
        '
        'Invalida2019TextBox
        '
        Me.Invalida2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Invalida2019", True))
        Me.Invalida2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Invalida2019TextBox.Location = New System.Drawing.Point(429, 71)
        Me.Invalida2019TextBox.MaxLength = 2
        Me.Invalida2019TextBox.Name = "Invalida2019TextBox"
        Me.Invalida2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Invalida2019TextBox.TabIndex = 70
        '
        'Zadne2019TextBox
        '
        Me.Zadne2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zadne2019", True))
        Me.Zadne2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zadne2019TextBox.Location = New System.Drawing.Point(429, 46)
        Me.Zadne2019TextBox.MaxLength = 2
        Me.Zadne2019TextBox.Name = "Zadne2019TextBox"
        Me.Zadne2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zadne2019TextBox.TabIndex = 69
        '
        'Zena2018TextBox
        '
        Me.Zena2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zena2018", True))
        Me.Zena2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zena2018TextBox.Location = New System.Drawing.Point(369, 221)
        Me.Zena2018TextBox.MaxLength = 2
        Me.Zena2018TextBox.Name = "Zena2018TextBox"
        Me.Zena2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zena2018TextBox.TabIndex = 66
        '
        'Dite2018TextBox
        '
        Me.Dite2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dite2018", True))
        Me.Dite2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dite2018TextBox.Location = New System.Drawing.Point(369, 196)
        Me.Dite2018TextBox.MaxLength = 2
        Me.Dite2018TextBox.Name = "Dite2018TextBox"
        Me.Dite2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dite2018TextBox.TabIndex = 65
        '
        'Funkcionar2018TextBox
        '
        Me.Funkcionar2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Funkcionar2018", True))
        Me.Funkcionar2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Funkcionar2018TextBox.Location = New System.Drawing.Point(369, 171)
        Me.Funkcionar2018TextBox.MaxLength = 2
        Me.Funkcionar2018TextBox.Name = "Funkcionar2018TextBox"
        Me.Funkcionar2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Funkcionar2018TextBox.TabIndex = 64
        '
        'Sponzor2018TextBox
        '
        Me.Sponzor2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Sponzor2018", True))
        Me.Sponzor2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sponzor2018TextBox.Location = New System.Drawing.Point(369, 146)
        Me.Sponzor2018TextBox.MaxLength = 2
        Me.Sponzor2018TextBox.Name = "Sponzor2018TextBox"
        Me.Sponzor2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Sponzor2018TextBox.TabIndex = 63
        '
        'Duchodce2018TextBox
        '
        Me.Duchodce2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Duchodce2018", True))
        Me.Duchodce2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Duchodce2018TextBox.Location = New System.Drawing.Point(369, 121)
        Me.Duchodce2018TextBox.MaxLength = 2
        Me.Duchodce2018TextBox.Name = "Duchodce2018TextBox"
        Me.Duchodce2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Duchodce2018TextBox.TabIndex = 62
        '
        'ZTP2018TextBox
        '
        Me.ZTP2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZTP2018", True))
        Me.ZTP2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZTP2018TextBox.Location = New System.Drawing.Point(369, 96)
        Me.ZTP2018TextBox.MaxLength = 2
        Me.ZTP2018TextBox.Name = "ZTP2018TextBox"
        Me.ZTP2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.ZTP2018TextBox.TabIndex = 61
        '
        'Invalida2018TextBox
        '
        Me.Invalida2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Invalida2018", True))
        Me.Invalida2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Invalida2018TextBox.Location = New System.Drawing.Point(369, 71)
        Me.Invalida2018TextBox.MaxLength = 2
        Me.Invalida2018TextBox.Name = "Invalida2018TextBox"
        Me.Invalida2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Invalida2018TextBox.TabIndex = 60
        '
        'Zadne2018TextBox
        '
        Me.Zadne2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zadne2018", True))
        Me.Zadne2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zadne2018TextBox.Location = New System.Drawing.Point(369, 46)
        Me.Zadne2018TextBox.MaxLength = 2
        Me.Zadne2018TextBox.Name = "Zadne2018TextBox"
        Me.Zadne2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zadne2018TextBox.TabIndex = 59
        '
        'Zena2017TextBox
        '
        Me.Zena2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zena2017", True))
        Me.Zena2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zena2017TextBox.Location = New System.Drawing.Point(309, 221)
        Me.Zena2017TextBox.MaxLength = 2
        Me.Zena2017TextBox.Name = "Zena2017TextBox"
        Me.Zena2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zena2017TextBox.TabIndex = 56
        '
        'Funkcionar2017TextBox
        '
        Me.Funkcionar2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Funkcionar2017", True))
        Me.Funkcionar2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Funkcionar2017TextBox.Location = New System.Drawing.Point(309, 171)
        Me.Funkcionar2017TextBox.MaxLength = 2
        Me.Funkcionar2017TextBox.Name = "Funkcionar2017TextBox"
        Me.Funkcionar2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Funkcionar2017TextBox.TabIndex = 54
        '
        'Dite2017TextBox
        '
        Me.Dite2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dite2017", True))
        Me.Dite2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dite2017TextBox.Location = New System.Drawing.Point(309, 196)
        Me.Dite2017TextBox.MaxLength = 2
        Me.Dite2017TextBox.Name = "Dite2017TextBox"
        Me.Dite2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dite2017TextBox.TabIndex = 55
        '
        'Sponzor2017TextBox
        '
        Me.Sponzor2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Sponzor2017", True))
        Me.Sponzor2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sponzor2017TextBox.Location = New System.Drawing.Point(309, 146)
        Me.Sponzor2017TextBox.MaxLength = 2
        Me.Sponzor2017TextBox.Name = "Sponzor2017TextBox"
        Me.Sponzor2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Sponzor2017TextBox.TabIndex = 53
        '
        'Duchodce2017TextBox
        '
        Me.Duchodce2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Duchodce2017", True))
        Me.Duchodce2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Duchodce2017TextBox.Location = New System.Drawing.Point(309, 121)
        Me.Duchodce2017TextBox.MaxLength = 2
        Me.Duchodce2017TextBox.Name = "Duchodce2017TextBox"
        Me.Duchodce2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Duchodce2017TextBox.TabIndex = 52
        '
        'ZTP2017TextBox
        '
        Me.ZTP2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZTP2017", True))
        Me.ZTP2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZTP2017TextBox.Location = New System.Drawing.Point(309, 96)
        Me.ZTP2017TextBox.MaxLength = 2
        Me.ZTP2017TextBox.Name = "ZTP2017TextBox"
        Me.ZTP2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.ZTP2017TextBox.TabIndex = 51
        '
        'Invalida2017TextBox
        '
        Me.Invalida2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Invalida2017", True))
        Me.Invalida2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Invalida2017TextBox.Location = New System.Drawing.Point(309, 71)
        Me.Invalida2017TextBox.MaxLength = 2
        Me.Invalida2017TextBox.Name = "Invalida2017TextBox"
        Me.Invalida2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Invalida2017TextBox.TabIndex = 50
        '
        'Zadne2017TextBox
        '
        Me.Zadne2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zadne2017", True))
        Me.Zadne2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zadne2017TextBox.Location = New System.Drawing.Point(309, 46)
        Me.Zadne2017TextBox.MaxLength = 2
        Me.Zadne2017TextBox.Name = "Zadne2017TextBox"
        Me.Zadne2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zadne2017TextBox.TabIndex = 49
        '
        'Zena2016TextBox
        '
        Me.Zena2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zena2016", True))
        Me.Zena2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zena2016TextBox.Location = New System.Drawing.Point(249, 221)
        Me.Zena2016TextBox.MaxLength = 2
        Me.Zena2016TextBox.Name = "Zena2016TextBox"
        Me.Zena2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zena2016TextBox.TabIndex = 46
        '
        'Dite2016TextBox
        '
        Me.Dite2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dite2016", True))
        Me.Dite2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dite2016TextBox.Location = New System.Drawing.Point(249, 196)
        Me.Dite2016TextBox.MaxLength = 2
        Me.Dite2016TextBox.Name = "Dite2016TextBox"
        Me.Dite2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dite2016TextBox.TabIndex = 45
        '
        'Funkcionar2016TextBox
        '
        Me.Funkcionar2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Funkcionar2016", True))
        Me.Funkcionar2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Funkcionar2016TextBox.Location = New System.Drawing.Point(249, 171)
        Me.Funkcionar2016TextBox.MaxLength = 2
        Me.Funkcionar2016TextBox.Name = "Funkcionar2016TextBox"
        Me.Funkcionar2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Funkcionar2016TextBox.TabIndex = 44
        '
        'Sponzor2016TextBox
        '
        Me.Sponzor2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Sponzor2016", True))
        Me.Sponzor2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sponzor2016TextBox.Location = New System.Drawing.Point(249, 146)
        Me.Sponzor2016TextBox.MaxLength = 2
        Me.Sponzor2016TextBox.Name = "Sponzor2016TextBox"
        Me.Sponzor2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Sponzor2016TextBox.TabIndex = 43
        '
        'Duchodce2016TextBox
        '
        Me.Duchodce2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Duchodce2016", True))
        Me.Duchodce2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Duchodce2016TextBox.Location = New System.Drawing.Point(249, 121)
        Me.Duchodce2016TextBox.MaxLength = 2
        Me.Duchodce2016TextBox.Name = "Duchodce2016TextBox"
        Me.Duchodce2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Duchodce2016TextBox.TabIndex = 42
        '
        'ZTP2016TextBox
        '
        Me.ZTP2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZTP2016", True))
        Me.ZTP2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZTP2016TextBox.Location = New System.Drawing.Point(249, 96)
        Me.ZTP2016TextBox.MaxLength = 2
        Me.ZTP2016TextBox.Name = "ZTP2016TextBox"
        Me.ZTP2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.ZTP2016TextBox.TabIndex = 41
        '
        'Invalida2016TextBox
        '
        Me.Invalida2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Invalida2016", True))
        Me.Invalida2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Invalida2016TextBox.Location = New System.Drawing.Point(249, 71)
        Me.Invalida2016TextBox.MaxLength = 2
        Me.Invalida2016TextBox.Name = "Invalida2016TextBox"
        Me.Invalida2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Invalida2016TextBox.TabIndex = 40
        '
        'Zadne2016TextBox
        '
        Me.Zadne2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zadne2016", True))
        Me.Zadne2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zadne2016TextBox.Location = New System.Drawing.Point(249, 46)
        Me.Zadne2016TextBox.MaxLength = 2
        Me.Zadne2016TextBox.Name = "Zadne2016TextBox"
        Me.Zadne2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zadne2016TextBox.TabIndex = 39
        '
        'Zena2015TextBox
        '
        Me.Zena2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zena2015", True))
        Me.Zena2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zena2015TextBox.Location = New System.Drawing.Point(189, 221)
        Me.Zena2015TextBox.MaxLength = 2
        Me.Zena2015TextBox.Name = "Zena2015TextBox"
        Me.Zena2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zena2015TextBox.TabIndex = 36
        '
        'Dite2015TextBox
        '
        Me.Dite2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dite2015", True))
        Me.Dite2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dite2015TextBox.Location = New System.Drawing.Point(189, 196)
        Me.Dite2015TextBox.MaxLength = 2
        Me.Dite2015TextBox.Name = "Dite2015TextBox"
        Me.Dite2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dite2015TextBox.TabIndex = 35
        '
        'Funkcionar2015TextBox
        '
        Me.Funkcionar2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Funkcionar2015", True))
        Me.Funkcionar2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Funkcionar2015TextBox.Location = New System.Drawing.Point(189, 171)
        Me.Funkcionar2015TextBox.MaxLength = 2
        Me.Funkcionar2015TextBox.Name = "Funkcionar2015TextBox"
        Me.Funkcionar2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Funkcionar2015TextBox.TabIndex = 34
        '
        'Sponzor2015TextBox
        '
        Me.Sponzor2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Sponzor2015", True))
        Me.Sponzor2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sponzor2015TextBox.Location = New System.Drawing.Point(189, 146)
        Me.Sponzor2015TextBox.MaxLength = 2
        Me.Sponzor2015TextBox.Name = "Sponzor2015TextBox"
        Me.Sponzor2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Sponzor2015TextBox.TabIndex = 33
        '
        'Duchodce2015TextBox
        '
        Me.Duchodce2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Duchodce2015", True))
        Me.Duchodce2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Duchodce2015TextBox.Location = New System.Drawing.Point(189, 121)
        Me.Duchodce2015TextBox.MaxLength = 2
        Me.Duchodce2015TextBox.Name = "Duchodce2015TextBox"
        Me.Duchodce2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Duchodce2015TextBox.TabIndex = 32
        '
        'ZTP2015TextBox
        '
        Me.ZTP2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZTP2015", True))
        Me.ZTP2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZTP2015TextBox.Location = New System.Drawing.Point(189, 96)
        Me.ZTP2015TextBox.MaxLength = 2
        Me.ZTP2015TextBox.Name = "ZTP2015TextBox"
        Me.ZTP2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.ZTP2015TextBox.TabIndex = 31
        '
        'Invalida2015TextBox
        '
        Me.Invalida2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Invalida2015", True))
        Me.Invalida2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Invalida2015TextBox.Location = New System.Drawing.Point(189, 71)
        Me.Invalida2015TextBox.MaxLength = 2
        Me.Invalida2015TextBox.Name = "Invalida2015TextBox"
        Me.Invalida2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Invalida2015TextBox.TabIndex = 30
        '
        'Zadne2015TextBox
        '
        Me.Zadne2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zadne2015", True))
        Me.Zadne2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zadne2015TextBox.Location = New System.Drawing.Point(189, 46)
        Me.Zadne2015TextBox.MaxLength = 2
        Me.Zadne2015TextBox.Name = "Zadne2015TextBox"
        Me.Zadne2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zadne2015TextBox.TabIndex = 29
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(485, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 20)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "2020"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(425, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "2019"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(365, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "2018"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(305, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "2017"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(245, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "2016"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(185, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "2015"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(125, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "2014"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Omezení"
        '
        'Zena2014TextBox
        '
        Me.Zena2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zena2014", True))
        Me.Zena2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zena2014TextBox.Location = New System.Drawing.Point(129, 221)
        Me.Zena2014TextBox.MaxLength = 2
        Me.Zena2014TextBox.Name = "Zena2014TextBox"
        Me.Zena2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zena2014TextBox.TabIndex = 26
        '
        'Dite2014TextBox
        '
        Me.Dite2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dite2014", True))
        Me.Dite2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dite2014TextBox.Location = New System.Drawing.Point(129, 196)
        Me.Dite2014TextBox.MaxLength = 2
        Me.Dite2014TextBox.Name = "Dite2014TextBox"
        Me.Dite2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dite2014TextBox.TabIndex = 25
        '
        'Funkcionar2014TextBox
        '
        Me.Funkcionar2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Funkcionar2014", True))
        Me.Funkcionar2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Funkcionar2014TextBox.Location = New System.Drawing.Point(129, 171)
        Me.Funkcionar2014TextBox.MaxLength = 2
        Me.Funkcionar2014TextBox.Name = "Funkcionar2014TextBox"
        Me.Funkcionar2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Funkcionar2014TextBox.TabIndex = 24
        '
        'Sponzor2014TextBox
        '
        Me.Sponzor2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Sponzor2014", True))
        Me.Sponzor2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sponzor2014TextBox.Location = New System.Drawing.Point(129, 146)
        Me.Sponzor2014TextBox.MaxLength = 2
        Me.Sponzor2014TextBox.Name = "Sponzor2014TextBox"
        Me.Sponzor2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Sponzor2014TextBox.TabIndex = 23
        '
        'Duchodce2014TextBox
        '
        Me.Duchodce2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Duchodce2014", True))
        Me.Duchodce2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Duchodce2014TextBox.Location = New System.Drawing.Point(129, 121)
        Me.Duchodce2014TextBox.MaxLength = 2
        Me.Duchodce2014TextBox.Name = "Duchodce2014TextBox"
        Me.Duchodce2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Duchodce2014TextBox.TabIndex = 22
        '
        'ZTP2014TextBox
        '
        Me.ZTP2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "ZTP2014", True))
        Me.ZTP2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ZTP2014TextBox.Location = New System.Drawing.Point(129, 96)
        Me.ZTP2014TextBox.MaxLength = 2
        Me.ZTP2014TextBox.Name = "ZTP2014TextBox"
        Me.ZTP2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.ZTP2014TextBox.TabIndex = 21
        '
        'Invalida2014TextBox
        '
        Me.Invalida2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Invalida2014", True))
        Me.Invalida2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Invalida2014TextBox.Location = New System.Drawing.Point(129, 71)
        Me.Invalida2014TextBox.MaxLength = 2
        Me.Invalida2014TextBox.Name = "Invalida2014TextBox"
        Me.Invalida2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Invalida2014TextBox.TabIndex = 20
        '
        'Zadne2014TextBox
        '
        Me.Zadne2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Zadne2014", True))
        Me.Zadne2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Zadne2014TextBox.Location = New System.Drawing.Point(129, 46)
        Me.Zadne2014TextBox.MaxLength = 2
        Me.Zadne2014TextBox.Name = "Zadne2014TextBox"
        Me.Zadne2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Zadne2014TextBox.TabIndex = 19
        '
        'Dorost2014TextBox
        '
        Me.Dorost2014TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dorost2014", True))
        Me.Dorost2014TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dorost2014TextBox.Location = New System.Drawing.Point(129, 246)
        Me.Dorost2014TextBox.Name = "Dorost2014TextBox"
        Me.Dorost2014TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dorost2014TextBox.TabIndex = 27
        '
        'Dorost2015TextBox
        '
        Me.Dorost2015TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dorost2015", True))
        Me.Dorost2015TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dorost2015TextBox.Location = New System.Drawing.Point(189, 246)
        Me.Dorost2015TextBox.Name = "Dorost2015TextBox"
        Me.Dorost2015TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dorost2015TextBox.TabIndex = 37
        '
        'Dorost2016TextBox
        '
        Me.Dorost2016TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dorost2016", True))
        Me.Dorost2016TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dorost2016TextBox.Location = New System.Drawing.Point(249, 246)
        Me.Dorost2016TextBox.Name = "Dorost2016TextBox"
        Me.Dorost2016TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dorost2016TextBox.TabIndex = 47
        '
        'Dorost2017TextBox
        '
        Me.Dorost2017TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dorost2017", True))
        Me.Dorost2017TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dorost2017TextBox.Location = New System.Drawing.Point(309, 246)
        Me.Dorost2017TextBox.Name = "Dorost2017TextBox"
        Me.Dorost2017TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dorost2017TextBox.TabIndex = 57
        '
        'Dorost2018TextBox
        '
        Me.Dorost2018TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dorost2018", True))
        Me.Dorost2018TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dorost2018TextBox.Location = New System.Drawing.Point(369, 246)
        Me.Dorost2018TextBox.Name = "Dorost2018TextBox"
        Me.Dorost2018TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dorost2018TextBox.TabIndex = 67
        '
        'Dorost2019TextBox
        '
        Me.Dorost2019TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dorost2019", True))
        Me.Dorost2019TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dorost2019TextBox.Location = New System.Drawing.Point(429, 246)
        Me.Dorost2019TextBox.Name = "Dorost2019TextBox"
        Me.Dorost2019TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dorost2019TextBox.TabIndex = 77
        '
        'Dorost2020TextBox
        '
        Me.Dorost2020TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Dorost2020", True))
        Me.Dorost2020TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dorost2020TextBox.Location = New System.Drawing.Point(489, 246)
        Me.Dorost2020TextBox.Name = "Dorost2020TextBox"
        Me.Dorost2020TextBox.Size = New System.Drawing.Size(35, 26)
        Me.Dorost2020TextBox.TabIndex = 87
        '
        'Osvobozen2014Label1
        '
        Me.Osvobozen2014Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Osvobozen2014Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Osvobozen2014", True))
        Me.Osvobozen2014Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osvobozen2014Label1.Location = New System.Drawing.Point(131, 273)
        Me.Osvobozen2014Label1.Name = "Osvobozen2014Label1"
        Me.Osvobozen2014Label1.Size = New System.Drawing.Size(31, 23)
        Me.Osvobozen2014Label1.TabIndex = 28
        Me.Osvobozen2014Label1.Text = "0"
        Me.Osvobozen2014Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Osvobozen2016Label1
        '
        Me.Osvobozen2016Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Osvobozen2016Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Osvobozen2016", True))
        Me.Osvobozen2016Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osvobozen2016Label1.Location = New System.Drawing.Point(251, 273)
        Me.Osvobozen2016Label1.Name = "Osvobozen2016Label1"
        Me.Osvobozen2016Label1.Size = New System.Drawing.Size(31, 23)
        Me.Osvobozen2016Label1.TabIndex = 48
        Me.Osvobozen2016Label1.Text = "0"
        Me.Osvobozen2016Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Osvobozen2015Label1
        '
        Me.Osvobozen2015Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Osvobozen2015Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Osvobozen2015", True))
        Me.Osvobozen2015Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osvobozen2015Label1.Location = New System.Drawing.Point(191, 273)
        Me.Osvobozen2015Label1.Name = "Osvobozen2015Label1"
        Me.Osvobozen2015Label1.Size = New System.Drawing.Size(31, 23)
        Me.Osvobozen2015Label1.TabIndex = 38
        Me.Osvobozen2015Label1.Text = "0"
        Me.Osvobozen2015Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Osvobozen2017Label1
        '
        Me.Osvobozen2017Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Osvobozen2017Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Osvobozen2017", True))
        Me.Osvobozen2017Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osvobozen2017Label1.Location = New System.Drawing.Point(311, 273)
        Me.Osvobozen2017Label1.Name = "Osvobozen2017Label1"
        Me.Osvobozen2017Label1.Size = New System.Drawing.Size(31, 23)
        Me.Osvobozen2017Label1.TabIndex = 58
        Me.Osvobozen2017Label1.Text = "0"
        Me.Osvobozen2017Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Osvobozen2019Label1
        '
        Me.Osvobozen2019Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Osvobozen2019Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Osvobozen2019", True))
        Me.Osvobozen2019Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osvobozen2019Label1.Location = New System.Drawing.Point(431, 273)
        Me.Osvobozen2019Label1.Name = "Osvobozen2019Label1"
        Me.Osvobozen2019Label1.Size = New System.Drawing.Size(31, 23)
        Me.Osvobozen2019Label1.TabIndex = 78
        Me.Osvobozen2019Label1.Text = "0"
        Me.Osvobozen2019Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Osvobozen2018Label1
        '
        Me.Osvobozen2018Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Osvobozen2018Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Osvobozen2018", True))
        Me.Osvobozen2018Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osvobozen2018Label1.Location = New System.Drawing.Point(371, 273)
        Me.Osvobozen2018Label1.Name = "Osvobozen2018Label1"
        Me.Osvobozen2018Label1.Size = New System.Drawing.Size(31, 23)
        Me.Osvobozen2018Label1.TabIndex = 68
        Me.Osvobozen2018Label1.Text = "0"
        Me.Osvobozen2018Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Osvobozen2020Label1
        '
        Me.Osvobozen2020Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Osvobozen2020Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NastaveniBindingSource, "Osvobozen2020", True))
        Me.Osvobozen2020Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osvobozen2020Label1.Location = New System.Drawing.Point(492, 273)
        Me.Osvobozen2020Label1.Name = "Osvobozen2020Label1"
        Me.Osvobozen2020Label1.Size = New System.Drawing.Size(31, 23)
        Me.Osvobozen2020Label1.TabIndex = 88
        Me.Osvobozen2020Label1.Text = "0"
        Me.Osvobozen2020Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Parametr1CheckBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(23, 309)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(505, 53)
        Me.GroupBox1.TabIndex = 89
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Aktivace funkcí "
        '
        'Parametr1CheckBox
        '
        Me.Parametr1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NastaveniBindingSource, "Parametr1", True))
        Me.Parametr1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Parametr1CheckBox.Location = New System.Drawing.Point(17, 22)
        Me.Parametr1CheckBox.Name = "Parametr1CheckBox"
        Me.Parametr1CheckBox.Size = New System.Drawing.Size(468, 24)
        Me.Parametr1CheckBox.TabIndex = 2
        Me.Parametr1CheckBox.Text = "deaktivovat sčítání brigád, sumářů a úlovků na kartách členů"
        Me.Parametr1CheckBox.UseVisualStyleBackColor = True
        '
        'CiselnikBrigadniZatez
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 374)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Osvobozen2020Label1)
        Me.Controls.Add(Me.Osvobozen2018Label1)
        Me.Controls.Add(Me.Osvobozen2019Label1)
        Me.Controls.Add(Me.Osvobozen2017Label1)
        Me.Controls.Add(Me.Osvobozen2015Label1)
        Me.Controls.Add(Me.Osvobozen2016Label1)
        Me.Controls.Add(Me.Osvobozen2014Label1)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.Dorost2020TextBox)
        Me.Controls.Add(Me.Dorost2019TextBox)
        Me.Controls.Add(Me.Dorost2018TextBox)
        Me.Controls.Add(Me.Dorost2017TextBox)
        Me.Controls.Add(Me.Dorost2016TextBox)
        Me.Controls.Add(Me.Dorost2015TextBox)
        Me.Controls.Add(Me.Dorost2014TextBox)
        Me.Controls.Add(Me.Zena2020TextBox)
        Me.Controls.Add(Me.Dite2020TextBox)
        Me.Controls.Add(Me.Funkcionar2020TextBox)
        Me.Controls.Add(Me.Sponzor2020TextBox)
        Me.Controls.Add(Me.Duchodce2020TextBox)
        Me.Controls.Add(Me.ZTP2020TextBox)
        Me.Controls.Add(Me.Invalida2020TextBox)
        Me.Controls.Add(Me.Zadne2020TextBox)
        Me.Controls.Add(Me.Zena2019TextBox)
        Me.Controls.Add(Me.Dite2019TextBox)
        Me.Controls.Add(Me.Funkcionar2019TextBox)
        Me.Controls.Add(Me.Sponzor2019TextBox)
        Me.Controls.Add(Me.Duchodce2019TextBox)
        Me.Controls.Add(Me.ZTP2019TextBox)
        Me.Controls.Add(Me.Invalida2019TextBox)
        Me.Controls.Add(Me.Zadne2019TextBox)
        Me.Controls.Add(Me.Zena2018TextBox)
        Me.Controls.Add(Me.Dite2018TextBox)
        Me.Controls.Add(Me.Funkcionar2018TextBox)
        Me.Controls.Add(Me.Sponzor2018TextBox)
        Me.Controls.Add(Me.Duchodce2018TextBox)
        Me.Controls.Add(Me.ZTP2018TextBox)
        Me.Controls.Add(Me.Invalida2018TextBox)
        Me.Controls.Add(Me.Zadne2018TextBox)
        Me.Controls.Add(Me.Zena2017TextBox)
        Me.Controls.Add(Me.Funkcionar2017TextBox)
        Me.Controls.Add(Me.Dite2017TextBox)
        Me.Controls.Add(Me.Sponzor2017TextBox)
        Me.Controls.Add(Me.Duchodce2017TextBox)
        Me.Controls.Add(Me.ZTP2017TextBox)
        Me.Controls.Add(Me.Invalida2017TextBox)
        Me.Controls.Add(Me.Zadne2017TextBox)
        Me.Controls.Add(Me.Zena2016TextBox)
        Me.Controls.Add(Me.Dite2016TextBox)
        Me.Controls.Add(Me.Funkcionar2016TextBox)
        Me.Controls.Add(Me.Sponzor2016TextBox)
        Me.Controls.Add(Me.Duchodce2016TextBox)
        Me.Controls.Add(Me.ZTP2016TextBox)
        Me.Controls.Add(Me.Invalida2016TextBox)
        Me.Controls.Add(Me.Zadne2016TextBox)
        Me.Controls.Add(Me.Zena2015TextBox)
        Me.Controls.Add(Me.Dite2015TextBox)
        Me.Controls.Add(Me.Funkcionar2015TextBox)
        Me.Controls.Add(Me.Sponzor2015TextBox)
        Me.Controls.Add(Me.Duchodce2015TextBox)
        Me.Controls.Add(Me.ZTP2015TextBox)
        Me.Controls.Add(Me.Invalida2015TextBox)
        Me.Controls.Add(Me.Zadne2015TextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Zena2014Label)
        Me.Controls.Add(Me.Zena2014TextBox)
        Me.Controls.Add(Dite2014Label)
        Me.Controls.Add(Me.Dite2014TextBox)
        Me.Controls.Add(Funkcionar2014Label)
        Me.Controls.Add(Me.Funkcionar2014TextBox)
        Me.Controls.Add(Sponzor2014Label)
        Me.Controls.Add(Me.Sponzor2014TextBox)
        Me.Controls.Add(Duchodce2014Label)
        Me.Controls.Add(Me.Duchodce2014TextBox)
        Me.Controls.Add(ZTP2014Label)
        Me.Controls.Add(Me.ZTP2014TextBox)
        Me.Controls.Add(Invalida2014Label)
        Me.Controls.Add(Me.Invalida2014TextBox)
        Me.Controls.Add(Zadne2014Label)
        Me.Controls.Add(Me.Zadne2014TextBox)
        Me.Controls.Add(Me.NastaveniBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CiselnikBrigadniZatez"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník Brigádní zátěž"
        CType(Me.BrigadniZatezDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NastaveniBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NastaveniBindingNavigator.ResumeLayout(False)
        Me.NastaveniBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BrigadniZatezDataSet As BrigadniZatezDataSet
    Friend WithEvents NastaveniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NastaveniTableAdapter As BrigadniZatezDataSetTableAdapters.NastaveniTableAdapter
    Friend WithEvents TableAdapterManager As BrigadniZatezDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NastaveniBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NastaveniBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Zena2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2020TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zena2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zena2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zena2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zena2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2016TextBox As System.Windows.Forms.TextBox
End Class
