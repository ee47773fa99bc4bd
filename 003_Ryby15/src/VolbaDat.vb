''' <summary>
''' Choice of the groups of data that NahraniDat loads ("N") or adds ("D") from another database. Each
''' checked group sets its flag in DataA (data) or DataB (code lists) to 1, in the order NahraniDat
''' runs them.
''' </summary>
Public Class VolbaDat

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'data
        If CheckBoxA1.Checked Then DataA(1) = 1 Else DataA(1) = 0
        If CheckBoxA2.Checked Then DataA(2) = 1 Else DataA(2) = 0
        If CheckBoxA3.Checked Then DataA(3) = 1 Else DataA(3) = 0
        If CheckBoxA4.Checked Then DataA(4) = 1 Else DataA(4) = 0
        If CheckBoxA5.Checked Then DataA(5) = 1 Else DataA(5) = 0
        If CheckBoxA6.Checked Then DataA(6) = 1 Else DataA(6) = 0
        If CheckBoxA7.Checked Then DataA(7) = 1 Else DataA(7) = 0
        If CheckBoxA8.Checked Then DataA(8) = 1 Else DataA(8) = 0
        If CheckBoxA9.Checked Then DataA(9) = 1 Else DataA(9) = 0
        If CheckBoxA10.Checked Then DataA(10) = 1 Else DataA(10) = 0
        If CheckBoxA11.Checked Then DataA(11) = 1 Else DataA(11) = 0
        If CheckBoxA12.Checked Then DataA(12) = 1 Else DataA(12) = 0
        'číselníky
        If CheckBoxB1.Checked Then DataB(1) = 1 Else DataB(1) = 0
        If CheckBoxB2.Checked Then DataB(2) = 1 Else DataB(2) = 0
        If CheckBoxB3.Checked Then DataB(3) = 1 Else DataB(3) = 0
        If CheckBoxB4.Checked Then DataB(4) = 1 Else DataB(4) = 0
        If CheckBoxB5.Checked Then DataB(5) = 1 Else DataB(5) = 0
        If CheckBoxB6.Checked Then DataB(6) = 1 Else DataB(6) = 0
        If CheckBoxB7.Checked Then DataB(7) = 1 Else DataB(7) = 0
        If CheckBoxB8.Checked Then DataB(8) = 1 Else DataB(8) = 0
        If CheckBoxB9.Checked Then DataB(9) = 1 Else DataB(9) = 0
        If CheckBoxB10.Checked Then DataB(10) = 1 Else DataB(10) = 0
        If CheckBoxB11.Checked Then DataB(11) = 1 Else DataB(11) = 0
        If CheckBoxB12.Checked Then DataB(12) = 1 Else DataB(12) = 0
        Me.Close()
        NahraniDat.Show()
    End Sub

    Private Sub VolbaDat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The yearly groups (brigades, inspections, permits, catches) are those of Letopocet.
        If VolbaPrenosuDat = "N" Then Me.Text = "Nahrání vybraných dat za rok " & Letopocet
        If VolbaPrenosuDat = "D" Then Me.Text = "Doplnění vybraných dat za rok " & Letopocet
    End Sub
End Class
