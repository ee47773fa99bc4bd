<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrBrigad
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBoxForma = New System.Windows.Forms.ComboBox
        Me.ComboBoxMisto = New System.Windows.Forms.ComboBox
        Me.ComboBoxPrace = New System.Windows.Forms.ComboBox
        Me.ComboBoxKontroloval = New System.Windows.Forms.ComboBox
        Me.ComboBoxSkupinaClenu = New System.Windows.Forms.ComboBox
        Me.ComboBoxVekovaSkupina = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Forma plnění"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(13, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Místo práce"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Práce"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Kontroloval"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Skupina členů"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(13, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Věková skupina"
        '
        'ComboBoxForma
        '
        Me.ComboBoxForma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxForma.FormattingEnabled = True
        Me.ComboBoxForma.Items.AddRange(New Object() {"platba", "práce", "vše"})
        Me.ComboBoxForma.Location = New System.Drawing.Point(160, 15)
        Me.ComboBoxForma.Name = "ComboBoxForma"
        Me.ComboBoxForma.Size = New System.Drawing.Size(244, 28)
        Me.ComboBoxForma.Sorted = True
        Me.ComboBoxForma.TabIndex = 6
        '
        'ComboBoxMisto
        '
        Me.ComboBoxMisto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMisto.FormattingEnabled = True
        Me.ComboBoxMisto.Items.AddRange(New Object() {"vše"})
        Me.ComboBoxMisto.Location = New System.Drawing.Point(160, 45)
        Me.ComboBoxMisto.Name = "ComboBoxMisto"
        Me.ComboBoxMisto.Size = New System.Drawing.Size(244, 28)
        Me.ComboBoxMisto.Sorted = True
        Me.ComboBoxMisto.TabIndex = 7
        '
        'ComboBoxPrace
        '
        Me.ComboBoxPrace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPrace.FormattingEnabled = True
        Me.ComboBoxPrace.Items.AddRange(New Object() {"vše"})
        Me.ComboBoxPrace.Location = New System.Drawing.Point(160, 75)
        Me.ComboBoxPrace.Name = "ComboBoxPrace"
        Me.ComboBoxPrace.Size = New System.Drawing.Size(245, 28)
        Me.ComboBoxPrace.Sorted = True
        Me.ComboBoxPrace.TabIndex = 8
        '
        'ComboBoxKontroloval
        '
        Me.ComboBoxKontroloval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKontroloval.FormattingEnabled = True
        Me.ComboBoxKontroloval.Items.AddRange(New Object() {"vše"})
        Me.ComboBoxKontroloval.Location = New System.Drawing.Point(160, 105)
        Me.ComboBoxKontroloval.Name = "ComboBoxKontroloval"
        Me.ComboBoxKontroloval.Size = New System.Drawing.Size(244, 28)
        Me.ComboBoxKontroloval.Sorted = True
        Me.ComboBoxKontroloval.TabIndex = 9
        '
        'ComboBoxSkupinaClenu
        '
        Me.ComboBoxSkupinaClenu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSkupinaClenu.FormattingEnabled = True
        Me.ComboBoxSkupinaClenu.Items.AddRange(New Object() {"vše"})
        Me.ComboBoxSkupinaClenu.Location = New System.Drawing.Point(160, 135)
        Me.ComboBoxSkupinaClenu.Name = "ComboBoxSkupinaClenu"
        Me.ComboBoxSkupinaClenu.Size = New System.Drawing.Size(244, 28)
        Me.ComboBoxSkupinaClenu.Sorted = True
        Me.ComboBoxSkupinaClenu.TabIndex = 10
        '
        'ComboBoxVekovaSkupina
        '
        Me.ComboBoxVekovaSkupina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVekovaSkupina.FormattingEnabled = True
        Me.ComboBoxVekovaSkupina.Items.AddRange(New Object() {"Děti", "Dorost", "Dospělí", "Důchodci", "vše"})
        Me.ComboBoxVekovaSkupina.Location = New System.Drawing.Point(160, 165)
        Me.ComboBoxVekovaSkupina.Name = "ComboBoxVekovaSkupina"
        Me.ComboBoxVekovaSkupina.Size = New System.Drawing.Size(244, 28)
        Me.ComboBoxVekovaSkupina.Sorted = True
        Me.ComboBoxVekovaSkupina.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(13, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(171, 34)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(233, 205)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(171, 34)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'FiltrBrigad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 249)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBoxVekovaSkupina)
        Me.Controls.Add(Me.ComboBoxSkupinaClenu)
        Me.Controls.Add(Me.ComboBoxKontroloval)
        Me.Controls.Add(Me.ComboBoxPrace)
        Me.Controls.Add(Me.ComboBoxMisto)
        Me.Controls.Add(Me.ComboBoxForma)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrBrigad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr brigád"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxForma As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxMisto As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPrace As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxKontroloval As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSkupinaClenu As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxVekovaSkupina As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
