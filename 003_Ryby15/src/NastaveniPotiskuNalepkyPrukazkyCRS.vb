Imports System.Data.OleDb

''' <summary>
''' This form edits the print offsets of the ČRS membership card sticker, stored in the first row of the
''' TiskNalepkyPrukazuCRS table, as NastaveniPotiskuPrukazkyCRS does for the card itself: every printed
''' field (those of the sticker report) has a horizontal (X) and a vertical (Y) offset, counted from the
''' left and top edge of the paper.
''' </summary>
Public Class NastaveniPotiskuNalepkyPrukazkyCRS

    ''' <summary>
    ''' The printed fields: the X and Y boxes, the column name without its X or Y, the largest vertical
    ''' offset and the name used in the message. The limits are 11500 across and 4700 down for all of them.
    ''' </summary>
    Private Function Kolonky() As Object()()
        Return New Object()() { _
            New Object() {TxtCisloLegitimace_X, TxtCisloLegitimace_Y, "CisloLegitimace", 4700, "Číslo legitimace"}, _
            New Object() {TxtJmeno_X, TxtJmeno_Y, "Jmeno", 4700, "Jméno"}, _
            New Object() {TxtPrijmeni_X, TxtPrijmeni_Y, "Prijmeni", 4700, "Příjmení"}, _
            New Object() {TxtDatumNarozeni_X, TxtDatumNarozeni_Y, "DatumNarozeni", 4700, "Datum narození"}, _
            New Object() {TxtClenOdRoku_X, TxtClenOdRoku_Y, "ClenOdRoku", 4700, "Člen od roku"}, _
            New Object() {TxtUliceCP_X, TxtUliceCP_Y, "UliceCP", 4700, "Ulice a č.p."}, _
            New Object() {TxtMestoPSC_X, TxtMestoPSC_Y, "MestoPSC", 4700, "Město a PSČ"}, _
            New Object() {TxtVekovaSkupina_X, TxtVekovaSkupina_Y, "VekovaSkupina", 4700, "Věková skupina"}, _
            New Object() {TxtSkupinaClenu_X, TxtSkupinaClenu_Y, "SkupinaClenu", 4700, "Skupina člena"}, _
            New Object() {TxtBrigadniOmezeni_X, TxtBrigadniOmezeni_Y, "BrigadniOmezeni", 4700, "Brigádní omezení"}}
    End Function

    Private Sub NastaveniPotiskuNalepkyPrukazkyCRS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LabelInfo.Text = "Vodorovná pozice: - levý okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje doprava. Svislá pozice: - horní okraj má pozici 0 (nula), zvětšováním čísla se kolonka posunuje dolů." & Chr(13) & Chr(10) & "Posun ve směru svislém a vodorovném je orientován směrem papíru, ne směrem textu!"

        'načteme data z tabulky
        Dim PripojeniDatabaze As New OleDbConnection
        PripojeniDatabaze.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim DatovyAdapter As New OleDbDataAdapter("SELECT * FROM TiskNalepkyPrukazuCRS", PripojeniDatabaze)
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
    ''' Checks all the values in screen order and saves only when every one passes; the first value
    ''' out of range shows its message and nothing is saved.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim PripojeniDatabaze As New OleDbConnection
        PripojeniDatabaze.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim DatovyAdapter As New OleDbDataAdapter("SELECT * FROM TiskNalepkyPrukazuCRS", PripojeniDatabaze)
        Dim DT As New DataSet
        DatovyAdapter.Fill(DT, "TiskNalepkyPrukazuCRS")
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
            DatovyAdapter.Update(DT, "TiskNalepkyPrukazuCRS")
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
        TxtCisloLegitimace_X.KeyDown, TxtCisloLegitimace_Y.KeyDown, TxtJmeno_X.KeyDown, TxtJmeno_Y.KeyDown, _
        TxtPrijmeni_X.KeyDown, TxtPrijmeni_Y.KeyDown, TxtDatumNarozeni_X.KeyDown, TxtDatumNarozeni_Y.KeyDown, _
        TxtClenOdRoku_X.KeyDown, TxtClenOdRoku_Y.KeyDown, TxtUliceCP_X.KeyDown, TxtUliceCP_Y.KeyDown, _
        TxtMestoPSC_X.KeyDown, TxtMestoPSC_Y.KeyDown, TxtVekovaSkupina_X.KeyDown, TxtVekovaSkupina_Y.KeyDown, _
        TxtSkupinaClenu_X.KeyDown, TxtSkupinaClenu_Y.KeyDown, TxtBrigadniOmezeni_X.KeyDown, _
        TxtBrigadniOmezeni_Y.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Then
            If sender IsNot TxtBrigadniOmezeni_Y Then Me.SelectNextControl(sender, True, True, False, False)
        ElseIf e.KeyCode = Keys.Left Or e.KeyCode = Keys.Up Then
            If sender IsNot TxtCisloLegitimace_X Then Me.SelectNextControl(sender, False, True, False, False)
        Else
            Exit Sub
        End If
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).SelectAll()
    End Sub

End Class
