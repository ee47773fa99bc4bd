' Writes edited catch records from the form back to the database. Pending edits are committed
' through the binding source, then the table adapter for the year in Letopocet pushes its table.
' After that, the member card data is refreshed and further data handling runs. Both the close
' check and the navigator save button call UpdateDatabase to save.
Partial Public Class UlovkyDetail
    Inherits System.Windows.Forms.Form

    Private Sub UpdateDatabase()
        Me.Validate()
        ZapisVazeb(Me)
        Ulovky2014BindingSource.EndEdit()
        Try
            ' Only years 2014 to 2020 have a case; any other year writes no table, but the steps
            ' after Select still run.
            Select Case Letopocet
                Case 2014
                    Me.Ulovky2014TableAdapter.Update(Me.KartyClenuDataSet.Ulovky2014)
                Case 2015
                    Me.Ulovky2015TableAdapter.Update(Me.KartyClenuDataSet.Ulovky2015)
                Case 2016
                    Me.Ulovky2016TableAdapter.Update(Me.KartyClenuDataSet.Ulovky2016)
                Case 2017
                    Me.Ulovky2017TableAdapter.Update(Me.KartyClenuDataSet.Ulovky2017)
                Case 2018
                    Me.Ulovky2018TableAdapter.Update(Me.KartyClenuDataSet.Ulovky2018)
                Case 2019
                    Me.Ulovky2019TableAdapter.Update(Me.KartyClenuDataSet.Ulovky2019)
                Case 2020
                    Me.Ulovky2020TableAdapter.Update(Me.KartyClenuDataSet.Ulovky2020)
            End Select
            KartyClenu.AktualizujData(False)
            If AktivaceParametr1 = False Then DoplneniDat() Else SmazaniDat()
            MsgBox("Data uložena...")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox("S daty pracuje jiný uživatel, proto je nelze uložit!")
        Catch ex As Exception
            MsgBox("Chyba při pokusu o uložení dat..." + vbCr + ex.ToString)
        End Try
    End Sub
    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Ulovky2014BindingSource.EndEdit()
        ' This check runs after EndEdit, so an edit still open in the current row counts as a
        ' change.
        If KartyClenuDataSet.HasChanges Then
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                UpdateDatabase()
            End If
        End If
    End Sub
    Private Sub Ulovky2014BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ulovky2014BindingNavigatorSaveItem.Click
        ' SouctyKsKg runs first, so anything it changes in the data is included in the save.
        SouctyKsKg()
        UpdateDatabase()
    End Sub

End Class
