' Imports RS inspection records from a chosen Access .mdb file into the local database's yearly
' KontrolyRS table. Loading the form asks for the source file and takes the year from its name.
' The button then offers a backup, limits both sides to the RS numbers in CiselnikRS, and copies
' each source row as a new record under member ID 999999999. That ID also marks the year as
' imported, which blocks a second run.
Option Explicit On

Imports System.Data.OleDb

Public Class ImportUSOKontrolyRS

    Dim AdresaImportUSO As String
    ''' <summary>
    ''' Target year, which selects the table KontrolyRS&lt;year&gt;; set in Load and read by the
    ''' button handler.
    ''' </summary>
    Dim RokImportuUSO As Integer

    Private Sub ImportUSOKontrolyRS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Připojení dat kontrol RS z ÚS Ostrava"
            OpenFileDialog1.Filter = "(*.mdb)|*.mdb"

            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                AdresaImportUSO = OpenFileDialog1.FileName
                ' For a name ending in 2015.mdb, position Len-7 is the '2' among the last eight
                ' characters, so Mid returns "2015". It is converted implicitly to Integer, so a
                ' name without digits there throws into the Catch, which closes the form.
                RokImportuUSO = Mid(AdresaImportUSO, Len(AdresaImportUSO) - 7, 4)

                Me.Button1.Text = "Načíst data kontrol RS z/do roku " & CStr(RokImportuUSO)
            Else
                Me.Close()
                MsgBox("Připojení dat ÚS Ostrava a jejich načtení bylo zrušeno!")
                Exit Sub
            End If
        Catch Exc As Exception
            Me.Close()
            MsgBox("Nepodařilo se připojit soubor dat z ÚS Ostrava!" & vbCr & Exc.ToString)
            Exit Sub
        End Try
    End Sub
    
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Answering Yes closes the form and always exits after the backup attempt, so the import
        ' below runs only when No is chosen.
        If MsgBox("Před touto operací doporučujeme provést zálohu dat. Chcete ji provést?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
            Try
                SaveFileDialog1.FileName = "Data15.mdb"
                SaveFileDialog1.Title = "Žáloha databáze"
                SaveFileDialog1.Filter = "(*.mdb)|*.mdb"
                If SaveFileDialog1.ShowDialog = DialogResult.OK Then
                    FileCopy(AdresaDatabaze, SaveFileDialog1.FileName)
                    MsgBox("Záloha databáze vytvořena na adrese " & vbCr & SaveFileDialog1.FileName)
                Else
                    MsgBox("Akce zrušena!")
                End If
                Exit Sub
            Catch Exc As Exception
                MsgBox("Nepodařilo se vytvořit zálohu databáze!" & vbCr & Exc.ToString)
                Exit Sub
            End Try
        Else : End If

        Me.Button1.Visible = False

        Dim ConUSO, Con, Con2 As New OleDbConnection
        Dim DaUSO, Da, Da2 As OleDbDataAdapter

        Dim RocnikText As String = "KontrolyRS" & CStr(RokImportuUSO)
        Dim RocnikText2 As String = "KontrolyRS"

        Dim Cast1, Cast2, Cast3 As String

        Cast1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Cast2 = "Data Source = " & AdresaImportUSO
        Cast3 = "Data Source = " & AdresaDatabaze


        Dim Dotaz As String
        Dotaz = "Data Source = " & AdresaDatabaze


        ConUSO.ConnectionString = Cast1 & Cast2
        Con.ConnectionString = Cast1 & Cast3
        Con2.ConnectionString = Cast1 & Cast3

        Da2 = New OleDbDataAdapter("SELECT * FROM CiselnikRS", Con)

        Dim TabulkaKontrolRS As New DataTable
        Da2.Fill(TabulkaKontrolRS)
        Dim CondRS As String = ""

        ' Builds an OR list from CiselnikRS, so RS numbers 12 and 15 give "CisloRS = 12 OR CisloRS
        ' = 15". With no rows, "1 = 0" makes both queries return nothing.
        For i As Long = 0 To TabulkaKontrolRS.Rows.Count - 1 Step 1
            If CondRS <> "" Then CondRS = CondRS & " OR "
            CondRS = CondRS & "CisloRS = " & TabulkaKontrolRS.Rows(i).Item("CisloRS")
        Next
        If CondRS = "" Then CondRS = "1 = 0"

        ' Any existing row with the placeholder member ID means this year was already imported.
        ' This filled table is also where the new rows are added.
        Da = New OleDbDataAdapter("SELECT * FROM " & RocnikText & " WHERE IDClena = 999999999 AND (" & CondRS & ")", Con)

        Dim DSKontroly As New DataSet()
        Da.Fill(DSKontroly, RocnikText)

        If DSKontroly.Tables(0).Rows.Count() > 0 Then
            MsgBox("Import kontrol RS z ÚS Ostrava byl již proveden - byla zjištěna přítomnost dat (číslo legitimace fiktivního kontrolovaného člena 999999999). Z tohoto důvodu již nelze načítat další data, neboť by zřejmě došlo k vytvoření duplicitních údajů (více je uvedeno v příručce)! ")
            Me.Close()
            Exit Sub

        End If

        ' Generates the INSERT command from Da's single-table SELECT, which Da.Update needs.
        Dim CommBuild As New OleDbCommandBuilder(Da)


        ' Reads only source records whose AutorMO differs from LicenceCisloMO, limited to the same
        ' RS numbers.
        DaUSO = New OleDbDataAdapter("SELECT * FROM " & RocnikText2 & " WHERE AutorMO <> " & CStr(LicenceCisloMO) & " AND (" & CondRS & ")", ConUSO)

        Dim TabletKontrolyUSO As New DataTable
        DaUSO.Fill(TabletKontrolyUSO)
        Dim Pocitadlo As Long = 0

        For i As Long = 0 To TabletKontrolyUSO.Rows.Count - 1 Step 1
            LabelZbyva.Text = TabletKontrolyUSO.Rows.Count - 1 - i
            LabelZbyva.Refresh()

            Dim NewRowK As DataRow
            NewRowK = DSKontroly.Tables("KontrolyRS" & CStr(RokImportuUSO)).NewRow

            NewRowK.Item("IDClena") = 999999999
            NewRowK.Item("CisloRS") = TabletKontrolyUSO.Rows(i).Item("CisloRS")
            NewRowK.Item("Datum") = TabletKontrolyUSO.Rows(i).Item("DatumKontroly")
            NewRowK.Item("Revir") = TabletKontrolyUSO.Rows(i).Item("RevirKontroly")
            DSKontroly.Tables("KontrolyRS" & CStr(RokImportuUSO)).Rows.Add(NewRowK)
            Try
                ' Saving one row at a time confines a failure to that record. RejectChanges rolls
                ' back the added row so later Update calls do not retry it.
                Da.Update(DSKontroly, "KontrolyRS" & CStr(RokImportuUSO))
            Catch Exc As Exception
                MsgBox("Nepodařilo se uložit data!" & vbCrLf & Exc.ToString)
                NewRowK.RejectChanges()
            End Try
        Next

        LabelZbyva.Text = CStr(0)
        LabelZbyva.Refresh()
        MsgBox("Hotovo")
        Me.Close()
    End Sub
    

End Class
