<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CiselnikPlateb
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
        Me.components = New System.ComponentModel.Container()
        Dim PohybLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CiselnikPlateb))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CiselnikPlatebDataSet = New Ryby15.CiselnikPlatebDataSet()
        Me.CiselnikPlatbyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CiselnikPlatbyTableAdapter = New Ryby15.CiselnikPlatebDataSetTableAdapters.CiselnikPlatbyTableAdapter()
        Me.TableAdapterManager = New Ryby15.CiselnikPlatebDataSetTableAdapters.TableAdapterManager()
        Me.CiselnikPlatbyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CiselnikPlatbyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CiselnikPlatbyDataGridView = New System.Windows.Forms.DataGridView()
        Me.TextPopis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CastkaTextBox = New System.Windows.Forms.TextBox()
        Me.PlatnostRokLabel1 = New System.Windows.Forms.Label()
        Me.PohybComboBox = New System.Windows.Forms.ComboBox()
        Me.TextTextBox = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PrevodNaNovyRokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        PohybLabel = New System.Windows.Forms.Label()
        CType(Me.CiselnikPlatebDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPlatbyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiselnikPlatbyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiselnikPlatbyBindingNavigator.SuspendLayout()
        CType(Me.CiselnikPlatbyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PohybLabel
        '
        PohybLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PohybLabel.Location = New System.Drawing.Point(328, 24)
        PohybLabel.Name = "PohybLabel"
        PohybLabel.Size = New System.Drawing.Size(63, 20)
        PohybLabel.TabIndex = 4
        PohybLabel.Text = "Pohyb:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Text platby"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(447, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 26)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Částka"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(563, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 26)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Rok platnosti"
        '
        'CiselnikPlatebDataSet
        '
        Me.CiselnikPlatebDataSet.DataSetName = "CiselnikPlatebDataSet"
        Me.CiselnikPlatebDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CiselnikPlatbyBindingSource
        '
        Me.CiselnikPlatbyBindingSource.DataMember = "CiselnikPlatby"
        Me.CiselnikPlatbyBindingSource.DataSource = Me.CiselnikPlatebDataSet
        '
        'CiselnikPlatbyTableAdapter
        '
        Me.CiselnikPlatbyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CiselnikPlatbyTableAdapter = Me.CiselnikPlatbyTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.CiselnikPlatebDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CiselnikPlatbyBindingNavigator
        '
        Me.CiselnikPlatbyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CiselnikPlatbyBindingNavigator.BindingSource = Me.CiselnikPlatbyBindingSource
        Me.CiselnikPlatbyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiselnikPlatbyBindingNavigator.DeleteItem = Nothing
        Me.CiselnikPlatbyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.CiselnikPlatbyBindingNavigatorSaveItem})
        Me.CiselnikPlatbyBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.CiselnikPlatbyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiselnikPlatbyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiselnikPlatbyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiselnikPlatbyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiselnikPlatbyBindingNavigator.Name = "CiselnikPlatbyBindingNavigator"
        Me.CiselnikPlatbyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiselnikPlatbyBindingNavigator.Size = New System.Drawing.Size(735, 25)
        Me.CiselnikPlatbyBindingNavigator.TabIndex = 0
        Me.CiselnikPlatbyBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CiselnikPlatbyBindingNavigatorSaveItem
        '
        Me.CiselnikPlatbyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CiselnikPlatbyBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiselnikPlatbyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiselnikPlatbyBindingNavigatorSaveItem.Name = "CiselnikPlatbyBindingNavigatorSaveItem"
        Me.CiselnikPlatbyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CiselnikPlatbyBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CiselnikPlatbyDataGridView
        '
        Me.CiselnikPlatbyDataGridView.AllowUserToAddRows = False
        Me.CiselnikPlatbyDataGridView.AutoGenerateColumns = False
        Me.CiselnikPlatbyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CiselnikPlatbyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TextPopis, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.CiselnikPlatbyDataGridView.DataSource = Me.CiselnikPlatbyBindingSource
        Me.CiselnikPlatbyDataGridView.Location = New System.Drawing.Point(12, 165)
        Me.CiselnikPlatbyDataGridView.Name = "CiselnikPlatbyDataGridView"
        Me.CiselnikPlatbyDataGridView.ReadOnly = True
        Me.CiselnikPlatbyDataGridView.Size = New System.Drawing.Size(707, 322)
        Me.CiselnikPlatbyDataGridView.TabIndex = 10
        '
        'TextPopis
        '
        Me.TextPopis.DataPropertyName = "TextPopis"
        Me.TextPopis.HeaderText = "Text platby"
        Me.TextPopis.Name = "TextPopis"
        Me.TextPopis.ReadOnly = True
        Me.TextPopis.Width = 340
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Castka"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Částka"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Pohyb"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pohyb"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PlatnostRok"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Rok"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CastkaTextBox)
        Me.GroupBox1.Controls.Add(Me.PlatnostRokLabel1)
        Me.GroupBox1.Controls.Add(PohybLabel)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PohybComboBox)
        Me.GroupBox1.Controls.Add(Me.TextTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(706, 89)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Záznam číselníku plateb "
        '
        'CastkaTextBox
        '
        Me.CastkaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikPlatbyBindingSource, "Castka", True))
        Me.CastkaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CastkaTextBox.Location = New System.Drawing.Point(451, 51)
        Me.CastkaTextBox.MaxLength = 8
        Me.CastkaTextBox.Name = "CastkaTextBox"
        Me.CastkaTextBox.Size = New System.Drawing.Size(100, 26)
        Me.CastkaTextBox.TabIndex = 7
        '
        'PlatnostRokLabel1
        '
        Me.PlatnostRokLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlatnostRokLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikPlatbyBindingSource, "PlatnostRok", True))
        Me.PlatnostRokLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatnostRokLabel1.Location = New System.Drawing.Point(570, 51)
        Me.PlatnostRokLabel1.Name = "PlatnostRokLabel1"
        Me.PlatnostRokLabel1.Size = New System.Drawing.Size(82, 23)
        Me.PlatnostRokLabel1.TabIndex = 9
        Me.PlatnostRokLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PohybComboBox
        '
        Me.PohybComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikPlatbyBindingSource, "Pohyb", True))
        Me.PohybComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PohybComboBox.FormattingEnabled = True
        Me.PohybComboBox.Items.AddRange(New Object() {"Příjem", "Výdej"})
        Me.PohybComboBox.Location = New System.Drawing.Point(332, 51)
        Me.PohybComboBox.Name = "PohybComboBox"
        Me.PohybComboBox.Size = New System.Drawing.Size(109, 28)
        Me.PohybComboBox.TabIndex = 5
        '
        'TextTextBox
        '
        Me.TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiselnikPlatbyBindingSource, "TextPopis", True))
        Me.TextTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextTextBox.Location = New System.Drawing.Point(22, 51)
        Me.TextTextBox.MaxLength = 30
        Me.TextTextBox.Name = "TextTextBox"
        Me.TextTextBox.Size = New System.Drawing.Size(298, 26)
        Me.TextTextBox.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrevodNaNovyRokToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(735, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PrevodNaNovyRokToolStripMenuItem
        '
        Me.PrevodNaNovyRokToolStripMenuItem.Name = "PrevodNaNovyRokToolStripMenuItem"
        Me.PrevodNaNovyRokToolStripMenuItem.Size = New System.Drawing.Size(121, 20)
        Me.PrevodNaNovyRokToolStripMenuItem.Text = "Převod na nový rok"
        '
        'CiselnikPlateb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 499)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CiselnikPlatbyDataGridView)
        Me.Controls.Add(Me.CiselnikPlatbyBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "CiselnikPlateb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Číselník plateb"
        CType(Me.CiselnikPlatebDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPlatbyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiselnikPlatbyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiselnikPlatbyBindingNavigator.ResumeLayout(False)
        Me.CiselnikPlatbyBindingNavigator.PerformLayout()
        CType(Me.CiselnikPlatbyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CiselnikPlatebDataSet As Ryby15.CiselnikPlatebDataSet
    Friend WithEvents CiselnikPlatbyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiselnikPlatbyTableAdapter As Ryby15.CiselnikPlatebDataSetTableAdapters.CiselnikPlatbyTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.CiselnikPlatebDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CiselnikPlatbyBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CiselnikPlatbyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiselnikPlatbyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PohybComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PrevodNaNovyRokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CastkaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlatnostRokLabel1 As System.Windows.Forms.Label
    Friend WithEvents TextPopis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
