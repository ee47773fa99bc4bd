<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VolbaObalky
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
        Me.RadioButtonDL = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelAdresaDoruceni = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RadioButtonA4DL = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonA4DL)
        Me.GroupBox1.Controls.Add(Me.RadioButtonDL)
        Me.GroupBox1.Controls.Add(Me.RadioButtonC5)
        Me.GroupBox1.Controls.Add(Me.RadioButtonC6)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(483, 76)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tisknout na obálku"
        '
        'RadioButtonDL
        '
        Me.RadioButtonDL.Checked = True
        Me.RadioButtonDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDL.Location = New System.Drawing.Point(17, 20)
        Me.RadioButtonDL.Name = "RadioButtonDL"
        Me.RadioButtonDL.Size = New System.Drawing.Size(205, 24)
        Me.RadioButtonDL.TabIndex = 2
        Me.RadioButtonDL.TabStop = True
        Me.RadioButtonDL.Text = "DL (vel. 110 x 220 mm)"
        Me.RadioButtonDL.UseVisualStyleBackColor = True
        '
        'RadioButtonC5
        '
        Me.RadioButtonC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC5.Location = New System.Drawing.Point(260, 20)
        Me.RadioButtonC5.Name = "RadioButtonC5"
        Me.RadioButtonC5.Size = New System.Drawing.Size(208, 24)
        Me.RadioButtonC5.TabIndex = 1
        Me.RadioButtonC5.Text = "C5 (vel. 162 x 229 mm)"
        Me.RadioButtonC5.UseVisualStyleBackColor = True
        '
        'RadioButtonC6
        '
        Me.RadioButtonC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.RadioButtonC6.Location = New System.Drawing.Point(446, 46)
        Me.RadioButtonC6.Name = "RadioButtonC6"
        Me.RadioButtonC6.Size = New System.Drawing.Size(20, 24)
        Me.RadioButtonC6.TabIndex = 0
        Me.RadioButtonC6.Text = "C6 (vel. 114 x 162 mm)"
        Me.RadioButtonC6.UseVisualStyleBackColor = True
        Me.RadioButtonC6.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelAdresaDoruceni)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(483, 164)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Adresa doručení"
        '
        'LabelAdresaDoruceni
        '
        Me.LabelAdresaDoruceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelAdresaDoruceni.Location = New System.Drawing.Point(13, 26)
        Me.LabelAdresaDoruceni.Name = "LabelAdresaDoruceni"
        Me.LabelAdresaDoruceni.Size = New System.Drawing.Size(453, 124)
        Me.LabelAdresaDoruceni.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(485, 194)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Zpáteční adresa"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(13, 50)
        Me.TextBox1.MaxLength = 255
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(455, 128)
        Me.TextBox1.TabIndex = 2
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(7, 21)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(273, 26)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "tisknout zpáteční adresu"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 453)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Tisk"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(377, 453)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 32)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'RadioButtonA4DL
        '
        Me.RadioButtonA4DL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA4DL.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonA4DL.Location = New System.Drawing.Point(17, 46)
        Me.RadioButtonA4DL.Name = "RadioButtonA4DL"
        Me.RadioButtonA4DL.Size = New System.Drawing.Size(402, 24)
        Me.RadioButtonA4DL.TabIndex = 3
        Me.RadioButtonA4DL.Text = "Papír A4 do obálky DL s průhledným polem"
        Me.RadioButtonA4DL.UseVisualStyleBackColor = True
        '
        'VolbaObalky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 494)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "VolbaObalky"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Volba obálky"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonDL As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelAdresaDoruceni As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RadioButtonA4DL As System.Windows.Forms.RadioButton
End Class
