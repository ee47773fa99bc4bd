''' <summary>
''' A form for editing the CiselnikMajetekMista table, loaded through a table adapter from the Jet
''' database at AdresaDatabaze. Saving runs through UpdateDatabase, whether from the navigator's
''' save button or when the form closes with pending changes. If the database row changed after it
''' was loaded, the conflict path refills a temporary table and shows the current, original and
''' proposed values. Yes makes the user's values win and retries; No reverts only that row. The
''' UlozeniSelhalo flag carries a general save failure from UpdateDatabase back to FormClosing,
''' which then keeps the form open.
''' </summary>
Public Class CiselnikMajetkuMista

#Region "Code to avoid data concurrency..."

  Private TempCiselnikMajetekMistaDataTable As New CiselnikMajetekMistaDataSet.CiselnikMajetekMistaDataTable
  Private ConflictRow As CiselnikMajetekMistaDataSet.CiselnikMajetekMistaRow
  Private UlozeniSelhalo As Boolean = False

  ''' <summary>
  ''' Validate, ZapisVazeb and EndEdit run before Update so the value still being typed in a control
  ''' reaches the data table; skipping them would leave that edit unsaved.
  ''' </summary>
  Private Sub UpdateDatabase()
    Me.Validate()
    ZapisVazeb(Me)
    CiselnikMajetekMistaBindingSource.EndEdit()

    Try
      CiselnikMajetekMistaTableAdapter.Update(Me.CiselnikMajetekMistaDataSet.CiselnikMajetekMista)
      MsgBox("Data uložena...")
    Catch ex As DBConcurrencyException
      ' Kept for the No branch of ProcessDialogResult, which reverts only this row.
      ConflictRow = ex.Row
      Dim response As DialogResult = MessageBox.Show(CreateMessage(ex.Row), _
                "Varování: Původní data byla před uložení změněna!", _
                MessageBoxButtons.YesNo)
      ProcessDialogResult(response)
    Catch ex As Exception
      ' Only this branch sets the flag, so a concurrency conflict never blocks closing.
      UlozeniSelhalo = True
      MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
    End Try
  End Sub
  Private Function CreateMessage(ByVal cr As CiselnikMajetekMistaDataSet.CiselnikMajetekMistaRow) As String
    Return "Aktuální stav databáze: " + _
      GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) + _
      ControlChars.CrLf + "Původní stav databáze: " + _
      GetRowData(cr, DataRowVersion.Original) + _
      ControlChars.CrLf + "Požadovaná změna: " + _
      GetRowData(cr, DataRowVersion.Current) + _
      ControlChars.CrLf + "Chcete data uložit, i když byla data během vaší editace změněna?"
  End Function

  Private Function GetCurrentRowInDB(ByVal RowWithError As CiselnikMajetekMistaDataSet.CiselnikMajetekMistaRow) _
       As CiselnikMajetekMistaDataSet.CiselnikMajetekMistaRow
    ' Refills the shared temp table, which the Yes branch later merges. The row is found by its
    ' Original ID, so an edited key still matches; a row deleted in the database yields Nothing.
    CiselnikMajetekMistaTableAdapter.Fill(TempCiselnikMajetekMistaDataTable)
    Dim FreshRow As CiselnikMajetekMistaDataSet.CiselnikMajetekMistaRow = _
       TempCiselnikMajetekMistaDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
    Return FreshRow
  End Function

  Private Function GetRowData(ByVal custRow As CiselnikMajetekMistaDataSet.CiselnikMajetekMistaRow, _
                 ByVal RowVersion As DataRowVersion) As String
    Dim buff As String = ""
    ' Covers deleted rows as well as missing versions, such as a newly added row that has no
    ' Original version.
    If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
    For i As Integer = 0 To custRow.Table.Columns.Count - 1
      ' Values are joined with a space after each, so columns 5 and Sklad give "5 Sklad ".
      buff += custRow(i, RowVersion).ToString() + " "
    Next
        Return buff
  End Function

  Private Sub ProcessDialogResult(ByVal response As DialogResult)
    Select Case response
      Case System.Windows.Forms.DialogResult.Yes
        ' Merging with preserveChanges True makes the fresh database values the rows' Original
        ' versions while keeping the user's Current values. The retried Update then passes the
        ' optimistic check and overwrites. The retry is recursive, so a new conflict asks again.
        Me.CiselnikMajetekMistaDataSet.CiselnikMajetekMista.Merge(TempCiselnikMajetekMistaDataTable, True)
        UpdateDatabase()
      Case System.Windows.Forms.DialogResult.No
        ' Only the conflicting row takes the database values (or goes, if the database no
        ' longer has it); the other rows keep their pending edits.
        HodnotyZDatabaze(ConflictRow, TempCiselnikMajetekMistaDataTable, CiselnikMajetekMistaBindingSource)
        MsgBox("Uložení dta bylo zrušeno!")
    End Select
  End Sub


#End Region

  Private Sub ZavriTo()
    Me.Validate()
    ZapisVazeb(Me)
    CiselnikMajetekMistaBindingSource.EndEdit()
    If Me.CiselnikMajetekMistaDataSet.HasChanges() Then
      ' Answering No leaves changes unsaved, and the window closes anyway; a failed save keeps it open.
      If MsgBox("Byly provedeny změny v datatech. Mám změny uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
        UpdateDatabase()
      End If
    End If
  End Sub

  ' Před uzavřením okna uložím data
  Private Sub CiselnikMajetkuMista_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Reset on each closing attempt so an earlier failed save does not block this one.
    UlozeniSelhalo = False
    ZavriTo()
    If UlozeniSelhalo Then e.Cancel = True
  End Sub

  Private Sub CiselnikMajetekMistaBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiselnikMajetekMistaBindingNavigatorSaveItem.Click
    UpdateDatabase()

  End Sub

  Private Sub CiselnikMajetkuMista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    NovyRadekAktualni(Me)
    Try
      Me.CiselnikMajetekMistaBindingSource.DataMember = "CiselnikMajetekMista"
      ' Set before Fill; GetCurrentRowInDB reuses this adapter, so conflict checks read the same
      ' file.
      Me.CiselnikMajetekMistaTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " + AdresaDatabaze
      Me.CiselnikMajetekMistaTableAdapter.Fill(Me.CiselnikMajetekMistaDataSet.CiselnikMajetekMista)
    Catch ex As Exception
      MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
    End Try

  End Sub
End Class
