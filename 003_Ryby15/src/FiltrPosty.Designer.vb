<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrPosty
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ZaObdobíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ČtvrtletíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČtvrtletíToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČtvrtletíToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČtvrtletíToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚnorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BřezenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DubenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KvětenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČervenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČervenecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SrpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZáříToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ŘíjenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListopadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProsinecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZaObdobíToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(434, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ZaObdobíToolStripMenuItem
        '
        Me.ZaObdobíToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ČtvrtletíToolStripMenuItem, Me.ČtvrtletíToolStripMenuItem1, Me.ČtvrtletíToolStripMenuItem2, Me.ČtvrtletíToolStripMenuItem3, Me.LedenToolStripMenuItem, Me.ÚnorToolStripMenuItem, Me.BřezenToolStripMenuItem, Me.DubenToolStripMenuItem, Me.KvětenToolStripMenuItem, Me.ČervenToolStripMenuItem, Me.ČervenecToolStripMenuItem, Me.SrpenToolStripMenuItem, Me.ZáříToolStripMenuItem, Me.ŘíjenToolStripMenuItem, Me.ListopadToolStripMenuItem, Me.ProsinecToolStripMenuItem})
        Me.ZaObdobíToolStripMenuItem.Name = "ZaObdobíToolStripMenuItem"
        Me.ZaObdobíToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.ZaObdobíToolStripMenuItem.Text = "Za období"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 53)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Druh pošty"
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(280, 22)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(122, 20)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Všechna"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(150, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(122, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Odeslaná"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(20, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(122, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Doručená"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(410, 53)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Za období"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(238, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 26)
        Me.TextBox2.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(96, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 26)
        Me.TextBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(202, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "do"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(54, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "od"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 137)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(410, 84)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rozšířené filtrování"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(130, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "text"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Adresát", "Obsah"})
        Me.ComboBox1.Location = New System.Drawing.Point(181, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(221, 28)
        Me.ComboBox1.TabIndex = 4
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(7, 21)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(168, 26)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "obsahuje v kolonce"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(181, 52)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(221, 26)
        Me.TextBox3.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(13, 228)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 30)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(289, 228)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(133, 30)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ČtvrtletíToolStripMenuItem
        '
        Me.ČtvrtletíToolStripMenuItem.Name = "ČtvrtletíToolStripMenuItem"
        Me.ČtvrtletíToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ČtvrtletíToolStripMenuItem.Text = "1. čtvrtletí"
        '
        'ČtvrtletíToolStripMenuItem1
        '
        Me.ČtvrtletíToolStripMenuItem1.Name = "ČtvrtletíToolStripMenuItem1"
        Me.ČtvrtletíToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ČtvrtletíToolStripMenuItem1.Text = "2. čtvrtletí"
        '
        'ČtvrtletíToolStripMenuItem2
        '
        Me.ČtvrtletíToolStripMenuItem2.Name = "ČtvrtletíToolStripMenuItem2"
        Me.ČtvrtletíToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ČtvrtletíToolStripMenuItem2.Text = "3. čtvrtletí"
        '
        'ČtvrtletíToolStripMenuItem3
        '
        Me.ČtvrtletíToolStripMenuItem3.Name = "ČtvrtletíToolStripMenuItem3"
        Me.ČtvrtletíToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ČtvrtletíToolStripMenuItem3.Text = "4. čtvrtletí"
        '
        'LedenToolStripMenuItem
        '
        Me.LedenToolStripMenuItem.Name = "LedenToolStripMenuItem"
        Me.LedenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LedenToolStripMenuItem.Text = "leden"
        '
        'ÚnorToolStripMenuItem
        '
        Me.ÚnorToolStripMenuItem.Name = "ÚnorToolStripMenuItem"
        Me.ÚnorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ÚnorToolStripMenuItem.Text = "únor"
        '
        'BřezenToolStripMenuItem
        '
        Me.BřezenToolStripMenuItem.Name = "BřezenToolStripMenuItem"
        Me.BřezenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BřezenToolStripMenuItem.Text = "březen"
        '
        'DubenToolStripMenuItem
        '
        Me.DubenToolStripMenuItem.Name = "DubenToolStripMenuItem"
        Me.DubenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DubenToolStripMenuItem.Text = "duben"
        '
        'KvětenToolStripMenuItem
        '
        Me.KvětenToolStripMenuItem.Name = "KvětenToolStripMenuItem"
        Me.KvětenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.KvětenToolStripMenuItem.Text = "květen"
        '
        'ČervenToolStripMenuItem
        '
        Me.ČervenToolStripMenuItem.Name = "ČervenToolStripMenuItem"
        Me.ČervenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ČervenToolStripMenuItem.Text = "červen"
        '
        'ČervenecToolStripMenuItem
        '
        Me.ČervenecToolStripMenuItem.Name = "ČervenecToolStripMenuItem"
        Me.ČervenecToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ČervenecToolStripMenuItem.Text = "červenec"
        '
        'SrpenToolStripMenuItem
        '
        Me.SrpenToolStripMenuItem.Name = "SrpenToolStripMenuItem"
        Me.SrpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SrpenToolStripMenuItem.Text = "srpen"
        '
        'ZáříToolStripMenuItem
        '
        Me.ZáříToolStripMenuItem.Name = "ZáříToolStripMenuItem"
        Me.ZáříToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZáříToolStripMenuItem.Text = "září"
        '
        'ŘíjenToolStripMenuItem
        '
        Me.ŘíjenToolStripMenuItem.Name = "ŘíjenToolStripMenuItem"
        Me.ŘíjenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ŘíjenToolStripMenuItem.Text = "říjen"
        '
        'ListopadToolStripMenuItem
        '
        Me.ListopadToolStripMenuItem.Name = "ListopadToolStripMenuItem"
        Me.ListopadToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ListopadToolStripMenuItem.Text = "listopad"
        '
        'ProsinecToolStripMenuItem
        '
        Me.ProsinecToolStripMenuItem.Name = "ProsinecToolStripMenuItem"
        Me.ProsinecToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ProsinecToolStripMenuItem.Text = "prosinec"
        '
        'FiltrPosty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 265)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FiltrPosty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr pošty"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ZaObdobíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ČtvrtletíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČtvrtletíToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČtvrtletíToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČtvrtletíToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚnorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BřezenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DubenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KvětenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČervenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČervenecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SrpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZáříToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŘíjenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListopadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProsinecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
