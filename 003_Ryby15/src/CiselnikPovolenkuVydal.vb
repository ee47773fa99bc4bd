Public Class CiselnikPovolenkuVydal
    ''' <summary>
    ''' This table holds a fresh copy of the database. It is used to show the conflict and to merge
    ''' it back into the data set.
    ''' </summary>
    Private TempPovolenkuVydalDataTable As New PovolenkuVydalDataSet.CiselnikPovolenkuVydalDataTable
    Private ConflictRow As PovolenkuVydalDataSet.CiselnikPovolenkuVydalRow
    Private UlozeniSelhalo As Boolean

    Private Sub UpdateDatabase()
        ' Nejdríve se data Validují ale to samo o sobě
        ' nestačí neboť Validate() se provádí na
        ' úrovni kontrolu ale ne na úrovni datového zdroje
        ' opravdové nejvyšší úrovni.
        Me.Validate()
        ZapisVazeb(Me)
        ' Aby se validovaly i změny na úrovni datové bindovaný
        ' řádek musí se ukončit editace aktuálního řádku na
        ' úrovni datového řádku
        Me.CiselnikPovolenkuVydalBindingSource.EndEdit()
        Try
            ' Uvedená metoda Update() vznikla sloučením nebo výměnou starých metod
            ' a to u metody TaleAdaptero a DataAdapteru ta má nové podpis s jedním
            ' argumentem což je datový objekt který chci aktualizovat.
            Me.CiselnikPovolenkuVydalTableAdapter.Update(Me.PovolenkuVydalDataSet.CiselnikPovolenkuVydal)
            MsgBox("Data uložena...")
        Catch ex As DBConcurrencyException
            ' Vyjímka vznikla ran doutfunkcí Update, když došlo k chybě při aktualizaci
            ' typicky v okamžiku, kdy se někdo pokusil zapsat o záměna původního záznamu.
            Dim userResponse As DialogResult
            ConflictRow = ex.Row

            ' Funkce CreteMessage() sestavuje komunikační řetězec s dotazem 
            ' a volba která byla vybrána.
            userResponse = MessageBox.Show(CreateMessage(ex.Row), "Varování: Původní data byla před uložení změněna!", MessageBoxButtons.YesNo)
            ProcessDialogResult(userResponse)
        Catch ex As Exception
            ' After any other error, the changes stay pending in the data set and are not written.
            UlozeniSelhalo = True
            MsgBox("Chyba při pokusu o uložení dat..." & vbCr & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The message lists the database now, the value the user started from, and the user's change,
    ''' in that order. It is shown only for the row named in the exception.
    ''' </summary>
    Private Function CreateMessage(ByVal cr As PovolenkuVydalDataSet.CiselnikPovolenkuVydalRow) As String
        Return "Aktuální stav databáze: " & _
            GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbCrLf & _
            "Původní data v databázi: " & _
            GetRowData(cr, DataRowVersion.Original) & vbCrLf & _
            "Požadovaná změna: " & _
            GetRowData(cr, DataRowVersion.Current) & vbCrLf & _
            "Chcete data uložit, i když byla data během vaší editace změněna?"
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As PovolenkuVydalDataSet.CiselnikPovolenkuVydalRow) As PovolenkuVydalDataSet.CiselnikPovolenkuVydalRow
        ' Jednou z nejvíce důležitých funkcí je Fill() která přechází bez jakékoliv
        ' změny jako všechny ostatní, tedy v podstatě má stejný podpis, ale mění se její
        ' význam, která je vlastně ve všech ostatních funkcy stejná a to vyplnění datového
        ' objektu daty z databáze výkonou selekci.
        Me.CiselnikPovolenkuVydalTableAdapter.Fill(TempPovolenkuVydalDataTable)
        ' Je nová metoda
        ' Je ozančuje konkrétní řádek v databázi
        Return TempPovolenkuVydalDataTable.FindByID(RowWithError("ID", DataRowVersion.Original))
    End Function

    Private Function GetRowData(ByVal custRow As PovolenkuVydalDataSet.CiselnikPovolenkuVydalRow, ByVal RowVersion As DataRowVersion) As String
        ' Diagnostická pomocník která vyvolá na konkretní prvky možnosti Row()
        ' a to svůj index nebo název
        ' Výčet prvků se dějě pomocí objektu ItemArray()
        Dim s As String = ""
        Dim i As Integer
        If custRow Is Nothing OrElse Not custRow.HasVersion(RowVersion) Then Return "(záznam odstraněn)"
        For i = 0 To custRow.Table.Columns.Count - 1
            ' The version is read column by column, so the text follows the table's column order
            ' with a space after each value.
            s = s & custRow(i, RowVersion).ToString() & " "
        Next
        Return s
    End Function

    ' Metoda může být přetížena, aby existovala pro různé možnosti vstupních dat
    ' V nástěnný databázi sou takové parametry ale tím že nemáme možnost ošetřovaní
    ' chyb prostředky UI (Datově) tak použijeme pomocník metodu pro diagnostických
    ' účmenů v objektu Row a ItemArrayu. Metoda přijme čtyři možné konstanty objektu
    ' Databázové řádek DtaRowObject tedy:
    ' Nedefinován  DataRowVersion.Default = 1536
    ' Aktualní     DataRowVersion.Current = 512
    ' Původní      DataRowVersion.Original = 256
    ' Proponovaná  DataRowVersion.Proposed = 1024
    Private Sub ProcessDialogResult(ByVal response As DialogResult)
        Select Case response
            Case DialogResult.Yes
                ' Merge with preserveChanges True keeps the user's values as the current version
                ' but takes the database values as the original version, so the repeated Update no
                ' longer conflicts on these rows.
                Me.PovolenkuVydalDataSet.CiselnikPovolenkuVydal.Merge(TempPovolenkuVydalDataTable, True)
                ' This retries the save through the same routine, so if another conflict appears,
                ' the user is asked again.
                UpdateDatabase()

            Case DialogResult.No
                ' Only the conflicting row takes the database values (or goes, if the database no
                ' longer has it); the other rows keep their pending edits.
                HodnotyZDatabaze(ConflictRow, TempPovolenkuVydalDataTable, Me.CiselnikPovolenkuVydalBindingSource)
                MsgBox("Uložení dta bylo zrušeno!")
        End Select
    End Sub

    Private Sub ZavriTo()
        ' Nejdríve se data Validují ale to samo o sobě
        ' nestačí neboť Validate() se provádí na
        ' úrovni kontrolu ale ne na úrovni datového zdroje
        ' opravdové nejvyšší úrovni.
        Me.Validate()
        ZapisVazeb(Me)
        ' Aby se validovaly i změny na úrovni datové bindovaný
        ' řádek musí se ukončit editace aktuálního řádku na
        ' úrovni datového řádku
        Me.CiselnikPovolenkuVydalBindingSource.EndEdit()

        ' This check comes after EndEdit so that an unfinished edit in the text box also counts as
        ' a change.
        If Me.PovolenkuVydalDataSet.HasChanges() Then
            Dim Otazka As String = "Byly provedeny změny v datatech. Mám změny uložit?"
            Dim Response As Microsoft.VisualBasic.MsgBoxResult = MsgBox(Otazka, MsgBoxStyle.YesNo)
            ' Provádí se update() ale v této verzi je vedle vyplnění datového
            ' objektu Merge()
            If Response = MsgBoxResult.Yes Then
                ' The form closes whatever the answer, unless the save fails; then the closing
                ' event is cancelled so the pending changes stay.
                UpdateDatabase()
            End If
        End If
    End Sub

    Private Sub PovolenkuVydal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NovyRadekAktualni(Me)
        Try
            ' Nastavení propojovací entitky na hlavní události datového propojení
            Me.CiselnikPovolenkuVydalBindingSource.DataMember = "CiselnikPovolenkuVydal"
            ' The connection string must be set before Fill. The database path comes from
            ' AdresaDatabaze.
            Me.CiselnikPovolenkuVydalTableAdapter.Connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0; Data Source = " & AdresaDatabaze
            ' Vyplnění číselník dat databází
            Me.CiselnikPovolenkuVydalTableAdapter.Fill(Me.PovolenkuVydalDataSet.CiselnikPovolenkuVydal)
        Catch ex As Exception
            MsgBox("Nemohu načíst data! Zřejmě v databázi nejsou data nebo není dostupný databázový soubor Data15.mdb!" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub CiselnikPovolenkuVydal_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        UlozeniSelhalo = False
        ZavriTo()
        If UlozeniSelhalo Then e.Cancel = True
    End Sub

    Private Sub CiselnikPovolenkuVydalBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiselnikPovolenkuVydalBindingNavigatorSaveItem.Click
        UpdateDatabase()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim Otazka As String = "Chystáte se odstranit záznam číselníku! Jednou pro vždy. Opravdu odstranit?"
        Dim Response = MsgBox(Otazka, MsgBoxStyle.YesNo)
        If Response = MsgBoxResult.No Then Exit Sub
        If Me.CiselnikPovolenkuVydalBindingSource.Current IsNot Nothing Then Me.CiselnikPovolenkuVydalBindingSource.RemoveCurrent()
    End Sub
End Class
