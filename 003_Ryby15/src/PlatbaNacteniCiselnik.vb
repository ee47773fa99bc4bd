' Shows the payment codebook entries valid for the year in Letopocet, read from the Access
' database at AdresaDatabaze, and a double-clicked row fills the description and amount on
' PlatbyDetail before the form closes.
Imports Ryby15.Module1
Imports Ryby15.PlatbyDetail

Public Class PlatbaNacteniCiselnik

    Private Sub PlatbaNacteniCiselnik_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim con As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection
        Dim dataAdapter As System.Data.OleDb.OleDbDataAdapter
        Dim pripojeniDoDatabazeText As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim adresaDatabazeText As String = "Data Source = " & AdresaDatabaze
        con.ConnectionString = pripojeniDoDatabazeText & adresaDatabazeText

        Try
            ' Emptying the table first means reopening the form does not append duplicate rows.
            Me.CiselnikPlatebDataSet.CiselnikPlatby.Clear()
            CiselnikPlatbyBindingSource.DataMember = "CiselnikPlatby"
            CiselnikPlatbyTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' OleDb binds ? parameters by position, not by name, so parameter order must match the
            ' placeholders.
            dataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM CiselnikPlatby WHERE PlatnostRok = ? ORDER BY TextPopis", CiselnikPlatbyTableAdapter.Connection)
            dataAdapter.SelectCommand.Parameters.AddWithValue("PlatnostRok", Letopocet)
            dataAdapter.Fill(CiselnikPlatebDataSet.CiselnikPlatby)
        Catch ex As Exception
            MsgBox("Nepodařilo se načíst data z číselníku plateb!" & vbCr & ex.ToString)
        End Try

        Me.Text = "Načtení platby z číselníku za rok " & Letopocet
    End Sub

    Private Sub CiselnikPlatbyDataGridView_CellContentDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CiselnikPlatbyDataGridView.CellDoubleClick
        PlatbyDetail.TextPopisLabel1.Text = CiselnikPlatbyDataGridView.Rows(CiselnikPlatbyDataGridView.CurrentRow.Index).Cells(0).Value
        ' Any type other than "Příjem" is treated as an expense, so the amount goes to
        ' CastkaVydejTextBox.
        If CiselnikPlatbyDataGridView.Rows(CiselnikPlatbyDataGridView.CurrentRow.Index).Cells(2).Value = "Příjem" Then
            PlatbyDetail.CastkaPrijemTextBox.Text = CiselnikPlatbyDataGridView.Rows(CiselnikPlatbyDataGridView.CurrentRow.Index).Cells(1).Value()
            ' The opposite amount is zeroed, leaving only one side non-zero.
            PlatbyDetail.CastkaVydejTextBox.Text = 0
        Else
            PlatbyDetail.CastkaPrijemTextBox.Text = 0
            PlatbyDetail.CastkaVydejTextBox.Text = CiselnikPlatbyDataGridView.Rows(CiselnikPlatbyDataGridView.CurrentRow.Index).Cells(1).Value()
        End If
        Me.Close()
    End Sub
End Class
