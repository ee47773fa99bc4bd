<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PotiskPovolenek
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelKupon1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelKupon2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LabelKupon3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LabelKupon4 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Potisk vydaných povolenek"
        '
        'LabelKupon1
        '
        Me.LabelKupon1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKupon1.Location = New System.Drawing.Point(12, 42)
        Me.LabelKupon1.Name = "LabelKupon1"
        Me.LabelKupon1.Size = New System.Drawing.Size(150, 26)
        Me.LabelKupon1.TabIndex = 1
        Me.LabelKupon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(172, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Tisk povolenky"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'LabelKupon2
        '
        Me.LabelKupon2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKupon2.Location = New System.Drawing.Point(12, 78)
        Me.LabelKupon2.Name = "LabelKupon2"
        Me.LabelKupon2.Size = New System.Drawing.Size(150, 26)
        Me.LabelKupon2.TabIndex = 3
        Me.LabelKupon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(172, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 30)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Tisk povolenky"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'LabelKupon3
        '
        Me.LabelKupon3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKupon3.Location = New System.Drawing.Point(12, 114)
        Me.LabelKupon3.Name = "LabelKupon3"
        Me.LabelKupon3.Size = New System.Drawing.Size(150, 26)
        Me.LabelKupon3.TabIndex = 5
        Me.LabelKupon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(172, 112)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 30)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Tisk povolenky"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'LabelKupon4
        '
        Me.LabelKupon4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKupon4.Location = New System.Drawing.Point(12, 150)
        Me.LabelKupon4.Name = "LabelKupon4"
        Me.LabelKupon4.Size = New System.Drawing.Size(150, 26)
        Me.LabelKupon4.TabIndex = 7
        Me.LabelKupon4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(172, 148)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(170, 30)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Tisk povolenky"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(172, 190)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(170, 31)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Zavřít"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'PotiskPovolenek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 232)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LabelKupon4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LabelKupon3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LabelKupon2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelKupon1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "PotiskPovolenek"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Potisk povolenek"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelKupon1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelKupon2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LabelKupon3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LabelKupon4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
