Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NahraniDat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form that replaces the member, work-duty, disciplinary and warden-inspection tables of the
    ''' working database with those of an external Jet database, adding a count per table to
    ''' TextBox1.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if disposing the component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(13, 13)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(615, 353)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "Nahrání dat připraveno!"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(13, 373)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 34)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Pokračuj"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(482, 372)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 34)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Storno"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'NahraniDat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 410)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "NahraniDat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nahrání skupiny dat"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' Path of the external source database. Every loader puts it unquoted into the Data Source of
    ''' its connection string.
    ''' </summary>
    Dim AdresaExternichDat As String

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies every Cleni row from the external database into the working one, after deleting all
    ''' existing rows there. With an empty source the target is still emptied and 0 is reported.
    ''' </summary>
    Private Sub NahrajCleny()
        ' ConAkt reads the external file and ConDat writes the working database. Neither is opened
        ' here, because Fill and Update open and close a closed connection themselves.
        Dim ConAkt As New OleDbConnection
        Dim ConDat As New OleDbConnection
        Dim sLine1a As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim sLine2 As String = "Data Source = " & AdresaExternichDat
        Dim sLine2a As String = "Data Source = " & AdresaDatabaze
        ConAkt.ConnectionString = sLine1a & sLine2
        ConDat.ConnectionString = sLine1a & sLine2a
        'Vymazu vsechny zaznamy
        Dim vyraz1 As String
        ' Jet SQL accepts "DELETE *", but most other engines reject the asterisk.
        vyraz1 = "DELETE * FROM Cleni"
        Dim adaptVymaz As OleDbDataAdapter = New OleDbDataAdapter(vyraz1, ConDat)
        Dim tabulkadatVymaz As DataSet = New DataSet
        ' Fill is used only to run the DELETE. The statement returns no rows, so the DataSet stays
        ' empty, but the rows are removed at once.
        adaptVymaz.Fill(tabulkadatVymaz, "Cleni")
        Dim vyraz As String
        vyraz = "SELECT * FROM Cleni"
        Dim adaptdat As OleDbDataAdapter = New OleDbDataAdapter(vyraz, ConDat)
        Dim tabulkadat As DataSet = New DataSet
        ' Must follow the delete. This fills the now-empty table and gives it the column schema
        ' that NewRow needs below.
        adaptdat.Fill(tabulkadat, "Cleni")
        'A nahrávám zde
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM Cleni", ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        Dim dr As DataRow
        adaptakt.Fill(tabulkaakt)
        ' Never referenced again, but creating it attaches it to adaptdat and supplies the INSERT
        ' command. Without it Update throws, because the adapter has no InsertCommand.
        Dim kontrola As OleDbCommandBuilder = New OleDbCommandBuilder(adaptdat)
        Dim pocet As Long = 0
        ' Only the columns listed are copied. A column absent from either table throws here,
        ' outside the Try, which stops the load after the target has been emptied.
        For i As Long = 0 To tabulkaakt.Rows.Count - 1
            dr = tabulkadat.Tables("Cleni").NewRow
            dr("Legitimace") = tabulkaakt.Rows(i)("Legitimace")
            dr("TitulPred") = tabulkaakt.Rows(i)("TitulPred")
            dr("Jmeno") = tabulkaakt.Rows(i)("Jmeno")
            dr("Prijmeni") = tabulkaakt.Rows(i)("Prijmeni")
            dr("TitulZa") = tabulkaakt.Rows(i)("TitulZa")
            dr("DatumNarozeni") = tabulkaakt.Rows(i)("DatumNarozeni")
            dr("Skupina2014") = tabulkaakt.Rows(i)("Skupina2014")
            dr("Skupina2015") = tabulkaakt.Rows(i)("Skupina2015")
            dr("Skupina2016") = tabulkaakt.Rows(i)("Skupina2016")
            dr("Skupina2017") = tabulkaakt.Rows(i)("Skupina2017")
            dr("Skupina2018") = tabulkaakt.Rows(i)("Skupina2018")
            dr("Skupina2019") = tabulkaakt.Rows(i)("Skupina2019")
            dr("Skupina2020") = tabulkaakt.Rows(i)("Skupina2020")
            dr("VekovaSkupina2014") = tabulkaakt.Rows(i)("VekovaSkupina2014")
            dr("VekovaSkupina2015") = tabulkaakt.Rows(i)("VekovaSkupina2015")
            dr("VekovaSkupina2016") = tabulkaakt.Rows(i)("VekovaSkupina2016")
            dr("VekovaSkupina2017") = tabulkaakt.Rows(i)("VekovaSkupina2017")
            dr("VekovaSkupina2018") = tabulkaakt.Rows(i)("VekovaSkupina2018")
            dr("VekovaSkupina2019") = tabulkaakt.Rows(i)("VekovaSkupina2019")
            dr("VekovaSkupina2020") = tabulkaakt.Rows(i)("VekovaSkupina2020")
            dr("StavClenstvi2014") = tabulkaakt.Rows(i)("StavClenstvi2014")
            dr("StavClenstvi2015") = tabulkaakt.Rows(i)("StavClenstvi2015")
            dr("StavClenstvi2016") = tabulkaakt.Rows(i)("StavClenstvi2016")
            dr("StavClenstvi2017") = tabulkaakt.Rows(i)("StavClenstvi2017")
            dr("StavClenstvi2018") = tabulkaakt.Rows(i)("StavClenstvi2018")
            dr("StavClenstvi2019") = tabulkaakt.Rows(i)("StavClenstvi2019")
            dr("StavClenstvi2020") = tabulkaakt.Rows(i)("StavClenstvi2020")
            dr("ClenOdRoku") = tabulkaakt.Rows(i)("ClenOdRoku")
            dr("BrigadniVyuziti") = tabulkaakt.Rows(i)("BrigadniVyuziti")
            dr("BrigadniOmezeni2014") = tabulkaakt.Rows(i)("BrigadniOmezeni2014")
            dr("BrigadniOmezeni2015") = tabulkaakt.Rows(i)("BrigadniOmezeni2015")
            dr("BrigadniOmezeni2016") = tabulkaakt.Rows(i)("BrigadniOmezeni2016")
            dr("BrigadniOmezeni2017") = tabulkaakt.Rows(i)("BrigadniOmezeni2017")
            dr("BrigadniOmezeni2018") = tabulkaakt.Rows(i)("BrigadniOmezeni2018")
            dr("BrigadniOmezeni2019") = tabulkaakt.Rows(i)("BrigadniOmezeni2019")
            dr("BrigadniOmezeni2020") = tabulkaakt.Rows(i)("BrigadniOmezeni2020")
            dr("Email") = tabulkaakt.Rows(i)("Email")
            dr("Telefon") = tabulkaakt.Rows(i)("Telefon")
            dr("Ulice") = tabulkaakt.Rows(i)("Ulice")
            dr("CP") = tabulkaakt.Rows(i)("CP")
            dr("Mesto") = tabulkaakt.Rows(i)("Mesto")
            dr("PSC") = tabulkaakt.Rows(i)("PSC")
            dr("PlatceBrigad") = tabulkaakt.Rows(i)("PlatceBrigad")
            dr("Zena") = tabulkaakt.Rows(i)("Zena")
            dr("Znacka") = tabulkaakt.Rows(i)("Znacka")
            dr("ListekVydal") = tabulkaakt.Rows(i)("ListekVydal")
            dr("ListekCislo") = tabulkaakt.Rows(i)("ListekCislo")
            dr("ListekPlatnost") = tabulkaakt.Rows(i)("ListekPlatnost")
            dr("Znamka2014") = tabulkaakt.Rows(i)("Znamka2014")
            dr("Znamka2015") = tabulkaakt.Rows(i)("Znamka2015")
            dr("Znamka2016") = tabulkaakt.Rows(i)("Znamka2016")
            dr("Znamka2017") = tabulkaakt.Rows(i)("Znamka2017")
            dr("Znamka2018") = tabulkaakt.Rows(i)("Znamka2018")
            dr("Znamka2019") = tabulkaakt.Rows(i)("Znamka2019")
            dr("Znamka2020") = tabulkaakt.Rows(i)("Znamka2020")
            ' Each row is sent as soon as it is added. pocet counts only rows whose Add and Update
            ' did not throw, and a failed row is not reported on its own.
            Try
                tabulkadat.Tables("Cleni").Rows.Add(dr)
                adaptdat.Update(tabulkadat, "Cleni")
                pocet = pocet + 1
            Catch ex As Exception
            End Try
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Karty členů - načteno " & pocet & " záznamů"
        ' Forces a repaint so the line appears while the next loader still blocks the UI thread.
        TextBox1.Refresh()
    End Sub

    Private Sub NahrajBrigady()
        Dim ConAkt As New OleDbConnection
        Dim ConDat As New OleDbConnection
        ' The table name carries the year, so if Letopocet is 2016 the table is Brigady2016. The
        ' same name is used in both databases, so both must have that year's table.
        Dim sAdBrigady As String = "Brigady" & Letopocet
        Dim sLine1a As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim sLine2 As String = "Data Source = " & AdresaExternichDat
        Dim sLine2a As String = "Data Source = " & AdresaDatabaze
        ConAkt.ConnectionString = sLine1a & sLine2
        ConDat.ConnectionString = sLine1a & sLine2a
        'Vymazu vsechny zaznamy
        Dim vyraz1 As String
        vyraz1 = "DELETE * FROM " & sAdBrigady
        Dim adaptVymaz As OleDbDataAdapter = New OleDbDataAdapter(vyraz1, ConDat)
        Dim tabulkadatVymaz As DataSet = New DataSet
        adaptVymaz.Fill(tabulkadatVymaz, sAdBrigady)

        Dim vyraz As String
        vyraz = "SELECT * FROM " & sAdBrigady
        Dim adaptdat As OleDbDataAdapter = New OleDbDataAdapter(vyraz, ConDat)
        Dim tabulkadat As DataSet = New DataSet
        adaptdat.Fill(tabulkadat, sAdBrigady)

        'A nahrávám zde
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM " & sAdBrigady, ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        Dim dr As DataRow
        adaptakt.Fill(tabulkaakt)
        Dim kontrola As OleDbCommandBuilder = New OleDbCommandBuilder(adaptdat)
        Dim pocet As Long = 0
        For i As Long = 0 To tabulkaakt.Rows.Count - 1
            dr = tabulkadat.Tables(sAdBrigady).NewRow
            dr("IDClena") = tabulkaakt.Rows(i)("IDClena")
            dr("Hodiny") = tabulkaakt.Rows(i)("Hodiny")
            dr("Datum") = tabulkaakt.Rows(i)("Datum")
            dr("FormaPlneni") = tabulkaakt.Rows(i)("FormaPlneni")
            dr("Misto") = tabulkaakt.Rows(i)("Misto")
            dr("Prace") = tabulkaakt.Rows(i)("Prace")
            dr("Kontroloval") = tabulkaakt.Rows(i)("Kontroloval")
            Try
                tabulkadat.Tables(sAdBrigady).Rows.Add(dr)
                adaptdat.Update(tabulkadat, sAdBrigady)
                pocet = pocet + 1
            Catch ex As Exception
            End Try
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Brigady " & Letopocet & " - načteno " & pocet & " záznamů"
        TextBox1.Refresh()
    End Sub

    Private Sub NahrajKarnaOpatreni()
        Dim ConAkt As New OleDbConnection
        Dim ConDat As New OleDbConnection
        ' Not year-suffixed, unlike the work-duty and inspection tables.
        Dim sAdKarnaOpatreni As String = "KarnaOpatreni"
        Dim sLine1a As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim sLine2 As String = "Data Source = " & AdresaExternichDat
        Dim sLine2a As String = "Data Source = " & AdresaDatabaze
        ConAkt.ConnectionString = sLine1a & sLine2
        ConDat.ConnectionString = sLine1a & sLine2a
        'Vymazu vsechny zaznamy
        Dim vyraz1 As String
        vyraz1 = "DELETE * FROM " & sAdKarnaOpatreni
        Dim adaptVymaz As OleDbDataAdapter = New OleDbDataAdapter(vyraz1, ConDat)
        Dim tabulkadatVymaz As DataSet = New DataSet
        adaptVymaz.Fill(tabulkadatVymaz, sAdKarnaOpatreni)

        Dim vyraz As String
        vyraz = "SELECT * FROM " & sAdKarnaOpatreni
        Dim adaptdat As OleDbDataAdapter = New OleDbDataAdapter(vyraz, ConDat)
        Dim tabulkadat As DataSet = New DataSet
        adaptdat.Fill(tabulkadat, sAdKarnaOpatreni)

        'A nahrávám zde
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM " & sAdKarnaOpatreni, ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        Dim dr As DataRow
        adaptakt.Fill(tabulkaakt)
        Dim kontrola As OleDbCommandBuilder = New OleDbCommandBuilder(adaptdat)
        Dim pocet As Long = 0
        For i As Long = 0 To tabulkaakt.Rows.Count - 1
            dr = tabulkadat.Tables(sAdKarnaOpatreni).NewRow
            dr("IDClena") = tabulkaakt.Rows(i)("IDClena")
            dr("Organ") = tabulkaakt.Rows(i)("Organ")
            dr("Opatreni") = tabulkaakt.Rows(i)("Opatreni")
            dr("Odklad") = tabulkaakt.Rows(i)("Odklad")
            dr("Datum") = tabulkaakt.Rows(i)("Datum")
            dr("Duvod") = tabulkaakt.Rows(i)("Duvod")
            dr("PlatiDo") = tabulkaakt.Rows(i)("PlatiDo")
            Try
                tabulkadat.Tables(sAdKarnaOpatreni).Rows.Add(dr)
                adaptdat.Update(tabulkadat, sAdKarnaOpatreni)
                pocet = pocet + 1
            Catch ex As Exception
            End Try
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Kárná opatření - načteno " & pocet & " záznamů"
        TextBox1.Refresh()
    End Sub

    Private Sub NahrajKontrolyRS()
        Dim ConAkt As New OleDbConnection
        Dim ConDat As New OleDbConnection
        ' Same year suffix as the work-duty table, so if Letopocet is 2016 the table is
        ' KontrolyRS2016.
        Dim sAdKontrolyRS As String = "KontrolyRS" & Letopocet
        Dim sLine1a As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim sLine2 As String = "Data Source = " & AdresaExternichDat
        Dim sLine2a As String = "Data Source = " & AdresaDatabaze
        ConAkt.ConnectionString = sLine1a & sLine2
        ConDat.ConnectionString = sLine1a & sLine2a
        'Vymazu vsechny zaznamy
        Dim vyraz1 As String
        vyraz1 = "DELETE * FROM " & sAdKontrolyRS
        Dim adaptVymaz As OleDbDataAdapter = New OleDbDataAdapter(vyraz1, ConDat)
        Dim tabulkadatVymaz As DataSet = New DataSet
        adaptVymaz.Fill(tabulkadatVymaz, sAdKontrolyRS)

        Dim vyraz As String
        vyraz = "SELECT * FROM " & sAdKontrolyRS
        Dim adaptdat As OleDbDataAdapter = New OleDbDataAdapter(vyraz, ConDat)
        Dim tabulkadat As DataSet = New DataSet
        adaptdat.Fill(tabulkadat, sAdKontrolyRS)

        'A nahrávám zde
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM " & sAdKontrolyRS, ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        Dim dr As DataRow
        adaptakt.Fill(tabulkaakt)
        Dim kontrola As OleDbCommandBuilder = New OleDbCommandBuilder(adaptdat)
        Dim pocet As Long = 0
        For i As Long = 0 To tabulkaakt.Rows.Count - 1
            dr = tabulkadat.Tables(sAdKontrolyRS).NewRow
            dr("CisloRS") = tabulkaakt.Rows(i)("CisloRS")
            dr("Datum") = tabulkaakt.Rows(i)("Datum")
            dr("Revir") = tabulkaakt.Rows(i)("Revir")
            dr("IDClena") = tabulkaakt.Rows(i)("IDClena")
            Try
                tabulkadat.Tables(sAdKontrolyRS).Rows.Add(dr)
                adaptdat.Update(tabulkadat, sAdKontrolyRS)
                pocet = pocet + 1
            Catch ex As Exception
            End Try
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Kontroly RS " & Letopocet & " - načteno " & pocet & " záznamů"
        TextBox1.Refresh()
    End Sub

End Class
