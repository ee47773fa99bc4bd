<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CiselnikBrigadniZatez
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ZTP2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zena2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Zena2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dite2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Funkcionar2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sponzor2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Duchodce2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZTP2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invalida2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Zadne2014TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Dorost boxes for every year are declared together, apart from each year's other category
    ''' boxes.
    ''' </summary>
    Friend WithEvents Dorost2014TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2015TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2016TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2017TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2018TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2019TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dorost2020TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' There is one Osvobozen label per year, declared out of year order. Go by the year in the
    ''' name, not by position.
    ''' </summary>
    Friend WithEvents Osvobozen2014Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2016Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2015Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2017Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2019Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2018Label1 As System.Windows.Forms.Label
    Friend WithEvents Osvobozen2020Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This is a single check box, not one per year.
    ''' </summary>
    Friend WithEvents Parametr1CheckBox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' A standalone NastaveniDataTable, created with each form instance and not part of
    ''' BrigadniZatezDataSet. Saving through TableAdapterManager covers only the DataSet's tables,
    ''' so rows held here are not written unless they are copied into it.
    ''' </summary>
    Private TempNastaveniDataTable As BrigadniZatezDataSet.NastaveniDataTable = New BrigadniZatezDataSet.NastaveniDataTable

    ''' <summary>
    ''' InitializeComponent must run first. Every WithEvents field stays Nothing until it does, so
    ''' no control can be used before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        ' Without it, the form's own window and controls would not be released.
        Try
            ' When disposing is False the call comes from finalization, and other managed objects
            ' must not be touched then. The components field is Nothing when the designer placed
            ' nothing in the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
