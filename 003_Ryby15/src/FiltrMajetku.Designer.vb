<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrMajetku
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
        Me.ComboBoxMisto = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxOsoba = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxSkupina = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxRadit = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'ComboBoxMisto
        '
        Me.ComboBoxMisto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMisto.FormattingEnabled = True
        Me.ComboBoxMisto.Items.AddRange(New Object() {"vše"})
        Me.ComboBoxMisto.Location = New System.Drawing.Point(174, 10)
        Me.ComboBoxMisto.Name = "ComboBoxMisto"
        Me.ComboBoxMisto.Size = New System.Drawing.Size(213, 28)
        Me.ComboBoxMisto.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Umístění"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Odpovědná osoba"
        '
        'ComboBoxOsoba
        '
        Me.ComboBoxOsoba.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsoba.FormattingEnabled = True
        Me.ComboBoxOsoba.Items.AddRange(New Object() {"vše"})
        Me.ComboBoxOsoba.Location = New System.Drawing.Point(174, 40)
        Me.ComboBoxOsoba.Name = "ComboBoxOsoba"
        Me.ComboBoxOsoba.Size = New System.Drawing.Size(213, 28)
        Me.ComboBoxOsoba.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(14, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Skupina"
        '
        'ComboBoxSkupina
        '
        Me.ComboBoxSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSkupina.FormattingEnabled = True
        Me.ComboBoxSkupina.Items.AddRange(New Object() {"vše"})
        Me.ComboBoxSkupina.Location = New System.Drawing.Point(174, 70)
        Me.ComboBoxSkupina.Name = "ComboBoxSkupina"
        Me.ComboBoxSkupina.Size = New System.Drawing.Size(213, 28)
        Me.ComboBoxSkupina.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 29)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(258, 136)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 29)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(14, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Seřadit podle "
        '
        'ComboBoxRadit
        '
        Me.ComboBoxRadit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRadit.FormattingEnabled = True
        Me.ComboBoxRadit.Items.AddRange(New Object() {"invent. čísel", "názvů"})
        Me.ComboBoxRadit.Location = New System.Drawing.Point(174, 100)
        Me.ComboBoxRadit.Name = "ComboBoxRadit"
        Me.ComboBoxRadit.Size = New System.Drawing.Size(213, 28)
        Me.ComboBoxRadit.TabIndex = 7
        '
        'FiltrMajetku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 171)
        Me.Controls.Add(Me.ComboBoxRadit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxSkupina)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxOsoba)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxMisto)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrMajetku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr majetku"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ComboBoxMisto As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxOsoba As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSkupina As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRadit As System.Windows.Forms.ComboBox
End Class
