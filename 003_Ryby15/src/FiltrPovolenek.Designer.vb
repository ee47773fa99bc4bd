<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrPovolenek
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonVracene3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonVracene2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonVracene1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxZaklad4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonD3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonD2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonD1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxZaklad3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonC4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxZaklad2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxZaklad1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonA3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonA2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonA1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxRozsirene As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxE0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxD4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxD0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxC5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxB5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxB1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA0 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxVydane As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxObdobi As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonRadit3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRadit2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRadit1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxDrzitel As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVekovaSkupina As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSkupina As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonDrzitel2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDrzitel1 As System.Windows.Forms.RadioButton
End Class
