' Saves edits from the member card form back to the Cleni table and resolves save conflicts. Every
' save path first validates, writes the bindings through ZapisVazeb and ends the binding-source
' edit, so pending control edits reach the dataset before the table adapter sends them. On a
' DBConcurrencyException the database copy is reloaded into TempCleniDataTable and all three row
' versions are shown. The user's answer then decides between merging and saving again, or dropping
' the local edits. A separate check sets TestCiselniku to "A" or "N", depending on whether the
' CiselnikPlatby table has rows for the year in Letopocet.
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class KartyClenu
    Inherits System.Windows.Forms.Form


    Private Sub TestCiselnikuPlateb()
        Dim Conn As New OleDbConnection
        Dim NastaveniDA As OleDbDataAdapter
        Dim SQLConnStringNastaveni, SQLConnStringDatabaze As String

        SQLConnStringNastaveni = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        SQLConnStringDatabaze = "Data Source = " & AdresaDatabaze

        Conn.ConnectionString = SQLConnStringNastaveni & SQLConnStringDatabaze

        ' TestCiselniku is reset to "A" on each call and becomes "N" only when the query finds no
        ' row for the year.
        TestCiselniku = "A"c
        NastaveniDA = New OleDbDataAdapter("Select * FROM CiselnikPlatby WHERE PlatnostRok = " & Letopocet, Conn)
        Dim NastaveniTable As New DataTable
        ' Fill opens the closed connection itself and closes it again afterwards.
        NastaveniDA.Fill(NastaveniTable)
        If NastaveniTable.Rows.Count = 0 Then
            TestCiselniku = "N"c
            MsgBox("Nemáte naplněný číselník Platby pro tento rok! Nelze pokračovat....")
            Exit Sub

        End If

    End Sub

    Public Sub UpdateDatabase()

        Me.Validate()
        ZapisVazeb(Me)
        ' Without EndEdit, the edit on the current row would still be pending and Update would not
        ' send it.
        Me.CleniBindingSource.EndEdit()

        Try
            Me.CleniTableAdapter.Update(Me.KartyClenuDataSet.Cleni)
            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException
            Dim response As DialogResult = MessageBox.Show( _
CreateMessage(CType(ex.Row, KartyClenuDataSet.CleniRow)), _
    "Varování: Původní data byla před uložení změněna!", _
    MessageBoxButtons.YesNo)

            ProcessDialogResult(response)

        Catch Except As Exception
            MsgBox("Chyba při pokusu o uložení dat...  " & Except.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same save as UpdateDatabase but with no success message. After a Yes in the conflict dialog,
    ''' ProcessDialogResult still calls UpdateDatabase, which shows the message.
    ''' </summary>
    Public Sub UpdateDatabaseObsluha()

        Me.Validate()
        ZapisVazeb(Me)
        Me.CleniBindingSource.EndEdit()

        Try
            Me.CleniTableAdapter.Update(Me.KartyClenuDataSet.Cleni)

        Catch ex As DBConcurrencyException
            Dim response As DialogResult = MessageBox.Show( _
CreateMessage(CType(ex.Row, KartyClenuDataSet.CleniRow)), _
    "Varování: Původní data byla před uložení změněna!", _
    MessageBoxButtons.YesNo)

            ProcessDialogResult(response)

        Catch Except As Exception
            MsgBox("Chyba při pokusu o uložení dat...  " & Except.Message)
        End Try

    End Sub

    Private Function CreateMessage(ByVal cr As KartyClenuDataSet.CleniRow) As String
        Return "Aktuální stav databáze: " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) _
    & vbCrLf & "Původní data v databázi: " & GetRowData(cr, DataRowVersion.Original) _
    & vbCrLf & "Požadovaná změna: " & GetRowData(cr, DataRowVersion.Current) _
    & vbCrLf & "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As KartyClenuDataSet.CleniRow) As KartyClenuDataSet.CleniRow
        ' Reloads the whole table just to find the one conflicting row.
        CleniTableAdapter.Fill(TempCleniDataTable)

        ' A row deleted on this card has only its Original version.
        Dim cr As KartyClenuDataSet.CleniRow = TempCleniDataTable.FindByID(CInt(RowWithError("ID", If(RowWithError.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current))))

        Return cr
    End Function

    Private Function GetRowData(ByVal custRow As KartyClenuDataSet.CleniRow, ByVal RowVersion As DataRowVersion) As String
        Dim s As String = ""
        Dim i As Integer
        ' The found row is Nothing if the ID no longer exists in the database, and the result is
        ' then an empty string.
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return s
        For i = 0 To custRow.Table.Columns.Count - 1
            ' Joins every column with a trailing space; for example, values 5 and "X" give "5 X ".
            s &= custRow(i, RowVersion).ToString() & " "
        Next

        Return s
    End Function

    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            Case DialogResult.Yes
                ' preserveChanges True makes the database values the Original version and keeps
                ' the local Current values. The retried Update then compares against the current
                ' database state. A new conflict shows the dialog again.
                Me.KartyClenuDataSet.Cleni.Merge(TempCleniDataTable, True)
                UpdateDatabase()
            Case DialogResult.No
                ' Without preserveChanges, the database values overwrite the local edits, so they
                ' are discarded.
                Me.KartyClenuDataSet.Cleni.Merge(TempCleniDataTable)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    Private Sub ZavriTo()
        Me.Validate()
        ZapisVazeb(Me)
        Me.CleniBindingSource.EndEdit()
        If Me.KartyClenuDataSet.HasChanges Then
            ' If the answer is No, closing continues and the unsaved changes are lost.
            If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then UpdateDatabase()
        End If
    End Sub

    Private Sub KartyClenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ZavriTo()
    End Sub

    Private Sub CleniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleniBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

End Class
