' Handles keyboard movement, live totals, menu navigation, record deletion and the permit-holder
' lookup on this form. Arrow and Enter keys in the per-species Ks and Kg boxes move focus along a
' fixed chain and select the text of the box that gets focus. Every text change in any of those
' boxes reruns SouctyRyb. The Filtr menu item closes this form and opens FiltrUlovku only if the
' close went through. Deletion asks twice before removing the current item of
' Ulovky2014BindingSource, and the permit item queries a Jet database table whose name ends in
' Letopocet for the coupon shown in LabelKupon.
Imports System.Data.OleDb

Partial Public Class ZaznamyUlovku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Kg box moves forward to the next species' Ks box and back to its own species' Ks box. Here
    ''' Enter, Right or Down jumps to KarasKsTextBox, and Left or Up jumps to TolstolobikKsTextBox.
    ''' Select(0, Length) highlights all of the text, so the next digit typed replaces the old value
    ''' instead of being appended to it.
    ''' </summary>
    Private Sub TolstolobikKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TolstolobikKgTextBox.KeyDown
        ' The key codes exclude each other, so at most one of the two blocks runs; the
        ' non-short-circuit Or only costs extra comparisons. Any other key, such as a digit, is
        ' left to the text box as usual.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            KarasKsTextBox.Focus()
            KarasKsTextBox.Select(0, KarasKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TolstolobikKsTextBox.Focus()
            TolstolobikKsTextBox.Select(0, TolstolobikKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Same chain: forward goes to MnikKsTextBox and back goes to KarasKsTextBox.
    ''' </summary>
    Private Sub KarasKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KarasKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            MnikKsTextBox.Focus()
            MnikKsTextBox.Select(0, MnikKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            KarasKsTextBox.Focus()
            KarasKsTextBox.Select(0, KarasKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Same chain: forward goes to JesenKsTextBox and back goes to MnikKsTextBox.
    ''' </summary>
    Private Sub MnikKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MnikKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            JesenKsTextBox.Focus()
            JesenKsTextBox.Select(0, JesenKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            MnikKsTextBox.Focus()
            MnikKsTextBox.Select(0, MnikKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Same chain: forward goes to OstatniKsTextBox and back goes to JesenKsTextBox.
    ''' </summary>
    Private Sub JesenKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles JesenKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OstatniKsTextBox.Focus()
            OstatniKsTextBox.Select(0, OstatniKsTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            JesenKsTextBox.Focus()
            JesenKsTextBox.Select(0, JesenKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other Kg boxes, the forward keys leave focus on this box and reselect its own
    ''' text. Only Left or Up moves away, back to OstatniKsTextBox.
    ''' </summary>
    Private Sub OstatniKgTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OstatniKgTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            OstatniKgTextBox.Focus()
            OstatniKgTextBox.Select(0, OstatniKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            OstatniKsTextBox.Focus()
            OstatniKsTextBox.Select(0, OstatniKsTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' A Ks box moves forward to the Kg box of the same species. It moves back to the previous
    ''' species' Kg box, which is CejnKgTextBox here.
    ''' </summary>
    Private Sub TloustKsTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TloustKsTextBox.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TloustKgTextBox.Focus()
            TloustKgTextBox.Select(0, TloustKgTextBox.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            CejnKgTextBox.Focus()
            CejnKgTextBox.Select(0, CejnKgTextBox.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke and also when code sets the text, so SouctyRyb reruns
    ''' on each change to any of these boxes. Each handler below does only that, so a new species
    ''' box needs its own Ks and Kg handlers wired the same way to trigger SouctyRyb.
    ''' </summary>
    Private Sub KaprKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaprKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub KaprKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaprKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LinKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LinKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CejnKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CejnKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CejnKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CejnKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TloustKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TloustKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TloustKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TloustKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OkounKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkounKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OkounKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkounKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub ParmaKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParmaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub ParmaKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParmaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstroretkaKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstroretkaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstroretkaKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstroretkaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PodoustevKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodoustevKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PodoustevKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodoustevKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub StikaKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StikaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub StikaKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StikaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CandatKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CandatKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub CandatKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CandatKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SumecKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SumecKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SumecKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SumecKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub UhorKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UhorKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub UhorKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UhorKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so PObecnyKSTextBox in the Handles clause
    ''' names the same control as PObecnyKsTextBox in the method name.
    ''' </summary>
    Private Sub PObecnyKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PObecnyKSTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PObecnyKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PObecnyKGTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PDuhovyKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDuhovyKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub PDuhovyKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDuhovyKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LipanKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LipanKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub LipanKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LipanKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SivenKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SivenKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub SivenKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SivenKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub BolenKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BolenKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub BolenKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BolenKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MarenaKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarenaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MarenaKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarenaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub HlavatkaKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HlavatkaKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub HlavatkaKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HlavatkaKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub AmurKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmurKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub AmurKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmurKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TolstolobikKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TolstolobikKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub TolstolobikKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TolstolobikKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub KarasKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KarasKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub KarasKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KarasKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MnikKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnikKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub MnikKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnikKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub JesenKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JesenKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub JesenKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JesenKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstatniKsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstatniKsTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub OstatniKgTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OstatniKgTextBox.TextChanged
        SouctyRyb()
    End Sub

    Private Sub FiltrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltrToolStripMenuItem.Click
        ' This form is closed before the filter form is shown. A failed save keeps this form open,
        ' and the filter is not shown.
        Me.Close()
        ' For a modelessly shown form, Close raises the closing events before it returns. If one
        ' of them cancels, the form is still visible here and the method stops before FiltrUlovku
        ' appears.
        If Me.Visible Then Exit Sub
        ' The filter form is shown modelessly, so this handler returns at once without waiting on
        ' it.
        FiltrUlovku.Show()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim Odpoved As MsgBoxResult
        ' The first dialog asks whether to delete; answering No ends the method with nothing
        ' changed.
        Odpoved = MsgBox("Chystáte se odstranit záznam úlovků! Opravdu odstranit?", MsgBoxStyle.YesNo)
        If Odpoved = MsgBoxResult.No Then Exit Sub

        ' This question is inverted: Yes means cancel. Removal happens only after Yes on the first
        ' dialog and No on this one.
        Odpoved = MsgBox("Pozor! Je připraveno odstranění záznamu! Mám odstranění zrušit?" & vbCr & "Pokud kliknete na << Ne >>, pak bude záznam definitivně odstraněn!", MsgBoxStyle.YesNo)
        If Odpoved = MsgBoxResult.Yes Then Exit Sub
        ' This removes the record from the binding source's list, if there is one. Nothing on this
        ' form asks again after this point.
        If Ulovky2014BindingSource.Current IsNot Nothing Then Ulovky2014BindingSource.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' Looks up the permit whose coupon number is currently shown in LabelKupon and displays the
    ''' holder's details or a not-found message.
    ''' </summary>
    Private Sub DržitelPovolenkyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DržitelPovolenkyToolStripMenuItem.Click
        Dim KupNaPovJet As New OleDbConnection()
        Dim ProviderJet As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' AdresaDatabaze is appended as it is, so it must be a file path that Jet can open.
        ' Microsoft.Jet.OLEDB.4.0 exists only as a 32-bit provider, so the process has to run as
        ' 32-bit.
        Dim DatovyZdrojJet As String = "Data Source = " & AdresaDatabaze
        Dim QueryCmdJet As OleDbDataAdapter
        Dim DotaceDT As DataTable
        KupNaPovJet.ConnectionString = ProviderJet & DatovyZdrojJet
        ' A table name can't be a query parameter, so Letopocet is concatenated onto Povolenky;
        ' for example, a Letopocet of 2014 gives the table Povolenky2014. Only the coupon value
        ' goes through a parameter.
        QueryCmdJet = New OleDbDataAdapter("SELECT * FROM Povolenky" & Letopocet & " WHERE Kupon = ?", KupNaPovJet)
        ' OLE DB binds parameters by position to each ?, so the name @Kupon is ignored. Any
        ' further ? placeholders need their parameters added in the same order. The value passed
        ' is the label's text as a string.
        QueryCmdJet.SelectCommand.Parameters.AddWithValue("@Kupon", LabelKupon.Text)
        DotaceDT = New DataTable
        ' Fill opens the closed connection itself and closes it again afterwards, so no explicit
        ' Open is needed. A missing table or an unreachable file throws here, and this method does
        ' not catch it.
        QueryCmdJet.Fill(DotaceDT)
        ' Zero rows means no permit with that coupon exists in that year's table. When several
        ' rows match, only the first is shown.
        If DotaceDT.Rows.Count = 0 Then
            MsgBox("Povolenka s číslem kuponu " & LabelKupon.Text & " nebyla v databázi vydaných povolenek na rok " & Letopocet & " NALEZENA!")
        Else
            ' Each field is read by column name, so the table must have Kupon, Drzitel,
            ' Legitimace, Adresa, DatumNarozeni and ZMO columns, or this line throws.
            MsgBox("Číslo kuponu : " & DotaceDT.Rows(0)("Kupon") & vbCr _
            & "Držitel : " & DotaceDT.Rows(0)("Drzitel") & vbCr _
            & "Legitimace : " & DotaceDT.Rows(0)("Legitimace") & vbCr _
            & "Adresa : " & DotaceDT.Rows(0)("Adresa") & vbCr _
            & "Datum narození : " & DotaceDT.Rows(0)("DatumNarozeni") & vbCr _
            & "Člen MO : " & DotaceDT.Rows(0)("ZMO"))
        End If

    End Sub
End Class
