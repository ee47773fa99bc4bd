<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hlavni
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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ČleniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrigádyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PovolenkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚlovkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlatbyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RybářskáStrážToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČíselníkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PříručkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚřadyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrigádyMístoPráceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrigádyKontrolovalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrigádPopisPráceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PovolenkuVydalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkupinyČlenůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblLicence As System.Windows.Forms.Label
    Friend WithEvents lblDatabaze As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OtevřiPříručkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtevřiWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontaktToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLetopocet As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents VytvořitZáložníKopiiDatabázeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NačístZáložníKopiiDatabázeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NačístVybranáDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VytvořitExportDatProRaduČRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VráceníVýkazuÚlovkůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VýdejHostovskéPovolenkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VráceníPovolenkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VydanéPovolenkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SumareUlovkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OstatniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KartyČlenůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskovéSestavyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskovéSestavyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SestavyPřehleduBrigádToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZáznamyPlatebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskovéSestavyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZáznamyKontrolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatistikckéSestavyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČlenovéRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PřestupkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MajetekToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OdpovědnéOsobyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MístaUloženíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkupinyMajetkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MimořádnéÚlovkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoplnitVybranáDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VýměnaLegitimaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCisloLicence As System.Windows.Forms.Label
    Friend WithEvents lblPlatnost As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents VyčistitČíselníkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KomprimaceDatabázeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeznamyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NesplněnéPovinnostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZápisBrigádToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SestavaZaPracovištěToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NačístLicenciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskBrigádníchPrůkazůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PotiskČlenskýchPrůkazůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VydanéPovolenkyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NevrácenéSumářeÚlovkůADocházekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SestavaČlenůRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SestavaMimořádnýchÚlovkůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚSOstravaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportDatZÚSOstravaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDatDoÚSOstravaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŠtítkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A463X395MmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdresaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LegitimaceJménoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelVerze As System.Windows.Forms.Label
    Friend WithEvents ZarybněníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZarybňovacíPlánToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NasazeníRybToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PřehledHospodařeníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveníPotiskuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PovolenkaČRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PovolenkaMRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrůkazkaČRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚlovkyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolyRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZPovolenkeVydanýchVMOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZPovolenekVydanýchJinouMOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZeVšechPovolenekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevíryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodrevíryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NálepkaPrůkazkyČRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SestavaVysokýchBrigádToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VyznamenáníAKárnáOpatřeníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KontrolníHlášeníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MajetekToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZáznamyMajetkuToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskovéSestavyMajetkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoštaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZáznamyPoštyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiskováSestavaPoštyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZpátečníAdresaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObsluhaČlenaVSítiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČárovýKódToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÍslaKuponůPovolenekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SestavaÚlovkůČlenůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
