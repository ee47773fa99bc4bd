<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VydejHostovskePovolenky
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.NačístDržitelePovolenkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZLetošníhoRokuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZMinuléhoRokuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmažLístekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBoxKupon1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiOd1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBoxPlatiDo1 = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBoxKupon2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiOd2 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBoxPlatiDo2 = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBoxPotisk = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBoxText1 = New System.Windows.Forms.ComboBox()
        Me.TextBoxPrijem1 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej1 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText2 = New System.Windows.Forms.ComboBox()
        Me.TextBoxPrijem2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej2 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText3 = New System.Windows.Forms.ComboBox()
        Me.TextBoxPrijem3 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej3 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText4 = New System.Windows.Forms.ComboBox()
        Me.TextBoxPrijem4 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej4 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText5 = New System.Windows.Forms.ComboBox()
        Me.TextBoxPrijem5 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej5 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxDoklad = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.LabelPrijem = New System.Windows.Forms.Label()
        Me.LabelVydej = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxDatum = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NačístDržitelePovolenkyToolStripMenuItem, Me.SmažLístekToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(990, 28)
        Me.MenuStrip1.TabIndex = 0
        '
        'NačístDržitelePovolenkyToolStripMenuItem
        '
        Me.NačístDržitelePovolenkyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZLetošníhoRokuToolStripMenuItem, Me.ZMinuléhoRokuToolStripMenuItem})
        Me.NačístDržitelePovolenkyToolStripMenuItem.Name = "NačístDržitelePovolenkyToolStripMenuItem"
        Me.NačístDržitelePovolenkyToolStripMenuItem.Text = "Načíst držitele povolenky"
        '
        'ZLetošníhoRokuToolStripMenuItem
        '
        Me.ZLetošníhoRokuToolStripMenuItem.Name = "ZLetošníhoRokuToolStripMenuItem"
        Me.ZLetošníhoRokuToolStripMenuItem.Text = "z letošního roku"
        '
        'ZMinuléhoRokuToolStripMenuItem
        '
        Me.ZMinuléhoRokuToolStripMenuItem.Name = "ZMinuléhoRokuToolStripMenuItem"
        Me.ZMinuléhoRokuToolStripMenuItem.Text = "z minulého roku"
        '
        'SmažLístekToolStripMenuItem
        '
        Me.SmažLístekToolStripMenuItem.Name = "SmažLístekToolStripMenuItem"
        Me.SmažLístekToolStripMenuItem.Text = "Smaž lístek"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 192)
        Me.GroupBox1.Text = "Držitel povolenky "
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 20)
        Me.Label1.Text = "Jméno a příjmení"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(180, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(290, 26)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 20)
        Me.Label4.Text = "Datum narození"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.TabIndex = 4
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(180, 58)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(290, 26)
        Me.TextBox4.MaxLength = 10
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox4.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 20)
        Me.Label3.Text = "Trvalé bydliště"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(180, 91)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(290, 26)
        Me.TextBox3.MaxLength = 50
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 20)
        Me.Label2.Text = "Číslo legitimace"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.TabIndex = 8
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 124)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 26)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 20)
        Me.Label5.Text = "Člen MO"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.TabIndex = 10
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(180, 157)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(290, 26)
        Me.TextBox5.MaxLength = 50
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox5.TabIndex = 11
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(310, 124)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 26)
        Me.Button9.Text = "Ověřit číslo"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button9.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(495, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(488, 192)
        Me.GroupBox2.Text = "Státní rybářský lístek "
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 20)
        Me.Label6.Text = "Číslo lístku"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.TabIndex = 14
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(140, 25)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(340, 26)
        Me.TextBox6.MaxLength = 20
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox6.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 20)
        Me.Label7.Text = "Platnost do"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.TabIndex = 16
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(140, 58)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(340, 26)
        Me.TextBox7.MaxLength = 10
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox7.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 20)
        Me.Label8.Text = "Lístek vydal"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.TabIndex = 18
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(140, 91)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(340, 26)
        Me.TextBox8.MaxLength = 50
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox8.TabIndex = 19
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Button11)
        Me.GroupBox3.Controls.Add(Me.TextBoxKupon1)
        Me.GroupBox3.Controls.Add(Me.TextBoxPlatiOd1)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.TextBoxPlatiDo1)
        Me.GroupBox3.Controls.Add(Me.Button24)
        Me.GroupBox3.Controls.Add(Me.Button23)
        Me.GroupBox3.Controls.Add(Me.Button12)
        Me.GroupBox3.Controls.Add(Me.TextBoxKupon2)
        Me.GroupBox3.Controls.Add(Me.TextBoxPlatiOd2)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.TextBoxPlatiDo2)
        Me.GroupBox3.Controls.Add(Me.Button21)
        Me.GroupBox3.Controls.Add(Me.Button20)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBoxPotisk)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 226)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(976, 128)
        Me.GroupBox3.Text = "Vydávané povolenky "
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(44, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 20)
        Me.Label10.Text = "Číslo kuponu"
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(170, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.Text = "Platí od"
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(460, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.Text = "Platí do"
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.TabIndex = 23
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(6, 45)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(34, 26)
        Me.Button11.Text = "M"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button11.TabIndex = 24
        '
        'TextBoxKupon1
        '
        Me.TextBoxKupon1.Location = New System.Drawing.Point(44, 45)
        Me.TextBoxKupon1.Name = "TextBoxKupon1"
        Me.TextBoxKupon1.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxKupon1.MaxLength = 12
        Me.TextBoxKupon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxKupon1.TabIndex = 25
        '
        'TextBoxPlatiOd1
        '
        Me.TextBoxPlatiOd1.Location = New System.Drawing.Point(170, 45)
        Me.TextBoxPlatiOd1.Name = "TextBoxPlatiOd1"
        Me.TextBoxPlatiOd1.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiOd1.MaxLength = 10
        Me.TextBoxPlatiOd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiOd1.TabIndex = 26
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(274, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 26)
        Me.Button1.Text = "1.1."
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.TabIndex = 27
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(331, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 26)
        Me.Button2.Text = "16.4."
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.TabIndex = 28
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(393, 45)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 26)
        Me.Button3.Text = "Dnes"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.TabIndex = 29
        '
        'TextBoxPlatiDo1
        '
        Me.TextBoxPlatiDo1.Location = New System.Drawing.Point(460, 45)
        Me.TextBoxPlatiDo1.Name = "TextBoxPlatiDo1"
        Me.TextBoxPlatiDo1.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiDo1.MaxLength = 10
        Me.TextBoxPlatiDo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiDo1.TabIndex = 30
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(564, 45)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(65, 26)
        Me.Button24.Text = "30.11."
        Me.Button24.UseVisualStyleBackColor = True
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button24.TabIndex = 31
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(631, 45)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(65, 26)
        Me.Button23.Text = "31.12."
        Me.Button23.UseVisualStyleBackColor = True
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button23.TabIndex = 32
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(6, 80)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(34, 26)
        Me.Button12.Text = "M"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button12.TabIndex = 33
        '
        'TextBoxKupon2
        '
        Me.TextBoxKupon2.Location = New System.Drawing.Point(44, 80)
        Me.TextBoxKupon2.Name = "TextBoxKupon2"
        Me.TextBoxKupon2.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxKupon2.MaxLength = 12
        Me.TextBoxKupon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxKupon2.TabIndex = 34
        '
        'TextBoxPlatiOd2
        '
        Me.TextBoxPlatiOd2.Location = New System.Drawing.Point(170, 80)
        Me.TextBoxPlatiOd2.Name = "TextBoxPlatiOd2"
        Me.TextBoxPlatiOd2.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiOd2.MaxLength = 10
        Me.TextBoxPlatiOd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiOd2.TabIndex = 35
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(274, 80)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(55, 26)
        Me.Button6.Text = "1.1."
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6.TabIndex = 36
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(331, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(60, 26)
        Me.Button5.Text = "16.4."
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.TabIndex = 37
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(393, 80)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 26)
        Me.Button4.Text = "Dnes"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.TabIndex = 38
        '
        'TextBoxPlatiDo2
        '
        Me.TextBoxPlatiDo2.Location = New System.Drawing.Point(460, 80)
        Me.TextBoxPlatiDo2.Name = "TextBoxPlatiDo2"
        Me.TextBoxPlatiDo2.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiDo2.MaxLength = 10
        Me.TextBoxPlatiDo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiDo2.TabIndex = 39
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(564, 80)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(65, 26)
        Me.Button21.Text = "30.11."
        Me.Button21.UseVisualStyleBackColor = True
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button21.TabIndex = 40
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(631, 80)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(65, 26)
        Me.Button20.Text = "31.12."
        Me.Button20.UseVisualStyleBackColor = True
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button20.TabIndex = 41
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(710, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(255, 20)
        Me.Label9.Text = "Povolenky vydal"
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.TabIndex = 42
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(710, 45)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(255, 28)
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox1.TabIndex = 43
        '
        'CheckBoxPotisk
        '
        Me.CheckBoxPotisk.Location = New System.Drawing.Point(710, 82)
        Me.CheckBoxPotisk.Name = "CheckBoxPotisk"
        Me.CheckBoxPotisk.Size = New System.Drawing.Size(255, 26)
        Me.CheckBoxPotisk.Checked = True
        Me.CheckBoxPotisk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPotisk.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxPotisk.Text = "potisk povolenek"
        Me.CheckBoxPotisk.UseVisualStyleBackColor = True
        Me.CheckBoxPotisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxPotisk.TabIndex = 44
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText1)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem1)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej1)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText2)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem2)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej2)
        Me.GroupBox5.Controls.Add(Me.CheckBox2)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText3)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem3)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej3)
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText4)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem4)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej4)
        Me.GroupBox5.Controls.Add(Me.CheckBox4)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText5)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem5)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej5)
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.TextBoxDoklad)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(Me.LabelPrijem)
        Me.GroupBox5.Controls.Add(Me.LabelVydej)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(7, 358)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(976, 250)
        Me.GroupBox5.Text = "Platby"
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.TabIndex = 45
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(15, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(445, 20)
        Me.Label13.Text = "Pohyb - Text platby"
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.TabIndex = 46
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(466, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 20)
        Me.Label14.Text = "Příjem"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.TabIndex = 47
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(583, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 20)
        Me.Label15.Text = "Výdej"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.TabIndex = 48
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(705, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 20)
        Me.Label16.Text = "Hotově"
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.TabIndex = 49
        '
        'ComboBoxText1
        '
        Me.ComboBoxText1.Location = New System.Drawing.Point(15, 45)
        Me.ComboBoxText1.Name = "ComboBoxText1"
        Me.ComboBoxText1.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText1.FormattingEnabled = True
        Me.ComboBoxText1.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText1.Sorted = True
        Me.ComboBoxText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText1.TabIndex = 50
        '
        'TextBoxPrijem1
        '
        Me.TextBoxPrijem1.Location = New System.Drawing.Point(466, 45)
        Me.TextBoxPrijem1.Name = "TextBoxPrijem1"
        Me.TextBoxPrijem1.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPrijem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem1.TabIndex = 51
        '
        'TextBoxVydej1
        '
        Me.TextBoxVydej1.Location = New System.Drawing.Point(583, 45)
        Me.TextBoxVydej1.Name = "TextBoxVydej1"
        Me.TextBoxVydej1.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxVydej1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej1.TabIndex = 52
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(729, 49)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox1.TabIndex = 53
        '
        'ComboBoxText2
        '
        Me.ComboBoxText2.Location = New System.Drawing.Point(15, 76)
        Me.ComboBoxText2.Name = "ComboBoxText2"
        Me.ComboBoxText2.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText2.FormattingEnabled = True
        Me.ComboBoxText2.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText2.Sorted = True
        Me.ComboBoxText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText2.TabIndex = 54
        '
        'TextBoxPrijem2
        '
        Me.TextBoxPrijem2.Location = New System.Drawing.Point(466, 76)
        Me.TextBoxPrijem2.Name = "TextBoxPrijem2"
        Me.TextBoxPrijem2.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPrijem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem2.TabIndex = 55
        '
        'TextBoxVydej2
        '
        Me.TextBoxVydej2.Location = New System.Drawing.Point(583, 76)
        Me.TextBoxVydej2.Name = "TextBoxVydej2"
        Me.TextBoxVydej2.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxVydej2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej2.TabIndex = 56
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(729, 80)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox2.TabIndex = 57
        '
        'ComboBoxText3
        '
        Me.ComboBoxText3.Location = New System.Drawing.Point(15, 107)
        Me.ComboBoxText3.Name = "ComboBoxText3"
        Me.ComboBoxText3.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText3.FormattingEnabled = True
        Me.ComboBoxText3.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText3.Sorted = True
        Me.ComboBoxText3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText3.TabIndex = 58
        '
        'TextBoxPrijem3
        '
        Me.TextBoxPrijem3.Location = New System.Drawing.Point(466, 107)
        Me.TextBoxPrijem3.Name = "TextBoxPrijem3"
        Me.TextBoxPrijem3.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPrijem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem3.TabIndex = 59
        '
        'TextBoxVydej3
        '
        Me.TextBoxVydej3.Location = New System.Drawing.Point(583, 107)
        Me.TextBoxVydej3.Name = "TextBoxVydej3"
        Me.TextBoxVydej3.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxVydej3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej3.TabIndex = 60
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(729, 111)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox3.TabIndex = 61
        '
        'ComboBoxText4
        '
        Me.ComboBoxText4.Location = New System.Drawing.Point(15, 138)
        Me.ComboBoxText4.Name = "ComboBoxText4"
        Me.ComboBoxText4.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText4.FormattingEnabled = True
        Me.ComboBoxText4.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText4.Sorted = True
        Me.ComboBoxText4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText4.TabIndex = 62
        '
        'TextBoxPrijem4
        '
        Me.TextBoxPrijem4.Location = New System.Drawing.Point(466, 138)
        Me.TextBoxPrijem4.Name = "TextBoxPrijem4"
        Me.TextBoxPrijem4.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPrijem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem4.TabIndex = 63
        '
        'TextBoxVydej4
        '
        Me.TextBoxVydej4.Location = New System.Drawing.Point(583, 138)
        Me.TextBoxVydej4.Name = "TextBoxVydej4"
        Me.TextBoxVydej4.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxVydej4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej4.TabIndex = 64
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(729, 142)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox4.TabIndex = 65
        '
        'ComboBoxText5
        '
        Me.ComboBoxText5.Location = New System.Drawing.Point(15, 169)
        Me.ComboBoxText5.Name = "ComboBoxText5"
        Me.ComboBoxText5.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText5.FormattingEnabled = True
        Me.ComboBoxText5.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText5.Sorted = True
        Me.ComboBoxText5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText5.TabIndex = 66
        '
        'TextBoxPrijem5
        '
        Me.TextBoxPrijem5.Location = New System.Drawing.Point(466, 169)
        Me.TextBoxPrijem5.Name = "TextBoxPrijem5"
        Me.TextBoxPrijem5.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPrijem5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem5.TabIndex = 67
        '
        'TextBoxVydej5
        '
        Me.TextBoxVydej5.Location = New System.Drawing.Point(583, 169)
        Me.TextBoxVydej5.Name = "TextBoxVydej5"
        Me.TextBoxVydej5.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxVydej5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej5.TabIndex = 68
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(729, 173)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox5.TabIndex = 69
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(15, 207)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(180, 20)
        Me.Label19.Text = "Číslo pokladního dokladu"
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.TabIndex = 70
        '
        'TextBoxDoklad
        '
        Me.TextBoxDoklad.Location = New System.Drawing.Point(200, 204)
        Me.TextBoxDoklad.Name = "TextBoxDoklad"
        Me.TextBoxDoklad.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxDoklad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxDoklad.MaxLength = 10
        Me.TextBoxDoklad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDoklad.TabIndex = 71
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(310, 204)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 27)
        Me.Button10.Text = "Generuj"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.TabIndex = 72
        '
        'LabelPrijem
        '
        Me.LabelPrijem.Location = New System.Drawing.Point(466, 204)
        Me.LabelPrijem.Name = "LabelPrijem"
        Me.LabelPrijem.Size = New System.Drawing.Size(110, 26)
        Me.LabelPrijem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelPrijem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPrijem.Text = "0,00"
        Me.LabelPrijem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPrijem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPrijem.TabIndex = 73
        '
        'LabelVydej
        '
        Me.LabelVydej.Location = New System.Drawing.Point(583, 204)
        Me.LabelVydej.Name = "LabelVydej"
        Me.LabelVydej.Size = New System.Drawing.Size(110, 26)
        Me.LabelVydej.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelVydej.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVydej.Text = "0,00"
        Me.LabelVydej.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelVydej.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelVydej.TabIndex = 74
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.TextBoxDatum)
        Me.GroupBox7.Controls.Add(Me.Button19)
        Me.GroupBox7.Controls.Add(Me.Button22)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(7, 612)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(760, 62)
        Me.GroupBox7.Text = "Datum "
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.TabIndex = 75
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 20)
        Me.Label18.Text = "Dne"
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.TabIndex = 76
        '
        'TextBoxDatum
        '
        Me.TextBoxDatum.Location = New System.Drawing.Point(67, 24)
        Me.TextBoxDatum.Name = "TextBoxDatum"
        Me.TextBoxDatum.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxDatum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxDatum.MaxLength = 10
        Me.TextBoxDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum.TabIndex = 77
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(175, 24)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(70, 26)
        Me.Button19.Text = "Dnes"
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button19.TabIndex = 78
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(250, 24)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(70, 26)
        Me.Button22.Text = "Včera"
        Me.Button22.UseVisualStyleBackColor = True
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button22.TabIndex = 79
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(330, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(420, 20)
        Me.Label17.Text = "Datum výdeje povolenek a uskutečnění plateb"
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.TabIndex = 80
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(796, 640)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(86, 30)
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7.Text = "Uložit"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.TabIndex = 81
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(889, 640)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(86, 30)
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button8.Text = "Storno"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.TabIndex = 82
        '
        'VydejHostovskePovolenky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 680)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "VydejHostovskePovolenky"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Výdej povolenek a evidence plateb hosta"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
