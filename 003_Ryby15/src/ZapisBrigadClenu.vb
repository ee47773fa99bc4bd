''' <summary>
''' A Windows form for recording members' work-brigade hours in the year table for Letopocet. On
''' load it fills three lookup combo boxes (place, work type and checker) from code-list tables.
''' Typing a legitimation number looks up the member and shows their name, or "nenalezeno", in
''' lblJmenoClena. The save button checks that label and the inputs, then appends a row to Brigady
''' plus the year. It also keeps a session log in TextBoxKontrola, which is used to refuse an
''' identical entry saved again in the same session.
''' </summary>
Public Class ZapisBrigadClenu

    Private Sub ZapisBrigadClenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Zápis odpracovaných brigád členů za rok " & Letopocet
        lblZaRok.Text = "za rok " & Letopocet

        ' The connection is never opened explicitly, because each Fill opens and closes a closed
        ' connection itself.
        Dim Spojeni As New System.Data.OleDb.OleDbConnection
        Dim Hlavicka As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim Telo As String = "Data Source = " & AdresaDatabaze
        Spojeni.ConnectionString = Hlavicka & Telo

        Dim Prikaz As String
        Dim prepazka As System.Data.OleDb.OleDbDataAdapter


        Dim DataPrepa As System.Data.DataTable

        Prikaz = "SELECT MistoPrace FROM CiselnikMistoPrace"
        prepazka = New System.Data.OleDb.OleDbDataAdapter(Prikaz, Spojeni)
        DataPrepa = New System.Data.DataTable
        prepazka.Fill(DataPrepa)
        MistoComboBox.Items.Clear()
        Dim i As Long
        ' The Long index i is reused for all three loops, and each loop adds the raw cell values
        ' in the order the query returns them.
        For i = 0 To DataPrepa.Rows.Count - 1 Step 1
            MistoComboBox.Items.Add(DataPrepa.Rows(i).Item("MistoPrace"))
        Next

        Dim KontrPrepazka As System.Data.OleDb.OleDbDataAdapter
        Dim DataKontr As System.Data.DataTable
        Prikaz = "SELECT Kontroloval FROM CiselnikKontroloval"
        KontrPrepazka = New System.Data.OleDb.OleDbDataAdapter(Prikaz, Spojeni)
        DataKontr = New System.Data.DataTable
        KontrPrepazka.Fill(DataKontr)
        KontrolovalComboBox.Items.Clear()

        For i = 0 To DataKontr.Rows.Count - 1 Step 1
            KontrolovalComboBox.Items.Add(DataKontr.Rows(i).Item("Kontroloval"))
        Next

        Dim PracePrepazka As System.Data.OleDb.OleDbDataAdapter
        Dim DataPrace As System.Data.DataTable
        Prikaz = "SELECT Prace FROM CiselnikPrace"
        PracePrepazka = New System.Data.OleDb.OleDbDataAdapter(Prikaz, Spojeni)
        DataPrace = New System.Data.DataTable
        PracePrepazka.Fill(DataPrace)
        PraceComboBox.Items.Clear()

        For i = 0 To DataPrace.Rows.Count - 1 Step 1
            PraceComboBox.Items.Add(DataPrace.Rows(i).Item("Prace"))
        Next

    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxKontrola.KeyPress
        ' Marking every keypress as handled makes the log box read-only, so only the code at the
        ' end of a successful save changes it.
        e.Handled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        '
        ' Pokud neexistuje člen, tak to nepůjde uložit!!
        '
        If lblJmenoClena.Text = "nenalezeno" Then
            MsgBox("Číslo legitimace neodpovídá žádnému členovi! Nelze uložit!")
            Exit Sub
        End If

        If PraceComboBox.Text = "" Or MistoComboBox.Text = "" Or KontrolovalComboBox.Text = "" Then
            MsgBox("Je třeba vyplnit všechny údajeo místě práce, popisu práce a osobě, která zodpovídá za správnost!")
            Exit Sub
        End If

        '
        ' Nepotřebuju pracovat s Tečkami
        ' zajímají mě jen froatové hodnoty tzv. 2.5 hodin
        ' tudíž vyhodím chybu když nepůjde konvertovat na single
        ' a budu kontrolovat, jestli je nějaká hodnota
        ' v hodinách, tudíž single vyšší než 0
        '
        Dim JednaHodnota As Single
        Try
            ' An empty or non-numeric text makes the implicit String-to-Single conversion throw,
            ' so it ends in the same message as a zero or negative value.
            JednaHodnota = TextBox2.Text
            If JednaHodnota <= 0 Then
                MsgBox("Počet hodin musí být větší než nula!")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Počet hodin musí být větší než nula!")
            Exit Sub
        End Try

        '
        ' Ted chci zkontrolovat, jestli je v textboxu datum
        ' možné ho načíst jako datový typ.
        ' Pokud rok neodpovídá letopočtu, zeptám se na opravu
        '
        Dim JednoDatum As Date
        Try
            JednoDatum = TextBox3.Text
            ' Answering No (not Yes) to this question lets the save continue with a date outside
            ' the configured year.
            If JednoDatum.Year <> Letopocet Then
                Dim odpoved As MsgBoxResult
                odpoved = MsgBox("Rok data brigády neodpovídá aktuálnímu (nastavenému) letopočtu!" & vbCrLf & "Chcete to opravit?", MsgBoxStyle.YesNo)
                If odpoved = MsgBoxResult.Yes Then
                    Exit Sub
                End If
            End If


        Catch ex As Exception
            MsgBox("Špatně zadané datum brigády!")
            Exit Sub
        End Try

        '
        ' Sestavim to, co mam zkontrolovat
        ' - vime, ze hodnota je single a není nula ani menší než nula
        ' - hodiny jsou formátované na dvě desetinná místa
        '
        Dim ObsahHledane As String
        ' The key has the form number - label text - date - hours, with hours always at two
        ' decimals, so 2.5 and 2.50 both end in the same text, for example 2.50.
        ObsahHledane = TextBox1.Text & " - " & lblJmenoClena.Text & " - " & JednoDatum & " - " & Format(JednaHodnota, "0.00")

        Dim KontrolaShody As String
        KontrolaShody = "Zcela shodný záznam o brigádě byl již před chvílí uložen!" & vbCrLf & "Proto ho nelze nyní v této podobě uložit znovu!"

        ' Any earlier log line containing the same key blocks the save, but only within this form
        ' instance, because the log is not stored.
        If InStr(1, TextBoxKontrola.Text, ObsahHledane) > 0 Then
            MsgBox(KontrolaShody)
            Exit Sub
        End If

        '
        ' Uložím záznam do databáze
        '
        Dim Spojeni As New System.Data.OleDb.OleDbConnection
        Dim Hlavicka As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim Telo As String = "Data Source = " & AdresaDatabaze
        Spojeni.ConnectionString = Hlavicka & Telo

        Dim Prepazka As System.Data.OleDb.OleDbDataAdapter
        Dim Prikaz As String
        Dim Data As System.Data.DataSet

        ' The table name carries the year, so when Letopocet is 2015 the query reads Brigady2015,
        ' and the same name must be used in Fill, NewRow and Update.
        Prikaz = "SELECT * FROM Brigady" & Letopocet
        Prepazka = New System.Data.OleDb.OleDbDataAdapter(Prikaz, Spojeni)
        Data = New System.Data.DataSet
        ' Vyplnění tabulky objektu Data daty pomocí metody Fill.
        Prepazka.Fill(Data, "Brigady" & Letopocet)

        ' The builder gives the adapter the INSERT command from the SELECT, and without it Update
        ' cannot write the added row.
        Dim Prikazova As New System.Data.OleDb.OleDbCommandBuilder(Prepazka)

        Dim NovyZaznam As System.Data.DataRow

        NovyZaznam = Data.Tables("Brigady" & Letopocet).NewRow

        NovyZaznam.Item("IDClena") = CLng(TextBox1.Text)
        ' The hours and date are parsed again from the text boxes, which the checks above have
        ' already shown to be convertible.
        NovyZaznam.Item("Hodiny") = CSng(TextBox2.Text)
        NovyZaznam.Item("Datum") = CDate(TextBox3.Text)
        NovyZaznam.Item("FormaPlneni") = "práce"
        NovyZaznam.Item("Misto") = MistoComboBox.Text
        NovyZaznam.Item("Prace") = PraceComboBox.Text
        NovyZaznam.Item("Misto") = MistoComboBox.Text
        NovyZaznam.Item("Kontroloval") = KontrolovalComboBox.Text

        Data.Tables("Brigady" & Letopocet).Rows.Add(NovyZaznam)

        ' A failure is reported and the entry is not added to the log.
        Try
            ' Update sends only the rows in the Added state, so just the new row is inserted.
            Prepazka.Update(Data, "Brigady" & Letopocet)
        Catch ex As Exception
            MsgBox("Nepodařilo se uložit záznam brigády člena!" & vbCr & ex.ToString)
            Exit Sub
        End Try

        ' The entry is placed first in the log, so the newest save is shown at the top.
        TextBoxKontrola.Text = ObsahHledane & vbCrLf & TextBoxKontrola.Text
        ' Clearing the number fires TextChanged, which resets the label to "nenalezeno" until a
        ' new member is entered. The date, place, work and checker stay set for the next entry.
        TextBox1.Clear()
        TextBox1.Focus()
        TextBox2.Clear()


    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        '
        ' Vyzkouším načíst Číslo Legitimace
        ' Pokud existuje člen s tímto číslem, zobrazím jeho jméno
        '
        Dim Spojeni As New System.Data.OleDb.OleDbConnection
        Dim Hlavicka As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim Telo As String = "Data Source = " & AdresaDatabaze
        Spojeni.ConnectionString = Hlavicka & Telo

        Dim Prepazka As System.Data.OleDb.OleDbDataAdapter
        Dim Prikaz As String
        Dim Data As System.Data.DataTable


        Dim ZNum As Long
        Try
            ' A failed conversion also covers an empty box, so clearing the field after a save
            ' lands in the catch.
            ZNum = TextBox1.Text
        Catch ex As Exception
            ' Empty or non-numeric input marks the member as not found.
            lblJmenoClena.Text = "nenalezeno"
            Exit Sub
        End Try

        ' The value is inserted as a Long, so only a number reaches the WHERE clause.
        Prikaz = "SELECT (Jmeno + ' ' + Prijmeni) As Jmeno, DatumNarozeni FROM Cleni WHERE Legitimace = " & ZNum
        Prepazka = New System.Data.OleDb.OleDbDataAdapter(Prikaz, Spojeni)
        Data = New System.Data.DataTable
        Prepazka.Fill(Data)

        If Data.Rows.Count > 0 Then
            ' Only the first matching row is shown, with name and birth date joined by " - ". This
            ' whole text becomes part of the duplicate key built when saving.
            lblJmenoClena.Text = Data.Rows(0).Item("Jmeno") & " - " & Data.Rows(0).Item("DatumNarozeni")
        Else
            lblJmenoClena.Text = "nenalezeno"
        End If
    End Sub

    Private Sub PraceComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PraceComboBox.KeyPress
        ' Suppressing typed characters in the three combo boxes limits entries to items chosen
        ' from the loaded lists.
        e.Handled = True
    End Sub

    Private Sub KontrolovalComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KontrolovalComboBox.KeyPress
        e.Handled = True
    End Sub

    Private Sub MistoComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MistoComboBox.KeyPress
        e.Handled = True

    End Sub
End Class
