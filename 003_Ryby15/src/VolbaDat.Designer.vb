<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VolbaDat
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
        Me.CheckBoxA1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA11 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA12 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxB1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB11 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxB12 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxA12)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA11)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA10)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA9)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA8)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA7)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA6)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA5)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA4)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA3)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA2)
        Me.GroupBox1.Controls.Add(Me.CheckBoxA1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 352)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data"
        '
        'CheckBoxA1
        '
        Me.CheckBoxA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA1.Location = New System.Drawing.Point(17, 26)
        Me.CheckBoxA1.Name = "CheckBoxA1"
        Me.CheckBoxA1.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA1.TabIndex = 0
        Me.CheckBoxA1.Text = "Karty členů"
        Me.CheckBoxA1.UseVisualStyleBackColor = True
        '
        'CheckBoxA2
        '
        Me.CheckBoxA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA2.Location = New System.Drawing.Point(17, 53)
        Me.CheckBoxA2.Name = "CheckBoxA2"
        Me.CheckBoxA2.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA2.TabIndex = 1
        Me.CheckBoxA2.Text = "Brigády"
        Me.CheckBoxA2.UseVisualStyleBackColor = True
        '
        'CheckBoxA3
        '
        Me.CheckBoxA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA3.Location = New System.Drawing.Point(17, 80)
        Me.CheckBoxA3.Name = "CheckBoxA3"
        Me.CheckBoxA3.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA3.TabIndex = 2
        Me.CheckBoxA3.Text = "Kárná opatření"
        Me.CheckBoxA3.UseVisualStyleBackColor = True
        '
        'CheckBoxA4
        '
        Me.CheckBoxA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA4.Location = New System.Drawing.Point(17, 107)
        Me.CheckBoxA4.Name = "CheckBoxA4"
        Me.CheckBoxA4.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA4.TabIndex = 3
        Me.CheckBoxA4.Text = "Kontroly RS"
        Me.CheckBoxA4.UseVisualStyleBackColor = True
        '
        'CheckBoxA5
        '
        Me.CheckBoxA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA5.Location = New System.Drawing.Point(17, 134)
        Me.CheckBoxA5.Name = "CheckBoxA5"
        Me.CheckBoxA5.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA5.TabIndex = 4
        Me.CheckBoxA5.Text = "Majetek"
        Me.CheckBoxA5.UseVisualStyleBackColor = True
        '
        'CheckBoxA6
        '
        Me.CheckBoxA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA6.Location = New System.Drawing.Point(17, 161)
        Me.CheckBoxA6.Name = "CheckBoxA6"
        Me.CheckBoxA6.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA6.TabIndex = 5
        Me.CheckBoxA6.Text = "Mimořádné úlovky"
        Me.CheckBoxA6.UseVisualStyleBackColor = True
        '
        'CheckBoxA7
        '
        Me.CheckBoxA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA7.Location = New System.Drawing.Point(17, 188)
        Me.CheckBoxA7.Name = "CheckBoxA7"
        Me.CheckBoxA7.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA7.TabIndex = 6
        Me.CheckBoxA7.Text = "Poznámky k členům"
        Me.CheckBoxA7.UseVisualStyleBackColor = True
        '
        'CheckBoxA8
        '
        Me.CheckBoxA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA8.Location = New System.Drawing.Point(17, 215)
        Me.CheckBoxA8.Name = "CheckBoxA8"
        Me.CheckBoxA8.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA8.TabIndex = 7
        Me.CheckBoxA8.Text = "Povolenky"
        Me.CheckBoxA8.UseVisualStyleBackColor = True
        '
        'CheckBoxA9
        '
        Me.CheckBoxA9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA9.Location = New System.Drawing.Point(17, 242)
        Me.CheckBoxA9.Name = "CheckBoxA9"
        Me.CheckBoxA9.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA9.TabIndex = 8
        Me.CheckBoxA9.Text = "Přestupky"
        Me.CheckBoxA9.UseVisualStyleBackColor = True
        '
        'CheckBoxA10
        '
        Me.CheckBoxA10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA10.Location = New System.Drawing.Point(17, 269)
        Me.CheckBoxA10.Name = "CheckBoxA10"
        Me.CheckBoxA10.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA10.TabIndex = 9
        Me.CheckBoxA10.Text = "Úlovky"
        Me.CheckBoxA10.UseVisualStyleBackColor = True
        '
        'CheckBoxA11
        '
        Me.CheckBoxA11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA11.Location = New System.Drawing.Point(17, 296)
        Me.CheckBoxA11.Name = "CheckBoxA11"
        Me.CheckBoxA11.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA11.TabIndex = 10
        Me.CheckBoxA11.Text = "Vyznamenání"
        Me.CheckBoxA11.UseVisualStyleBackColor = True
        '
        'CheckBoxA12
        '
        Me.CheckBoxA12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxA12.Location = New System.Drawing.Point(17, 323)
        Me.CheckBoxA12.Name = "CheckBoxA12"
        Me.CheckBoxA12.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxA12.TabIndex = 11
        Me.CheckBoxA12.Text = "Zarybnění"
        Me.CheckBoxA12.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxB12)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB11)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB10)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB9)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB8)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB7)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB6)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB5)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB4)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB3)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB2)
        Me.GroupBox2.Controls.Add(Me.CheckBoxB1)
        Me.GroupBox2.Location = New System.Drawing.Point(300, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 352)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Číselníky"
        '
        'CheckBoxB1
        '
        Me.CheckBoxB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB1.Location = New System.Drawing.Point(17, 26)
        Me.CheckBoxB1.Name = "CheckBoxB1"
        Me.CheckBoxB1.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB1.TabIndex = 0
        Me.CheckBoxB1.Text = "Brigády - kontroloval"
        Me.CheckBoxB1.UseVisualStyleBackColor = True
        '
        'CheckBoxB2
        '
        Me.CheckBoxB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB2.Location = New System.Drawing.Point(17, 53)
        Me.CheckBoxB2.Name = "CheckBoxB2"
        Me.CheckBoxB2.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB2.TabIndex = 1
        Me.CheckBoxB2.Text = "Brigády - místo práce"
        Me.CheckBoxB2.UseVisualStyleBackColor = True
        '
        'CheckBoxB3
        '
        Me.CheckBoxB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB3.Location = New System.Drawing.Point(17, 80)
        Me.CheckBoxB3.Name = "CheckBoxB3"
        Me.CheckBoxB3.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB3.TabIndex = 2
        Me.CheckBoxB3.Text = "Brigády - popis práce"
        Me.CheckBoxB3.UseVisualStyleBackColor = True
        '
        'CheckBoxB4
        '
        Me.CheckBoxB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB4.Location = New System.Drawing.Point(17, 107)
        Me.CheckBoxB4.Name = "CheckBoxB4"
        Me.CheckBoxB4.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB4.TabIndex = 3
        Me.CheckBoxB4.Text = "Povolenku vydal"
        Me.CheckBoxB4.UseVisualStyleBackColor = True
        '
        'CheckBoxB5
        '
        Me.CheckBoxB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB5.Location = New System.Drawing.Point(17, 134)
        Me.CheckBoxB5.Name = "CheckBoxB5"
        Me.CheckBoxB5.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB5.TabIndex = 4
        Me.CheckBoxB5.Text = "Skupiny majetku"
        Me.CheckBoxB5.UseVisualStyleBackColor = True
        '
        'CheckBoxB6
        '
        Me.CheckBoxB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB6.Location = New System.Drawing.Point(17, 161)
        Me.CheckBoxB6.Name = "CheckBoxB6"
        Me.CheckBoxB6.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB6.TabIndex = 5
        Me.CheckBoxB6.Text = "Odpovídá za majetek"
        Me.CheckBoxB6.UseVisualStyleBackColor = True
        '
        'CheckBoxB7
        '
        Me.CheckBoxB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB7.Location = New System.Drawing.Point(17, 188)
        Me.CheckBoxB7.Name = "CheckBoxB7"
        Me.CheckBoxB7.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB7.TabIndex = 6
        Me.CheckBoxB7.Text = "Umístění majetku"
        Me.CheckBoxB7.UseVisualStyleBackColor = True
        '
        'CheckBoxB8
        '
        Me.CheckBoxB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB8.Location = New System.Drawing.Point(17, 215)
        Me.CheckBoxB8.Name = "CheckBoxB8"
        Me.CheckBoxB8.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB8.TabIndex = 7
        Me.CheckBoxB8.Text = "Členi RS"
        Me.CheckBoxB8.UseVisualStyleBackColor = True
        '
        'CheckBoxB9
        '
        Me.CheckBoxB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB9.Location = New System.Drawing.Point(17, 242)
        Me.CheckBoxB9.Name = "CheckBoxB9"
        Me.CheckBoxB9.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB9.TabIndex = 8
        Me.CheckBoxB9.Text = "Platby"
        Me.CheckBoxB9.UseVisualStyleBackColor = True
        '
        'CheckBoxB10
        '
        Me.CheckBoxB10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB10.Location = New System.Drawing.Point(17, 269)
        Me.CheckBoxB10.Name = "CheckBoxB10"
        Me.CheckBoxB10.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB10.TabIndex = 9
        Me.CheckBoxB10.Text = "Revíry"
        Me.CheckBoxB10.UseVisualStyleBackColor = True
        '
        'CheckBoxB11
        '
        Me.CheckBoxB11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB11.Location = New System.Drawing.Point(17, 296)
        Me.CheckBoxB11.Name = "CheckBoxB11"
        Me.CheckBoxB11.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB11.TabIndex = 10
        Me.CheckBoxB11.Text = "Skupiny členů"
        Me.CheckBoxB11.UseVisualStyleBackColor = True
        '
        'CheckBoxB12
        '
        Me.CheckBoxB12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBoxB12.Location = New System.Drawing.Point(17, 323)
        Me.CheckBoxB12.Name = "CheckBoxB12"
        Me.CheckBoxB12.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxB12.TabIndex = 11
        Me.CheckBoxB12.Text = "Úřady"
        Me.CheckBoxB12.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 374)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(430, 374)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 34)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'VolbaDat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 420)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "VolbaDat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Volba skupin dat"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxA1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB12 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
