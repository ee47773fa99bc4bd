''' <summary>
''' Lets the user pick a member from a grid bound to the Cleni table and passes the pick to the
''' Platby form. Loading fills the table, then fills it again from a query sorted by surname and
''' first name; a double-click copies the row's first cell into Platby's label and closes this form.
''' </summary>
Public Class NajdiIDClena

    Private Sub NajdiIDClena_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.CleniTableAdapter.Fill(Me.KartyClenuDataSet.Cleni)

        Dim OleDbConn As New OleDb.OleDbConnection
        Dim oleDbDataAdapt As OleDb.OleDbDataAdapter
        Dim ProviderString As String

        ProviderString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim FilenameString As String = "Data Source = " & AdresaDatabaze

        OleDbConn.ConnectionString = ProviderString & FilenameString

        Try

            ' SQL
            oleDbDataAdapt = New OleDb.OleDbDataAdapter("SELECT ID, Legitimace, TitulPred, Jmeno, Prijmeni, TitulZa, DatumNarozeni FROM Cleni ORDER BY Prijmeni, Jmeno", Me.CleniTableAdapter.Connection)

            ' Fill dataset with data
            oleDbDataAdapt.Fill(Me.KartyClenuDataSet.Cleni)

        Catch ex As Exception
            ' If the sorted query fails, the table still holds the rows that the table adapter's
            ' Fill loaded above.
            MsgBox("Nepodařilo se načíst členy!")
        End Try


    End Sub

    ''' <summary>
    ''' Fires for a double-click on any of a row's cells, which is what Label2 tells the user to do.
    ''' </summary>
    Private Sub CleniDataGridView_CellContentDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CleniDataGridView.CellDoubleClick

        ' Reads from CurrentRow, not e.RowIndex, so the value comes from whichever row is current
        ' when the double-click fires.
        Platby.IDClenaLabel1.Text = CleniDataGridView.Rows.Item(CleniDataGridView.CurrentRow.Index).Cells(0).Value

        Me.Close()
    End Sub
End Class
