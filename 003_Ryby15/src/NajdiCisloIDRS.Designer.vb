<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NajdiCisloIDRS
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
        Me.ComboBoxClenMO = New System.Windows.Forms.ComboBox()
        Me.ComboBoxClenRS = New System.Windows.Forms.ComboBox()
        Me.ComboBoxRevir = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBoxClenMO
        '
        Me.ComboBoxClenMO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxClenMO.FormattingEnabled = True
        Me.ComboBoxClenMO.Items.AddRange(New Object() {"0000000000 Host"})
        Me.ComboBoxClenMO.Location = New System.Drawing.Point(134, 70)
        Me.ComboBoxClenMO.Name = "ComboBoxClenMO"
        Me.ComboBoxClenMO.Size = New System.Drawing.Size(495, 28)
        Me.ComboBoxClenMO.TabIndex = 7
        '
        'ComboBoxClenRS
        '
        Me.ComboBoxClenRS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxClenRS.FormattingEnabled = True
        Me.ComboBoxClenRS.Location = New System.Drawing.Point(134, 10)
        Me.ComboBoxClenRS.Name = "ComboBoxClenRS"
        Me.ComboBoxClenRS.Size = New System.Drawing.Size(495, 28)
        Me.ComboBoxClenRS.TabIndex = 1
        '
        'ComboBoxRevir
        '
        Me.ComboBoxRevir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRevir.FormattingEnabled = True
        Me.ComboBoxRevir.Location = New System.Drawing.Point(134, 40)
        Me.ComboBoxRevir.Name = "ComboBoxRevir"
        Me.ComboBoxRevir.Size = New System.Drawing.Size(495, 28)
        Me.ComboBoxRevir.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 28)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Revír"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 28)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Číslo odznaku"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 28)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "č.leg.  člena"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(636, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 28)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Vlož"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(636, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 28)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Vlož"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(636, 70)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(52, 28)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Vlož"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'NajdiCisloIDRS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 105)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxClenMO)
        Me.Controls.Add(Me.ComboBoxClenRS)
        Me.Controls.Add(Me.ComboBoxRevir)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "NajdiCisloIDRS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vyhledání identifikačního údaje"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBoxClenMO As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxClenRS As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRevir As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
