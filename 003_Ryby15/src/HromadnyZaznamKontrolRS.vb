<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HromadnyZaznamKontrolRS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents control fields start as Nothing, so any code that touches a control must run
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the component container throws, so
        ' the form's own resources are still released.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched. The container can also be Nothing when no component needed it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelRevir4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS3 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS2 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS2 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim and Private fields at class level are both private to this form.
    ''' </summary>
    Private Testik As Int32
    ''' <summary>
    ''' These start at 0, and the strings below start as Nothing rather than empty. Code reading
    ''' them should allow for both.
    ''' </summary>
    Dim CisloRevirku, CisloRS As Int64
    Dim Revirek, JmenoRS As String

End Class
