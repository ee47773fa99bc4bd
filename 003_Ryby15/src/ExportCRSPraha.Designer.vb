<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportCRSPraha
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
        Me.ProgressBarPovolenky = New System.Windows.Forms.ProgressBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ProgressBarUlovky = New System.Windows.Forms.ProgressBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LabelCisloMO = New System.Windows.Forms.Label()
        Me.LabelUzivatel = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LabelRok = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBarPovolenky)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(538, 54)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Export druhů povolenek "
        '
        'ProgressBarPovolenky
        '
        Me.ProgressBarPovolenky.Location = New System.Drawing.Point(11, 24)
        Me.ProgressBarPovolenky.Name = "ProgressBarPovolenky"
        Me.ProgressBarPovolenky.Size = New System.Drawing.Size(514, 21)
        Me.ProgressBarPovolenky.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ProgressBarUlovky)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 114)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(538, 54)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Export záznamů úlovků"
        '
        'ProgressBarUlovky
        '
        Me.ProgressBarUlovky.Location = New System.Drawing.Point(11, 24)
        Me.ProgressBarUlovky.Name = "ProgressBarUlovky"
        Me.ProgressBarUlovky.Size = New System.Drawing.Size(514, 21)
        Me.ProgressBarUlovky.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(221, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Spustit export dat"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(328, 174)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(216, 28)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LabelCisloMO
        '
        Me.LabelCisloMO.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelCisloMO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCisloMO.Location = New System.Drawing.Point(12, 30)
        Me.LabelCisloMO.Name = "LabelCisloMO"
        Me.LabelCisloMO.Size = New System.Drawing.Size(50, 22)
        Me.LabelCisloMO.TabIndex = 4
        Me.LabelCisloMO.Text = "0000"
        Me.LabelCisloMO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUzivatel
        '
        Me.LabelUzivatel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelUzivatel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelUzivatel.Location = New System.Drawing.Point(64, 30)
        Me.LabelUzivatel.Name = "LabelUzivatel"
        Me.LabelUzivatel.Size = New System.Drawing.Size(420, 22)
        Me.LabelUzivatel.TabIndex = 5
        Me.LabelUzivatel.Text = "Uživatel - název MO"
        Me.LabelUzivatel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRok
        '
        Me.LabelRok.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelRok.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRok.ForeColor = System.Drawing.Color.Red
        Me.LabelRok.Location = New System.Drawing.Point(490, 30)
        Me.LabelRok.Name = "LabelRok"
        Me.LabelRok.Size = New System.Drawing.Size(54, 22)
        Me.LabelRok.TabIndex = 6
        Me.LabelRok.Text = "0000"
        Me.LabelRok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 22)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Č.MO"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(60, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(424, 22)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Název MO (uživatele)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(447, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 22)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Data za rok"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ExportCRSPraha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 207)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelRok)
        Me.Controls.Add(Me.LabelUzivatel)
        Me.Controls.Add(Me.LabelCisloMO)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "ExportCRSPraha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export dat úlovků pro centrální statistiku ČRS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBarPovolenky As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBarUlovky As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LabelCisloMO As System.Windows.Forms.Label
    Friend WithEvents LabelUzivatel As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelRok As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
