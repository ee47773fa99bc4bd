Partial Class FiltrPovolenek
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonVracene3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonVracene2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonVracene1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxDrzitel = New System.Windows.Forms.GroupBox()
        Me.ComboBoxVekovaSkupina = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSkupina = New System.Windows.Forms.ComboBox()
        Me.RadioButtonDrzitel2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitel1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxZaklad4 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonD3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonD2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonD1 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxZaklad3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonC4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC1 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxZaklad2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonB3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB1 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxZaklad1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonA3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonA1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxRozsirene = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBoxE0 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC0 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB0 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxE1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC8 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBoxD4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxD0 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB8 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBoxC5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA5 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBoxB5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA0 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBoxVydane = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxObdobi = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonRadit3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRadit2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRadit1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxDrzitel.SuspendLayout()
        Me.GroupBoxZaklad4.SuspendLayout()
        Me.GroupBoxZaklad3.SuspendLayout()
        Me.GroupBoxZaklad2.SuspendLayout()
        Me.GroupBoxZaklad1.SuspendLayout()
        Me.GroupBoxRozsirene.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonVracene3)
        Me.GroupBox1.Controls.Add(Me.RadioButtonVracene2)
        Me.GroupBox1.Controls.Add(Me.RadioButtonVracene1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 524)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(445, 60)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Vybrat dle stavu vrácení výkazu docházek a úlovků"
        '
        'RadioButtonVracene3
        '
        Me.RadioButtonVracene3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonVracene3.Location = New System.Drawing.Point(291, 26)
        Me.RadioButtonVracene3.Name = "RadioButtonVracene3"
        Me.RadioButtonVracene3.Size = New System.Drawing.Size(111, 26)
        Me.RadioButtonVracene3.TabIndex = 90
        Me.RadioButtonVracene3.Text = "Nevrácené"
        Me.RadioButtonVracene3.UseVisualStyleBackColor = True
        '
        'RadioButtonVracene2
        '
        Me.RadioButtonVracene2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonVracene2.Location = New System.Drawing.Point(153, 26)
        Me.RadioButtonVracene2.Name = "RadioButtonVracene2"
        Me.RadioButtonVracene2.Size = New System.Drawing.Size(111, 26)
        Me.RadioButtonVracene2.TabIndex = 89
        Me.RadioButtonVracene2.Text = "Vrácené"
        Me.RadioButtonVracene2.UseVisualStyleBackColor = True
        '
        'RadioButtonVracene1
        '
        Me.RadioButtonVracene1.Checked = True
        Me.RadioButtonVracene1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonVracene1.Location = New System.Drawing.Point(19, 26)
        Me.RadioButtonVracene1.Name = "RadioButtonVracene1"
        Me.RadioButtonVracene1.Size = New System.Drawing.Size(111, 26)
        Me.RadioButtonVracene1.TabIndex = 88
        Me.RadioButtonVracene1.TabStop = True
        Me.RadioButtonVracene1.Text = "Všechny"
        Me.RadioButtonVracene1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBoxDrzitel)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.GroupBoxZaklad4)
        Me.GroupBox3.Controls.Add(Me.GroupBoxZaklad3)
        Me.GroupBox3.Controls.Add(Me.GroupBoxZaklad2)
        Me.GroupBox3.Controls.Add(Me.GroupBoxZaklad1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.GroupBoxRozsirene)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(962, 513)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Volba filtru povolenek "
        '
        'GroupBoxDrzitel
        '
        Me.GroupBoxDrzitel.Controls.Add(Me.ComboBoxVekovaSkupina)
        Me.GroupBoxDrzitel.Controls.Add(Me.ComboBoxSkupina)
        Me.GroupBoxDrzitel.Controls.Add(Me.RadioButtonDrzitel2)
        Me.GroupBoxDrzitel.Controls.Add(Me.RadioButtonDrzitel1)
        Me.GroupBoxDrzitel.Location = New System.Drawing.Point(600, 50)
        Me.GroupBoxDrzitel.Name = "GroupBoxDrzitel"
        Me.GroupBoxDrzitel.Size = New System.Drawing.Size(350, 108)
        Me.GroupBoxDrzitel.TabIndex = 82
        Me.GroupBoxDrzitel.TabStop = False
        Me.GroupBoxDrzitel.Text = "Výběr dle držitelů "
        '
        'ComboBoxVekovaSkupina
        '
        Me.ComboBoxVekovaSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVekovaSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxVekovaSkupina.FormattingEnabled = True
        Me.ComboBoxVekovaSkupina.ItemHeight = 20
        Me.ComboBoxVekovaSkupina.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci"})
        Me.ComboBoxVekovaSkupina.Location = New System.Drawing.Point(141, 64)
        Me.ComboBoxVekovaSkupina.Name = "ComboBoxVekovaSkupina"
        Me.ComboBoxVekovaSkupina.Size = New System.Drawing.Size(195, 28)
        Me.ComboBoxVekovaSkupina.TabIndex = 20
        '
        'ComboBoxSkupina
        '
        Me.ComboBoxSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxSkupina.FormattingEnabled = True
        Me.ComboBoxSkupina.Location = New System.Drawing.Point(113, 23)
        Me.ComboBoxSkupina.Name = "ComboBoxSkupina"
        Me.ComboBoxSkupina.Size = New System.Drawing.Size(223, 28)
        Me.ComboBoxSkupina.TabIndex = 84
        '
        'RadioButtonDrzitel2
        '
        Me.RadioButtonDrzitel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitel2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitel2.Location = New System.Drawing.Point(16, 65)
        Me.RadioButtonDrzitel2.Name = "RadioButtonDrzitel2"
        Me.RadioButtonDrzitel2.Size = New System.Drawing.Size(119, 25)
        Me.RadioButtonDrzitel2.TabIndex = 85
        Me.RadioButtonDrzitel2.Text = "Věk.skupina"
        Me.RadioButtonDrzitel2.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitel1
        '
        Me.RadioButtonDrzitel1.Checked = True
        Me.RadioButtonDrzitel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitel1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitel1.Location = New System.Drawing.Point(16, 25)
        Me.RadioButtonDrzitel1.Name = "RadioButtonDrzitel1"
        Me.RadioButtonDrzitel1.Size = New System.Drawing.Size(90, 25)
        Me.RadioButtonDrzitel1.TabIndex = 83
        Me.RadioButtonDrzitel1.TabStop = True
        Me.RadioButtonDrzitel1.Text = "Skupina"
        Me.RadioButtonDrzitel1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(600, 25)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(306, 26)
        Me.RadioButton3.TabIndex = 81
        Me.RadioButton3.Text = "Základní filtr dle držitelů povolenek "
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'GroupBoxZaklad4
        '
        Me.GroupBoxZaklad4.Controls.Add(Me.RadioButtonD3)
        Me.GroupBoxZaklad4.Controls.Add(Me.RadioButtonD2)
        Me.GroupBoxZaklad4.Controls.Add(Me.RadioButtonD1)
        Me.GroupBoxZaklad4.Location = New System.Drawing.Point(461, 50)
        Me.GroupBoxZaklad4.Name = "GroupBoxZaklad4"
        Me.GroupBoxZaklad4.Size = New System.Drawing.Size(128, 108)
        Me.GroupBoxZaklad4.TabIndex = 15
        Me.GroupBoxZaklad4.TabStop = False
        Me.GroupBoxZaklad4.Text = "Vybrat"
        '
        'RadioButtonD3
        '
        Me.RadioButtonD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonD3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonD3.Location = New System.Drawing.Point(11, 73)
        Me.RadioButtonD3.Name = "RadioButtonD3"
        Me.RadioButtonD3.Size = New System.Drawing.Size(112, 25)
        Me.RadioButtonD3.TabIndex = 18
        Me.RadioButtonD3.Text = "Krátkodobé"
        Me.RadioButtonD3.UseVisualStyleBackColor = True
        '
        'RadioButtonD2
        '
        Me.RadioButtonD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonD2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonD2.Location = New System.Drawing.Point(11, 48)
        Me.RadioButtonD2.Name = "RadioButtonD2"
        Me.RadioButtonD2.Size = New System.Drawing.Size(95, 25)
        Me.RadioButtonD2.TabIndex = 17
        Me.RadioButtonD2.Text = "Celoroční"
        Me.RadioButtonD2.UseVisualStyleBackColor = True
        '
        'RadioButtonD1
        '
        Me.RadioButtonD1.Checked = True
        Me.RadioButtonD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonD1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonD1.Location = New System.Drawing.Point(11, 23)
        Me.RadioButtonD1.Name = "RadioButtonD1"
        Me.RadioButtonD1.Size = New System.Drawing.Size(90, 25)
        Me.RadioButtonD1.TabIndex = 16
        Me.RadioButtonD1.TabStop = True
        Me.RadioButtonD1.Text = "Všechny"
        Me.RadioButtonD1.UseVisualStyleBackColor = True
        '
        'GroupBoxZaklad3
        '
        Me.GroupBoxZaklad3.Controls.Add(Me.RadioButtonC4)
        Me.GroupBoxZaklad3.Controls.Add(Me.RadioButtonC3)
        Me.GroupBoxZaklad3.Controls.Add(Me.RadioButtonC2)
        Me.GroupBoxZaklad3.Controls.Add(Me.RadioButtonC1)
        Me.GroupBoxZaklad3.Location = New System.Drawing.Point(274, 50)
        Me.GroupBoxZaklad3.Name = "GroupBoxZaklad3"
        Me.GroupBoxZaklad3.Size = New System.Drawing.Size(177, 108)
        Me.GroupBoxZaklad3.TabIndex = 10
        Me.GroupBoxZaklad3.TabStop = False
        Me.GroupBoxZaklad3.Text = "Vybrat"
        '
        'RadioButtonC4
        '
        Me.RadioButtonC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC4.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC4.Location = New System.Drawing.Point(111, 23)
        Me.RadioButtonC4.Name = "RadioButtonC4"
        Me.RadioButtonC4.Size = New System.Drawing.Size(59, 25)
        Me.RadioButtonC4.TabIndex = 14
        Me.RadioButtonC4.Text = "Děti"
        Me.RadioButtonC4.UseVisualStyleBackColor = True
        '
        'RadioButtonC3
        '
        Me.RadioButtonC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC3.Location = New System.Drawing.Point(11, 73)
        Me.RadioButtonC3.Name = "RadioButtonC3"
        Me.RadioButtonC3.Size = New System.Drawing.Size(123, 25)
        Me.RadioButtonC3.TabIndex = 13
        Me.RadioButtonC3.Text = "Mládež, ZTP"
        Me.RadioButtonC3.UseVisualStyleBackColor = True
        '
        'RadioButtonC2
        '
        Me.RadioButtonC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC2.Location = New System.Drawing.Point(11, 48)
        Me.RadioButtonC2.Name = "RadioButtonC2"
        Me.RadioButtonC2.Size = New System.Drawing.Size(85, 25)
        Me.RadioButtonC2.TabIndex = 12
        Me.RadioButtonC2.Text = "Dospělí"
        Me.RadioButtonC2.UseVisualStyleBackColor = True
        '
        'RadioButtonC1
        '
        Me.RadioButtonC1.Checked = True
        Me.RadioButtonC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC1.Location = New System.Drawing.Point(11, 23)
        Me.RadioButtonC1.Name = "RadioButtonC1"
        Me.RadioButtonC1.Size = New System.Drawing.Size(90, 25)
        Me.RadioButtonC1.TabIndex = 11
        Me.RadioButtonC1.TabStop = True
        Me.RadioButtonC1.Text = "Všechny"
        Me.RadioButtonC1.UseVisualStyleBackColor = True
        '
        'GroupBoxZaklad2
        '
        Me.GroupBoxZaklad2.Controls.Add(Me.RadioButtonB3)
        Me.GroupBoxZaklad2.Controls.Add(Me.RadioButtonB2)
        Me.GroupBoxZaklad2.Controls.Add(Me.RadioButtonB1)
        Me.GroupBoxZaklad2.Location = New System.Drawing.Point(157, 50)
        Me.GroupBoxZaklad2.Name = "GroupBoxZaklad2"
        Me.GroupBoxZaklad2.Size = New System.Drawing.Size(106, 108)
        Me.GroupBoxZaklad2.TabIndex = 6
        Me.GroupBoxZaklad2.TabStop = False
        Me.GroupBoxZaklad2.Text = "Vybrat"
        '
        'RadioButtonB3
        '
        Me.RadioButtonB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonB3.Location = New System.Drawing.Point(11, 73)
        Me.RadioButtonB3.Name = "RadioButtonB3"
        Me.RadioButtonB3.Size = New System.Drawing.Size(39, 25)
        Me.RadioButtonB3.TabIndex = 9
        Me.RadioButtonB3.Text = "P"
        Me.RadioButtonB3.UseVisualStyleBackColor = True
        '
        'RadioButtonB2
        '
        Me.RadioButtonB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonB2.Location = New System.Drawing.Point(11, 48)
        Me.RadioButtonB2.Name = "RadioButtonB2"
        Me.RadioButtonB2.Size = New System.Drawing.Size(52, 25)
        Me.RadioButtonB2.TabIndex = 8
        Me.RadioButtonB2.Text = "MP"
        Me.RadioButtonB2.UseVisualStyleBackColor = True
        '
        'RadioButtonB1
        '
        Me.RadioButtonB1.Checked = True
        Me.RadioButtonB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonB1.Location = New System.Drawing.Point(11, 23)
        Me.RadioButtonB1.Name = "RadioButtonB1"
        Me.RadioButtonB1.Size = New System.Drawing.Size(88, 25)
        Me.RadioButtonB1.TabIndex = 7
        Me.RadioButtonB1.TabStop = True
        Me.RadioButtonB1.Text = "Všechny"
        Me.RadioButtonB1.UseVisualStyleBackColor = True
        '
        'GroupBoxZaklad1
        '
        Me.GroupBoxZaklad1.Controls.Add(Me.RadioButtonA3)
        Me.GroupBoxZaklad1.Controls.Add(Me.RadioButtonA2)
        Me.GroupBoxZaklad1.Controls.Add(Me.RadioButtonA1)
        Me.GroupBoxZaklad1.Location = New System.Drawing.Point(27, 50)
        Me.GroupBoxZaklad1.Name = "GroupBoxZaklad1"
        Me.GroupBoxZaklad1.Size = New System.Drawing.Size(120, 108)
        Me.GroupBoxZaklad1.TabIndex = 2
        Me.GroupBoxZaklad1.TabStop = False
        Me.GroupBoxZaklad1.Text = "Vybrat"
        '
        'RadioButtonA3
        '
        Me.RadioButtonA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonA3.Location = New System.Drawing.Point(11, 73)
        Me.RadioButtonA3.Name = "RadioButtonA3"
        Me.RadioButtonA3.Size = New System.Drawing.Size(104, 25)
        Me.RadioButtonA3.TabIndex = 5
        Me.RadioButtonA3.Text = "Hostovské"
        Me.RadioButtonA3.UseVisualStyleBackColor = True
        '
        'RadioButtonA2
        '
        Me.RadioButtonA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonA2.Location = New System.Drawing.Point(11, 48)
        Me.RadioButtonA2.Name = "RadioButtonA2"
        Me.RadioButtonA2.Size = New System.Drawing.Size(88, 25)
        Me.RadioButtonA2.TabIndex = 4
        Me.RadioButtonA2.Text = "Členské"
        Me.RadioButtonA2.UseVisualStyleBackColor = True
        '
        'RadioButtonA1
        '
        Me.RadioButtonA1.Checked = True
        Me.RadioButtonA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonA1.Location = New System.Drawing.Point(11, 23)
        Me.RadioButtonA1.Name = "RadioButtonA1"
        Me.RadioButtonA1.Size = New System.Drawing.Size(90, 25)
        Me.RadioButtonA1.TabIndex = 3
        Me.RadioButtonA1.TabStop = True
        Me.RadioButtonA1.Text = "Všechny"
        Me.RadioButtonA1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(11, 166)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(365, 26)
        Me.RadioButton2.TabIndex = 19
        Me.RadioButton2.Text = "Detailní filtr povolenek (podle kodu povolenky)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBoxRozsirene
        '
        Me.GroupBoxRozsirene.Controls.Add(Me.Button7)
        Me.GroupBoxRozsirene.Controls.Add(Me.Button6)
        Me.GroupBoxRozsirene.Controls.Add(Me.Button5)
        Me.GroupBoxRozsirene.Controls.Add(Me.Button4)
        Me.GroupBoxRozsirene.Controls.Add(Me.Button3)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE0)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD9)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE9)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC0)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE8)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD8)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE7)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB0)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE6)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD7)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE5)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC9)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE4)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD6)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE3)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA9)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE2)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD5)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxE1)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC8)
        Me.GroupBoxRozsirene.Controls.Add(Me.Label7)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD4)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB9)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD3)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC7)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD2)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA8)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD1)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC6)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxD0)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB8)
        Me.GroupBoxRozsirene.Controls.Add(Me.Label6)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC5)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA7)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC4)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB7)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC3)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA6)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC2)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB6)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxC1)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA5)
        Me.GroupBoxRozsirene.Controls.Add(Me.Label5)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB5)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA4)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB4)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA3)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB3)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA2)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB2)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA1)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxB1)
        Me.GroupBoxRozsirene.Controls.Add(Me.CheckBoxA0)
        Me.GroupBoxRozsirene.Controls.Add(Me.Label4)
        Me.GroupBoxRozsirene.Controls.Add(Me.Label3)
        Me.GroupBoxRozsirene.Enabled = False
        Me.GroupBoxRozsirene.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxRozsirene.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxRozsirene.Location = New System.Drawing.Point(27, 192)
        Me.GroupBoxRozsirene.Name = "GroupBoxRozsirene"
        Me.GroupBoxRozsirene.Size = New System.Drawing.Size(924, 313)
        Me.GroupBoxRozsirene.TabIndex = 20
        Me.GroupBoxRozsirene.TabStop = False
        Me.GroupBoxRozsirene.Text = "Do výběru zahrnout povolenky podle čísla kupónu (počáteční druhové pětičíslí)"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(735, 30)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(23, 23)
        Me.Button7.TabIndex = 69
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(558, 30)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(23, 23)
        Me.Button6.TabIndex = 57
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(381, 30)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(23, 23)
        Me.Button5.TabIndex = 45
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(197, 30)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 23)
        Me.Button4.TabIndex = 33
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(11, 30)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.UseVisualStyleBackColor = False
        '
        'CheckBoxE0
        '
        Me.CheckBoxE0.Checked = True
        Me.CheckBoxE0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE0.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE0.Location = New System.Drawing.Point(735, 280)
        Me.CheckBoxE0.Name = "CheckBoxE0"
        Me.CheckBoxE0.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE0.TabIndex = 80
        Me.CheckBoxE0.Text = "0 - neobsazeno"
        Me.CheckBoxE0.UseVisualStyleBackColor = True
        '
        'CheckBoxD9
        '
        Me.CheckBoxD9.Checked = True
        Me.CheckBoxD9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD9.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD9.Location = New System.Drawing.Point(558, 280)
        Me.CheckBoxD9.Name = "CheckBoxD9"
        Me.CheckBoxD9.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD9.TabIndex = 68
        Me.CheckBoxD9.Text = "9 - neobsazeno"
        Me.CheckBoxD9.UseVisualStyleBackColor = True
        '
        'CheckBoxE9
        '
        Me.CheckBoxE9.Checked = True
        Me.CheckBoxE9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE9.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE9.Location = New System.Drawing.Point(735, 255)
        Me.CheckBoxE9.Name = "CheckBoxE9"
        Me.CheckBoxE9.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE9.TabIndex = 79
        Me.CheckBoxE9.Text = "9 - Bezplatná územní"
        Me.CheckBoxE9.UseVisualStyleBackColor = True
        '
        'CheckBoxC0
        '
        Me.CheckBoxC0.Checked = True
        Me.CheckBoxC0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC0.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC0.Location = New System.Drawing.Point(381, 280)
        Me.CheckBoxC0.Name = "CheckBoxC0"
        Me.CheckBoxC0.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC0.TabIndex = 56
        Me.CheckBoxC0.Text = "0 - neobsazeno"
        Me.CheckBoxC0.UseVisualStyleBackColor = True
        '
        'CheckBoxE8
        '
        Me.CheckBoxE8.Checked = True
        Me.CheckBoxE8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE8.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE8.Location = New System.Drawing.Point(735, 230)
        Me.CheckBoxE8.Name = "CheckBoxE8"
        Me.CheckBoxE8.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE8.TabIndex = 78
        Me.CheckBoxE8.Text = "8 - Sezónní"
        Me.CheckBoxE8.UseVisualStyleBackColor = True
        '
        'CheckBoxD8
        '
        Me.CheckBoxD8.Checked = True
        Me.CheckBoxD8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD8.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD8.Location = New System.Drawing.Point(558, 255)
        Me.CheckBoxD8.Name = "CheckBoxD8"
        Me.CheckBoxD8.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD8.TabIndex = 67
        Me.CheckBoxD8.Text = "8 - neobsazeno"
        Me.CheckBoxD8.UseVisualStyleBackColor = True
        '
        'CheckBoxE7
        '
        Me.CheckBoxE7.Checked = True
        Me.CheckBoxE7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE7.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE7.Location = New System.Drawing.Point(735, 205)
        Me.CheckBoxE7.Name = "CheckBoxE7"
        Me.CheckBoxE7.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE7.TabIndex = 77
        Me.CheckBoxE7.Text = "7 - 2 měsíce"
        Me.CheckBoxE7.UseVisualStyleBackColor = True
        '
        'CheckBoxB0
        '
        Me.CheckBoxB0.Checked = True
        Me.CheckBoxB0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB0.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB0.Location = New System.Drawing.Point(197, 280)
        Me.CheckBoxB0.Name = "CheckBoxB0"
        Me.CheckBoxB0.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB0.TabIndex = 44
        Me.CheckBoxB0.Text = "0 - neobsazeno"
        Me.CheckBoxB0.UseVisualStyleBackColor = True
        '
        'CheckBoxE6
        '
        Me.CheckBoxE6.Checked = True
        Me.CheckBoxE6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE6.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE6.Location = New System.Drawing.Point(735, 180)
        Me.CheckBoxE6.Name = "CheckBoxE6"
        Me.CheckBoxE6.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE6.TabIndex = 76
        Me.CheckBoxE6.Text = "6 - 1 den"
        Me.CheckBoxE6.UseVisualStyleBackColor = True
        '
        'CheckBoxD7
        '
        Me.CheckBoxD7.Checked = True
        Me.CheckBoxD7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD7.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD7.Location = New System.Drawing.Point(558, 230)
        Me.CheckBoxD7.Name = "CheckBoxD7"
        Me.CheckBoxD7.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD7.TabIndex = 66
        Me.CheckBoxD7.Text = "7 - neosazeno"
        Me.CheckBoxD7.UseVisualStyleBackColor = True
        '
        'CheckBoxE5
        '
        Me.CheckBoxE5.Checked = True
        Me.CheckBoxE5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE5.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE5.Location = New System.Drawing.Point(735, 155)
        Me.CheckBoxE5.Name = "CheckBoxE5"
        Me.CheckBoxE5.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE5.TabIndex = 75
        Me.CheckBoxE5.Text = "5 - 2 dny"
        Me.CheckBoxE5.UseVisualStyleBackColor = True
        '
        'CheckBoxC9
        '
        Me.CheckBoxC9.Checked = True
        Me.CheckBoxC9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC9.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC9.Location = New System.Drawing.Point(381, 255)
        Me.CheckBoxC9.Name = "CheckBoxC9"
        Me.CheckBoxC9.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC9.TabIndex = 55
        Me.CheckBoxC9.Text = "9 - neobsazeno"
        Me.CheckBoxC9.UseVisualStyleBackColor = True
        '
        'CheckBoxE4
        '
        Me.CheckBoxE4.Checked = True
        Me.CheckBoxE4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE4.Location = New System.Drawing.Point(735, 130)
        Me.CheckBoxE4.Name = "CheckBoxE4"
        Me.CheckBoxE4.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE4.TabIndex = 74
        Me.CheckBoxE4.Text = "4 - 7 dní"
        Me.CheckBoxE4.UseVisualStyleBackColor = True
        '
        'CheckBoxD6
        '
        Me.CheckBoxD6.Checked = True
        Me.CheckBoxD6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD6.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD6.Location = New System.Drawing.Point(558, 205)
        Me.CheckBoxD6.Name = "CheckBoxD6"
        Me.CheckBoxD6.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD6.TabIndex = 64
        Me.CheckBoxD6.Text = "6 - neobsazeno"
        Me.CheckBoxD6.UseVisualStyleBackColor = True
        '
        'CheckBoxE3
        '
        Me.CheckBoxE3.Checked = True
        Me.CheckBoxE3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE3.Location = New System.Drawing.Point(735, 105)
        Me.CheckBoxE3.Name = "CheckBoxE3"
        Me.CheckBoxE3.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE3.TabIndex = 73
        Me.CheckBoxE3.Text = "3 - 14 dní"
        Me.CheckBoxE3.UseVisualStyleBackColor = True
        '
        'CheckBoxA9
        '
        Me.CheckBoxA9.Checked = True
        Me.CheckBoxA9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA9.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA9.Location = New System.Drawing.Point(11, 280)
        Me.CheckBoxA9.Name = "CheckBoxA9"
        Me.CheckBoxA9.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA9.TabIndex = 32
        Me.CheckBoxA9.Text = "9 - Cizinci"
        Me.CheckBoxA9.UseVisualStyleBackColor = True
        '
        'CheckBoxE2
        '
        Me.CheckBoxE2.Checked = True
        Me.CheckBoxE2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE2.Location = New System.Drawing.Point(735, 80)
        Me.CheckBoxE2.Name = "CheckBoxE2"
        Me.CheckBoxE2.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE2.TabIndex = 72
        Me.CheckBoxE2.Text = "2 - Měsíční"
        Me.CheckBoxE2.UseVisualStyleBackColor = True
        '
        'CheckBoxD5
        '
        Me.CheckBoxD5.Checked = True
        Me.CheckBoxD5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD5.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD5.Location = New System.Drawing.Point(558, 180)
        Me.CheckBoxD5.Name = "CheckBoxD5"
        Me.CheckBoxD5.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD5.TabIndex = 64
        Me.CheckBoxD5.Text = "5 - neobsazeno"
        Me.CheckBoxD5.UseVisualStyleBackColor = True
        '
        'CheckBoxE1
        '
        Me.CheckBoxE1.Checked = True
        Me.CheckBoxE1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxE1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxE1.Location = New System.Drawing.Point(735, 55)
        Me.CheckBoxE1.Name = "CheckBoxE1"
        Me.CheckBoxE1.Size = New System.Drawing.Size(180, 24)
        Me.CheckBoxE1.TabIndex = 71
        Me.CheckBoxE1.Text = "1 - Roční"
        Me.CheckBoxE1.UseVisualStyleBackColor = True
        '
        'CheckBoxC8
        '
        Me.CheckBoxC8.Checked = True
        Me.CheckBoxC8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC8.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC8.Location = New System.Drawing.Point(381, 230)
        Me.CheckBoxC8.Name = "CheckBoxC8"
        Me.CheckBoxC8.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC8.TabIndex = 54
        Me.CheckBoxC8.Text = "8 - neobsazeno"
        Me.CheckBoxC8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(761, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 20)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "Časová platnost"
        '
        'CheckBoxD4
        '
        Me.CheckBoxD4.Checked = True
        Me.CheckBoxD4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD4.Location = New System.Drawing.Point(558, 155)
        Me.CheckBoxD4.Name = "CheckBoxD4"
        Me.CheckBoxD4.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD4.TabIndex = 63
        Me.CheckBoxD4.Text = "4 - neosazeno"
        Me.CheckBoxD4.UseVisualStyleBackColor = True
        '
        'CheckBoxB9
        '
        Me.CheckBoxB9.Checked = True
        Me.CheckBoxB9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB9.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB9.Location = New System.Drawing.Point(197, 255)
        Me.CheckBoxB9.Name = "CheckBoxB9"
        Me.CheckBoxB9.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB9.TabIndex = 43
        Me.CheckBoxB9.Text = "9 - neobsazeno"
        Me.CheckBoxB9.UseVisualStyleBackColor = True
        '
        'CheckBoxD3
        '
        Me.CheckBoxD3.Checked = True
        Me.CheckBoxD3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD3.Location = New System.Drawing.Point(558, 130)
        Me.CheckBoxD3.Name = "CheckBoxD3"
        Me.CheckBoxD3.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD3.TabIndex = 62
        Me.CheckBoxD3.Text = "3 - Děti"
        Me.CheckBoxD3.UseVisualStyleBackColor = True
        '
        'CheckBoxC7
        '
        Me.CheckBoxC7.Checked = True
        Me.CheckBoxC7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC7.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC7.Location = New System.Drawing.Point(381, 205)
        Me.CheckBoxC7.Name = "CheckBoxC7"
        Me.CheckBoxC7.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC7.TabIndex = 53
        Me.CheckBoxC7.Text = "7 - Místenka P"
        Me.CheckBoxC7.UseVisualStyleBackColor = True
        '
        'CheckBoxD2
        '
        Me.CheckBoxD2.Checked = True
        Me.CheckBoxD2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD2.Location = New System.Drawing.Point(558, 105)
        Me.CheckBoxD2.Name = "CheckBoxD2"
        Me.CheckBoxD2.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD2.TabIndex = 61
        Me.CheckBoxD2.Text = "2 - Mládež, ZTP"
        Me.CheckBoxD2.UseVisualStyleBackColor = True
        '
        'CheckBoxA8
        '
        Me.CheckBoxA8.Checked = True
        Me.CheckBoxA8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA8.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA8.Location = New System.Drawing.Point(11, 255)
        Me.CheckBoxA8.Name = "CheckBoxA8"
        Me.CheckBoxA8.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA8.TabIndex = 31
        Me.CheckBoxA8.Text = "8 - Rada ČRS"
        Me.CheckBoxA8.UseVisualStyleBackColor = True
        '
        'CheckBoxD1
        '
        Me.CheckBoxD1.Checked = True
        Me.CheckBoxD1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD1.Location = New System.Drawing.Point(558, 80)
        Me.CheckBoxD1.Name = "CheckBoxD1"
        Me.CheckBoxD1.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD1.TabIndex = 60
        Me.CheckBoxD1.Text = "1 - Dospělí"
        Me.CheckBoxD1.UseVisualStyleBackColor = True
        '
        'CheckBoxC6
        '
        Me.CheckBoxC6.Checked = True
        Me.CheckBoxC6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC6.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC6.Location = New System.Drawing.Point(381, 180)
        Me.CheckBoxC6.Name = "CheckBoxC6"
        Me.CheckBoxC6.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC6.TabIndex = 52
        Me.CheckBoxC6.Text = "6 - Místenka MP"
        Me.CheckBoxC6.UseVisualStyleBackColor = True
        '
        'CheckBoxD0
        '
        Me.CheckBoxD0.Checked = True
        Me.CheckBoxD0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxD0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxD0.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxD0.Location = New System.Drawing.Point(558, 55)
        Me.CheckBoxD0.Name = "CheckBoxD0"
        Me.CheckBoxD0.Size = New System.Drawing.Size(158, 24)
        Me.CheckBoxD0.TabIndex = 59
        Me.CheckBoxD0.Text = "0 - Neurčeno"
        Me.CheckBoxD0.UseVisualStyleBackColor = True
        '
        'CheckBoxB8
        '
        Me.CheckBoxB8.Checked = True
        Me.CheckBoxB8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB8.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB8.Location = New System.Drawing.Point(197, 230)
        Me.CheckBoxB8.Name = "CheckBoxB8"
        Me.CheckBoxB8.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB8.TabIndex = 42
        Me.CheckBoxB8.Text = "8 - neobsazeno"
        Me.CheckBoxB8.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(583, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 20)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Věk. kategorie"
        '
        'CheckBoxC5
        '
        Me.CheckBoxC5.Checked = True
        Me.CheckBoxC5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC5.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC5.Location = New System.Drawing.Point(381, 155)
        Me.CheckBoxC5.Name = "CheckBoxC5"
        Me.CheckBoxC5.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC5.TabIndex = 51
        Me.CheckBoxC5.Text = "5 - Místenka muška"
        Me.CheckBoxC5.UseVisualStyleBackColor = True
        '
        'CheckBoxA7
        '
        Me.CheckBoxA7.Checked = True
        Me.CheckBoxA7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA7.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA7.Location = New System.Drawing.Point(11, 230)
        Me.CheckBoxA7.Name = "CheckBoxA7"
        Me.CheckBoxA7.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA7.TabIndex = 30
        Me.CheckBoxA7.Text = "7 - Severomoravský"
        Me.CheckBoxA7.UseVisualStyleBackColor = True
        '
        'CheckBoxC4
        '
        Me.CheckBoxC4.Checked = True
        Me.CheckBoxC4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC4.Location = New System.Drawing.Point(381, 130)
        Me.CheckBoxC4.Name = "CheckBoxC4"
        Me.CheckBoxC4.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC4.TabIndex = 50
        Me.CheckBoxC4.Text = "4 - P nečlen"
        Me.CheckBoxC4.UseVisualStyleBackColor = True
        '
        'CheckBoxB7
        '
        Me.CheckBoxB7.Checked = True
        Me.CheckBoxB7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB7.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB7.Location = New System.Drawing.Point(197, 205)
        Me.CheckBoxB7.Name = "CheckBoxB7"
        Me.CheckBoxB7.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB7.TabIndex = 41
        Me.CheckBoxB7.Text = "7 - Uzemní SHO"
        Me.CheckBoxB7.UseVisualStyleBackColor = True
        '
        'CheckBoxC3
        '
        Me.CheckBoxC3.Checked = True
        Me.CheckBoxC3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC3.Location = New System.Drawing.Point(381, 105)
        Me.CheckBoxC3.Name = "CheckBoxC3"
        Me.CheckBoxC3.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC3.TabIndex = 49
        Me.CheckBoxC3.Text = "3 - P člen"
        Me.CheckBoxC3.UseVisualStyleBackColor = True
        '
        'CheckBoxA6
        '
        Me.CheckBoxA6.Checked = True
        Me.CheckBoxA6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA6.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA6.Location = New System.Drawing.Point(11, 205)
        Me.CheckBoxA6.Name = "CheckBoxA6"
        Me.CheckBoxA6.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA6.TabIndex = 29
        Me.CheckBoxA6.Text = "6 - MRS"
        Me.CheckBoxA6.UseVisualStyleBackColor = True
        '
        'CheckBoxC2
        '
        Me.CheckBoxC2.Checked = True
        Me.CheckBoxC2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC2.Location = New System.Drawing.Point(381, 80)
        Me.CheckBoxC2.Name = "CheckBoxC2"
        Me.CheckBoxC2.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC2.TabIndex = 48
        Me.CheckBoxC2.Text = "2 - MP nečlen"
        Me.CheckBoxC2.UseVisualStyleBackColor = True
        '
        'CheckBoxB6
        '
        Me.CheckBoxB6.Checked = True
        Me.CheckBoxB6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB6.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB6.Location = New System.Drawing.Point(197, 180)
        Me.CheckBoxB6.Name = "CheckBoxB6"
        Me.CheckBoxB6.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB6.TabIndex = 40
        Me.CheckBoxB6.Text = "6 - Místenka na revír"
        Me.CheckBoxB6.UseVisualStyleBackColor = True
        '
        'CheckBoxC1
        '
        Me.CheckBoxC1.Checked = True
        Me.CheckBoxC1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxC1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxC1.Location = New System.Drawing.Point(381, 55)
        Me.CheckBoxC1.Name = "CheckBoxC1"
        Me.CheckBoxC1.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxC1.TabIndex = 47
        Me.CheckBoxC1.Text = "1 - MP člen"
        Me.CheckBoxC1.UseVisualStyleBackColor = True
        '
        'CheckBoxA5
        '
        Me.CheckBoxA5.Checked = True
        Me.CheckBoxA5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA5.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA5.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxA5.Name = "CheckBoxA5"
        Me.CheckBoxA5.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA5.TabIndex = 28
        Me.CheckBoxA5.Text = "5 - Východočeský"
        Me.CheckBoxA5.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(407, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 20)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Typ povolenky"
        '
        'CheckBoxB5
        '
        Me.CheckBoxB5.Checked = True
        Me.CheckBoxB5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB5.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB5.Location = New System.Drawing.Point(197, 155)
        Me.CheckBoxB5.Name = "CheckBoxB5"
        Me.CheckBoxB5.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB5.TabIndex = 39
        Me.CheckBoxB5.Text = "5 - MO samostatná"
        Me.CheckBoxB5.UseVisualStyleBackColor = True
        '
        'CheckBoxA4
        '
        Me.CheckBoxA4.Checked = True
        Me.CheckBoxA4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA4.Location = New System.Drawing.Point(11, 155)
        Me.CheckBoxA4.Name = "CheckBoxA4"
        Me.CheckBoxA4.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA4.TabIndex = 27
        Me.CheckBoxA4.Text = "4 - Severočeský"
        Me.CheckBoxA4.UseVisualStyleBackColor = True
        '
        'CheckBoxB4
        '
        Me.CheckBoxB4.Checked = True
        Me.CheckBoxB4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB4.Location = New System.Drawing.Point(197, 130)
        Me.CheckBoxB4.Name = "CheckBoxB4"
        Me.CheckBoxB4.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB4.TabIndex = 38
        Me.CheckBoxB4.Text = "4 - MO sdružená"
        Me.CheckBoxB4.UseVisualStyleBackColor = True
        '
        'CheckBoxA3
        '
        Me.CheckBoxA3.Checked = True
        Me.CheckBoxA3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA3.Location = New System.Drawing.Point(11, 130)
        Me.CheckBoxA3.Name = "CheckBoxA3"
        Me.CheckBoxA3.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA3.TabIndex = 26
        Me.CheckBoxA3.Text = "3 - Západočeský"
        Me.CheckBoxA3.UseVisualStyleBackColor = True
        '
        'CheckBoxB3
        '
        Me.CheckBoxB3.Checked = True
        Me.CheckBoxB3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB3.Location = New System.Drawing.Point(197, 105)
        Me.CheckBoxB3.Name = "CheckBoxB3"
        Me.CheckBoxB3.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB3.TabIndex = 37
        Me.CheckBoxB3.Text = "3 - Územní"
        Me.CheckBoxB3.UseVisualStyleBackColor = True
        '
        'CheckBoxA2
        '
        Me.CheckBoxA2.Checked = True
        Me.CheckBoxA2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA2.Location = New System.Drawing.Point(11, 105)
        Me.CheckBoxA2.Name = "CheckBoxA2"
        Me.CheckBoxA2.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA2.TabIndex = 25
        Me.CheckBoxA2.Text = "2 - Jihočeský"
        Me.CheckBoxA2.UseVisualStyleBackColor = True
        '
        'CheckBoxB2
        '
        Me.CheckBoxB2.Checked = True
        Me.CheckBoxB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB2.Location = New System.Drawing.Point(197, 80)
        Me.CheckBoxB2.Name = "CheckBoxB2"
        Me.CheckBoxB2.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB2.TabIndex = 36
        Me.CheckBoxB2.Text = "2 - Celosvazová"
        Me.CheckBoxB2.UseVisualStyleBackColor = True
        '
        'CheckBoxA1
        '
        Me.CheckBoxA1.Checked = True
        Me.CheckBoxA1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA1.Location = New System.Drawing.Point(11, 80)
        Me.CheckBoxA1.Name = "CheckBoxA1"
        Me.CheckBoxA1.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA1.TabIndex = 24
        Me.CheckBoxA1.Text = "1 - Středočeský"
        Me.CheckBoxA1.UseVisualStyleBackColor = True
        '
        'CheckBoxB1
        '
        Me.CheckBoxB1.Checked = True
        Me.CheckBoxB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxB1.Location = New System.Drawing.Point(197, 55)
        Me.CheckBoxB1.Name = "CheckBoxB1"
        Me.CheckBoxB1.Size = New System.Drawing.Size(178, 24)
        Me.CheckBoxB1.TabIndex = 35
        Me.CheckBoxB1.Text = "1 - Celorepubliková"
        Me.CheckBoxB1.UseVisualStyleBackColor = True
        '
        'CheckBoxA0
        '
        Me.CheckBoxA0.Checked = True
        Me.CheckBoxA0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA0.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxA0.Location = New System.Drawing.Point(11, 55)
        Me.CheckBoxA0.Name = "CheckBoxA0"
        Me.CheckBoxA0.Size = New System.Drawing.Size(171, 24)
        Me.CheckBoxA0.TabIndex = 23
        Me.CheckBoxA0.Text = "0 - ÚS Praha"
        Me.CheckBoxA0.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(223, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 20)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Územní platnost"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(36, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Příslušnost k ÚS"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(11, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(420, 26)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Základní filtr povolenek (podle kódu povolenky)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Controls.Add(Me.CheckBoxVydane)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(463, 524)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(511, 60)
        Me.GroupBox5.TabIndex = 97
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pouze povolenky vydané "
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(138, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(361, 28)
        Me.ComboBox1.TabIndex = 99
        '
        'CheckBoxVydane
        '
        Me.CheckBoxVydane.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVydane.Location = New System.Drawing.Point(16, 26)
        Me.CheckBoxVydane.Name = "CheckBoxVydane"
        Me.CheckBoxVydane.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxVydane.TabIndex = 98
        Me.CheckBoxVydane.Text = "aktivovat"
        Me.CheckBoxVydane.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox2)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.TextBox1)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.CheckBoxObdobi)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 587)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(445, 60)
        Me.GroupBox6.TabIndex = 91
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Pouze povolenky vydané v období "
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(302, 24)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 26)
        Me.TextBox2.TabIndex = 96
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(266, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 26)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "do"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(153, 24)
        Me.TextBox1.MaxLength = 10
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 26)
        Me.TextBox1.TabIndex = 94
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(117, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 26)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "od"
        '
        'CheckBoxObdobi
        '
        Me.CheckBoxObdobi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxObdobi.Location = New System.Drawing.Point(16, 24)
        Me.CheckBoxObdobi.Name = "CheckBoxObdobi"
        Me.CheckBoxObdobi.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxObdobi.TabIndex = 92
        Me.CheckBoxObdobi.Text = "aktivovat"
        Me.CheckBoxObdobi.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 651)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 30)
        Me.Button1.TabIndex = 104
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(860, 651)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 30)
        Me.Button2.TabIndex = 105
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonRadit3)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRadit2)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRadit1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(464, 587)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(510, 58)
        Me.GroupBox2.TabIndex = 100
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Seřadit podle "
        '
        'RadioButtonRadit3
        '
        Me.RadioButtonRadit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonRadit3.Location = New System.Drawing.Point(323, 21)
        Me.RadioButtonRadit3.Name = "RadioButtonRadit3"
        Me.RadioButtonRadit3.Size = New System.Drawing.Size(167, 26)
        Me.RadioButtonRadit3.TabIndex = 103
        Me.RadioButtonRadit3.Text = "Legitimace držitele"
        Me.RadioButtonRadit3.UseVisualStyleBackColor = True
        '
        'RadioButtonRadit2
        '
        Me.RadioButtonRadit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonRadit2.Location = New System.Drawing.Point(164, 21)
        Me.RadioButtonRadit2.Name = "RadioButtonRadit2"
        Me.RadioButtonRadit2.Size = New System.Drawing.Size(121, 26)
        Me.RadioButtonRadit2.TabIndex = 102
        Me.RadioButtonRadit2.Text = "Data výdeje"
        Me.RadioButtonRadit2.UseVisualStyleBackColor = True
        '
        'RadioButtonRadit1
        '
        Me.RadioButtonRadit1.Checked = True
        Me.RadioButtonRadit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonRadit1.Location = New System.Drawing.Point(15, 22)
        Me.RadioButtonRadit1.Name = "RadioButtonRadit1"
        Me.RadioButtonRadit1.Size = New System.Drawing.Size(90, 26)
        Me.RadioButtonRadit1.TabIndex = 101
        Me.RadioButtonRadit1.TabStop = True
        Me.RadioButtonRadit1.Text = "Kuponu"
        Me.RadioButtonRadit1.UseVisualStyleBackColor = True
        '
        'FiltrPovolenek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 686)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrPovolenek"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr vydaných povolenek"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBoxDrzitel.ResumeLayout(False)
        Me.GroupBoxZaklad4.ResumeLayout(False)
        Me.GroupBoxZaklad3.ResumeLayout(False)
        Me.GroupBoxZaklad2.ResumeLayout(False)
        Me.GroupBoxZaklad1.ResumeLayout(False)
        Me.GroupBoxRozsirene.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
