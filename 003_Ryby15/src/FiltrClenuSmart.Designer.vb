<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrClenuSmart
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
        Me.ComboSkupina = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonCisloLegitimace = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPrijmeni = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxVekovaSkupinaDuchodci = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVekovaSkupinaDospeli = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVekovaSkupinaDorost = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVekovaSkupinaDeti = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxBrigadniOmezeniOsvobozen = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniDite = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniZTP = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniFunkcionar = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniDuchodce = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniInvalida = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniZena = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniSponzor = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniZadne = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonPohlaviZeny = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPohlaviMuzi = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPohlaviVsichni = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxZnacka = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxPlatceBrigad = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSkupina = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxStavClenstviCestne = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviUkoncil = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviPrestoupil = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviPrispiva = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviVyloucen = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviClen = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniDorost = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboSkupina
        '
        Me.ComboSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSkupina.FormattingEnabled = True
        Me.ComboSkupina.ItemHeight = 20
        Me.ComboSkupina.Location = New System.Drawing.Point(98, 16)
        Me.ComboSkupina.Name = "ComboSkupina"
        Me.ComboSkupina.Size = New System.Drawing.Size(236, 28)
        Me.ComboSkupina.TabIndex = 20
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(13, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(149, 29)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(538, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(149, 29)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonCisloLegitimace)
        Me.GroupBox1.Controls.Add(Me.RadioButtonPrijmeni)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(362, 227)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 48)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Seřadit podle "
        '
        'RadioButtonCisloLegitimace
        '
        Me.RadioButtonCisloLegitimace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonCisloLegitimace.Location = New System.Drawing.Point(170, 20)
        Me.RadioButtonCisloLegitimace.Name = "RadioButtonCisloLegitimace"
        Me.RadioButtonCisloLegitimace.Size = New System.Drawing.Size(133, 25)
        Me.RadioButtonCisloLegitimace.TabIndex = 36
        Me.RadioButtonCisloLegitimace.Text = "čísel legitimací"
        Me.RadioButtonCisloLegitimace.UseVisualStyleBackColor = True
        '
        'RadioButtonPrijmeni
        '
        Me.RadioButtonPrijmeni.Checked = True
        Me.RadioButtonPrijmeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPrijmeni.Location = New System.Drawing.Point(17, 20)
        Me.RadioButtonPrijmeni.Name = "RadioButtonPrijmeni"
        Me.RadioButtonPrijmeni.Size = New System.Drawing.Size(133, 25)
        Me.RadioButtonPrijmeni.TabIndex = 35
        Me.RadioButtonPrijmeni.TabStop = True
        Me.RadioButtonPrijmeni.Text = "příjmení"
        Me.RadioButtonPrijmeni.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxVekovaSkupinaDuchodci)
        Me.GroupBox2.Controls.Add(Me.CheckBoxVekovaSkupinaDospeli)
        Me.GroupBox2.Controls.Add(Me.CheckBoxVekovaSkupinaDorost)
        Me.GroupBox2.Controls.Add(Me.CheckBoxVekovaSkupinaDeti)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(13, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(674, 48)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Věková skupina"
        '
        'CheckBoxVekovaSkupinaDuchodci
        '
        Me.CheckBoxVekovaSkupinaDuchodci.Checked = True
        Me.CheckBoxVekovaSkupinaDuchodci.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVekovaSkupinaDuchodci.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVekovaSkupinaDuchodci.Location = New System.Drawing.Point(410, 20)
        Me.CheckBoxVekovaSkupinaDuchodci.Name = "CheckBoxVekovaSkupinaDuchodci"
        Me.CheckBoxVekovaSkupinaDuchodci.Size = New System.Drawing.Size(122, 24)
        Me.CheckBoxVekovaSkupinaDuchodci.TabIndex = 4
        Me.CheckBoxVekovaSkupinaDuchodci.Text = "důchodci"
        Me.CheckBoxVekovaSkupinaDuchodci.UseVisualStyleBackColor = True
        '
        'CheckBoxVekovaSkupinaDospeli
        '
        Me.CheckBoxVekovaSkupinaDospeli.Checked = True
        Me.CheckBoxVekovaSkupinaDospeli.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVekovaSkupinaDospeli.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVekovaSkupinaDospeli.Location = New System.Drawing.Point(280, 20)
        Me.CheckBoxVekovaSkupinaDospeli.Name = "CheckBoxVekovaSkupinaDospeli"
        Me.CheckBoxVekovaSkupinaDospeli.Size = New System.Drawing.Size(122, 24)
        Me.CheckBoxVekovaSkupinaDospeli.TabIndex = 3
        Me.CheckBoxVekovaSkupinaDospeli.Text = "dospělí"
        Me.CheckBoxVekovaSkupinaDospeli.UseVisualStyleBackColor = True
        '
        'CheckBoxVekovaSkupinaDorost
        '
        Me.CheckBoxVekovaSkupinaDorost.Checked = True
        Me.CheckBoxVekovaSkupinaDorost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVekovaSkupinaDorost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVekovaSkupinaDorost.Location = New System.Drawing.Point(150, 20)
        Me.CheckBoxVekovaSkupinaDorost.Name = "CheckBoxVekovaSkupinaDorost"
        Me.CheckBoxVekovaSkupinaDorost.Size = New System.Drawing.Size(122, 24)
        Me.CheckBoxVekovaSkupinaDorost.TabIndex = 2
        Me.CheckBoxVekovaSkupinaDorost.Text = "dorost"
        Me.CheckBoxVekovaSkupinaDorost.UseVisualStyleBackColor = True
        '
        'CheckBoxVekovaSkupinaDeti
        '
        Me.CheckBoxVekovaSkupinaDeti.Checked = True
        Me.CheckBoxVekovaSkupinaDeti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVekovaSkupinaDeti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVekovaSkupinaDeti.Location = New System.Drawing.Point(20, 20)
        Me.CheckBoxVekovaSkupinaDeti.Name = "CheckBoxVekovaSkupinaDeti"
        Me.CheckBoxVekovaSkupinaDeti.Size = New System.Drawing.Size(122, 24)
        Me.CheckBoxVekovaSkupinaDeti.TabIndex = 1
        Me.CheckBoxVekovaSkupinaDeti.Text = "děti"
        Me.CheckBoxVekovaSkupinaDeti.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniDorost)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniOsvobozen)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniDite)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniZTP)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniFunkcionar)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniDuchodce)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniInvalida)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniZena)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniSponzor)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBrigadniOmezeniZadne)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 55)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(675, 69)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Brigádní omezení"
        '
        'CheckBoxBrigadniOmezeniOsvobozen
        '
        Me.CheckBoxBrigadniOmezeniOsvobozen.Checked = True
        Me.CheckBoxBrigadniOmezeniOsvobozen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniOsvobozen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniOsvobozen.Location = New System.Drawing.Point(540, 42)
        Me.CheckBoxBrigadniOmezeniOsvobozen.Name = "CheckBoxBrigadniOmezeniOsvobozen"
        Me.CheckBoxBrigadniOmezeniOsvobozen.Size = New System.Drawing.Size(107, 23)
        Me.CheckBoxBrigadniOmezeniOsvobozen.TabIndex = 15
        Me.CheckBoxBrigadniOmezeniOsvobozen.Text = "osvobozen"
        Me.CheckBoxBrigadniOmezeniOsvobozen.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniDite
        '
        Me.CheckBoxBrigadniOmezeniDite.Checked = True
        Me.CheckBoxBrigadniOmezeniDite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniDite.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniDite.Location = New System.Drawing.Point(410, 42)
        Me.CheckBoxBrigadniOmezeniDite.Name = "CheckBoxBrigadniOmezeniDite"
        Me.CheckBoxBrigadniOmezeniDite.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniDite.TabIndex = 13
        Me.CheckBoxBrigadniOmezeniDite.Text = "dítě"
        Me.CheckBoxBrigadniOmezeniDite.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniZTP
        '
        Me.CheckBoxBrigadniOmezeniZTP.Checked = True
        Me.CheckBoxBrigadniOmezeniZTP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniZTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniZTP.Location = New System.Drawing.Point(280, 20)
        Me.CheckBoxBrigadniOmezeniZTP.Name = "CheckBoxBrigadniOmezeniZTP"
        Me.CheckBoxBrigadniOmezeniZTP.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniZTP.TabIndex = 10
        Me.CheckBoxBrigadniOmezeniZTP.Text = "ZTP"
        Me.CheckBoxBrigadniOmezeniZTP.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniFunkcionar
        '
        Me.CheckBoxBrigadniOmezeniFunkcionar.Checked = True
        Me.CheckBoxBrigadniOmezeniFunkcionar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniFunkcionar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniFunkcionar.Location = New System.Drawing.Point(20, 42)
        Me.CheckBoxBrigadniOmezeniFunkcionar.Name = "CheckBoxBrigadniOmezeniFunkcionar"
        Me.CheckBoxBrigadniOmezeniFunkcionar.Size = New System.Drawing.Size(107, 23)
        Me.CheckBoxBrigadniOmezeniFunkcionar.TabIndex = 7
        Me.CheckBoxBrigadniOmezeniFunkcionar.Text = "funkcionář"
        Me.CheckBoxBrigadniOmezeniFunkcionar.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniDuchodce
        '
        Me.CheckBoxBrigadniOmezeniDuchodce.Checked = True
        Me.CheckBoxBrigadniOmezeniDuchodce.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniDuchodce.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniDuchodce.Location = New System.Drawing.Point(410, 20)
        Me.CheckBoxBrigadniOmezeniDuchodce.Name = "CheckBoxBrigadniOmezeniDuchodce"
        Me.CheckBoxBrigadniOmezeniDuchodce.Size = New System.Drawing.Size(107, 23)
        Me.CheckBoxBrigadniOmezeniDuchodce.TabIndex = 12
        Me.CheckBoxBrigadniOmezeniDuchodce.Text = "důchodce"
        Me.CheckBoxBrigadniOmezeniDuchodce.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniInvalida
        '
        Me.CheckBoxBrigadniOmezeniInvalida.Checked = True
        Me.CheckBoxBrigadniOmezeniInvalida.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniInvalida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniInvalida.Location = New System.Drawing.Point(150, 20)
        Me.CheckBoxBrigadniOmezeniInvalida.Name = "CheckBoxBrigadniOmezeniInvalida"
        Me.CheckBoxBrigadniOmezeniInvalida.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniInvalida.TabIndex = 8
        Me.CheckBoxBrigadniOmezeniInvalida.Text = "invalida"
        Me.CheckBoxBrigadniOmezeniInvalida.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniZena
        '
        Me.CheckBoxBrigadniOmezeniZena.Checked = True
        Me.CheckBoxBrigadniOmezeniZena.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniZena.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniZena.Location = New System.Drawing.Point(280, 42)
        Me.CheckBoxBrigadniOmezeniZena.Name = "CheckBoxBrigadniOmezeniZena"
        Me.CheckBoxBrigadniOmezeniZena.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniZena.TabIndex = 11
        Me.CheckBoxBrigadniOmezeniZena.Text = "žena"
        Me.CheckBoxBrigadniOmezeniZena.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniSponzor
        '
        Me.CheckBoxBrigadniOmezeniSponzor.Checked = True
        Me.CheckBoxBrigadniOmezeniSponzor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniSponzor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniSponzor.Location = New System.Drawing.Point(150, 42)
        Me.CheckBoxBrigadniOmezeniSponzor.Name = "CheckBoxBrigadniOmezeniSponzor"
        Me.CheckBoxBrigadniOmezeniSponzor.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniSponzor.TabIndex = 9
        Me.CheckBoxBrigadniOmezeniSponzor.Text = "sponzor"
        Me.CheckBoxBrigadniOmezeniSponzor.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniZadne
        '
        Me.CheckBoxBrigadniOmezeniZadne.Checked = True
        Me.CheckBoxBrigadniOmezeniZadne.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniZadne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniZadne.Location = New System.Drawing.Point(20, 20)
        Me.CheckBoxBrigadniOmezeniZadne.Name = "CheckBoxBrigadniOmezeniZadne"
        Me.CheckBoxBrigadniOmezeniZadne.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniZadne.TabIndex = 6
        Me.CheckBoxBrigadniOmezeniZadne.Text = "žádné"
        Me.CheckBoxBrigadniOmezeniZadne.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonPohlaviZeny)
        Me.GroupBox3.Controls.Add(Me.RadioButtonPohlaviMuzi)
        Me.GroupBox3.Controls.Add(Me.RadioButtonPohlaviVsichni)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(13, 226)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(344, 48)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pohlaví"
        '
        'RadioButtonPohlaviZeny
        '
        Me.RadioButtonPohlaviZeny.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPohlaviZeny.Location = New System.Drawing.Point(239, 20)
        Me.RadioButtonPohlaviZeny.Name = "RadioButtonPohlaviZeny"
        Me.RadioButtonPohlaviZeny.Size = New System.Drawing.Size(89, 24)
        Me.RadioButtonPohlaviZeny.TabIndex = 33
        Me.RadioButtonPohlaviZeny.Text = "jen ženy"
        Me.RadioButtonPohlaviZeny.UseVisualStyleBackColor = True
        '
        'RadioButtonPohlaviMuzi
        '
        Me.RadioButtonPohlaviMuzi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPohlaviMuzi.Location = New System.Drawing.Point(129, 20)
        Me.RadioButtonPohlaviMuzi.Name = "RadioButtonPohlaviMuzi"
        Me.RadioButtonPohlaviMuzi.Size = New System.Drawing.Size(107, 24)
        Me.RadioButtonPohlaviMuzi.TabIndex = 32
        Me.RadioButtonPohlaviMuzi.Text = "jen muži"
        Me.RadioButtonPohlaviMuzi.UseVisualStyleBackColor = True
        '
        'RadioButtonPohlaviVsichni
        '
        Me.RadioButtonPohlaviVsichni.Checked = True
        Me.RadioButtonPohlaviVsichni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPohlaviVsichni.Location = New System.Drawing.Point(21, 20)
        Me.RadioButtonPohlaviVsichni.Name = "RadioButtonPohlaviVsichni"
        Me.RadioButtonPohlaviVsichni.Size = New System.Drawing.Size(107, 24)
        Me.RadioButtonPohlaviVsichni.TabIndex = 31
        Me.RadioButtonPohlaviVsichni.TabStop = True
        Me.RadioButtonPohlaviVsichni.Text = "všichni"
        Me.RadioButtonPohlaviVsichni.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBoxZnacka)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(527, 126)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(160, 48)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Označené karty "
        '
        'CheckBoxZnacka
        '
        Me.CheckBoxZnacka.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxZnacka.Location = New System.Drawing.Point(15, 19)
        Me.CheckBoxZnacka.Name = "CheckBoxZnacka"
        Me.CheckBoxZnacka.Size = New System.Drawing.Size(123, 25)
        Me.CheckBoxZnacka.TabIndex = 22
        Me.CheckBoxZnacka.Text = "jen označené"
        Me.CheckBoxZnacka.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBoxPlatceBrigad)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(13, 126)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(142, 48)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Plátci brigád"
        '
        'CheckBoxPlatceBrigad
        '
        Me.CheckBoxPlatceBrigad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxPlatceBrigad.Location = New System.Drawing.Point(21, 19)
        Me.CheckBoxPlatceBrigad.Name = "CheckBoxPlatceBrigad"
        Me.CheckBoxPlatceBrigad.Size = New System.Drawing.Size(99, 25)
        Me.CheckBoxPlatceBrigad.TabIndex = 17
        Me.CheckBoxPlatceBrigad.Text = "jen plátci"
        Me.CheckBoxPlatceBrigad.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBoxSkupina)
        Me.GroupBox7.Controls.Add(Me.ComboSkupina)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(167, 126)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(351, 48)
        Me.GroupBox7.TabIndex = 18
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " Skupina členů"
        '
        'CheckBoxSkupina
        '
        Me.CheckBoxSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxSkupina.Location = New System.Drawing.Point(12, 18)
        Me.CheckBoxSkupina.Name = "CheckBoxSkupina"
        Me.CheckBoxSkupina.Size = New System.Drawing.Size(79, 25)
        Me.CheckBoxSkupina.TabIndex = 19
        Me.CheckBoxSkupina.Text = "pouze"
        Me.CheckBoxSkupina.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBoxStavClenstviCestne)
        Me.GroupBox8.Controls.Add(Me.CheckBoxStavClenstviUkoncil)
        Me.GroupBox8.Controls.Add(Me.CheckBoxStavClenstviPrestoupil)
        Me.GroupBox8.Controls.Add(Me.CheckBoxStavClenstviPrispiva)
        Me.GroupBox8.Controls.Add(Me.CheckBoxStavClenstviVyloucen)
        Me.GroupBox8.Controls.Add(Me.CheckBoxStavClenstviClen)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(12, 177)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(675, 48)
        Me.GroupBox8.TabIndex = 23
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Stav členství "
        '
        'CheckBoxStavClenstviCestne
        '
        Me.CheckBoxStavClenstviCestne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviCestne.Location = New System.Drawing.Point(460, 20)
        Me.CheckBoxStavClenstviCestne.Name = "CheckBoxStavClenstviCestne"
        Me.CheckBoxStavClenstviCestne.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxStavClenstviCestne.TabIndex = 28
        Me.CheckBoxStavClenstviCestne.Text = "čestné"
        Me.CheckBoxStavClenstviCestne.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviUkoncil
        '
        Me.CheckBoxStavClenstviUkoncil.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviUkoncil.Location = New System.Drawing.Point(350, 20)
        Me.CheckBoxStavClenstviUkoncil.Name = "CheckBoxStavClenstviUkoncil"
        Me.CheckBoxStavClenstviUkoncil.Size = New System.Drawing.Size(107, 23)
        Me.CheckBoxStavClenstviUkoncil.TabIndex = 27
        Me.CheckBoxStavClenstviUkoncil.Text = "ukončeno"
        Me.CheckBoxStavClenstviUkoncil.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviPrestoupil
        '
        Me.CheckBoxStavClenstviPrestoupil.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviPrestoupil.Location = New System.Drawing.Point(130, 20)
        Me.CheckBoxStavClenstviPrestoupil.Name = "CheckBoxStavClenstviPrestoupil"
        Me.CheckBoxStavClenstviPrestoupil.Size = New System.Drawing.Size(97, 23)
        Me.CheckBoxStavClenstviPrestoupil.TabIndex = 25
        Me.CheckBoxStavClenstviPrestoupil.Text = "přestoupil"
        Me.CheckBoxStavClenstviPrestoupil.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviPrispiva
        '
        Me.CheckBoxStavClenstviPrispiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviPrispiva.Location = New System.Drawing.Point(240, 20)
        Me.CheckBoxStavClenstviPrispiva.Name = "CheckBoxStavClenstviPrispiva"
        Me.CheckBoxStavClenstviPrispiva.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxStavClenstviPrispiva.TabIndex = 26
        Me.CheckBoxStavClenstviPrispiva.Text = "přispívá"
        Me.CheckBoxStavClenstviPrispiva.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviVyloucen
        '
        Me.CheckBoxStavClenstviVyloucen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviVyloucen.Location = New System.Drawing.Point(570, 20)
        Me.CheckBoxStavClenstviVyloucen.Name = "CheckBoxStavClenstviVyloucen"
        Me.CheckBoxStavClenstviVyloucen.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxStavClenstviVyloucen.TabIndex = 29
        Me.CheckBoxStavClenstviVyloucen.Text = "vyloučen"
        Me.CheckBoxStavClenstviVyloucen.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviClen
        '
        Me.CheckBoxStavClenstviClen.Checked = True
        Me.CheckBoxStavClenstviClen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxStavClenstviClen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviClen.Location = New System.Drawing.Point(20, 20)
        Me.CheckBoxStavClenstviClen.Name = "CheckBoxStavClenstviClen"
        Me.CheckBoxStavClenstviClen.Size = New System.Drawing.Size(69, 23)
        Me.CheckBoxStavClenstviClen.TabIndex = 24
        Me.CheckBoxStavClenstviClen.Text = "člen"
        Me.CheckBoxStavClenstviClen.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniDorost
        '
        Me.CheckBoxBrigadniOmezeniDorost.Checked = True
        Me.CheckBoxBrigadniOmezeniDorost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniDorost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniDorost.Location = New System.Drawing.Point(540, 20)
        Me.CheckBoxBrigadniOmezeniDorost.Name = "CheckBoxBrigadniOmezeniDorost"
        Me.CheckBoxBrigadniOmezeniDorost.Size = New System.Drawing.Size(107, 23)
        Me.CheckBoxBrigadniOmezeniDorost.TabIndex = 14
        Me.CheckBoxBrigadniOmezeniDorost.Text = "dorost"
        Me.CheckBoxBrigadniOmezeniDorost.UseVisualStyleBackColor = True
        '
        'FiltrClenuSmart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 315)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrClenuSmart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr členů"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboSkupina As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonCisloLegitimace As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPrijmeni As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxVekovaSkupinaDuchodci As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVekovaSkupinaDospeli As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVekovaSkupinaDorost As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVekovaSkupinaDeti As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBrigadniOmezeniDite As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniZTP As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniFunkcionar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniDuchodce As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniInvalida As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniZena As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniSponzor As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniZadne As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonPohlaviZeny As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPohlaviMuzi As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPohlaviVsichni As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxZnacka As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxPlatceBrigad As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSkupina As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxStavClenstviCestne As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviUkoncil As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviPrestoupil As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviPrispiva As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviVyloucen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviClen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniOsvobozen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniDorost As System.Windows.Forms.CheckBox
End Class
