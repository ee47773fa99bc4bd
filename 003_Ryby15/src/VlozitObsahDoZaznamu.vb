' Lists each distinct Obsah value from the Posta table of the Jet database at AdresaDatabaze.
' Double-clicking a row copies that value into KnihaPosty's ObsahTextBox and closes the form.
Imports System.Data.OleDb

Public Class VlozitObsahDoZaznamu

    Private Sub VlozitObsahDoZaznamu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Vytvorime objekt spojeni, vyplnime ho a otevreme spojeni
        Dim cnn As New OleDb.OleDbConnection
        Dim poz1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim poz2 As String = "Data Source = " & AdresaDatabaze
        cnn.ConnectionString = poz1 & poz2


        ' Vytvorime objekt s SQL prikazem
        Dim sel As String
        ' DISTINCT shows each content value once, sorted alphabetically.
        sel = "SELECT DISTINCT Obsah FROM Posta ORDER BY Obsah"

        Dim dat As System.Data.OleDb.OleDbDataAdapter
        dat = New System.Data.OleDb.OleDbDataAdapter(sel, cnn)

        ' Vytvorime tabulku a pomoci data adapteru ji vyplnime (zaplnime) daty
        Dim dtb As New DataTable
        ' Fill opens and closes the connection itself, which is why cnn is never opened here.
        dat.Fill(dtb)

        PostaDataGridView.DataSource = dtb

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub PostaDataGridView_CellContentDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PostaDataGridView.CellDoubleClick
        ' Asks before overwriting a non-empty field; answering No keeps this form open.
        If KnihaPosty.ObsahTextBox.Text <> "" Then
            If MsgBox("Kolonka Obsah pošty není prázdná! Chcete stávající údaj přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        Try
            ' The value always comes from the current row's first column, whichever cell was
            ' double-clicked.
            KnihaPosty.ObsahTextBox.Text = PostaDataGridView.Rows.Item(PostaDataGridView.CurrentRow.Index).Cells(0).Value
        Catch ex As Exception
            ' If reading the value throws, the field is cleared.
            KnihaPosty.ObsahTextBox.Text = ""
        End Try
        Me.Close()

    End Sub
End Class
