' Shows the delivery address and loads the stored return address from the Jet database at
' AdresaDatabaze. On confirmation it fills the shared globals AdresaZpatecni and CisloSestavy,
' closes itself and opens TiskoveSestavy.
Imports System.IO.File
Imports System.Data.OleDb

Public Class VolbaObalky

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub VolbaObalky_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelAdresaDoruceni.Text = AdresaDoruceni

        Dim cn As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim sProvider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim sDataFile As String = "Data Source = " & AdresaDatabaze
        cn.ConnectionString = sProvider & sDataFile

        Dim sSQL As String
        'tady cteme zpetnou adresu:
        sSQL = "SELECT * FROM ZpetnaAdresa"
        ' The adapter opens and closes the connection itself during Fill.
        da = New OleDbDataAdapter(sSQL, cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        ' Only the first row's Adresa is used; an empty table leaves a notice text instead.
        If dt.Rows.Count > 0 Then
            TextBox1.Text = dt.Rows(0)("Adresa").ToString
        Else
            TextBox1.Text = "Adresa nenalezena!"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'tady se nyni naplni globalni promena 
        If CheckBox1.Checked = False Then
            AdresaZpatecni = ""
        Else
            AdresaZpatecni = TextBox1.Text
        End If

        'tady se nyni naplni globalni promena 
        If RadioButtonDL.Checked = True Then
            CisloSestavy = 2011
        End If
        If RadioButtonC6.Checked = True Then
            CisloSestavy = 2012
        End If
        If RadioButtonC5.Checked = True Then
            CisloSestavy = 2013
        End If
        If RadioButtonA4DL.Checked = True Then
            CisloSestavy = 2014
        End If

        Me.Close()
        TiskoveSestavy.Show()

    End Sub

End Class
