Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Math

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
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM Cleni", ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        adaptakt.Fill(tabulkaakt)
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
        Dim dr As DataRow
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
            ' did not throw, and the error of a failed row is added to TextBox1.
            Try
                tabulkadat.Tables("Cleni").Rows.Add(dr)
                adaptdat.Update(tabulkadat, "Cleni")
                pocet = pocet + 1
            Catch ex As Exception
                dr.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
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
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM " & sAdBrigady, ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        adaptakt.Fill(tabulkaakt)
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
        Dim dr As DataRow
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
                dr.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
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
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM " & sAdKarnaOpatreni, ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        adaptakt.Fill(tabulkaakt)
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
        Dim dr As DataRow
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
                dr.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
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
        Dim adaptakt As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM " & sAdKontrolyRS, ConAkt)
        Dim tabulkaakt As DataTable = New DataTable
        adaptakt.Fill(tabulkaakt)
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
        Dim dr As DataRow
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
                dr.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
            End Try
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Kontroly RS " & Letopocet & " - načteno " & pocet & " záznamů"
        TextBox1.Refresh()
    End Sub


#Region "Subs"

    ''' <summary>
    ''' Replaces the whole Majetek table in the current database with the rows of the same table in
    ''' the older one, then appends the loaded count to TextBox1. Both databases must contain a
    ''' table named Majetek with every column listed below.
    ''' </summary>
    Private Sub NahrajMajetek()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Majetek"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        ' Both files are opened with the Jet 4.0 provider, which reads .mdb files, so the older
        ' and the current database must both be in that format.
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        ' The older database is read before the target table is emptied. A missing file or table
        ' throws here, nothing in this sub catches it, and Majetek stays as it was in the current
        ' database.
        NovyAdapterPridejSelect.Fill(DataTable)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        ' Fill runs whatever command the adapter holds, so this executes the DELETE. It opens and
        ' closes NovaDB itself and returns no rows, and the DataSet is discarded on the next line.
        ' TabulkaAktualni is concatenated into the SQL text, so it must stay a plain table name.
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        ' After the DELETE this returns no rows. It is kept for the column schema of the target
        ' table, which NewRow uses to build rows with that table's columns and types.
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        ' Counts only rows whose Add and Update both succeed; for example, 120 source rows with 3
        ' rejected report 117. An empty source table leaves the target empty and reports 0.
        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            ' The new row has the columns of the current database's table, not the older one's. A
            ' column present only in the older table is never carried over.
            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            ' Only the columns listed here are copied, and any other column of the target row
            ' keeps its default value. Each name must exist in both tables exactly as written,
            ' including the accented MernáJednotka.
            Prazdny.Item("Nazev") = DataTable.Rows(Radek).Item("Nazev")
            Prazdny.Item("InventarniCislo") = DataTable.Rows(Radek).Item("InventarniCislo")
            Prazdny.Item("Skupina") = DataTable.Rows(Radek).Item("Skupina")
            Prazdny.Item("DatumPorizeni") = DataTable.Rows(Radek).Item("DatumPorizeni")
            Prazdny.Item("Kusu") = DataTable.Rows(Radek).Item("Kusu")
            Prazdny.Item("MernáJednotka") = DataTable.Rows(Radek).Item("MernáJednotka")
            Prazdny.Item("CenaZaJednotku") = DataTable.Rows(Radek).Item("CenaZaJednotku")
            Prazdny.Item("Osoba") = DataTable.Rows(Radek).Item("Osoba")
            Prazdny.Item("Misto") = DataTable.Rows(Radek).Item("Misto")

            ' Any exception from Add or Update is caught and its message added to TextBox1. That
            ' row is skipped and not counted, and the loop goes on with the next row.
            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                ' Update sends only rows in the Added state, so here each call inserts the one new
                ' row, and on success marks it Unchanged so it is not sent again. A row whose
                ' INSERT fails is removed in the Catch, so no later Update call sends it again.
                ' The INSERT command comes from the OleDbCommandBuilder
                ' attached to AdapterVymazSelect. That builder must be created after
                ' AdapterVymazSelect is reassigned to the SELECT adapter, because the DELETE
                ' adapter is a different object.
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
                Prazdny.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next

        ' Each call appends its own line, so over a run the box holds one line per loaded table.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Majetek" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        ' The subs run on the UI thread, and the form does not repaint until control returns to
        ' the message loop. Refresh shows each table's line as soon as it is written.
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for MimoradneUlovky. The older table is read, then the target
    ''' table is emptied and filled row by row, and only successful inserts are counted.
    ''' </summary>
    Private Sub NahrajMimoradneUlovky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "MimoradneUlovky"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            ' IDClena is copied as stored, so each catch keeps the member ID it had in the older
            ' database.
            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Ryba") = DataTable.Rows(Radek).Item("Ryba")
            Prazdny.Item("Hmotnost") = DataTable.Rows(Radek).Item("Hmotnost")
            Prazdny.Item("Delka") = DataTable.Rows(Radek).Item("Delka")
            Prazdny.Item("Lovec") = DataTable.Rows(Radek).Item("Lovec")
            Prazdny.Item("Revir") = DataTable.Rows(Radek).Item("Revir")
            Prazdny.Item("Datum") = DataTable.Rows(Radek).Item("Datum")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
                Prazdny.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Mimořádné úlovky" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for Poznamky.
    ''' </summary>
    Private Sub NahrajPoznamky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Poznamky"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            ' Only IDClena, Datum and Poznamka are copied; any other target column keeps its
            ' default.
            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Datum") = DataTable.Rows(Radek).Item("Datum")
            Prazdny.Item("Poznamka") = DataTable.Rows(Radek).Item("Poznamka")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
                Prazdny.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Poznamky k členům" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for the yearly permit table, whose name is "Povolenky" followed
    ''' by Letopocet. A table with that exact name must exist in both databases, and only that
    ''' year's table is emptied and reloaded.
    ''' </summary>
    Private Sub NahrajPovolenky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Povolenky" & Letopocet

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Drzitel") = DataTable.Rows(Radek).Item("Drzitel")
            Prazdny.Item("Kupon") = DataTable.Rows(Radek).Item("Kupon")
            Prazdny.Item("Legitimace") = DataTable.Rows(Radek).Item("Legitimace")
            Prazdny.Item("Adresa") = DataTable.Rows(Radek).Item("Adresa")
            Prazdny.Item("DatumNarozeni") = DataTable.Rows(Radek).Item("DatumNarozeni")
            Prazdny.Item("Vraceno") = DataTable.Rows(Radek).Item("Vraceno")
            Prazdny.Item("ListekCislo") = DataTable.Rows(Radek).Item("ListekCislo")
            Prazdny.Item("ListekVydal") = DataTable.Rows(Radek).Item("ListekVydal")
            Prazdny.Item("ListekPlatnost") = DataTable.Rows(Radek).Item("ListekPlatnost")
            Prazdny.Item("PovolenkuVydal") = DataTable.Rows(Radek).Item("PovolenkuVydal")
            Prazdny.Item("ZMO") = DataTable.Rows(Radek).Item("ZMO")
            Prazdny.Item("PlatnostOd") = DataTable.Rows(Radek).Item("PlatnostOd")
            Prazdny.Item("PlatnostDo") = DataTable.Rows(Radek).Item("PlatnostDo")
            Prazdny.Item("DatumVydani") = DataTable.Rows(Radek).Item("DatumVydani")
            Prazdny.Item("Host") = DataTable.Rows(Radek).Item("Host")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
                Prazdny.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next

        ' The year is part of the report line so the user can see which yearly table was loaded.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Povolenky " & CStr(Letopocet) & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for Prestupky.
    ''' </summary>
    Private Sub NahrajPrestupky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Prestupky"

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Osoba") = DataTable.Rows(Radek).Item("Osoba")
            Prazdny.Item("Datum") = DataTable.Rows(Radek).Item("Datum")
            Prazdny.Item("Hodina") = DataTable.Rows(Radek).Item("Hodina")
            ' "Místo" with the accent and ReseneiPoProjednani must match the column names in both
            ' tables exactly as written.
            Prazdny.Item("Místo") = DataTable.Rows(Radek).Item("Místo")
            Prazdny.Item("Popis") = DataTable.Rows(Radek).Item("Popis")
            Prazdny.Item("SetreniNaMiste") = DataTable.Rows(Radek).Item("SetreniNaMiste")
            Prazdny.Item("DatumProjednani") = DataTable.Rows(Radek).Item("DatumProjednani")
            Prazdny.Item("ReseneiPoProjednani") = DataTable.Rows(Radek).Item("ReseneiPoProjednani")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
                Prazdny.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Přestupky" & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajMajetek for the yearly catch table, named "Ulovky" followed by
    ''' Letopocet. Only that year's table is emptied and reloaded, and it must exist in both
    ''' databases.
    ''' </summary>
    Private Sub NahrajUlovky()

        Dim Radek As Long

        Dim AdapterVymazSelect As OleDbDataAdapter
        Dim NovyAdapterPridejSelect As OleDbDataAdapter
        Dim NovyAdapterPridejUpdate As OleDbCommandBuilder
        Dim ExternaDB As New OleDbConnection
        Dim NovaDB As New OleDbConnection
        Dim UkazatelNastaveni As String
        Dim UkazatelExterniDB As String
        Dim UkazatelNovaDB As String
        Dim TabulkaAktualni As String

        Dim DataSet As DataSet
        Dim Prazdny As DataRow
        Dim DataTable As DataTable
        Dim Pocitadlo As Long

        'aktualni tabulka pro aktualizace (tabulka ve starsi databazi)
        TabulkaAktualni = "Ulovky" & Letopocet

        'vytvorim ukazatel na databazi
        UkazatelNastaveni = ("PROVIDER=Microsoft.Jet.OLEDB.4.0;")
        UkazatelExterniDB = ("Data Source = " & AdresaExternichDat)
        UkazatelNovaDB = ("Data Source = " & AdresaDatabaze)

        'pripojim se k technologicke databazi
        ExternaDB.ConnectionString = (UkazatelNastaveni & UkazatelExterniDB)
        NovaDB.ConnectionString = (UkazatelNastaveni & UkazatelNovaDB)

        'Naplni DataTable z externi databaze
        NovyAdapterPridejSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, ExternaDB)
        DataTable = New DataTable
        NovyAdapterPridejSelect.Fill(DataTable)

        'Adapter uklidi vsechny zaznamy v tabulce
        AdapterVymazSelect = New OleDbDataAdapter("DELETE * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'Adapter nacte do DataSetu zaznamy tabulky
        AdapterVymazSelect = New OleDbDataAdapter("SELECT * FROM " & TabulkaAktualni, NovaDB)
        DataSet = New DataSet
        AdapterVymazSelect.Fill(DataSet, TabulkaAktualni)

        'propojim DataSet s DataTable a zajistim automaticky prikaz Update
        NovyAdapterPridejUpdate = New OleDbCommandBuilder(AdapterVymazSelect)

        Pocitadlo = 0 'vynuluju pocitadlo zaznamu

        'postupne data prenesu do nove DB
        For Radek = 0 To DataTable.Rows.Count - 1

            Prazdny = DataSet.Tables(TabulkaAktualni).NewRow 'DataRow do ktereho budu kopirovat

            Prazdny.Item("IDClena") = DataTable.Rows(Radek).Item("IDClena")
            Prazdny.Item("Kupon") = DataTable.Rows(Radek).Item("Kupon")
            Prazdny.Item("Revir") = DataTable.Rows(Radek).Item("Revir")
            Prazdny.Item("Podrevir") = DataTable.Rows(Radek).Item("Podrevir")
            Prazdny.Item("Dochazky") = DataTable.Rows(Radek).Item("Dochazky")
            Prazdny.Item("KaprKS") = DataTable.Rows(Radek).Item("KaprKS")
            Prazdny.Item("KaprKG") = DataTable.Rows(Radek).Item("KaprKG")
            Prazdny.Item("LinKS") = DataTable.Rows(Radek).Item("LinKS")
            Prazdny.Item("LinKG") = DataTable.Rows(Radek).Item("LinKG")
            Prazdny.Item("CejnKS") = DataTable.Rows(Radek).Item("CejnKS")
            Prazdny.Item("CejnKG") = DataTable.Rows(Radek).Item("CejnKG")
            Prazdny.Item("TloustKS") = DataTable.Rows(Radek).Item("TloustKS")
            Prazdny.Item("TloustKG") = DataTable.Rows(Radek).Item("TloustKG")
            Prazdny.Item("OkounKS") = DataTable.Rows(Radek).Item("OkounKS")
            Prazdny.Item("OkounKG") = DataTable.Rows(Radek).Item("OkounKG")
            Prazdny.Item("ParmaKS") = DataTable.Rows(Radek).Item("ParmaKS")
            Prazdny.Item("ParmaKG") = DataTable.Rows(Radek).Item("ParmaKG")
            Prazdny.Item("OstroretkaKS") = DataTable.Rows(Radek).Item("OstroretkaKS")
            Prazdny.Item("OstroretkaKG") = DataTable.Rows(Radek).Item("OstroretkaKG")
            Prazdny.Item("PodoustevKS") = DataTable.Rows(Radek).Item("PodoustevKS")
            Prazdny.Item("PodoustevKG") = DataTable.Rows(Radek).Item("PodoustevKG")
            Prazdny.Item("StikaKS") = DataTable.Rows(Radek).Item("StikaKS")
            Prazdny.Item("StikaKG") = DataTable.Rows(Radek).Item("StikaKG")
            Prazdny.Item("CandatKS") = DataTable.Rows(Radek).Item("CandatKS")
            Prazdny.Item("CandatKG") = DataTable.Rows(Radek).Item("CandatKG")
            Prazdny.Item("SumecKS") = DataTable.Rows(Radek).Item("SumecKS")
            Prazdny.Item("SumecKG") = DataTable.Rows(Radek).Item("SumecKG")
            Prazdny.Item("UhorKS") = DataTable.Rows(Radek).Item("UhorKS")
            Prazdny.Item("UhorKG") = DataTable.Rows(Radek).Item("UhorKG")
            Prazdny.Item("PObecnyKS") = DataTable.Rows(Radek).Item("PObecnyKS")
            Prazdny.Item("PObecnyKG") = DataTable.Rows(Radek).Item("PObecnyKG")
            Prazdny.Item("PDuhovyKS") = DataTable.Rows(Radek).Item("PDuhovyKS")
            Prazdny.Item("PDuhovyKG") = DataTable.Rows(Radek).Item("PDuhovyKG")
            Prazdny.Item("LipanKS") = DataTable.Rows(Radek).Item("LipanKS")
            Prazdny.Item("LipanKG") = DataTable.Rows(Radek).Item("LipanKG")
            Prazdny.Item("SivenKS") = DataTable.Rows(Radek).Item("SivenKS")
            Prazdny.Item("SivenKG") = DataTable.Rows(Radek).Item("SivenKG")
            Prazdny.Item("BolenKS") = DataTable.Rows(Radek).Item("BolenKS")
            Prazdny.Item("BolenKG") = DataTable.Rows(Radek).Item("BolenKG")
            Prazdny.Item("ManenaKS") = DataTable.Rows(Radek).Item("ManenaKS")
            Prazdny.Item("ManenaKG") = DataTable.Rows(Radek).Item("ManenaKG")
            Prazdny.Item("HlavatkaKS") = DataTable.Rows(Radek).Item("HlavatkaKS")
            Prazdny.Item("HlavatkaKG") = DataTable.Rows(Radek).Item("HlavatkaKG")
            Prazdny.Item("AmurKS") = DataTable.Rows(Radek).Item("AmurKS")
            Prazdny.Item("AmurKG") = DataTable.Rows(Radek).Item("AmurKG")
            Prazdny.Item("TolstolobikKS") = DataTable.Rows(Radek).Item("TolstolobikKS")
            Prazdny.Item("TolstolobikKG") = DataTable.Rows(Radek).Item("TolstolobikKG")
            Prazdny.Item("KarasKS") = DataTable.Rows(Radek).Item("KarasKS")
            Prazdny.Item("KarasKG") = DataTable.Rows(Radek).Item("KarasKG")
            Prazdny.Item("MnikKS") = DataTable.Rows(Radek).Item("MnikKS")
            Prazdny.Item("MnikKG") = DataTable.Rows(Radek).Item("MnikKG")
            Prazdny.Item("JesenKS") = DataTable.Rows(Radek).Item("JesenKS")
            Prazdny.Item("JesenKG") = DataTable.Rows(Radek).Item("JesenKG")
            Prazdny.Item("OstatniKS") = DataTable.Rows(Radek).Item("OstatniKS")
            Prazdny.Item("OstatniKG") = DataTable.Rows(Radek).Item("OstatniKG")
            ' CelkemKS and CelkemKG are copied as stored, not recomputed from the per-species
            ' columns, so the totals match whatever the older database held.
            Prazdny.Item("CelkemKS") = DataTable.Rows(Radek).Item("CelkemKS")
            Prazdny.Item("CelkemKG") = DataTable.Rows(Radek).Item("CelkemKG")

            Try
                DataSet.Tables(TabulkaAktualni).Rows.Add(Prazdny) 'pridam zaznam do DataSetu
                AdapterVymazSelect.Update(DataSet, TabulkaAktualni) 'zaznam uploadnu do DB

                Pocitadlo = Pocitadlo + 1 'navysim pocitadlo zaznamu
            Catch ex As Exception
                Prazdny.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next

        ' The year is part of the report line so the user can see which yearly table was loaded.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Úlovky " & CStr(Letopocet) & " - načteno " & CStr(Pocitadlo) & " záznamů"

        TextBox1.Refresh()
    End Sub

#End Region

    ''' <summary>
    ''' Replaces the rows of the local Vyznamenani table with those of the external file. The order
    ''' is: read the external rows, delete the local rows, load the local column layout, insert them
    ''' one at a time, then log the count. The loaders below repeat these steps with another table
    ''' and column list.
    ''' </summary>
    Private Sub NahrajVyznamenani()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        ' This one name is used for the local table, the external table and the DataSet table, so
        ' all three must match.
        TabulkaDoDatasetu = "Vyznamenani"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' The Jet 4.0 OLE DB provider is available only to 32-bit processes and opens .mdb files.
        ' Both databases are opened through it.
        Data_Source = "Data Source = " & AdresaExternichDat
        ' Rows in this database are deleted and rewritten. The external file is only read.
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        ' A missing external file or table throws here, before the local table is touched.
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        ' Fill is used here only to run the DELETE. It opens and closes the connection on its own,
        ' and the delete is committed at once. If anything later in this Sub throws, the local
        ' table is left empty.
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        ' The table is now empty, so this loads no rows. It only gives the DataSet the local
        ' column layout, which NewRow below depends on.
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        ' CmdBuilder is never used again, but it has to exist: it supplies the INSERT command that
        ' Adapter.Update needs for added rows. It works from the SELECT statement of the adapter
        ' it is given, so it is built only after Adapter has been switched to the SELECT.
        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        ' If the external table is empty, the loop does not run and the log reads "načteno 0
        ' záznamů", but the local table has still been emptied.
        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            ' NewRow takes the local table's columns, so the names set below must exist locally.
            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            ' Only the columns listed here are copied, and any other local column stays unset in
            ' the new row. Item throws if either table lacks a name, and since that happens
            ' outside the Try, it ends the Sub after the local table has already been emptied.
            NovaRadka.Item("IDClena") = TabulkaNacist.Rows(CyklusHlavni).Item("IDClena")
            NovaRadka.Item("Vyznamenani") = TabulkaNacist.Rows(CyklusHlavni).Item("Vyznamenani")
            NovaRadka.Item("Datum") = TabulkaNacist.Rows(CyklusHlavni).Item("Datum")
            NovaRadka.Item("Duvod") = TabulkaNacist.Rows(CyklusHlavni).Item("Duvod")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                ' Each row is sent on its own, so one failing row does not end the loop. Update
                ' sends only rows in the Added state and marks them unchanged on success, so rows
                ' already written are not sent again.
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                ' A row is counted only when both Add and Update return without an exception. A
                ' failed row is removed and its error added to the log.
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Vyznamenání - načteno " & CisloPolozkyNahrano & " záznamů"
        ' Refresh repaints the text box at once, so the line appears even while the next loader
        ' keeps the form busy.
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps as NahrajVyznamenani for Zarybneni. All nine columns below must exist in both
    ''' files.
    ''' </summary>
    Private Sub NahrajZarybneni()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "Zarybneni"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Rok") = TabulkaNacist.Rows(CyklusHlavni).Item("Rok")
            NovaRadka.Item("Revir") = TabulkaNacist.Rows(CyklusHlavni).Item("Revir")
            NovaRadka.Item("Podrevir") = TabulkaNacist.Rows(CyklusHlavni).Item("Podrevir")
            NovaRadka.Item("Ryba") = TabulkaNacist.Rows(CyklusHlavni).Item("Ryba")
            NovaRadka.Item("Vek") = TabulkaNacist.Rows(CyklusHlavni).Item("Vek")
            NovaRadka.Item("RybaKG") = TabulkaNacist.Rows(CyklusHlavni).Item("RybaKG")
            NovaRadka.Item("RybaKS") = TabulkaNacist.Rows(CyklusHlavni).Item("RybaKS")
            NovaRadka.Item("RybaCena") = TabulkaNacist.Rows(CyklusHlavni).Item("RybaCena")
            NovaRadka.Item("Datum") = TabulkaNacist.Rows(CyklusHlavni).Item("Datum")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Zarybnění - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikKontroloval. Only the Kontroloval column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikBrigadyKontroloval()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikKontroloval"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Kontroloval") = TabulkaNacist.Rows(CyklusHlavni).Item("Kontroloval")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Brigády kontroloval - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMistoPrace. Only the MistoPrace column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikBrigadyMisto()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMistoPrace"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("MistoPrace") = TabulkaNacist.Rows(CyklusHlavni).Item("MistoPrace")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Brigády místo práce - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikPrace. Only the Prace column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikBrigadyPrace()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikPrace"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Prace") = TabulkaNacist.Rows(CyklusHlavni).Item("Prace")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Brigády popis práce - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikPovolenkuvydal. Only the PovolenkuVydal column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikPovolenkuVydal()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikPovolenkuvydal"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("PovolenkuVydal") = TabulkaNacist.Rows(CyklusHlavni).Item("PovolenkuVydal")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Povolenku vydal - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMajetekSkupiny. Only the Skupina column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikMajetekSkupiny()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMajetekSkupiny"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Skupina") = TabulkaNacist.Rows(CyklusHlavni).Item("Skupina")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Skupiny majetku - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMajetekOsoby. Only the Osoba column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikMajetekOdpovida()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMajetekOsoby"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Osoba") = TabulkaNacist.Rows(CyklusHlavni).Item("Osoba")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Odpovídá za majetek - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikMajetekMista. Only the Misto column is copied.
    ''' </summary>
    Private Sub NahrajCiselnikmajetekUmisteni()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikMajetekMista"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("Misto") = TabulkaNacist.Rows(CyklusHlavni).Item("Misto")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Umístění majetku - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikRS. All six columns below must exist in both files.
    ''' </summary>
    Private Sub NahrajCiselnikCleniRS()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikRS"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("CisloRS") = TabulkaNacist.Rows(CyklusHlavni).Item("CisloRS")
            NovaRadka.Item("JmenoRS") = TabulkaNacist.Rows(CyklusHlavni).Item("JmenoRS")
            NovaRadka.Item("Pusobnost") = TabulkaNacist.Rows(CyklusHlavni).Item("Pusobnost")
            NovaRadka.Item("PlatiOd") = TabulkaNacist.Rows(CyklusHlavni).Item("PlatiOd")
            NovaRadka.Item("PlatiDo") = TabulkaNacist.Rows(CyklusHlavni).Item("PlatiDo")
            NovaRadka.Item("Poznamka") = TabulkaNacist.Rows(CyklusHlavni).Item("Poznamka")

            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Členi RS - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Same steps for CiselnikPlatby. All four columns below must exist in both files.
    ''' </summary>
    Private Sub NahrajCiselnikPlatby()

        Dim CmdBuilder As OleDbCommandBuilder
        Dim ConnExterniDatabaze As New OleDbConnection()
        Dim ConnInterniDatabaze As New OleDbConnection()
        Dim Adapter As OleDbDataAdapter
        Dim AdapterPom As OleDbDataAdapter
        Dim Provider As String
        Dim Data_Source As String
        Dim Data_Source2 As String
        Dim TabulkaDoDatasetu As String
        Dim DataSet As DataSet
        Dim NovaRadka As DataRow
        Dim TabulkaNacist As DataTable
        Dim CyklusHlavni As Long
        Dim CisloPolozkyNahrano As Long

        TabulkaDoDatasetu = "CiselnikPlatby"

        'definice provideru a cesta k pozadovanym rozhranim
        Provider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Data_Source = "Data Source = " & AdresaExternichDat
        Data_Source2 = "Data Source = " & AdresaDatabaze

        'inicializace spojeni s databazi
        ConnExterniDatabaze.ConnectionString = Provider & Data_Source
        ConnInterniDatabaze.ConnectionString = Provider & Data_Source2

        'zavolani dat k nacteni
        AdapterPom = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnExterniDatabaze)
        TabulkaNacist = New DataTable()
        AdapterPom.Fill(TabulkaNacist)

        'vymazani tabulky
        Adapter = New OleDbDataAdapter("DELETE * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        'zavolani dat
        Adapter = New OleDbDataAdapter("SELECT * FROM " & TabulkaDoDatasetu, ConnInterniDatabaze)
        DataSet = New DataSet()
        Adapter.Fill(DataSet, TabulkaDoDatasetu)

        CmdBuilder = New OleDbCommandBuilder(Adapter)

        CisloPolozkyNahrano = 0

        For CyklusHlavni = 0 To TabulkaNacist.Rows.Count - 1

            NovaRadka = DataSet.Tables(TabulkaDoDatasetu).NewRow

            NovaRadka.Item("TextPopis") = TabulkaNacist.Rows(CyklusHlavni).Item("TextPopis")
            NovaRadka.Item("Castka") = TabulkaNacist.Rows(CyklusHlavni).Item("Castka")
            NovaRadka.Item("Pohyb") = TabulkaNacist.Rows(CyklusHlavni).Item("Pohyb")
            NovaRadka.Item("PlatnostRok") = TabulkaNacist.Rows(CyklusHlavni).Item("PlatnostRok")


            Try
                DataSet.Tables(TabulkaDoDatasetu).Rows.Add(NovaRadka)
                Adapter.Update(DataSet, TabulkaDoDatasetu)
                CisloPolozkyNahrano += 1
            Catch ex As Exception
                NovaRadka.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
            End Try
        Next
        TextBox1.Text = TextBox1.Text & vbNewLine & "Číselník Plateb - načteno " & CisloPolozkyNahrano & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Replaces the whole CiselnikReviru table in the internal database with the rows of the same
    ''' table in the external one, then reports how many were inserted.
    ''' </summary>
    Private Sub NahrajCiselnikReviry()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim P As Long
        Dim r As DataRow

        Tabulka = "CiselnikReviru"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        ' Both connections use the Jet 4.0 provider and differ only in the Data Source path.
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'vymazání dat v databázi
        STR_Query = "DELETE * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        ' Fill runs the adapter's select command, which here is the DELETE, so this call empties
        ' the target table. It returns no rows, and the DataSet is replaced on the next step.
        oleDA.Fill(dsZeExcelu, Tabulka)

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        ' Reloading after the delete gives an empty table with the target schema for NewRow. The
        ' command builder below attaches to this adapter, not the DELETE one, so this SELECT is
        ' what its INSERT is built from.
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        P = 0
        ' With an empty source table the loop does not run, the target stays empty after the
        ' delete, and 0 is reported.
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            r = dsZeExcelu.Tables(Tabulka).NewRow
            ' The source table must have every named column. A missing one throws here, outside
            ' the Try, and ends the import.
            r.Item("Cislo") = dtzeExcelu.Rows(Stav).Item("Cislo")
            r.Item("Nazev") = dtzeExcelu.Rows(Stav).Item("Nazev")
            r.Item("Hospodar") = dtzeExcelu.Rows(Stav).Item("Hospodar")
            r.Item("PodrevirCislo") = dtzeExcelu.Rows(Stav).Item("PodrevirCislo")
            r.Item("PodrevirNazev") = dtzeExcelu.Rows(Stav).Item("PodrevirNazev")
            Try
                dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                ' Update runs once per row. After a successful call the row is accepted, so the
                ' next call sends only the newly added row.
                oleDA.Update(dsZeExcelu, Tabulka)
                ' Counts only rows whose insert did not throw. Failed rows are skipped, their error
                ' is added to the log, and they are left out of the reported number.
                P = P + 1
            Catch ex As Exception
                r.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Revírů - načteno " & P & " záznamů"
        ' Refresh repaints the box at once, so the line shows without waiting for the message
        ' loop.
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajCiselnikReviry for CiselnikSkupinyClenu, copying only SkupinaClenu.
    ''' </summary>
    Private Sub NahrajCiselnikCleniSkupiny()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim P As Long
        Dim r As DataRow

        Tabulka = "CiselnikSkupinyClenu"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'vymazání dat v databázi
        STR_Query = "DELETE * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        P = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            r = dsZeExcelu.Tables(Tabulka).NewRow
            r.Item("SkupinaClenu") = dtzeExcelu.Rows(Stav).Item("SkupinaClenu")
            Try
                dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                oleDA.Update(dsZeExcelu, Tabulka)
                P = P + 1
            Catch ex As Exception
                r.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Skupiny členů - načteno " & P & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as NahrajCiselnikReviry for CiselnikUrady, copying only Urad.
    ''' </summary>
    Private Sub NahrajCiselnikUrady()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim P As Long
        Dim r As DataRow

        Tabulka = "CiselnikUrady"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'vymazání dat v databázi
        STR_Query = "DELETE * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        P = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            r = dsZeExcelu.Tables(Tabulka).NewRow
            r.Item("Urad") = dtzeExcelu.Rows(Stav).Item("Urad")
            Try
                dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                oleDA.Update(dsZeExcelu, Tabulka)
                P = P + 1
            Catch ex As Exception
                r.RejectChanges()
                TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
            End Try
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Úrady - načteno " & P & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Adds members from the external Cleni table whose Legitimace is not yet in the internal one.
    ''' No delete runs first, and existing members are left unchanged.
    ''' </summary>
    Private Sub DoplnCleny()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim leg, stav2 As Long
        Dim P, exist As Long
        Dim r As DataRow

        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM Cleni"
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, "Cleni")

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM Cleni"
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        stav2 = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            exist = 0
            For leg = 0 To (dsZeExcelu.Tables("Cleni").Rows.Count) - 1
                ' This scans every local member for each source row. Rows.Add below runs before
                ' Update, so a new row stays in the local table even if its insert throws. A
                ' Legitimace repeated in the source is therefore skipped after its first
                ' occurrence.
                If dsZeExcelu.Tables("Cleni").Rows(leg).Item("Legitimace") = dtzeExcelu.Rows(Stav).Item("Legitimace") Then
                    exist = 1
                    Exit For
                End If
            Next
            If exist = 0 Then
                r = dsZeExcelu.Tables("Cleni").NewRow

                r.Item("Legitimace") = dtzeExcelu.Rows(Stav).Item("Legitimace")
                r.Item("TitulPred") = dtzeExcelu.Rows(Stav).Item("TitulPred")
                r.Item("Jmeno") = dtzeExcelu.Rows(Stav).Item("Jmeno")
                r.Item("Prijmeni") = dtzeExcelu.Rows(Stav).Item("Prijmeni")
                r.Item("TitulZa") = dtzeExcelu.Rows(Stav).Item("TitulZa")
                r.Item("DatumNarozeni") = dtzeExcelu.Rows(Stav).Item("DatumNarozeni")

                ' The year columns are fixed from 2014 to 2020, and both databases must have each
                ' of them.
                r.Item("Skupina2014") = dtzeExcelu.Rows(Stav).Item("Skupina2014")
                r.Item("Skupina2015") = dtzeExcelu.Rows(Stav).Item("Skupina2015")
                r.Item("Skupina2016") = dtzeExcelu.Rows(Stav).Item("Skupina2016")
                r.Item("Skupina2017") = dtzeExcelu.Rows(Stav).Item("Skupina2017")
                r.Item("Skupina2018") = dtzeExcelu.Rows(Stav).Item("Skupina2018")
                r.Item("Skupina2019") = dtzeExcelu.Rows(Stav).Item("Skupina2019")
                r.Item("Skupina2020") = dtzeExcelu.Rows(Stav).Item("Skupina2020")
                r.Item("VekovaSkupina2014") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2014")
                r.Item("VekovaSkupina2015") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2015")
                r.Item("VekovaSkupina2016") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2016")
                r.Item("VekovaSkupina2017") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2017")
                r.Item("VekovaSkupina2018") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2018")
                r.Item("VekovaSkupina2019") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2019")
                r.Item("VekovaSkupina2020") = dtzeExcelu.Rows(Stav).Item("VekovaSkupina2020")
                r.Item("StavClenstvi2014") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2014")
                r.Item("StavClenstvi2015") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2015")
                r.Item("StavClenstvi2016") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2016")
                r.Item("StavClenstvi2017") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2017")
                r.Item("StavClenstvi2018") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2018")
                r.Item("StavClenstvi2019") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2019")
                r.Item("StavClenstvi2020") = dtzeExcelu.Rows(Stav).Item("StavClenstvi2020")
                r.Item("ClenOdRoku") = dtzeExcelu.Rows(Stav).Item("ClenOdRoku")
                r.Item("BrigadniVyuziti") = dtzeExcelu.Rows(Stav).Item("BrigadniVyuziti")

                r.Item("BrigadniOmezeni2014") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2014")
                r.Item("BrigadniOmezeni2015") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2015")
                r.Item("BrigadniOmezeni2016") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2016")
                r.Item("BrigadniOmezeni2017") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2017")
                r.Item("BrigadniOmezeni2018") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2018")
                r.Item("BrigadniOmezeni2019") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2019")
                r.Item("BrigadniOmezeni2020") = dtzeExcelu.Rows(Stav).Item("BrigadniOmezeni2020")

                r.Item("Email") = dtzeExcelu.Rows(Stav).Item("Email")
                r.Item("Telefon") = dtzeExcelu.Rows(Stav).Item("Telefon")
                r.Item("Ulice") = dtzeExcelu.Rows(Stav).Item("Ulice")
                r.Item("CP") = dtzeExcelu.Rows(Stav).Item("CP")
                r.Item("Mesto") = dtzeExcelu.Rows(Stav).Item("Mesto")
                r.Item("PSC") = dtzeExcelu.Rows(Stav).Item("PSC")
                r.Item("PlatceBrigad") = dtzeExcelu.Rows(Stav).Item("PlatceBrigad")
                r.Item("Zena") = dtzeExcelu.Rows(Stav).Item("Zena")
                r.Item("Znacka") = dtzeExcelu.Rows(Stav).Item("Znacka")
                r.Item("ListekVydal") = dtzeExcelu.Rows(Stav).Item("ListekVydal")
                r.Item("ListekCislo") = dtzeExcelu.Rows(Stav).Item("ListekCislo")
                r.Item("ListekPlatnost") = dtzeExcelu.Rows(Stav).Item("ListekPlatnost")
                r.Item("Znamka2014") = dtzeExcelu.Rows(Stav).Item("Znamka2014")
                r.Item("Znamka2015") = dtzeExcelu.Rows(Stav).Item("Znamka2015")
                r.Item("Znamka2016") = dtzeExcelu.Rows(Stav).Item("Znamka2016")
                r.Item("Znamka2017") = dtzeExcelu.Rows(Stav).Item("Znamka2017")
                r.Item("Znamka2018") = dtzeExcelu.Rows(Stav).Item("Znamka2018")
                r.Item("Znamka2019") = dtzeExcelu.Rows(Stav).Item("Znamka2019")
                r.Item("Znamka2020") = dtzeExcelu.Rows(Stav).Item("Znamka2020")

                Try
                    dsZeExcelu.Tables("Cleni").Rows.Add(r)
                    oleDA.Update(dsZeExcelu, "Cleni")
                    stav2 = stav2 + 1
                Catch ex As Exception
                    ' Marked as stored, so later Updates do not send it again; it still counts as
                    ' present for the scan above.
                    r.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
                End Try
            End If
        Next

        ' Members skipped as already present and inserts that threw are not counted.
        TextBox1.Text = TextBox1.Text & vbCrLf & "Karty členů - doplněno " & stav2 & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Adds the year's work-duty records that are not already present. Existing rows are never
    ''' changed or removed.
    ''' </summary>
    Private Sub DoplnBrigady()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim B, leg, stav2 As Long
        Dim P, exist As Long
        Dim r As DataRow

        ' The table name depends on Letopocet, e.g. Brigady2015 when it is 2015, and both
        ' databases need a table of that name.
        Tabulka = "Brigady" & Letopocet
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        stav2 = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            exist = 0
            For leg = 0 To (dsZeExcelu.Tables(Tabulka).Rows.Count) - 1
                ' A record counts as existing only when all five fields match. Prace and
                ' Kontroloval are not compared, so a source row that differs only there is not
                ' added. And does not short-circuit, so all five comparisons always run.
                If (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Hodiny") = dtzeExcelu.Rows(Stav).Item("Hodiny")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("FormaPlneni") = dtzeExcelu.Rows(Stav).Item("FormaPlneni")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Misto") = dtzeExcelu.Rows(Stav).Item("Misto")) Then
                    exist = 1
                    Exit For
                End If
            Next
            If exist = 0 Then
                r = dsZeExcelu.Tables(Tabulka).NewRow

                r.Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")
                r.Item("Hodiny") = dtzeExcelu.Rows(Stav).Item("Hodiny")
                r.Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")
                r.Item("FormaPlneni") = dtzeExcelu.Rows(Stav).Item("FormaPlneni")
                r.Item("Misto") = dtzeExcelu.Rows(Stav).Item("Misto")
                r.Item("Prace") = dtzeExcelu.Rows(Stav).Item("Prace")
                r.Item("Kontroloval") = dtzeExcelu.Rows(Stav).Item("Kontroloval")
                Try
                    ' The row joins the local table before the insert, so a later identical source
                    ' row matches it and is skipped.
                    dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                    oleDA.Update(dsZeExcelu, Tabulka)
                    stav2 = stav2 + 1
                Catch ex As Exception
                    r.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
                End Try
            End If
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Brigady " & Letopocet & " - doplneno " & stav2 & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Adds disciplinary measures that are not yet present, matched on IDClena, Opatreni and Datum.
    ''' Existing rows are left as they are.
    ''' </summary>
    Private Sub DoplnKarnaOpatreni()
        Dim iOleDbCommandBuilder As OleDbCommandBuilder
        Dim Stav As Long
        Dim input As New OleDbConnection
        Dim output As New OleDbConnection
        Dim oleDA, oDA As OleDbDataAdapter
        Dim connectionStringExcel, connectionStringAccess As String
        Dim IDExternisystem As String = "Data Source = " & AdresaExternichDat
        Dim IDInternisystem As String = "Data Source = " & AdresaDatabaze
        Dim STR_Query As String
        Dim Tabulka As String
        Dim dsZeExcelu As DataSet
        Dim dtzeExcelu As DataTable
        Dim leg, stav2 As Long
        Dim P, exist As Long
        Dim r As DataRow

        Tabulka = "KarnaOpatreni"
        connectionStringExcel = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"

        'propojení s Excelem
        input.ConnectionString = connectionStringExcel + IDExternisystem
        output.ConnectionString = connectionStringExcel + IDInternisystem

        'natažení dat z databáze do datového setu
        STR_Query = "SELECT * FROM " & Tabulka
        oleDA = New OleDbDataAdapter(STR_Query, output)
        dsZeExcelu = New DataSet
        oleDA.Fill(dsZeExcelu, Tabulka)

        'Create Data Adapter/Table (Excel)
        STR_Query = "SELECT * FROM " & Tabulka
        oDA = New OleDbDataAdapter(STR_Query, input)
        dtzeExcelu = New DataTable
        oDA.Fill(dtzeExcelu)

        'INSERT

        iOleDbCommandBuilder = New OleDbCommandBuilder(oleDA)

        stav2 = 0
        For Stav = 0 To (dtzeExcelu.Rows.Count) - 1
            exist = 0
            For leg = 0 To (dsZeExcelu.Tables(Tabulka).Rows.Count) - 1
                ' Organ, Odklad, Duvod and PlatiDo are not compared. A row matching on member,
                ' measure and date is skipped even if those fields differ.
                If (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Opatreni") = dtzeExcelu.Rows(Stav).Item("Opatreni")) And _
                    (dsZeExcelu.Tables(Tabulka).Rows(leg).Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")) Then
                    exist = 1
                    Exit For
                End If
            Next
            If exist = 0 Then
                r = dsZeExcelu.Tables(Tabulka).NewRow
                r.Item("IDClena") = dtzeExcelu.Rows(Stav).Item("IDClena")
                r.Item("Organ") = dtzeExcelu.Rows(Stav).Item("Organ")
                r.Item("Opatreni") = dtzeExcelu.Rows(Stav).Item("Opatreni")
                r.Item("Odklad") = dtzeExcelu.Rows(Stav).Item("Odklad")
                r.Item("Datum") = dtzeExcelu.Rows(Stav).Item("Datum")
                r.Item("Duvod") = dtzeExcelu.Rows(Stav).Item("Duvod")
                r.Item("PlatiDo") = dtzeExcelu.Rows(Stav).Item("PlatiDo")
                Try
                    dsZeExcelu.Tables(Tabulka).Rows.Add(r)
                    oleDA.Update(dsZeExcelu, Tabulka)
                    stav2 = stav2 + 1
                Catch ex As Exception
                    r.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & ex.Message
                End Try
            End If
        Next

        TextBox1.Text = TextBox1.Text & vbCrLf & "Kárná opatření - doplněno " & stav2 & " záznamů"
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Copies inspection rows for the year in Letopocet from the external file into the main file.
    ''' A row is copied only when no row in the main table has the same IDClena, Revir, Datum and
    ''' CisloRS.
    ''' </summary>
    Private Sub DoplnKontrolyRS()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        ' The table name is the base name followed by Letopocet, so each call merges only that
        ' year's table. The table must exist under that name in both files.
        TabulkaInfo = "KontrolyRS" & Letopocet

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        ' conn1 reads the external file and conn2 reads the main file. So datapd1 and dats hold
        ' the main (target) table, and datapd2 and dt hold the external (source) rows.
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        ' The builder produces the INSERT that datapd1.Update needs. It takes the command text
        ' from datapd1's SELECT, so it must exist before the first Update.
        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        ' Every external row is checked against the whole main table, so the work grows with the
        ' product of the two row counts.
        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' These four columns decide whether two rows are the same record. Rows added in
                ' earlier passes are already in this table, so a duplicate inside the external
                ' file is added only once.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Revir") = dt.Rows(i).Item("Revir") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("CisloRS") = dt.Rows(i).Item("CisloRS") Then
                    ' Here 1 means a matching row already exists in the main table, and the
                    ' external row is skipped.
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            ' Only the listed columns are copied. Any other column in the new row is left unset.
            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("CisloRS") = dt.Rows(i).Item("CisloRS")
                dr("Datum") = dt.Rows(i).Item("Datum")
                dr("Revir") = dt.Rows(i).Item("Revir")
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    ' Each new row is saved on its own, so the count goes up only when that row's
                    ' Update succeeds. A failed row is not counted and the loop carries on with
                    ' the next one.
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        ' Each routine adds its own line to TextBox1, so running several of them builds up a
        ' summary, one table per line.
        TextBox1.Text = TextBox1.Text & vbNewLine & "Kontroly RS " & Letopocet & " - doplněno " & PridanychZaznamu & " záznamů"
        ' The merge runs on the form's thread, so Refresh makes the line appear now rather than
        ' when all the routines are done.
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies property rows. A row counts as present when the main table already has its
    ''' InventarniCislo.
    ''' </summary>
    Private Sub DoplnMajetek()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        ' This table name has no year suffix, so all years share the same table in both files.
        TabulkaInfo = "Majetek"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' InventarniCislo alone identifies a property record here.
                If dats.Tables(TabulkaInfo).Rows(j).Item("InventarniCislo") = dt.Rows(i).Item("InventarniCislo") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("Nazev") = dt.Rows(i).Item("Nazev")
                dr("InventarniCislo") = dt.Rows(i).Item("InventarniCislo")
                dr("Skupina") = dt.Rows(i).Item("Skupina")
                dr("DatumPorizeni") = dt.Rows(i).Item("DatumPorizeni")
                dr("Kusu") = dt.Rows(i).Item("Kusu")
                dr("MernáJednotka") = dt.Rows(i).Item("MernáJednotka")
                dr("CenaZaJednotku") = dt.Rows(i).Item("CenaZaJednotku")
                dr("Osoba") = dt.Rows(i).Item("Osoba")
                dr("Misto") = dt.Rows(i).Item("Misto")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Majetek - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies notable catch rows. A row is copied only when no main row has the same IDClena, Ryba,
    ''' Hmotnost, Revir and Datum.
    ''' </summary>
    Private Sub DoplnMimoradneUlovky()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "MimoradneUlovky"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' Delka and Lovec are copied but are not part of the match, so rows that differ
                ' only in those columns count as the same catch.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Ryba") = dt.Rows(i).Item("Ryba") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Hmotnost") = dt.Rows(i).Item("Hmotnost") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Revir") = dt.Rows(i).Item("Revir") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Ryba") = dt.Rows(i).Item("Ryba")
                dr("Hmotnost") = dt.Rows(i).Item("Hmotnost")
                dr("Delka") = dt.Rows(i).Item("Delka")
                dr("Lovec") = dt.Rows(i).Item("Lovec")
                dr("Revir") = dt.Rows(i).Item("Revir")
                dr("Datum") = dt.Rows(i).Item("Datum")
                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Mimořádné úlovky - doplneno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies member notes. A note is present when IDClena, Poznamka and Datum all match a main
    ''' row.
    ''' </summary>
    Private Sub DoplnPoznamky()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "Poznamky"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' The note text itself is part of the key, so two different notes for the same
                ' member on the same day are both kept.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Poznamka") = dt.Rows(i).Item("Poznamka") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Datum") = dt.Rows(i).Item("Datum")
                dr("Poznamka") = dt.Rows(i).Item("Poznamka")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Poznamky k členům - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies the permits for the year in Letopocet. A permit is present when its Kupon is already
    ''' in the main table.
    ''' </summary>
    Private Sub DoplnPovolenky()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        ' As with the inspections, the year in Letopocet picks which yearly permit table is
        ' merged.
        TabulkaInfo = "Povolenky" & Letopocet

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' Kupon alone identifies a permit. A holder with several coupons gets one row for
                ' each coupon.
                If dats.Tables(TabulkaInfo).Rows(j).Item("Kupon") = dt.Rows(i).Item("Kupon") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Drzitel") = dt.Rows(i).Item("Drzitel")
                dr("Kupon") = dt.Rows(i).Item("Kupon")
                dr("Legitimace") = dt.Rows(i).Item("Legitimace")
                dr("Adresa") = dt.Rows(i).Item("Adresa")
                dr("DatumNarozeni") = dt.Rows(i).Item("DatumNarozeni")
                dr("Vraceno") = dt.Rows(i).Item("Vraceno")
                dr("ListekCislo") = dt.Rows(i).Item("ListekCislo")
                dr("ListekVydal") = dt.Rows(i).Item("ListekVydal")
                dr("ListekPlatnost") = dt.Rows(i).Item("ListekPlatnost")
                dr("PovolenkuVydal") = dt.Rows(i).Item("PovolenkuVydal")
                dr("ZMO") = dt.Rows(i).Item("ZMO")
                dr("PlatnostOd") = dt.Rows(i).Item("PlatnostOd")
                dr("PlatnostDo") = dt.Rows(i).Item("PlatnostDo")
                dr("DatumVydani") = dt.Rows(i).Item("DatumVydani")
                dr("Host") = dt.Rows(i).Item("Host")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Povolenky " & Letopocet & " - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies offence rows. An offence is present when IDClena, Datum and Místo match a main row.
    ''' </summary>
    Private Sub DoplnPrestupky()

        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "Prestupky"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                ' Hodina is not part of the key, so two offences by one member on the same day at
                ' the same place count as one.
                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Místo") = dt.Rows(i).Item("Místo") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Osoba") = dt.Rows(i).Item("Osoba")
                dr("Datum") = dt.Rows(i).Item("Datum")
                dr("Hodina") = dt.Rows(i).Item("Hodina")
                dr("Místo") = dt.Rows(i).Item("Místo")
                dr("Popis") = dt.Rows(i).Item("Popis")
                dr("SetreniNaMiste") = dt.Rows(i).Item("SetreniNaMiste")
                dr("DatumProjednani") = dt.Rows(i).Item("DatumProjednani")
                dr("ReseneiPoProjednani") = dt.Rows(i).Item("ReseneiPoProjednani")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Přestupky - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies the catch records for the year in Letopocet. A record is present when IDClena, Kupon,
    ''' Revir and Podrevir match a main row.
    ''' </summary>
    Private Sub DoplnUlovky()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "Ulovky" & Letopocet

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Kupon") = dt.Rows(i).Item("Kupon") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Revir") = dt.Rows(i).Item("Revir") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Podrevir") = dt.Rows(i).Item("Podrevir") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Kupon") = dt.Rows(i).Item("Kupon")
                dr("Revir") = dt.Rows(i).Item("Revir")
                dr("Podrevir") = dt.Rows(i).Item("Podrevir")
                dr("Dochazky") = dt.Rows(i).Item("Dochazky")
                dr("KaprKS") = dt.Rows(i).Item("KaprKS")
                dr("KaprKG") = dt.Rows(i).Item("KaprKG")
                dr("LinKS") = dt.Rows(i).Item("LinKS")
                dr("LinKG") = dt.Rows(i).Item("LinKG")
                dr("CejnKS") = dt.Rows(i).Item("CejnKS")
                dr("CejnKG") = dt.Rows(i).Item("CejnKG")
                dr("TloustKS") = dt.Rows(i).Item("TloustKS")
                dr("TloustKG") = dt.Rows(i).Item("TloustKG")
                dr("OkounKS") = dt.Rows(i).Item("OkounKS")
                dr("OkounKG") = dt.Rows(i).Item("OkounKG")
                dr("ParmaKS") = dt.Rows(i).Item("ParmaKS")
                dr("ParmaKG") = dt.Rows(i).Item("ParmaKG")
                dr("OstroretkaKS") = dt.Rows(i).Item("OstroretkaKS")
                dr("OstroretkaKG") = dt.Rows(i).Item("OstroretkaKG")
                dr("PodoustevKS") = dt.Rows(i).Item("PodoustevKS")
                dr("PodoustevKG") = dt.Rows(i).Item("PodoustevKG")
                dr("StikaKS") = dt.Rows(i).Item("StikaKS")
                dr("StikaKG") = dt.Rows(i).Item("StikaKG")
                dr("CandatKS") = dt.Rows(i).Item("CandatKS")
                dr("CandatKG") = dt.Rows(i).Item("CandatKG")
                dr("SumecKS") = dt.Rows(i).Item("SumecKS")
                dr("SumecKG") = dt.Rows(i).Item("SumecKG")
                dr("UhorKS") = dt.Rows(i).Item("UhorKS")
                dr("UhorKG") = dt.Rows(i).Item("UhorKG")
                dr("PObecnyKS") = dt.Rows(i).Item("PObecnyKS")
                dr("PObecnyKG") = dt.Rows(i).Item("PObecnyKG")
                dr("PDuhovyKS") = dt.Rows(i).Item("PDuhovyKS")
                dr("PDuhovyKG") = dt.Rows(i).Item("PDuhovyKG")
                dr("LipanKS") = dt.Rows(i).Item("LipanKS")
                dr("LipanKG") = dt.Rows(i).Item("LipanKG")
                dr("SivenKS") = dt.Rows(i).Item("SivenKS")
                dr("SivenKG") = dt.Rows(i).Item("SivenKG")
                dr("BolenKS") = dt.Rows(i).Item("BolenKS")
                dr("BolenKG") = dt.Rows(i).Item("BolenKG")
                dr("ManenaKS") = dt.Rows(i).Item("ManenaKS")
                dr("ManenaKG") = dt.Rows(i).Item("ManenaKG")
                dr("HlavatkaKS") = dt.Rows(i).Item("HlavatkaKS")
                dr("HlavatkaKG") = dt.Rows(i).Item("HlavatkaKG")
                dr("AmurKS") = dt.Rows(i).Item("AmurKS")
                dr("AmurKG") = dt.Rows(i).Item("AmurKG")
                dr("TolstolobikKS") = dt.Rows(i).Item("TolstolobikKS")
                dr("TolstolobikKG") = dt.Rows(i).Item("TolstolobikKG")
                dr("KarasKS") = dt.Rows(i).Item("KarasKS")
                dr("KarasKG") = dt.Rows(i).Item("KarasKG")
                dr("MnikKS") = dt.Rows(i).Item("MnikKS")
                dr("MnikKG") = dt.Rows(i).Item("MnikKG")
                dr("JesenKS") = dt.Rows(i).Item("JesenKS")
                dr("JesenKG") = dt.Rows(i).Item("JesenKG")
                dr("OstatniKS") = dt.Rows(i).Item("OstatniKS")
                dr("OstatniKG") = dt.Rows(i).Item("OstatniKG")
                dr("CelkemKS") = dt.Rows(i).Item("CelkemKS")
                dr("CelkemKG") = dt.Rows(i).Item("CelkemKG")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Úlovky " & Letopocet & " - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies awards. An award is present when IDClena, Vyznamenani and Datum match a main row.
    ''' </summary>
    Private Sub DoplnVyznamenani()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "Vyznamenani"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                If dats.Tables(TabulkaInfo).Rows(j).Item("IDClena") = dt.Rows(i).Item("IDClena") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Vyznamenani") = dt.Rows(i).Item("Vyznamenani") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("IDClena") = dt.Rows(i).Item("IDClena")
                dr("Vyznamenani") = dt.Rows(i).Item("Vyznamenani")
                dr("Datum") = dt.Rows(i).Item("Datum")
                dr("Duvod") = dt.Rows(i).Item("Duvod")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Vyznamenání - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Copies stocking records. A record is present when Rok, Revir, Podrevir, Ryba, Vek and Datum
    ''' match a main row.
    ''' </summary>
    Private Sub DoplnZarybneni()
        Dim conn1 As New OleDb.OleDbConnection
        Dim conn2 As New OleDb.OleDbConnection
        Dim datapd1, datapd2 As OleDb.OleDbDataAdapter
        Dim connstring1, connstring2, connstringadr As String
        Dim dats As DataSet
        Dim dr As DataRow
        Dim dt As DataTable
        Dim NalezenyZaznam As Long
        Dim PridanychZaznamu As Long
        Dim i, j As Long
        Dim TabulkaInfo As String

        TabulkaInfo = "Zarybneni"

        'retezce pro oteviraci prikazy
        connstring1 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connstringadr = "Data Source = " & AdresaExternichDat
        connstring2 = "Data Source = " & AdresaDatabaze

        'otevreni spojeni 1
        conn1.ConnectionString = connstring1 & connstringadr

        'naplneni tabulky 1
        conn2.ConnectionString = connstring1 & connstring2

        'datovy adapter 1
        datapd1 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn2)

        'prazdny dataset
        dats = New DataSet

        'naplneni datasetu
        datapd1.Fill(dats, TabulkaInfo)

        'datovy ddapter 2
        datapd2 = New OleDb.OleDbDataAdapter("SELECT * FROM " & TabulkaInfo, conn1)

        'prazdna tabulka
        dt = New DataTable

        'naplneni tabulky
        datapd2.Fill(dt)

        Dim cmdb As New OleDbCommandBuilder(datapd1)

        PridanychZaznamu = 0

        For i = 0 To dt.Rows.Count - 1

            NalezenyZaznam = 0

            For j = 0 To dats.Tables(TabulkaInfo).Rows.Count - 1

                If dats.Tables(TabulkaInfo).Rows(j).Item("Rok") = dt.Rows(i).Item("Rok") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Revir") = dt.Rows(i).Item("Revir") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Podrevir") = dt.Rows(i).Item("Podrevir") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Ryba") = dt.Rows(i).Item("Ryba") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Vek") = dt.Rows(i).Item("Vek") And _
                    dats.Tables(TabulkaInfo).Rows(j).Item("Datum") = dt.Rows(i).Item("Datum") Then
                    NalezenyZaznam = 1
                    Exit For
                End If

            Next

            If NalezenyZaznam = 0 Then
                dr = dats.Tables(TabulkaInfo).NewRow
                dr("Rok") = dt.Rows(i).Item("Rok")
                dr("Revir") = dt.Rows(i).Item("Revir")
                dr("Podrevir") = dt.Rows(i).Item("Podrevir")
                dr("Ryba") = dt.Rows(i).Item("Ryba")
                dr("Vek") = dt.Rows(i).Item("Vek")
                dr("RybaKG") = dt.Rows(i).Item("RybaKG")
                dr("RybaKS") = dt.Rows(i).Item("RybaKS")
                dr("RybaCena") = dt.Rows(i).Item("RybaCena")
                dr("Datum") = dt.Rows(i).Item("Datum")

                Try
                    dats.Tables(TabulkaInfo).Rows.Add(dr)
                    datapd1.Update(dats, TabulkaInfo)
                    PridanychZaznamu = PridanychZaznamu + 1
                Catch ex As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
                End Try
            End If

        Next

        TextBox1.Text = TextBox1.Text & vbNewLine & "Zarybnění - doplněno " & PridanychZaznamu & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikKontroloval. It matches on
    ''' Kontroloval and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikBrigadyKontroloval()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikKontroloval"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Kontroloval") = dt.Rows(i).Item("Kontroloval") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Kontroloval") = dt.Rows(i).Item("Kontroloval")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Brigády kontroloval - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikMistoPrace. It matches on
    ''' MistoPrace and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikBrigadyMisto()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikMistoPrace"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("MistoPrace") = dt.Rows(i).Item("MistoPrace") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("MistoPrace") = dt.Rows(i).Item("MistoPrace")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Brigády místo práce - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikPrace. It matches on
    ''' Prace and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikBrigadyPrace()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikPrace"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Prace") = dt.Rows(i).Item("Prace") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Prace") = dt.Rows(i).Item("Prace")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Brigády popis práce - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Adds to CiselnikPovolenkuvydal each PovolenkuVydal value from the source database that the
    ''' program's own table lacks. Matching uses that one column, and only that column is copied
    ''' into the new row.
    ''' </summary>
    Private Sub DoplnCiselnikPovolenkuVydal()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        ' Zaznam counts only rows whose Update returned without an exception; that number is shown
        ' in the log line.
        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikPovolenkuvydal"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ' The two strings differ only in Data Source. With AdresaExternichDat = "zdroj.mdb", the
        ' source string is "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = zdroj.mdb". The Jet 4.0
        ' provider exists only as 32-bit, so the process must run as 32-bit.
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ' ds holds the target table, read through ConnectionMujProgram, and the additions are
        ' written back there. dt, filled below from AdresaExternichDat, is the source and is only
        ' read.
        ds = New DataSet
        ' Fill opens and closes a closed connection by itself, which is why neither connection is
        ' opened explicitly. The DataTable is given the name Tabulka here, and Update later looks
        ' for that name.
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        ' The whole source table is read into memory before any comparison, so source rows are
        ' compared with a snapshot and later changes to the source are not seen.
        da1.Fill(dt)

        ' Creating the builder attaches it to da, and it derives the INSERT from da's SELECT. That
        ' is why Cb is never used again. It must exist before the first da.Update; without it
        ' Update has no insert command and throws, the Catch logs that, and nothing is
        ' written.
        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                ' The scan runs over ds, which also holds rows added earlier in this loop, so a
                ' value repeated in the source is added only once. The cost is up to source rows
                ' times target rows comparisons; for example 150 source and 400 target rows give
                ' up to 60,000 comparisons.
                If ds.Tables(Tabulka).Rows(z).Item("PovolenkuVydal") = dt.Rows(i).Item("PovolenkuVydal") Then
                    ' j is only a found flag: 0 means not in the target, 1 means a match was
                    ' found.
                    j = 1
                    ' The first match decides; later target rows are not checked.
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("PovolenkuVydal") = dt.Rows(i).Item("PovolenkuVydal")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                ' A row the target database rejects is logged and not counted in Zaznam, and the
                ' loop goes on with the next source row. The row still stays in ds, so a
                ' later duplicate of it is treated as already present.
                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    ' Update sends every pending change of the DataTable named Tabulka, so the
                    ' name must match the one given to Fill. Called once per added row, it opens
                    ' and closes the target connection for each record written.
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i

        ' The count is 0 when the source table is empty (For i = 0 To -1 runs no times), when
        ' every value is already present, or when every insert failed.
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Povolenku vydal - doplněno " & Zaznam & " záznamů"
        ' Refresh repaints the box at once, so each line appears while the next list is still
        ' being processed on the same thread.
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikMajetekSkupiny. It matches on
    ''' Skupina and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikMajetekSkupiny()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikMajetekSkupiny"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Skupina") = dt.Rows(i).Item("Skupina") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Skupina") = dt.Rows(i).Item("Skupina")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Skupiny majetku - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikMajetekOsoby. It matches on
    ''' Osoba and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikMajetekOdpovida()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikMajetekOsoby"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Osoba") = dt.Rows(i).Item("Osoba") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Osoba") = dt.Rows(i).Item("Osoba")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Odpovídá za majetek - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikMajetekMista. It matches on
    ''' Misto and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikmajetekUmisteni()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikMajetekMista"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Misto") = dt.Rows(i).Item("Misto") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Misto") = dt.Rows(i).Item("Misto")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Umístění majetku - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills CiselnikRS. Matching uses CisloRS alone, while six columns of a missing entry are
    ''' copied.
    ''' </summary>
    Private Sub DoplnCiselnikCleniRS()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikRS"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("CisloRS") = dt.Rows(i).Item("CisloRS") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("CisloRS") = dt.Rows(i).Item("CisloRS")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)
                ' JmenoRS, Pusobnost, the validity dates and the note are copied but not compared.
                ' A CisloRS already present keeps its own values and is not updated from the
                ' source.
                dr.Item("JmenoRS") = dt.Rows(i).Item("JmenoRS")
                dr.Item("Pusobnost") = dt.Rows(i).Item("Pusobnost")
                dr.Item("PlatiOd") = dt.Rows(i).Item("PlatiOd")
                dr.Item("PlatiDo") = dt.Rows(i).Item("PlatiDo")
                dr.Item("Poznamka") = dt.Rows(i).Item("Poznamka")

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Členi RS - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills CiselnikPlatby. An entry counts as present only when four columns agree together, and
    ''' all four are copied.
    ''' </summary>
    Private Sub DoplnCiselnikPlatby()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikPlatby"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                ' A fee entry matches only when TextPopis, Castka, Pohyb and PlatnostRok are all
                ' equal. The same text with another amount, direction or year counts as a new
                ' entry. And evaluates all four comparisons even after the first one fails.
                If ds.Tables(Tabulka).Rows(z).Item("TextPopis") = dt.Rows(i).Item("TextPopis") And ds.Tables(Tabulka).Rows(z).Item("Castka") = dt.Rows(i).Item("Castka") And ds.Tables(Tabulka).Rows(z).Item("Pohyb") = dt.Rows(i).Item("Pohyb") And ds.Tables(Tabulka).Rows(z).Item("PlatnostRok") = dt.Rows(i).Item("PlatnostRok") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("TextPopis") = dt.Rows(i).Item("TextPopis")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)
                ' The copied columns are exactly the four compared above, so an added fee row is
                ' identical to its source row in those columns.
                dr.Item("Castka") = dt.Rows(i).Item("Castka")
                dr.Item("Pohyb") = dt.Rows(i).Item("Pohyb")
                dr.Item("PlatnostRok") = dt.Rows(i).Item("PlatnostRok")

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Plateb - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills CiselnikReviru. Matching uses Cislo together with PodrevirCislo, and five columns of a
    ''' missing entry are copied.
    ''' </summary>
    Private Sub DoplnCiselnikReviry()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikReviru"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                ' Fishing grounds match on the pair Cislo and PodrevirCislo. One ground number
                ' with several sub-ground numbers therefore gives several rows.
                If ds.Tables(Tabulka).Rows(z).Item("Cislo") = dt.Rows(i).Item("Cislo") And ds.Tables(Tabulka).Rows(z).Item("PodrevirCislo") = dt.Rows(i).Item("PodrevirCislo") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Cislo") = dt.Rows(i).Item("Cislo")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)
                ' Nazev, Hospodar and PodrevirNazev are copied but not compared. A ground already
                ' present keeps its own name and keeper even when the source holds other values.
                dr.Item("Nazev") = dt.Rows(i).Item("Nazev")
                dr.Item("Hospodar") = dt.Rows(i).Item("Hospodar")
                dr.Item("PodrevirCislo") = dt.Rows(i).Item("PodrevirCislo")
                dr.Item("PodrevirNazev") = dt.Rows(i).Item("PodrevirNazev")

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Revírů - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikSkupinyClenu. It matches on
    ''' SkupinaClenu and copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikCleniSkupiny()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikSkupinyClenu"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("SkupinaClenu") = dt.Rows(i).Item("SkupinaClenu") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("SkupinaClenu") = dt.Rows(i).Item("SkupinaClenu")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Skupiny členů - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' This works like DoplnCiselnikPovolenkuVydal, but for CiselnikUrady. It matches on Urad and
    ''' copies only that column.
    ''' </summary>
    Private Sub DoplnCiselnikUrady()
        Dim ConnectionExternal As New OleDbConnection
        Dim ConnectionMujProgram As New OleDbConnection
        Dim connetionString As String
        Dim connExt As String
        Dim connMuj As String

        Dim da As OleDbDataAdapter
        Dim da1 As OleDbDataAdapter
        Dim ds As DataSet
        Dim dr As DataRow
        Dim dt As DataTable

        Dim Zaznam As Long
        Dim i As Long, j As Long
        Dim z As Long

        'pokud chci pracovat s oddelenymi databazemi, tato priprava je nezbytnou podminkou
        Zaznam = 0

        Dim Tabulka As String
        Tabulka = "CiselnikUrady"

        connetionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        connExt = "Data Source = " & AdresaExternichDat
        connMuj = "Data Source = " & AdresaDatabaze

        'vytvoreni odkazu memoryDB na jiny, odlisny datovy zdroj, od databaze, ktera primarne je ConnectionString spravovana. 
        ConnectionExternal.ConnectionString = connetionString & connExt 'zdroj (hledam v nem)
        ConnectionMujProgram.ConnectionString = connetionString & connMuj 'odkazuji na muj program (sem pridavam)
        'Priprava prostredi pro dotazovani na externi zdroj: naplneni DataSetu daty z externi databaze
        da = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionMujProgram)
        ds = New DataSet
        da.Fill(ds, Tabulka)

        'vytvoreni Dataadapteru, ktery na zaklade pozadavku pripravi DataTable (v DataSet) a vyplni radky
        da1 = New OleDbDataAdapter("SELECT * FROM " & Tabulka, ConnectionExternal)
        dt = New DataTable
        da1.Fill(dt)

        Dim Cb As New OleDbCommandBuilder(da)

        'naplneny datovy zdroj MemoryDB (SQL overovani) pouzivam k naplneni defaultni dataTabulky, pokud jiz v ni nejsou radky obsazeny
        For i = 0 To dt.Rows.Count - 1
            'default nastaveni - hledany radek z jine tabulky se v defaultni tabulce nevyskytuje
            j = 0
            'pokud najdu v defaultni tabulce radek jako z te jine, pak se buď 1) s nim nic neděje, 2) nebo je nutné jeho existenci v cílové tabulce zmenit, napr. podle aktuální polozky (hodnoty momentálního čísla rádku) z jiné tabulky
            For z = 0 To ds.Tables(Tabulka).Rows.Count - 1
                If ds.Tables(Tabulka).Rows(z).Item("Urad") = dt.Rows(i).Item("Urad") Then
                    j = 1
                    Exit For 'nemusim hledat v cilove tabulce dal, v ceru jsem nasel shodu, opouštim cyklus
                End If
            Next z

            'pokud se v cílové tabulce zaznam neobjevil, pridavam ho - ze zdrojove tabulky.
            If j = 0 Then
                'vytvoreni noveho radku v DataSet pristupujeme k datove strukture, ktera sdruzuje datove tabulky a podle nich vytvorime novy radek
                dr = ds.Tables(Tabulka).NewRow
                'naplneni hodnotami
                dr.Item("Urad") = dt.Rows(i).Item("Urad")  'z dt - kde v clanu Radky najdu unikatni hodnotu hodnota(identifikace zaznamu)

                Try
                    'přidáme nový řádek do tabulky dat
                    ds.Tables(Tabulka).Rows.Add(dr)
                    da.Update(ds, Tabulka)
                    'spocitam pocet zapsanych zaznamu
                    Zaznam = Zaznam + 1
                Catch xx As Exception
                    dr.AcceptChanges()
                    TextBox1.Text = TextBox1.Text & vbCrLf & xx.Message
                End Try
            End If
        Next i
        TextBox1.Text = TextBox1.Text & vbCrLf & "Číselník Úrady - doplněno " & Zaznam & " záznamů"
        TextBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Picks the source file, asks twice for confirmation, then runs each selected group in a fixed
    ''' order: record groups DataA(1..12) first, then code lists DataB(1..12). An entry equal to 1
    ''' marks a group as selected. "N" replaces existing data and "D" only adds rows that are
    ''' missing. Any other VolbaPrenosuDat value runs nothing after the file is chosen.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            With OpenFileDialog1
                .FileName = ""
                .Title = "Připojení externích dat"
                .Filter = "(*.mdb)|*.mdb"
                ' Cancelling the dialog exits before any confirmation, and the buttons stay
                ' visible.
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then AdresaExternichDat = .FileName Else MsgBox("Externí data nepřipojena - nelze pokračovat!") : Exit Sub
            End With
        Catch ex As Exception
            MsgBox("Nepodařilo se otevřít externí databázi!" & vbCr & ex.ToString)
            Exit Sub
        End Try
        If VolbaPrenosuDat = "N" Then
            If MsgBox("Je připraveno nahrání dat. Nejprve budou odstraněna veškerá původní data zvolených skupin dat a následně budou načtena data příslušných skupin dat ze zvoleného souboru! Chcete tuto akci provést?", vbYesNo) = vbNo Then Exit Sub
            ' This second prompt asks whether to cancel, so Yes aborts here, the reverse of the
            ' first prompt.
            If MsgBox("Je připravena operace Nahrání dat. Mám ji zrušit?", vbYesNo) = vbYes Then Exit Sub
            ' Both buttons are hidden so nothing can be clicked again while the groups are
            ' processed. Only Button2 comes back afterwards, so a form instance runs at most one
            ' transfer.
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Text = TextBox1.Text + vbCrLf + "Načtení dat spuštěno..."
            If DataA(1) = 1 Then Call NahrajCleny()
            If DataA(2) = 1 Then Call NahrajBrigady()
            If DataA(3) = 1 Then Call NahrajKarnaOpatreni()
            If DataA(4) = 1 Then Call NahrajKontrolyRS()
            If DataA(5) = 1 Then Call NahrajMajetek()
            If DataA(6) = 1 Then Call NahrajMimoradneUlovky()
            If DataA(7) = 1 Then Call NahrajPoznamky()
            If DataA(8) = 1 Then Call NahrajPovolenky()
            If DataA(9) = 1 Then Call NahrajPrestupky()
            If DataA(10) = 1 Then Call NahrajUlovky()
            If DataA(11) = 1 Then Call NahrajVyznamenani()
            If DataA(12) = 1 Then Call NahrajZarybneni()
            If DataB(1) = 1 Then Call NahrajCiselnikBrigadyKontroloval()
            If DataB(2) = 1 Then Call NahrajCiselnikBrigadyMisto()
            If DataB(3) = 1 Then Call NahrajCiselnikBrigadyPrace()
            If DataB(4) = 1 Then Call NahrajCiselnikPovolenkuVydal()
            If DataB(5) = 1 Then Call NahrajCiselnikMajetekSkupiny()
            If DataB(6) = 1 Then Call NahrajCiselnikMajetekOdpovida()
            If DataB(7) = 1 Then Call NahrajCiselnikmajetekUmisteni()
            If DataB(8) = 1 Then Call NahrajCiselnikCleniRS()
            If DataB(9) = 1 Then Call NahrajCiselnikPlatby()
            If DataB(10) = 1 Then Call NahrajCiselnikReviry()
            If DataB(11) = 1 Then Call NahrajCiselnikCleniSkupiny()
            If DataB(12) = 1 Then Call NahrajCiselnikUrady()
            TextBox1.Text = TextBox1.Text + vbCrLf + "Načtení dat dokončeno!"
        End If
        ' Kept separate from the "N" branch. Both branches test the same variable, so at most one
        ' of them runs.
        If VolbaPrenosuDat = "D" Then
            If MsgBox("Je připraveno doplnění dat. Do hlavní databáze budou doplněna data zvolené skupiny, která jsou ve zvoleném souboru a zároveň nejsou v hlavní databázi! Chcete tuto akci provést?", vbYesNo) = vbNo Then Exit Sub
            If MsgBox("Je připravena operace Doplnění dat. Mám ji zrušit?", vbYesNo) = vbYes Then Exit Sub
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Text = TextBox1.Text + vbCrLf + "Doplnění dat spuštěno..."
            If DataA(1) = 1 Then Call DoplnCleny()
            If DataA(2) = 1 Then Call DoplnBrigady()
            If DataA(3) = 1 Then Call DoplnKarnaOpatreni()
            If DataA(4) = 1 Then Call DoplnKontrolyRS()
            If DataA(5) = 1 Then Call DoplnMajetek()
            If DataA(6) = 1 Then Call DoplnMimoradneUlovky()
            If DataA(7) = 1 Then Call DoplnPoznamky()
            If DataA(8) = 1 Then Call DoplnPovolenky()
            If DataA(9) = 1 Then Call DoplnPrestupky()
            If DataA(10) = 1 Then Call DoplnUlovky()
            If DataA(11) = 1 Then Call DoplnVyznamenani()
            If DataA(12) = 1 Then Call DoplnZarybneni()
            If DataB(1) = 1 Then Call DoplnCiselnikBrigadyKontroloval()
            If DataB(2) = 1 Then Call DoplnCiselnikBrigadyMisto()
            If DataB(3) = 1 Then Call DoplnCiselnikBrigadyPrace()
            If DataB(4) = 1 Then Call DoplnCiselnikPovolenkuVydal()
            If DataB(5) = 1 Then Call DoplnCiselnikMajetekSkupiny()
            If DataB(6) = 1 Then Call DoplnCiselnikMajetekOdpovida()
            If DataB(7) = 1 Then Call DoplnCiselnikmajetekUmisteni()
            If DataB(8) = 1 Then Call DoplnCiselnikCleniRS()
            If DataB(9) = 1 Then Call DoplnCiselnikPlatby()
            If DataB(10) = 1 Then Call DoplnCiselnikReviry()
            If DataB(11) = 1 Then Call DoplnCiselnikCleniSkupiny()
            If DataB(12) = 1 Then Call DoplnCiselnikUrady()
            TextBox1.Text = TextBox1.Text + vbCrLf + "Doplnění dat dokončeno!"
        End If
        ' Also reached when VolbaPrenosuDat is neither "N" nor "D".
        Button2.Visible = True
    End Sub
    ''' <summary>
    ''' Marking every key as handled stops typed characters, so the log text cannot be edited.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Title and log text depend on VolbaPrenosuDat. Any other value keeps the designer defaults.
    ''' </summary>
    Private Sub NahraniDat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If VolbaPrenosuDat = "N" Then
            Me.Text = "Nahrání dat zvolené skupiny"
            TextBox1.Text = "Nahrání dat připraveno..."
        End If
        If VolbaPrenosuDat = "D" Then
            Me.Text = "Doplnění dat zvolené skupiny"
            TextBox1.Text = "Doplnění dat připraveno..."
        End If
    End Sub
End Class
