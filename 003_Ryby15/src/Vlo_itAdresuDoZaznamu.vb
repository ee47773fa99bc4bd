''' <summary>
''' Lets the user pick an address already stored in the Posta table and copy it into the address
''' fields of the KnihaPosty form. On load the grid is filled with each distinct combination of the
''' four address lines and postal code, sorted by the first line. Double-clicking a row copies its
''' five cells into KnihaPosty and closes this form, while Button1 closes it without copying. The
''' column order of the SELECT must match the cell indexes 0 to 4 used when copying.
''' </summary>
Public Class VložitAdresuDoZaznamu

    Private Sub VložitAdresuDoZaznamu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Conn As New OleDb.OleDbConnection
        Dim DA As OleDb.OleDbDataAdapter
        Conn.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        ' DISTINCT compares all five columns, so two rows that differ only in postal code both
        ' appear.
        Dim SQLPříkaz As String = "SELECT DISTINCT Adresa1, Adresa2, Adresa3, Adresa4, PSC FROM Posta ORDER BY Adresa1"
        DA = New OleDb.OleDbDataAdapter(SQLPříkaz, Conn)
        Dim Tabulka As New DataTable
        DA.Fill(Tabulka)
        PostaDataGridView.DataSource = Tabulka

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub PostaDataGridView_CellContentDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PostaDataGridView.CellDoubleClick
        ' If even one of the five target fields holds text, the user is asked first; answering No
        ' leaves this form open and nothing is changed.
        If KnihaPosty.Adresa1TextBox.Text <> "" Or KnihaPosty.Adresa2TextBox.Text <> "" Or KnihaPosty.Adresa3TextBox.Text <> "" Or KnihaPosty.Adresa4TextBox.Text <> "" Or KnihaPosty.PSCTextBox.Text <> "" Then
            Dim Upozornění As MsgBoxResult = MsgBox("Formulář adresy není prázdný! Chcete stávající adresu přepsat?", MsgBoxStyle.YesNo)
            If Upozornění = MsgBoxResult.No Then Exit Sub
        End If
        Try
            ' Each field has its own Try, so a cell that cannot become a String, such as a
            ' database null, blanks only that field instead of stopping the rest.
            KnihaPosty.Adresa1TextBox.Text = PostaDataGridView.Rows(PostaDataGridView.CurrentRow.Index).Cells(0).Value
        Catch ex As Exception
            KnihaPosty.Adresa1TextBox.Text = ""
        End Try
        Try
            KnihaPosty.Adresa2TextBox.Text = PostaDataGridView.Rows(PostaDataGridView.CurrentRow.Index).Cells(1).Value
        Catch ex As Exception
            KnihaPosty.Adresa2TextBox.Text = ""
        End Try
        Try
            KnihaPosty.Adresa3TextBox.Text = PostaDataGridView.Rows(PostaDataGridView.CurrentRow.Index).Cells(2).Value
        Catch ex As Exception
            KnihaPosty.Adresa3TextBox.Text = ""
        End Try
        Try
            KnihaPosty.Adresa4TextBox.Text = PostaDataGridView.Rows(PostaDataGridView.CurrentRow.Index).Cells(3).Value
        Catch ex As Exception
            KnihaPosty.Adresa4TextBox.Text = ""
        End Try
        Try
            KnihaPosty.PSCTextBox.Text = PostaDataGridView.Rows(PostaDataGridView.CurrentRow.Index).Cells(4).Value
        Catch ex As Exception
            KnihaPosty.PSCTextBox.Text = ""
        End Try
        ' Reached only after all five fields are written.
        Me.Close()
    End Sub
End Class
