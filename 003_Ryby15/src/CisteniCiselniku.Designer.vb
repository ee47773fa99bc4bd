<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CisteniCiselniku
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(227, 23)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Číselník"
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(247, 35)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(556, 23)
        Me.lbl1.TabIndex = 25
        Me.lbl1.Text = "Připraveno..."
        Me.lbl1.Visible = False
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(247, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(556, 23)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Stav procesu"
        '
        'lbl11
        '
        Me.lbl11.Location = New System.Drawing.Point(247, 285)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(556, 23)
        Me.lbl11.TabIndex = 22
        Me.lbl11.Text = "Připraveno ..."
        Me.lbl11.Visible = False
        '
        'lbl10
        '
        Me.lbl10.Location = New System.Drawing.Point(247, 260)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(556, 23)
        Me.lbl10.TabIndex = 21
        Me.lbl10.Text = "Připraveno ..."
        Me.lbl10.Visible = False
        '
        'lbl9
        '
        Me.lbl9.Location = New System.Drawing.Point(247, 235)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(556, 23)
        Me.lbl9.TabIndex = 20
        Me.lbl9.Text = "Připraveno ..."
        Me.lbl9.Visible = False
        '
        'lbl8
        '
        Me.lbl8.Location = New System.Drawing.Point(247, 210)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(556, 23)
        Me.lbl8.TabIndex = 19
        Me.lbl8.Text = "Připraveno ..."
        Me.lbl8.Visible = False
        '
        'lbl7
        '
        Me.lbl7.Location = New System.Drawing.Point(247, 185)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(556, 23)
        Me.lbl7.TabIndex = 18
        Me.lbl7.Text = "Připraveno ..."
        Me.lbl7.Visible = False
        '
        'lbl6
        '
        Me.lbl6.Location = New System.Drawing.Point(247, 160)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(556, 23)
        Me.lbl6.TabIndex = 17
        Me.lbl6.Text = "Připraveno ..."
        Me.lbl6.Visible = False
        '
        'lbl5
        '
        Me.lbl5.Location = New System.Drawing.Point(247, 135)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(556, 23)
        Me.lbl5.TabIndex = 16
        Me.lbl5.Text = "Připraveno ..."
        Me.lbl5.Visible = False
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(247, 110)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(556, 23)
        Me.lbl4.TabIndex = 15
        Me.lbl4.Text = "Připraveno ..."
        Me.lbl4.Visible = False
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(247, 85)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(556, 23)
        Me.lbl3.TabIndex = 14
        Me.lbl3.Text = "Připraveno ..."
        Me.lbl3.Visible = False
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(247, 60)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(556, 23)
        Me.lbl2.TabIndex = 13
        Me.lbl2.Text = "Připraveno..."
        Me.lbl2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 323)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(227, 29)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Spustit čístění číselníků"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(576, 323)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(227, 29)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 35)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox1.TabIndex = 28
        Me.CheckBox1.Text = "Úřady . . . . . . . . . . . . . . . . . . .  . . "
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(12, 60)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox2.TabIndex = 29
        Me.CheckBox2.Text = "Brigády - kontroloval  . . . . . . . . . . . "
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(12, 85)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "Brigády - místo práce . . . . . . . . "
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(12, 110)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox4.TabIndex = 31
        Me.CheckBox4.Text = "Brigády - popis práce . . . . . . . . . "
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(12, 135)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox5.TabIndex = 32
        Me.CheckBox5.Text = "Povolenku vydal . . . . . . . . . . . . . . "
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(12, 160)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox6.TabIndex = 33
        Me.CheckBox6.Text = "Skupiny členů . . . . . . . . . . . . . . . "
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(12, 185)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox7.TabIndex = 34
        Me.CheckBox7.Text = "Platby . . . . . . . . . . . . . . . . . . . ."
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(12, 210)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox8.TabIndex = 35
        Me.CheckBox8.Text = "Členové RS . . . . . . . . . . . . . . . . . . "
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(12, 235)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox9.TabIndex = 36
        Me.CheckBox9.Text = "Majetek - odpovědné osoby"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(12, 260)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox10.TabIndex = 37
        Me.CheckBox10.Text = "Majetek - místa uložení . . . . . . . "
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(12, 285)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(227, 24)
        Me.CheckBox11.TabIndex = 38
        Me.CheckBox11.Text = "Majetek - skupiny . . . . . . . . . . . . . . . . . . "
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CisteniCiselniku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.Label12)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "CisteniCiselniku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vyčištění číselníků"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
End Class
