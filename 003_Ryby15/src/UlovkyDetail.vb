' Holds the designer-managed part of the UlovkyDetail form: fields for its controls (a label, a
' text box per ...KG name, six year-specific table adapters, six grid columns and a button), an
' Integer field Chyba, and a constructor. The constructor only calls InitializeComponent, the
' standard designer method that builds the controls. Dispose releases the components container
' when disposing and hands the rest of the cleanup to the base Form.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UlovkyDetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's window handle and child controls are still released.
        Try
            ' The Nothing check keeps an unassigned container from raising a
            ' NullReferenceException, and when disposing is False (finalizer path) managed objects
            ' are left untouched.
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
    ''' Friend WithEvents lets Handles clauses in the form's other code bind to these controls and
    ''' lets other classes in the project reach them directly.
    ''' </summary>
    Friend WithEvents CelkemKGLabel1 As System.Windows.Forms.Label
    Friend WithEvents OstatniKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JesenKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MnikKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KarasKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TolstolobikKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmurKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HlavatkaKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ManenaKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BolenKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SivenKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LipanKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PDuhovyKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UhorKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SumecKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CandatKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StikaKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PodoustevKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OstroretkaKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParmaKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkounKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TloustKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CejnKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KaprKGTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' There is one strongly typed adapter per yearly table, from Ulovky2015 to Ulovky2020, each in
    ''' its own field, so covering another year means declaring another adapter field.
    ''' </summary>
    Friend WithEvents Ulovky2015TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Ulovky2015TableAdapter
    Friend WithEvents Ulovky2016TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Ulovky2016TableAdapter
    Friend WithEvents Ulovky2017TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Ulovky2017TableAdapter
    Friend WithEvents Ulovky2018TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Ulovky2018TableAdapter
    Friend WithEvents Ulovky2019TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Ulovky2019TableAdapter
    Friend WithEvents Ulovky2020TableAdapter As Ryby15.KartyClenuDataSetTableAdapters.Ulovky2020TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PObecnyKGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Chyba starts at 0 for each new instance of the form, since it has no initializer.
    ''' </summary>
    Dim Chyba As Integer

    ''' <summary>
    ''' Under the usual designer rule, setup code added here goes after InitializeComponent so that
    ''' the controls already exist when it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
