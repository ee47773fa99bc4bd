<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoveUlovky
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
    Friend WithEvents SivenKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SivenKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LipanKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LipanKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PDuhovyKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PDuhovyKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PObecnyKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PObecnyKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UhorKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UhorKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SumecKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CandatKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CandatKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StikaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StikaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PodoustevKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PodoustevKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OstroretkaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OstroretkaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParmaKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParmaKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkounKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkounKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TloustKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TloustKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CejnKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CejnKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KaprKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KaprKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kupon_PovolenkyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents UložitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZavřítToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JesenKgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JesenKsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Kupon_PovolenkyLabel As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDrzitel As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PodrevirLabel As System.Windows.Forms.Label
    Friend WithEvents PodrevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RevirLabel As System.Windows.Forms.Label
    Friend WithEvents RevirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DochazkyLabel As System.Windows.Forms.Label
    Friend WithEvents DochazkyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelKupon As System.Windows.Forms.Label
    Friend WithEvents LabelRevir As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrázdnýVýkazToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UložitADalšíVýkazBezRS As System.Windows.Forms.ToolStripMenuItem
End Class
