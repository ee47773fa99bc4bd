' Removes unused entries from eleven lookup tables of an Access database, asking the user before
' each deletion. Button1_Click runs, in a fixed order, only those cleanup routines whose check box
' is ticked. Each routine loads its whole lookup table into a DataSet, then for every row queries
' one or more data tables for the same value. Rows found nowhere are offered for deletion in a
' Yes/No box, and a confirmed row is only marked as deleted; one adapter Update at the end of the
' routine writes those deletions back. Each check box shows or hides the progress label that its
' routine writes to.
Imports System.Data.OleDb
''' <summary>
''' Form whose check boxes CheckBox1 to CheckBox11 pick the lookup tables to clean, with labels lbl1
''' to lbl11 showing the progress for each table.
''' </summary>
Public Class CisteniCiselniku

    ''' <summary>
    ''' Cleans CiselnikUrady: an office value counts as used if it appears as ListekVydal in Cleni
    ''' or in any of Povolenky2014 through Povolenky2020, which is eight tables in all.
    ''' </summary>
    Private Sub HledejUrady()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        ' The Jet 4.0 OLE DB provider opens the Access file at AdresaDatabaze. The connection is
        ' never opened explicitly, because each Fill and Update opens a closed connection and
        ' closes it again when done.
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikUrady"
        ' SELECT * brings every column, including the key the command builder needs and the
        ' display column used in the prompt.
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        ' The loop below works on this in-memory copy, so the user's answers change nothing in the
        ' database until the Update at the end.
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        ' Creating the builder on this adapter lets Update generate a DELETE statement from the
        ' SELECT. That requires the selected columns to include the table's primary key.
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        ' Upper bound for the zero-based loop. For an empty table it is -1, the body never runs,
        ' and Update finds nothing to send.
        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            ' Refresh repaints the label at once. The loop runs on the UI thread, so without it
            ' the form would not redraw until the routine returns.
            lbl1.Text = "Čistění číselníku Úřady - prověřuji záznam " & J + 1 : lbl1.Refresh()
            ' pocet counts how many searched tables contain the value at least once, not how many
            ' rows match, and only zero versus non-zero matters. For example, a match in Cleni and
            ' in Povolenky2017 gives 2, and the entry is kept.
            pocet = 0
            Dim rok As Int64
            Dim MySelectQuery1 As String = "SELECT ListekVydal FROM Cleni WHERE ListekVydal = ?"
            OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
            ' OLE DB binds parameters by position, so the name "?" is ignored. The value is passed
            ' as text through ToString, which turns a DBNull entry into an empty string.
            OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("Urad").ToString())
            Dim DataTable = New DataTable()
            OleDbDataAdapter1.Fill(DataTable)
            If (DataTable.Rows.Count > 0) Then
                pocet = pocet + 1
            End If
            ' Yearly tables are named by appending the year: rok = 2016 queries Povolenky2016.
            ' Only the years 2014 to 2020 are searched.
            For rok = 2014 To 2020
                MySelectQuery1 = "SELECT ListekVydal FROM Povolenky" & rok & " WHERE ListekVydal = ?"
                ' A new adapter is built for each year because the table name is part of the SQL
                ' text and cannot be supplied as a parameter.
                OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("Urad").ToString())
                DataTable = New DataTable()
                OleDbDataAdapter1.Fill(DataTable)
                If (DataTable.Rows.Count > 0) Then
                    pocet = pocet + 1
                End If
            Next
            ' Zero means no searched table holds the value, and only then is the user asked.
            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("Urad") & " z číselníku Úřady nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Úřady?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Delete only marks the row as Deleted in the DataTable and leaves it in Rows.
                    ' The indexes of later rows therefore stay the same, and the loop up to okres
                    ' remains valid.
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If

        Next
        ' Sends every marked deletion in one pass using the builder's DELETE command. If the user
        ' answered No to every prompt, there is nothing to send.
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl1.Text = "Čistění číselníku Úřady dokončeno!" : lbl1.Refresh()
    End Sub


    ''' <summary>
    ''' Same pattern as HledejUrady, applied to CiselnikKontroloval. The value is looked up only in
    ''' column Kontroloval of Brigady2014 through Brigady2020, which is seven tables.
    ''' </summary>
    Private Sub HledejBrigadyKontroloval()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikKontroloval"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl2.Text = "Čistění číselníku brigády kontroloval - prověřuji záznam " & J + 1 : lbl2.Refresh()
            pocet = 0
            Dim rok As Int64
            For rok = 2014 To 2020
                Dim MySelectQuery1 As String = "SELECT Kontroloval FROM Brigady" & rok & " WHERE Kontroloval = ?"
                OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
                ' Each year gets a fresh adapter with exactly one parameter, matching the single
                ' placeholder in that year's query.
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("Kontroloval").ToString())
                Dim DataTable = New DataTable()
                OleDbDataAdapter1.Fill(DataTable)
                If (DataTable.Rows.Count > 0) Then
                    pocet = pocet + 1
                End If
            Next
            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("Kontroloval") & " z číselníku Brigády - kontroloval nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Brigády - kontroloval?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The row stays in the collection as Deleted until the Update below, so J
                    ' keeps pointing at the right rows.
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl2.Text = "Čistění číselníku Brigády - kontroloval dokončeno!" : lbl2.Refresh()
    End Sub


    ''' <summary>
    ''' Cleans CiselnikMistoPrace. Its column MistoPrace is matched against column Misto of the
    ''' yearly Brigady tables, so the two column names differ.
    ''' </summary>
    Private Sub HledejBrigadyMistoPrace()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikMistoPrace"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl3.Text = "Čistění číselníku brigády - místo práce prověřuji záznam " & J + 1 : lbl3.Refresh()
            pocet = 0
            Dim rok As Int64
            For rok = 2014 To 2020
                Dim MySelectQuery1 As String = "SELECT Misto FROM Brigady" & rok & " WHERE Misto = ?"
                OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("MistoPrace").ToString())
                Dim DataTable = New DataTable()
                OleDbDataAdapter1.Fill(DataTable)
                If (DataTable.Rows.Count > 0) Then
                    pocet = pocet + 1
                End If
            Next
            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("MistoPrace") & " z číselníku Brigády - místo práce nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Brigády - místo práce?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        ' Each routine commits its own lookup table, independently of the other routines.
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl3.Text = "Čistění číselníku Brigády - místo práce dokončeno!" : lbl3.Refresh()
    End Sub

    ''' <summary>
    ''' Cleans CiselnikPrace against column Prace of Brigady2014 through Brigady2020. A description
    ''' used in any one of those years keeps the entry.
    ''' </summary>
    Private Sub HledejBrigadyPopisPrace()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikPrace"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl4.Text = "Čistění číselníku Brigády - popis práce - prověřuji záznam " & J + 1 : lbl4.Refresh()
            pocet = 0
            Dim rok As Int64
            For rok = 2014 To 2020
                Dim MySelectQuery1 As String = "SELECT Prace FROM Brigady" & rok & " WHERE Prace = ?"
                OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("Prace").ToString())
                Dim DataTable = New DataTable()
                OleDbDataAdapter1.Fill(DataTable)
                If (DataTable.Rows.Count > 0) Then
                    pocet = pocet + 1
                End If
            Next
            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("Prace") & " z číselníku Brigády - popis práce nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Brigády - popis práce?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl4.Text = "Čistění číselníku Brigády - popis práce dokončeno!" : lbl4.Refresh()
    End Sub

    ''' <summary>
    ''' Cleans CiselnikPovolenkuVydal against column PovolenkuVydal of Povolenky2014 through
    ''' Povolenky2020. Unlike HledejUrady, it does not search the Cleni table.
    ''' </summary>
    Private Sub HledejPovolenkuVydal()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikPovolenkuVydal"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl5.Text = "Čistění číselníku Povolenku vydal - prověřuji záznam " & J + 1 : lbl5.Refresh()
            pocet = 0
            Dim rok As Int64
            For rok = 2014 To 2020
                Dim MySelectQuery1 As String = "SELECT PovolenkuVydal FROM Povolenky" & rok & " WHERE PovolenkuVydal = ?"
                OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("PovolenkuVydal").ToString())
                Dim DataTable = New DataTable()
                OleDbDataAdapter1.Fill(DataTable)
                If (DataTable.Rows.Count > 0) Then
                    pocet = pocet + 1
                End If
            Next
            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("PovolenkuVydal") & " z číselníku Povolenku vydal nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Povolenku vydal?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl5.Text = "Čistění číselníku Povolenku vydal dokončeno!" : lbl5.Refresh()
    End Sub

    ''' <summary>
    ''' Cleans CiselnikSkupinyClenu. Member groups are stored per year in columns Skupina2014 to
    ''' Skupina2020 of the single Cleni table, so one query with seven OR conditions takes the place
    ''' of the yearly table loop.
    ''' </summary>
    Private Sub HledejSkupinyClenu()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikSkupinyClenu"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl6.Text = "Čistění číselníku Skupiny členů - prověřuji záznam " & J + 1 : lbl6.Refresh()
            pocet = 0

            Dim MySelectQuery1 As String = "SELECT Skupina2014, Skupina2015, Skupina2016, Skupina2017, Skupina2018, Skupina2019, Skupina2020 FROM Cleni WHERE Skupina2014 = ? OR Skupina2015 = ? OR Skupina2016 = ? OR Skupina2017 = ? OR Skupina2018 = ? OR Skupina2019 = ? OR Skupina2020 = ?"
            OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
            ' Adds seven identical values, one for each ? placeholder. OLE DB matches parameters
            ' by position, so the count must equal the number of placeholders; adding a
            ' Skupina2021 condition, for example, needs an eighth value.
            For P As Integer = 1 To 7
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("SkupinaClenu").ToString())
            Next
            Dim DataTable = New DataTable()
            OleDbDataAdapter1.Fill(DataTable)
            ' A single query covers every year, so pocet here ends as either 0 or 1.
            If (DataTable.Rows.Count > 0) Then
                pocet = pocet + 1
            End If

            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("SkupinaClenu") & " z číselníku Skupiny členů nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Skupiny členů?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl6.Text = "Čistění číselníku Skupiny členů dokončeno!" : lbl6.Refresh()
    End Sub

    ''' <summary>
    ''' Cleans CiselnikPlatby against column TextPopis of Platby2014 through Platby2020.
    ''' </summary>
    Private Sub HledejPlatby()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikPlatby"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl7.Text = "Čistění číselníku Platby - prověřuji záznam " & J + 1 : lbl7.Refresh()
            pocet = 0
            Dim rok As Int64
            For rok = 2014 To 2020
                ' Only TextPopis is compared, and in every yearly table. The entry's PlatnostRok
                ' appears in the prompt but does not limit which table is searched, so a text used
                ' in any year keeps every CiselnikPlatby row that has that text.
                Dim MySelectQuery1 As String = "SELECT TextPopis FROM Platby" & rok & " WHERE TextPopis = ?"
                OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("TextPopis").ToString())
                Dim DataTable = New DataTable()
                OleDbDataAdapter1.Fill(DataTable)
                If (DataTable.Rows.Count > 0) Then
                    pocet = pocet + 1
                End If
            Next
            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("TextPopis") & " z číselníku Platby za rok " & DataSet.Tables(TableName).Rows(J).Item("PlatnostRok") & " nebyl zatím použit! Chcete ho odstranit z číselníku Platby?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl7.Text = "Čistění číselníku Platby dokončeno!" : lbl7.Refresh()
    End Sub


    ''' <summary>
    ''' Cleans CiselnikRS against column CisloRS of KontrolyRS2014 through KontrolyRS2020.
    ''' </summary>
    Private Sub HledejClenoveRS()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikRS"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl8.Text = "Čistění číselníku Členi RS - prověřuji záznam " & J + 1 : lbl8.Refresh()
            pocet = 0
            Dim rok As Int64
            For rok = 2014 To 2020
                Dim MySelectQuery1 As String = "SELECT CisloRS FROM KontrolyRS" & rok & " WHERE CisloRS = ?"
                OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
                ' Unlike the other routines, this passes the raw column value instead of its
                ' ToString. AddWithValue therefore infers the parameter type from the stored
                ' value's own .NET type instead of using a string.
                OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("CisloRS"))
                Dim DataTable = New DataTable()
                OleDbDataAdapter1.Fill(DataTable)
                If (DataTable.Rows.Count > 0) Then
                    pocet = pocet + 1
                End If
            Next
            If pocet = 0 Then
                ' The prompt shows both CisloRS and the trimmed JmenoRS so the user can tell which
                ' person the entry is.
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("CisloRS") & ", " & Trim(DataSet.Tables(TableName).Rows(J).Item("JmenoRS")) & " z číselníku Členi RS nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Členi RS?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl8.Text = "Čistění číselníku Členi RS dokončeno!" : lbl8.Refresh()
    End Sub



    ''' <summary>
    ''' Cleans CiselnikMajetekOsoby against column Osoba of the single Majetek table. It runs one
    ''' query per entry and has no yearly loop.
    ''' </summary>
    Private Sub HledejMajetekOsoby()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikMajetekOsoby"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl9.Text = "Čistění číselníku Majetek - osoby - prověřuji záznam " & J + 1 : lbl9.Refresh()
            pocet = 0

            Dim MySelectQuery1 As String = "SELECT Osoba FROM Majetek WHERE Osoba = ?"
            OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
            OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("Osoba").ToString())
            Dim DataTable = New DataTable()
            OleDbDataAdapter1.Fill(DataTable)
            If (DataTable.Rows.Count > 0) Then
                pocet = pocet + 1
            End If

            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("Osoba") & " z číselníku Majetek - osoby nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Majetek - osoby?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl9.Text = "Čistění číselníku Majetek - osoby dokončeno!" : lbl9.Refresh()
    End Sub

    ''' <summary>
    ''' Cleans CiselnikMajetekMista against column Misto of Majetek. As with the other single-table
    ''' routines, pocet can only reach 1.
    ''' </summary>
    Private Sub HledejMajetekMista()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikMajetekMista"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl10.Text = "Čistění číselníku Majetek - místa - prověřuji záznam " & J + 1 : lbl10.Refresh()
            pocet = 0

            Dim MySelectQuery1 As String = "SELECT Misto FROM Majetek WHERE Misto = ?"
            OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
            OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("Misto").ToString())
            Dim DataTable = New DataTable()
            OleDbDataAdapter1.Fill(DataTable)
            If (DataTable.Rows.Count > 0) Then
                pocet = pocet + 1
            End If

            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("Misto") & " z číselníku Majetek - místa nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Majetek - místa?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl10.Text = "Čistění číselníku Majetek - místa dokončeno!" : lbl10.Refresh()
    End Sub


    ''' <summary>
    ''' Cleans CiselnikMajetekSkupiny against column Skupina of Majetek.
    ''' </summary>
    Private Sub HledejMajetekSkupiny()
        Dim OleDbConnection As New OleDbConnection()
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim OleDbDataAdapter2 As OleDbDataAdapter
        Dim Source As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AboveSource As String = "Data Source = " & AdresaDatabaze
        OleDbConnection.ConnectionString = Source & AboveSource
        Dim TableName As String = "CiselnikMajetekSkupiny"
        Dim MySelectQuery2 As String = "SELECT * FROM " & TableName
        OleDbDataAdapter2 = New OleDbDataAdapter(MySelectQuery2, OleDbConnection)
        Dim DataSet As New DataSet()
        OleDbDataAdapter2.Fill(DataSet, TableName)
        Dim cb As OleDbCommandBuilder
        cb = New OleDbCommandBuilder(OleDbDataAdapter2)

        Dim okres As Int64 = DataSet.Tables(TableName).Rows.Count - 1
        For J = 0 To okres
            Dim pocet As Int64
            lbl11.Text = "Čistění číselníku Majetek - skupiny - prověřuji záznam " & J + 1 : lbl11.Refresh()
            pocet = 0

            Dim MySelectQuery1 As String = "SELECT Skupina FROM Majetek WHERE Skupina = ?"
            OleDbDataAdapter1 = New OleDbDataAdapter(MySelectQuery1, OleDbConnection)
            OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("?", DataSet.Tables(TableName).Rows(J).Item("Skupina").ToString())
            Dim DataTable = New DataTable()
            OleDbDataAdapter1.Fill(DataTable)
            If (DataTable.Rows.Count > 0) Then
                pocet = pocet + 1
            End If

            If pocet = 0 Then
                If MsgBox("Údaj " & DataSet.Tables(TableName).Rows(J).Item("Skupina") & " z číselníku Majetek - skupiny nebyl zatím použit!" & vbCrLf & "Chcete ho odstranit z číselníku Majetek - skupiny?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DataSet.Tables(TableName).Rows(J).Delete()
                End If
            End If
        Next
        OleDbDataAdapter2.Update(DataSet, TableName)
        lbl11.Text = "Čistění číselníku Majetek - skupiny dokončeno!" : lbl11.Refresh()
    End Sub

    '=====================================================================================
    ' události
    '=====================================================================================

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Closes the form without running any cleanup.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the selected cleanups after one confirmation. Answering No leaves every table unchanged
    ''' and the form open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MsgBox("Tuto operaci nelze po spuštění přerušit..." & vbCrLf & "Během operace budou odstraněny nepoužité položky z číselníků." & vbCrLf & "Skutečně chcte čištění číselníků spustit?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' Hiding both buttons stops the user from starting a second run or closing the form while
        ' the routines, which have no cancel path, are working.
        Button1.Visible = False
        Button2.Visible = False
        ' The routines run one after another in check box order, each finishing its own Update
        ' before the next starts. Deletions already written by earlier routines stay written even
        ' if a later one throws.
        If CheckBox1.Checked Then HledejUrady()
        If CheckBox2.Checked Then HledejBrigadyKontroloval()
        If CheckBox3.Checked Then HledejBrigadyMistoPrace()
        If CheckBox4.Checked Then HledejBrigadyPopisPrace()
        If CheckBox5.Checked Then HledejPovolenkuVydal()
        If CheckBox6.Checked Then HledejSkupinyClenu()
        If CheckBox7.Checked Then HledejPlatby()
        If CheckBox8.Checked Then HledejClenoveRS()
        If CheckBox9.Checked Then HledejMajetekOsoby()
        If CheckBox10.Checked Then HledejMajetekMista()
        If CheckBox11.Checked Then HledejMajetekSkupiny()

        ' Reached only when every selected routine has returned normally. The form then closes
        ' itself.
        MsgBox("Čištění vybraných číselníků dokončeno!")
        Me.Close()
    End Sub


    ''' <summary>
    ''' Shows a table's progress label only while its check box is ticked. The handlers for
    ''' CheckBox2 to CheckBox11 do the same for lbl2 to lbl11.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then lbl1.Visible = True Else lbl1.Visible = False
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then lbl2.Visible = True Else lbl2.Visible = False
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then lbl3.Visible = True Else lbl3.Visible = False
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then lbl4.Visible = True Else lbl4.Visible = False
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then lbl5.Visible = True Else lbl5.Visible = False
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then lbl6.Visible = True Else lbl6.Visible = False
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then lbl7.Visible = True Else lbl7.Visible = False
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then lbl8.Visible = True Else lbl8.Visible = False
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then lbl9.Visible = True Else lbl9.Visible = False
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then lbl10.Visible = True Else lbl10.Visible = False
    End Sub

    ''' <summary>
    ''' Last of the check box and label pairs. A new lookup table needs its own check box, label,
    ''' routine and call in Button1_Click.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then lbl11.Visible = True Else lbl11.Visible = False
    End Sub

End Class
