<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NastaveniPotiskuPovolenkyCRS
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
        Me.TxtDne_Y = New System.Windows.Forms.TextBox()
        Me.TxtVydal_Y = New System.Windows.Forms.TextBox()
        Me.TxtClenMO_Y = New System.Windows.Forms.TextBox()
        Me.TxtAdresa2_Y = New System.Windows.Forms.TextBox()
        Me.TxtAdresa1_Y = New System.Windows.Forms.TextBox()
        Me.TxtDrzitel_Y = New System.Windows.Forms.TextBox()
        Me.TxtPlatnostDO_Y = New System.Windows.Forms.TextBox()
        Me.TxtPlatnostOD_Y = New System.Windows.Forms.TextBox()
        Me.TxtDne_X = New System.Windows.Forms.TextBox()
        Me.TxtVydal_X = New System.Windows.Forms.TextBox()
        Me.TxtClenMO_X = New System.Windows.Forms.TextBox()
        Me.TxtAdresa2_X = New System.Windows.Forms.TextBox()
        Me.TxtAdresa1_X = New System.Windows.Forms.TextBox()
        Me.TxtDrzitel_X = New System.Windows.Forms.TextBox()
        Me.TxtPlatnostDO_X = New System.Windows.Forms.TextBox()
        Me.TxtPlatnostOD_X = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCisloPovolenky_Y = New System.Windows.Forms.TextBox()
        Me.TxtCisloPovolenky_X = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtListek_Y = New System.Windows.Forms.TextBox()
        Me.TxtListek_X = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TxtDne_Y
        '
        Me.TxtDne_Y.Location = New System.Drawing.Point(369, 298)
        Me.TxtDne_Y.MaxLength = 5
        Me.TxtDne_Y.Name = "TxtDne_Y"
        Me.TxtDne_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtDne_Y.TabIndex = 32
        '
        'TxtVydal_Y
        '
        Me.TxtVydal_Y.Location = New System.Drawing.Point(369, 271)
        Me.TxtVydal_Y.MaxLength = 5
        Me.TxtVydal_Y.Name = "TxtVydal_Y"
        Me.TxtVydal_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtVydal_Y.TabIndex = 29
        '
        'TxtClenMO_Y
        '
        Me.TxtClenMO_Y.Location = New System.Drawing.Point(369, 217)
        Me.TxtClenMO_Y.MaxLength = 5
        Me.TxtClenMO_Y.Name = "TxtClenMO_Y"
        Me.TxtClenMO_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtClenMO_Y.TabIndex = 23
        '
        'TxtAdresa2_Y
        '
        Me.TxtAdresa2_Y.Location = New System.Drawing.Point(369, 190)
        Me.TxtAdresa2_Y.MaxLength = 5
        Me.TxtAdresa2_Y.Name = "TxtAdresa2_Y"
        Me.TxtAdresa2_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtAdresa2_Y.TabIndex = 20
        '
        'TxtAdresa1_Y
        '
        Me.TxtAdresa1_Y.Location = New System.Drawing.Point(369, 163)
        Me.TxtAdresa1_Y.MaxLength = 5
        Me.TxtAdresa1_Y.Name = "TxtAdresa1_Y"
        Me.TxtAdresa1_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtAdresa1_Y.TabIndex = 17
        '
        'TxtDrzitel_Y
        '
        Me.TxtDrzitel_Y.Location = New System.Drawing.Point(369, 136)
        Me.TxtDrzitel_Y.MaxLength = 5
        Me.TxtDrzitel_Y.Name = "TxtDrzitel_Y"
        Me.TxtDrzitel_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtDrzitel_Y.TabIndex = 14
        '
        'TxtPlatnostDO_Y
        '
        Me.TxtPlatnostDO_Y.Location = New System.Drawing.Point(369, 109)
        Me.TxtPlatnostDO_Y.MaxLength = 5
        Me.TxtPlatnostDO_Y.Name = "TxtPlatnostDO_Y"
        Me.TxtPlatnostDO_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtPlatnostDO_Y.TabIndex = 11
        '
        'TxtPlatnostOD_Y
        '
        Me.TxtPlatnostOD_Y.Location = New System.Drawing.Point(369, 82)
        Me.TxtPlatnostOD_Y.MaxLength = 5
        Me.TxtPlatnostOD_Y.Name = "TxtPlatnostOD_Y"
        Me.TxtPlatnostOD_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtPlatnostOD_Y.TabIndex = 8
        '
        'TxtDne_X
        '
        Me.TxtDne_X.Location = New System.Drawing.Point(250, 298)
        Me.TxtDne_X.MaxLength = 5
        Me.TxtDne_X.Name = "TxtDne_X"
        Me.TxtDne_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtDne_X.TabIndex = 31
        '
        'TxtVydal_X
        '
        Me.TxtVydal_X.Location = New System.Drawing.Point(250, 271)
        Me.TxtVydal_X.MaxLength = 5
        Me.TxtVydal_X.Name = "TxtVydal_X"
        Me.TxtVydal_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtVydal_X.TabIndex = 28
        '
        'TxtClenMO_X
        '
        Me.TxtClenMO_X.Location = New System.Drawing.Point(250, 217)
        Me.TxtClenMO_X.MaxLength = 5
        Me.TxtClenMO_X.Name = "TxtClenMO_X"
        Me.TxtClenMO_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtClenMO_X.TabIndex = 22
        '
        'TxtAdresa2_X
        '
        Me.TxtAdresa2_X.Location = New System.Drawing.Point(250, 190)
        Me.TxtAdresa2_X.MaxLength = 5
        Me.TxtAdresa2_X.Name = "TxtAdresa2_X"
        Me.TxtAdresa2_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtAdresa2_X.TabIndex = 19
        '
        'TxtAdresa1_X
        '
        Me.TxtAdresa1_X.Location = New System.Drawing.Point(250, 163)
        Me.TxtAdresa1_X.MaxLength = 5
        Me.TxtAdresa1_X.Name = "TxtAdresa1_X"
        Me.TxtAdresa1_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtAdresa1_X.TabIndex = 16
        '
        'TxtDrzitel_X
        '
        Me.TxtDrzitel_X.Location = New System.Drawing.Point(250, 136)
        Me.TxtDrzitel_X.MaxLength = 5
        Me.TxtDrzitel_X.Name = "TxtDrzitel_X"
        Me.TxtDrzitel_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtDrzitel_X.TabIndex = 13
        '
        'TxtPlatnostDO_X
        '
        Me.TxtPlatnostDO_X.Location = New System.Drawing.Point(250, 109)
        Me.TxtPlatnostDO_X.MaxLength = 5
        Me.TxtPlatnostDO_X.Name = "TxtPlatnostDO_X"
        Me.TxtPlatnostDO_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtPlatnostDO_X.TabIndex = 10
        '
        'TxtPlatnostOD_X
        '
        Me.TxtPlatnostOD_X.Location = New System.Drawing.Point(250, 82)
        Me.TxtPlatnostOD_X.MaxLength = 5
        Me.TxtPlatnostOD_X.Name = "TxtPlatnostOD_X"
        Me.TxtPlatnostOD_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtPlatnostOD_X.TabIndex = 7
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(318, 427)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(151, 32)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(15, 427)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(151, 32)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Uložit nastavení"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LabelInfo
        '
        Me.LabelInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelInfo.Location = New System.Drawing.Point(15, 331)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(454, 91)
        Me.LabelInfo.TabIndex = 33
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(11, 300)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(225, 20)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Dne"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 273)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(225, 20)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Vydal"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(11, 219)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(225, 20)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Člen MO ČRS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(11, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(225, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Adresa (2.řádek)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(11, 165)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(225, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Adresa (1.řádek)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(11, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(225, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Jméno, příjmení, titul držitele"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(225, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Doba platnosti do"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(11, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Doba platnosti od"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(369, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 44)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Svislá pozice"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(250, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 44)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Vodorovná pozice"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tištěná kolonka"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCisloPovolenky_Y
        '
        Me.TxtCisloPovolenky_Y.Location = New System.Drawing.Point(369, 55)
        Me.TxtCisloPovolenky_Y.MaxLength = 5
        Me.TxtCisloPovolenky_Y.Name = "TxtCisloPovolenky_Y"
        Me.TxtCisloPovolenky_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtCisloPovolenky_Y.TabIndex = 5
        '
        'TxtCisloPovolenky_X
        '
        Me.TxtCisloPovolenky_X.Location = New System.Drawing.Point(250, 55)
        Me.TxtCisloPovolenky_X.MaxLength = 5
        Me.TxtCisloPovolenky_X.Name = "TxtCisloPovolenky_X"
        Me.TxtCisloPovolenky_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtCisloPovolenky_X.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(11, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(225, 20)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Číslo povolenky (kupon)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtListek_Y
        '
        Me.TxtListek_Y.Location = New System.Drawing.Point(369, 244)
        Me.TxtListek_Y.MaxLength = 5
        Me.TxtListek_Y.Name = "TxtListek_Y"
        Me.TxtListek_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtListek_Y.TabIndex = 26
        '
        'TxtListek_X
        '
        Me.TxtListek_X.Location = New System.Drawing.Point(250, 244)
        Me.TxtListek_X.MaxLength = 5
        Me.TxtListek_X.Name = "TxtListek_X"
        Me.TxtListek_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtListek_X.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(11, 246)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(225, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Státní rybářský lístek"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NastaveniPotiskuPovolenkyCRS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 465)
        Me.Controls.Add(Me.TxtListek_Y)
        Me.Controls.Add(Me.TxtListek_X)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtCisloPovolenky_Y)
        Me.Controls.Add(Me.TxtCisloPovolenky_X)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtDne_Y)
        Me.Controls.Add(Me.TxtVydal_Y)
        Me.Controls.Add(Me.TxtClenMO_Y)
        Me.Controls.Add(Me.TxtAdresa2_Y)
        Me.Controls.Add(Me.TxtAdresa1_Y)
        Me.Controls.Add(Me.TxtDrzitel_Y)
        Me.Controls.Add(Me.TxtPlatnostDO_Y)
        Me.Controls.Add(Me.TxtPlatnostOD_Y)
        Me.Controls.Add(Me.TxtDne_X)
        Me.Controls.Add(Me.TxtVydal_X)
        Me.Controls.Add(Me.TxtClenMO_X)
        Me.Controls.Add(Me.TxtAdresa2_X)
        Me.Controls.Add(Me.TxtAdresa1_X)
        Me.Controls.Add(Me.TxtDrzitel_X)
        Me.Controls.Add(Me.TxtPlatnostDO_X)
        Me.Controls.Add(Me.TxtPlatnostOD_X)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "NastaveniPotiskuPovolenkyCRS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nastavení potisku povolenky ČRS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtDne_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtVydal_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtClenMO_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdresa2_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdresa1_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtDrzitel_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtPlatnostDO_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtPlatnostOD_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtDne_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtVydal_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtClenMO_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdresa2_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdresa1_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtDrzitel_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtPlatnostDO_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtPlatnostOD_X As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCisloPovolenky_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtCisloPovolenky_X As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtListek_Y As System.Windows.Forms.TextBox
    Friend WithEvents TxtListek_X As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
