Partial Class HromadnyZaznamKontrolRS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBoxDatum10 = New System.Windows.Forms.TextBox()
        Me.LabelDatum10 = New System.Windows.Forms.Label()
        Me.TextBoxRevir10 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS10 = New System.Windows.Forms.Label()
        Me.LabelRevir10 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS10 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBoxDatum9 = New System.Windows.Forms.TextBox()
        Me.LabelDatum9 = New System.Windows.Forms.Label()
        Me.TextBoxRevir9 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS9 = New System.Windows.Forms.Label()
        Me.LabelRevir9 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS9 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxDatum8 = New System.Windows.Forms.TextBox()
        Me.LabelDatum8 = New System.Windows.Forms.Label()
        Me.TextBoxRevir8 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS8 = New System.Windows.Forms.Label()
        Me.LabelRevir8 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS8 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxDatum7 = New System.Windows.Forms.TextBox()
        Me.LabelDatum7 = New System.Windows.Forms.Label()
        Me.TextBoxRevir7 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS7 = New System.Windows.Forms.Label()
        Me.LabelRevir7 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS7 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxDatum6 = New System.Windows.Forms.TextBox()
        Me.LabelDatum6 = New System.Windows.Forms.Label()
        Me.TextBoxRevir6 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS6 = New System.Windows.Forms.Label()
        Me.LabelRevir6 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS6 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBoxDatum5 = New System.Windows.Forms.TextBox()
        Me.LabelDatum5 = New System.Windows.Forms.Label()
        Me.TextBoxRevir5 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS5 = New System.Windows.Forms.Label()
        Me.LabelRevir5 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS5 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxDatum4 = New System.Windows.Forms.TextBox()
        Me.LabelDatum4 = New System.Windows.Forms.Label()
        Me.TextBoxRevir4 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS4 = New System.Windows.Forms.Label()
        Me.LabelRevir4 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxDatum3 = New System.Windows.Forms.TextBox()
        Me.LabelDatum3 = New System.Windows.Forms.Label()
        Me.TextBoxRevir3 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS3 = New System.Windows.Forms.Label()
        Me.LabelRevir3 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxDatum2 = New System.Windows.Forms.TextBox()
        Me.LabelDatum2 = New System.Windows.Forms.Label()
        Me.TextBoxRevir2 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS2 = New System.Windows.Forms.Label()
        Me.LabelRevir2 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxDatum1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelDatum1 = New System.Windows.Forms.Label()
        Me.TextBoxRevir1 = New System.Windows.Forms.TextBox()
        Me.LabelClenRS1 = New System.Windows.Forms.Label()
        Me.LabelRevir1 = New System.Windows.Forms.Label()
        Me.TextBoxClenRS1 = New System.Windows.Forms.TextBox()
        Me.LabelKupon = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelIDClena = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.LabelKupon)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.LabelIDClena)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1030, 471)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kontroly RS zapsané na povolence"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(711, 431)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(209, 32)
        Me.Button3.TabIndex = 81
        Me.Button3.Text = "Storno"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(362, 431)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(209, 32)
        Me.Button2.TabIndex = 80
        Me.Button2.Text = "Uložit a další kontroly"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 431)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 32)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "Uložit a zavřít"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum10)
        Me.GroupBox2.Controls.Add(Me.LabelDatum10)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir10)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS10)
        Me.GroupBox2.Controls.Add(Me.LabelRevir10)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS10)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum9)
        Me.GroupBox2.Controls.Add(Me.LabelDatum9)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir9)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS9)
        Me.GroupBox2.Controls.Add(Me.LabelRevir9)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS9)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum8)
        Me.GroupBox2.Controls.Add(Me.LabelDatum8)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir8)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS8)
        Me.GroupBox2.Controls.Add(Me.LabelRevir8)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS8)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum7)
        Me.GroupBox2.Controls.Add(Me.LabelDatum7)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir7)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS7)
        Me.GroupBox2.Controls.Add(Me.LabelRevir7)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS7)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum6)
        Me.GroupBox2.Controls.Add(Me.LabelDatum6)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir6)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS6)
        Me.GroupBox2.Controls.Add(Me.LabelRevir6)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS6)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum5)
        Me.GroupBox2.Controls.Add(Me.LabelDatum5)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir5)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS5)
        Me.GroupBox2.Controls.Add(Me.LabelRevir5)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS5)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum4)
        Me.GroupBox2.Controls.Add(Me.LabelDatum4)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir4)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS4)
        Me.GroupBox2.Controls.Add(Me.LabelRevir4)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS4)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum3)
        Me.GroupBox2.Controls.Add(Me.LabelDatum3)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir3)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS3)
        Me.GroupBox2.Controls.Add(Me.LabelRevir3)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum2)
        Me.GroupBox2.Controls.Add(Me.LabelDatum2)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir2)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS2)
        Me.GroupBox2.Controls.Add(Me.LabelRevir2)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBoxDatum1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.LabelDatum1)
        Me.GroupBox2.Controls.Add(Me.TextBoxRevir1)
        Me.GroupBox2.Controls.Add(Me.LabelClenRS1)
        Me.GroupBox2.Controls.Add(Me.LabelRevir1)
        Me.GroupBox2.Controls.Add(Me.TextBoxClenRS1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 49)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1006, 376)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Záznam kontrol"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(53, 353)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(696, 20)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "Datum kontroly zadávejte ve formátu DDMM - např. pro 6.7.2014 zadáte 0607. Letopoč" & _
    "et bude připojen automaticky."
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(9, 320)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 22)
        Me.Label34.TabIndex = 71
        Me.Label34.Text = "10."
        '
        'TextBoxDatum10
        '
        Me.TextBoxDatum10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum10.Location = New System.Drawing.Point(57, 320)
        Me.TextBoxDatum10.MaxLength = 4
        Me.TextBoxDatum10.Name = "TextBoxDatum10"
        Me.TextBoxDatum10.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum10.TabIndex = 72
        '
        'LabelDatum10
        '
        Me.LabelDatum10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum10.Location = New System.Drawing.Point(110, 320)
        Me.LabelDatum10.Name = "LabelDatum10"
        Me.LabelDatum10.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum10.TabIndex = 73
        Me.LabelDatum10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir10
        '
        Me.TextBoxRevir10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir10.Location = New System.Drawing.Point(221, 320)
        Me.TextBoxRevir10.MaxLength = 6
        Me.TextBoxRevir10.Name = "TextBoxRevir10"
        Me.TextBoxRevir10.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir10.TabIndex = 74
        '
        'LabelClenRS10
        '
        Me.LabelClenRS10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS10.Location = New System.Drawing.Point(706, 320)
        Me.LabelClenRS10.Name = "LabelClenRS10"
        Me.LabelClenRS10.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS10.TabIndex = 77
        Me.LabelClenRS10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir10
        '
        Me.LabelRevir10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir10.Location = New System.Drawing.Point(296, 320)
        Me.LabelRevir10.Name = "LabelRevir10"
        Me.LabelRevir10.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir10.TabIndex = 75
        Me.LabelRevir10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS10
        '
        Me.TextBoxClenRS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS10.Location = New System.Drawing.Point(600, 320)
        Me.TextBoxClenRS10.MaxLength = 10
        Me.TextBoxClenRS10.Name = "TextBoxClenRS10"
        Me.TextBoxClenRS10.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS10.TabIndex = 76
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(18, 290)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 22)
        Me.Label38.TabIndex = 64
        Me.Label38.Text = "9."
        '
        'TextBoxDatum9
        '
        Me.TextBoxDatum9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum9.Location = New System.Drawing.Point(57, 290)
        Me.TextBoxDatum9.MaxLength = 4
        Me.TextBoxDatum9.Name = "TextBoxDatum9"
        Me.TextBoxDatum9.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum9.TabIndex = 65
        '
        'LabelDatum9
        '
        Me.LabelDatum9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum9.Location = New System.Drawing.Point(110, 290)
        Me.LabelDatum9.Name = "LabelDatum9"
        Me.LabelDatum9.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum9.TabIndex = 66
        Me.LabelDatum9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir9
        '
        Me.TextBoxRevir9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir9.Location = New System.Drawing.Point(221, 290)
        Me.TextBoxRevir9.MaxLength = 6
        Me.TextBoxRevir9.Name = "TextBoxRevir9"
        Me.TextBoxRevir9.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir9.TabIndex = 67
        '
        'LabelClenRS9
        '
        Me.LabelClenRS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS9.Location = New System.Drawing.Point(706, 290)
        Me.LabelClenRS9.Name = "LabelClenRS9"
        Me.LabelClenRS9.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS9.TabIndex = 70
        Me.LabelClenRS9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir9
        '
        Me.LabelRevir9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir9.Location = New System.Drawing.Point(296, 290)
        Me.LabelRevir9.Name = "LabelRevir9"
        Me.LabelRevir9.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir9.TabIndex = 68
        Me.LabelRevir9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS9
        '
        Me.TextBoxClenRS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS9.Location = New System.Drawing.Point(600, 290)
        Me.TextBoxClenRS9.MaxLength = 10
        Me.TextBoxClenRS9.Name = "TextBoxClenRS9"
        Me.TextBoxClenRS9.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS9.TabIndex = 69
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(18, 260)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 22)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "8."
        '
        'TextBoxDatum8
        '
        Me.TextBoxDatum8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum8.Location = New System.Drawing.Point(57, 260)
        Me.TextBoxDatum8.MaxLength = 4
        Me.TextBoxDatum8.Name = "TextBoxDatum8"
        Me.TextBoxDatum8.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum8.TabIndex = 58
        '
        'LabelDatum8
        '
        Me.LabelDatum8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum8.Location = New System.Drawing.Point(110, 260)
        Me.LabelDatum8.Name = "LabelDatum8"
        Me.LabelDatum8.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum8.TabIndex = 59
        Me.LabelDatum8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir8
        '
        Me.TextBoxRevir8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir8.Location = New System.Drawing.Point(221, 260)
        Me.TextBoxRevir8.MaxLength = 6
        Me.TextBoxRevir8.Name = "TextBoxRevir8"
        Me.TextBoxRevir8.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir8.TabIndex = 60
        '
        'LabelClenRS8
        '
        Me.LabelClenRS8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS8.Location = New System.Drawing.Point(706, 260)
        Me.LabelClenRS8.Name = "LabelClenRS8"
        Me.LabelClenRS8.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS8.TabIndex = 63
        Me.LabelClenRS8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir8
        '
        Me.LabelRevir8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir8.Location = New System.Drawing.Point(296, 260)
        Me.LabelRevir8.Name = "LabelRevir8"
        Me.LabelRevir8.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir8.TabIndex = 61
        Me.LabelRevir8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS8
        '
        Me.TextBoxClenRS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS8.Location = New System.Drawing.Point(600, 260)
        Me.TextBoxClenRS8.MaxLength = 10
        Me.TextBoxClenRS8.Name = "TextBoxClenRS8"
        Me.TextBoxClenRS8.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS8.TabIndex = 62
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(18, 230)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 22)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "7."
        '
        'TextBoxDatum7
        '
        Me.TextBoxDatum7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum7.Location = New System.Drawing.Point(57, 230)
        Me.TextBoxDatum7.MaxLength = 4
        Me.TextBoxDatum7.Name = "TextBoxDatum7"
        Me.TextBoxDatum7.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum7.TabIndex = 51
        '
        'LabelDatum7
        '
        Me.LabelDatum7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum7.Location = New System.Drawing.Point(110, 230)
        Me.LabelDatum7.Name = "LabelDatum7"
        Me.LabelDatum7.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum7.TabIndex = 52
        Me.LabelDatum7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir7
        '
        Me.TextBoxRevir7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir7.Location = New System.Drawing.Point(221, 230)
        Me.TextBoxRevir7.MaxLength = 6
        Me.TextBoxRevir7.Name = "TextBoxRevir7"
        Me.TextBoxRevir7.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir7.TabIndex = 53
        '
        'LabelClenRS7
        '
        Me.LabelClenRS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS7.Location = New System.Drawing.Point(706, 230)
        Me.LabelClenRS7.Name = "LabelClenRS7"
        Me.LabelClenRS7.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS7.TabIndex = 56
        Me.LabelClenRS7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir7
        '
        Me.LabelRevir7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir7.Location = New System.Drawing.Point(296, 230)
        Me.LabelRevir7.Name = "LabelRevir7"
        Me.LabelRevir7.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir7.TabIndex = 54
        Me.LabelRevir7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS7
        '
        Me.TextBoxClenRS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS7.Location = New System.Drawing.Point(600, 230)
        Me.TextBoxClenRS7.MaxLength = 10
        Me.TextBoxClenRS7.Name = "TextBoxClenRS7"
        Me.TextBoxClenRS7.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS7.TabIndex = 55
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(18, 200)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 22)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "6."
        '
        'TextBoxDatum6
        '
        Me.TextBoxDatum6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum6.Location = New System.Drawing.Point(57, 200)
        Me.TextBoxDatum6.MaxLength = 4
        Me.TextBoxDatum6.Name = "TextBoxDatum6"
        Me.TextBoxDatum6.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum6.TabIndex = 44
        '
        'LabelDatum6
        '
        Me.LabelDatum6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum6.Location = New System.Drawing.Point(110, 200)
        Me.LabelDatum6.Name = "LabelDatum6"
        Me.LabelDatum6.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum6.TabIndex = 45
        Me.LabelDatum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir6
        '
        Me.TextBoxRevir6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir6.Location = New System.Drawing.Point(221, 200)
        Me.TextBoxRevir6.MaxLength = 6
        Me.TextBoxRevir6.Name = "TextBoxRevir6"
        Me.TextBoxRevir6.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir6.TabIndex = 46
        '
        'LabelClenRS6
        '
        Me.LabelClenRS6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS6.Location = New System.Drawing.Point(706, 200)
        Me.LabelClenRS6.Name = "LabelClenRS6"
        Me.LabelClenRS6.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS6.TabIndex = 49
        Me.LabelClenRS6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir6
        '
        Me.LabelRevir6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir6.Location = New System.Drawing.Point(296, 200)
        Me.LabelRevir6.Name = "LabelRevir6"
        Me.LabelRevir6.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir6.TabIndex = 47
        Me.LabelRevir6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS6
        '
        Me.TextBoxClenRS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS6.Location = New System.Drawing.Point(600, 200)
        Me.TextBoxClenRS6.MaxLength = 10
        Me.TextBoxClenRS6.Name = "TextBoxClenRS6"
        Me.TextBoxClenRS6.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS6.TabIndex = 48
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(18, 170)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 22)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "5."
        '
        'TextBoxDatum5
        '
        Me.TextBoxDatum5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum5.Location = New System.Drawing.Point(57, 170)
        Me.TextBoxDatum5.MaxLength = 4
        Me.TextBoxDatum5.Name = "TextBoxDatum5"
        Me.TextBoxDatum5.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum5.TabIndex = 37
        '
        'LabelDatum5
        '
        Me.LabelDatum5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum5.Location = New System.Drawing.Point(110, 170)
        Me.LabelDatum5.Name = "LabelDatum5"
        Me.LabelDatum5.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum5.TabIndex = 38
        Me.LabelDatum5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir5
        '
        Me.TextBoxRevir5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir5.Location = New System.Drawing.Point(221, 170)
        Me.TextBoxRevir5.MaxLength = 6
        Me.TextBoxRevir5.Name = "TextBoxRevir5"
        Me.TextBoxRevir5.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir5.TabIndex = 39
        '
        'LabelClenRS5
        '
        Me.LabelClenRS5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS5.Location = New System.Drawing.Point(706, 170)
        Me.LabelClenRS5.Name = "LabelClenRS5"
        Me.LabelClenRS5.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS5.TabIndex = 42
        Me.LabelClenRS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir5
        '
        Me.LabelRevir5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir5.Location = New System.Drawing.Point(296, 170)
        Me.LabelRevir5.Name = "LabelRevir5"
        Me.LabelRevir5.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir5.TabIndex = 40
        Me.LabelRevir5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS5
        '
        Me.TextBoxClenRS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS5.Location = New System.Drawing.Point(600, 170)
        Me.TextBoxClenRS5.MaxLength = 10
        Me.TextBoxClenRS5.Name = "TextBoxClenRS5"
        Me.TextBoxClenRS5.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS5.TabIndex = 41
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(18, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 22)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "4."
        '
        'TextBoxDatum4
        '
        Me.TextBoxDatum4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum4.Location = New System.Drawing.Point(57, 140)
        Me.TextBoxDatum4.MaxLength = 4
        Me.TextBoxDatum4.Name = "TextBoxDatum4"
        Me.TextBoxDatum4.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum4.TabIndex = 30
        '
        'LabelDatum4
        '
        Me.LabelDatum4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum4.Location = New System.Drawing.Point(110, 140)
        Me.LabelDatum4.Name = "LabelDatum4"
        Me.LabelDatum4.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum4.TabIndex = 31
        Me.LabelDatum4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir4
        '
        Me.TextBoxRevir4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir4.Location = New System.Drawing.Point(221, 140)
        Me.TextBoxRevir4.MaxLength = 6
        Me.TextBoxRevir4.Name = "TextBoxRevir4"
        Me.TextBoxRevir4.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir4.TabIndex = 32
        '
        'LabelClenRS4
        '
        Me.LabelClenRS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS4.Location = New System.Drawing.Point(706, 140)
        Me.LabelClenRS4.Name = "LabelClenRS4"
        Me.LabelClenRS4.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS4.TabIndex = 35
        Me.LabelClenRS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir4
        '
        Me.LabelRevir4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir4.Location = New System.Drawing.Point(296, 140)
        Me.LabelRevir4.Name = "LabelRevir4"
        Me.LabelRevir4.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir4.TabIndex = 33
        Me.LabelRevir4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS4
        '
        Me.TextBoxClenRS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS4.Location = New System.Drawing.Point(600, 140)
        Me.TextBoxClenRS4.MaxLength = 10
        Me.TextBoxClenRS4.Name = "TextBoxClenRS4"
        Me.TextBoxClenRS4.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS4.TabIndex = 34
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 22)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "3."
        '
        'TextBoxDatum3
        '
        Me.TextBoxDatum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum3.Location = New System.Drawing.Point(57, 110)
        Me.TextBoxDatum3.MaxLength = 4
        Me.TextBoxDatum3.Name = "TextBoxDatum3"
        Me.TextBoxDatum3.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum3.TabIndex = 23
        '
        'LabelDatum3
        '
        Me.LabelDatum3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum3.Location = New System.Drawing.Point(110, 110)
        Me.LabelDatum3.Name = "LabelDatum3"
        Me.LabelDatum3.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum3.TabIndex = 24
        Me.LabelDatum3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir3
        '
        Me.TextBoxRevir3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir3.Location = New System.Drawing.Point(221, 110)
        Me.TextBoxRevir3.MaxLength = 6
        Me.TextBoxRevir3.Name = "TextBoxRevir3"
        Me.TextBoxRevir3.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir3.TabIndex = 25
        '
        'LabelClenRS3
        '
        Me.LabelClenRS3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS3.Location = New System.Drawing.Point(706, 110)
        Me.LabelClenRS3.Name = "LabelClenRS3"
        Me.LabelClenRS3.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS3.TabIndex = 28
        Me.LabelClenRS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir3
        '
        Me.LabelRevir3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir3.Location = New System.Drawing.Point(296, 110)
        Me.LabelRevir3.Name = "LabelRevir3"
        Me.LabelRevir3.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir3.TabIndex = 26
        Me.LabelRevir3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS3
        '
        Me.TextBoxClenRS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS3.Location = New System.Drawing.Point(600, 110)
        Me.TextBoxClenRS3.MaxLength = 10
        Me.TextBoxClenRS3.Name = "TextBoxClenRS3"
        Me.TextBoxClenRS3.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS3.TabIndex = 27
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 22)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "2."
        '
        'TextBoxDatum2
        '
        Me.TextBoxDatum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum2.Location = New System.Drawing.Point(57, 80)
        Me.TextBoxDatum2.MaxLength = 4
        Me.TextBoxDatum2.Name = "TextBoxDatum2"
        Me.TextBoxDatum2.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum2.TabIndex = 16
        '
        'LabelDatum2
        '
        Me.LabelDatum2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum2.Location = New System.Drawing.Point(110, 80)
        Me.LabelDatum2.Name = "LabelDatum2"
        Me.LabelDatum2.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum2.TabIndex = 17
        Me.LabelDatum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir2
        '
        Me.TextBoxRevir2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir2.Location = New System.Drawing.Point(221, 80)
        Me.TextBoxRevir2.MaxLength = 6
        Me.TextBoxRevir2.Name = "TextBoxRevir2"
        Me.TextBoxRevir2.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir2.TabIndex = 18
        '
        'LabelClenRS2
        '
        Me.LabelClenRS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS2.Location = New System.Drawing.Point(706, 80)
        Me.LabelClenRS2.Name = "LabelClenRS2"
        Me.LabelClenRS2.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS2.TabIndex = 21
        Me.LabelClenRS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir2
        '
        Me.LabelRevir2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir2.Location = New System.Drawing.Point(296, 80)
        Me.LabelRevir2.Name = "LabelRevir2"
        Me.LabelRevir2.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir2.TabIndex = 19
        Me.LabelRevir2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS2
        '
        Me.TextBoxClenRS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS2.Location = New System.Drawing.Point(600, 80)
        Me.TextBoxClenRS2.MaxLength = 10
        Me.TextBoxClenRS2.Name = "TextBoxClenRS2"
        Me.TextBoxClenRS2.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS2.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 22)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "1."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(53, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 22)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Datum kontroly"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(596, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 22)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Číslo odznaku člena RS"
        '
        'TextBoxDatum1
        '
        Me.TextBoxDatum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDatum1.Location = New System.Drawing.Point(57, 50)
        Me.TextBoxDatum1.MaxLength = 4
        Me.TextBoxDatum1.Name = "TextBoxDatum1"
        Me.TextBoxDatum1.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxDatum1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(217, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 22)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Číslo revíru kontroly "
        '
        'LabelDatum1
        '
        Me.LabelDatum1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDatum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDatum1.Location = New System.Drawing.Point(110, 50)
        Me.LabelDatum1.Name = "LabelDatum1"
        Me.LabelDatum1.Size = New System.Drawing.Size(99, 26)
        Me.LabelDatum1.TabIndex = 10
        Me.LabelDatum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRevir1
        '
        Me.TextBoxRevir1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxRevir1.Location = New System.Drawing.Point(221, 50)
        Me.TextBoxRevir1.MaxLength = 6
        Me.TextBoxRevir1.Name = "TextBoxRevir1"
        Me.TextBoxRevir1.Size = New System.Drawing.Size(69, 26)
        Me.TextBoxRevir1.TabIndex = 11
        '
        'LabelClenRS1
        '
        Me.LabelClenRS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClenRS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelClenRS1.Location = New System.Drawing.Point(706, 50)
        Me.LabelClenRS1.Name = "LabelClenRS1"
        Me.LabelClenRS1.Size = New System.Drawing.Size(284, 26)
        Me.LabelClenRS1.TabIndex = 14
        Me.LabelClenRS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRevir1
        '
        Me.LabelRevir1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir1.Location = New System.Drawing.Point(296, 50)
        Me.LabelRevir1.Name = "LabelRevir1"
        Me.LabelRevir1.Size = New System.Drawing.Size(289, 26)
        Me.LabelRevir1.TabIndex = 12
        Me.LabelRevir1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxClenRS1
        '
        Me.TextBoxClenRS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxClenRS1.Location = New System.Drawing.Point(600, 50)
        Me.TextBoxClenRS1.MaxLength = 10
        Me.TextBoxClenRS1.Name = "TextBoxClenRS1"
        Me.TextBoxClenRS1.Size = New System.Drawing.Size(100, 26)
        Me.TextBoxClenRS1.TabIndex = 13
        '
        'LabelKupon
        '
        Me.LabelKupon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKupon.ForeColor = System.Drawing.Color.Red
        Me.LabelKupon.Location = New System.Drawing.Point(157, 22)
        Me.LabelKupon.Name = "LabelKupon"
        Me.LabelKupon.Size = New System.Drawing.Size(207, 22)
        Me.LabelKupon.TabIndex = 2
        Me.LabelKupon.Text = "0"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 22)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Kupon povolenky"
        '
        'LabelIDClena
        '
        Me.LabelIDClena.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelIDClena.Location = New System.Drawing.Point(890, 24)
        Me.LabelIDClena.Name = "LabelIDClena"
        Me.LabelIDClena.Size = New System.Drawing.Size(128, 22)
        Me.LabelIDClena.TabIndex = 3
        Me.LabelIDClena.Text = "0"
        Me.LabelIDClena.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelIDClena.Visible = False
        '
        'HromadnyZaznamKontrolRS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1054, 491)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "HromadnyZaznamKontrolRS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznam kontrol RS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub



    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelIDClena As System.Windows.Forms.Label
    Friend WithEvents LabelKupon As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelDatum1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS1 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS10 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS10 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS9 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS9 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS8 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS8 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS7 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS7 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS6 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS6 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS5 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS5 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS4 As System.Windows.Forms.Label
End Class
