''' <summary>
''' Turns the year, fish and optional district choices into a filtered, ordered query on the
''' extraordinary-catches table and a matching report caption, both kept in variables outside this
''' form. Continue rebuilds both from scratch on each click, and Cancel closes without touching
''' them. CisloSestavy then decides which form opens: 0 the catch list, 503 the print reports.
''' </summary>
Public Class FiltrMimoradnychUlovku

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Storno
        Me.Close()
    End Sub

    Private Sub FiltrMimoradnychUlovku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxRok.Text = "všechny"
        ComboBoxRyba.Text = "všechny"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Pokračuj
        SQLMimoradneUlovky = "SELECT * FROM MimoradneUlovky WHERE ID > 0"
        PopisSestavy = "Sestava: "
        If ComboBoxRok.Text <> "všechny" Then
            ' CInt keeps the year in the SQL text numeric.
            SQLMimoradneUlovky = SQLMimoradneUlovky & " AND YEAR(Datum) = " & CInt(ComboBoxRok.Text)
            PopisSestavy = PopisSestavy & "za období " & ComboBoxRok.Text & ", "
        End If
        If ComboBoxRyba.Text <> "všechny" Then
            ' Apostrophes are doubled so a name such as O'x stays one literal, 'O''x'.
            SQLMimoradneUlovky = SQLMimoradneUlovky & " AND Ryba = '" & Replace(ComboBoxRyba.Text, "'", "''") & "'"
            PopisSestavy = PopisSestavy & "druh ryby " & ComboBoxRyba.Text & ", "
        End If
        If CheckBox1.Checked Then
            Try
                ' Non-numeric district text throws here; the message shows and the form stays
                ' open.
                Dim MeziVysledek As Long = CInt(TextBox1.Text)
                SQLMimoradneUlovky = SQLMimoradneUlovky & " AND Revir = " & MeziVysledek
                PopisSestavy = PopisSestavy & "uloveno na revíru " & MeziVysledek
            Catch ex As Exception
                MsgBox("Chyba v údaji Číslo revíru!")
                Exit Sub
            End Try
        End If
        ' Ordering goes last because every WHERE condition must come before it.
        SQLMimoradneUlovky = SQLMimoradneUlovky & " ORDER BY Ryba, Hmotnost, Delka"
        Me.Close()
        If CisloSestavy = 0 Then MimoradneUlovky.Show()
        If CisloSestavy = 503 Then TiskoveSestavy.Show()
    End Sub
End Class
