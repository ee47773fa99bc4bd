' Closes the form, shows the name for a six-character RevirTextBox entry by looking it up in
' CiselnikReviru through OLE DB, and moves focus with Enter and the arrow keys. The keys run the
' chain RevirTextBox, PodrevirTextBox, DochazkyTextBox, KaprKsTextBox, selecting the reached box's
' whole text so that typing replaces it.
Imports System.Data.OleDb

Partial Public Class ZaznamyUlovku
    Inherits System.Windows.Forms.Form

    Private Sub ZavřítToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZavřítToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub RevirTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RevirTextBox.TextChanged
        Try

            ' Any other length leaves LabelRevir unchanged.
            If Len(RevirTextBox.Text) = 6 Then
                Dim revc As Int64
                revc = CLng(RevirTextBox.Text)
                Dim conString As String
                Dim conn As New OleDbConnection
                conString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
                conString &= ("Data Source = " & Module1.AdresaDatabaze)
                conn.ConnectionString = conString
                ' The text passes through CLng before it is joined into the SQL, so "012345"
                ' filters on Cislo = 12345.
                Dim Serie As New OleDbDataAdapter("SELECT Nazev FROM CiselnikReviru WHERE Cislo = " & CLng(RevirTextBox.Text), conn)
                Dim SerieData As New DataTable
                ' Fill opens the closed connection itself and closes it again afterwards.
                Serie.Fill(SerieData)
                If SerieData.Rows.Count = 0 Then
                    LabelRevir.Text = "Revír nenalezen"
                Else

                    ' If several rows match, only the first row's Nazev is shown.
                    LabelRevir.Text = CStr(SerieData.Rows(0).Item("Nazev"))
                End If

            End If
        Catch ex As Exception
            ' A non-numeric entry such as "12a456" fails in CLng and ends here. So does any
            ' connection or query failure, and each of these shows the not-found text.
            LabelRevir.Text = "Revír nenalezen"
        End Try

    End Sub

    Private Sub DochazkyTextBox_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DochazkyTextBox.KeyDown
        ' Enter, Right and Down move forward in the chain.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KaprKsTextBox.Focus()
            KaprKsTextBox.Select(0, KaprKsTextBox.Text.ToString.Length)
        End If
        ' Left and Up move back one field.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
    End Sub

    Private Sub PodrevirTextBox_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PodrevirTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            DochazkyTextBox.Focus()
            DochazkyTextBox.Select(0, DochazkyTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub

    Private Sub RevirTextBox_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RevirTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            PodrevirTextBox.Focus()
            PodrevirTextBox.Select(0, PodrevirTextBox.Text.ToString.Length)
        End If
        ' RevirTextBox is first in the chain, so Left or Up keeps focus here and only reselects
        ' its text.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            RevirTextBox.Focus()
            RevirTextBox.Select(0, RevirTextBox.Text.ToString.Length)
        End If
    End Sub

End Class
