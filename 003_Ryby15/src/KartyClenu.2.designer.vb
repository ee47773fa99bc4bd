Partial Class KartyClenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents StavClenstvi2015ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StavClenstvi2014ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents VekovaSkupina2020ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VekovaSkupina2019ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VekovaSkupina2018ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VekovaSkupina2017ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VekovaSkupina2016ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VekovaSkupina2015ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VekovaSkupina2014ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Skupina2020ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skupina2019ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skupina2018ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skupina2017ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skupina2016ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skupina2015ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skupina2014ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents BrigadniOmezeni2020ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BrigadniOmezeni2019ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BrigadniOmezeni2018ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BrigadniOmezeni2017ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BrigadniOmezeni2016ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BrigadniOmezeni2015ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BrigadniOmezeni2014ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PlatceBrigadCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BrigadniVyuzitiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Brigady2014BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Brigady2014TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Brigady2014TableAdapter
    Friend WithEvents Brigady2014DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ClenOdRokuTextBox As System.Windows.Forms.TextBox
End Class
