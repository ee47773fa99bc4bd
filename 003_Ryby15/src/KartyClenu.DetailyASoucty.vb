' Handles the member card's detail buttons and the totals shown for the current card. Each detail
' button copies the current member row from CleniBindingSource into shared values, such as
' HledanyClenID and PrenosClena, and then opens a modal detail window, so those values are set
' before ShowDialog runs. Vypocty recomputes the hour, payment and catch totals from three grids
' whenever the binding position changes. It compares the hours with a duty taken from the Brigady
' values that NactiPovinnosti loads from the Nastaveni table, so those values should be loaded
' before Vypocty runs, or it compares against whatever they hold at that moment.
Partial Public Class KartyClenu
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' If there is no current row, or any field cannot be read, control goes to the message and
        ' the window is not opened, so the dialog never sees stale or half-set shared values.
        Try
            HledanyClenID = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace")
            ' PrenosClena takes the form "Legitimace, TitulPred Jmeno Prijmeni, TitulZa", with the
            ' separators always present, even when a title is empty.
            PrenosClena = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")
        Catch ex As Exception
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try

        ' ShowDialog blocks until the window closes, so the shared values stay as set here while
        ' it is open.
        VyznamenaniDetail.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            ' Same guard and shared values as the other detail buttons; only the window opened
            ' differs.
            HledanyClenID = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace")
            PrenosClena = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")
        Catch ex As Exception
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try

        KarnaOpatreniDetail.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Same guard and shared values as the other detail buttons; only the window opened
            ' differs.
            HledanyClenID = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace")
            PrenosClena = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")
        Catch ex As Exception
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try

        BrigadyDetail.ShowDialog()
    End Sub

    Private Sub NactiPovinnosti()
        Dim conn1 As New OleDb.OleDbConnection
        Dim Provider1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' The Jet OLE DB provider opens the database file named by AdresaDatabaze.
        Dim sdb1 As String = "Data Source = " & AdresaDatabaze
        conn1.ConnectionString = Provider1 & sdb1

        Dim da1 As OleDb.OleDbDataAdapter
        ' Letopocet is appended to each column name, so one row of Nastaveni holds a separate set
        ' of duty columns for each suffix; with the suffix "X" the first column is ZadneX.
        Dim sSQL As String = "SELECT Zadne" & Letopocet & ", Invalida" & Letopocet & ", ZTP" & Letopocet & ", Duchodce" & Letopocet & ", Sponzor" & Letopocet & ", Funkcionar" & Letopocet & ", Dite" & Letopocet & ", Zena" & Letopocet & ", Dorost" & Letopocet & ", Osvobozen" & Letopocet & " FROM Nastaveni"
        da1 = New OleDb.OleDbDataAdapter(sSQL, conn1)
        Dim datainvit1 As New DataTable
        ' Fill opens and closes the closed connection by itself, so no explicit Open or Close is
        ' needed.
        da1.Fill(datainvit1)

        ' Only the first row is used, and an empty Nastaveni table throws here. The Item indexes
        ' follow the column order of the SELECT, so reordering either one breaks the mapping.
        BrigadyZadne = datainvit1.Rows(0).Item(0)
        BrigadyInvalida = datainvit1.Rows(0).Item(1)
        BrigadyZTP = datainvit1.Rows(0).Item(2)
        BrigadyDuchodce = datainvit1.Rows(0).Item(3)
        BrigadySponzor = datainvit1.Rows(0).Item(4)
        BrigadyFunkcionar = datainvit1.Rows(0).Item(5)
        BrigadyDite = datainvit1.Rows(0).Item(6)
        BrigadyZena = datainvit1.Rows(0).Item(7)
        BrigadyDorost = datainvit1.Rows(0).Item(8)
        BrigadyOsvobozen = datainvit1.Rows(0).Item(9)
    End Sub

    Private Function NaCislo(hodnota As Object) As Single
        ' Empty database cells count as zero, so sums skip them instead of failing; a non-numeric
        ' text still throws in CSng.
        If IsDBNull(hodnota) Then Return 0
        Return CSng(hodnota)
    End Function

    Private Sub Vypocty()
        'pocty hodin, CisloDochazky a ulovky
        ' With no current card (an empty list, or while the list is being reloaded) there is
        ' nothing to count.
        If CisloLegitimaceLabel.Text = "" OrElse CleniBindingSource.Position < 0 Then
            Exit Sub
        End If

        Dim radek As Integer
        Dim PocetDochazky As Single
        Dim CelkemHodin As Single
        Dim CelkemDochazky As Single
        Dim CelkemKS As Long
        Dim CelkemKG As Single

        'prvni list - brigadnicka cinnost
        Dim CelkemHodinProzatim As Single
        ' Rows.Count includes every grid row, and NaCislo turns empty cells into 0, so blank rows
        ' add nothing.
        For radek = 0 To Brigady2014DataGridView.Rows.Count - 1
            'hodiny
            CelkemHodinProzatim = CelkemHodinProzatim + NaCislo(Brigady2014DataGridView.Rows(radek).Cells(0).Value)
        Next
        LabelCelkemHodin.Text = Format(CelkemHodinProzatim, "0.00")

        'vypocet povinnosti
        Dim Povinnost As Object = CType(CleniBindingSource.Current, DataRowView).Item("BrigadniOmezeni" & Letopocet)
        ' A missing category becomes an empty text, so the comparisons below fall to the zero-duty
        ' branch instead of comparing against DBNull.
        If IsDBNull(Povinnost) Then Povinnost = ""
        ' Only these exact category texts set a duty. Any other value, including an empty one,
        ' sets no duty, as in the service window and the list of unmet duties.
        If Povinnost = "Žádné" Then
            LabelPovinnost.Text = Format(BrigadyZadne, "0.00")
        ElseIf Povinnost = "Invalida" Then
            LabelPovinnost.Text = Format(BrigadyInvalida, "0.00")
        ElseIf Povinnost = "ZTP" Then
            LabelPovinnost.Text = Format(BrigadyZTP, "0.00")
        ElseIf Povinnost = "Důchodce" Then
            LabelPovinnost.Text = Format(BrigadyDuchodce, "0.00")
        ElseIf Povinnost = "Sponzor" Then
            LabelPovinnost.Text = Format(BrigadySponzor, "0.00")
        ElseIf Povinnost = "Funkcionář" Then
            LabelPovinnost.Text = Format(BrigadyFunkcionar, "0.00")
        ElseIf Povinnost = "Dítě" Then
            LabelPovinnost.Text = Format(BrigadyDite, "0.00")
        ElseIf Povinnost = "Žena" Then
            LabelPovinnost.Text = Format(BrigadyZena, "0.00")
        ElseIf Povinnost = "Dorost" Then
            LabelPovinnost.Text = Format(BrigadyDorost, "0.00")
        ElseIf Povinnost = "Osvobozen" Then
            LabelPovinnost.Text = Format(BrigadyOsvobozen, "0.00")
        Else
            LabelPovinnost.Text = Format(0, "0.00")
        End If

        ' The difference is parsed back from the rounded label texts, so it uses the two-decimal
        ' values shown. For example, 12.5 hours against a duty of 20 gives "12.50" minus "20.00",
        ' which is -7.50 and turns the label Salmon.
        Dim Rozdil As Single = CSng(LabelCelkemHodin.Text) - CSng(LabelPovinnost.Text)
        LabelStav.Text = Format(Rozdil, "0.00")
        ' Exactly meeting the duty (a difference of 0.00) counts as fulfilled and shows green.
        If Rozdil >= 0 Then
            LabelStav.BackColor = Color.GreenYellow
        Else
            LabelStav.BackColor = Color.Salmon
        End If


        'druhy list
        Dim CelkemPrijem As Single
        Dim CelkemVydej As Single
        ' Cells(2) is summed as the income column and Cells(3) as the expense column, matching the
        ' labels they fill.
        For radek = 0 To Platby2014DataGridView.Rows.Count - 1
            CelkemPrijem = CelkemPrijem + NaCislo(Platby2014DataGridView.Rows(radek).Cells(2).Value)
            CelkemVydej = CelkemVydej + NaCislo(Platby2014DataGridView.Rows(radek).Cells(3).Value)
        Next
        LabelPrijem.Text = Format(CelkemPrijem, "0.00")
        LabelVydej.Text = Format(CelkemVydej, "0.00")


        'treti list
        For radek = 0 To Ulovky2014DataGridView.Rows.Count - 1
            ' CelkemKS is a Long, so each addition of a Single is rounded back to a whole number;
            ' for example, adding 2.5 to 0 gives 2 under the language's banker's rounding.
            CelkemKG = CelkemKG + NaCislo(Ulovky2014DataGridView.Rows(radek).Cells(5).Value)
            CelkemKS = CelkemKS + NaCislo(Ulovky2014DataGridView.Rows(radek).Cells(4).Value)
            PocetDochazky = PocetDochazky + NaCislo(Ulovky2014DataGridView.Rows(radek).Cells(3).Value)
        Next
        ' The piece count and the count from column 3 are shown without a format string, while the
        ' weight is shown with one decimal place.
        LabelCelkemKS.Text = CelkemKS
        LabelCelkemKG.Text = Format(CelkemKG, "0.0")
        LabelCelkemDochazky.Text = PocetDochazky
    End Sub

    Private Sub CleniBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles CleniBindingSource.PositionChanged
        ' Every move to another card, including the one after a reload, recomputes the totals; the
        ' guard at the top of Vypocty exits while there is no current row.
        Vypocty()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This guard also ensures that a current row exists for the unguarded reads of Legitimace
        ' and DatumNarozeni further down.
        Try
            HledanyClenID = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace")
            PrenosClena = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")
        Catch ex As Exception
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try

        'jmeno drzitele povolenky
        PrenosPovolenkaDrzitel = ""
        ' Each name part has its own Try, so a part that cannot be read is skipped and the other
        ' parts are still used.
        Try
            If Len(CType(CleniBindingSource.Current, DataRowView).Item("TitulPred")) > 0 Then
                PrenosPovolenkaDrzitel = CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " "
            End If
        Catch ex As Exception
        End Try
        Try
            PrenosPovolenkaDrzitel = PrenosPovolenkaDrzitel & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni")
        Catch ex As Exception
        End Try
        Try
            If Len(CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")) > 0 Then
                PrenosPovolenkaDrzitel = PrenosPovolenkaDrzitel & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")
            End If
        Catch ex As Exception
        End Try
        ' The name is trimmed and cut to 40 characters. For example, no TitulPred, Jmeno "A",
        ' Prijmeni "B" and TitulZa "C" give "A B, C".
        PrenosPovolenkaDrzitel = Mid(Trim(PrenosPovolenkaDrzitel), 1, 40)

        PrenosPovolenkaLegitimace = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace")

        'adresa drzitele povolenky
        PrenosPovolenkaAdresa = ""
        Try
            ' The address is built as "Ulice CP, Mesto, PSC", and each part is added only when its
            ' trimmed text is not empty.
            If Len(Trim(CType(CleniBindingSource.Current, DataRowView).Item("Ulice"))) > 0 Then
                PrenosPovolenkaAdresa = CType(CleniBindingSource.Current, DataRowView).Item("Ulice")
            End If
        Catch ex As Exception
        End Try
        Try
            If Len(Trim(CType(CleniBindingSource.Current, DataRowView).Item("CP"))) > 0 Then
                PrenosPovolenkaAdresa = PrenosPovolenkaAdresa & " " & CType(CleniBindingSource.Current, DataRowView).Item("CP")
            End If
        Catch ex As Exception
        End Try
        Try
            If Len(Trim(CType(CleniBindingSource.Current, DataRowView).Item("Mesto"))) > 0 Then
                PrenosPovolenkaAdresa = PrenosPovolenkaAdresa & ", " & CType(CleniBindingSource.Current, DataRowView).Item("Mesto")
            End If
        Catch ex As Exception
        End Try
        Try
            If Len(Trim(CType(CleniBindingSource.Current, DataRowView).Item("PSC"))) > 0 Then
                PrenosPovolenkaAdresa = PrenosPovolenkaAdresa & ", " & CType(CleniBindingSource.Current, DataRowView).Item("PSC")
            End If
        Catch ex As Exception
        End Try
        ' A leading separator left by a missing street is removed by Trim only when it is a space;
        ' with street "", CP "5" and city "M", the text " 5, M" becomes "5, M". The result is cut
        ' to 60 characters.
        PrenosPovolenkaAdresa = Mid(Trim(PrenosPovolenkaAdresa), 1, 60)

        PrenosPovolenkaDatumNarozeni = CType(CleniBindingSource.Current, DataRowView).Item("DatumNarozeni")

        'cislo legitimace
        PrenosPovolenkaListekCislo = ""
        Try
            ' The emptiness test uses the trimmed text, but the untrimmed value is stored; a field
            ' that cannot be read leaves the empty default.
            If Len(Trim(CType(CleniBindingSource.Current, DataRowView).Item("ListekCislo"))) > 0 Then
                PrenosPovolenkaListekCislo = CType(CleniBindingSource.Current, DataRowView).Item("ListekCislo")
            End If
        Catch ex As Exception
        End Try


        'legitimaci vydal
        PrenosPovolenkaListekVydal = ""
        Try
            If Len(Trim(CType(CleniBindingSource.Current, DataRowView).Item("ListekVydal"))) > 0 Then
                PrenosPovolenkaListekVydal = CType(CleniBindingSource.Current, DataRowView).Item("ListekVydal")
            End If
        Catch ex As Exception
        End Try

        'platnost legitimace
        PrenosPovolenkaListekPlatnost = ""
        Try
            If Len(Trim(CType(CleniBindingSource.Current, DataRowView).Item("ListekPlatnost"))) > 0 Then
                PrenosPovolenkaListekPlatnost = CType(CleniBindingSource.Current, DataRowView).Item("ListekPlatnost")
            End If
        Catch ex As Exception
        End Try

        ' Every Prenos value used by the window is reset or set above before it opens, so no value
        ' is left over from the previous member.
        PovolenkyDetail.ShowDialog()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'kontrola existence nastavenych ciselnych radu
        TestCiselnikuPlateb()
        If TestCiselniku = "N" Then
            Exit Sub
        End If

        Try
            HledanyClenID = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace")
            ' Same member guard as the other detail buttons, applied only after the check above
            ' has passed.
            PrenosClena = CType(CleniBindingSource.Current, DataRowView).Item("Legitimace") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulPred") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Jmeno") & " " & CType(CleniBindingSource.Current, DataRowView).Item("Prijmeni") & ", " & CType(CleniBindingSource.Current, DataRowView).Item("TitulZa")
        Catch ex As Exception
            MsgBox("Nelze zobrazit detail člena, protože nemá dokončené založení (uložení) karty člena!")
            Exit Sub
        End Try

        PlatbyDetail.ShowDialog()
    End Sub
End Class
