' Imports catch records for one district from a separately chosen Access .mdb file into the
' program's own database, as one summary row per district and year. When the form loads, the user
' picks the source file, and the year is read from its file name. The click handler then checks
' the district number and inserts a marker row with IDClena 999999999 into the year table
' Ulovky<year>. It adds every matching source row into that marker row, species by species, and
' saves after each row. The two form fields carry the path and year from the Load handler to the
' click handler, so the import only works after a successful Load. The marker row also blocks a
' second import of the same district into the same year.
Imports System.Data.OleDb

''' <summary>
''' Form whose Load handler picks the source file and whose Button2 handler runs the import; Load
''' makes Button2, Label3 and TextBox1 visible once a file has been chosen.
''' </summary>
Public Class ImportUSOUlovky
    ''' <summary>
    ''' Full path of the source .mdb chosen in the Load handler; it becomes the Data Source of the
    ''' source connection.
    ''' </summary>
    Dim AdresaImportUSO As String
    ''' <summary>
    ''' Year read from the source file name in the Load handler; it selects the target table
    ''' Ulovky&lt;year&gt; and feeds the Kupon value of the marker row.
    ''' </summary>
    Dim RokImportuUSO As Integer

    ''' <summary>
    ''' Runs the whole import in one pass on the UI thread: optional backup, district check,
    ''' duplicate check, marker row insert, then accumulation with a save after each source row.
    ''' After the district check Button2 stays hidden on every exit, so a new attempt needs the form
    ''' opened again.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim Radek, PocetRadku As Long
        ' Answering Yes makes this click a backup-only action: the form is closed and every branch
        ' of the Try ends with Exit Sub, so the import does not run and must be started from a
        ' fresh form. Answering No goes straight to the import.
        If MsgBox("Před touto operací doporučujeme provést zálohu dat. Chcete ji provést?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
            Try
                Me.SaveFileDialog1.FileName = "Data15.mdb"
                Me.SaveFileDialog1.Title = "Žáloha databáze"
                Me.SaveFileDialog1.Filter = "(*.mdb)|*.mdb"
                If Me.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Copies the program database AdresaDatabaze as a whole file to the path
                    ' chosen in the dialog.
                    FileCopy(AdresaDatabaze, Me.SaveFileDialog1.FileName)
                    MsgBox("Záloha databáze vytvořena na adrese " & Chr(13) & Me.SaveFileDialog1.FileName)
                    Exit Sub
                Else
                    MsgBox("Akce zrušena!")
                    Exit Sub
                End If
            Catch ex As Exception
                ' Any exception from the dialog or the copy ends the click here without importing
                ' anything.
                MsgBox("Nepodařilo se vytvořit zálohu databáze!" & Chr(13) & ex.ToString)
                Exit Sub
            End Try
        End If

        Dim Revir As Long
        Try
            ' Assigning the text to a Long uses VB's implicit conversion, so non-numeric text
            ' throws and reaches the Catch below with the same message as an out-of-range number.
            Revir = Me.TextBox1.Text
            ' The accepted range is 400000 to 499999 inclusive; for example, 399999 and 500000 are
            ' both rejected.
            If Revir < 400000 Or Revir > 499999 Then
                MsgBox("Chyba v čísle revíru!")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Chyba v čísle revíru!")
            Exit Sub
        End Try

        ' Hiding the button keeps this form from starting the import a second time; nothing below
        ' shows it again.
        Me.Button2.Visible = False

        ' Both connections use the Jet 4.0 OLE DB provider: ProvPripUSO reads the chosen source
        ' file and ProvPripVzdUS writes to the database at AdresaDatabaze. The adapters open and
        ' close them around each Fill and Update; only the cleanup path below opens one itself.
        Dim ProvPripUSO, ProvPripVzdUS As OleDbConnection
        ProvPripUSO = New OleDbConnection
        ProvPripVzdUS = New OleDbConnection
        ' The target table name is built from the year, so 2015 gives Ulovky2015, and that table
        ' must exist for Fill to succeed. The source file is always read from a table called
        ' Ulovky.
        Dim TabulkaULoviciUSO As String = "Ulovky" & RokImportuUSO
        Dim TabulkaULoviciVzdUS As String = "Ulovky"
        Dim PripojovaciRetezceUSO, PripojovaciRetezceUS, PripojovaciRetezceVzdUS As String
        PripojovaciRetezceUSO = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        PripojovaciRetezceUS = "Data Source = " & AdresaImportUSO
        PripojovaciRetezceVzdUS = "Data Source = " & AdresaDatabaze
        ProvPripUSO.ConnectionString = PripojovaciRetezceUSO & PripojovaciRetezceUS
        ProvPripVzdUS.ConnectionString = PripojovaciRetezceUSO & PripojovaciRetezceVzdUS

        'vytvoření nového radku v tabulce úlovků do roku
        Dim AdapterVzdUS, AdapterUSO As OleDbDataAdapter
        Dim DataSetVzdUS As DataSet
        ' Looks for an existing marker row for this district in the year table; finding one means
        ' this district has already been imported into this year.
        AdapterVzdUS = New OleDbDataAdapter("SELECT * FROM " & TabulkaULoviciUSO & " WHERE Revir = " & Revir & " AND IDClena = 999999999", ProvPripVzdUS)
        DataSetVzdUS = New DataSet
        AdapterVzdUS.Fill(DataSetVzdUS, TabulkaULoviciUSO)
        ' Tables(0) is the table Fill just created under the name Ulovky<year>, the same table
        ' addressed by name below.
        If DataSetVzdUS.Tables(0).Rows.Count > 0 Then
            MsgBox("Pro zadaný revír byla zjištěna přítomnost dat (pro číslo legitimace fiktivního člena 999999999). Z tohoto důvodu již nelze načítat další data, neboť by zřejmě došlo k vytvoření duplicitních údajů (více je uvedeno v příručce)! ")
            Me.Close()
            Exit Sub
        End If
        ' The command builder derives the INSERT and later UPDATE commands for AdapterVzdUS from
        ' its SELECT; without it, Update would have no command to send.
        Dim DatAdpCommandBuilderVzdUS As New OleDbCommandBuilder(AdapterVzdUS)
        Dim radekNovy As DataRow = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).NewRow
        'přidání údajů nového řádku
        radekNovy("IDClena") = 999999999
        ' & binds more loosely than -, so the year difference is computed first: 2015 gives
        ' "00000" & 15 & "00000" = "000001500000", while a year such as 2009 puts a single digit
        ' in the middle: "00000900000".
        radekNovy("Kupon") = "00000" & RokImportuUSO - 2000 & "00000"
        radekNovy("Revir") = Revir
        ' Every counter starts at zero so that the loop below can add to it directly.
        radekNovy("Podrevir") = 0
        radekNovy("Dochazky") = 0
        radekNovy("KaprKS") = 0
        radekNovy("KaprKG") = 0
        radekNovy("LinKS") = 0
        radekNovy("LinKG") = 0
        radekNovy("CejnKS") = 0
        radekNovy("CejnKG") = 0
        radekNovy("TloustKS") = 0
        radekNovy("TloustKG") = 0
        radekNovy("OkounKS") = 0
        radekNovy("OkounKG") = 0
        radekNovy("ParmaKS") = 0
        radekNovy("ParmaKG") = 0
        radekNovy("OstroretkaKS") = 0
        radekNovy("OstroretkaKG") = 0
        radekNovy("PodoustevKS") = 0
        radekNovy("PodoustevKG") = 0
        radekNovy("StikaKS") = 0
        radekNovy("StikaKG") = 0
        radekNovy("CandatKS") = 0
        radekNovy("CandatKG") = 0
        radekNovy("SumecKS") = 0
        radekNovy("SumecKG") = 0
        radekNovy("UhorKS") = 0
        radekNovy("UhorKG") = 0
        radekNovy("PObecnyKS") = 0
        radekNovy("PObecnyKG") = 0
        radekNovy("PDuhovyKS") = 0
        radekNovy("PDuhovyKG") = 0
        radekNovy("LipanKS") = 0
        radekNovy("LipanKG") = 0
        radekNovy("SivenKS") = 0
        radekNovy("SivenKG") = 0
        radekNovy("BolenKS") = 0
        radekNovy("BolenKG") = 0
        radekNovy("ManenaKS") = 0
        radekNovy("ManenaKG") = 0
        radekNovy("HlavatkaKS") = 0
        radekNovy("HlavatkaKG") = 0
        radekNovy("AmurKS") = 0
        radekNovy("AmurKG") = 0
        radekNovy("TolstolobikKS") = 0
        radekNovy("TolstolobikKG") = 0
        radekNovy("KarasKS") = 0
        radekNovy("KarasKG") = 0
        radekNovy("MnikKS") = 0
        radekNovy("MnikKG") = 0
        radekNovy("JesenKS") = 0
        radekNovy("JesenKG") = 0
        radekNovy("OstatniKS") = 0
        radekNovy("OstatniKG") = 0
        radekNovy("CelkemKS") = 0
        radekNovy("CelkemKG") = 0
        ' The row enters the table in the Added state, so the next Update sends an INSERT.
        DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows.Add(radekNovy)
        Try
            AdapterVzdUS.Update(DataSetVzdUS, "Ulovky" & RokImportuUSO)
        Catch ex As Exception
            ' If the insert fails, the handler ends with the form still open and Button2 hidden.
            MsgBox("Nepodařilo se uložit data!" & Chr(13) & Chr(10) & ex.ToString)
            Exit Sub
        End Try

        AdapterVzdUS.Dispose()
        ' The stored marker row is read back with a new adapter and command builder. Rows(0) below
        ' is then that row as held in the database, and each later Update sends an UPDATE for it.
        ' Exactly one such row exists, because the check above found none before the insert.
        AdapterVzdUS = New OleDbDataAdapter("SELECT * FROM " & TabulkaULoviciUSO & " WHERE Revir = " & Revir & " AND IDClena = 999999999", ProvPripVzdUS)
        DataSetVzdUS = New DataSet
        AdapterVzdUS.Fill(DataSetVzdUS, TabulkaULoviciUSO)
        DatAdpCommandBuilderVzdUS = New OleDbCommandBuilder(AdapterVzdUS)
        ' Source rows are limited to this district and to rows whose MO_Porizeni differs from
        ' LicenceCisloMO.
        AdapterUSO = New OleDbDataAdapter("SELECT * FROM " & TabulkaULoviciVzdUS & " WHERE Revir = " & Revir & " AND MO_Porizeni <> " & LicenceCisloMO, ProvPripUSO)
        Dim DataTable As New DataTable
        AdapterUSO.Fill(DataTable)
        Dim PocatekRadku As Long = 0
        ' With no matching source rows the loop body never runs and the marker row keeps all
        ' zeros; it still counts as an imported district for the duplicate check above.
        For PocatekRadku = 0 To DataTable.Rows.Count - 1
            ' The label counts down to zero, so with 3 rows it shows 2, 1, 0. Refresh repaints it
            ' at once because the loop holds the UI thread until it finishes.
            LabelZbyva.Text = DataTable.Rows.Count - 1 - PocatekRadku
            LabelZbyva.Refresh()
            ' Dochazky is added for every source row, whatever its fish code.
            DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("Dochazky") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("Dochazky") + DataTable.Rows(PocatekRadku).Item("Dochazky")
            ' Each KodRyby from 1 to 25 selects one KS/KG column pair. Any other code matches no
            ' Case, so that row only adds to Dochazky and the Celkem totals.
            Select Case DataTable.Rows(PocatekRadku).Item("KodRyby")
                Case 1
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KaprKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KaprKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    ' Format rounds the running sum to two decimals after each addition and
                    ' returns a string, which the row converts back to the column type on
                    ' assignment. For example, 1.234 is stored as 1.23; adding 2.346 then gives
                    ' 3.576, stored as 3.58.
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KaprKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KaprKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 2
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LinKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LinKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LinKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LinKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 3
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CejnKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CejnKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CejnKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CejnKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 4
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TloustKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TloustKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TloustKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TloustKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 5
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OkounKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OkounKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OkounKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OkounKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 6
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ParmaKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ParmaKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ParmaKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ParmaKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 7
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstroretkaKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstroretkaKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstroretkaKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstroretkaKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 8
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PodoustevKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PodoustevKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PodoustevKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PodoustevKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 9
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("StikaKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("StikaKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("StikaKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("StikaKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 10
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CandatKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CandatKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CandatKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CandatKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 11
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SumecKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SumecKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SumecKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SumecKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 12
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("UhorKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("UhorKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("UhorKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("UhorKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 13
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PObecnyKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PObecnyKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PObecnyKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PObecnyKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 14
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PDuhovyKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PDuhovyKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PDuhovyKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("PDuhovyKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 15
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LipanKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LipanKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LipanKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("LipanKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 16
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SivenKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SivenKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SivenKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("SivenKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 17
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("BolenKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("BolenKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("BolenKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("BolenKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 18
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ManenaKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ManenaKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ManenaKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("ManenaKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 19
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("HlavatkaKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("HlavatkaKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("HlavatkaKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("HlavatkaKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 20
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("AmurKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("AmurKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("AmurKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("AmurKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 21
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TolstolobikKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TolstolobikKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TolstolobikKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("TolstolobikKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 22
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KarasKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KarasKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KarasKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("KarasKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 23
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("MnikKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("MnikKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("MnikKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("MnikKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 24
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("JesenKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("JesenKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("JesenKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("JesenKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
                Case 25
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstatniKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstatniKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
                    DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstatniKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("OstatniKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
            End Select
            ' The totals take every source row, including rows whose KodRyby matched no Case, so
            ' CelkemKS can be larger than the sum of the species KS columns.
            DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CelkemKS") = DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CelkemKS") + DataTable.Rows(PocatekRadku).Item("Ryba_KS")
            ' The same two-decimal rounding is applied to the running total itself rather than to
            ' the sum of rounded species weights, so CelkemKG can differ from that sum by a few
            ' hundredths.
            DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CelkemKG") = Format(DataSetVzdUS.Tables("Ulovky" & RokImportuUSO).Rows(0).Item("CelkemKG") + DataTable.Rows(PocatekRadku).Item("Ryba_KG"), "0.00")
            Try
                ' The summary row is saved after every source row. A failed save is reported, the
                ' incomplete summary row is removed so the district can be imported again, and the
                ' sub exits.
                AdapterVzdUS.Update(DataSetVzdUS, "Ulovky" & RokImportuUSO)
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit data!" & Chr(13) & Chr(10) & ex.ToString)
                Try
                    ' The cleanup opens the connection itself because it runs a command directly,
                    ' not through an adapter.
                    ProvPripVzdUS.Open()
                    Dim PrikazSmazaniVzdUS As New OleDbCommand("DELETE FROM " & TabulkaULoviciUSO & " WHERE Revir = ? AND IDClena = 999999999", ProvPripVzdUS)
                    ' OleDb binds ? placeholders by position, so the name "Revir" has no effect;
                    ' only the order of added parameters matters. The marker IDClena is written
                    ' into the SQL text as a literal.
                    PrikazSmazaniVzdUS.Parameters.AddWithValue("Revir", Revir)
                    PrikazSmazaniVzdUS.ExecuteNonQuery()
                Catch
                End Try
                ' Close also runs when Open failed; closing a connection that is not open does
                ' nothing.
                ProvPripVzdUS.Close()
                Exit Sub
            End Try
        Next
        ' Needed when there were no source rows, because then the loop never set the label.
        LabelZbyva.Text = 0
        LabelZbyva.Refresh()
        MsgBox("Hotovo")
        ' On success the form closes; importing another district needs the form opened again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs when the form loads: the user must pick the source file first, and cancelling or any
    ''' failure closes the form before the import controls are shown.
    ''' </summary>
    Private Sub ImportUSO_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.OpenFileDialog1.FileName = ""
            Me.OpenFileDialog1.Title = "Připojení dat úlovků z ÚS Ostrava"
            Me.OpenFileDialog1.Filter = "(*.mdb)|*.mdb"
            If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                AdresaImportUSO = Me.OpenFileDialog1.FileName
                ' Mid is 1-based, so starting at Len - 7 takes the four characters just before
                ' ".mdb": a path ending in "Ulovky2015.mdb" yields "2015". A non-numeric result
                ' fails the conversion to Integer and reaches the Catch, which closes the form.
                RokImportuUSO = Mid(AdresaImportUSO, Len(AdresaImportUSO) - 7, 4)
                ' The button label shows the detected year, so the user can see which Ulovky<year>
                ' table will be written before starting.
                Me.Button2.Text = "Načíst data úlovků z/do roku " & RokImportuUSO
                Me.Button2.Visible = True
                Me.Label3.Visible = True
                Me.TextBox1.Visible = True
            Else
                Me.Close()
                MsgBox("Připojení dat ÚS Ostrava a jejich načtení bylo zrušeno!")
            End If
        Catch ex As Exception
            Me.Close()
            MsgBox("Nepodařilo se připojit soubor dat z ÚS Ostrava!" & Chr(13) & ex.ToString)
        End Try
    End Sub
End Class
