<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZapisBrigadClenu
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
        Dim KontrolovalLabel As System.Windows.Forms.Label
        Dim PraceLabel As System.Windows.Forms.Label
        Dim MistoLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.KontrolovalComboBox = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.MistoComboBox = New System.Windows.Forms.ComboBox
        Me.PraceComboBox = New System.Windows.Forms.ComboBox
        Me.lblJmenoClena = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBoxKontrola = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblZaRok = New System.Windows.Forms.Label
        KontrolovalLabel = New System.Windows.Forms.Label
        PraceLabel = New System.Windows.Forms.Label
        MistoLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'KontrolovalLabel
        '
        KontrolovalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KontrolovalLabel.Location = New System.Drawing.Point(19, 86)
        KontrolovalLabel.Name = "KontrolovalLabel"
        KontrolovalLabel.Size = New System.Drawing.Size(103, 20)
        KontrolovalLabel.TabIndex = 9
        KontrolovalLabel.Text = "Kontroloval"
        '
        'PraceLabel
        '
        PraceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PraceLabel.Location = New System.Drawing.Point(16, 56)
        PraceLabel.Name = "PraceLabel"
        PraceLabel.Size = New System.Drawing.Size(60, 20)
        PraceLabel.TabIndex = 5
        PraceLabel.Text = "Práce"
        '
        'MistoLabel
        '
        MistoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        MistoLabel.Location = New System.Drawing.Point(431, 56)
        MistoLabel.Name = "MistoLabel"
        MistoLabel.Size = New System.Drawing.Size(57, 20)
        MistoLabel.TabIndex = 7
        MistoLabel.Text = "Místo"
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label4.Location = New System.Drawing.Point(19, 22)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(524, 20)
        Label4.TabIndex = 16
        Label4.Text = "Číslo legitimace - jméno - datum narození - datum brigády - počet hodin "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.KontrolovalComboBox)
        Me.GroupBox1.Controls.Add(KontrolovalLabel)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.MistoComboBox)
        Me.GroupBox1.Controls.Add(MistoLabel)
        Me.GroupBox1.Controls.Add(Me.PraceComboBox)
        Me.GroupBox1.Controls.Add(PraceLabel)
        Me.GroupBox1.Controls.Add(Me.lblJmenoClena)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(791, 122)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Zápis odpracované brigády člena "
        '
        'KontrolovalComboBox
        '
        Me.KontrolovalComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KontrolovalComboBox.FormattingEnabled = True
        Me.KontrolovalComboBox.Items.AddRange(New Object() {"---"})
        Me.KontrolovalComboBox.Location = New System.Drawing.Point(122, 86)
        Me.KontrolovalComboBox.Name = "KontrolovalComboBox"
        Me.KontrolovalComboBox.Size = New System.Drawing.Size(275, 28)
        Me.KontrolovalComboBox.TabIndex = 10
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(500, 86)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 26)
        Me.TextBox2.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(431, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Hodin"
        '
        'MistoComboBox
        '
        Me.MistoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MistoComboBox.FormattingEnabled = True
        Me.MistoComboBox.Items.AddRange(New Object() {"---"})
        Me.MistoComboBox.Location = New System.Drawing.Point(500, 56)
        Me.MistoComboBox.Name = "MistoComboBox"
        Me.MistoComboBox.Size = New System.Drawing.Size(275, 28)
        Me.MistoComboBox.TabIndex = 8
        '
        'PraceComboBox
        '
        Me.PraceComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PraceComboBox.FormattingEnabled = True
        Me.PraceComboBox.Items.AddRange(New Object() {"---"})
        Me.PraceComboBox.Location = New System.Drawing.Point(122, 56)
        Me.PraceComboBox.Name = "PraceComboBox"
        Me.PraceComboBox.Size = New System.Drawing.Size(275, 28)
        Me.PraceComboBox.TabIndex = 6
        '
        'lblJmenoClena
        '
        Me.lblJmenoClena.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJmenoClena.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblJmenoClena.Location = New System.Drawing.Point(331, 26)
        Me.lblJmenoClena.Name = "lblJmenoClena"
        Me.lblJmenoClena.Size = New System.Drawing.Size(444, 23)
        Me.lblJmenoClena.TabIndex = 4
        Me.lblJmenoClena.Text = "nenalezeno"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(228, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Jméno člena"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(122, 26)
        Me.TextBox1.MaxLength = 10
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 26)
        Me.TextBox1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Č. legitimace"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Me.TextBoxKontrola)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(13, 187)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(791, 254)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Nyní zapsané brigády "
        '
        'TextBoxKontrola
        '
        Me.TextBoxKontrola.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxKontrola.Location = New System.Drawing.Point(20, 45)
        Me.TextBoxKontrola.Multiline = True
        Me.TextBoxKontrola.Name = "TextBoxKontrola"
        Me.TextBoxKontrola.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxKontrola.Size = New System.Drawing.Size(755, 203)
        Me.TextBoxKontrola.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(13, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(249, 28)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Uložit záznam brigády"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(689, 142)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 28)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Zavřít"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(676, 88)
        Me.TextBox3.MaxLength = 10
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(99, 26)
        Me.TextBox3.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(599, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 23)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Datum"
        '
        'lblZaRok
        '
        Me.lblZaRok.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblZaRok.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZaRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaRok.ForeColor = System.Drawing.Color.Red
        Me.lblZaRok.Location = New System.Drawing.Point(268, 144)
        Me.lblZaRok.Name = "lblZaRok"
        Me.lblZaRok.Size = New System.Drawing.Size(125, 24)
        Me.lblZaRok.TabIndex = 16
        Me.lblZaRok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZapisBrigadClenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 454)
        Me.Controls.Add(Me.lblZaRok)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ZapisBrigadClenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zápis odpracovaných brigád člena"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblJmenoClena As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KontrolovalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MistoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PraceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxKontrola As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblZaRok As System.Windows.Forms.Label
End Class
