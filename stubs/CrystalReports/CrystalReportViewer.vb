' Stand-in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms.CrystalReportViewer),
' which is not to be had here. It shows the report handed to ReportSource plainly: the report's text
' objects (heading, description) above a grid of the rows the report was given. No layout, no printing.

Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly texts As New System.Windows.Forms.Label()
        Private ReadOnly grid As New System.Windows.Forms.DataGridView()
        Private source As Object

        Public Sub New()
            grid.Dock = System.Windows.Forms.DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            texts.Dock = System.Windows.Forms.DockStyle.Top
            texts.AutoSize = True
            texts.Padding = New System.Windows.Forms.Padding(4)
            texts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
            ' The grid is added first so that it fills what the texts leave.
            Controls.Add(grid)
            Controls.Add(texts)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                Dim lines As New List(Of String)
                If report IsNot Nothing Then
                    For Each item As ReportObject In report.ReportDefinition.ReportObjects
                        Dim textItem As TextObject = TryCast(item, TextObject)
                        If textItem IsNot Nothing AndAlso textItem.Text <> "" Then lines.Add(textItem.Text)
                    Next
                    grid.DataSource = report.DataSource
                Else
                    grid.DataSource = Nothing
                End If
                texts.Text = String.Join(vbCrLf, lines)
            End Set
        End Property

    End Class

End Namespace
