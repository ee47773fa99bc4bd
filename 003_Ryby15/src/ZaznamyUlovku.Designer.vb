<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaznamyUlovku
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

    Friend WithEvents LabelRevir As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PodrevirLabel As System.Windows.Forms.Label
    Friend WithEvents PodrevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RevirLabel As System.Windows.Forms.Label
    Friend WithEvents RevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DochazkyLabel As System.Windows.Forms.Label
    Friend WithEvents JesenKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JesenKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents SumecKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OstatniKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OstatniKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MnikKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MnikKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KarasKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KarasKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TolstolobikKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TolstolobikKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmurKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmurKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HlavatkaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HlavatkaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MarenaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MarenaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BolenKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BolenKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CelkemKgLabel As System.Windows.Forms.Label
    Friend WithEvents CelkemKsLabel As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents SivenKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SivenKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LipanKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LipanKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PDuhovyKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PDuhovyKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UhorKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UhorKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SumecKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CandatKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CandatKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StikaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StikaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PodoustevKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PodoustevKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents OstroretkaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OstroretkaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ParmaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParmaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OkounKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkounKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TloustKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TloustKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CejnKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CejnKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents KaprKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KaprKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelKupon As System.Windows.Forms.Label
    Friend WithEvents Kupon_PovolenkyLabel As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TestDatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlovkyDataSet As Ryby15.UlovkyDataSet
    Friend WithEvents Ulovky2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ulovky2014TableAdapter As Ryby15.UlovkyDataSetTableAdapters.Ulovky2014TableAdapter
    Friend WithEvents TableAdapterManager As Ryby15.UlovkyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ulovky2014BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Ulovky2014BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PObecnyKSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PObecnyKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DržitelPovolenkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ulovky2015TableAdapter As Ryby15.UlovkyDataSetTableAdapters.Ulovky2015TableAdapter
    Friend WithEvents Ulovky2016TableAdapter As Ryby15.UlovkyDataSetTableAdapters.Ulovky2016TableAdapter
    Friend WithEvents Ulovky2017TableAdapter As Ryby15.UlovkyDataSetTableAdapters.Ulovky2017TableAdapter
    Friend WithEvents Ulovky2018TableAdapter As Ryby15.UlovkyDataSetTableAdapters.Ulovky2018TableAdapter
    Friend WithEvents Ulovky2019TableAdapter As Ryby15.UlovkyDataSetTableAdapters.Ulovky2019TableAdapter
    Friend WithEvents Ulovky2020TableAdapter As Ryby15.UlovkyDataSetTableAdapters.Ulovky2020TableAdapter
    Friend WithEvents DochazkyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FiltrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZavřítToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
