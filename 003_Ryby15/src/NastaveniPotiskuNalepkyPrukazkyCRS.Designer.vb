<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NastaveniPotiskuNalepkyPrukazkyCRS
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
        Me.TxtCisloLegitimace_X = New System.Windows.Forms.TextBox()
        Me.TxtCisloLegitimace_Y = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtJmeno_X = New System.Windows.Forms.TextBox()
        Me.TxtJmeno_Y = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtPrijmeni_X = New System.Windows.Forms.TextBox()
        Me.TxtPrijmeni_Y = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtDatumNarozeni_X = New System.Windows.Forms.TextBox()
        Me.TxtDatumNarozeni_Y = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtClenOdRoku_X = New System.Windows.Forms.TextBox()
        Me.TxtClenOdRoku_Y = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtUliceCP_X = New System.Windows.Forms.TextBox()
        Me.TxtUliceCP_Y = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtMestoPSC_X = New System.Windows.Forms.TextBox()
        Me.TxtMestoPSC_Y = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtVekovaSkupina_X = New System.Windows.Forms.TextBox()
        Me.TxtVekovaSkupina_Y = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtSkupinaClenu_X = New System.Windows.Forms.TextBox()
        Me.TxtSkupinaClenu_Y = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtBrigadniOmezeni_X = New System.Windows.Forms.TextBox()
        Me.TxtBrigadniOmezeni_Y = New System.Windows.Forms.TextBox()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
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
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(11, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Číslo legitimace"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCisloLegitimace_X
        '
        Me.TxtCisloLegitimace_X.Location = New System.Drawing.Point(250, 55)
        Me.TxtCisloLegitimace_X.MaxLength = 5
        Me.TxtCisloLegitimace_X.Name = "TxtCisloLegitimace_X"
        Me.TxtCisloLegitimace_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtCisloLegitimace_X.TabIndex = 4
        '
        'TxtCisloLegitimace_Y
        '
        Me.TxtCisloLegitimace_Y.Location = New System.Drawing.Point(369, 55)
        Me.TxtCisloLegitimace_Y.MaxLength = 5
        Me.TxtCisloLegitimace_Y.Name = "TxtCisloLegitimace_Y"
        Me.TxtCisloLegitimace_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtCisloLegitimace_Y.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(225, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Jméno"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtJmeno_X
        '
        Me.TxtJmeno_X.Location = New System.Drawing.Point(250, 82)
        Me.TxtJmeno_X.MaxLength = 5
        Me.TxtJmeno_X.Name = "TxtJmeno_X"
        Me.TxtJmeno_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtJmeno_X.TabIndex = 7
        '
        'TxtJmeno_Y
        '
        Me.TxtJmeno_Y.Location = New System.Drawing.Point(369, 82)
        Me.TxtJmeno_Y.MaxLength = 5
        Me.TxtJmeno_Y.Name = "TxtJmeno_Y"
        Me.TxtJmeno_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtJmeno_Y.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(11, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(225, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Příjmení"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtPrijmeni_X
        '
        Me.TxtPrijmeni_X.Location = New System.Drawing.Point(250, 109)
        Me.TxtPrijmeni_X.MaxLength = 5
        Me.TxtPrijmeni_X.Name = "TxtPrijmeni_X"
        Me.TxtPrijmeni_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtPrijmeni_X.TabIndex = 10
        '
        'TxtPrijmeni_Y
        '
        Me.TxtPrijmeni_Y.Location = New System.Drawing.Point(369, 109)
        Me.TxtPrijmeni_Y.MaxLength = 5
        Me.TxtPrijmeni_Y.Name = "TxtPrijmeni_Y"
        Me.TxtPrijmeni_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtPrijmeni_Y.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(11, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(225, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Datum narození"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDatumNarozeni_X
        '
        Me.TxtDatumNarozeni_X.Location = New System.Drawing.Point(250, 136)
        Me.TxtDatumNarozeni_X.MaxLength = 5
        Me.TxtDatumNarozeni_X.Name = "TxtDatumNarozeni_X"
        Me.TxtDatumNarozeni_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtDatumNarozeni_X.TabIndex = 13
        '
        'TxtDatumNarozeni_Y
        '
        Me.TxtDatumNarozeni_Y.Location = New System.Drawing.Point(369, 136)
        Me.TxtDatumNarozeni_Y.MaxLength = 5
        Me.TxtDatumNarozeni_Y.Name = "TxtDatumNarozeni_Y"
        Me.TxtDatumNarozeni_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtDatumNarozeni_Y.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(11, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(225, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Člen od roku"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtClenOdRoku_X
        '
        Me.TxtClenOdRoku_X.Location = New System.Drawing.Point(250, 163)
        Me.TxtClenOdRoku_X.MaxLength = 5
        Me.TxtClenOdRoku_X.Name = "TxtClenOdRoku_X"
        Me.TxtClenOdRoku_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtClenOdRoku_X.TabIndex = 16
        '
        'TxtClenOdRoku_Y
        '
        Me.TxtClenOdRoku_Y.Location = New System.Drawing.Point(369, 163)
        Me.TxtClenOdRoku_Y.MaxLength = 5
        Me.TxtClenOdRoku_Y.Name = "TxtClenOdRoku_Y"
        Me.TxtClenOdRoku_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtClenOdRoku_Y.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(11, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(225, 20)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Ulice a č.p. (Adresa 1.řádek)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtUliceCP_X
        '
        Me.TxtUliceCP_X.Location = New System.Drawing.Point(250, 190)
        Me.TxtUliceCP_X.MaxLength = 5
        Me.TxtUliceCP_X.Name = "TxtUliceCP_X"
        Me.TxtUliceCP_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtUliceCP_X.TabIndex = 19
        '
        'TxtUliceCP_Y
        '
        Me.TxtUliceCP_Y.Location = New System.Drawing.Point(369, 190)
        Me.TxtUliceCP_Y.MaxLength = 5
        Me.TxtUliceCP_Y.Name = "TxtUliceCP_Y"
        Me.TxtUliceCP_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtUliceCP_Y.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 219)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(225, 20)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Město a PSČ (Adresa 2.řádek)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMestoPSC_X
        '
        Me.TxtMestoPSC_X.Location = New System.Drawing.Point(250, 217)
        Me.TxtMestoPSC_X.MaxLength = 5
        Me.TxtMestoPSC_X.Name = "TxtMestoPSC_X"
        Me.TxtMestoPSC_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtMestoPSC_X.TabIndex = 22
        '
        'TxtMestoPSC_Y
        '
        Me.TxtMestoPSC_Y.Location = New System.Drawing.Point(369, 217)
        Me.TxtMestoPSC_Y.MaxLength = 5
        Me.TxtMestoPSC_Y.Name = "TxtMestoPSC_Y"
        Me.TxtMestoPSC_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtMestoPSC_Y.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(11, 246)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(225, 20)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Věková skupina"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtVekovaSkupina_X
        '
        Me.TxtVekovaSkupina_X.Location = New System.Drawing.Point(250, 244)
        Me.TxtVekovaSkupina_X.MaxLength = 5
        Me.TxtVekovaSkupina_X.Name = "TxtVekovaSkupina_X"
        Me.TxtVekovaSkupina_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtVekovaSkupina_X.TabIndex = 25
        '
        'TxtVekovaSkupina_Y
        '
        Me.TxtVekovaSkupina_Y.Location = New System.Drawing.Point(369, 244)
        Me.TxtVekovaSkupina_Y.MaxLength = 5
        Me.TxtVekovaSkupina_Y.Name = "TxtVekovaSkupina_Y"
        Me.TxtVekovaSkupina_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtVekovaSkupina_Y.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(11, 273)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(225, 20)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Skupina člena"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSkupinaClenu_X
        '
        Me.TxtSkupinaClenu_X.Location = New System.Drawing.Point(250, 271)
        Me.TxtSkupinaClenu_X.MaxLength = 5
        Me.TxtSkupinaClenu_X.Name = "TxtSkupinaClenu_X"
        Me.TxtSkupinaClenu_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtSkupinaClenu_X.TabIndex = 28
        '
        'TxtSkupinaClenu_Y
        '
        Me.TxtSkupinaClenu_Y.Location = New System.Drawing.Point(369, 271)
        Me.TxtSkupinaClenu_Y.MaxLength = 5
        Me.TxtSkupinaClenu_Y.Name = "TxtSkupinaClenu_Y"
        Me.TxtSkupinaClenu_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtSkupinaClenu_Y.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(11, 300)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(225, 20)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Brigádní omezení"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtBrigadniOmezeni_X
        '
        Me.TxtBrigadniOmezeni_X.Location = New System.Drawing.Point(250, 298)
        Me.TxtBrigadniOmezeni_X.MaxLength = 5
        Me.TxtBrigadniOmezeni_X.Name = "TxtBrigadniOmezeni_X"
        Me.TxtBrigadniOmezeni_X.Size = New System.Drawing.Size(100, 26)
        Me.TxtBrigadniOmezeni_X.TabIndex = 31
        '
        'TxtBrigadniOmezeni_Y
        '
        Me.TxtBrigadniOmezeni_Y.Location = New System.Drawing.Point(369, 298)
        Me.TxtBrigadniOmezeni_Y.MaxLength = 5
        Me.TxtBrigadniOmezeni_Y.Name = "TxtBrigadniOmezeni_Y"
        Me.TxtBrigadniOmezeni_Y.Size = New System.Drawing.Size(100, 26)
        Me.TxtBrigadniOmezeni_Y.TabIndex = 32
        '
        'LabelInfo
        '
        Me.LabelInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelInfo.Location = New System.Drawing.Point(15, 332)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(454, 91)
        Me.LabelInfo.TabIndex = 33
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(15, 428)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(151, 32)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Uložit nastavení"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(318, 428)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(151, 32)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'NastaveniPotiskuNalepkyPrukazkyCRS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 466)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.TxtBrigadniOmezeni_Y)
        Me.Controls.Add(Me.TxtBrigadniOmezeni_X)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtSkupinaClenu_Y)
        Me.Controls.Add(Me.TxtSkupinaClenu_X)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtVekovaSkupina_Y)
        Me.Controls.Add(Me.TxtVekovaSkupina_X)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtMestoPSC_Y)
        Me.Controls.Add(Me.TxtMestoPSC_X)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtUliceCP_Y)
        Me.Controls.Add(Me.TxtUliceCP_X)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtClenOdRoku_Y)
        Me.Controls.Add(Me.TxtClenOdRoku_X)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtDatumNarozeni_Y)
        Me.Controls.Add(Me.TxtDatumNarozeni_X)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtPrijmeni_Y)
        Me.Controls.Add(Me.TxtPrijmeni_X)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtJmeno_Y)
        Me.Controls.Add(Me.TxtJmeno_X)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtCisloLegitimace_Y)
        Me.Controls.Add(Me.TxtCisloLegitimace_X)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "NastaveniPotiskuNalepkyPrukazkyCRS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nastavení potisku nálepky průkazky ČRS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtCisloLegitimace_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtCisloLegitimace_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtJmeno_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtJmeno_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtPrijmeni_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrijmeni_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtDatumNarozeni_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatumNarozeni_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtClenOdRoku_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtClenOdRoku_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtUliceCP_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtUliceCP_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtMestoPSC_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtMestoPSC_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtVekovaSkupina_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtVekovaSkupina_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtSkupinaClenu_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtSkupinaClenu_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtBrigadniOmezeni_X As System.Windows.Forms.TextBox
    Friend WithEvents TxtBrigadniOmezeni_Y As System.Windows.Forms.TextBox
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
