Public Class FiltrPlateb

    Private Sub FiltrPlateb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Záznamy plateb - rok " & Letopocet
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ID > 0 dává WHERE, za které se každá další podmínka připojí s AND.
        SQLPlatby = "SELECT * FROM Platby" & Letopocet & " WHERE ID > 0"
        If RadioButtonA2.Checked Then SQLPlatby = SQLPlatby & " AND CastkaPrijem > 0"
        If RadioButtonA3.Checked Then SQLPlatby = SQLPlatby & " AND CastkaVydej > 0"
        ' Hotovost = False je platba hotově, True převodem (jako ve FiltrTiskPlateb).
        If RadioButtonB2.Checked Then SQLPlatby = SQLPlatby & " AND Hotovost = False"
        If RadioButtonB3.Checked Then SQLPlatby = SQLPlatby & " AND Hotovost = True"
        If RadioButtonC1.Checked Then SQLPlatby = SQLPlatby & " ORDER BY Datum"
        If RadioButtonC2.Checked Then SQLPlatby = SQLPlatby & " ORDER BY Doklad"
        Me.Close()
        Platby.Show()
    End Sub

End Class
