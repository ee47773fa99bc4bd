<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrTiskSumare
    Inherits System.Windows.Forms.Form

    'Form esp. přepisuje metodu Dispose pro vyčíštění seznamu komponent.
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

    'Vyžadováno Návrhářem formulářů systému Windows
    Private components As System.ComponentModel.IContainer

    'Poznámka: Následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Může být upraveno pomocí Návrháře formulářů systému Windows. 
    'Neupravujte tento kód pomocí editoru kódů.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonDrzitelA3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelA1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonDrzitelB3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelB1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonDrzitelC2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelC3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelC4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelC1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDrzitelC5 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxZaklad4.SuspendLayout()
        Me.GroupBoxZaklad3.SuspendLayout()
        Me.GroupBoxZaklad2.SuspendLayout()
        Me.GroupBoxZaklad1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxZaklad4
        '
        Me.GroupBoxZaklad4.Controls.Add(Me.RadioButtonD3)
        Me.GroupBoxZaklad4.Controls.Add(Me.RadioButtonD2)
        Me.GroupBoxZaklad4.Controls.Add(Me.RadioButtonD1)
        Me.GroupBoxZaklad4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxZaklad4.Location = New System.Drawing.Point(281, 4)
        Me.GroupBoxZaklad4.Name = "GroupBoxZaklad4"
        Me.GroupBoxZaklad4.Size = New System.Drawing.Size(141, 124)
        Me.GroupBoxZaklad4.TabIndex = 19
        Me.GroupBoxZaklad4.TabStop = False
        Me.GroupBoxZaklad4.Text = "Platnost"
        '
        'RadioButtonD3
        '
        Me.RadioButtonD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonD3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonD3.Location = New System.Drawing.Point(15, 73)
        Me.RadioButtonD3.Name = "RadioButtonD3"
        Me.RadioButtonD3.Size = New System.Drawing.Size(112, 24)
        Me.RadioButtonD3.TabIndex = 18
        Me.RadioButtonD3.Text = "Krátkodobé"
        Me.RadioButtonD3.UseVisualStyleBackColor = True
        '
        'RadioButtonD2
        '
        Me.RadioButtonD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonD2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonD2.Location = New System.Drawing.Point(15, 48)
        Me.RadioButtonD2.Name = "RadioButtonD2"
        Me.RadioButtonD2.Size = New System.Drawing.Size(95, 24)
        Me.RadioButtonD2.TabIndex = 17
        Me.RadioButtonD2.Text = "Celoroční"
        Me.RadioButtonD2.UseVisualStyleBackColor = True
        '
        'RadioButtonD1
        '
        Me.RadioButtonD1.Checked = True
        Me.RadioButtonD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonD1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonD1.Location = New System.Drawing.Point(15, 23)
        Me.RadioButtonD1.Name = "RadioButtonD1"
        Me.RadioButtonD1.Size = New System.Drawing.Size(90, 24)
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
        Me.GroupBoxZaklad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxZaklad3.Location = New System.Drawing.Point(428, 4)
        Me.GroupBoxZaklad3.Name = "GroupBoxZaklad3"
        Me.GroupBoxZaklad3.Size = New System.Drawing.Size(143, 124)
        Me.GroupBoxZaklad3.TabIndex = 18
        Me.GroupBoxZaklad3.TabStop = False
        Me.GroupBoxZaklad3.Text = "Věk. kategorie"
        '
        'RadioButtonC4
        '
        Me.RadioButtonC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC4.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC4.Location = New System.Drawing.Point(15, 48)
        Me.RadioButtonC4.Name = "RadioButtonC4"
        Me.RadioButtonC4.Size = New System.Drawing.Size(59, 24)
        Me.RadioButtonC4.TabIndex = 14
        Me.RadioButtonC4.Text = "Děti"
        Me.RadioButtonC4.UseVisualStyleBackColor = True
        '
        'RadioButtonC3
        '
        Me.RadioButtonC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC3.Location = New System.Drawing.Point(15, 73)
        Me.RadioButtonC3.Name = "RadioButtonC3"
        Me.RadioButtonC3.Size = New System.Drawing.Size(122, 24)
        Me.RadioButtonC3.TabIndex = 13
        Me.RadioButtonC3.Text = "Mládež, ZTP"
        Me.RadioButtonC3.UseVisualStyleBackColor = True
        '
        'RadioButtonC2
        '
        Me.RadioButtonC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC2.Location = New System.Drawing.Point(15, 98)
        Me.RadioButtonC2.Name = "RadioButtonC2"
        Me.RadioButtonC2.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonC2.TabIndex = 12
        Me.RadioButtonC2.Text = "Dospělí"
        Me.RadioButtonC2.UseVisualStyleBackColor = True
        '
        'RadioButtonC1
        '
        Me.RadioButtonC1.Checked = True
        Me.RadioButtonC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonC1.Location = New System.Drawing.Point(15, 23)
        Me.RadioButtonC1.Name = "RadioButtonC1"
        Me.RadioButtonC1.Size = New System.Drawing.Size(90, 24)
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
        Me.GroupBoxZaklad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxZaklad2.Location = New System.Drawing.Point(152, 4)
        Me.GroupBoxZaklad2.Name = "GroupBoxZaklad2"
        Me.GroupBoxZaklad2.Size = New System.Drawing.Size(123, 124)
        Me.GroupBoxZaklad2.TabIndex = 17
        Me.GroupBoxZaklad2.TabStop = False
        Me.GroupBoxZaklad2.Text = "Z revírů"
        '
        'RadioButtonB3
        '
        Me.RadioButtonB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonB3.Location = New System.Drawing.Point(15, 73)
        Me.RadioButtonB3.Name = "RadioButtonB3"
        Me.RadioButtonB3.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonB3.TabIndex = 9
        Me.RadioButtonB3.Text = "P"
        Me.RadioButtonB3.UseVisualStyleBackColor = True
        '
        'RadioButtonB2
        '
        Me.RadioButtonB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonB2.Location = New System.Drawing.Point(15, 48)
        Me.RadioButtonB2.Name = "RadioButtonB2"
        Me.RadioButtonB2.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonB2.TabIndex = 8
        Me.RadioButtonB2.Text = "MP"
        Me.RadioButtonB2.UseVisualStyleBackColor = True
        '
        'RadioButtonB1
        '
        Me.RadioButtonB1.Checked = True
        Me.RadioButtonB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonB1.Location = New System.Drawing.Point(15, 23)
        Me.RadioButtonB1.Name = "RadioButtonB1"
        Me.RadioButtonB1.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonB1.TabIndex = 7
        Me.RadioButtonB1.TabStop = True
        Me.RadioButtonB1.Text = "Všechny"
        Me.RadioButtonB1.UseVisualStyleBackColor = True
        '
        'GroupBoxZaklad1
        '
        Me.GroupBoxZaklad1.CausesValidation = False
        Me.GroupBoxZaklad1.Controls.Add(Me.RadioButtonA3)
        Me.GroupBoxZaklad1.Controls.Add(Me.RadioButtonA2)
        Me.GroupBoxZaklad1.Controls.Add(Me.RadioButtonA1)
        Me.GroupBoxZaklad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxZaklad1.Location = New System.Drawing.Point(9, 4)
        Me.GroupBoxZaklad1.Name = "GroupBoxZaklad1"
        Me.GroupBoxZaklad1.Size = New System.Drawing.Size(137, 124)
        Me.GroupBoxZaklad1.TabIndex = 17
        Me.GroupBoxZaklad1.TabStop = False
        Me.GroupBoxZaklad1.Text = "Vztah k MO"
        '
        'RadioButtonA3
        '
        Me.RadioButtonA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonA3.Location = New System.Drawing.Point(15, 73)
        Me.RadioButtonA3.Name = "RadioButtonA3"
        Me.RadioButtonA3.Size = New System.Drawing.Size(104, 24)
        Me.RadioButtonA3.TabIndex = 5
        Me.RadioButtonA3.Text = "Hostovské"
        Me.RadioButtonA3.UseVisualStyleBackColor = True
        '
        'RadioButtonA2
        '
        Me.RadioButtonA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonA2.Location = New System.Drawing.Point(15, 48)
        Me.RadioButtonA2.Name = "RadioButtonA2"
        Me.RadioButtonA2.Size = New System.Drawing.Size(88, 24)
        Me.RadioButtonA2.TabIndex = 4
        Me.RadioButtonA2.Text = "Členské"
        Me.RadioButtonA2.UseVisualStyleBackColor = True
        '
        'RadioButtonA1
        '
        Me.RadioButtonA1.Checked = True
        Me.RadioButtonA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonA1.Location = New System.Drawing.Point(15, 23)
        Me.RadioButtonA1.Name = "RadioButtonA1"
        Me.RadioButtonA1.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonA1.TabIndex = 3
        Me.RadioButtonA1.TabStop = True
        Me.RadioButtonA1.Text = "Všechny"
        Me.RadioButtonA1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(197, 25)
        Me.TextBox2.MaxLength = 6
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(62, 26)
        Me.TextBox2.TabIndex = 29
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(317, 16)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(63, 26)
        Me.TextBox1.TabIndex = 27
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(13, 26)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(165, 23)
        Me.CheckBox2.TabIndex = 28
        Me.CheckBox2.Text = "Pouze z revíru číslo"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(383, 26)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(187, 23)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "rozdělit na podrevíry"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(581, 161)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Detailní filtr povolenek"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(526, 24)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Specifikace druhu povolenky je určena výhradně z kuponu povolenky!"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(29, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(271, 26)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Pouze z kuponů číslo (první pětičíslí)"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.GroupBoxZaklad1)
        Me.TabPage1.Controls.Add(Me.GroupBoxZaklad2)
        Me.TabPage1.Controls.Add(Me.GroupBoxZaklad4)
        Me.TabPage1.Controls.Add(Me.GroupBoxZaklad3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(581, 161)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní filtr povolenek"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(526, 24)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Specifikace druhu povolenky je určena výhradně z kuponu povolenky!"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 275)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 33)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(496, 273)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 33)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(589, 194)
        Me.TabControl1.TabIndex = 24
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(581, 161)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Držitelský fitr povolenek"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(555, 42)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Specifikace druhu povolenky je určena vazbou na držitele povolenky a údajům v zá" & _
    "znamu povolenky mimo 12i místné číslo kuponu povolenky!"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(589, 59)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Upřesnění filtru úlovků"
        '
        'GroupBox2
        '
        Me.GroupBox2.CausesValidation = False
        Me.GroupBox2.Controls.Add(Me.RadioButtonDrzitelA3)
        Me.GroupBox2.Controls.Add(Me.RadioButtonDrzitelA2)
        Me.GroupBox2.Controls.Add(Me.RadioButtonDrzitelA1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 106)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vztah k MO"
        '
        'RadioButtonDrzitelA3
        '
        Me.RadioButtonDrzitelA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelA3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelA3.Location = New System.Drawing.Point(15, 73)
        Me.RadioButtonDrzitelA3.Name = "RadioButtonDrzitelA3"
        Me.RadioButtonDrzitelA3.Size = New System.Drawing.Size(104, 24)
        Me.RadioButtonDrzitelA3.TabIndex = 5
        Me.RadioButtonDrzitelA3.Text = "Hostovské"
        Me.RadioButtonDrzitelA3.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelA2
        '
        Me.RadioButtonDrzitelA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelA2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelA2.Location = New System.Drawing.Point(15, 48)
        Me.RadioButtonDrzitelA2.Name = "RadioButtonDrzitelA2"
        Me.RadioButtonDrzitelA2.Size = New System.Drawing.Size(88, 24)
        Me.RadioButtonDrzitelA2.TabIndex = 4
        Me.RadioButtonDrzitelA2.Text = "Členské"
        Me.RadioButtonDrzitelA2.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelA1
        '
        Me.RadioButtonDrzitelA1.Checked = True
        Me.RadioButtonDrzitelA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelA1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelA1.Location = New System.Drawing.Point(15, 23)
        Me.RadioButtonDrzitelA1.Name = "RadioButtonDrzitelA1"
        Me.RadioButtonDrzitelA1.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonDrzitelA1.TabIndex = 3
        Me.RadioButtonDrzitelA1.TabStop = True
        Me.RadioButtonDrzitelA1.Text = "Všechny"
        Me.RadioButtonDrzitelA1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonDrzitelB3)
        Me.GroupBox3.Controls.Add(Me.RadioButtonDrzitelB2)
        Me.GroupBox3.Controls.Add(Me.RadioButtonDrzitelB1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(152, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(123, 106)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Z revírů"
        '
        'RadioButtonDrzitelB3
        '
        Me.RadioButtonDrzitelB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelB3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelB3.Location = New System.Drawing.Point(15, 73)
        Me.RadioButtonDrzitelB3.Name = "RadioButtonDrzitelB3"
        Me.RadioButtonDrzitelB3.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonDrzitelB3.TabIndex = 9
        Me.RadioButtonDrzitelB3.Text = "P"
        Me.RadioButtonDrzitelB3.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelB2
        '
        Me.RadioButtonDrzitelB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelB2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelB2.Location = New System.Drawing.Point(15, 48)
        Me.RadioButtonDrzitelB2.Name = "RadioButtonDrzitelB2"
        Me.RadioButtonDrzitelB2.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonDrzitelB2.TabIndex = 8
        Me.RadioButtonDrzitelB2.Text = "MP"
        Me.RadioButtonDrzitelB2.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelB1
        '
        Me.RadioButtonDrzitelB1.Checked = True
        Me.RadioButtonDrzitelB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelB1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelB1.Location = New System.Drawing.Point(15, 23)
        Me.RadioButtonDrzitelB1.Name = "RadioButtonDrzitelB1"
        Me.RadioButtonDrzitelB1.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonDrzitelB1.TabIndex = 7
        Me.RadioButtonDrzitelB1.TabStop = True
        Me.RadioButtonDrzitelB1.Text = "Všechny"
        Me.RadioButtonDrzitelB1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButtonDrzitelC5)
        Me.GroupBox5.Controls.Add(Me.RadioButtonDrzitelC2)
        Me.GroupBox5.Controls.Add(Me.RadioButtonDrzitelC3)
        Me.GroupBox5.Controls.Add(Me.RadioButtonDrzitelC4)
        Me.GroupBox5.Controls.Add(Me.RadioButtonDrzitelC1)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(281, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(271, 106)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Věk. kategorie"
        '
        'RadioButtonDrzitelC2
        '
        Me.RadioButtonDrzitelC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelC2.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelC2.Location = New System.Drawing.Point(15, 48)
        Me.RadioButtonDrzitelC2.Name = "RadioButtonDrzitelC2"
        Me.RadioButtonDrzitelC2.Size = New System.Drawing.Size(59, 24)
        Me.RadioButtonDrzitelC2.TabIndex = 14
        Me.RadioButtonDrzitelC2.Text = "Děti"
        Me.RadioButtonDrzitelC2.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelC3
        '
        Me.RadioButtonDrzitelC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelC3.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelC3.Location = New System.Drawing.Point(15, 73)
        Me.RadioButtonDrzitelC3.Name = "RadioButtonDrzitelC3"
        Me.RadioButtonDrzitelC3.Size = New System.Drawing.Size(122, 24)
        Me.RadioButtonDrzitelC3.TabIndex = 13
        Me.RadioButtonDrzitelC3.Text = "Dorost"
        Me.RadioButtonDrzitelC3.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelC4
        '
        Me.RadioButtonDrzitelC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelC4.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelC4.Location = New System.Drawing.Point(148, 23)
        Me.RadioButtonDrzitelC4.Name = "RadioButtonDrzitelC4"
        Me.RadioButtonDrzitelC4.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonDrzitelC4.TabIndex = 12
        Me.RadioButtonDrzitelC4.Text = "Dospělí"
        Me.RadioButtonDrzitelC4.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelC1
        '
        Me.RadioButtonDrzitelC1.Checked = True
        Me.RadioButtonDrzitelC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelC1.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelC1.Location = New System.Drawing.Point(15, 23)
        Me.RadioButtonDrzitelC1.Name = "RadioButtonDrzitelC1"
        Me.RadioButtonDrzitelC1.Size = New System.Drawing.Size(90, 24)
        Me.RadioButtonDrzitelC1.TabIndex = 11
        Me.RadioButtonDrzitelC1.TabStop = True
        Me.RadioButtonDrzitelC1.Text = "Všechny"
        Me.RadioButtonDrzitelC1.UseVisualStyleBackColor = True
        '
        'RadioButtonDrzitelC5
        '
        Me.RadioButtonDrzitelC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDrzitelC5.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonDrzitelC5.Location = New System.Drawing.Point(148, 48)
        Me.RadioButtonDrzitelC5.Name = "RadioButtonDrzitelC5"
        Me.RadioButtonDrzitelC5.Size = New System.Drawing.Size(108, 24)
        Me.RadioButtonDrzitelC5.TabIndex = 15
        Me.RadioButtonDrzitelC5.Text = "Důchodci"
        Me.RadioButtonDrzitelC5.UseVisualStyleBackColor = True
        '
        'FiltrTiskSumare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(614, 313)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrTiskSumare"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fitr - Sumáře úlovků"
        Me.GroupBoxZaklad4.ResumeLayout(False)
        Me.GroupBoxZaklad3.ResumeLayout(False)
        Me.GroupBoxZaklad2.ResumeLayout(False)
        Me.GroupBoxZaklad1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxZaklad4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonD3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonD2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonD1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxZaklad3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonC4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxZaklad2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxZaklad1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonA3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonA2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonA1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonDrzitelA3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelA2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelA1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonDrzitelB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelB1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonDrzitelC2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelC3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelC4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelC1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitelC5 As System.Windows.Forms.RadioButton
End Class
