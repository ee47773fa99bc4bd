<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VlozitObsahDoZaznamu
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
        Me.PostaDataSet = New Ryby15.PostaDataSet()
        Me.PostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostaTableAdapter = New Ryby15.PostaDataSetTableAdapters.PostaTableAdapter()
        Me.TableAdapterManager = New Ryby15.PostaDataSetTableAdapters.TableAdapterManager()
        Me.PostaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PostaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.PostaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16})
        Me.PostaDataGridView.DataSource = Me.PostaBindingSource
        Me.PostaDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.PostaDataGridView.Name = "PostaDataGridView"
        Me.PostaDataGridView.ReadOnly = True
        Me.PostaDataGridView.Size = New System.Drawing.Size(761, 296)
        Me.PostaDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Obsah"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Obsah"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 700
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(628, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Storno"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'VlozitObsahDoZaznamu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 353)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PostaDataGridView)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "VlozitObsahDoZaznamu"
        Me.Text = "Vložit Obsah do záznamu pošty"
        CType(Me.PostaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PostaDataSet As Ryby15.PostaDataSet
    Friend WithEvents PostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostaTableAdapter As Ryby15.PostaDataSetTableAdapters.PostaTableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.PostaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PostaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
