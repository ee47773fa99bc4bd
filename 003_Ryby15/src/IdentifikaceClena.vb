' Lets the user pick a club member from a grid and passes the choice back to another form. Loading
' fills Cleni from the Jet database at AdresaDatabaze. Double-clicking copies the current row's
' first cell into a label, and Button1 copies 0 instead. The label's form (ZaznamyPrestupku,
' FiltrPrestupku or Platby) is chosen by the shared AkceIdentifikace ("P", "X", "M"), which must
' be set beforehand; any other value writes nothing.
Imports System.Data.OleDb

Public Class IdentifikaceClena
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Overwrites any earlier selection in the target label with 0.
        If AkceIdentifikace = "P" Then
            ZaznamyPrestupku.IDClenaLabel1.Text = 0
        End If
        If AkceIdentifikace = "X" Then
            FiltrPrestupku.LabelIdentifikace.Text = 0
        End If
        If AkceIdentifikace = "M" Then
            Platby.IDClenaLabel1.Text = 0
        End If

        Me.Close()
    End Sub

    Private Sub IdentifikacePrestupku_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim spojeni As New OleDbConnection
        Dim pripojeni As String

        pripojeni = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim datasource As String = "Data Source = " + AdresaDatabaze
        spojeni.ConnectionString = pripojeni + datasource
        Try
            CleniBindingSource.DataMember = "Cleni"
            Me.TableAdapterManager.CleniTableAdapter = Me.CleniTableAdapter
            Me.CleniTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
            ' Sorting by surname, then first name, keeps members sharing a surname together.
            Dim da2 As New OleDbDataAdapter("SELECT Legitimace, Prijmeni, Jmeno, DatumNarozeni FROM Cleni ORDER BY Prijmeni, Jmeno", Me.CleniTableAdapter.Connection)
            da2.Fill(Me.KartyClenuDataSet.Cleni)
        Catch ex As Exception
            ' On failure the form stays open with an empty grid.
            MsgBox("Nepodařilo se načíst osobní data členů!")
            Exit Sub
        End Try

    End Sub

    Private Sub CleniDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles CleniDataGridView.CellDoubleClick
        If AkceIdentifikace = "P" Then
            ' CurrentRow is the double-clicked row; its first column's value is written as text.
            ZaznamyPrestupku.IDClenaLabel1.Text = CleniDataGridView.Rows(CleniDataGridView.CurrentRow.Index).Cells(0).Value
        End If
        If AkceIdentifikace = "X" Then
            FiltrPrestupku.LabelIdentifikace.Text = CleniDataGridView.Rows(CleniDataGridView.CurrentRow.Index).Cells(0).Value
        End If
        If AkceIdentifikace = "M" Then
            Platby.IDClenaLabel1.Text = CleniDataGridView.Rows(CleniDataGridView.CurrentRow.Index).Cells(0).Value
        End If

        Me.Close()
    End Sub
End Class
