<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VložitAdresuDoZaznamu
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PostaDataSet = New Ryby15.PostaDataSet()
        Me.PostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostaTableAdapter = New Ryby15.PostaDataSetTableAdapters.PostaTableAdapter()
        Me.TableAdapterManager = New Ryby15.PostaDataSetTableAdapters.TableAdapterManager()
        Me.PostaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PostaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(853, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Storno"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PostaDataSet
        '
        Me.PostaDataSet.DataSetName = "PostaDataSet"
        Me.PostaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PostaBindingSource
        '
        Me.PostaBindingSource.DataMember = "Posta"
        Me.PostaBindingSource.DataSource = Me.PostaDataSet
        '
        'PostaTableAdapter
        '
        Me.PostaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PostaTableAdapter = Me.PostaTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ryby15.PostaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PostaDataGridView
        '
        Me.PostaDataGridView.AllowUserToAddRows = False
        Me.PostaDataGridView.AutoGenerateColumns = False
        Me.PostaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PostaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.PostaDataGridView.DataSource = Me.PostaBindingSource
        Me.PostaDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.PostaDataGridView.Name = "PostaDataGridView"
        Me.PostaDataGridView.ReadOnly = True
        Me.PostaDataGridView.Size = New System.Drawing.Size(936, 322)
        Me.PostaDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Adresa1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adresa 1.ř."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Adresa2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Adresa 2.ř."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Adresa3"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Adresa 3.ř."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Adresa4"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Adresa 4.ř."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PSC"
        Me.DataGridViewTextBoxColumn8.HeaderText = "PSČ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 340)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(775, 27)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Dvojklikem na řádek zvolené adresy bude tato adresa přenesena na formulář pošty."
        '
        'VložitAdresuDoZaznamu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 376)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PostaDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "VložitAdresuDoZaznamu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vložit adresu Adresáta/Odesílatele"
        CType(Me.PostaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PostaDataSet As Ryby15.PostaDataSet
    Friend WithEvents PostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostaTableAdapter As Ryby15.PostaDataSetTableAdapters.PostaTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PostaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PostaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
