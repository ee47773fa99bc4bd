''' <summary>
''' Asks for the description printed under the title of a report (PopisSestavy). FiltrPovolenek opens
''' it for report 401 before the report itself opens.
''' </summary>
Public Class ZadejPopisSestavy

    Private Sub ZadejPopisSestavy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closing the window without Pokračuj leaves the report without a description.
        PopisSestavy = ""
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PopisSestavy = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then Button1.PerformClick()
    End Sub
End Class
