''' <summary>
''' Lets the user pick a year between 2014 and 2020 and enter a four-digit MO number, then checks
''' that the database has the data needed to export that year before opening ExportUSO. Button3
''' validates the number and stores it in CisloMO and the year in RokExportuUSO. It then locks the
''' inputs and counts that year's records in six tables of the Jet database at AdresaDatabaze,
''' showing each count in a label. Button4 appears only after that step, so the counts always exist
''' before it reads them to decide whether to continue.
''' </summary>
Public Class VolbaExportUSO

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The label text is converted to a number for the comparison, so a click at 2014 leaves it
        ' unchanged.
        If LabelZaRok.Text > 2014 Then
            LabelZaRok.Text = LabelZaRok.Text - 1
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If LabelZaRok.Text < 2020 Then
            LabelZaRok.Text = LabelZaRok.Text + 1
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Only text shorter than four characters is rejected here; the range check below handles
        ' the rest.
        If Len(TextBox1.Text) < 4 Then
            MsgBox("Číslo MO musí být čtyřmístné!")
            Exit Sub
        End If

        Try
            Dim Kontrola As Integer
            ' Text that is not a number throws on conversion and ends in the same message as an
            ' out-of-range number.
            Kontrola = TextBox1.Text
            If Kontrola < 7000 Or Kontrola > 7999 Then
                MsgBox("Číslo MO z ÚS Ostrava musí být větší než 7000 a menší než 8000!")
                Exit Sub
            Else
                CisloMO = TextBox1.Text
            End If
        Catch ex As Exception
            MsgBox("Číslo MO z ÚS Ostrava musí být větší než 7000 a menší než 8000!")
            Exit Sub
        End Try

        RokExportuUSO = LabelZaRok.Text
        ' Locking the inputs keeps the year and number fixed, so the counts still match what
        ' Button4 stores.
        GroupBox1.Enabled = False
        Button3.Visible = False
        Dim DatabazeSpojeni As New OleDb.OleDbConnection
        Dim provider As String
        Dim DataSouce As String
        provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        DataSouce = "Data Source = " & AdresaDatabaze
        DatabazeSpojeni.ConnectionString = provider & DataSouce

        'ZÍSKÁNÍ počtu členů s ID > 0
        Dim daPocetClenu As New OleDb.OleDbDataAdapter("SELECT ID FROM Cleni WHERE StavClenstvi" & RokExportuUSO & " = 'Člen' AND ID > 0", DatabazeSpojeni)
        ' The year becomes part of the column name, so 2016 queries StavClenstvi2016.
        Dim dtPocetClenu As New DataTable
        daPocetClenu.Fill(dtPocetClenu)
        LabelClenu.Text = dtPocetClenu.Rows.Count

        'ZÍSKÁNÍ počtu Ulovků
        Dim daPocetUlovku As New OleDb.OleDbDataAdapter("SELECT ID FROM Ulovky" & RokExportuUSO & " WHERE ID > 0", DatabazeSpojeni)
        ' Catches and RS checks are in a separate table for each year, such as Ulovky2016.
        Dim dtPocetUlovku As New DataTable
        daPocetUlovku.Fill(dtPocetUlovku)
        LabelUlovky.Text = dtPocetUlovku.Rows.Count

        'ZÍSKÁNÍ počtu KontrolRS
        Dim daPocetKontrolRS As New OleDb.OleDbDataAdapter("SELECT ID FROM KontrolyRS" & RokExportuUSO & " WHERE ID > 0", DatabazeSpojeni)
        Dim dtPocetKontrolRS As New DataTable
        daPocetKontrolRS.Fill(dtPocetKontrolRS)
        LabelKontrolyRS.Text = dtPocetKontrolRS.Rows.Count

        'ZÍSKÁNÍ počtu RS
        Dim daPocetRS As New OleDb.OleDbDataAdapter("SELECT ID FROM CiselnikRS WHERE PlatiOd <= " & RokExportuUSO & " AND " _
                                                    & "PlatiDo >= " & RokExportuUSO & " AND ID > 0", DatabazeSpojeni)
        ' An RS counts if its validity covers the year, so PlatiOd 2010 and PlatiDo 2020 counts
        ' for 2016.
        Dim dtPocetRS As New DataTable
        daPocetRS.Fill(dtPocetRS)
        LabelRS.Text = dtPocetRS.Rows.Count


        'ZÍSKÁNÍ počtu Vyznamenání
        Dim daPocetVyznamenani As New OleDb.OleDbDataAdapter("SELECT ID FROM Vyznamenani WHERE YEAR(Datum) = " & RokExportuUSO & " AND ID > 0", DatabazeSpojeni)
        Dim dtPocetVyznamenani As New DataTable
        daPocetVyznamenani.Fill(dtPocetVyznamenani)
        LabelVyznamenani.Text = dtPocetVyznamenani.Rows.Count

        'ZÍSKÁNÍ počtu KárnáOpatření
        Dim daPocetKarnaOpatreni As New OleDb.OleDbDataAdapter("SELECT ID FROM KarnaOpatreni WHERE YEAR(Datum) = " & RokExportuUSO & " AND ID > 0", DatabazeSpojeni)
        Dim dtPocetKarnaOpatreni As New DataTable
        daPocetKarnaOpatreni.Fill(dtPocetKarnaOpatreni)
        LabelKarnaOpatreni.Text = dtPocetKarnaOpatreni.Rows.Count

        LabelInfo.Text = "Jsou-li počty záznamů v pořádku, pak spusťte export dat!"

        Button4.Visible = True
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click


        ' A zero in any of these four counts stops the export, but honours and disciplinary
        ' measures may be zero.
        If CLng(LabelClenu.Text) = 0 Or CLng(LabelUlovky.Text) = 0 Or CLng(LabelRS.Text) = 0 Or CLng(LabelKontrolyRS.Text) = 0 Then
            MsgBox("Z důvodu nekompletnosti dat nelze pokračovat v exportu dat pro ÚS Ostrava. Doplňte chybějící data!")
            Me.Close()
            Exit Sub
        End If

        RokExportuUSO = LabelZaRok.Text
        Me.Close()
        ExportUSO.Show()
    End Sub

    Private Sub VolbaExportUSO_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the MO number from LicenceCisloMO, but the user can still change it.
        TextBox1.Text = LicenceCisloMO
    End Sub
End Class
