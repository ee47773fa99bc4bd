<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoExport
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
        Me.LabelCleni = New System.Windows.Forms.Label()
        Me.LabelVyznamenani = New System.Windows.Forms.Label()
        Me.LabelKarnaOpatreni = New System.Windows.Forms.Label()
        Me.LabelCleniRS = New System.Windows.Forms.Label()
        Me.LabelKontrolyRS = New System.Windows.Forms.Label()
        Me.LabelUlovkyKG = New System.Windows.Forms.Label()
        Me.LabelUlovkyKS = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelDochazky = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelPovolenky = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Členi"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 26)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Vyznamenání"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 26)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Kárná opatření"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 26)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Členi ryb.stráže"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 26)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Kontroly ryb.stráží"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(147, 26)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Úlovky kg"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 26)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Úlovky ks"
        '
        'LabelCleni
        '
        Me.LabelCleni.Location = New System.Drawing.Point(154, 10)
        Me.LabelCleni.Name = "LabelCleni"
        Me.LabelCleni.Size = New System.Drawing.Size(170, 25)
        Me.LabelCleni.TabIndex = 7
        Me.LabelCleni.Text = "0"
        Me.LabelCleni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelVyznamenani
        '
        Me.LabelVyznamenani.Location = New System.Drawing.Point(154, 35)
        Me.LabelVyznamenani.Name = "LabelVyznamenani"
        Me.LabelVyznamenani.Size = New System.Drawing.Size(170, 25)
        Me.LabelVyznamenani.TabIndex = 8
        Me.LabelVyznamenani.Text = "0"
        Me.LabelVyznamenani.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelKarnaOpatreni
        '
        Me.LabelKarnaOpatreni.Location = New System.Drawing.Point(154, 60)
        Me.LabelKarnaOpatreni.Name = "LabelKarnaOpatreni"
        Me.LabelKarnaOpatreni.Size = New System.Drawing.Size(170, 25)
        Me.LabelKarnaOpatreni.TabIndex = 9
        Me.LabelKarnaOpatreni.Text = "0"
        Me.LabelKarnaOpatreni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCleniRS
        '
        Me.LabelCleniRS.Location = New System.Drawing.Point(154, 85)
        Me.LabelCleniRS.Name = "LabelCleniRS"
        Me.LabelCleniRS.Size = New System.Drawing.Size(170, 25)
        Me.LabelCleniRS.TabIndex = 10
        Me.LabelCleniRS.Text = "0"
        Me.LabelCleniRS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelKontrolyRS
        '
        Me.LabelKontrolyRS.Location = New System.Drawing.Point(154, 110)
        Me.LabelKontrolyRS.Name = "LabelKontrolyRS"
        Me.LabelKontrolyRS.Size = New System.Drawing.Size(170, 25)
        Me.LabelKontrolyRS.TabIndex = 11
        Me.LabelKontrolyRS.Text = "0"
        Me.LabelKontrolyRS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUlovkyKG
        '
        Me.LabelUlovkyKG.Location = New System.Drawing.Point(154, 135)
        Me.LabelUlovkyKG.Name = "LabelUlovkyKG"
        Me.LabelUlovkyKG.Size = New System.Drawing.Size(170, 25)
        Me.LabelUlovkyKG.TabIndex = 12
        Me.LabelUlovkyKG.Text = "0"
        Me.LabelUlovkyKG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUlovkyKS
        '
        Me.LabelUlovkyKS.Location = New System.Drawing.Point(154, 160)
        Me.LabelUlovkyKS.Name = "LabelUlovkyKS"
        Me.LabelUlovkyKS.Size = New System.Drawing.Size(170, 25)
        Me.LabelUlovkyKS.TabIndex = 13
        Me.LabelUlovkyKS.Text = "0"
        Me.LabelUlovkyKS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(220, 238)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 30)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabelDochazky
        '
        Me.LabelDochazky.Location = New System.Drawing.Point(154, 185)
        Me.LabelDochazky.Name = "LabelDochazky"
        Me.LabelDochazky.Size = New System.Drawing.Size(170, 25)
        Me.LabelDochazky.TabIndex = 16
        Me.LabelDochazky.Text = "0"
        Me.LabelDochazky.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 185)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 26)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Docházky"
        '
        'LabelPovolenky
        '
        Me.LabelPovolenky.Location = New System.Drawing.Point(154, 210)
        Me.LabelPovolenky.Name = "LabelPovolenky"
        Me.LabelPovolenky.Size = New System.Drawing.Size(170, 25)
        Me.LabelPovolenky.TabIndex = 18
        Me.LabelPovolenky.Text = "0"
        Me.LabelPovolenky.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(147, 26)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Povolenky"
        '
        'InfoExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 278)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelPovolenky)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LabelDochazky)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelUlovkyKS)
        Me.Controls.Add(Me.LabelUlovkyKG)
        Me.Controls.Add(Me.LabelKontrolyRS)
        Me.Controls.Add(Me.LabelCleniRS)
        Me.Controls.Add(Me.LabelKarnaOpatreni)
        Me.Controls.Add(Me.LabelVyznamenani)
        Me.Controls.Add(Me.LabelCleni)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "InfoExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exportovaný soubor obsahuje"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelCleni As System.Windows.Forms.Label
    Friend WithEvents LabelVyznamenani As System.Windows.Forms.Label
    Friend WithEvents LabelKarnaOpatreni As System.Windows.Forms.Label
    Friend WithEvents LabelCleniRS As System.Windows.Forms.Label
    Friend WithEvents LabelKontrolyRS As System.Windows.Forms.Label
    Friend WithEvents LabelUlovkyKG As System.Windows.Forms.Label
    Friend WithEvents LabelUlovkyKS As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelDochazky As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LabelPovolenky As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
