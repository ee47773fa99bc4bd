Imports System.Data.OleDb
Partial Public Class HromadnyZaznamKontrolRS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Arrow keys move between the cells of the grid. Right goes to the next field in the row, and
    ''' Left goes to the previous one. Left from a row's date goes to the inspector box of the row
    ''' above. SelectAll makes typed text replace the old value.
    ''' </summary>
    Private Sub TextBoxDatum10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum10.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir10.Focus()
            TextBoxRevir10.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS9.Focus()
            TextBoxClenRS9.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir10.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS10.Focus()
            TextBoxClenRS10.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum10.Focus()
            TextBoxDatum10.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' This is the last cell of the grid, so Enter and Right keep the focus here and only reselect
    ''' its text.
    ''' </summary>
    Private Sub TextBoxClenRS10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS10.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxClenRS10.Focus()
            TextBoxClenRS10.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir10.Focus()
            TextBoxRevir10.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Saves the filled rows of the grid as new records in one batch. All ten rows are checked
    ''' before any record is added, so a single partly filled row stops the whole batch and nothing
    ''' is written. Empty rows are skipped silently.
    ''' </summary>
    Private Sub UlozitKontroly()
        'deklarace databaze hromadnyZaznam
        Dim databazerychlyZaznam As New OleDbConnection
        'umisteni databaze
        Dim Provider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim Data_Source As String = "Data Source = " & AdresaDatabaze
        Dim dataAdapter As OleDbDataAdapter
        ' The Jet 4.0 OLE DB provider exists only as a 32-bit component, so the process must run
        ' as 32-bit to open this connection.
        databazerychlyZaznam.ConnectionString = Provider & Data_Source
        'deklarace tabulky do dataSetu
        Dim dataSet As DataSet
        ' The table name is built from Letopocet here and rebuilt the same way in Fill, in every
        ' Tables lookup and in Update. All of these must produce the same name, or the lookups
        ' return nothing.
        Dim SQLstring As String = "SELECT * FROM KontrolyRS" & Letopocet
        dataAdapter = New OleDbDataAdapter(SQLstring, databazerychlyZaznam)
        'tabulka kontrol
        dataSet = New DataSet()
        ' Fill opens the closed connection itself and closes it again afterwards. The whole table
        ' is loaded only so that new rows get its schema.
        dataAdapter.Fill(dataSet, "KontrolyRS" & Letopocet)
        Dim cb As OleDbCommandBuilder
        ' Update needs an INSERT command. The builder generates it from the SELECT above, so it
        ' must exist before Update is called.
        cb = New OleDbCommandBuilder(dataAdapter)
        ' kontrola zadalani stejneho pocet udaju v radcich,  jinak chybova hlaska
        Dim pocet1 = 0
        Dim pocet2 = 0
        Dim pocet3 = 0
        Dim pocet4 = 0
        Dim pocet5 = 0
        Dim pocet6 = 0
        Dim pocet7 = 0
        Dim pocet8 = 0
        Dim pocet9 = 0
        Dim pocet10 = 0
        ' Completeness is judged from the row's three labels, not from the text boxes. The values
        ' saved below partly come from the text boxes.
        If LabelDatum1.Text <> "" Then pocet1 = pocet1 + 1
        If LabelRevir1.Text <> "" Then pocet1 = pocet1 + 1
        If LabelClenRS1.Text <> "" Then pocet1 = pocet1 + 1
        ' A partly filled row shows a message naming that row and leaves before any row is added.
        ' Rows checked earlier are therefore not saved either.
        If pocet1 < 3 And pocet1 > 0 Then
            MsgBox("Není řádně vyplněn první řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum2.Text <> "" Then pocet2 = pocet2 + 1
        If LabelRevir2.Text <> "" Then pocet2 = pocet2 + 1
        If LabelClenRS2.Text <> "" Then pocet2 = pocet2 + 1
        If pocet2 < 3 And pocet2 > 0 Then
            MsgBox("Není řádně vyplněn druhý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum3.Text <> "" Then pocet3 = pocet3 + 1
        If LabelRevir3.Text <> "" Then pocet3 = pocet3 + 1
        If LabelClenRS3.Text <> "" Then pocet3 = pocet3 + 1
        If pocet3 < 3 And pocet3 > 0 Then
            MsgBox("Není řádně vyplněn třetí řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum4.Text <> "" Then pocet4 = pocet4 + 1
        If LabelRevir4.Text <> "" Then pocet4 = pocet4 + 1
        If LabelClenRS4.Text <> "" Then pocet4 = pocet4 + 1
        If pocet4 < 3 And pocet4 > 0 Then
            MsgBox("Není řádně vyplněn čtvrtý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum5.Text <> "" Then pocet5 = pocet5 + 1
        If LabelRevir5.Text <> "" Then pocet5 = pocet5 + 1
        If LabelClenRS5.Text <> "" Then pocet5 = pocet5 + 1
        If pocet5 < 3 And pocet5 > 0 Then
            MsgBox("Není řádně vyplněn pátý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum6.Text <> "" Then pocet6 = pocet6 + 1
        If LabelRevir6.Text <> "" Then pocet6 = pocet6 + 1
        If LabelClenRS6.Text <> "" Then pocet6 = pocet6 + 1
        If pocet6 < 3 And pocet6 > 0 Then
            MsgBox("Není řádně vyplněn šestý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum7.Text <> "" Then pocet7 = pocet7 + 1
        If LabelRevir7.Text <> "" Then pocet7 = pocet7 + 1
        If LabelClenRS7.Text <> "" Then pocet7 = pocet7 + 1
        If pocet7 < 3 And pocet7 > 0 Then
            MsgBox("Není řádně vyplněn sedmý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum8.Text <> "" Then pocet8 = pocet8 + 1
        If LabelRevir8.Text <> "" Then pocet8 = pocet8 + 1
        If LabelClenRS8.Text <> "" Then pocet8 = pocet8 + 1
        If pocet8 < 3 And pocet8 > 0 Then
            MsgBox("Není řádně vyplněn osmý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum9.Text <> "" Then pocet9 = pocet9 + 1
        If LabelRevir9.Text <> "" Then pocet9 = pocet9 + 1
        If LabelClenRS9.Text <> "" Then pocet9 = pocet9 + 1
        If pocet9 < 3 And pocet9 > 0 Then
            MsgBox("Není řádně vyplněn devátý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        If LabelDatum10.Text <> "" Then pocet10 = pocet10 + 1
        If LabelRevir10.Text <> "" Then pocet10 = pocet10 + 1
        If LabelClenRS10.Text <> "" Then pocet10 = pocet10 + 1
        If pocet10 < 3 And pocet10 > 0 Then
            MsgBox("Není řádně vyplněn desátý řádek záznamu kontroly RS!")
            Exit Sub
        End If
        ' Rows are added only after every check above has passed. Moving this block into the check
        ' sequence would allow half a batch to be saved.
        If pocet1 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            ' Number and fishing ground come from the text boxes and the date from the label.
            ' Every row gets the same member id from LabelIDClena.
            newRowKontrola("CisloRS") = TextBoxClenRS1.Text
            newRowKontrola("Datum") = LabelDatum1.Text
            newRowKontrola("Revir") = TextBoxRevir1.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet2 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS2.Text
            newRowKontrola("Datum") = LabelDatum2.Text
            newRowKontrola("Revir") = TextBoxRevir2.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet3 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS3.Text
            newRowKontrola("Datum") = LabelDatum3.Text
            newRowKontrola("Revir") = TextBoxRevir3.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet4 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS4.Text
            newRowKontrola("Datum") = LabelDatum4.Text
            newRowKontrola("Revir") = TextBoxRevir4.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet5 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS5.Text
            newRowKontrola("Datum") = LabelDatum5.Text
            newRowKontrola("Revir") = TextBoxRevir5.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet6 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS6.Text
            newRowKontrola("Datum") = LabelDatum6.Text
            newRowKontrola("Revir") = TextBoxRevir6.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet7 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS7.Text
            newRowKontrola("Datum") = LabelDatum7.Text
            newRowKontrola("Revir") = TextBoxRevir7.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet8 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS8.Text
            newRowKontrola("Datum") = LabelDatum8.Text
            newRowKontrola("Revir") = TextBoxRevir8.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet9 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS9.Text
            newRowKontrola("Datum") = LabelDatum9.Text
            newRowKontrola("Revir") = TextBoxRevir9.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        If pocet10 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            newRowKontrola("CisloRS") = TextBoxClenRS10.Text
            newRowKontrola("Datum") = LabelDatum10.Text
            newRowKontrola("Revir") = TextBoxRevir10.Text
            newRowKontrola("IDClena") = LabelIDClena.Text
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        'zapsani do tabulky databaze
        Try
            ' One Update call inserts all added rows in order. No transaction wraps it, so rows
            ' sent before a failing one stay in the database. That is why the message says "some
            ' record".
            dataAdapter.Update(dataSet, "KontrolyRS" & Letopocet)
            ' CisloChyby is reset only when Update returns without an exception.
            CisloChyby = 0
        Catch ex As Exception
            ' Chr(13) puts the exception text on its own line below the message.
            MsgBox("Nepodařilo se uložit některý záznam kontroly RS!" & Chr(13) & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' UlozitKontroly returns no result. The form therefore closes whether the rows were saved,
    ''' rejected by the check or failed in Update.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call UlozitKontroly()
        Close()
        ' CStr makes the comparison work whether KlavesaUlovky holds a number or a string.
        ' KuponPovolenky is shown after this form has closed.
        If CStr(KlavesaUlovky) = "4" Then KuponPovolenky.Show()
    End Sub

    ''' <summary>
    ''' Saves the batch, then empties the grid for the next one. Clearing runs whatever the save
    ''' outcome was.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call UlozitKontroly()
        TextBoxDatum1.Clear()
        TextBoxDatum1.Focus()
        TextBoxDatum2.Clear()
        TextBoxDatum3.Clear()
        TextBoxDatum4.Clear()
        TextBoxDatum5.Clear()
        TextBoxDatum6.Clear()
        TextBoxDatum7.Clear()
        TextBoxDatum8.Clear()
        TextBoxDatum9.Clear()
        TextBoxDatum10.Clear()
        TextBoxRevir1.Clear()
        TextBoxRevir2.Clear()
        TextBoxRevir3.Clear()
        TextBoxRevir4.Clear()
        TextBoxRevir5.Clear()
        TextBoxRevir6.Clear()
        TextBoxRevir7.Clear()
        TextBoxRevir8.Clear()
        TextBoxRevir9.Clear()
        TextBoxRevir10.Clear()
        TextBoxClenRS1.Clear()
        TextBoxClenRS2.Clear()
        TextBoxClenRS3.Clear()
        TextBoxClenRS4.Clear()
        TextBoxClenRS5.Clear()
        TextBoxClenRS6.Clear()
        TextBoxClenRS7.Clear()
        TextBoxClenRS8.Clear()
        TextBoxClenRS9.Clear()
        TextBoxClenRS10.Clear()
        ' Only the inspector labels are emptied here. LabelDatum, LabelRevir and LabelIDClena keep
        ' their text.
        LabelClenRS1.Text = ""
        LabelClenRS2.Text = ""
        LabelClenRS3.Text = ""
        LabelClenRS4.Text = ""
        LabelClenRS5.Text = ""
        LabelClenRS6.Text = ""
        LabelClenRS7.Text = ""
        LabelClenRS8.Text = ""
        LabelClenRS9.Text = ""
        LabelClenRS10.Text = ""
    End Sub
End Class
