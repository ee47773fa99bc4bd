' Copies the payment codebook in CiselnikPlatby from the working year Letopocet to the following
' year, in the database at AdresaDatabaze. Load counts the rows stored for both years and shows
' the copy button only when the working year has rows and the next year has none. Button1 then
' copies the rows with a single INSERT ... SELECT statement.
Imports System.Data.OleDb

Public Class KopieRokuCiselnikuPlateb

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub KopieRokuCiselnikuPlateb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Database As New OleDbConnection
        Dim Prikaz As OleDbDataAdapter
        Database.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Prikaz = New OleDbDataAdapter("SELECT * FROM CiselnikPlatby WHERE PlatnostRok = " & Letopocet, Database)
        Dim Dat As New DataSet
        Prikaz.Fill(Dat, "CiselnikPlatby")
        Dim PocetLetos As Integer
        PocetLetos = Dat.Tables(0).Rows.Count

        Prikaz = New OleDbDataAdapter("SELECT * FROM CiselnikPlatby WHERE PlatnostRok = " & Letopocet + 1, Database)
        Dat = New DataSet
        Prikaz.Fill(Dat, "CiselnikPlatby")
        Dim PocetPristi As Integer
        PocetPristi = Dat.Tables(0).Rows.Count

        ' Both checks can fire at once, showing two messages; either one hides the copy button.
        If PocetLetos = 0 Then
            MsgBox("Pro rok " & Letopocet & " nejsou definované žádné záznamy číselníku plateb!")
            Button1.Visible = False
        End If

        If PocetPristi > 0 Then
            MsgBox("Pro rok " & Letopocet + 1 & " již byly definovány záznamy - nelze provést načtení z minulého roku!")
            Button1.Visible = False
        End If

        ' Example: with Letopocet 2015, 12 rows for 2015 and none for 2016, the label announces
        ' copying 12 records from 2015 to 2016.
        If PocetLetos > 0 And PocetPristi = 0 Then
            Label1.Text() = "Je připaveno kopírování " & PocetLetos & " záznamů číselníku plateb" & Chr(13) & _
            "platného pro rok " & Letopocet & " do číselníku pro rok " & Letopocet + 1 & "!"
        Else
            Label1.Text() = "Převod dat zrušen!"
        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Database As New OleDbConnection
        Dim Prikaz As OleDbDataAdapter
        Dim Sql As String
        ' The form closes first, but this handler still runs the insert and shows the result
        ' messages afterwards.
        Me.Close()

        Database.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Try
            ' An INSERT without a column list fills the table's columns by position, so the
            ' selected columns must match the column order of CiselnikPlatby.
            Sql = "INSERT INTO CiselnikPlatby SELECT TextPopis, Castka, Pohyb, '" & Letopocet + 1 & "' as PlatnostRok FROM CiselnikPlatby WHERE PlatnostRok = " & Letopocet
            Prikaz = New OleDbDataAdapter(Sql, Database)
            Dim Dat As New DataSet
            ' Fill runs the INSERT here, and the DataSet stays empty because the statement returns
            ' no rows.
            Prikaz.Fill(Dat, "CiselnikPlatby")
            MsgBox("Číselník vytvořen!" & Chr(13) & _
            "Jeho obsah uvidéte až pro přepnutí do následujícího Aktivního roku!")
        Catch ex As Exception
            MsgBox("Číselník se nepodařilo vytvořit!")
        End Try

    End Sub
End Class
