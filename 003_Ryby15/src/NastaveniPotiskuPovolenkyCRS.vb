Imports System.Data.OleDb

''' <summary>
''' This form edits the print offsets of the ČRS permit, stored in the first row of the TiskPovolenkyCRS
''' table, as NastaveniPotiskuPovolenkyMRS does for the MRS permit: every printed field has a horizontal
''' (X) and a vertical (Y) offset, counted from the left and top edge of the paper.
''' </summary>
Public Class NastaveniPotiskuPovolenkyCRS

    ''' <summary>
    ''' The printed fields: the X and Y boxes, the column name without its X or Y, the largest vertical
    ''' offset and the name used in the message. The horizontal limit is 11500 for all of them.
    ''' </summary>
    Private Function Kolonky() As Object()()
        Return New Object()() { _
            New Object() {TxtCisloPovolenky_X, TxtCisloPovolenky_Y, "CisloPovolenky", 4900, "Číslo povolenky"}, _
            New Object() {TxtPlatnostOD_X, TxtPlatnostOD_Y, "PlatnostOD", 5000, "Platnost od"}, _
            New Object() {TxtPlatnostDO_X, TxtPlatnostDO_Y, "PlatnostDO", 5000, "Platnost do"}, _
            New Object() {TxtDrzitel_X, TxtDrzitel_Y, "Drzitel", 3200, "Jméno držitele"}, _
            New Object() {TxtAdresa1_X, TxtAdresa1_Y, "Adresa1", 3900, "Adresa 1. řádek"}, _
            New Object() {TxtAdresa2_X, TxtAdresa2_Y, "Adresa2", 3300, "Adresa 2. řádek"}, _
            New Object() {TxtClenMO_X, TxtClenMO_Y, "ClenMO", 4200, "Člen MO"}, _
            New Object() {TxtListek_X, TxtListek_Y, "Listek", 5300, "Státní rybářský lístek"}, _
            New Object() {TxtVydal_X, TxtVydal_Y, "Vydal", 4200, "Vydal"}, _
            New Object() {TxtDne_X, TxtDne_Y, "VydalDne", 5200, "Dne"}}
    End Function

    Private Sub NastaveniPotiskuPovolenkyCRS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LabelInfo.Text = "Vodorovná pozice: - levý okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje doprava. Svislá pozice: - horní okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje dolů." & Chr(13) & Chr(10) & "Posun ve směru svislém a vodorovném je orientován směrem papíru, ne směrem textu!"

        'načteme data z tabulky
        Dim PripojeniDatabaze As New OleDbConnection
        PripojeniDatabaze.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim DatovyAdapter As New OleDbDataAdapter("SELECT * FROM TiskPovolenkyCRS", PripojeniDatabaze)
        Dim DT As New DataTable
        DatovyAdapter.Fill(DT)

        'přepíšeme data do textových polí
        For Each Kolonka As Object() In Kolonky()
            CType(Kolonka(0), TextBox).Text = DT.Rows(0)(Kolonka(2) & "X")
            CType(Kolonka(1), TextBox).Text = DT.Rows(0)(Kolonka(2) & "Y")
        Next
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'konec - nezkouším ukládat - zavřeme okno
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks all twenty values in screen order and saves only when every one passes; the first value
    ''' out of range shows its message and nothing is saved.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim PripojeniDatabaze As New OleDbConnection
        PripojeniDatabaze.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim DatovyAdapter As New OleDbDataAdapter("SELECT * FROM TiskPovolenkyCRS", PripojeniDatabaze)
        Dim DT As New DataSet
        DatovyAdapter.Fill(DT, "TiskPovolenkyCRS")
        Dim CB As New OleDbCommandBuilder(DatovyAdapter)

        'ověříme zadaná data
        For Each Kolonka As Object() In Kolonky()
            If Not PosunVRozsahu(Kolonka(0), 11500, Kolonka(4)) Then Return
            If Not PosunVRozsahu(Kolonka(1), Kolonka(3), Kolonka(4)) Then Return
        Next

        'vše je OK, přepíšeme první řádek tabulky z textových polí
        For Each Kolonka As Object() In Kolonky()
            DT.Tables(0).Rows(0)(Kolonka(2) & "X") = CLng(CType(Kolonka(0), TextBox).Text)
            DT.Tables(0).Rows(0)(Kolonka(2) & "Y") = CLng(CType(Kolonka(1), TextBox).Text)
        Next

        'Uložíme nastavení
        Try
            DatovyAdapter.Update(DT, "TiskPovolenkyCRS")
            MsgBox("Uloženo!")
        Catch ex As Exception
            MsgBox("Nepodařilo se uložit nastavení potisku!" & vbCrLf & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A whole number from 0 to Maximum; otherwise the message for the field, and the box gets the focus.
    ''' </summary>
    Private Function PosunVRozsahu(ByVal Pole As TextBox, ByVal Maximum As Long, ByVal Kolonka As String) As Boolean
        Dim Ctrl As Long
        Try
            Ctrl = CLng(Pole.Text)
        Catch ex As Exception
            MsgBox("Nepovolený rozsah posunu (" & Kolonka & ")!")
            Return False
        End Try
        If Ctrl < 0 Or Ctrl > Maximum Then
            MsgBox("Nepovolený rozsah posunu (" & Kolonka & ")!")
            Pole.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Enter, Right or Down moves to the next box (X then Y of a field, then the next field), Left or Up
    ''' back, with the whole text selected so that typing replaces it.
    ''' </summary>
    Private Sub Txt_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles _
        TxtCisloPovolenky_X.KeyDown, TxtCisloPovolenky_Y.KeyDown, TxtPlatnostOD_X.KeyDown, TxtPlatnostOD_Y.KeyDown, _
        TxtPlatnostDO_X.KeyDown, TxtPlatnostDO_Y.KeyDown, TxtDrzitel_X.KeyDown, TxtDrzitel_Y.KeyDown, _
        TxtAdresa1_X.KeyDown, TxtAdresa1_Y.KeyDown, TxtAdresa2_X.KeyDown, TxtAdresa2_Y.KeyDown, _
        TxtClenMO_X.KeyDown, TxtClenMO_Y.KeyDown, TxtListek_X.KeyDown, TxtListek_Y.KeyDown, _
        TxtVydal_X.KeyDown, TxtVydal_Y.KeyDown, TxtDne_X.KeyDown, TxtDne_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            If sender IsNot TxtDne_Y Then Me.SelectNextControl(sender, True, True, False, False)
        ElseIf e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            If sender IsNot TxtCisloPovolenky_X Then Me.SelectNextControl(sender, False, True, False, False)
        Else
            Exit Sub
        End If
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).SelectAll()
    End Sub

End Class
