<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VolbaExportUSO
    Inherits System.Windows.Forms.Form

    'Formulář přepisuje metodu Dispose pro vyčištění seznamu komponent.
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

    'Vyžadováno Návrhářem Windows Form
    Private components As System.ComponentModel.IContainer

    'POZNÁMKA: Následující procedura je vyžadovaná Návrhářem Windows Form
    'Můžete ji upravit použitím Návrháře Windows Form.  
    'Pro úpravy ji neupravujte pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelZaRok = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelClenu = New System.Windows.Forms.Label()
        Me.LabelUlovky = New System.Windows.Forms.Label()
        Me.LabelRS = New System.Windows.Forms.Label()
        Me.LabelVyznamenani = New System.Windows.Forms.Label()
        Me.LabelKarnaOpatreni = New System.Windows.Forms.Label()
        Me.LabelKontrolyRS = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.LabelZaRok)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(278, 108)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Exportovat data za rok "
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(14, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 23)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Číslo vaší MO"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(190, 31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 27)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(18, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "-"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabelZaRok
        '
        Me.LabelZaRok.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelZaRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelZaRok.Location = New System.Drawing.Point(99, 31)
        Me.LabelZaRok.Name = "LabelZaRok"
        Me.LabelZaRok.Size = New System.Drawing.Size(85, 27)
        Me.LabelZaRok.TabIndex = 0
        Me.LabelZaRok.Text = "2014"
        Me.LabelZaRok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(30, 378)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(247, 28)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Ověřit data"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(121, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 21)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Počet záznamů"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(26, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Karty členů"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(26, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Úlovky a docházky"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(26, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 23)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Členi Ryb. stráže"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(26, 283)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 23)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Vyznamenání"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(26, 303)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 23)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Kárná opatření"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 23)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Povinné"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(26, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 23)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Nepovinné"
        '
        'LabelClenu
        '
        Me.LabelClenu.Location = New System.Drawing.Point(202, 168)
        Me.LabelClenu.Name = "LabelClenu"
        Me.LabelClenu.Size = New System.Drawing.Size(75, 23)
        Me.LabelClenu.TabIndex = 10
        Me.LabelClenu.Text = "0"
        Me.LabelClenu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelUlovky
        '
        Me.LabelUlovky.Location = New System.Drawing.Point(202, 188)
        Me.LabelUlovky.Name = "LabelUlovky"
        Me.LabelUlovky.Size = New System.Drawing.Size(75, 23)
        Me.LabelUlovky.TabIndex = 11
        Me.LabelUlovky.Text = "0"
        Me.LabelUlovky.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRS
        '
        Me.LabelRS.Location = New System.Drawing.Point(202, 208)
        Me.LabelRS.Name = "LabelRS"
        Me.LabelRS.Size = New System.Drawing.Size(75, 23)
        Me.LabelRS.TabIndex = 12
        Me.LabelRS.Text = "0"
        Me.LabelRS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelVyznamenani
        '
        Me.LabelVyznamenani.Location = New System.Drawing.Point(202, 283)
        Me.LabelVyznamenani.Name = "LabelVyznamenani"
        Me.LabelVyznamenani.Size = New System.Drawing.Size(75, 23)
        Me.LabelVyznamenani.TabIndex = 13
        Me.LabelVyznamenani.Text = "0"
        Me.LabelVyznamenani.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKarnaOpatreni
        '
        Me.LabelKarnaOpatreni.Location = New System.Drawing.Point(202, 303)
        Me.LabelKarnaOpatreni.Name = "LabelKarnaOpatreni"
        Me.LabelKarnaOpatreni.Size = New System.Drawing.Size(75, 23)
        Me.LabelKarnaOpatreni.TabIndex = 14
        Me.LabelKarnaOpatreni.Text = "0"
        Me.LabelKarnaOpatreni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKontrolyRS
        '
        Me.LabelKontrolyRS.Location = New System.Drawing.Point(202, 228)
        Me.LabelKontrolyRS.Name = "LabelKontrolyRS"
        Me.LabelKontrolyRS.Size = New System.Drawing.Size(75, 23)
        Me.LabelKontrolyRS.TabIndex = 17
        Me.LabelKontrolyRS.Text = "0"
        Me.LabelKontrolyRS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(26, 228)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(155, 23)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Kontroly RS"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Yellow
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.Location = New System.Drawing.Point(30, 383)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(247, 28)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "Spustit export"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'LabelInfo
        '
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelInfo.Location = New System.Drawing.Point(30, 338)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(247, 34)
        Me.LabelInfo.TabIndex = 19
        Me.LabelInfo.Text = "Spusťte kontrolu počtů záznamů jednotlivých skupin dat..."
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(190, 72)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(74, 23)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Text = "0000"
        Me.TextBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VolbaExportUSO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 419)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LabelKontrolyRS)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LabelKarnaOpatreni)
        Me.Controls.Add(Me.LabelVyznamenani)
        Me.Controls.Add(Me.LabelRS)
        Me.Controls.Add(Me.LabelUlovky)
        Me.Controls.Add(Me.LabelClenu)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "VolbaExportUSO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nastavení exportu dat"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelZaRok As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelClenu As System.Windows.Forms.Label
    Friend WithEvents LabelUlovky As System.Windows.Forms.Label
    Friend WithEvents LabelRS As System.Windows.Forms.Label
    Friend WithEvents LabelVyznamenani As System.Windows.Forms.Label
    Friend WithEvents LabelKarnaOpatreni As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelKontrolyRS As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.Label
End Class
