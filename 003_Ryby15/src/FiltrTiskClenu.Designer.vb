<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrTiskClenu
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSkupina = New System.Windows.Forms.CheckBox()
        Me.ComboSkupina = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxPlatceBrigad = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxZnacka = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonPohlaviZeny = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPohlaviMuzi = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPohlaviVsichni = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxStavClenstviCestne = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviUkoncil = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviPrestoupil = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviPrispiva = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviVyloucen = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStavClenstviClen = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxBrigadniOmezeniDorost = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniOsvobozen = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniDite = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniZTP = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniFunkcionar = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniDuchodce = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniInvalida = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniZena = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniSponzor = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBrigadniOmezeniZadne = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonCisloLegitimace = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPrijmeni = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxVekovaSkupinaDuchodci = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVekovaSkupinaDospeli = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVekovaSkupinaDorost = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVekovaSkupinaDeti = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxSestava = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonJmeno1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonJmeno2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(687, 301)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nastavení výběru z karet členů"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBoxSkupina)
        Me.GroupBox7.Controls.Add(Me.ComboSkupina)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(11, 242)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(385, 48)
        Me.GroupBox7.TabIndex = 32
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " Skupina členů"
        '
        'CheckBoxSkupina
        '
        Me.CheckBoxSkupina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxSkupina.Location = New System.Drawing.Point(16, 20)
        Me.CheckBoxSkupina.Name = "CheckBoxSkupina"
        Me.CheckBoxSkupina.Size = New System.Drawing.Size(117, 25)
        Me.CheckBoxSkupina.TabIndex = 33
        Me.CheckBoxSkupina.Text = "jen skupina"
        Me.CheckBoxSkupina.UseVisualStyleBackColor = True
        '
        'ComboSkupina
        '
        Me.ComboSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSkupina.FormattingEnabled = True
        Me.ComboSkupina.Location = New System.Drawing.Point(139, 14)
        Me.ComboSkupina.Name = "ComboSkupina"
        Me.ComboSkupina.Size = New System.Drawing.Size(234, 28)
        Me.ComboSkupina.TabIndex = 34
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBoxPlatceBrigad)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(11, 191)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(305, 48)
        Me.GroupBox6.TabIndex = 26
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Plátci brigád"
        '
        'CheckBoxPlatceBrigad
        '
        Me.CheckBoxPlatceBrigad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxPlatceBrigad.Location = New System.Drawing.Point(20, 19)
        Me.CheckBoxPlatceBrigad.Name = "CheckBoxPlatceBrigad"
        Me.CheckBoxPlatceBrigad.Size = New System.Drawing.Size(255, 23)
        Me.CheckBoxPlatceBrigad.TabIndex = 27
        Me.CheckBoxPlatceBrigad.Text = "jen plátci brigád"
        Me.CheckBoxPlatceBrigad.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBoxZnacka)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(482, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(190, 48)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Označené karty "
        '
        'CheckBoxZnacka
        '
        Me.CheckBoxZnacka.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxZnacka.Location = New System.Drawing.Point(27, 19)
        Me.CheckBoxZnacka.Name = "CheckBoxZnacka"
        Me.CheckBoxZnacka.Size = New System.Drawing.Size(123, 25)
        Me.CheckBoxZnacka.TabIndex = 7
        Me.CheckBoxZnacka.Text = "jen označené"
        Me.CheckBoxZnacka.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonPohlaviZeny)
        Me.GroupBox3.Controls.Add(Me.RadioButtonPohlaviMuzi)
        Me.GroupBox3.Controls.Add(Me.RadioButtonPohlaviVsichni)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(322, 191)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(350, 48)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pohlaví"
        '
        'RadioButtonPohlaviZeny
        '
        Me.RadioButtonPohlaviZeny.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPohlaviZeny.Location = New System.Drawing.Point(239, 17)
        Me.RadioButtonPohlaviZeny.Name = "RadioButtonPohlaviZeny"
        Me.RadioButtonPohlaviZeny.Size = New System.Drawing.Size(89, 24)
        Me.RadioButtonPohlaviZeny.TabIndex = 31
        Me.RadioButtonPohlaviZeny.Text = "jen ženy"
        Me.RadioButtonPohlaviZeny.UseVisualStyleBackColor = True
        '
        'RadioButtonPohlaviMuzi
        '
        Me.RadioButtonPohlaviMuzi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPohlaviMuzi.Location = New System.Drawing.Point(129, 17)
        Me.RadioButtonPohlaviMuzi.Name = "RadioButtonPohlaviMuzi"
        Me.RadioButtonPohlaviMuzi.Size = New System.Drawing.Size(94, 24)
        Me.RadioButtonPohlaviMuzi.TabIndex = 30
        Me.RadioButtonPohlaviMuzi.Text = "jen muži"
        Me.RadioButtonPohlaviMuzi.UseVisualStyleBackColor = True
        '
        'RadioButtonPohlaviVsichni
        '
        Me.RadioButtonPohlaviVsichni.Checked = True
        Me.RadioButtonPohlaviVsichni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPohlaviVsichni.Location = New System.Drawing.Point(19, 17)
        Me.RadioButtonPohlaviVsichni.Name = "RadioButtonPohlaviVsichni"
        Me.RadioButtonPohlaviVsichni.Size = New System.Drawing.Size(78, 24)
        Me.RadioButtonPohlaviVsichni.TabIndex = 29
        Me.RadioButtonPohlaviVsichni.TabStop = True
        Me.RadioButtonPohlaviVsichni.Text = "všichni"
        Me.RadioButtonPohlaviVsichni.UseVisualStyleBackColor = True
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
        Me.GroupBox8.Location = New System.Drawing.Point(11, 140)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(661, 48)
        Me.GroupBox8.TabIndex = 19
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Stav členství "
        '
        'CheckBoxStavClenstviCestne
        '
        Me.CheckBoxStavClenstviCestne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviCestne.Location = New System.Drawing.Point(440, 20)
        Me.CheckBoxStavClenstviCestne.Name = "CheckBoxStavClenstviCestne"
        Me.CheckBoxStavClenstviCestne.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxStavClenstviCestne.TabIndex = 24
        Me.CheckBoxStavClenstviCestne.Text = "čestné"
        Me.CheckBoxStavClenstviCestne.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviUkoncil
        '
        Me.CheckBoxStavClenstviUkoncil.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviUkoncil.Location = New System.Drawing.Point(330, 20)
        Me.CheckBoxStavClenstviUkoncil.Name = "CheckBoxStavClenstviUkoncil"
        Me.CheckBoxStavClenstviUkoncil.Size = New System.Drawing.Size(107, 23)
        Me.CheckBoxStavClenstviUkoncil.TabIndex = 23
        Me.CheckBoxStavClenstviUkoncil.Text = "ukončeno"
        Me.CheckBoxStavClenstviUkoncil.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviPrestoupil
        '
        Me.CheckBoxStavClenstviPrestoupil.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviPrestoupil.Location = New System.Drawing.Point(110, 20)
        Me.CheckBoxStavClenstviPrestoupil.Name = "CheckBoxStavClenstviPrestoupil"
        Me.CheckBoxStavClenstviPrestoupil.Size = New System.Drawing.Size(97, 23)
        Me.CheckBoxStavClenstviPrestoupil.TabIndex = 21
        Me.CheckBoxStavClenstviPrestoupil.Text = "přestoupil"
        Me.CheckBoxStavClenstviPrestoupil.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviPrispiva
        '
        Me.CheckBoxStavClenstviPrispiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviPrispiva.Location = New System.Drawing.Point(220, 20)
        Me.CheckBoxStavClenstviPrispiva.Name = "CheckBoxStavClenstviPrispiva"
        Me.CheckBoxStavClenstviPrispiva.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxStavClenstviPrispiva.TabIndex = 22
        Me.CheckBoxStavClenstviPrispiva.Text = "přispívá"
        Me.CheckBoxStavClenstviPrispiva.UseVisualStyleBackColor = True
        '
        'CheckBoxStavClenstviVyloucen
        '
        Me.CheckBoxStavClenstviVyloucen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxStavClenstviVyloucen.Location = New System.Drawing.Point(550, 20)
        Me.CheckBoxStavClenstviVyloucen.Name = "CheckBoxStavClenstviVyloucen"
        Me.CheckBoxStavClenstviVyloucen.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxStavClenstviVyloucen.TabIndex = 25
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
        Me.CheckBoxStavClenstviClen.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxStavClenstviClen.TabIndex = 20
        Me.CheckBoxStavClenstviClen.Text = "člen"
        Me.CheckBoxStavClenstviClen.UseVisualStyleBackColor = True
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
        Me.GroupBox4.Location = New System.Drawing.Point(10, 70)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(662, 68)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Brigádní omezení"
        '
        'CheckBoxBrigadniOmezeniDorost
        '
        Me.CheckBoxBrigadniOmezeniDorost.Checked = True
        Me.CheckBoxBrigadniOmezeniDorost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniDorost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniDorost.Location = New System.Drawing.Point(500, 42)
        Me.CheckBoxBrigadniOmezeniDorost.Name = "CheckBoxBrigadniOmezeniDorost"
        Me.CheckBoxBrigadniOmezeniDorost.Size = New System.Drawing.Size(106, 23)
        Me.CheckBoxBrigadniOmezeniDorost.TabIndex = 18
        Me.CheckBoxBrigadniOmezeniDorost.Text = "dorost"
        Me.CheckBoxBrigadniOmezeniDorost.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniOsvobozen
        '
        Me.CheckBoxBrigadniOmezeniOsvobozen.Checked = True
        Me.CheckBoxBrigadniOmezeniOsvobozen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniOsvobozen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniOsvobozen.Location = New System.Drawing.Point(380, 42)
        Me.CheckBoxBrigadniOmezeniOsvobozen.Name = "CheckBoxBrigadniOmezeniOsvobozen"
        Me.CheckBoxBrigadniOmezeniOsvobozen.Size = New System.Drawing.Size(107, 23)
        Me.CheckBoxBrigadniOmezeniOsvobozen.TabIndex = 16
        Me.CheckBoxBrigadniOmezeniOsvobozen.Text = "osvobozen"
        Me.CheckBoxBrigadniOmezeniOsvobozen.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniDite
        '
        Me.CheckBoxBrigadniOmezeniDite.Checked = True
        Me.CheckBoxBrigadniOmezeniDite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniDite.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniDite.Location = New System.Drawing.Point(500, 20)
        Me.CheckBoxBrigadniOmezeniDite.Name = "CheckBoxBrigadniOmezeniDite"
        Me.CheckBoxBrigadniOmezeniDite.Size = New System.Drawing.Size(106, 23)
        Me.CheckBoxBrigadniOmezeniDite.TabIndex = 17
        Me.CheckBoxBrigadniOmezeniDite.Text = "dítě"
        Me.CheckBoxBrigadniOmezeniDite.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniZTP
        '
        Me.CheckBoxBrigadniOmezeniZTP.Checked = True
        Me.CheckBoxBrigadniOmezeniZTP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniZTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniZTP.Location = New System.Drawing.Point(260, 20)
        Me.CheckBoxBrigadniOmezeniZTP.Name = "CheckBoxBrigadniOmezeniZTP"
        Me.CheckBoxBrigadniOmezeniZTP.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniZTP.TabIndex = 13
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
        Me.CheckBoxBrigadniOmezeniFunkcionar.Size = New System.Drawing.Size(104, 23)
        Me.CheckBoxBrigadniOmezeniFunkcionar.TabIndex = 10
        Me.CheckBoxBrigadniOmezeniFunkcionar.Text = "funkcionář"
        Me.CheckBoxBrigadniOmezeniFunkcionar.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniDuchodce
        '
        Me.CheckBoxBrigadniOmezeniDuchodce.Checked = True
        Me.CheckBoxBrigadniOmezeniDuchodce.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniDuchodce.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniDuchodce.Location = New System.Drawing.Point(380, 20)
        Me.CheckBoxBrigadniOmezeniDuchodce.Name = "CheckBoxBrigadniOmezeniDuchodce"
        Me.CheckBoxBrigadniOmezeniDuchodce.Size = New System.Drawing.Size(106, 23)
        Me.CheckBoxBrigadniOmezeniDuchodce.TabIndex = 15
        Me.CheckBoxBrigadniOmezeniDuchodce.Text = "důchodce"
        Me.CheckBoxBrigadniOmezeniDuchodce.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniInvalida
        '
        Me.CheckBoxBrigadniOmezeniInvalida.Checked = True
        Me.CheckBoxBrigadniOmezeniInvalida.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniInvalida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniInvalida.Location = New System.Drawing.Point(140, 20)
        Me.CheckBoxBrigadniOmezeniInvalida.Name = "CheckBoxBrigadniOmezeniInvalida"
        Me.CheckBoxBrigadniOmezeniInvalida.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniInvalida.TabIndex = 11
        Me.CheckBoxBrigadniOmezeniInvalida.Text = "invalida"
        Me.CheckBoxBrigadniOmezeniInvalida.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniZena
        '
        Me.CheckBoxBrigadniOmezeniZena.Checked = True
        Me.CheckBoxBrigadniOmezeniZena.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniZena.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniZena.Location = New System.Drawing.Point(260, 42)
        Me.CheckBoxBrigadniOmezeniZena.Name = "CheckBoxBrigadniOmezeniZena"
        Me.CheckBoxBrigadniOmezeniZena.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniZena.TabIndex = 14
        Me.CheckBoxBrigadniOmezeniZena.Text = "žena"
        Me.CheckBoxBrigadniOmezeniZena.UseVisualStyleBackColor = True
        '
        'CheckBoxBrigadniOmezeniSponzor
        '
        Me.CheckBoxBrigadniOmezeniSponzor.Checked = True
        Me.CheckBoxBrigadniOmezeniSponzor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBrigadniOmezeniSponzor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxBrigadniOmezeniSponzor.Location = New System.Drawing.Point(140, 42)
        Me.CheckBoxBrigadniOmezeniSponzor.Name = "CheckBoxBrigadniOmezeniSponzor"
        Me.CheckBoxBrigadniOmezeniSponzor.Size = New System.Drawing.Size(90, 23)
        Me.CheckBoxBrigadniOmezeniSponzor.TabIndex = 12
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
        Me.CheckBoxBrigadniOmezeniZadne.TabIndex = 9
        Me.CheckBoxBrigadniOmezeniZadne.Text = "žádné"
        Me.CheckBoxBrigadniOmezeniZadne.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButtonCisloLegitimace)
        Me.GroupBox10.Controls.Add(Me.RadioButtonPrijmeni)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(404, 242)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(268, 49)
        Me.GroupBox10.TabIndex = 35
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = " Seřadit podle "
        '
        'RadioButtonCisloLegitimace
        '
        Me.RadioButtonCisloLegitimace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonCisloLegitimace.Location = New System.Drawing.Point(128, 20)
        Me.RadioButtonCisloLegitimace.Name = "RadioButtonCisloLegitimace"
        Me.RadioButtonCisloLegitimace.Size = New System.Drawing.Size(133, 25)
        Me.RadioButtonCisloLegitimace.TabIndex = 37
        Me.RadioButtonCisloLegitimace.Text = "čísel legitimací"
        Me.RadioButtonCisloLegitimace.UseVisualStyleBackColor = True
        '
        'RadioButtonPrijmeni
        '
        Me.RadioButtonPrijmeni.Checked = True
        Me.RadioButtonPrijmeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonPrijmeni.Location = New System.Drawing.Point(17, 19)
        Me.RadioButtonPrijmeni.Name = "RadioButtonPrijmeni"
        Me.RadioButtonPrijmeni.Size = New System.Drawing.Size(88, 25)
        Me.RadioButtonPrijmeni.TabIndex = 36
        Me.RadioButtonPrijmeni.TabStop = True
        Me.RadioButtonPrijmeni.Text = "příjmení"
        Me.RadioButtonPrijmeni.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBoxVekovaSkupinaDuchodci)
        Me.GroupBox9.Controls.Add(Me.CheckBoxVekovaSkupinaDospeli)
        Me.GroupBox9.Controls.Add(Me.CheckBoxVekovaSkupinaDorost)
        Me.GroupBox9.Controls.Add(Me.CheckBoxVekovaSkupinaDeti)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(11, 20)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(463, 48)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = " Věková skupina"
        '
        'CheckBoxVekovaSkupinaDuchodci
        '
        Me.CheckBoxVekovaSkupinaDuchodci.Checked = True
        Me.CheckBoxVekovaSkupinaDuchodci.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVekovaSkupinaDuchodci.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVekovaSkupinaDuchodci.Location = New System.Drawing.Point(350, 20)
        Me.CheckBoxVekovaSkupinaDuchodci.Name = "CheckBoxVekovaSkupinaDuchodci"
        Me.CheckBoxVekovaSkupinaDuchodci.Size = New System.Drawing.Size(106, 24)
        Me.CheckBoxVekovaSkupinaDuchodci.TabIndex = 5
        Me.CheckBoxVekovaSkupinaDuchodci.Text = "Důchodci"
        Me.CheckBoxVekovaSkupinaDuchodci.UseVisualStyleBackColor = True
        '
        'CheckBoxVekovaSkupinaDospeli
        '
        Me.CheckBoxVekovaSkupinaDospeli.Checked = True
        Me.CheckBoxVekovaSkupinaDospeli.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVekovaSkupinaDospeli.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVekovaSkupinaDospeli.Location = New System.Drawing.Point(240, 20)
        Me.CheckBoxVekovaSkupinaDospeli.Name = "CheckBoxVekovaSkupinaDospeli"
        Me.CheckBoxVekovaSkupinaDospeli.Size = New System.Drawing.Size(89, 24)
        Me.CheckBoxVekovaSkupinaDospeli.TabIndex = 4
        Me.CheckBoxVekovaSkupinaDospeli.Text = "dospělí"
        Me.CheckBoxVekovaSkupinaDospeli.UseVisualStyleBackColor = True
        '
        'CheckBoxVekovaSkupinaDorost
        '
        Me.CheckBoxVekovaSkupinaDorost.Checked = True
        Me.CheckBoxVekovaSkupinaDorost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVekovaSkupinaDorost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxVekovaSkupinaDorost.Location = New System.Drawing.Point(130, 20)
        Me.CheckBoxVekovaSkupinaDorost.Name = "CheckBoxVekovaSkupinaDorost"
        Me.CheckBoxVekovaSkupinaDorost.Size = New System.Drawing.Size(74, 24)
        Me.CheckBoxVekovaSkupinaDorost.TabIndex = 3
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
        Me.CheckBoxVekovaSkupinaDeti.Size = New System.Drawing.Size(67, 24)
        Me.CheckBoxVekovaSkupinaDeti.TabIndex = 2
        Me.CheckBoxVekovaSkupinaDeti.Text = "děti"
        Me.CheckBoxVekovaSkupinaDeti.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBoxSestava)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 425)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(687, 64)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tisková sestava"
        '
        'ComboBoxSestava
        '
        Me.ComboBoxSestava.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSestava.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxSestava.FormattingEnabled = True
        Me.ComboBoxSestava.Items.AddRange(New Object() {"01 - Seznam členů (jméno, příjmení, dat. naroz., legitimace)", "02 - Seznam členů - adresy (jméno, příjmení, dat. naroz., legitimace, adresa)", "03 - Seznam členů - kontakty (jméno, příjmení, dat. naroz., legitimace, kontakty)", "04 - Prezenční listina bez adresy (legitimace, jméno, rok narození + podpis)", "05 - Prezenční listina s adresou (legitimace, jméno, rok narození + adresa +podpis)", "06 - Jubilea členů", "07 - Adresy na obálky", "08 - Základní přehled dat členů"})
        Me.ComboBoxSestava.Location = New System.Drawing.Point(8, 25)
        Me.ComboBoxSestava.Name = "ComboBoxSestava"
        Me.ComboBoxSestava.Size = New System.Drawing.Size(669, 28)
        Me.ComboBoxSestava.TabIndex = 48
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(373, 22)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Popis sestavy (tisk pod nadpis sestavy)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 392)
        Me.TextBox1.MaxLength = 80
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(684, 26)
        Me.TextBox1.TabIndex = 39
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 495)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 31)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Tisk"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(562, 495)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(141, 31)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButtonJmeno2)
        Me.GroupBox11.Controls.Add(Me.RadioButtonJmeno1)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(687, 53)
        Me.GroupBox11.TabIndex = 48
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Varianta tisku jména a příjmení člena"
        '
        'RadioButtonJmeno1
        '
        Me.RadioButtonJmeno1.Checked = True
        Me.RadioButtonJmeno1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonJmeno1.Location = New System.Drawing.Point(12, 23)
        Me.RadioButtonJmeno1.Name = "RadioButtonJmeno1"
        Me.RadioButtonJmeno1.Size = New System.Drawing.Size(274, 25)
        Me.RadioButtonJmeno1.TabIndex = 0
        Me.RadioButtonJmeno1.TabStop = True
        Me.RadioButtonJmeno1.Text = "Titul před Jméno Příjmení, Titul za"
        Me.RadioButtonJmeno1.UseVisualStyleBackColor = True
        '
        'RadioButtonJmeno2
        '
        Me.RadioButtonJmeno2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonJmeno2.Location = New System.Drawing.Point(376, 22)
        Me.RadioButtonJmeno2.Name = "RadioButtonJmeno2"
        Me.RadioButtonJmeno2.Size = New System.Drawing.Size(274, 25)
        Me.RadioButtonJmeno2.TabIndex = 1
        Me.RadioButtonJmeno2.Text = "Příjmení, Jméno, Titul před, Titul za"
        Me.RadioButtonJmeno2.UseVisualStyleBackColor = True
        '
        'FiltrTiskClenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 532)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrTiskClenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr - Tisk členů"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSkupina As System.Windows.Forms.CheckBox
    Friend WithEvents ComboSkupina As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxPlatceBrigad As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxZnacka As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonPohlaviZeny As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPohlaviMuzi As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPohlaviVsichni As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxStavClenstviCestne As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviUkoncil As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviPrestoupil As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviPrispiva As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviVyloucen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStavClenstviClen As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBrigadniOmezeniDite As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniZTP As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniFunkcionar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniDuchodce As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniInvalida As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniZena As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniSponzor As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniZadne As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxVekovaSkupinaDuchodci As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVekovaSkupinaDospeli As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVekovaSkupinaDorost As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVekovaSkupinaDeti As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonCisloLegitimace As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPrijmeni As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxBrigadniOmezeniOsvobozen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBrigadniOmezeniDorost As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxSestava As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonJmeno2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonJmeno1 As System.Windows.Forms.RadioButton
End Class
