Partial Class Obsluha
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LabelAdresa = New System.Windows.Forms.Label()
        Me.LabelLegitimace = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelClen = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxPotiskPovolenek = New System.Windows.Forms.CheckBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxPlatiDo4 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiDo3 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiDo2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiDo1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiOd4 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiOd3 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiOd2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPlatiOd1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxKupon4 = New System.Windows.Forms.TextBox()
        Me.TextBoxKupon3 = New System.Windows.Forms.TextBox()
        Me.TextBoxKupon2 = New System.Windows.Forms.TextBox()
        Me.TextBoxKupon1 = New System.Windows.Forms.TextBox()
        Me.TextBoxDatum = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxBrigady2 = New System.Windows.Forms.TextBox()
        Me.TextBoxBrigady1 = New System.Windows.Forms.TextBox()
        Me.LabelRokBrigadLetos = New System.Windows.Forms.Label()
        Me.LabelRokBrigadLoni = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelPlneniPovinnosti = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LabelVydej = New System.Windows.Forms.Label()
        Me.LabelPrijem = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxDoklad = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxVydej6 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej5 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej4 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej3 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVydej1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPrijem6 = New System.Windows.Forms.TextBox()
        Me.TextBoxPrijem5 = New System.Windows.Forms.TextBox()
        Me.TextBoxPrijem4 = New System.Windows.Forms.TextBox()
        Me.TextBoxPrijem3 = New System.Windows.Forms.TextBox()
        Me.TextBoxPrijem2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPrijem1 = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText6 = New System.Windows.Forms.ComboBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText5 = New System.Windows.Forms.ComboBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText4 = New System.Windows.Forms.ComboBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxText2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxText1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBoxPrispevky = New System.Windows.Forms.CheckBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.LabelAdresa)
        Me.GroupBox1.Controls.Add(Me.LabelLegitimace)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LabelClen)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(968, 65)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Člen"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 22)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Jméno a titul člena : "
        '
        'LabelAdresa
        '
        Me.LabelAdresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelAdresa.Location = New System.Drawing.Point(8, 39)
        Me.LabelAdresa.Name = "LabelAdresa"
        Me.LabelAdresa.Size = New System.Drawing.Size(942, 21)
        Me.LabelAdresa.TabIndex = 2
        Me.LabelAdresa.Text = "Adresa : "
        '
        'LabelLegitimace
        '
        Me.LabelLegitimace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelLegitimace.Location = New System.Drawing.Point(834, 17)
        Me.LabelLegitimace.Name = "LabelLegitimace"
        Me.LabelLegitimace.Size = New System.Drawing.Size(120, 20)
        Me.LabelLegitimace.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(673, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 22)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Členská legitimace"
        '
        'LabelClen
        '
        Me.LabelClen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClen.Location = New System.Drawing.Point(171, 17)
        Me.LabelClen.Name = "LabelClen"
        Me.LabelClen.Size = New System.Drawing.Size(481, 22)
        Me.LabelClen.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxPotiskPovolenek)
        Me.GroupBox2.Controls.Add(Me.Button29)
        Me.GroupBox2.Controls.Add(Me.Button28)
        Me.GroupBox2.Controls.Add(Me.Button27)
        Me.GroupBox2.Controls.Add(Me.Button26)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button17)
        Me.GroupBox2.Controls.Add(Me.Button18)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Controls.Add(Me.Button21)
        Me.GroupBox2.Controls.Add(Me.Button23)
        Me.GroupBox2.Controls.Add(Me.Button24)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiDo4)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiDo3)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiDo2)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiDo1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiOd4)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiOd3)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiOd2)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlatiOd1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TextBoxKupon4)
        Me.GroupBox2.Controls.Add(Me.TextBoxKupon3)
        Me.GroupBox2.Controls.Add(Me.TextBoxKupon2)
        Me.GroupBox2.Controls.Add(Me.TextBoxKupon1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 139)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(781, 190)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vydávané povolenky "
        '
        'CheckBoxPotiskPovolenek
        '
        Me.CheckBoxPotiskPovolenek.Checked = True
        Me.CheckBoxPotiskPovolenek.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPotiskPovolenek.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxPotiskPovolenek.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxPotiskPovolenek.Location = New System.Drawing.Point(582, 157)
        Me.CheckBoxPotiskPovolenek.Name = "CheckBoxPotiskPovolenek"
        Me.CheckBoxPotiskPovolenek.Size = New System.Drawing.Size(187, 26)
        Me.CheckBoxPotiskPovolenek.TabIndex = 98
        Me.CheckBoxPotiskPovolenek.Text = "potisk povolenek"
        Me.CheckBoxPotiskPovolenek.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(169, 127)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(32, 26)
        Me.Button29.TabIndex = 40
        Me.Button29.Text = "M"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(169, 99)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(32, 26)
        Me.Button28.TabIndex = 31
        Me.Button28.Text = "M"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(169, 71)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(32, 26)
        Me.Button27.TabIndex = 22
        Me.Button27.Text = "M"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(169, 43)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(32, 26)
        Me.Button26.TabIndex = 13
        Me.Button26.Text = "M"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(169, 156)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(398, 28)
        Me.ComboBox1.TabIndex = 49
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(40, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 22)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Povolenky vydal"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button14.Location = New System.Drawing.Point(685, 127)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(63, 26)
        Me.Button14.TabIndex = 47
        Me.Button14.Text = "31.12."
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button15.Location = New System.Drawing.Point(618, 127)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(63, 26)
        Me.Button15.TabIndex = 46
        Me.Button15.Text = "30.11."
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button17.Location = New System.Drawing.Point(685, 99)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(63, 26)
        Me.Button17.TabIndex = 38
        Me.Button17.Text = "31.12."
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button18.Location = New System.Drawing.Point(618, 99)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(63, 26)
        Me.Button18.TabIndex = 37
        Me.Button18.Text = "30.11."
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button20.Location = New System.Drawing.Point(685, 71)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(63, 26)
        Me.Button20.TabIndex = 29
        Me.Button20.Text = "31.12."
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button21.Location = New System.Drawing.Point(618, 71)
        Me.Button21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(63, 26)
        Me.Button21.TabIndex = 28
        Me.Button21.Text = "30.11."
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button23.Location = New System.Drawing.Point(685, 43)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(63, 26)
        Me.Button23.TabIndex = 20
        Me.Button23.Text = "31.12."
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button24.Location = New System.Drawing.Point(618, 43)
        Me.Button24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(63, 26)
        Me.Button24.TabIndex = 19
        Me.Button24.Text = "30.11."
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.Location = New System.Drawing.Point(441, 127)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(56, 26)
        Me.Button10.TabIndex = 44
        Me.Button10.Text = "Dnes"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button11.Location = New System.Drawing.Point(381, 127)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(56, 26)
        Me.Button11.TabIndex = 43
        Me.Button11.Text = "16.4."
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button12.Location = New System.Drawing.Point(321, 127)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(56, 26)
        Me.Button12.TabIndex = 42
        Me.Button12.Text = "1.1."
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7.Location = New System.Drawing.Point(441, 99)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(56, 26)
        Me.Button7.TabIndex = 35
        Me.Button7.Text = "Dnes"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button8.Location = New System.Drawing.Point(381, 99)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(56, 26)
        Me.Button8.TabIndex = 34
        Me.Button8.Text = "16.4."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button9.Location = New System.Drawing.Point(321, 99)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(56, 26)
        Me.Button9.TabIndex = 33
        Me.Button9.Text = "1.1."
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.Location = New System.Drawing.Point(441, 71)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 26)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "Dnes"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.Location = New System.Drawing.Point(381, 71)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 26)
        Me.Button5.TabIndex = 25
        Me.Button5.Text = "16.4."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6.Location = New System.Drawing.Point(321, 71)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(56, 26)
        Me.Button6.TabIndex = 24
        Me.Button6.Text = "1.1."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(441, 43)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 26)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Dnes"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(381, 43)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 26)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "16.4."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(321, 43)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 26)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "1.1."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxPlatiDo4
        '
        Me.TextBoxPlatiDo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiDo4.Location = New System.Drawing.Point(513, 127)
        Me.TextBoxPlatiDo4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiDo4.MaxLength = 10
        Me.TextBoxPlatiDo4.Name = "TextBoxPlatiDo4"
        Me.TextBoxPlatiDo4.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiDo4.TabIndex = 45
        '
        'TextBoxPlatiDo3
        '
        Me.TextBoxPlatiDo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiDo3.Location = New System.Drawing.Point(513, 99)
        Me.TextBoxPlatiDo3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiDo3.MaxLength = 10
        Me.TextBoxPlatiDo3.Name = "TextBoxPlatiDo3"
        Me.TextBoxPlatiDo3.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiDo3.TabIndex = 36
        '
        'TextBoxPlatiDo2
        '
        Me.TextBoxPlatiDo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiDo2.Location = New System.Drawing.Point(513, 71)
        Me.TextBoxPlatiDo2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiDo2.MaxLength = 10
        Me.TextBoxPlatiDo2.Name = "TextBoxPlatiDo2"
        Me.TextBoxPlatiDo2.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiDo2.TabIndex = 27
        '
        'TextBoxPlatiDo1
        '
        Me.TextBoxPlatiDo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiDo1.Location = New System.Drawing.Point(513, 43)
        Me.TextBoxPlatiDo1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiDo1.MaxLength = 10
        Me.TextBoxPlatiDo1.Name = "TextBoxPlatiDo1"
        Me.TextBoxPlatiDo1.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiDo1.TabIndex = 18
        '
        'TextBoxPlatiOd4
        '
        Me.TextBoxPlatiOd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiOd4.Location = New System.Drawing.Point(215, 127)
        Me.TextBoxPlatiOd4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiOd4.MaxLength = 10
        Me.TextBoxPlatiOd4.Name = "TextBoxPlatiOd4"
        Me.TextBoxPlatiOd4.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiOd4.TabIndex = 41
        '
        'TextBoxPlatiOd3
        '
        Me.TextBoxPlatiOd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiOd3.Location = New System.Drawing.Point(215, 99)
        Me.TextBoxPlatiOd3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiOd3.MaxLength = 10
        Me.TextBoxPlatiOd3.Name = "TextBoxPlatiOd3"
        Me.TextBoxPlatiOd3.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiOd3.TabIndex = 32
        '
        'TextBoxPlatiOd2
        '
        Me.TextBoxPlatiOd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiOd2.Location = New System.Drawing.Point(215, 71)
        Me.TextBoxPlatiOd2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiOd2.MaxLength = 10
        Me.TextBoxPlatiOd2.Name = "TextBoxPlatiOd2"
        Me.TextBoxPlatiOd2.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiOd2.TabIndex = 23
        '
        'TextBoxPlatiOd1
        '
        Me.TextBoxPlatiOd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPlatiOd1.Location = New System.Drawing.Point(216, 43)
        Me.TextBoxPlatiOd1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxPlatiOd1.MaxLength = 10
        Me.TextBoxPlatiOd1.Name = "TextBoxPlatiOd1"
        Me.TextBoxPlatiOd1.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxPlatiOd1.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(509, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 22)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Platí do"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(214, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 22)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Platí od"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 22)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Číslo kuponu"
        '
        'TextBoxKupon4
        '
        Me.TextBoxKupon4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxKupon4.Location = New System.Drawing.Point(44, 127)
        Me.TextBoxKupon4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxKupon4.MaxLength = 12
        Me.TextBoxKupon4.Name = "TextBoxKupon4"
        Me.TextBoxKupon4.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxKupon4.TabIndex = 39
        '
        'TextBoxKupon3
        '
        Me.TextBoxKupon3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxKupon3.Location = New System.Drawing.Point(44, 99)
        Me.TextBoxKupon3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxKupon3.MaxLength = 12
        Me.TextBoxKupon3.Name = "TextBoxKupon3"
        Me.TextBoxKupon3.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxKupon3.TabIndex = 30
        '
        'TextBoxKupon2
        '
        Me.TextBoxKupon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxKupon2.Location = New System.Drawing.Point(44, 71)
        Me.TextBoxKupon2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxKupon2.MaxLength = 12
        Me.TextBoxKupon2.Name = "TextBoxKupon2"
        Me.TextBoxKupon2.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxKupon2.TabIndex = 21
        '
        'TextBoxKupon1
        '
        Me.TextBoxKupon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxKupon1.Location = New System.Drawing.Point(44, 43)
        Me.TextBoxKupon1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxKupon1.MaxLength = 12
        Me.TextBoxKupon1.Name = "TextBoxKupon1"
        Me.TextBoxKupon1.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxKupon1.TabIndex = 12
        '
        'TextBoxDatum
        '
        Me.TextBoxDatum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum.Location = New System.Drawing.Point(67, 24)
        Me.TextBoxDatum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxDatum.MaxLength = 10
        Me.TextBoxDatum.Name = "TextBoxDatum"
        Me.TextBoxDatum.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxDatum.TabIndex = 85
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(10, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 22)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Dne"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TextBoxBrigady2)
        Me.GroupBox3.Controls.Add(Me.TextBoxBrigady1)
        Me.GroupBox3.Controls.Add(Me.LabelRokBrigadLetos)
        Me.GroupBox3.Controls.Add(Me.LabelRokBrigadLoni)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(794, 139)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(181, 134)
        Me.GroupBox3.TabIndex = 89
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Platí brigády "
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(166, 50)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Počet placených brigádních hodin . Lze doplatit i za minulý rok."
        '
        'TextBoxBrigady2
        '
        Me.TextBoxBrigady2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxBrigady2.Location = New System.Drawing.Point(122, 51)
        Me.TextBoxBrigady2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxBrigady2.MaxLength = 4
        Me.TextBoxBrigady2.Name = "TextBoxBrigady2"
        Me.TextBoxBrigady2.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxBrigady2.TabIndex = 93
        Me.TextBoxBrigady2.Text = "0"
        '
        'TextBoxBrigady1
        '
        Me.TextBoxBrigady1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxBrigady1.Location = New System.Drawing.Point(121, 22)
        Me.TextBoxBrigady1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxBrigady1.MaxLength = 4
        Me.TextBoxBrigady1.Name = "TextBoxBrigady1"
        Me.TextBoxBrigady1.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxBrigady1.TabIndex = 91
        Me.TextBoxBrigady1.Text = "0"
        '
        'LabelRokBrigadLetos
        '
        Me.LabelRokBrigadLetos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRokBrigadLetos.Location = New System.Drawing.Point(10, 55)
        Me.LabelRokBrigadLetos.Name = "LabelRokBrigadLetos"
        Me.LabelRokBrigadLetos.Size = New System.Drawing.Size(100, 20)
        Me.LabelRokBrigadLetos.TabIndex = 92
        Me.LabelRokBrigadLetos.Text = "Za rok 2013"
        '
        'LabelRokBrigadLoni
        '
        Me.LabelRokBrigadLoni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRokBrigadLoni.Location = New System.Drawing.Point(10, 26)
        Me.LabelRokBrigadLoni.Name = "LabelRokBrigadLoni"
        Me.LabelRokBrigadLoni.Size = New System.Drawing.Size(100, 20)
        Me.LabelRokBrigadLoni.TabIndex = 90
        Me.LabelRokBrigadLoni.Text = "Za rok 2013"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelPlneniPovinnosti)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(7, 71)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(968, 66)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Plnění povinností za minulý rok "
        '
        'LabelPlneniPovinnosti
        '
        Me.LabelPlneniPovinnosti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPlneniPovinnosti.Location = New System.Drawing.Point(11, 21)
        Me.LabelPlneniPovinnosti.Name = "LabelPlneniPovinnosti"
        Me.LabelPlneniPovinnosti.Size = New System.Drawing.Size(942, 40)
        Me.LabelPlneniPovinnosti.TabIndex = 7
        Me.LabelPlneniPovinnosti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelVydej)
        Me.GroupBox5.Controls.Add(Me.LabelPrijem)
        Me.GroupBox5.Controls.Add(Me.Button25)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.TextBoxDoklad)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej6)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej5)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej4)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej3)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej2)
        Me.GroupBox5.Controls.Add(Me.TextBoxVydej1)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem6)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem5)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem4)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem3)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem2)
        Me.GroupBox5.Controls.Add(Me.TextBoxPrijem1)
        Me.GroupBox5.Controls.Add(Me.CheckBox6)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText6)
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText5)
        Me.GroupBox5.Controls.Add(Me.CheckBox4)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText4)
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText3)
        Me.GroupBox5.Controls.Add(Me.CheckBox2)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText2)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.ComboBoxText1)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(7, 332)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(781, 292)
        Me.GroupBox5.TabIndex = 50
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Platby"
        '
        'LabelVydej
        '
        Me.LabelVydej.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelVydej.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVydej.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelVydej.Location = New System.Drawing.Point(583, 260)
        Me.LabelVydej.Name = "LabelVydej"
        Me.LabelVydej.Size = New System.Drawing.Size(110, 26)
        Me.LabelVydej.TabIndex = 84
        Me.LabelVydej.Text = "0,00"
        Me.LabelVydej.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPrijem
        '
        Me.LabelPrijem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelPrijem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPrijem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPrijem.Location = New System.Drawing.Point(466, 260)
        Me.LabelPrijem.Name = "LabelPrijem"
        Me.LabelPrijem.Size = New System.Drawing.Size(110, 26)
        Me.LabelPrijem.TabIndex = 83
        Me.LabelPrijem.Text = "0,00"
        Me.LabelPrijem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(317, 26)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(113, 27)
        Me.Button25.TabIndex = 53
        Me.Button25.Text = "Generuj"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(464, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(270, 30)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Číslo platebního dokladu, nak terém budou uvedeny všechny platby formuláře"
        '
        'TextBoxDoklad
        '
        Me.TextBoxDoklad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxDoklad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDoklad.Location = New System.Drawing.Point(200, 27)
        Me.TextBoxDoklad.MaxLength = 10
        Me.TextBoxDoklad.Name = "TextBoxDoklad"
        Me.TextBoxDoklad.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxDoklad.TabIndex = 52
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(15, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(186, 27)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Číslo platebního dokladu"
        '
        'TextBoxVydej6
        '
        Me.TextBoxVydej6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej6.Location = New System.Drawing.Point(583, 231)
        Me.TextBoxVydej6.Name = "TextBoxVydej6"
        Me.TextBoxVydej6.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej6.TabIndex = 81
        Me.TextBoxVydej6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVydej5
        '
        Me.TextBoxVydej5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej5.Location = New System.Drawing.Point(583, 200)
        Me.TextBoxVydej5.Name = "TextBoxVydej5"
        Me.TextBoxVydej5.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej5.TabIndex = 77
        Me.TextBoxVydej5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVydej4
        '
        Me.TextBoxVydej4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej4.Location = New System.Drawing.Point(583, 169)
        Me.TextBoxVydej4.Name = "TextBoxVydej4"
        Me.TextBoxVydej4.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej4.TabIndex = 73
        Me.TextBoxVydej4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVydej3
        '
        Me.TextBoxVydej3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej3.Location = New System.Drawing.Point(583, 138)
        Me.TextBoxVydej3.Name = "TextBoxVydej3"
        Me.TextBoxVydej3.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej3.TabIndex = 69
        Me.TextBoxVydej3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVydej2
        '
        Me.TextBoxVydej2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej2.Location = New System.Drawing.Point(582, 107)
        Me.TextBoxVydej2.Name = "TextBoxVydej2"
        Me.TextBoxVydej2.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej2.TabIndex = 65
        Me.TextBoxVydej2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVydej1
        '
        Me.TextBoxVydej1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxVydej1.Location = New System.Drawing.Point(583, 77)
        Me.TextBoxVydej1.Name = "TextBoxVydej1"
        Me.TextBoxVydej1.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxVydej1.TabIndex = 61
        Me.TextBoxVydej1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPrijem6
        '
        Me.TextBoxPrijem6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem6.Location = New System.Drawing.Point(466, 231)
        Me.TextBoxPrijem6.Name = "TextBoxPrijem6"
        Me.TextBoxPrijem6.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem6.TabIndex = 80
        Me.TextBoxPrijem6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPrijem5
        '
        Me.TextBoxPrijem5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem5.Location = New System.Drawing.Point(466, 200)
        Me.TextBoxPrijem5.Name = "TextBoxPrijem5"
        Me.TextBoxPrijem5.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem5.TabIndex = 76
        Me.TextBoxPrijem5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPrijem4
        '
        Me.TextBoxPrijem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem4.Location = New System.Drawing.Point(466, 169)
        Me.TextBoxPrijem4.Name = "TextBoxPrijem4"
        Me.TextBoxPrijem4.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem4.TabIndex = 72
        Me.TextBoxPrijem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPrijem3
        '
        Me.TextBoxPrijem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem3.Location = New System.Drawing.Point(467, 138)
        Me.TextBoxPrijem3.Name = "TextBoxPrijem3"
        Me.TextBoxPrijem3.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem3.TabIndex = 68
        Me.TextBoxPrijem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPrijem2
        '
        Me.TextBoxPrijem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem2.Location = New System.Drawing.Point(467, 107)
        Me.TextBoxPrijem2.Name = "TextBoxPrijem2"
        Me.TextBoxPrijem2.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem2.TabIndex = 64
        Me.TextBoxPrijem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPrijem1
        '
        Me.TextBoxPrijem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxPrijem1.Location = New System.Drawing.Point(466, 77)
        Me.TextBoxPrijem1.Name = "TextBoxPrijem1"
        Me.TextBoxPrijem1.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPrijem1.TabIndex = 60
        Me.TextBoxPrijem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox6
        '
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(729, 236)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox6.TabIndex = 82
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'ComboBoxText6
        '
        Me.ComboBoxText6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText6.FormattingEnabled = True
        Me.ComboBoxText6.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText6.Location = New System.Drawing.Point(15, 230)
        Me.ComboBoxText6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxText6.Name = "ComboBoxText6"
        Me.ComboBoxText6.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText6.Sorted = True
        Me.ComboBoxText6.TabIndex = 79
        '
        'CheckBox5
        '
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(729, 206)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox5.TabIndex = 78
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'ComboBoxText5
        '
        Me.ComboBoxText5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText5.FormattingEnabled = True
        Me.ComboBoxText5.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText5.Location = New System.Drawing.Point(15, 199)
        Me.ComboBoxText5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxText5.Name = "ComboBoxText5"
        Me.ComboBoxText5.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText5.Sorted = True
        Me.ComboBoxText5.TabIndex = 75
        '
        'CheckBox4
        '
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(729, 174)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox4.TabIndex = 74
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'ComboBoxText4
        '
        Me.ComboBoxText4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText4.FormattingEnabled = True
        Me.ComboBoxText4.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText4.Location = New System.Drawing.Point(15, 168)
        Me.ComboBoxText4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxText4.Name = "ComboBoxText4"
        Me.ComboBoxText4.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText4.Sorted = True
        Me.ComboBoxText4.TabIndex = 71
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(729, 143)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox3.TabIndex = 70
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ComboBoxText3
        '
        Me.ComboBoxText3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText3.FormattingEnabled = True
        Me.ComboBoxText3.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText3.Location = New System.Drawing.Point(15, 137)
        Me.ComboBoxText3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxText3.Name = "ComboBoxText3"
        Me.ComboBoxText3.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText3.Sorted = True
        Me.ComboBoxText3.TabIndex = 67
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(729, 112)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox2.TabIndex = 66
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ComboBoxText2
        '
        Me.ComboBoxText2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText2.FormattingEnabled = True
        Me.ComboBoxText2.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText2.Location = New System.Drawing.Point(15, 106)
        Me.ComboBoxText2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxText2.Name = "ComboBoxText2"
        Me.ComboBoxText2.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText2.Sorted = True
        Me.ComboBoxText2.TabIndex = 63
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(729, 82)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(24, 21)
        Me.CheckBox1.TabIndex = 62
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(695, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 22)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Převodem"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(593, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 22)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "Výdej"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(477, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 22)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Příjem"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 22)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Pohyb - Text platby"
        '
        'ComboBoxText1
        '
        Me.ComboBoxText1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxText1.FormattingEnabled = True
        Me.ComboBoxText1.Items.AddRange(New Object() {"---"})
        Me.ComboBoxText1.Location = New System.Drawing.Point(15, 76)
        Me.ComboBoxText1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxText1.Name = "ComboBoxText1"
        Me.ComboBoxText1.Size = New System.Drawing.Size(445, 28)
        Me.ComboBoxText1.Sorted = True
        Me.ComboBoxText1.TabIndex = 59
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.CheckBoxPrispevky)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(796, 278)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(179, 170)
        Me.GroupBox6.TabIndex = 95
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Členské příspěvky"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(9, 51)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 115)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "V případě emise mimořádné známky je při zatržení považováno, že spolu s členskými " & _
    "příspěvky, byla zaplacena i mimořádná známka."
        '
        'CheckBoxPrispevky
        '
        Me.CheckBoxPrispevky.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxPrispevky.Location = New System.Drawing.Point(20, 23)
        Me.CheckBoxPrispevky.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxPrispevky.Name = "CheckBoxPrispevky"
        Me.CheckBoxPrispevky.Size = New System.Drawing.Size(150, 25)
        Me.CheckBoxPrispevky.TabIndex = 96
        Me.CheckBoxPrispevky.Text = "rok 2014 placeno"
        Me.CheckBoxPrispevky.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button13.Location = New System.Drawing.Point(889, 594)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(86, 30)
        Me.Button13.TabIndex = 100
        Me.Button13.Text = "Storno"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button16.Location = New System.Drawing.Point(796, 594)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(86, 30)
        Me.Button16.TabIndex = 99
        Me.Button16.Text = "Uložit"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(14, 56)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(63, 27)
        Me.Button19.TabIndex = 86
        Me.Button19.Text = "Dnes"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button22.Location = New System.Drawing.Point(104, 55)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(63, 27)
        Me.Button22.TabIndex = 87
        Me.Button22.Text = "Včera"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Button22)
        Me.GroupBox7.Controls.Add(Me.Button19)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.TextBoxDatum)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(794, 450)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(181, 137)
        Me.GroupBox7.TabIndex = 83
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Datum "
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 35)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "Datum výdeje povolenek a uskutečnění plateb"
        '
        'Obsluha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 630)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Obsluha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obsluha člena"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
