Imports System.Data.OleDb

Partial Public Class HromadnyZaznamKontrolRS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the name of the ground whose number is in CisloRevirku and leaves it in Revirek.
    ''' The result passes through these shared fields, so the caller must read Revirek right after
    ''' the call, before another row's handler changes it.
    ''' </summary>
    Private Sub NactiRevir()

        Dim AccessConnection2 As New OleDbConnection
        Dim cmd2 As OleDbDataAdapter

        Dim AccessConnectionProvider2 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AccessConnectionDatabase2 As String = "Data Source = " & AdresaDatabaze


        ' Each lookup builds its own Jet connection from AdresaDatabaze. Fill opens it for the
        ' query and closes it again, so no connection stays open between keystrokes.
        AccessConnection2.ConnectionString = AccessConnectionProvider2 & AccessConnectionDatabase2
        ' The ground number goes into the query text without quotes, so Cislo is compared with it
        ' as a number and it must be all digits for the statement to run. Errors raised here reach
        ' the caller's Try.
        cmd2 = New OleDbDataAdapter("SELECT Nazev FROM CiselnikReviru WHERE Cislo = " & CisloRevirku, AccessConnection2)

        ' A new table is made on every call, so Rows.Count reflects only this query.
        Dim _table As New DataTable
        cmd2.Fill(_table)

        ' An unknown number is not treated as an error. The label then shows the text "není v
        ' záznamech" in place of a name.
        If _table.Rows.Count = 0 Then
            Revirek = "není v záznamech"
        Else
            ' If several rows share the number, only the first one returned is used.
            Revirek = _table.Rows(0).Item("Nazev")
        End If
    End Sub
    Private Sub TextBoxRevir1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir1.TextChanged
        ' Nothing is looked up until the trimmed text is exactly six characters long. Any other
        ' length blanks the label, so a name from an earlier number never stays beside a partial
        ' one.
        If Len(Trim(Me.TextBoxRevir1.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir1.Text, 1, 1)) = "4" Then
                TextBoxRevir1.Clear()
            End If
            ' Any failure while storing the number or querying the database clears both the field
            ' and the label. The row then never shows a name for text that could not be looked up.
            Try
                CisloRevirku = TextBoxRevir1.Text
                NactiRevir()
                LabelRevir1.Text = Revirek
                ' After a successful lookup, focus jumps to the inspector field of the same row,
                ' so typing the sixth character moves the user on without a key press.
                TextBoxClenRS1.Focus()
            Catch es As Exception
                ' Clearing the box raises TextChanged again with empty text, and that call takes
                ' the Else branch.
                TextBoxRevir1.Clear()
                LabelRevir1.Text = ""
            End Try
        Else
            LabelRevir1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Rows 2 to 10 follow the same rules as row 1, each with its own text box, label and inspector
    ''' field.
    ''' </summary>
    Private Sub TextBoxRevir2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir2.TextChanged
        If Len(Trim(Me.TextBoxRevir2.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir2.Text, 1, 1)) = "4" Then
                TextBoxRevir2.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir2.Text
                NactiRevir()
                LabelRevir2.Text = Revirek
                TextBoxClenRS2.Focus()
            Catch es As Exception
                TextBoxRevir2.Clear()
                LabelRevir2.Text = ""
            End Try
        Else
            LabelRevir2.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir3.TextChanged
        If Len(Trim(Me.TextBoxRevir3.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir3.Text, 1, 1)) = "4" Then
                TextBoxRevir3.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir3.Text
                NactiRevir()
                LabelRevir3.Text = Revirek
                TextBoxClenRS3.Focus()
            Catch es As Exception
                TextBoxRevir3.Clear()
                LabelRevir3.Text = ""
            End Try
        Else
            LabelRevir3.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir4.TextChanged
        If Len(Trim(Me.TextBoxRevir4.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir4.Text, 1, 1)) = "4" Then
                TextBoxRevir4.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir4.Text
                NactiRevir()
                LabelRevir4.Text = Revirek
                TextBoxClenRS4.Focus()
            Catch es As Exception
                TextBoxRevir4.Clear()
                LabelRevir4.Text = ""
            End Try
        Else
            LabelRevir4.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir5.TextChanged
        If Len(Trim(Me.TextBoxRevir5.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir5.Text, 1, 1)) = "4" Then
                TextBoxRevir5.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir5.Text
                NactiRevir()
                LabelRevir5.Text = Revirek
                TextBoxClenRS5.Focus()
            Catch es As Exception
                TextBoxRevir5.Clear()
                LabelRevir5.Text = ""
            End Try
        Else
            LabelRevir5.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir6.TextChanged
        If Len(Trim(Me.TextBoxRevir6.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir6.Text, 1, 1)) = "4" Then
                TextBoxRevir6.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir6.Text
                NactiRevir()
                LabelRevir6.Text = Revirek
                TextBoxClenRS6.Focus()
            Catch es As Exception
                TextBoxRevir6.Clear()
                LabelRevir6.Text = ""
            End Try
        Else
            LabelRevir6.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir7.TextChanged
        If Len(Trim(Me.TextBoxRevir7.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir7.Text, 1, 1)) = "4" Then
                TextBoxRevir7.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir7.Text
                NactiRevir()
                LabelRevir7.Text = Revirek
                TextBoxClenRS7.Focus()
            Catch es As Exception
                TextBoxRevir7.Clear()
                LabelRevir7.Text = ""
            End Try
        Else
            LabelRevir7.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir8.TextChanged
        If Len(Trim(Me.TextBoxRevir8.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir8.Text, 1, 1)) = "4" Then
                TextBoxRevir8.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir8.Text
                NactiRevir()
                LabelRevir8.Text = Revirek
                TextBoxClenRS8.Focus()
            Catch es As Exception
                TextBoxRevir8.Clear()
                LabelRevir8.Text = ""
            End Try
        Else
            LabelRevir8.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir9.TextChanged
        If Len(Trim(Me.TextBoxRevir9.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir9.Text, 1, 1)) = "4" Then
                TextBoxRevir9.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir9.Text
                NactiRevir()
                LabelRevir9.Text = Revirek
                TextBoxClenRS9.Focus()
            Catch es As Exception
                TextBoxRevir9.Clear()
                LabelRevir9.Text = ""
            End Try
        Else
            LabelRevir9.Text = ""
        End If
    End Sub
    Private Sub TextBoxRevir10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir10.TextChanged
        If Len(Trim(Me.TextBoxRevir10.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir10.Text, 1, 1)) = "4" Then
                TextBoxRevir10.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir10.Text
                NactiRevir()
                LabelRevir10.Text = Revirek
                TextBoxClenRS10.Focus()
            Catch es As Exception
                TextBoxRevir10.Clear()
                LabelRevir10.Text = ""
            End Try
        Else
            LabelRevir10.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Looks up the inspector numbered CisloRS in CiselnikRS and leaves the name in JmenoRS. It
    ''' follows the same shared-field rule, placeholder text and first-row choice as NactiRevir.
    ''' </summary>
    Private Sub NactiRS()

        Dim AccessConnection2 As New OleDbConnection
        Dim cmd2 As OleDbDataAdapter

        Dim AccessConnectionProvider2 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AccessConnectionDatabase2 As String = "Data Source = " & AdresaDatabaze

        AccessConnection2.ConnectionString = AccessConnectionProvider2 & AccessConnectionDatabase2
        ' CisloRS is placed unquoted into the query text, so the column is compared with it as a
        ' number.
        cmd2 = New OleDbDataAdapter("SELECT JmenoRS FROM CiselnikRS WHERE CisloRS = " & CisloRS, AccessConnection2)

        Dim _table As New DataTable
        cmd2.Fill(_table)

        If _table.Rows.Count = 0 Then
            JmenoRS = "není v záznamech"
        Else
            JmenoRS = _table.Rows(0).Item("JmenoRS")
        End If
    End Sub

    ''' <summary>
    ''' Unlike the ground field, this field has no length check. The lookup runs on every change, so
    ''' the label follows each keystroke and shows the placeholder while a number is still
    ''' incomplete.
    ''' </summary>
    Private Sub TextBoxClenRS1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS1.TextChanged
        Try
            ' Only storing the text is guarded. NactiRS below runs outside the Try, so a database
            ' error from it is not caught in this handler.
            CisloRS = TextBoxClenRS1.Text
        Catch es As Exception
            TextBoxClenRS1.Clear()
            LabelClenRS1.Text = ""
        End Try
        NactiRS()
        LabelClenRS1.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Rows 2 to 10 behave exactly like row 1, each with its own box and label.
    ''' </summary>
    Private Sub TextBoxClenRS2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS2.TextChanged
        Try
            CisloRS = TextBoxClenRS2.Text
        Catch es As Exception
            TextBoxClenRS2.Clear()
            LabelClenRS2.Text = ""
        End Try
        NactiRS()
        LabelClenRS2.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS3.TextChanged
        Try
            CisloRS = TextBoxClenRS3.Text
        Catch es As Exception
            TextBoxClenRS3.Clear()
            LabelClenRS3.Text = ""
        End Try
        NactiRS()
        LabelClenRS3.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS4.TextChanged
        Try
            CisloRS = TextBoxClenRS4.Text
        Catch es As Exception
            TextBoxClenRS4.Clear()
            LabelClenRS4.Text = ""
        End Try
        NactiRS()
        LabelClenRS4.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS5.TextChanged
        Try
            CisloRS = TextBoxClenRS5.Text
        Catch es As Exception
            TextBoxClenRS5.Clear()
            LabelClenRS5.Text = ""
        End Try
        NactiRS()
        LabelClenRS5.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS6.TextChanged
        Try
            CisloRS = TextBoxClenRS6.Text
        Catch es As Exception
            TextBoxClenRS6.Clear()
            LabelClenRS6.Text = ""
        End Try
        NactiRS()
        LabelClenRS6.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS7.TextChanged
        Try
            CisloRS = TextBoxClenRS7.Text
        Catch es As Exception
            TextBoxClenRS7.Clear()
            LabelClenRS7.Text = ""
        End Try
        NactiRS()
        LabelClenRS7.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS8.TextChanged
        Try
            CisloRS = TextBoxClenRS8.Text
        Catch es As Exception
            TextBoxClenRS8.Clear()
            LabelClenRS8.Text = ""
        End Try
        NactiRS()
        LabelClenRS8.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS9.TextChanged
        Try
            CisloRS = TextBoxClenRS9.Text
        Catch es As Exception
            TextBoxClenRS9.Clear()
            LabelClenRS9.Text = ""
        End Try
        NactiRS()
        LabelClenRS9.Text = JmenoRS
    End Sub
    Private Sub TextBoxClenRS10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS10.TextChanged
        Try
            CisloRS = TextBoxClenRS10.Text
        Catch es As Exception
            TextBoxClenRS10.Clear()
            LabelClenRS10.Text = ""
        End Try
        NactiRS()
        LabelClenRS10.Text = JmenoRS
    End Sub

    ''' <summary>
    ''' The fields form one chain running date, ground, inspector, row after row. Right moves
    ''' forward and Left moves back. Left on the first date keeps focus where it is, since nothing
    ''' comes before it.
    ''' </summary>
    Private Sub TextBoxDatum1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum1.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir1.Focus()
            ' SelectAll after Focus marks the whole value, so the next typed character replaces it
            ' instead of being added to it.
            TextBoxRevir1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum1.Focus()
            TextBoxDatum1.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Right from the ground goes to the inspector of the same row, and Left goes back to its date.
    ''' </summary>
    Private Sub TextBoxRevir1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir1.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS1.Focus()
            TextBoxClenRS1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum1.Focus()
            TextBoxDatum1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS1.KeyDown
        ' Enter or Right on an inspector field ends the row and moves to the next row's date.
        ' Enter has no effect on the date and ground fields.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum2.Focus()
            TextBoxDatum2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir1.Focus()
            TextBoxRevir1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum2.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir2.Focus()
            TextBoxRevir2.SelectAll()
        End If
        ' Left from a date goes back to the previous row's inspector field, which links the rows
        ' into one chain.
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS1.Focus()
            TextBoxClenRS1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir2.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS2.Focus()
            TextBoxClenRS2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum2.Focus()
            TextBoxDatum2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum3.Focus()
            TextBoxDatum3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir2.Focus()
            TextBoxRevir2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum3.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir3.Focus()
            TextBoxRevir3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS2.Focus()
            TextBoxClenRS2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir3.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS3.Focus()
            TextBoxClenRS3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum3.Focus()
            TextBoxDatum3.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum4.Focus()
            TextBoxDatum4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir3.Focus()
            TextBoxRevir3.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum4.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir4.Focus()
            TextBoxRevir4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS3.Focus()
            TextBoxClenRS3.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir4.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS4.Focus()
            TextBoxClenRS4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum4.Focus()
            TextBoxDatum4.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum5.Focus()
            TextBoxDatum5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir4.Focus()
            TextBoxRevir4.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum5.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir5.Focus()
            TextBoxRevir5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS4.Focus()
            TextBoxClenRS4.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir5.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS5.Focus()
            TextBoxClenRS5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum5.Focus()
            TextBoxDatum5.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum6.Focus()
            TextBoxDatum6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir5.Focus()
            TextBoxRevir5.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum6.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir6.Focus()
            TextBoxRevir6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS5.Focus()
            TextBoxClenRS5.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir6.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS6.Focus()
            TextBoxClenRS6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum6.Focus()
            TextBoxDatum6.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS6.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum7.Focus()
            TextBoxDatum7.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir6.Focus()
            TextBoxRevir6.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum7.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir7.Focus()
            TextBoxRevir7.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS6.Focus()
            TextBoxClenRS6.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir7.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS7.Focus()
            TextBoxClenRS7.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum7.Focus()
            TextBoxDatum7.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS7.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum8.Focus()
            TextBoxDatum8.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir7.Focus()
            TextBoxRevir7.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum8.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir8.Focus()
            TextBoxRevir8.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS7.Focus()
            TextBoxClenRS7.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir8.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS8.Focus()
            TextBoxClenRS8.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum8.Focus()
            TextBoxDatum8.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS8.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum9.Focus()
            TextBoxDatum9.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir8.Focus()
            TextBoxRevir8.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum9.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir9.Focus()
            TextBoxRevir9.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS8.Focus()
            TextBoxClenRS8.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir9.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS9.Focus()
            TextBoxClenRS9.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum9.Focus()
            TextBoxDatum9.SelectAll()
        End If
    End Sub

    Private Sub TextBoxClenRS9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS9.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum10.Focus()
            TextBoxDatum10.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir9.Focus()
            TextBoxRevir9.SelectAll()
        End If
    End Sub


End Class
