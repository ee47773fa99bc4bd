''' <summary>
''' Copies one year's per-member settings (group, membership state and work limitation columns) into
''' the following year's columns, for either the values on the KartyClenu form or, in bulk, every
''' row of the Cleni table whose membership state in year Letopocet matches the ticked states. Load
''' writes both years into the captions. Button1 checks the choices and takes one of two paths. On
''' the RadioButton1 path it copies combo box texts on KartyClenu and then calls
''' KartyClenu.UpdateDatabaseObsluha. On the RadioButton2 path it calls UpdateDatabaseObsluha first,
''' loads the matching rows over OLE DB, rewrites them and writes them back, then closes KartyClenu,
''' shows ZpracovaniDat and shows KartyClenu again.
''' </summary>
Public Class PrenosNastaveniClenu

    ''' <summary>
    ''' The + is evaluated before &amp;, so a numeric Letopocet of 2016 yields the caption "... z
    ''' roku 2016 do roku 2017 ...".
    ''' </summary>
    Private Sub PrenosNastaveniClenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.Label1.Text = "Přenos nastavení ročních údajů z roku " & Letopocet & " do roku " & Letopocet + 1 & " na kartách členů, kteří"

        Me.GroupBox1.Text = "mají v roce " & Letopocet & " nastaven stav členství"


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' CheckBox10, CheckBox11 and CheckBox12 select the Skupina, StavClenstvi and
        ' BrigadniOmezeni columns respectively. With none of them ticked there would be nothing to
        ' copy, so the handler stops here.
        If Me.CheckBox10.Checked = False And Me.CheckBox11.Checked = False And Me.CheckBox12.Checked = False Then
            MsgBox("Je třeba zvolit alespoň jednu skupinu dat pro přenos!")
            Exit Sub
        End If

        ' This path touches only the combo boxes already on KartyClenu, not the database rows
        ' directly.
        If Me.RadioButton1.Checked Then

            If Me.CheckBox10.Checked Then

                ' Each case copies the year-Letopocet box into the next year's box, e.g. Letopocet
                ' 2017 copies Skupina2017ComboBox into Skupina2018ComboBox. A Letopocet outside
                ' 2014–2020 matches no case and copies nothing, yet the call and "Hotovo!" below
                ' still run.
                Select Case Letopocet
                    Case 2014 : KartyClenu.Skupina2015ComboBox.Text = KartyClenu.Skupina2014ComboBox.Text
                    Case 2015 : KartyClenu.Skupina2016ComboBox.Text = KartyClenu.Skupina2015ComboBox.Text
                    Case 2016 : KartyClenu.Skupina2017ComboBox.Text = KartyClenu.Skupina2016ComboBox.Text
                    Case 2017 : KartyClenu.Skupina2018ComboBox.Text = KartyClenu.Skupina2017ComboBox.Text
                    Case 2018 : KartyClenu.Skupina2019ComboBox.Text = KartyClenu.Skupina2018ComboBox.Text
                    Case 2019 : KartyClenu.Skupina2020ComboBox.Text = KartyClenu.Skupina2019ComboBox.Text
                    ' Each ticked group has its own Case 2020, so with all three groups ticked
                    ' this message appears three times.
                    Case 2020 : MsgBox("Do roku 2021 již nelze přenést data!")
                End Select
            End If


            If Me.CheckBox11.Checked Then
                Select Case Letopocet

                    Case 2014 : KartyClenu.StavClenstvi2015ComboBox.Text = KartyClenu.StavClenstvi2014ComboBox.Text
                    Case 2015 : KartyClenu.StavClenstvi2016ComboBox.Text = KartyClenu.StavClenstvi2015ComboBox.Text
                    Case 2016 : KartyClenu.StavClenstvi2017ComboBox.Text = KartyClenu.StavClenstvi2016ComboBox.Text
                    Case 2017 : KartyClenu.StavClenstvi2018ComboBox.Text = KartyClenu.StavClenstvi2017ComboBox.Text
                    Case 2018 : KartyClenu.StavClenstvi2019ComboBox.Text = KartyClenu.StavClenstvi2018ComboBox.Text
                    Case 2019 : KartyClenu.StavClenstvi2020ComboBox.Text = KartyClenu.StavClenstvi2019ComboBox.Text
                    Case 2020 : MsgBox("Do roku 2021 již nelze přenést data!")
                End Select
            End If


            If Me.CheckBox12.Checked Then
                Select Case Letopocet
                    Case 2014 : KartyClenu.BrigadniOmezeni2015ComboBox.Text = KartyClenu.BrigadniOmezeni2014ComboBox.Text
                    Case 2015 : KartyClenu.BrigadniOmezeni2016ComboBox.Text = KartyClenu.BrigadniOmezeni2015ComboBox.Text
                    Case 2016 : KartyClenu.BrigadniOmezeni2017ComboBox.Text = KartyClenu.BrigadniOmezeni2016ComboBox.Text
                    Case 2017 : KartyClenu.BrigadniOmezeni2018ComboBox.Text = KartyClenu.BrigadniOmezeni2017ComboBox.Text
                    Case 2018 : KartyClenu.BrigadniOmezeni2019ComboBox.Text = KartyClenu.BrigadniOmezeni2018ComboBox.Text
                    Case 2019 : KartyClenu.BrigadniOmezeni2020ComboBox.Text = KartyClenu.BrigadniOmezeni2019ComboBox.Text
                    Case 2020 : MsgBox("Do roku 2021 již nelze přenést data!")
                End Select
            End If

            ' Runs once, after every selected group has been copied, so it sees all changed texts
            ' together.
            KartyClenu.UpdateDatabaseObsluha()
            MsgBox("Hotovo!")
            Close()



        End If


        If Me.RadioButton2.Checked Then

            ' CheckBox1 to CheckBox6 choose the membership states to filter on. With none ticked
            ' the WHERE clause would end up as an empty "()", so the handler exits first.
            If Me.CheckBox1.Checked = False And Me.CheckBox2.Checked = False And Me.CheckBox3.Checked = False And
                Me.CheckBox4.Checked = False And Me.CheckBox5.Checked = False And Me.CheckBox6.Checked = False Then
                MsgBox("Je třeba zvolit alespoň jeden stav členství pro přenos dat!")
                Exit Sub

            End If


            ' This is called before the table is read below, so KartyClenu handles its current
            ' card ahead of the bulk load and the Update.
            KartyClenu.UpdateDatabaseObsluha()

            Dim OleDbConnection As New OleDb.OleDbConnection

            Dim ConnectionString As String
            ' This uses the Jet 4.0 OLE DB provider, with the database file given by
            ' AdresaDatabaze.
            ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
            ConnectionString = ConnectionString & "Data Source = " & AdresaDatabaze
            OleDbConnection.ConnectionString = ConnectionString


            ' The parenthesis opened here is closed when the state conditions are appended further
            ' down.
            Dim Dotaz As String = "SELECT * FROM Cleni WHERE ("
            Dim DotazStavy As String = ""


            If CheckBox1.Checked Then

                ' The OR is added only once a condition already exists. For example, CheckBox2 and
                ' CheckBox5 with Letopocet 2016 give "StavClenstvi2016 = 'Člen' OR
                ' StavClenstvi2016 = 'Ukončeno'".
                If DotazStavy <> "" Then DotazStavy &= " OR "
                DotazStavy &= "StavClenstvi" & Letopocet & " = 'Čestné'"

            End If

            If CheckBox2.Checked Then

                If DotazStavy <> "" Then DotazStavy &= " OR "
                DotazStavy &= "StavClenstvi" & Letopocet & " = 'Člen'"

            End If

            If CheckBox3.Checked Then

                If DotazStavy <> "" Then DotazStavy &= " OR "
                DotazStavy &= "StavClenstvi" & Letopocet & " = 'Přestoupil'"

            End If

            If CheckBox4.Checked Then

                If DotazStavy <> "" Then DotazStavy &= " OR "
                DotazStavy &= "StavClenstvi" & Letopocet & " = 'Přispívá'"

            End If

            If CheckBox5.Checked Then

                If DotazStavy <> "" Then DotazStavy &= " OR "
                DotazStavy &= "StavClenstvi" & Letopocet & " = 'Ukončeno'"

            End If

            If CheckBox6.Checked Then

                If DotazStavy <> "" Then DotazStavy &= " OR "
                DotazStavy &= "StavClenstvi" & Letopocet & " = 'Vyloučen'"

            End If

            ' The finished query has the form "SELECT * FROM Cleni WHERE (StavClenstvi2016 =
            ' 'Člen' OR StavClenstvi2016 = 'Ukončeno')".
            Dotaz &= DotazStavy & ")"


            Dim OleDbDataAdapter As New OleDb.OleDbDataAdapter(Dotaz, OleDbConnection)
            Dim DataSet As New DataSet
            ' Fill opens and closes the connection by itself and puts the matching rows into a
            ' table named "Cleni".
            OleDbDataAdapter.Fill(DataSet, "Cleni")
            ' The command builder derives the UPDATE command that the adapter's Update later uses
            ' from this SELECT. It needs the query to return a primary key or unique column to do
            ' so.
            Dim OleDbCommandBuilder As New OleDb.OleDbCommandBuilder(OleDbDataAdapter)


            ProgressBar1.Visible = True
            ' The loop sets Value from 0 to Count−1, so the bar stays one step short until it is
            ' filled after the save. With zero rows the loop body never runs.
            ProgressBar1.Maximum = DataSet.Tables.Item("Cleni").Rows.Count

            For i As Long = 0 To DataSet.Tables.Item("Cleni").Rows.Count - 1


                ' i is a Long but both the bar and the row indexer need an Integer, hence each
                ' CInt.
                ProgressBar1.Value = CInt(i)
                ProgressBar1.Refresh()


                ' This is the same year-to-next-year mapping as the single-card path, applied to
                ' every loaded row. There is no 2020 case here, so for Letopocet 2020 or any year
                ' outside 2014–2019 the rows are left unchanged.
                Select Case Letopocet

                    ' The source value is copied as it stands, including a DBNull, which then
                    ' overwrites the next year's column.
                    Case 2014 : If CheckBox10.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2015") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2014")
                        If CheckBox11.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2015") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2014")
                        If CheckBox12.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2015") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2014")

                    Case 2015 : If CheckBox10.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2016") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2015")
                        If CheckBox11.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2016") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2015")
                        If CheckBox12.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2016") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2015")

                    Case 2016 : If CheckBox10.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2017") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2016")
                        If CheckBox11.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2017") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2016")
                        If CheckBox12.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2017") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2016")

                    Case 2017 : If CheckBox10.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2018") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2017")
                        If CheckBox11.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2018") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2017")
                        If CheckBox12.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2018") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2017")

                    Case 2018 : If CheckBox10.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2019") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2018")
                        If CheckBox11.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2019") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2018")
                        If CheckBox12.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2019") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2018")

                    Case 2019 : If CheckBox10.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2020") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("Skupina2019")
                        If CheckBox11.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2020") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("StavClenstvi2019")
                        If CheckBox12.Checked Then DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2020") = DataSet.Tables.Item("Cleni").Rows(CInt(i)).Item("BrigadniOmezeni2019")


                End Select
            Next

            Try
                ' Update sends only the rows whose values were changed in the loop. On failure a
                ' message is shown, but execution still continues to "Hotovo!" and the form
                ' reshuffle.
                OleDbDataAdapter.Update(DataSet, "Cleni")
            Catch ex As Exception
                MsgBox("Nepodařilo se uložit změny!")
            End Try


            ProgressBar1.Value = ProgressBar1.Maximum
            ProgressBar1.Refresh()
            MsgBox("Hotovo!")
            ' KartyClenu is closed first and shown again only after ZpracovaniDat is shown and
            ' DoEvents has processed pending window messages.
            KartyClenu.Close()
            Close()
            ZpracovaniDat.Show()
            Application.DoEvents()

            KartyClenu.Show()


        End If


    End Sub
End Class
