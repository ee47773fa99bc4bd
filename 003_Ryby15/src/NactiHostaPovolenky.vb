' Loads guest records for the year in ZRoku from the Jet database at AdresaDatabaze into that
' year's table of PovolenkyDataSet, and lets the user pick one guest with a double-click. On load,
' the form points its one binding source at the chosen year's table and fills that table with the
' rows of SQLNactiHosta. A double-click copies the current row into the text boxes of
' VydejHostovskePovolenky and closes this form.
Imports System.Data.OleDb

Public Class NactiHostaPovolenky
    Private Sub NactiHostaPovolenky_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Con As New OleDbConnection
        Dim V1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim V2 As String = "Data Source = " & AdresaDatabaze
        Con.ConnectionString = V1 & V2

        Dim da As OleDbDataAdapter


        Try
            'Zde není možnost použít "PovolenkyBindingSource.Filter"  - DatumNarozeni musí být typu string, práce s "kulatýma" závorkama, to nejde...

            Select Case ZRoku
                ' Only the years 2014 to 2020 have a branch. For any other ZRoku nothing is bound
                ' or filled, and no message is shown.
                Case 2014
                    ' Every branch retargets the same binding source, the one named for 2014, so a
                    ' single grid shows whichever year was filled. For ZRoku = 2017, it binds
                    ' Povolenky2017.
                    Povolenky2014BindingSource.DataMember = "Povolenky2014"
                    ' The adapter's connection is repointed at AdresaDatabaze, so the fill reads
                    ' the database chosen at run time rather than whatever path the connection
                    ' held before.
                    Povolenky2014TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    ' The select text comes from SQLNactiHosta, not from the table adapter's own
                    ' query. Fill opens the closed connection itself, adds the returned rows to
                    ' the year's table, and closes the connection again.
                    da = New OleDbDataAdapter(SQLNactiHosta, Povolenky2014TableAdapter.Connection)
                    da.Fill(PovolenkyDataSet.Povolenky2014)
                Case 2015
                    Povolenky2014BindingSource.DataMember = "Povolenky2015"
                    Povolenky2015TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    da = New OleDbDataAdapter(SQLNactiHosta, Povolenky2015TableAdapter.Connection)
                    da.Fill(PovolenkyDataSet.Povolenky2015)
                Case 2016
                    Povolenky2014BindingSource.DataMember = "Povolenky2016"
                    Povolenky2016TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    da = New OleDbDataAdapter(SQLNactiHosta, Povolenky2016TableAdapter.Connection)
                    da.Fill(PovolenkyDataSet.Povolenky2016)
                Case 2017
                    Povolenky2014BindingSource.DataMember = "Povolenky2017"
                    Povolenky2017TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    da = New OleDbDataAdapter(SQLNactiHosta, Povolenky2017TableAdapter.Connection)
                    da.Fill(PovolenkyDataSet.Povolenky2017)
                Case 2018
                    Povolenky2014BindingSource.DataMember = "Povolenky2018"
                    Povolenky2018TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    da = New OleDbDataAdapter(SQLNactiHosta, Povolenky2018TableAdapter.Connection)
                    da.Fill(PovolenkyDataSet.Povolenky2018)
                Case 2019
                    Povolenky2014BindingSource.DataMember = "Povolenky2019"
                    Povolenky2019TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    da = New OleDbDataAdapter(SQLNactiHosta, Povolenky2019TableAdapter.Connection)
                    da.Fill(PovolenkyDataSet.Povolenky2019)
                Case 2020
                    Povolenky2014BindingSource.DataMember = "Povolenky2020"
                    Povolenky2020TableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
                    da = New OleDbDataAdapter(SQLNactiHosta, Povolenky2020TableAdapter.Connection)
                    da.Fill(PovolenkyDataSet.Povolenky2020)
            End Select

        Catch ex As Exception
            ' Any failure, such as a missing database file or a year's table absent from it, is
            ' reported with the full exception text, and the form then stays open.
            MsgBox("Nepodařilo se načíst hosty!" & vbCr & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' This runs on a double-click anywhere in a cell, not only on its content. It reads the
    ''' current row, which the click has just selected.
    ''' </summary>
    Private Sub Povolenky2014DataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Povolenky2014DataGridView.CellDoubleClick
        ' Grid columns follow the designer order: 0 Drzitel, 1 Adresa, 2 DatumNarozeni, 3 ZMO, 4
        ' Legitimace, 5 ListekCislo, 6 ListekVydal, 7 ListekPlatnost. Reordering the columns in
        ' the designer changes which text box each value goes to. Joining with "" turns an empty
        ' (null) cell into an empty text and a date into the date alone.
        VydejHostovskePovolenky.TextBox1.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(0).Value & ""
        VydejHostovskePovolenky.TextBox2.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(4).Value & ""
        VydejHostovskePovolenky.TextBox3.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(1).Value & ""
        VydejHostovskePovolenky.TextBox4.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(2).Value & ""
        VydejHostovskePovolenky.TextBox5.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(3).Value & ""
        VydejHostovskePovolenky.TextBox6.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(5).Value & ""
        VydejHostovskePovolenky.TextBox7.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(7).Value & ""
        VydejHostovskePovolenky.TextBox8.Text = Povolenky2014DataGridView.Rows(Povolenky2014DataGridView.CurrentRow.Index).Cells(6).Value & ""
        ' After this form closes, VydejHostovskePovolenky keeps the picked guest's values, because
        ' it is reached through its default instance.
        Close()
    End Sub
End Class
