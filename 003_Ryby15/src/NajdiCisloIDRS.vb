''' <summary>
''' Loads three pick lists from a Jet database when the form opens and lets the user copy the
''' leading number of a chosen entry into a field on the ZaznamyKontrolRS form. All three queries
''' run over one connection, which is only used through the adapters' Fill calls. Each list item
''' begins with a number and then the descriptive text. The buttons cut a fixed count of leading
''' characters, so they depend on the widths that loading gives those numbers.
''' </summary>
Public Class NajdiCisloIDRS
    Private Sub NajdiCisloID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DatabaseConn As New OleDb.OleDbConnection
        Dim ConnStr As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim DBStr As String = "Data Source = " & AdresaDatabaze
        DatabaseConn.ConnectionString = ConnStr & DBStr
        Dim myAdapterReviry As New OleDb.OleDbDataAdapter("SELECT Cislo, Nazev FROM CiselnikReviru ORDER BY Cislo", DatabaseConn)
        Dim DtReviry As New DataTable
        myAdapterReviry.Fill(DtReviry)
        ComboBoxRevir.Items.Clear()
        Dim Iterator As Long
        For Iterator = 0 To DtReviry.Rows.Count - 1
            ComboBoxRevir.Items.Add(DtReviry.Rows(Iterator).Item("Cislo") & " " & DtReviry.Rows(Iterator).Item("Nazev"))
        Next
        ' RS numbers are padded to ten digits, so every item in this list begins with exactly ten
        ' number characters, which is what Button2 cuts.
        Dim myAdapterClenyRS As New OleDb.OleDbDataAdapter("SELECT CisloRS, JmenoRS FROM CiselnikRS ORDER BY JmenoRS", DatabaseConn)
        Dim DtClenyRS As New DataTable
        myAdapterClenyRS.Fill(DtClenyRS)
        ComboBoxClenRS.Items.Clear()
        For Iterator = 0 To DtClenyRS.Rows.Count - 1
            ComboBoxClenRS.Items.Add(Format(DtClenyRS.Rows(Iterator).Item("CisloRS"), "0000000000") & " " & DtClenyRS.Rows(Iterator).Item("JmenoRS"))
        Next
        Dim myAdapterClenyMO As New OleDb.OleDbDataAdapter("SELECT ID, Jmeno, Prijmeni, DatumNarozeni, Legitimace FROM Cleni ORDER BY Prijmeni, Jmeno", DatabaseConn)
        Dim DtClenyMO As New DataTable
        myAdapterClenyMO.Fill(DtClenyMO)
        For Iterator = 0 To DtClenyMO.Rows.Count - 1
            ' The card number is padded to 10 digits, so 4521 gives "0000004521".
            ComboBoxClenMO.Items.Add(Format(DtClenyMO.Rows(Iterator).Item("Legitimace"), "0000000000") & " " & DtClenyMO.Rows(Iterator).Item("Jmeno") & " " & DtClenyMO.Rows(Iterator).Item("Prijmeni") & ", " & DtClenyMO.Rows(Iterator).Item("DatumNarozeni"))
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This copies the first ten characters of the box text, for example "0000012345" from
        ' "0000012345 Novak".
        ZaznamyKontrolRS.CisloRSTextBox.Text = Mid(ComboBoxClenRS.Text, 1, 10)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Revir numbers are not padded, so these six characters are the number alone only when
        ' Cislo prints as six characters.
        ZaznamyKontrolRS.RevirTextBox.Text = Mid(ComboBoxRevir.Text, 1, 6)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The first ten characters are the padded Legitimace number.
        ZaznamyKontrolRS.IDClenaLabel1.Text = Mid(ComboBoxClenMO.Text, 1, 10)
    End Sub
End Class
