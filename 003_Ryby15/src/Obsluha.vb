' Holds part of a Windows Forms form: its constructor, its disposal logic, the controls it keeps
' as WithEvents fields, and one private DataTable field. The constructor builds the form, and
' Dispose releases the designer's component container before the base form cleans up.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Obsluha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs before the constructor returns, so any code that runs after
    ''' construction can rely on what it sets up.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is released only when disposing is True, which means Dispose was
            ' called explicitly rather than from finalization. The Nothing check covers forms
            ' whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls. Assigning a new
    ''' control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents ComboBoxText1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrispevky As System.Windows.Forms.CheckBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelLegitimace As System.Windows.Forms.Label
    Friend WithEvents LabelAdresa As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The six TextBoxVydej fields and the six TextBoxPrijem fields are numbered 1 to 6 and
    ''' declared in descending order.
    ''' </summary>
    Friend WithEvents TextBoxVydej6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVydej1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrijem1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDoklad As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPotiskPovolenek As System.Windows.Forms.CheckBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents LabelVydej As System.Windows.Forms.Label
    Friend WithEvents LabelPrijem As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim makes this a private field. It stays Nothing until it is assigned, so any
    ''' code that reads it must check for that first.
    ''' </summary>
    Dim DTCiselnikPlateb As DataTable
End Class
