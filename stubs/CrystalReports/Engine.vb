' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine), which is not to be had here.
' Only what the report classes (CR*.vb, crulovkyclenu.vb, Cached*.vb) and TiskoveSestavy use: a report
' holds the DataTable handed to it by SetDataSource and the text objects put into its sections; there is
' no layout and no .rpt file. CrystalReportViewer shows the rows and the text objects.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' A report: the rows handed to it and its definition (sections with their text objects).
    ''' A plain ReportDocument is the report that has no class of its own.
    ''' </summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private ReadOnly definition As New ReportDefinition()
        Private rows As DataTable

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return definition
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            rows = dataTable
        End Sub

        ''' <summary>The rows handed to the report, for the viewer.</summary>
        Friend ReadOnly Property DataSource() As DataTable
            Get
                Return rows
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Base of the typed report classes. Their resource names would name an embedded layout; the
    ''' stand-in loads none.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String
    End Class

    Public Class ReportDefinition
        Private ReadOnly sectionList As New Sections()

        Public ReadOnly Property Sections() As Sections
            Get
                Return sectionList
            End Get
        End Property

        ''' <summary>The report objects of all sections, in section order.</summary>
        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Dim all As New ReportObjects()
                For Each section As Section In sectionList
                    For Each item As ReportObject In section.ReportObjects
                        all.Add(item)
                    Next
                Next
                Return all
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The sections of a report. With no layout, a section exists as soon as a report class asks
    ''' for its position.
    ''' </summary>
    Public Class Sections
        Implements IEnumerable

        Private ReadOnly list As New List(Of Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While list.Count <= index
                    list.Add(New Section("Section" & (list.Count + 1)))
                End While
                Return list(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class Section
        Private ReadOnly items As New ReportObjects()

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return items
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Inherits System.Collections.ObjectModel.Collection(Of ReportObject)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                Return Me.FirstOrDefault(Function(o) o.Name = name)
            End Get
        End Property
    End Class

    Public Class ReportObject
        Public Property Name() As String
    End Class

    ''' <summary>A text of the report, such as its heading; the viewer shows it above the rows.</summary>
    Public Class TextObject
        Inherits ReportObject

        Public Sub New(ByVal name As String, ByVal text As String)
            Me.Name = name
            Me.Text = text
        End Sub

        Public Property Text() As String
    End Class

End Namespace
