' Declares the designer-side fields of the KartyClenu form: total labels, grid columns, print and
' settings menu items, per-year labels for 2014 through 2020, text boxes, a picture box and a
' button. Initialization code and the form's event handlers share these Friend WithEvents fields.
' Handlers attach to them through Handles clauses. The class also owns one private typed data
' table, created with each form instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KartyClenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls. Because
    ''' they are WithEvents, assigning a different control to a field moves every Handles-bound
    ''' handler from the old object to the new one.
    ''' </summary>
    Friend WithEvents LabelCelkemKG As System.Windows.Forms.Label
    Friend WithEvents LabelCelkemKS As System.Windows.Forms.Label
    Friend WithEvents LabelCelkemDochazky As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid column fields are plain text columns. Each shows whatever its cell values format
    ''' to, so numeric sums or dates appear as text unless a column style sets a format.
    ''' </summary>
    Friend WithEvents RevirDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PodrevirDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KuponDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DochazkyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CelkemKSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CelkemKGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObsluhaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CisloLegitimaceLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrigádníPrůkazToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČlenskýPrůkazToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VšechnyKartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextPopis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CastkaPrijemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CastkaVydejDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike the surrounding text columns, this one draws its cells as check boxes, so its values
    ''' display as checked or unchecked rather than as text.
    ''' </summary>
    Friend WithEvents Hotovost As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LabelVekClena As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCtecka As System.Windows.Forms.TextBox
    Friend WithEvents VěkovéSkupinyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NálepkaČlenskéhoPrůkazuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents UpozorneniTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The year is part of each label's name, so adding a year means declaring three more fields in
    ''' the same pattern.
    ''' </summary>
    Friend WithEvents lblUlovky2020 As System.Windows.Forms.Label
    Friend WithEvents lblNevraceneSumare2020 As System.Windows.Forms.Label
    Friend WithEvents lblBrigady2020 As System.Windows.Forms.Label
    Friend WithEvents lblUlovky2019 As System.Windows.Forms.Label
    Friend WithEvents lblNevraceneSumare2019 As System.Windows.Forms.Label
    Friend WithEvents lblBrigady2019 As System.Windows.Forms.Label
    Friend WithEvents lblUlovky2018 As System.Windows.Forms.Label
    Friend WithEvents lblNevraceneSumare2018 As System.Windows.Forms.Label
    Friend WithEvents lblBrigady2018 As System.Windows.Forms.Label
    Friend WithEvents lblUlovky2017 As System.Windows.Forms.Label
    Friend WithEvents lblNevraceneSumare2017 As System.Windows.Forms.Label
    Friend WithEvents lblBrigady2017 As System.Windows.Forms.Label
    Friend WithEvents lblUlovky2016 As System.Windows.Forms.Label
    Friend WithEvents lblNevraceneSumare2016 As System.Windows.Forms.Label
    Friend WithEvents lblBrigady2016 As System.Windows.Forms.Label
    Friend WithEvents lblUlovky2015 As System.Windows.Forms.Label
    Friend WithEvents lblNevraceneSumare2015 As System.Windows.Forms.Label
    Friend WithEvents lblBrigady2015 As System.Windows.Forms.Label
    Friend WithEvents lblUlovky2014 As System.Windows.Forms.Label
    Friend WithEvents lblNevraceneSumare2014 As System.Windows.Forms.Label
    Friend WithEvents lblBrigady2014 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonData As System.Windows.Forms.Button
    Friend WithEvents KartaČlenaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PřenosNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This and the next field use the short type name, which compiles only because
    ''' System.Windows.Forms is imported for this file.
    ''' </summary>
    Friend WithEvents AdresaNaObálkuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DalšíVSítiToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' The New clause runs during construction, so every form instance starts with its own empty
    ''' CleniDataTable, distinct from any table a data set on the form holds. Being Private, it is
    ''' reachable only from code in this class.
    ''' </summary>
    Private TempCleniDataTable As New KartyClenuDataSet.CleniDataTable

End Class
