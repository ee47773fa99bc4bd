Partial Public Class NahraniDat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the source file, asks twice for confirmation, then runs each selected group in a fixed
    ''' order: record groups DataA(1..12) first, then code lists DataB(1..12). An entry equal to 1
    ''' marks a group as selected. "N" replaces existing data and "D" only adds rows that are
    ''' missing. Any other VolbaPrenosuDat value runs nothing after the file is chosen.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            With OpenFileDialog1
                .FileName = ""
                .Title = "Připojení externích dat"
                .Filter = "(*.mdb)|*.mdb"
                ' Cancelling the dialog exits before any confirmation, and the buttons stay
                ' visible.
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then AdresaExternichDat = .FileName Else MsgBox("Externí data nepřipojena - nelze pokračovat!") : Exit Sub
            End With
        Catch ex As Exception
            MsgBox("Nepodařilo se otevřít externí databázi!" & vbCr & ex.ToString)
            Exit Sub
        End Try
        If VolbaPrenosuDat = "N" Then
            If MsgBox("Je připraveno nahrání dat. Nejprve budou odstraněna veškerá původní data zvolených skupin dat a následně budou načtena data příslušných skupin dat ze zvoleného souboru! Chcete tuto akci provést?", vbYesNo) = vbNo Then Exit Sub
            ' This second prompt asks whether to cancel, so Yes aborts here, the reverse of the
            ' first prompt.
            If MsgBox("Je připravena operace Nahrání dat. Mám ji zrušit?", vbYesNo) = vbYes Then Exit Sub
            ' Both buttons are hidden so nothing can be clicked again while the groups are
            ' processed. Only Button2 comes back afterwards, so a form instance runs at most one
            ' transfer.
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Text = TextBox1.Text + vbCrLf + "Načtení dat spuštěno..."
            If DataA(1) = 1 Then Call NahrajCleny()
            If DataA(2) = 1 Then Call NahrajBrigady()
            If DataA(3) = 1 Then Call NahrajKarnaOpatreni()
            If DataA(4) = 1 Then Call NahrajKontrolyRS()
            If DataA(5) = 1 Then Call NahrajMajetek()
            If DataA(6) = 1 Then Call NahrajMimoradneUlovky()
            If DataA(7) = 1 Then Call NahrajPoznamky()
            If DataA(8) = 1 Then Call NahrajPovolenky()
            If DataA(9) = 1 Then Call NahrajPrestupky()
            If DataA(10) = 1 Then Call NahrajUlovky()
            If DataA(11) = 1 Then Call NahrajVyznamenani()
            If DataA(12) = 1 Then Call NahrajZarybneni()
            If DataB(1) = 1 Then Call NahrajCiselnikBrigadyKontroloval()
            If DataB(2) = 1 Then Call NahrajCiselnikBrigadyMisto()
            If DataB(3) = 1 Then Call NahrajCiselnikBrigadyPrace()
            If DataB(4) = 1 Then Call NahrajCiselnikPovolenkuVydal()
            If DataB(5) = 1 Then Call NahrajCiselnikMajetekSkupiny()
            If DataB(6) = 1 Then Call NahrajCiselnikMajetekOdpovida()
            If DataB(7) = 1 Then Call NahrajCiselnikmajetekUmisteni()
            If DataB(8) = 1 Then Call NahrajCiselnikCleniRS()
            If DataB(9) = 1 Then Call NahrajCiselnikPlatby()
            If DataB(10) = 1 Then Call NahrajCiselnikReviry()
            If DataB(11) = 1 Then Call NahrajCiselnikCleniSkupiny()
            If DataB(12) = 1 Then Call NahrajCiselnikUrady()
            TextBox1.Text = TextBox1.Text + vbCrLf + "Načtení dat dokončeno!"
        End If
        ' Kept separate from the "N" branch. Both branches test the same variable, so at most one
        ' of them runs.
        If VolbaPrenosuDat = "D" Then
            If MsgBox("Je připraveno doplnění dat. Do hlavní databáze budou doplněna data zvolené skupiny, která jsou ve zvoleném souboru a zároveň nejsou v hlavní databázi! Chcete tuto akci provést?", vbYesNo) = vbNo Then Exit Sub
            If MsgBox("Je připravena operace Doplnění dat. Mám ji zrušit?", vbYesNo) = vbYes Then Exit Sub
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Text = TextBox1.Text + vbCrLf + "Doplnění dat spuštěno..."
            If DataA(1) = 1 Then Call DoplnCleny()
            If DataA(2) = 1 Then Call DoplnBrigady()
            If DataA(3) = 1 Then Call DoplnKarnaOpatreni()
            If DataA(4) = 1 Then Call DoplnKontrolyRS()
            If DataA(5) = 1 Then Call DoplnMajetek()
            If DataA(6) = 1 Then Call DoplnMimoradneUlovky()
            If DataA(7) = 1 Then Call DoplnPoznamky()
            If DataA(8) = 1 Then Call DoplnPovolenky()
            If DataA(9) = 1 Then Call DoplnPrestupky()
            If DataA(10) = 1 Then Call DoplnUlovky()
            If DataA(11) = 1 Then Call DoplnVyznamenani()
            If DataA(12) = 1 Then Call DoplnZarybneni()
            If DataB(1) = 1 Then Call DoplnCiselnikBrigadyKontroloval()
            If DataB(2) = 1 Then Call DoplnCiselnikBrigadyMisto()
            If DataB(3) = 1 Then Call DoplnCiselnikBrigadyPrace()
            If DataB(4) = 1 Then Call DoplnCiselnikPovolenkuVydal()
            If DataB(5) = 1 Then Call DoplnCiselnikMajetekSkupiny()
            If DataB(6) = 1 Then Call DoplnCiselnikMajetekOdpovida()
            If DataB(7) = 1 Then Call DoplnCiselnikmajetekUmisteni()
            If DataB(8) = 1 Then Call DoplnCiselnikCleniRS()
            If DataB(9) = 1 Then Call DoplnCiselnikPlatby()
            If DataB(10) = 1 Then Call DoplnCiselnikReviry()
            If DataB(11) = 1 Then Call DoplnCiselnikCleniSkupiny()
            If DataB(12) = 1 Then Call DoplnCiselnikUrady()
            TextBox1.Text = TextBox1.Text + vbCrLf + "Doplnění dat dokončeno!"
        End If
        ' Also reached when VolbaPrenosuDat is neither "N" nor "D".
        Button2.Visible = True
    End Sub
    ''' <summary>
    ''' Marking every key as handled stops typed characters, so the log text cannot be edited.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Title and log text depend on VolbaPrenosuDat. Any other value keeps the designer defaults.
    ''' </summary>
    Private Sub NahraniDat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If VolbaPrenosuDat = "N" Then
            Me.Text = "Nahrání dat zvolené skupiny"
            TextBox1.Text = "Nahrání dat připraveno..."
        End If
        If VolbaPrenosuDat = "D" Then
            Me.Text = "Doplnění dat zvolené skupiny"
            TextBox1.Text = "Doplnění dat připraveno..."
        End If
    End Sub
End Class
