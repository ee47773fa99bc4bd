''' <summary>
''' Closes its own window when Button1 is clicked, and does nothing else.
''' </summary>
Public Class InfoExport


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
