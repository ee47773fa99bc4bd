' Loads the single row of print-position settings from the TiskPovolenkyMRS table of the Jet
' database at AdresaDatabaze, lets the user edit twenty X/Y offsets in paired text boxes, and
' writes them back. Load fills the boxes from row 0. The save handler reads the table again,
' checks every box against its own range, and only then copies the values into that fresh row and
' sends it back through a command builder. Each handler builds its own connection and adapter, so
' nothing from Load is kept between calls. The KeyDown handlers chain the boxes in one fixed
' order, X before Y for each item, so Enter and the arrow keys walk the form.
Imports System.Data.OleDb

Public Class NastaveniPotiskuPovolenkyMRS

    ''' <summary>
    ''' Runs once when the form opens. Only Rows(0) is read, so the table must hold at least one
    ''' row; with an empty table the first Rows(0) access throws and none of the boxes are filled.
    ''' Column values are assigned to Text by implicit conversion, so each box shows the stored
    ''' number as plain text.
    ''' </summary>
    Private Sub NastaveniPotiskuPovolenkyMRS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Chr(13) & Chr(10) splits the label into two lines. The text tells the user that 0 is the
        ' left or top edge, that larger numbers move a field right or down, and that directions
        ' follow the paper rather than the text.
        LabelInfo.Text = "Vodorovná pozice: - levý okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje doprava. Svislá pozice: - horní okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje dolů." & Chr(13) & Chr(10) & "Posun ve směru svislém a vodorovném je orientován směrem papíru, ne směrem textu!"

        'naèteme data z tabulky
        Dim PripojeniDatabaze As New OleDbConnection
        Dim DatovyAdaptér As OleDbDataAdapter
        ' The Jet 4.0 OLE DB provider is used, so the file at AdresaDatabaze must be one that
        ' provider can open. The save handler builds the same string again, and the two must stay
        ' in step.
        PripojeniDatabaze.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        ' SELECT * returns every column, and the code then reads columns by name, so the names
        ' used below must match the table's column names exactly.
        DatovyAdaptér = New OleDbDataAdapter("SELECT * FROM TiskPovolenkyMRS", PripojeniDatabaze)
        'uložíme naètená data do datové sady
        Dim DT As New DataTable
        ' Fill opens and closes the connection itself when it is closed, which is why no explicit
        ' Open or Close appears here.
        DatovyAdaptér.Fill(DT)

        'pøepíšeme data do textových polí
        TxtCisloPovolenky_X.Text = DT.Rows(0)("CisloPovolenkyX")
        TxtCisloPovolenky_Y.Text = DT.Rows(0)("CisloPovolenkyY")
        TxtPlatnostOD_X.Text = DT.Rows(0)("PlatnostODX")
        TxtPlatnostOD_Y.Text = DT.Rows(0)("PlatnostODY")
        TxtPlatnostDO_X.Text = DT.Rows(0)("PlatnostDOX")
        TxtPlatnostDO_Y.Text = DT.Rows(0)("PlatnostDOY")
        TxtDrzitel_X.Text = DT.Rows(0)("DrzitelX")
        TxtDrzitel_Y.Text = DT.Rows(0)("DrzitelY")
        TxtAdresa1_X.Text = DT.Rows(0)("Adresa1X")
        TxtAdresa1_Y.Text = DT.Rows(0)("Adresa1Y")
        TxtAdresa2_X.Text = DT.Rows(0)("Adresa2X")
        TxtAdresa2_Y.Text = DT.Rows(0)("Adresa2Y")
        TxtClenMO_X.Text = DT.Rows(0)("ClenMOX")
        TxtClenMO_Y.Text = DT.Rows(0)("ClenMOY")
        TxtListek_X.Text = DT.Rows(0)("ListekX")
        TxtListek_Y.Text = DT.Rows(0)("ListekY")
        TxtVydal_X.Text = DT.Rows(0)("VydalX")
        TxtVydal_Y.Text = DT.Rows(0)("VydalY")
        TxtDne_X.Text = DT.Rows(0)("VydalDneX")
        TxtDne_Y.Text = DT.Rows(0)("VydalDneY")
    End Sub

    ''' <summary>
    ''' Closes the form without touching the database, so anything typed since the last save is
    ''' dropped.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'konec - nezkouším ukládat - zavøeme okno
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the offsets. It reloads the table rather than reusing the data from Load, then
    ''' validates all twenty boxes in form order. It returns at the first failure with a message, so
    ''' nothing is written unless every value passes.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        'pøipojíme se k databázi
        Dim PripojeniDatabaze As New OleDbConnection
        Dim DatovyAdaptér As OleDbDataAdapter
        PripojeniDatabaze.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        DatovyAdaptér = New OleDbDataAdapter("SELECT * FROM TiskPovolenkyMRS", PripojeniDatabaze)
        ' A DataSet is used here so Update can address the table by name; Load only reads, so a
        ' bare DataTable is enough there.
        Dim DT As New DataSet
        ' The table is filled under the name TiskPovolenkyMRS, and Update must use the same name
        ' so the adapter finds the changed row.
        DatovyAdaptér.Fill(DT, "TiskPovolenkyMRS")
        Dim CB As OleDbCommandBuilder
        ' The builder attaches itself to the adapter and generates the UPDATE command from the
        ' SELECT when Update runs. That generation needs the query to return a primary key or
        ' unique column; otherwise Update throws and the catch at the end reports it.
        CB = New OleDbCommandBuilder(DatovyAdaptér)

        'ovìøíme zadaná data
        Dim Ctrl As Long
        'CísloPovolenky
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtCisloPovolenky_X.Text)
            ' CLng accepts any numeric text and rounds decimals, so "12.6" becomes 13 and passes.
            ' "-5" converts but fails the lower bound. "11500" passes and "11501" is rejected.
            ' Every X box uses this same 11500 limit.
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Číslo povolenky)!")
                TxtCisloPovolenky_X.Focus()
                Return
            End If
        Catch ex As Exception
            ' Reached when CLng throws, for example on empty text or letters. The message is the
            ' same as for a range error, but focus is not moved to the box.
            MsgBox("Nepovolený rozsah posunu (Číslo povolenky)!")
            Return
        End Try
        ' Each item checks X before Y, and an invalid X returns before Y is read, so only the
        ' first bad box is ever reported.
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtCisloPovolenky_Y.Text)
            ' Y limits differ per item: 4900 here, then 5000, 5000, 3200, 3900, 3300, 4200, 5300,
            ' 4200 and 5200 below. Changing one field's limit means editing only its own block.
            If Ctrl < 0 Or Ctrl > 4900 Then
                MsgBox("Nepovolený rozsah posunu (Číslo povolenky)!")
                TxtCisloPovolenky_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Číslo povolenky)!")
            Return
        End Try
        'PlatnostOD
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtPlatnostOD_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Platnost od)!")
                TxtPlatnostOD_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Platnost od)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtPlatnostOD_Y.Text)
            If Ctrl < 0 Or Ctrl > 5000 Then
                MsgBox("Nepovolený rozsah posunu (Platnost od)!")
                TxtPlatnostOD_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Platnost od)!")
            Return
        End Try
        'Platnost do
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtPlatnostDO_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Platnost do)!")
                TxtPlatnostDO_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Platnost do)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtPlatnostDO_Y.Text)
            If Ctrl < 0 Or Ctrl > 5000 Then
                MsgBox("Nepovolený rozsah posunu (Platnost do)!")
                TxtPlatnostDO_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Platnost do)!")
            Return
        End Try
        'Drzitel
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtDrzitel_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Jméno držitele)!")
                TxtDrzitel_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Jméno držitele)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtDrzitel_Y.Text)
            ' With the 3200 limit, "3200" is accepted, while "3201" stops the save and puts the
            ' cursor in this box.
            If Ctrl < 0 Or Ctrl > 3200 Then
                MsgBox("Nepovolený rozsah posunu (Jméno držitele)!")
                TxtDrzitel_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Jméno držitele)!")
            Return
        End Try
        'Adresa1
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtAdresa1_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Adresa 1. řádek)!")
                TxtAdresa1_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Adresa 1. řádek)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtAdresa1_Y.Text)
            ' CLng rounds halves to the even number, so "3899.5" becomes 3900 and passes, "3900.5"
            ' also becomes 3900 and passes, and "3901" is rejected.
            If Ctrl < 0 Or Ctrl > 3900 Then
                MsgBox("Nepovolený rozsah posunu (Adresa 1. řádek)!")
                TxtAdresa1_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Adresa 1. řádek)!")
            Return
        End Try
        'Adresa2
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtAdresa2_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Adresa 2. řádek)!")
                TxtAdresa2_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Adresa 2. řádek)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtAdresa2_Y.Text)
            If Ctrl < 0 Or Ctrl > 3300 Then
                MsgBox("Nepovolený rozsah posunu (Adresa 2. řádek)!")
                TxtAdresa2_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Adresa 2. řádek)!")
            Return
        End Try
        'ClenMO
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtClenMO_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Člen MO)!")
                TxtClenMO_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Člen MO)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtClenMO_Y.Text)
            If Ctrl < 0 Or Ctrl > 4200 Then
                MsgBox("Nepovolený rozsah posunu (Člen MO)!")
                TxtClenMO_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Člen MO)!")
            Return
        End Try
        'List
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtListek_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Státní rybářský lístek)!")
                TxtListek_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Státní rybářský lístek)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtListek_Y.Text)
            If Ctrl < 0 Or Ctrl > 5300 Then
                MsgBox("Nepovolený rozsah posunu (Státní rybářský lístek)!")
                TxtListek_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Státní rybářský lístek)!")
            Return
        End Try
        'Vydal
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtVydal_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Vydal)!")
                TxtVydal_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Vydal)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtVydal_Y.Text)
            If Ctrl < 0 Or Ctrl > 4200 Then
                MsgBox("Nepovolený rozsah posunu (Vydal)!")
                TxtVydal_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Vydal)!")
            Return
        End Try
        ' These two checks cover the Dne boxes, whose values are stored in the VydalDne columns.
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtDne_X.Text)
            If Ctrl < 0 Or Ctrl > 11500 Then
                MsgBox("Nepovolený rozsah posunu (Dne)!")
                TxtDne_X.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Dne)!")
            Return
        End Try
        Try
            'Longint, takže by nemìl se rozjet mimo ten rozsah ani náhodou: 0 - 2147483647
            Ctrl = CLng(TxtDne_Y.Text)
            ' This is the last check. Passing it means every box holds convertible text whose
            ' rounded value lies inside its range.
            If Ctrl < 0 Or Ctrl > 5200 Then
                MsgBox("Nepovolený rozsah posunu (Dne)!")
                TxtDne_Y.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (Dne)!")
            Return
        End Try

        'Pokud dorazíme až sem, vše je OK a mùžeme ukládat
        'Pøepíšeme vybraný øádek tabulky z textových polí
        DT.Tables(0).Rows(0)("CisloPovolenkyX") = CLng(TxtCisloPovolenky_X.Text)
        ' These conversions repeat the ones in the checks, so each column gets the same rounded
        ' value that was validated; for example, 12.6 is stored as 13. Writing into Rows(0) marks
        ' that row as changed, so Update sends it.
        DT.Tables(0).Rows(0)("CisloPovolenkyY") = CLng(TxtCisloPovolenky_Y.Text)
        DT.Tables(0).Rows(0)("PlatnostODX") = CLng(TxtPlatnostOD_X.Text)
        DT.Tables(0).Rows(0)("PlatnostODY") = CLng(TxtPlatnostOD_Y.Text)
        DT.Tables(0).Rows(0)("PlatnostDOX") = CLng(TxtPlatnostDO_X.Text)
        DT.Tables(0).Rows(0)("PlatnostDOY") = CLng(TxtPlatnostDO_Y.Text)
        DT.Tables(0).Rows(0)("DrzitelX") = CLng(TxtDrzitel_X.Text)
        DT.Tables(0).Rows(0)("DrzitelY") = CLng(TxtDrzitel_Y.Text)
        DT.Tables(0).Rows(0)("Adresa1X") = CLng(TxtAdresa1_X.Text)
        DT.Tables(0).Rows(0)("Adresa1Y") = CLng(TxtAdresa1_Y.Text)
        DT.Tables(0).Rows(0)("Adresa2X") = CLng(TxtAdresa2_X.Text)
        DT.Tables(0).Rows(0)("Adresa2Y") = CLng(TxtAdresa2_Y.Text)
        DT.Tables(0).Rows(0)("ClenMOX") = CLng(TxtClenMO_X.Text)
        DT.Tables(0).Rows(0)("ClenMOY") = CLng(TxtClenMO_Y.Text)
        DT.Tables(0).Rows(0)("ListekX") = CLng(TxtListek_X.Text)
        DT.Tables(0).Rows(0)("ListekY") = CLng(TxtListek_Y.Text)
        DT.Tables(0).Rows(0)("VydalX") = CLng(TxtVydal_X.Text)
        DT.Tables(0).Rows(0)("VydalY") = CLng(TxtVydal_Y.Text)
        ' The TxtDne boxes write to the VydalDne columns, so box names and column names do not
        ' match one to one here.
        DT.Tables(0).Rows(0)("VydalDneX") = CLng(TxtDne_X.Text)
        DT.Tables(0).Rows(0)("VydalDneY") = CLng(TxtDne_Y.Text)

        'Uložíme nastavení
        Try
            ' Update sends only changed rows, here row 0, through the generated UPDATE command.
            ' Like Fill, it opens and closes the connection itself.
            DatovyAdaptér.Update(DT, "TiskPovolenkyMRS")
            MsgBox("Uloženo!")
        Catch ex As Exception
            ' On failure the full exception text, including the stack trace, is shown. The edited
            ' values stay in the boxes, so saving can be tried again.
            MsgBox("Nepodařilo se uložit nastavení potisku!" & vbCrLf & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Every KeyDown handler follows one pattern. Enter, Right or Down moves to the next box in the
    ''' chain, Left or Up moves to the previous one, and the target's whole text is selected so
    ''' typing replaces it. This first box has no predecessor, so Left or Up just refocuses it and
    ''' reselects its text.
    ''' </summary>
    Private Sub TxtCisloPovolenky_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtCisloPovolenky_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtCisloPovolenky_Y.Focus()
            TxtCisloPovolenky_Y.Select(0, TxtCisloPovolenky_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtCisloPovolenky_X.Focus()
            TxtCisloPovolenky_X.Select(0, TxtCisloPovolenky_X.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Moving forward from a Y box goes to the X box of the next item, which keeps the chain in the
    ''' same order as the checks in the save handler.
    ''' </summary>
    Private Sub TxtCisloPovolenky_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtCisloPovolenky_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtPlatnostOD_X.Focus()
            TxtPlatnostOD_X.Select(0, TxtPlatnostOD_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtCisloPovolenky_X.Focus()
            TxtCisloPovolenky_X.Select(0, TxtCisloPovolenky_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtPlatnostOD_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPlatnostOD_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtPlatnostOD_Y.Focus()
            TxtPlatnostOD_Y.Select(0, TxtPlatnostOD_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtCisloPovolenky_Y.Focus()
            TxtCisloPovolenky_Y.Select(0, TxtCisloPovolenky_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtPlatnostOD_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPlatnostOD_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtPlatnostDO_X.Focus()
            TxtPlatnostDO_X.Select(0, TxtPlatnostDO_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtPlatnostOD_X.Focus()
            TxtPlatnostOD_X.Select(0, TxtPlatnostOD_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtPlatnostDO_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPlatnostDO_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtPlatnostDO_Y.Focus()
            TxtPlatnostDO_Y.Select(0, TxtPlatnostDO_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtPlatnostOD_Y.Focus()
            TxtPlatnostOD_Y.Select(0, TxtPlatnostOD_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtPlatnostDO_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPlatnostDO_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDrzitel_X.Focus()
            TxtDrzitel_X.Select(0, TxtDrzitel_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtPlatnostDO_X.Focus()
            TxtPlatnostDO_X.Select(0, TxtPlatnostDO_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtDrzitel_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDrzitel_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDrzitel_Y.Focus()
            TxtDrzitel_Y.Select(0, TxtDrzitel_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtPlatnostDO_Y.Focus()
            TxtPlatnostDO_Y.Select(0, TxtPlatnostDO_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtDrzitel_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDrzitel_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtAdresa1_X.Focus()
            TxtAdresa1_X.Select(0, TxtAdresa1_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtDrzitel_X.Focus()
            TxtDrzitel_X.Select(0, TxtDrzitel_X.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides which box this serves: it runs for
    ''' TxtAdresa1_X and goes back to TxtDrzitel_Y.
    ''' </summary>
    Private Sub TxtDatumNarozeni_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtAdresa1_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtAdresa1_Y.Focus()
            TxtAdresa1_Y.Select(0, TxtAdresa1_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtDrzitel_Y.Focus()
            TxtDrzitel_Y.Select(0, TxtDrzitel_Y.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to TxtAdresa1_Y by its Handles clause; forward keys continue to
    ''' TxtAdresa2_X.
    ''' </summary>
    Private Sub TxtDatumNarozeni_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtAdresa1_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtAdresa2_X.Focus()
            TxtAdresa2_X.Select(0, TxtAdresa2_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtAdresa1_X.Focus()
            TxtAdresa1_X.Select(0, TxtAdresa1_X.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to TxtAdresa2_X by its Handles clause; Left or Up returns to
    ''' TxtAdresa1_Y.
    ''' </summary>
    Private Sub TxtTrvalyPobyt_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtAdresa2_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtAdresa2_Y.Focus()
            TxtAdresa2_Y.Select(0, TxtAdresa2_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtAdresa1_Y.Focus()
            TxtAdresa1_Y.Select(0, TxtAdresa1_Y.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to TxtAdresa2_Y by its Handles clause; forward keys continue to
    ''' TxtClenMO_X.
    ''' </summary>
    Private Sub TxtTrvalyPobyt_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtAdresa2_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtClenMO_X.Focus()
            TxtClenMO_X.Select(0, TxtClenMO_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtAdresa2_X.Focus()
            TxtAdresa2_X.Select(0, TxtAdresa2_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtClenMO_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtClenMO_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtClenMO_Y.Focus()
            TxtClenMO_Y.Select(0, TxtClenMO_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtAdresa2_Y.Focus()
            TxtAdresa2_Y.Select(0, TxtAdresa2_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtClenMO_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtClenMO_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtListek_X.Focus()
            TxtListek_X.Select(0, TxtListek_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtClenMO_X.Focus()
            TxtClenMO_X.Select(0, TxtClenMO_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtListek_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtListek_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtListek_Y.Focus()
            TxtListek_Y.Select(0, TxtListek_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtClenMO_Y.Focus()
            TxtClenMO_Y.Select(0, TxtClenMO_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtListek_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtListek_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtVydal_X.Focus()
            TxtVydal_X.Select(0, TxtVydal_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtListek_X.Focus()
            TxtListek_X.Select(0, TxtListek_X.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Near the end, the chain runs through Listek, then Vydal, then Dne, matching the order of the
    ''' save checks.
    ''' </summary>
    Private Sub TxtVydal_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtVydal_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtVydal_Y.Focus()
            TxtVydal_Y.Select(0, TxtVydal_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtListek_Y.Focus()
            TxtListek_Y.Select(0, TxtListek_Y.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtVydal_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtVydal_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDne_X.Focus()
            TxtDne_X.Select(0, TxtDne_X.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtVydal_X.Focus()
            TxtVydal_X.Select(0, TxtVydal_X.Text.ToString.Length)
        End If
    End Sub

    Private Sub TxtDne_X_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDne_X.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDne_Y.Focus()
            TxtDne_Y.Select(0, TxtDne_Y.Text.ToString.Length)
        End If
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtVydal_Y.Focus()
            TxtVydal_Y.Select(0, TxtVydal_Y.Text.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' This is the last box in the chain. Forward keys have no next box, so they keep focus here
    ''' and reselect the text.
    ''' </summary>
    Private Sub TxtDne_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDne_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            TxtDne_Y.Focus()
            TxtDne_Y.Select(0, TxtDne_Y.Text.ToString.Length)
        End If
        ' Left or Up goes back to TxtDne_X, the same backward step used between X and Y everywhere
        ' else.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            TxtDne_X.Focus()
            TxtDne_X.Select(0, TxtDne_X.Text.ToString.Length)
        End If
    End Sub

End Class
