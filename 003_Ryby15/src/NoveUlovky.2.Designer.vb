Partial Class NoveUlovky
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Kupon_PovolenkyLabel = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.SumecKgTextBox = New System.Windows.Forms.TextBox()
        Me.OstatniKgTextBox = New System.Windows.Forms.TextBox()
        Me.OstatniKsTextBox = New System.Windows.Forms.TextBox()
        Me.MnikKgTextBox = New System.Windows.Forms.TextBox()
        Me.MnikKsTextBox = New System.Windows.Forms.TextBox()
        Me.KarasKgTextBox = New System.Windows.Forms.TextBox()
        Me.KarasKsTextBox = New System.Windows.Forms.TextBox()
        Me.TolstolobikKgTextBox = New System.Windows.Forms.TextBox()
        Me.TolstolobikKsTextBox = New System.Windows.Forms.TextBox()
        Me.AmurKgTextBox = New System.Windows.Forms.TextBox()
        Me.AmurKsTextBox = New System.Windows.Forms.TextBox()
        Me.HlavatkaKgTextBox = New System.Windows.Forms.TextBox()
        Me.HlavatkaKsTextBox = New System.Windows.Forms.TextBox()
        Me.MarenaKgTextBox = New System.Windows.Forms.TextBox()
        Me.MarenaKsTextBox = New System.Windows.Forms.TextBox()
        Me.BolenKgTextBox = New System.Windows.Forms.TextBox()
        Me.BolenKsTextBox = New System.Windows.Forms.TextBox()
        Me.CelkemKgLabel = New System.Windows.Forms.Label()
        Me.CelkemKsLabel = New System.Windows.Forms.Label()
        Me.SivenKgTextBox = New System.Windows.Forms.TextBox()
        Me.SivenKsTextBox = New System.Windows.Forms.TextBox()
        Me.LipanKgTextBox = New System.Windows.Forms.TextBox()
        Me.LipanKsTextBox = New System.Windows.Forms.TextBox()
        Me.PDuhovyKgTextBox = New System.Windows.Forms.TextBox()
        Me.PDuhovyKsTextBox = New System.Windows.Forms.TextBox()
        Me.PObecnyKgTextBox = New System.Windows.Forms.TextBox()
        Me.PObecnyKsTextBox = New System.Windows.Forms.TextBox()
        Me.UhorKgTextBox = New System.Windows.Forms.TextBox()
        Me.UhorKsTextBox = New System.Windows.Forms.TextBox()
        Me.SumecKsTextBox = New System.Windows.Forms.TextBox()
        Me.CandatKgTextBox = New System.Windows.Forms.TextBox()
        Me.CandatKsTextBox = New System.Windows.Forms.TextBox()
        Me.StikaKgTextBox = New System.Windows.Forms.TextBox()
        Me.StikaKsTextBox = New System.Windows.Forms.TextBox()
        Me.PodoustevKgTextBox = New System.Windows.Forms.TextBox()
        Me.PodoustevKsTextBox = New System.Windows.Forms.TextBox()
        Me.OstroretkaKgTextBox = New System.Windows.Forms.TextBox()
        Me.OstroretkaKsTextBox = New System.Windows.Forms.TextBox()
        Me.ParmaKgTextBox = New System.Windows.Forms.TextBox()
        Me.ParmaKsTextBox = New System.Windows.Forms.TextBox()
        Me.OkounKgTextBox = New System.Windows.Forms.TextBox()
        Me.OkounKsTextBox = New System.Windows.Forms.TextBox()
        Me.TloustKgTextBox = New System.Windows.Forms.TextBox()
        Me.TloustKsTextBox = New System.Windows.Forms.TextBox()
        Me.CejnKgTextBox = New System.Windows.Forms.TextBox()
        Me.CejnKsTextBox = New System.Windows.Forms.TextBox()
        Me.LinKgTextBox = New System.Windows.Forms.TextBox()
        Me.LinKsTextBox = New System.Windows.Forms.TextBox()
        Me.KaprKgTextBox = New System.Windows.Forms.TextBox()
        Me.KaprKsTextBox = New System.Windows.Forms.TextBox()
        Me.Kupon_PovolenkyTextBox = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.UložitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UložitADalšíVýkazBezRS = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrázdnýVýkazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZavřítToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JesenKgTextBox = New System.Windows.Forms.TextBox()
        Me.JesenKsTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelKupon = New System.Windows.Forms.Label()
        Me.LabelDrzitel = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelRevir = New System.Windows.Forms.Label()
        Me.PodrevirLabel = New System.Windows.Forms.Label()
        Me.PodrevirTextBox = New System.Windows.Forms.TextBox()
        Me.RevirLabel = New System.Windows.Forms.Label()
        Me.RevirTextBox = New System.Windows.Forms.TextBox()
        Me.DochazkyLabel = New System.Windows.Forms.Label()
        Me.DochazkyTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(409, 331)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(123, 24)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "maréna"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(409, 303)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(123, 24)
        Me.Label27.TabIndex = 69
        Me.Label27.Text = "bolen"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(409, 359)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(123, 24)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "hlavatka"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(409, 387)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(123, 24)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "amur"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(409, 415)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(123, 24)
        Me.Label30.TabIndex = 81
        Me.Label30.Text = "tolstolobik"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(409, 443)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(123, 24)
        Me.Label31.TabIndex = 84
        Me.Label31.Text = "karas"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(409, 527)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(123, 24)
        Me.Label32.TabIndex = 93
        Me.Label32.Text = "ostatní"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(409, 471)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(123, 24)
        Me.Label33.TabIndex = 87
        Me.Label33.Text = "mník"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(19, 471)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(123, 24)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "candát"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(19, 443)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(123, 24)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "štika"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(19, 499)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(123, 24)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "sumec"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(19, 527)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(123, 24)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "úhoř"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(20, 755)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(174, 31)
        Me.Label22.TabIndex = 111
        Me.Label22.Text = "pstruh obecný"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(409, 219)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(123, 24)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "pstruh duhový"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(409, 275)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 24)
        Me.Label25.TabIndex = 66
        Me.Label25.Text = "siven"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(409, 247)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(123, 24)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "lipan"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(629, 182)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 26)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "kg"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(539, 182)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 26)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "ks"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(409, 182)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 26)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Druhy ryby"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 415)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(123, 24)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "podoustev"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(19, 387)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 24)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "ostroretka"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 359)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 24)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "parma"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 331)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 24)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "okoun"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 303)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 24)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "jelec tloušť"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 275)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 24)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "cejn"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 247)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 24)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "lín"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 219)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 24)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "kapr"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(239, 182)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 26)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "kg"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(149, 182)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 26)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "ks"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 182)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 26)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Druhy ryby"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kupon_PovolenkyLabel
        '
        Me.Kupon_PovolenkyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Kupon_PovolenkyLabel.Location = New System.Drawing.Point(14, 19)
        Me.Kupon_PovolenkyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Kupon_PovolenkyLabel.Name = "Kupon_PovolenkyLabel"
        Me.Kupon_PovolenkyLabel.Size = New System.Drawing.Size(67, 22)
        Me.Kupon_PovolenkyLabel.TabIndex = 2
        Me.Kupon_PovolenkyLabel.Text = "Kupón"
        Me.Kupon_PovolenkyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(409, 499)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(123, 24)
        Me.Label34.TabIndex = 90
        Me.Label34.Text = "jelec jesen"
        '
        'SumecKgTextBox
        '
        Me.SumecKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SumecKgTextBox.Location = New System.Drawing.Point(239, 499)
        Me.SumecKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SumecKgTextBox.MaxLength = 7
        Me.SumecKgTextBox.Name = "SumecKgTextBox"
        Me.SumecKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.SumecKgTextBox.TabIndex = 53
        '
        'OstatniKgTextBox
        '
        Me.OstatniKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstatniKgTextBox.Location = New System.Drawing.Point(629, 527)
        Me.OstatniKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstatniKgTextBox.MaxLength = 7
        Me.OstatniKgTextBox.Name = "OstatniKgTextBox"
        Me.OstatniKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.OstatniKgTextBox.TabIndex = 95
        '
        'OstatniKsTextBox
        '
        Me.OstatniKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstatniKsTextBox.Location = New System.Drawing.Point(539, 527)
        Me.OstatniKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstatniKsTextBox.MaxLength = 5
        Me.OstatniKsTextBox.Name = "OstatniKsTextBox"
        Me.OstatniKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.OstatniKsTextBox.TabIndex = 94
        '
        'MnikKgTextBox
        '
        Me.MnikKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MnikKgTextBox.Location = New System.Drawing.Point(629, 471)
        Me.MnikKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MnikKgTextBox.MaxLength = 7
        Me.MnikKgTextBox.Name = "MnikKgTextBox"
        Me.MnikKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.MnikKgTextBox.TabIndex = 89
        '
        'MnikKsTextBox
        '
        Me.MnikKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MnikKsTextBox.Location = New System.Drawing.Point(539, 471)
        Me.MnikKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MnikKsTextBox.MaxLength = 5
        Me.MnikKsTextBox.Name = "MnikKsTextBox"
        Me.MnikKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.MnikKsTextBox.TabIndex = 88
        '
        'KarasKgTextBox
        '
        Me.KarasKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KarasKgTextBox.Location = New System.Drawing.Point(629, 443)
        Me.KarasKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KarasKgTextBox.MaxLength = 7
        Me.KarasKgTextBox.Name = "KarasKgTextBox"
        Me.KarasKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.KarasKgTextBox.TabIndex = 86
        '
        'KarasKsTextBox
        '
        Me.KarasKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KarasKsTextBox.Location = New System.Drawing.Point(539, 443)
        Me.KarasKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KarasKsTextBox.MaxLength = 5
        Me.KarasKsTextBox.Name = "KarasKsTextBox"
        Me.KarasKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.KarasKsTextBox.TabIndex = 85
        '
        'TolstolobikKgTextBox
        '
        Me.TolstolobikKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TolstolobikKgTextBox.Location = New System.Drawing.Point(629, 415)
        Me.TolstolobikKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TolstolobikKgTextBox.MaxLength = 7
        Me.TolstolobikKgTextBox.Name = "TolstolobikKgTextBox"
        Me.TolstolobikKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.TolstolobikKgTextBox.TabIndex = 83
        '
        'TolstolobikKsTextBox
        '
        Me.TolstolobikKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TolstolobikKsTextBox.Location = New System.Drawing.Point(539, 415)
        Me.TolstolobikKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TolstolobikKsTextBox.MaxLength = 5
        Me.TolstolobikKsTextBox.Name = "TolstolobikKsTextBox"
        Me.TolstolobikKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.TolstolobikKsTextBox.TabIndex = 82
        '
        'AmurKgTextBox
        '
        Me.AmurKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AmurKgTextBox.Location = New System.Drawing.Point(629, 387)
        Me.AmurKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AmurKgTextBox.MaxLength = 7
        Me.AmurKgTextBox.Name = "AmurKgTextBox"
        Me.AmurKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.AmurKgTextBox.TabIndex = 80
        '
        'AmurKsTextBox
        '
        Me.AmurKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AmurKsTextBox.Location = New System.Drawing.Point(539, 387)
        Me.AmurKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AmurKsTextBox.MaxLength = 5
        Me.AmurKsTextBox.Name = "AmurKsTextBox"
        Me.AmurKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.AmurKsTextBox.TabIndex = 79
        '
        'HlavatkaKgTextBox
        '
        Me.HlavatkaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HlavatkaKgTextBox.Location = New System.Drawing.Point(629, 359)
        Me.HlavatkaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HlavatkaKgTextBox.MaxLength = 7
        Me.HlavatkaKgTextBox.Name = "HlavatkaKgTextBox"
        Me.HlavatkaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.HlavatkaKgTextBox.TabIndex = 77
        '
        'HlavatkaKsTextBox
        '
        Me.HlavatkaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HlavatkaKsTextBox.Location = New System.Drawing.Point(539, 359)
        Me.HlavatkaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HlavatkaKsTextBox.MaxLength = 5
        Me.HlavatkaKsTextBox.Name = "HlavatkaKsTextBox"
        Me.HlavatkaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.HlavatkaKsTextBox.TabIndex = 76
        '
        'MarenaKgTextBox
        '
        Me.MarenaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarenaKgTextBox.Location = New System.Drawing.Point(629, 331)
        Me.MarenaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MarenaKgTextBox.MaxLength = 7
        Me.MarenaKgTextBox.Name = "MarenaKgTextBox"
        Me.MarenaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.MarenaKgTextBox.TabIndex = 74
        '
        'MarenaKsTextBox
        '
        Me.MarenaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MarenaKsTextBox.Location = New System.Drawing.Point(539, 331)
        Me.MarenaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MarenaKsTextBox.MaxLength = 5
        Me.MarenaKsTextBox.Name = "MarenaKsTextBox"
        Me.MarenaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.MarenaKsTextBox.TabIndex = 73
        '
        'BolenKgTextBox
        '
        Me.BolenKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BolenKgTextBox.Location = New System.Drawing.Point(629, 303)
        Me.BolenKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BolenKgTextBox.MaxLength = 7
        Me.BolenKgTextBox.Name = "BolenKgTextBox"
        Me.BolenKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.BolenKgTextBox.TabIndex = 71
        '
        'BolenKsTextBox
        '
        Me.BolenKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BolenKsTextBox.Location = New System.Drawing.Point(539, 303)
        Me.BolenKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BolenKsTextBox.MaxLength = 5
        Me.BolenKsTextBox.Name = "BolenKsTextBox"
        Me.BolenKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.BolenKsTextBox.TabIndex = 70
        '
        'CelkemKgLabel
        '
        Me.CelkemKgLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CelkemKgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemKgLabel.Location = New System.Drawing.Point(629, 557)
        Me.CelkemKgLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CelkemKgLabel.Name = "CelkemKgLabel"
        Me.CelkemKgLabel.Size = New System.Drawing.Size(120, 24)
        Me.CelkemKgLabel.TabIndex = 98
        Me.CelkemKgLabel.Text = "0,00"
        Me.CelkemKgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CelkemKsLabel
        '
        Me.CelkemKsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CelkemKsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CelkemKsLabel.Location = New System.Drawing.Point(539, 557)
        Me.CelkemKsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CelkemKsLabel.Name = "CelkemKsLabel"
        Me.CelkemKsLabel.Size = New System.Drawing.Size(82, 24)
        Me.CelkemKsLabel.TabIndex = 97
        Me.CelkemKsLabel.Text = "0"
        Me.CelkemKsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SivenKgTextBox
        '
        Me.SivenKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SivenKgTextBox.Location = New System.Drawing.Point(629, 275)
        Me.SivenKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SivenKgTextBox.MaxLength = 7
        Me.SivenKgTextBox.Name = "SivenKgTextBox"
        Me.SivenKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.SivenKgTextBox.TabIndex = 68
        '
        'SivenKsTextBox
        '
        Me.SivenKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SivenKsTextBox.Location = New System.Drawing.Point(539, 275)
        Me.SivenKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SivenKsTextBox.MaxLength = 5
        Me.SivenKsTextBox.Name = "SivenKsTextBox"
        Me.SivenKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.SivenKsTextBox.TabIndex = 67
        '
        'LipanKgTextBox
        '
        Me.LipanKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LipanKgTextBox.Location = New System.Drawing.Point(629, 247)
        Me.LipanKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LipanKgTextBox.MaxLength = 7
        Me.LipanKgTextBox.Name = "LipanKgTextBox"
        Me.LipanKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.LipanKgTextBox.TabIndex = 65
        '
        'LipanKsTextBox
        '
        Me.LipanKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LipanKsTextBox.Location = New System.Drawing.Point(539, 247)
        Me.LipanKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LipanKsTextBox.MaxLength = 5
        Me.LipanKsTextBox.Name = "LipanKsTextBox"
        Me.LipanKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.LipanKsTextBox.TabIndex = 64
        '
        'PDuhovyKgTextBox
        '
        Me.PDuhovyKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PDuhovyKgTextBox.Location = New System.Drawing.Point(629, 219)
        Me.PDuhovyKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PDuhovyKgTextBox.MaxLength = 7
        Me.PDuhovyKgTextBox.Name = "PDuhovyKgTextBox"
        Me.PDuhovyKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.PDuhovyKgTextBox.TabIndex = 62
        '
        'PDuhovyKsTextBox
        '
        Me.PDuhovyKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PDuhovyKsTextBox.Location = New System.Drawing.Point(539, 219)
        Me.PDuhovyKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PDuhovyKsTextBox.MaxLength = 5
        Me.PDuhovyKsTextBox.Name = "PDuhovyKsTextBox"
        Me.PDuhovyKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.PDuhovyKsTextBox.TabIndex = 61
        '
        'PObecnyKgTextBox
        '
        Me.PObecnyKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PObecnyKgTextBox.Location = New System.Drawing.Point(239, 555)
        Me.PObecnyKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PObecnyKgTextBox.MaxLength = 7
        Me.PObecnyKgTextBox.Name = "PObecnyKgTextBox"
        Me.PObecnyKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.PObecnyKgTextBox.TabIndex = 59
        '
        'PObecnyKsTextBox
        '
        Me.PObecnyKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PObecnyKsTextBox.Location = New System.Drawing.Point(149, 555)
        Me.PObecnyKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PObecnyKsTextBox.MaxLength = 5
        Me.PObecnyKsTextBox.Name = "PObecnyKsTextBox"
        Me.PObecnyKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.PObecnyKsTextBox.TabIndex = 58
        '
        'UhorKgTextBox
        '
        Me.UhorKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UhorKgTextBox.Location = New System.Drawing.Point(239, 527)
        Me.UhorKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UhorKgTextBox.MaxLength = 7
        Me.UhorKgTextBox.Name = "UhorKgTextBox"
        Me.UhorKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.UhorKgTextBox.TabIndex = 56
        '
        'UhorKsTextBox
        '
        Me.UhorKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UhorKsTextBox.Location = New System.Drawing.Point(149, 527)
        Me.UhorKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UhorKsTextBox.MaxLength = 5
        Me.UhorKsTextBox.Name = "UhorKsTextBox"
        Me.UhorKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.UhorKsTextBox.TabIndex = 55
        '
        'SumecKsTextBox
        '
        Me.SumecKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SumecKsTextBox.Location = New System.Drawing.Point(149, 499)
        Me.SumecKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SumecKsTextBox.MaxLength = 5
        Me.SumecKsTextBox.Name = "SumecKsTextBox"
        Me.SumecKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.SumecKsTextBox.TabIndex = 52
        '
        'CandatKgTextBox
        '
        Me.CandatKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CandatKgTextBox.Location = New System.Drawing.Point(239, 471)
        Me.CandatKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CandatKgTextBox.MaxLength = 7
        Me.CandatKgTextBox.Name = "CandatKgTextBox"
        Me.CandatKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.CandatKgTextBox.TabIndex = 50
        '
        'CandatKsTextBox
        '
        Me.CandatKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CandatKsTextBox.Location = New System.Drawing.Point(149, 471)
        Me.CandatKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CandatKsTextBox.MaxLength = 5
        Me.CandatKsTextBox.Name = "CandatKsTextBox"
        Me.CandatKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.CandatKsTextBox.TabIndex = 49
        '
        'StikaKgTextBox
        '
        Me.StikaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StikaKgTextBox.Location = New System.Drawing.Point(239, 443)
        Me.StikaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StikaKgTextBox.MaxLength = 7
        Me.StikaKgTextBox.Name = "StikaKgTextBox"
        Me.StikaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.StikaKgTextBox.TabIndex = 47
        '
        'StikaKsTextBox
        '
        Me.StikaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StikaKsTextBox.Location = New System.Drawing.Point(149, 443)
        Me.StikaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StikaKsTextBox.MaxLength = 5
        Me.StikaKsTextBox.Name = "StikaKsTextBox"
        Me.StikaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.StikaKsTextBox.TabIndex = 46
        '
        'PodoustevKgTextBox
        '
        Me.PodoustevKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodoustevKgTextBox.Location = New System.Drawing.Point(239, 415)
        Me.PodoustevKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PodoustevKgTextBox.MaxLength = 7
        Me.PodoustevKgTextBox.Name = "PodoustevKgTextBox"
        Me.PodoustevKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.PodoustevKgTextBox.TabIndex = 44
        '
        'PodoustevKsTextBox
        '
        Me.PodoustevKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodoustevKsTextBox.Location = New System.Drawing.Point(149, 415)
        Me.PodoustevKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PodoustevKsTextBox.MaxLength = 5
        Me.PodoustevKsTextBox.Name = "PodoustevKsTextBox"
        Me.PodoustevKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.PodoustevKsTextBox.TabIndex = 43
        '
        'OstroretkaKgTextBox
        '
        Me.OstroretkaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstroretkaKgTextBox.Location = New System.Drawing.Point(239, 387)
        Me.OstroretkaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstroretkaKgTextBox.MaxLength = 7
        Me.OstroretkaKgTextBox.Name = "OstroretkaKgTextBox"
        Me.OstroretkaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.OstroretkaKgTextBox.TabIndex = 41
        '
        'OstroretkaKsTextBox
        '
        Me.OstroretkaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstroretkaKsTextBox.Location = New System.Drawing.Point(149, 387)
        Me.OstroretkaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OstroretkaKsTextBox.MaxLength = 5
        Me.OstroretkaKsTextBox.Name = "OstroretkaKsTextBox"
        Me.OstroretkaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.OstroretkaKsTextBox.TabIndex = 40
        '
        'ParmaKgTextBox
        '
        Me.ParmaKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ParmaKgTextBox.Location = New System.Drawing.Point(239, 359)
        Me.ParmaKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ParmaKgTextBox.MaxLength = 7
        Me.ParmaKgTextBox.Name = "ParmaKgTextBox"
        Me.ParmaKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.ParmaKgTextBox.TabIndex = 38
        '
        'ParmaKsTextBox
        '
        Me.ParmaKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ParmaKsTextBox.Location = New System.Drawing.Point(149, 359)
        Me.ParmaKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ParmaKsTextBox.MaxLength = 5
        Me.ParmaKsTextBox.Name = "ParmaKsTextBox"
        Me.ParmaKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.ParmaKsTextBox.TabIndex = 37
        '
        'OkounKgTextBox
        '
        Me.OkounKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkounKgTextBox.Location = New System.Drawing.Point(239, 331)
        Me.OkounKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OkounKgTextBox.MaxLength = 7
        Me.OkounKgTextBox.Name = "OkounKgTextBox"
        Me.OkounKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.OkounKgTextBox.TabIndex = 35
        '
        'OkounKsTextBox
        '
        Me.OkounKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkounKsTextBox.Location = New System.Drawing.Point(149, 331)
        Me.OkounKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OkounKsTextBox.MaxLength = 5
        Me.OkounKsTextBox.Name = "OkounKsTextBox"
        Me.OkounKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.OkounKsTextBox.TabIndex = 34
        '
        'TloustKgTextBox
        '
        Me.TloustKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TloustKgTextBox.Location = New System.Drawing.Point(239, 303)
        Me.TloustKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TloustKgTextBox.MaxLength = 7
        Me.TloustKgTextBox.Name = "TloustKgTextBox"
        Me.TloustKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.TloustKgTextBox.TabIndex = 32
        '
        'TloustKsTextBox
        '
        Me.TloustKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TloustKsTextBox.Location = New System.Drawing.Point(149, 303)
        Me.TloustKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TloustKsTextBox.MaxLength = 5
        Me.TloustKsTextBox.Name = "TloustKsTextBox"
        Me.TloustKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.TloustKsTextBox.TabIndex = 31
        '
        'CejnKgTextBox
        '
        Me.CejnKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CejnKgTextBox.Location = New System.Drawing.Point(239, 275)
        Me.CejnKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CejnKgTextBox.MaxLength = 7
        Me.CejnKgTextBox.Name = "CejnKgTextBox"
        Me.CejnKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.CejnKgTextBox.TabIndex = 29
        '
        'CejnKsTextBox
        '
        Me.CejnKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CejnKsTextBox.Location = New System.Drawing.Point(149, 275)
        Me.CejnKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CejnKsTextBox.MaxLength = 5
        Me.CejnKsTextBox.Name = "CejnKsTextBox"
        Me.CejnKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.CejnKsTextBox.TabIndex = 28
        '
        'LinKgTextBox
        '
        Me.LinKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinKgTextBox.Location = New System.Drawing.Point(239, 247)
        Me.LinKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LinKgTextBox.MaxLength = 7
        Me.LinKgTextBox.Name = "LinKgTextBox"
        Me.LinKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.LinKgTextBox.TabIndex = 26
        '
        'LinKsTextBox
        '
        Me.LinKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinKsTextBox.Location = New System.Drawing.Point(149, 247)
        Me.LinKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LinKsTextBox.MaxLength = 5
        Me.LinKsTextBox.Name = "LinKsTextBox"
        Me.LinKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.LinKsTextBox.TabIndex = 25
        '
        'KaprKgTextBox
        '
        Me.KaprKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KaprKgTextBox.Location = New System.Drawing.Point(239, 219)
        Me.KaprKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KaprKgTextBox.MaxLength = 7
        Me.KaprKgTextBox.Name = "KaprKgTextBox"
        Me.KaprKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.KaprKgTextBox.TabIndex = 23
        '
        'KaprKsTextBox
        '
        Me.KaprKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KaprKsTextBox.Location = New System.Drawing.Point(149, 219)
        Me.KaprKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KaprKsTextBox.MaxLength = 5
        Me.KaprKsTextBox.Name = "KaprKsTextBox"
        Me.KaprKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.KaprKsTextBox.TabIndex = 22
        '
        'Kupon_PovolenkyTextBox
        '
        Me.Kupon_PovolenkyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Kupon_PovolenkyTextBox.Location = New System.Drawing.Point(18, 45)
        Me.Kupon_PovolenkyTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Kupon_PovolenkyTextBox.MaxLength = 12
        Me.Kupon_PovolenkyTextBox.Name = "Kupon_PovolenkyTextBox"
        Me.Kupon_PovolenkyTextBox.Size = New System.Drawing.Size(180, 26)
        Me.Kupon_PovolenkyTextBox.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UložitToolStripMenuItem, Me.ToolStripMenuItem1, Me.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1, Me.UložitADalšíVýkazBezRS, Me.PrázdnýVýkazToolStripMenuItem, Me.ZavřítToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(764, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'UložitToolStripMenuItem
        '
        Me.UložitToolStripMenuItem.Name = "UložitToolStripMenuItem"
        Me.UložitToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.UložitToolStripMenuItem.Size = New System.Drawing.Size(112, 19)
        Me.UložitToolStripMenuItem.Text = "Uložit a zavřít (F2)"
        Me.UložitToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(155, 19)
        Me.ToolStripMenuItem1.Text = "Uložit a další z výkazu (F3)"
        Me.ToolStripMenuItem1.Visible = False
        '
        'UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1
        '
        Me.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Name = "UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1"
        Me.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Size = New System.Drawing.Size(140, 19)
        Me.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Text = "Uložit a další výkaz (F4)"
        Me.UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Visible = False
        '
        'UložitADalšíVýkazBezRS
        '
        Me.UložitADalšíVýkazBezRS.Name = "UložitADalšíVýkazBezRS"
        Me.UložitADalšíVýkazBezRS.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.UložitADalšíVýkazBezRS.Size = New System.Drawing.Size(177, 19)
        Me.UložitADalšíVýkazBezRS.Text = "Uložit a další výkaz bez RS (F5)"
        Me.UložitADalšíVýkazBezRS.Visible = False
        '
        'PrázdnýVýkazToolStripMenuItem
        '
        Me.PrázdnýVýkazToolStripMenuItem.Name = "PrázdnýVýkazToolStripMenuItem"
        Me.PrázdnýVýkazToolStripMenuItem.Size = New System.Drawing.Size(93, 19)
        Me.PrázdnýVýkazToolStripMenuItem.Text = "Prázdný výkaz"
        '
        'ZavřítToolStripMenuItem
        '
        Me.ZavřítToolStripMenuItem.Name = "ZavřítToolStripMenuItem"
        Me.ZavřítToolStripMenuItem.Size = New System.Drawing.Size(49, 19)
        Me.ZavřítToolStripMenuItem.Text = "Zavřít"
        '
        'JesenKgTextBox
        '
        Me.JesenKgTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.JesenKgTextBox.Location = New System.Drawing.Point(629, 499)
        Me.JesenKgTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JesenKgTextBox.MaxLength = 7
        Me.JesenKgTextBox.Name = "JesenKgTextBox"
        Me.JesenKgTextBox.Size = New System.Drawing.Size(120, 26)
        Me.JesenKgTextBox.TabIndex = 92
        '
        'JesenKsTextBox
        '
        Me.JesenKsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.JesenKsTextBox.Location = New System.Drawing.Point(539, 499)
        Me.JesenKsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JesenKsTextBox.MaxLength = 5
        Me.JesenKsTextBox.Name = "JesenKsTextBox"
        Me.JesenKsTextBox.Size = New System.Drawing.Size(82, 26)
        Me.JesenKsTextBox.TabIndex = 91
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelKupon)
        Me.GroupBox1.Controls.Add(Me.LabelDrzitel)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Kupon_PovolenkyLabel)
        Me.GroupBox1.Controls.Add(Me.Kupon_PovolenkyTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(732, 86)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Povolenka "
        '
        'LabelKupon
        '
        Me.LabelKupon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKupon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKupon.Location = New System.Drawing.Point(18, 45)
        Me.LabelKupon.Name = "LabelKupon"
        Me.LabelKupon.Size = New System.Drawing.Size(180, 29)
        Me.LabelKupon.TabIndex = 3
        Me.LabelKupon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDrzitel
        '
        Me.LabelDrzitel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDrzitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDrzitel.Location = New System.Drawing.Point(273, 19)
        Me.LabelDrzitel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelDrzitel.Name = "LabelDrzitel"
        Me.LabelDrzitel.Size = New System.Drawing.Size(452, 60)
        Me.LabelDrzitel.TabIndex = 5
        Me.LabelDrzitel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(199, 19)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 22)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Držitel"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.LabelRevir)
        Me.GroupBox2.Controls.Add(Me.PodrevirLabel)
        Me.GroupBox2.Controls.Add(Me.PodrevirTextBox)
        Me.GroupBox2.Controls.Add(Me.RevirLabel)
        Me.GroupBox2.Controls.Add(Me.RevirTextBox)
        Me.GroupBox2.Controls.Add(Me.DochazkyLabel)
        Me.GroupBox2.Controls.Add(Me.DochazkyTextBox)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(20, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(730, 56)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Revír, podrevír a docházky"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(562, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 28)
        Me.Button1.TabIndex = 12
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LabelRevir
        '
        Me.LabelRevir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRevir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevir.Location = New System.Drawing.Point(171, 24)
        Me.LabelRevir.Name = "LabelRevir"
        Me.LabelRevir.Size = New System.Drawing.Size(256, 23)
        Me.LabelRevir.TabIndex = 9
        '
        'PodrevirLabel
        '
        Me.PodrevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodrevirLabel.Location = New System.Drawing.Point(432, 23)
        Me.PodrevirLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PodrevirLabel.Name = "PodrevirLabel"
        Me.PodrevirLabel.Size = New System.Drawing.Size(95, 23)
        Me.PodrevirLabel.TabIndex = 10
        Me.PodrevirLabel.Text = "Č. podrevíru"
        '
        'PodrevirTextBox
        '
        Me.PodrevirTextBox.BackColor = System.Drawing.Color.Red
        Me.PodrevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodrevirTextBox.Location = New System.Drawing.Point(529, 23)
        Me.PodrevirTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PodrevirTextBox.MaxLength = 2
        Me.PodrevirTextBox.Name = "PodrevirTextBox"
        Me.PodrevirTextBox.Size = New System.Drawing.Size(29, 26)
        Me.PodrevirTextBox.TabIndex = 11
        Me.PodrevirTextBox.Text = "0"
        '
        'RevirLabel
        '
        Me.RevirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirLabel.Location = New System.Drawing.Point(8, 23)
        Me.RevirLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RevirLabel.Name = "RevirLabel"
        Me.RevirLabel.Size = New System.Drawing.Size(88, 26)
        Me.RevirLabel.TabIndex = 7
        Me.RevirLabel.Text = "Číslo revíru"
        '
        'RevirTextBox
        '
        Me.RevirTextBox.BackColor = System.Drawing.Color.Red
        Me.RevirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RevirTextBox.Location = New System.Drawing.Point(100, 22)
        Me.RevirTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RevirTextBox.MaxLength = 6
        Me.RevirTextBox.Name = "RevirTextBox"
        Me.RevirTextBox.Size = New System.Drawing.Size(66, 26)
        Me.RevirTextBox.TabIndex = 8
        '
        'DochazkyLabel
        '
        Me.DochazkyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DochazkyLabel.Location = New System.Drawing.Point(589, 22)
        Me.DochazkyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DochazkyLabel.Name = "DochazkyLabel"
        Me.DochazkyLabel.Size = New System.Drawing.Size(83, 26)
        Me.DochazkyLabel.TabIndex = 13
        Me.DochazkyLabel.Text = "Docházky"
        '
        'DochazkyTextBox
        '
        Me.DochazkyTextBox.BackColor = System.Drawing.Color.Red
        Me.DochazkyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DochazkyTextBox.Location = New System.Drawing.Point(673, 23)
        Me.DochazkyTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DochazkyTextBox.MaxLength = 4
        Me.DochazkyTextBox.Name = "DochazkyTextBox"
        Me.DochazkyTextBox.Size = New System.Drawing.Size(46, 26)
        Me.DochazkyTextBox.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(409, 557)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(123, 24)
        Me.Label16.TabIndex = 96
        Me.Label16.Text = "CELKEM"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(19, 559)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 24)
        Me.Label17.TabIndex = 57
        Me.Label17.Text = "pstruh obecný"
        '
        'NoveUlovky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(764, 590)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.JesenKgTextBox)
        Me.Controls.Add(Me.JesenKsTextBox)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.SumecKgTextBox)
        Me.Controls.Add(Me.OstatniKgTextBox)
        Me.Controls.Add(Me.OstatniKsTextBox)
        Me.Controls.Add(Me.MnikKgTextBox)
        Me.Controls.Add(Me.MnikKsTextBox)
        Me.Controls.Add(Me.KarasKgTextBox)
        Me.Controls.Add(Me.KarasKsTextBox)
        Me.Controls.Add(Me.TolstolobikKgTextBox)
        Me.Controls.Add(Me.TolstolobikKsTextBox)
        Me.Controls.Add(Me.AmurKgTextBox)
        Me.Controls.Add(Me.AmurKsTextBox)
        Me.Controls.Add(Me.HlavatkaKgTextBox)
        Me.Controls.Add(Me.HlavatkaKsTextBox)
        Me.Controls.Add(Me.MarenaKgTextBox)
        Me.Controls.Add(Me.MarenaKsTextBox)
        Me.Controls.Add(Me.BolenKgTextBox)
        Me.Controls.Add(Me.BolenKsTextBox)
        Me.Controls.Add(Me.CelkemKgLabel)
        Me.Controls.Add(Me.CelkemKsLabel)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.SivenKgTextBox)
        Me.Controls.Add(Me.SivenKsTextBox)
        Me.Controls.Add(Me.LipanKgTextBox)
        Me.Controls.Add(Me.LipanKsTextBox)
        Me.Controls.Add(Me.PDuhovyKgTextBox)
        Me.Controls.Add(Me.PDuhovyKsTextBox)
        Me.Controls.Add(Me.PObecnyKgTextBox)
        Me.Controls.Add(Me.PObecnyKsTextBox)
        Me.Controls.Add(Me.UhorKgTextBox)
        Me.Controls.Add(Me.UhorKsTextBox)
        Me.Controls.Add(Me.SumecKsTextBox)
        Me.Controls.Add(Me.CandatKgTextBox)
        Me.Controls.Add(Me.CandatKsTextBox)
        Me.Controls.Add(Me.StikaKgTextBox)
        Me.Controls.Add(Me.StikaKsTextBox)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PodoustevKgTextBox)
        Me.Controls.Add(Me.PodoustevKsTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.OstroretkaKgTextBox)
        Me.Controls.Add(Me.OstroretkaKsTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ParmaKgTextBox)
        Me.Controls.Add(Me.ParmaKsTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.OkounKgTextBox)
        Me.Controls.Add(Me.OkounKsTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TloustKgTextBox)
        Me.Controls.Add(Me.TloustKsTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CejnKgTextBox)
        Me.Controls.Add(Me.CejnKsTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LinKgTextBox)
        Me.Controls.Add(Me.LinKsTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.KaprKgTextBox)
        Me.Controls.Add(Me.KaprKsTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "NoveUlovky"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nový záznam úlovků"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
