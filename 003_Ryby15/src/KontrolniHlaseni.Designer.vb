<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KontrolniHlaseni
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblMO = New System.Windows.Forms.Label()
        Me.LblRok = New System.Windows.Forms.Label()
        Me.LblKarty = New System.Windows.Forms.Label()
        Me.LblCleniRS = New System.Windows.Forms.Label()
        Me.LblPovolenky = New System.Windows.Forms.Label()
        Me.LblUlovky = New System.Windows.Forms.Label()
        Me.LblKontroly = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(538, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kontrolní hlášení obsahuje informace o počtech těchto záznamů :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(74, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Počet karet členů "
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(74, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Číslo MO"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(74, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Počet členů RS"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(74, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(234, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Počet vydaných povolenek"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(74, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(179, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Data za rok "
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(74, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(234, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Počet záznamů úlovků"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(74, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(234, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Počet záznamů kontrol RS"
        '
        'LblMO
        '
        Me.LblMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblMO.Location = New System.Drawing.Point(352, 50)
        Me.LblMO.Name = "LblMO"
        Me.LblMO.Size = New System.Drawing.Size(116, 24)
        Me.LblMO.TabIndex = 8
        Me.LblMO.Text = "0"
        Me.LblMO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblRok
        '
        Me.LblRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblRok.Location = New System.Drawing.Point(352, 75)
        Me.LblRok.Name = "LblRok"
        Me.LblRok.Size = New System.Drawing.Size(116, 24)
        Me.LblRok.TabIndex = 9
        Me.LblRok.Text = "0"
        Me.LblRok.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblKarty
        '
        Me.LblKarty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblKarty.Location = New System.Drawing.Point(352, 100)
        Me.LblKarty.Name = "LblKarty"
        Me.LblKarty.Size = New System.Drawing.Size(116, 24)
        Me.LblKarty.TabIndex = 10
        Me.LblKarty.Text = "0"
        Me.LblKarty.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblCleniRS
        '
        Me.LblCleniRS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblCleniRS.Location = New System.Drawing.Point(352, 125)
        Me.LblCleniRS.Name = "LblCleniRS"
        Me.LblCleniRS.Size = New System.Drawing.Size(116, 24)
        Me.LblCleniRS.TabIndex = 11
        Me.LblCleniRS.Text = "0"
        Me.LblCleniRS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblPovolenky
        '
        Me.LblPovolenky.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblPovolenky.Location = New System.Drawing.Point(352, 150)
        Me.LblPovolenky.Name = "LblPovolenky"
        Me.LblPovolenky.Size = New System.Drawing.Size(116, 24)
        Me.LblPovolenky.TabIndex = 12
        Me.LblPovolenky.Text = "0"
        Me.LblPovolenky.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblUlovky
        '
        Me.LblUlovky.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblUlovky.Location = New System.Drawing.Point(352, 175)
        Me.LblUlovky.Name = "LblUlovky"
        Me.LblUlovky.Size = New System.Drawing.Size(116, 24)
        Me.LblUlovky.TabIndex = 13
        Me.LblUlovky.Text = "0"
        Me.LblUlovky.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblKontroly
        '
        Me.LblKontroly.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblKontroly.Location = New System.Drawing.Point(352, 200)
        Me.LblKontroly.Name = "LblKontroly"
        Me.LblKontroly.Size = New System.Drawing.Size(116, 24)
        Me.LblKontroly.TabIndex = 14
        Me.LblKontroly.Text = "0"
        Me.LblKontroly.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(252, 227)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 28)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'KontrolniHlaseni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 260)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LblKontroly)
        Me.Controls.Add(Me.LblUlovky)
        Me.Controls.Add(Me.LblPovolenky)
        Me.Controls.Add(Me.LblCleniRS)
        Me.Controls.Add(Me.LblKarty)
        Me.Controls.Add(Me.LblRok)
        Me.Controls.Add(Me.LblMO)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "KontrolniHlaseni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kontrolní hlášení"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblMO As System.Windows.Forms.Label
    Friend WithEvents LblRok As System.Windows.Forms.Label
    Friend WithEvents LblKarty As System.Windows.Forms.Label
    Friend WithEvents LblCleniRS As System.Windows.Forms.Label
    Friend WithEvents LblPovolenky As System.Windows.Forms.Label
    Friend WithEvents LblUlovky As System.Windows.Forms.Label
    Friend WithEvents LblKontroly As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
