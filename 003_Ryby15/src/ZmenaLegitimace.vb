' Lets the user pick a member from a grid, type a new membership card number, and move every
' record tied to the member's current number over to the new one. Load fills the typed member
' table for the grid. A grid click or the search button then writes the chosen member's current
' number into LabelPuvodniCislo, and Button1 later reads that label as the old number, so one of
' those steps must run before the swap. Button1 checks the new number, asks twice for confirmation
' and makes sure no other member already has the number. It then walks the yearly permit, work,
' catch and payment tables and the note, disciplinary and award tables, rewrites the member card,
' and renames the member's photo file. Each table is loaded, edited in memory and written back
' through its own adapter, so a failure in one table is reported and the remaining tables are
' still processed.
Imports System.Data.OleDb

Public Class ZmenaLegitimace

    ''' <summary>
    ''' Closes the form without reading or writing any data.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Carries out the number swap. Every write uses the same steps. A SELECT * filtered by the old
    ''' number fills a fresh DataSet, and a loop edits the loaded rows in memory. An
    ''' OleDbCommandBuilder attached to that adapter supplies the UPDATE statement, and Update sends
    ''' the changed rows back. The tables are handled one after another with no shared transaction,
    ''' so rows already written stay written if a later table fails.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i As Long
        ' One command builder for each table touched below, 32 in all. A builder must be created
        ' on an adapter before that adapter's Update is called, because the builder generates the
        ' UPDATE statement from the adapter's SELECT.
        Dim cmd1 As OleDbCommandBuilder
        Dim cmd2 As OleDbCommandBuilder
        Dim cmd3 As OleDbCommandBuilder
        Dim cmd4 As OleDbCommandBuilder
        Dim cmd5 As OleDbCommandBuilder
        Dim cmd6 As OleDbCommandBuilder
        Dim cmd7 As OleDbCommandBuilder
        Dim cmd8 As OleDbCommandBuilder
        Dim cmd9 As OleDbCommandBuilder
        Dim cmd10 As OleDbCommandBuilder
        Dim cmd11 As OleDbCommandBuilder
        Dim cmd12 As OleDbCommandBuilder
        Dim cmd13 As OleDbCommandBuilder
        Dim cmd14 As OleDbCommandBuilder
        Dim cmd15 As OleDbCommandBuilder
        Dim cmd16 As OleDbCommandBuilder
        Dim cmd17 As OleDbCommandBuilder
        Dim cmd18 As OleDbCommandBuilder
        Dim cmd19 As OleDbCommandBuilder
        Dim cmd20 As OleDbCommandBuilder
        Dim cmd21 As OleDbCommandBuilder
        Dim cmd22 As OleDbCommandBuilder
        Dim cmd23 As OleDbCommandBuilder
        Dim cmd24 As OleDbCommandBuilder
        Dim cmd25 As OleDbCommandBuilder
        Dim cmd26 As OleDbCommandBuilder
        Dim cmd27 As OleDbCommandBuilder
        Dim cmd28 As OleDbCommandBuilder
        Dim cmd29 As OleDbCommandBuilder
        Dim cmd30 As OleDbCommandBuilder
        Dim cmd31 As OleDbCommandBuilder
        Dim cmd32 As OleDbCommandBuilder

        Dim connection As OleDbConnection
        Dim dataadapter As OleDbDataAdapter
        Dim querystring As String
        Dim prvnizadavka As String
        Dim druhazadavka As String
        Dim dataset As DataSet
        ' NovaLeg holds the number typed into TextBox1. PuvodniLeg holds the member's current
        ' number, taken from LabelPuvodniCislo.
        Dim NovaLeg As Long
        Dim PuvodniLeg As Long

        Try
            ' The text is parsed into a Long as a whole number. Text that is not a whole
            ' number throws an exception and lands in the catch below. MaxLength 9 on the text box
            ' keeps the value well within Long.
            NovaLeg = Long.Parse(TextBox1.Text)
            ' Zero and negative values parse without error but are refused here. For example, "-5"
            ' gives -5 and "0" gives 0, and both end the handler with the positive-number message
            ' before anything is read.
            If NovaLeg <= 0 Then
                MsgBox("Číslo legitimace musí být celé kladné číslo!")
                Exit Sub
            End If
        Catch ex As Exception
            ' Reached for any text Long.Parse rejects, such as "12a" or an empty box. The handler
            ' ends with nothing read or written.
            MsgBox("Číslo legitimace může obsahovat pouze číslice!")
            Exit Sub
        End Try


        ' Two separate Yes/No prompts. Answering No to either one ends the handler before any
        ' database access, so no table is touched.
        If MsgBox("Chystáte se provést výměnu legitimace číslo " & LabelPuvodniCislo.Text & " za nové číslo " & NovaLeg & ". Opravdu vyměnit?", vbYesNo) = vbNo Then Exit Sub
        If MsgBox("Poslední varování před výměnou legitimace člena! Opravdu vyměnit?", vbYesNo) = vbNo Then Exit Sub

        ' The label must hold a whole number by this point. A grid click or a successful search
        ' sets it. CLng turns that text into the old number used in every filter below.
        PuvodniLeg = CLng(LabelPuvodniCislo.Text)

        ' Only the connection string is set here. Fill and Update open a closed connection
        ' themselves and close it again when they finish, so the handler never calls Open or
        ' Close.
        connection = New OleDbConnection
        ' The Jet 4.0 OLE DB provider is pointed at the database file path held in AdresaDatabaze.
        ' The same path later gives the photo folder.
        prvnizadavka = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        druhazadavka = "Data Source = " & AdresaDatabaze
        connection.ConnectionString = prvnizadavka & druhazadavka

        ' The new number must not already be on another member's card.
        dataadapter = New OleDbDataAdapter("SELECT ID FROM Cleni WHERE Legitimace = ?", connection)
        ' OleDb binds parameters by position, so this single value fills the one ? in the query.
        ' The name passed here is not what matches it.
        dataadapter.SelectCommand.Parameters.AddWithValue("Legitimace", NovaLeg)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Cleni")
        ' This check blocks only a number that differs from the old one. Suppose the old number is
        ' 1234 and the user enters 1234 again. The query finds the member's own row, the check
        ' lets it through, and the later updates write the same values back.
        If NovaLeg <> PuvodniLeg And dataset.Tables("Cleni").Rows.Count > 0 Then
            MsgBox("Číslo legitimace " & NovaLeg & " již má jiný člen!")
            Exit Sub
        End If

        ' Permit tables carry the member's number in two columns, Legitimace and IDClena, and the
        ' loop below moves both to the new number. PuvodniLeg is a Long, so concatenating it gives
        ' a plain numeric literal in the WHERE clause.
        querystring = "SELECT * FROM Povolenky2014 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Povolenky2014")
        ' If no row matches, Count - 1 is -1 and the loop body never runs. Update then has no
        ' changed rows to send.
        For i = 0 To dataset.Tables("Povolenky2014").Rows.Count - 1
            dataset.Tables("Povolenky2014").Rows(i).Item("Legitimace") = NovaLeg
            dataset.Tables("Povolenky2014").Rows(i).Item("IDClena") = NovaLeg
        Next
        ' The builder derives the UPDATE from SELECT *. That requires the query result to include
        ' a primary key or unique column. Without one, Update throws and the message in the Catch
        ' is shown.
        cmd1 = New OleDbCommandBuilder(dataadapter)
        Try
            ' Only rows whose values changed are sent. On failure, the message shows the full
            ' exception text, and the handler goes on to the next table.
            dataadapter.Update(dataset, "Povolenky2014")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísel legitimací v záznamech brigád za rok 2014!" & Chr(13) & ex.ToString)
        End Try

        ' The permit tables for 2015 through 2020 repeat the 2014 steps exactly, each with its own
        ' adapter, DataSet and builder.
        querystring = "SELECT * FROM Povolenky2015 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Povolenky2015")
        For i = 0 To dataset.Tables("Povolenky2015").Rows.Count - 1
            dataset.Tables("Povolenky2015").Rows(i).Item("Legitimace") = NovaLeg
            dataset.Tables("Povolenky2015").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd2 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Povolenky2015")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísel legitimací v záznamech brigád za rok 2015!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Povolenky2016 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Povolenky2016")
        For i = 0 To dataset.Tables("Povolenky2016").Rows.Count - 1
            dataset.Tables("Povolenky2016").Rows(i).Item("Legitimace") = NovaLeg
            dataset.Tables("Povolenky2016").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd3 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Povolenky2016")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísel legitimací v záznamech brigád za rok 2016!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Povolenky2017 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Povolenky2017")
        For i = 0 To dataset.Tables("Povolenky2017").Rows.Count - 1
            dataset.Tables("Povolenky2017").Rows(i).Item("Legitimace") = NovaLeg
            dataset.Tables("Povolenky2017").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd4 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Povolenky2017")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísel legitimací v záznamech brigád za rok 2017!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Povolenky2018 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Povolenky2018")
        For i = 0 To dataset.Tables("Povolenky2018").Rows.Count - 1
            dataset.Tables("Povolenky2018").Rows(i).Item("Legitimace") = NovaLeg
            dataset.Tables("Povolenky2018").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd5 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Povolenky2018")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísel legitimací v záznamech brigád za rok 2018!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Povolenky2019 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Povolenky2019")
        For i = 0 To dataset.Tables("Povolenky2019").Rows.Count - 1
            dataset.Tables("Povolenky2019").Rows(i).Item("Legitimace") = NovaLeg
            dataset.Tables("Povolenky2019").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd6 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Povolenky2019")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísel legitimací v záznamech brigád za rok 2019!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Povolenky2020 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Povolenky2020")
        For i = 0 To dataset.Tables("Povolenky2020").Rows.Count - 1
            dataset.Tables("Povolenky2020").Rows(i).Item("Legitimace") = NovaLeg
            dataset.Tables("Povolenky2020").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd7 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Povolenky2020")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísel legitimací v záznamech brigád za rok 2020!" & Chr(13) & ex.ToString)
        End Try

        ' Work records for 2014 to 2020 hold the member's number only in IDClena, so only that
        ' column is changed in each yearly table.
        querystring = "SELECT * FROM Brigady2014 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Brigady2014")
        For i = 0 To dataset.Tables("Brigady2014").Rows.Count - 1
            ' Each matching row gets the new number. For example, three work entries filed under
            ' 1234 all become 5678 when the new number is 5678.
            dataset.Tables("Brigady2014").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd8 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Brigady2014")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů brigád za rok 2014!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Brigady2015 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Brigady2015")
        For i = 0 To dataset.Tables("Brigady2015").Rows.Count - 1
            dataset.Tables("Brigady2015").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd9 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Brigady2015")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů brigád za rok 2015!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Brigady2016 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Brigady2016")
        For i = 0 To dataset.Tables("Brigady2016").Rows.Count - 1
            dataset.Tables("Brigady2016").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd10 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Brigady2016")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů brigád za rok 2016!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Brigady2017 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Brigady2017")
        For i = 0 To dataset.Tables("Brigady2017").Rows.Count - 1
            dataset.Tables("Brigady2017").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd11 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Brigady2017")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů brigád za rok 2017!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Brigady2018 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Brigady2018")
        For i = 0 To dataset.Tables("Brigady2018").Rows.Count - 1
            dataset.Tables("Brigady2018").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd12 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Brigady2018")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů brigád za rok 2018!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Brigady2019 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Brigady2019")
        For i = 0 To dataset.Tables("Brigady2019").Rows.Count - 1
            dataset.Tables("Brigady2019").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd13 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Brigady2019")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů brigád za rok 2019!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Brigady2020 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Brigady2020")
        For i = 0 To dataset.Tables("Brigady2020").Rows.Count - 1
            dataset.Tables("Brigady2020").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd14 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Brigady2020")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů brigád za rok 2020!" & Chr(13) & ex.ToString)
        End Try

        ' Catch records for each year follow the same single-column pattern. They are matched and
        ' rewritten through IDClena.
        querystring = "SELECT * FROM Ulovky2014 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Ulovky2014")
        For i = 0 To dataset.Tables("Ulovky2014").Rows.Count - 1
            dataset.Tables("Ulovky2014").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd15 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Ulovky2014")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů úlovků za rok 2014!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Ulovky2015 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Ulovky2015")
        For i = 0 To dataset.Tables("Ulovky2015").Rows.Count - 1
            dataset.Tables("Ulovky2015").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd16 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Ulovky2015")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů úlovků za rok 2015!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Ulovky2016 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Ulovky2016")
        For i = 0 To dataset.Tables("Ulovky2016").Rows.Count - 1
            dataset.Tables("Ulovky2016").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd17 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Ulovky2016")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů úlovků za rok 2016!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Ulovky2017 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Ulovky2017")
        For i = 0 To dataset.Tables("Ulovky2017").Rows.Count - 1
            dataset.Tables("Ulovky2017").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd18 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Ulovky2017")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů úlovků za rok 2017!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Ulovky2018 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Ulovky2018")
        For i = 0 To dataset.Tables("Ulovky2018").Rows.Count - 1
            dataset.Tables("Ulovky2018").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd19 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Ulovky2018")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů úlovků za rok 2018!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Ulovky2019 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Ulovky2019")
        For i = 0 To dataset.Tables("Ulovky2019").Rows.Count - 1
            dataset.Tables("Ulovky2019").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd20 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Ulovky2019")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů úlovků za rok 2019!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Ulovky2020 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Ulovky2020")
        For i = 0 To dataset.Tables("Ulovky2020").Rows.Count - 1
            dataset.Tables("Ulovky2020").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd21 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Ulovky2020")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů úlovků za rok 2020!" & Chr(13) & ex.ToString)
        End Try

        ' Payment records for each year are also keyed only by IDClena. They are rewritten the
        ' same way, one year at a time.
        querystring = "SELECT * FROM Platby2014 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Platby2014")
        For i = 0 To dataset.Tables("Platby2014").Rows.Count - 1
            dataset.Tables("Platby2014").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd22 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Platby2014")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů plateb za rok 2014!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Platby2015 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Platby2015")
        For i = 0 To dataset.Tables("Platby2015").Rows.Count - 1
            dataset.Tables("Platby2015").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd23 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Platby2015")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů plateb za rok 2015!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Platby2016 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Platby2016")
        For i = 0 To dataset.Tables("Platby2016").Rows.Count - 1
            dataset.Tables("Platby2016").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd24 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Platby2016")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů plateb za rok 2016!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Platby2017 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Platby2017")
        For i = 0 To dataset.Tables("Platby2017").Rows.Count - 1
            dataset.Tables("Platby2017").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd25 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Platby2017")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů plateb za rok 2017!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Platby2018 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Platby2018")
        For i = 0 To dataset.Tables("Platby2018").Rows.Count - 1
            dataset.Tables("Platby2018").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd26 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Platby2018")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů plateb za rok 2018!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Platby2019 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Platby2019")
        For i = 0 To dataset.Tables("Platby2019").Rows.Count - 1
            dataset.Tables("Platby2019").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd27 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Platby2019")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů plateb za rok 2019!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Platby2020 WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Platby2020")
        For i = 0 To dataset.Tables("Platby2020").Rows.Count - 1
            dataset.Tables("Platby2020").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd28 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Platby2020")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů plateb za rok 2020!" & Chr(13) & ex.ToString)
        End Try

        ' Notes, disciplinary measures and awards are single tables with no year in their names.
        ' Each one is moved by IDClena with the same load-edit-update steps.
        querystring = "SELECT * FROM Poznamky WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Poznamky")
        For i = 0 To dataset.Tables("Poznamky").Rows.Count - 1
            dataset.Tables("Poznamky").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd29 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Poznamky")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů poznámek k záznamům členů za rok 2014!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM KarnaOpatreni WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "KarnaOpatreni")
        For i = 0 To dataset.Tables("KarnaOpatreni").Rows.Count - 1
            dataset.Tables("KarnaOpatreni").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd30 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "KarnaOpatreni")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů kárných opatření k záznamům členů za rok 2014!" & Chr(13) & ex.ToString)
        End Try

        querystring = "SELECT * FROM Vyznamenani WHERE IDClena = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Vyznamenani")
        For i = 0 To dataset.Tables("Vyznamenani").Rows.Count - 1
            dataset.Tables("Vyznamenani").Rows(i).Item("IDClena") = NovaLeg
        Next
        cmd31 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Vyznamenani")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu identifikací záznamů vyznamenání opatření k záznamům členů za rok 2014!" & Chr(13) & ex.ToString)
        End Try

        ' The member card itself is found by Legitimace rather than IDClena. It is updated last,
        ' after all the tables that refer to the old number.
        querystring = "SELECT * FROM Cleni WHERE Legitimace = " & PuvodniLeg
        dataadapter = New OleDbDataAdapter(querystring, connection)
        dataset = New DataSet
        dataadapter.Fill(dataset, "Cleni")
        ' Only the first returned row is changed, and the code expects at least one row. The old
        ' number came from the grid, which is filled from this same table.
        dataset.Tables("Cleni").Rows(0).Item("Legitimace") = NovaLeg
        cmd32 = New OleDbCommandBuilder(dataadapter)
        Try
            dataadapter.Update(dataset, "Cleni")
        Catch ex As Exception
            MsgBox("Nepodařilo se provést změnu čísla legitimace na kartě člena!" & Chr(13) & ex.ToString)
        End Try

        Try
            ' The folder is AdresaDatabaze with its last 10 characters dropped, plus "Foto\". For
            ' example, "D:\Ryby\abcdef.mdb" becomes "D:\Ryby\Foto\", and card 1234 gives
            ' "D:\Ryby\Foto\1234.jpg". Both file names use the parsed numbers, as the card reads
            ' the photo by the stored number. An unchanged number keeps its photo as it is.
            If NovaLeg = PuvodniLeg Then Exit Try
            ' The photo is copied to the new name first, and the old file is deleted only
            ' afterwards, so the old photo goes away only once the copy exists. If there is no
            ' photo under the old number, FileCopy throws, the empty Catch skips both steps, and
            ' no message appears.
            FileCopy(Mid(AdresaDatabaze, 1, Len(AdresaDatabaze) - 10) & "Foto" & "\" & PuvodniLeg & ".jpg", Mid(AdresaDatabaze, 1, Len(AdresaDatabaze) - 10) & "Foto" & "\" & NovaLeg & ".jpg")
            Kill(Mid(AdresaDatabaze, 1, Len(AdresaDatabaze) - 10) & "Foto" & "\" & PuvodniLeg & ".jpg")
        Catch ex As Exception

        End Try

        ' This message appears whenever the handler gets this far, even if one or more table
        ' updates showed an error above. The form then closes.
        MsgBox("Hotovo!")
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs when the form opens and loads members into the typed KartyClenuDataSet.Cleni table. The
    ''' rows are sorted by surname, then first name, then birth date, so members with the same name
    ''' appear in birth order.
    ''' </summary>
    Private Sub ZmenaLegitimace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim connection As OleDbConnection
        Dim dataadapter As OleDbDataAdapter
        Dim prvnizadavka As String
        Dim druhazadavka As String

        connection = New OleDbConnection
        prvnizadavka = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        druhazadavka = "Data Source = " & AdresaDatabaze
        connection.ConnectionString = prvnizadavka & druhazadavka

        Try
            ' Only the listed columns are requested from Cleni. If the query or the fill fails,
            ' the user sees a message and the form stays open.
            dataadapter = New OleDbDataAdapter("SELECT ID, Legitimace, TitulPred, Jmeno, Prijmeni, TitulZa, DatumNarozeni FROM Cleni ORDER BY Prijmeni, Jmeno, DatumNarozeni", connection)
            dataadapter.Fill(Me.KartyClenuDataSet.Cleni)
        Catch ex As Exception
            MsgBox("Nepodařilo se načíst členy!")
        End Try

    End Sub

    ''' <summary>
    ''' Any click on cell content copies the first cell of the current row into LabelPuvodniCislo,
    ''' whichever column was clicked. The grid's first column must therefore hold the card number,
    ''' because Button1 matches that value against Cleni.Legitimace.
    ''' </summary>
    Private Sub CleniDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CleniDataGridView.CellContentClick
        LabelPuvodniCislo.Text = CleniDataGridView.Rows(CleniDataGridView.CurrentRow.Index).Cells(0).Value

    End Sub


    ''' <summary>
    ''' Searches the grid for a row whose first cell equals the number typed into TextBoxHledej. On
    ''' a match it selects that row, scrolls to it, and sets the old number. Without a match, the
    ''' selection and the label stay as they were.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim i As Long
        Dim nalezeno As Integer
        ' Assigning Nothing to an Integer sets it to 0, which means no match. The loop sets it to
        ' 1 when a row matches.
        nalezeno = Nothing
        For i = 0 To CleniDataGridView.Rows.Count - 1
            ' Passing Nothing as the output argument only tests whether the text parses, and the
            ' parsed value is thrown away. The test sits inside the loop, so it runs for every
            ' row. Text that does not parse never reaches the comparison with the cell.
            If Long.TryParse(TextBoxHledej.Text, Nothing) AndAlso TextBoxHledej.Text = CleniDataGridView.Rows(i).Cells(0).Value Then
                nalezeno = 1
                ' Leaving the loop early keeps i at the matching row index, which the block below
                ' uses. Without a match, i ends one past the last row, but it is never used
                ' because nalezeno stays 0.
                Exit For
            End If
        Next

        If nalezeno = 1 Then
            Me.CleniDataGridView.ClearSelection()
            ' The previous selection is cleared first, so only the found row ends up selected.
            Me.CleniDataGridView.Rows(i).Selected = True
            ' Makes row i the first displayed row. For example, a match at index 57 in a long list
            ' scrolls up into view without manual scrolling.
            CleniDataGridView.FirstDisplayedScrollingRowIndex = i
            ' The typed text, not the cell value, becomes the old number. It already passed
            ' TryParse, so CLng in Button1 can convert it.
            LabelPuvodniCislo.Text = TextBoxHledej.Text
        End If

    End Sub
End Class
