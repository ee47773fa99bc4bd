''' <summary>
''' Lets the user fill one coupon-number field, picked by the shared value RadekMRS, on either the
''' Obsluha form (values 1 to 4) or the VydejHostovskePovolenky form (values 11 and 12). On load it
''' reads the highest coupon stored in the year's Povolenky table within the year's number range and
''' adds one. It then raises that number past values already typed into the sibling fields and shows
''' the result as Button2's caption. Button2 writes that proposal into the target field, Button1
''' writes a fixed year-based value instead, and Button3 just closes. Both writing buttons ask
''' before replacing a non-empty field, and RadekMRS and Letopocet are read as soon as the form
''' loads.
''' </summary>
Public Class VlozitMRSKodPovolenky
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the fixed value "60000" &amp; (Letopocet - 2000) &amp; "0" into the target field. The
    ''' subtraction binds before the concatenation, so for Letopocet 2015 the text is 60000150. A
    ''' RadekMRS value not listed here changes nothing and leaves the form open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Select Case RadekMRS
            Case 1
                ' A non-empty field is only replaced after the user answers Yes; No exits with the
                ' form still open, so the user can choose the other button or close it.
                If Obsluha.TextBoxKupon1.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon1.Text = "60000" & Letopocet - 2000 & "0"
                Me.Close()
            Case 2
                If Obsluha.TextBoxKupon2.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon2.Text = "60000" & Letopocet - 2000 & "0"
                Me.Close()
            Case 3
                If Obsluha.TextBoxKupon3.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon3.Text = "60000" & Letopocet - 2000 & "0"
                Me.Close()
            Case 4
                If Obsluha.TextBoxKupon4.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon4.Text = "60000" & Letopocet - 2000 & "0"
                Me.Close()

            Case 11
                If VydejHostovskePovolenky.TextBoxKupon1.Text <> "" Then
                    ' Values 11 and 12 address the VydejHostovskePovolenky form, so 10 is
                    ' subtracted and the message names row 1 or 2.
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS - 10 & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                VydejHostovskePovolenky.TextBoxKupon1.Text = "60000" & Letopocet - 2000 & "0"
                Me.Close()
            Case 12
                If VydejHostovskePovolenky.TextBoxKupon2.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS - 10 & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                VydejHostovskePovolenky.TextBoxKupon2.Text = "60000" & Letopocet - 2000 & "0"
                Me.Close()
        End Select
    End Sub

    Private Sub VlozitMRSKodPovolenky_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is not opened here; OleDbDataAdapter.Fill opens it and closes it again
        ' when it was closed before the call.
        Dim conn As New OleDb.OleDbConnection()
        Dim adap As OleDb.OleDbDataAdapter
        Dim p1 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim p2 As String = "Data Source = " & AdresaDatabaze
        conn.ConnectionString = p1 & p2
        Dim adaptabulka As DataTable

        ' Both bounds share the year prefix, so for Letopocet 2015 they are 600001500000 and
        ' 600001599999. The query's strict comparisons exclude both endpoints.
        Dim MinVolno As Long = "60000" & Letopocet - 2000 & "00000"
        Dim MaxVolno As Long = "60000" & Letopocet - 2000 & "99999"
        ' The bounds are sent as quoted literals, and the table name carries the full year, for
        ' example Povolenky2015.
        Dim StringPovolenky = "SELECT MAX(Kupon) AS MaxKupon FROM Povolenky" & Letopocet & " WHERE Kupon > '" & MinVolno & "' AND Kupon < '" & MaxVolno & "'"
        adap = New OleDb.OleDbDataAdapter(StringPovolenky, conn)
        adaptabulka = New DataTable
        adap.Fill(adaptabulka)
        Dim MaxKuponPovolenky As Long
        ' When no coupon lies in the range, MAX yields a null whose ToString is empty, and
        ' converting that to Long throws. The catch then starts from the range base, so after the
        ' increment the first proposal for 2015 is 600001500001.
        Try
            MaxKuponPovolenky = adaptabulka.Rows(0).Item("MaxKupon").ToString
        Catch ex As Exception
            MaxKuponPovolenky = "60000" & Letopocet - 2000 & "00000"
        End Try
        ' One past the stored maximum is the first candidate; from the fallback this is the base
        ' plus one, never the base itself.
        MaxKuponPovolenky += 1

        ' Each sibling field on the same form that holds a number at or above the candidate and
        ' strictly inside the range raises it by one, checked in the order written. A field whose
        ' text can't be converted to a number throws, which ends that whole Try block, so later
        ' fields in it are skipped here.
        Select Case RadekMRS
            Case 1
                Try
                    If Obsluha.TextBoxKupon2.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon2.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon2.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon3.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon3.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon3.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon4.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon4.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon4.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                Catch ex As Exception
                End Try
            Case 2
                Try
                    If Obsluha.TextBoxKupon1.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon1.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon1.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon3.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon3.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon3.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon4.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon4.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon4.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                Catch ex As Exception
                End Try
            Case 3
                Try
                    If Obsluha.TextBoxKupon1.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon1.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon1.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon2.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon2.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon2.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon4.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon4.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon4.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                Catch ex As Exception
                End Try
            Case 4
                Try
                    If Obsluha.TextBoxKupon1.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon1.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon1.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon2.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon2.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon2.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                    If Obsluha.TextBoxKupon3.Text >= MaxKuponPovolenky And Obsluha.TextBoxKupon3.Text > CLng("60000" & Letopocet - 2000 & "00000") And Obsluha.TextBoxKupon3.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                Catch ex As Exception
                End Try

            ' The VydejHostovskePovolenky form has only two coupon fields, so each of these cases
            ' checks just the other one.
            Case 11
                Try
                    If VydejHostovskePovolenky.TextBoxKupon2.Text >= MaxKuponPovolenky And VydejHostovskePovolenky.TextBoxKupon2.Text > CLng("60000" & Letopocet - 2000 & "00000") And VydejHostovskePovolenky.TextBoxKupon2.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                Catch ex As Exception
                End Try
            Case 12
                Try
                    If VydejHostovskePovolenky.TextBoxKupon1.Text >= MaxKuponPovolenky And VydejHostovskePovolenky.TextBoxKupon1.Text > CLng("60000" & Letopocet - 2000 & "00000") And VydejHostovskePovolenky.TextBoxKupon1.Text < CLng("60000" & Letopocet - 2000 & "99999") Then
                        MaxKuponPovolenky += 1
                    End If
                Catch ex As Exception
                End Try
        End Select
        ' The candidate is then raised past any value still equal to another coupon field.
        Do While KuponZadan(MaxKuponPovolenky)
            MaxKuponPovolenky += 1
        Loop
        ' The Long becomes the caption text that Button2_Click later copies into the target field.
        Button2.Text = MaxKuponPovolenky
    End Sub

    ''' <summary>
    ''' Tells whether a coupon field other than the one chosen by RadekMRS holds the given number.
    ''' </summary>
    Private Function KuponZadan(ByVal Kupon As Long) As Boolean
        ' Pole lists the coupon fields of the form that RadekMRS points at, in row order, so an
        ' array index plus one is the row number.
        Dim Pole() As Control
        Select Case RadekMRS
            Case 1 To 4
                Pole = New Control() {Obsluha.TextBoxKupon1, Obsluha.TextBoxKupon2, Obsluha.TextBoxKupon3, Obsluha.TextBoxKupon4}
            Case 11, 12
                Pole = New Control() {VydejHostovskePovolenky.TextBoxKupon1, VydejHostovskePovolenky.TextBoxKupon2}
            ' Any other RadekMRS reports no match, so the loop in the Load handler stops at once.
            Case Else
                Return False
        End Select
        ' RadekMRS Mod 10 gives the target field's row on both forms (11 becomes 1, 12 becomes 2),
        ' and that field is skipped. Val turns an empty field, or one not starting with a digit,
        ' into 0, which never equals a candidate from the range.
        For i As Integer = 0 To Pole.Length - 1
            If i + 1 <> RadekMRS Mod 10 AndAlso Val(Pole(i).Text) = Kupon Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Copies the proposed number from Button2's caption into the target field, using the same
    ''' RadekMRS mapping and overwrite prompt as Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Select Case RadekMRS
            Case 1
                If Obsluha.TextBoxKupon1.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon1.Text = Button2.Text
                ' Focus moves to the filled field before the form closes.
                Obsluha.TextBoxKupon1.Focus()
                Me.Close()
            Case 2
                If Obsluha.TextBoxKupon2.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon2.Text = Button2.Text
                Me.Close()
            Case 3
                If Obsluha.TextBoxKupon3.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon3.Text = Button2.Text
                Me.Close()
            Case 4
                If Obsluha.TextBoxKupon4.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Obsluha.TextBoxKupon4.Text = Button2.Text
                Me.Close()

            Case 11
                If VydejHostovskePovolenky.TextBoxKupon1.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS - 10 & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                VydejHostovskePovolenky.TextBoxKupon1.Text = Button2.Text
                Me.Close()
            Case 12
                If VydejHostovskePovolenky.TextBoxKupon2.Text <> "" Then
                    If MsgBox("V kolonce číslo kuponu " & RadekMRS - 10 & ". povolenky je údaj. Mám ho přepsat?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                VydejHostovskePovolenky.TextBoxKupon2.Text = Button2.Text
                Me.Close()
        End Select
    End Sub
End Class
