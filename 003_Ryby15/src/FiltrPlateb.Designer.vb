<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrPlateb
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
        Me.RadioButtonA1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonA3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonB1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonC1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonA3)
        Me.GroupBox1.Controls.Add(Me.RadioButtonA2)
        Me.GroupBox1.Controls.Add(Me.RadioButtonA1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(427, 58)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = " Vybrat záznamy "
        '
        'RadioButtonA1
        '
        Me.RadioButtonA1.Checked = True
        Me.RadioButtonA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA1.Location = New System.Drawing.Point(20, 23)
        Me.RadioButtonA1.Name = "RadioButtonA1"
        Me.RadioButtonA1.Size = New System.Drawing.Size(120, 25)
        Me.RadioButtonA1.TabIndex = 1
        Me.RadioButtonA1.TabStop = True
        Me.RadioButtonA1.Text = "Všechny"
        Me.RadioButtonA1.UseVisualStyleBackColor = True
        '
        'RadioButtonA2
        '
        Me.RadioButtonA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA2.Location = New System.Drawing.Point(150, 23)
        Me.RadioButtonA2.Name = "RadioButtonA2"
        Me.RadioButtonA2.Size = New System.Drawing.Size(130, 25)
        Me.RadioButtonA2.TabIndex = 2
        Me.RadioButtonA2.Text = "Pouze příjmy"
        Me.RadioButtonA2.UseVisualStyleBackColor = True
        '
        'RadioButtonA3
        '
        Me.RadioButtonA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonA3.Location = New System.Drawing.Point(280, 23)
        Me.RadioButtonA3.Name = "RadioButtonA3"
        Me.RadioButtonA3.Size = New System.Drawing.Size(130, 25)
        Me.RadioButtonA3.TabIndex = 3
        Me.RadioButtonA3.Text = "Pouze výdaje"
        Me.RadioButtonA3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonB3)
        Me.GroupBox2.Controls.Add(Me.RadioButtonB2)
        Me.GroupBox2.Controls.Add(Me.RadioButtonB1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 68)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(427, 58)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Text = " Způsob platby "
        '
        'RadioButtonB1
        '
        Me.RadioButtonB1.Checked = True
        Me.RadioButtonB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB1.Location = New System.Drawing.Point(20, 23)
        Me.RadioButtonB1.Name = "RadioButtonB1"
        Me.RadioButtonB1.Size = New System.Drawing.Size(120, 25)
        Me.RadioButtonB1.TabIndex = 5
        Me.RadioButtonB1.TabStop = True
        Me.RadioButtonB1.Text = "Všechny"
        Me.RadioButtonB1.UseVisualStyleBackColor = True
        '
        'RadioButtonB2
        '
        Me.RadioButtonB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB2.Location = New System.Drawing.Point(150, 23)
        Me.RadioButtonB2.Name = "RadioButtonB2"
        Me.RadioButtonB2.Size = New System.Drawing.Size(120, 25)
        Me.RadioButtonB2.TabIndex = 6
        Me.RadioButtonB2.Text = "Hotově"
        Me.RadioButtonB2.UseVisualStyleBackColor = True
        '
        'RadioButtonB3
        '
        Me.RadioButtonB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonB3.Location = New System.Drawing.Point(280, 23)
        Me.RadioButtonB3.Name = "RadioButtonB3"
        Me.RadioButtonB3.Size = New System.Drawing.Size(120, 25)
        Me.RadioButtonB3.TabIndex = 7
        Me.RadioButtonB3.Text = "Převodem"
        Me.RadioButtonB3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonC2)
        Me.GroupBox3.Controls.Add(Me.RadioButtonC1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(427, 58)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.Text = " Řadit podle "
        '
        'RadioButtonC1
        '
        Me.RadioButtonC1.Checked = True
        Me.RadioButtonC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC1.Location = New System.Drawing.Point(20, 23)
        Me.RadioButtonC1.Name = "RadioButtonC1"
        Me.RadioButtonC1.Size = New System.Drawing.Size(120, 25)
        Me.RadioButtonC1.TabIndex = 9
        Me.RadioButtonC1.TabStop = True
        Me.RadioButtonC1.Text = "Data"
        Me.RadioButtonC1.UseVisualStyleBackColor = True
        '
        'RadioButtonC2
        '
        Me.RadioButtonC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonC2.Location = New System.Drawing.Point(150, 23)
        Me.RadioButtonC2.Name = "RadioButtonC2"
        Me.RadioButtonC2.Size = New System.Drawing.Size(170, 25)
        Me.RadioButtonC2.TabIndex = 10
        Me.RadioButtonC2.Text = "Čísla dokladu"
        Me.RadioButtonC2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(427, 26)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Vždy pouze za aktuálně nastavený rok!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 286)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 32)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(316, 286)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(123, 32)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FiltrPlateb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 330)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrPlateb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznamy plateb"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonA1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonA2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonA3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonC1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
