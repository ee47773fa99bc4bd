' Builds the catch query string SQLUlovky from three radio groups and then opens the ZaznamyUlovku
' form. On load, it fills the member, guest and fishing-ground combo boxes from the Jet database.
' Group A picks the base query, group B appends an AND filter and group C appends ORDER BY, in
' that order. Each table name carries the Letopocet suffix, and the combo items start with
' fixed-width codes that the click handler cuts back out with Mid.
Imports System.Data.OleDb
Public Class FiltrUlovku


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If RadioButtonA1.Checked = True Then
            ' ID > 0 matches every row but creates a WHERE clause, so the B filters can always
            ' start with AND.
            SQLUlovky = "SELECT * FROM Ulovky" & Letopocet & " WHERE ID > 0"
        End If

        If RadioButtonA2.Checked = True Then
            Dim Clen As Long
            ' Items begin with the membership number padded to ten digits, so "0000000042, ..."
            ' gives Clen = 42. Typed text that isn't a number stops here and leaves the query
            ' unchanged.
            If Not Long.TryParse(Trim(Mid(ComboBoxClen.Text, 1, 10)), Clen) Then
                MsgBox("Vyberte člena ze seznamu.")
                Exit Sub
            End If
            SQLUlovky = "SELECT * FROM Ulovky" & Letopocet & " WHERE IDClena = " & Clen
        End If

        If RadioButtonA3.Checked = True Then
            ' The first ten characters hold the space-padded ticket number. Trim drops the
            ' padding, and doubled apostrophes keep the value inside the SQL string literal.
            SQLUlovky = "SELECT Ulovky" & Letopocet & ".*, Povolenky" & Letopocet & ".ListekCislo FROM Ulovky" & Letopocet & " LEFT JOIN Povolenky" & Letopocet & " ON Ulovky" & Letopocet & ".Kupon = Povolenky" & Letopocet & ".Kupon " & "WHERE Povolenky" & Letopocet & ".ListekCislo = '" & Replace(Trim(Mid(ComboBoxHost.Text, 1, 10)), "'", "''") & "'"
        End If

        If RadioButtonB2.Checked Then
            Dim Revir As Long
            ' The first six characters hold the zero-padded ground number written in
            ' FiltrUlovku_Load.
            If Not Long.TryParse(Trim(Mid(ComboBoxReviry.Text, 1, 6)), Revir) Then
                MsgBox("Vyberte revír ze seznamu.")
                Exit Sub
            End If
            SQLUlovky = SQLUlovky & " AND Ulovky" & Letopocet & ".Revir = " & Revir
        End If

        If RadioButtonB3.Checked Then
            If ComboBoxVody.Text = "MP" Then
                ' InStr starting at 3 returns 3 only when the third character of Revir is '1'; the
                ' P choice tests for '3' instead. Any other ComboBoxVody text adds no filter.
                SQLUlovky = SQLUlovky & " AND InStr(3,Ulovky" & Letopocet & ".Revir,'1') = 3"
            End If
            If ComboBoxVody.Text = "P" Then
                SQLUlovky = SQLUlovky & " AND InStr(3,Ulovky" & Letopocet & ".Revir,'3') = 3"
            End If
        End If


        If RadioButtonC1.Checked = True Then
            SQLUlovky = SQLUlovky & " ORDER BY Ulovky" & Letopocet & ".Kupon"
        End If

        If RadioButtonC2.Checked Then
            SQLUlovky = SQLUlovky & " ORDER BY Ulovky" & Letopocet & ".Revir, " & "Ulovky" & Letopocet & ". Podrevir"
        End If


        Me.Close()
        ZaznamyUlovku.Show()
    End Sub

    Private Sub FiltrUlovku_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Přednastavení combobox Člen
        Dim Connection As New OleDbConnection
        Dim Command As OleDbDataAdapter
        Dim Table As DataTable

        Dim CsProvider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim CsDataSource As String = "Data Source = " & AdresaDatabaze

        Connection.ConnectionString = CsProvider & CsDataSource

        Command = New OleDb.OleDbDataAdapter("SELECT Legitimace, Jmeno, Prijmeni, DatumNarozeni FROM CLENI ORDER BY Prijmeni, Jmeno", Connection)
        Table = New DataTable
        ' Fill opens the closed connection itself and closes it afterwards, so no explicit Open is
        ' needed.
        Command.Fill(Table)


        'Naplnění seznamu členů
        Dim J As Integer
        For J = 0 To Table.Rows.Count - 1
            ComboBoxClen.Items.Add(Format(Table.Rows(J)("Legitimace"), "0000000000") & ", " & Table.Rows(J)("Prijmeni") & " " & Table.Rows(J)("Jmeno") & ", " & Table.Rows(J)("Legitimace") & ", " & Table.Rows(J)("DatumNarozeni"))
        Next J
        Command.Dispose()
        Table.Clear()


        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Naplnění seznamu HOSTŮ
        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim I As Integer
        Dim LegitimaceHosta As String
        Command = New OleDb.OleDbDataAdapter("SELECT Distinct ListekCislo, Drzitel, Adresa FROM Povolenky" & Letopocet & " WHERE Host = True ORDER BY Drzitel", Connection)
        Table = New DataTable
        Command.Fill(Table)

        For I = 0 To Table.Rows.Count - 1
            LegitimaceHosta = Table.Rows(I)("ListekCislo")
            ' Appending ten spaces and cutting to ten characters pads short tickets to fixed
            ' width, so "H12" becomes "H12" plus seven spaces.
            LegitimaceHosta = Mid(LegitimaceHosta & "          ", 1, 10)
            ComboBoxHost.Items.Add(LegitimaceHosta & " - " & Table.Rows(I)("Drzitel") & " - " & Table.Rows(I)("Adresa"))
        Next I
        Command.Dispose()
        Table.Clear()

        'Přednastavení combobox výběru revíru
        Command = New OleDb.OleDbDataAdapter("SELECT Cislo, Nazev FROM CiselnikReviru ORDER BY Cislo", Connection)
        Table = New DataTable
        Command.Fill(Table)

        'Naplnění seznamu revírů
        Dim K As Integer
        For K = 0 To Table.Rows.Count - 1
            ' Six-digit zero padding matches the Mid(...,1,6) read in Button1_Click.
            ComboBoxReviry.Items.Add(Format(Table.Rows(K)("Cislo"), "000000") & " - " & Table.Rows(K)("Nazev"))
        Next K

    End Sub
End Class
