' Handles a form for entering one permit coupon's catch record, with a piece count and a weight
' for each fish species. SouctyRyb adds up all the count and weight boxes into the two total
' labels. TestKuponu checks the district, sub-district and attendance fields, and it shows the
' save menu items only when all three are valid. UlozData writes a new row into the year-suffixed
' Ulovky table, including the label totals. It then flags the matching coupon row in the Povolenky
' table as returned, and it reports success or failure through CisloChyby.
Imports System.Data.OleDb
Partial Public Class NoveUlovky
    Inherits System.Windows.Forms.Form

    Private Sub ZavřítToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZavřítToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Totals every species pair of boxes: counts go through CInt into a Long and weights go
    ''' through CSng into a Single. A box left empty is skipped, so it counts as zero. Example: carp
    ''' 2 pcs / 3.5 kg and perch 1 pcs / 0.25 kg give "3 " and "3.75 ".
    ''' </summary>
    Private Sub SouctyRyb()
        Dim cel_ks As Long = 0
        Dim cel_kg As Single = 0
        Try
            If KaprKsTextBox.Text <> "" Then
                ' CInt rounds instead of truncating, so "2.6" adds 3. CSng reads the decimal
                ' separator according to the current culture.
                cel_ks = cel_ks + CInt(KaprKsTextBox.Text)
            End If
            If KaprKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(KaprKgTextBox.Text)
            End If
            If LinKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(LinKsTextBox.Text)
            End If
            If LinKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(LinKgTextBox.Text)
            End If
            If CejnKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(CejnKsTextBox.Text)
            End If
            If CejnKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(CejnKgTextBox.Text)
            End If
            If TloustKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(TloustKsTextBox.Text)
            End If
            If TloustKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(TloustKgTextBox.Text)
            End If
            If OkounKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(OkounKsTextBox.Text)
            End If
            If OkounKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(OkounKgTextBox.Text)
            End If
            If ParmaKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(ParmaKsTextBox.Text)
            End If
            If ParmaKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(ParmaKgTextBox.Text)
            End If
            If OstroretkaKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(OstroretkaKsTextBox.Text)
            End If
            If OstroretkaKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(OstroretkaKgTextBox.Text)
            End If
            If PodoustevKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(PodoustevKsTextBox.Text)
            End If
            If PodoustevKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(PodoustevKgTextBox.Text)
            End If
            If StikaKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(StikaKsTextBox.Text)
            End If
            If StikaKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(StikaKgTextBox.Text)
            End If
            If CandatKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(CandatKsTextBox.Text)
            End If
            If CandatKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(CandatKgTextBox.Text)
            End If
            If SumecKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(SumecKsTextBox.Text)
            End If
            If SumecKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(SumecKgTextBox.Text)
            End If
            If UhorKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(UhorKsTextBox.Text)
            End If
            If UhorKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(UhorKgTextBox.Text)
            End If
            If PObecnyKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(PObecnyKsTextBox.Text)
            End If
            If PObecnyKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(PObecnyKgTextBox.Text)
            End If
            If PDuhovyKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(PDuhovyKsTextBox.Text)
            End If
            If PDuhovyKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(PDuhovyKgTextBox.Text)
            End If
            If LipanKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(LipanKsTextBox.Text)
            End If
            If LipanKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(LipanKgTextBox.Text)
            End If
            If SivenKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(SivenKsTextBox.Text)
            End If
            If SivenKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(SivenKgTextBox.Text)
            End If
            If BolenKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(BolenKsTextBox.Text)
            End If
            If BolenKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(BolenKgTextBox.Text)
            End If
            If MarenaKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(MarenaKsTextBox.Text)
            End If
            If MarenaKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(MarenaKgTextBox.Text)
            End If
            If HlavatkaKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(HlavatkaKsTextBox.Text)
            End If
            If HlavatkaKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(HlavatkaKgTextBox.Text)
            End If
            If AmurKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(AmurKsTextBox.Text)
            End If
            If AmurKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(AmurKgTextBox.Text)
            End If
            If TolstolobikKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(TolstolobikKsTextBox.Text)
            End If
            If TolstolobikKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(TolstolobikKgTextBox.Text)
            End If
            If KarasKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(KarasKsTextBox.Text)
            End If
            If KarasKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(KarasKgTextBox.Text)
            End If
            If MnikKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(MnikKsTextBox.Text)
            End If
            If MnikKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(MnikKgTextBox.Text)
            End If
            If JesenKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(JesenKsTextBox.Text)
            End If
            If JesenKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(JesenKgTextBox.Text)
            End If
            If OstatniKsTextBox.Text <> "" Then
                cel_ks = cel_ks + CInt(OstatniKsTextBox.Text)
            End If
            If OstatniKgTextBox.Text <> "" Then
                cel_kg = cel_kg + CSng(OstatniKgTextBox.Text)
            End If
            ' Both labels get a trailing space. UlozData later stores this label text, space
            ' included, as CelkemKS and CelkemKG.
            CelkemKsLabel.Text = CStr(cel_ks) + " "
            CelkemKgLabel.Text = Format(cel_kg, "0.00") + " "
        Catch ex As Exception
            CelkemKsLabel.Text = "Err "
            CelkemKgLabel.Text = "Err "
        End Try
    End Sub

    ''' <summary>
    ''' Counts validation failures in chyby, which a Long starts at zero. The count is only compared
    ''' against zero, so a field that fails twice changes nothing.
    ''' </summary>
    Private Sub TestKuponu()
        Dim ints As Long = 0
        Dim chyby As Long
        Try
            ' This is an implicit String-to-Long conversion. When it throws, ints keeps its 0, so
            ' the range check below also fails and the district is counted twice.
            ints = RevirTextBox.Text
        Catch ex As Exception
            chyby += 1
        End Try
        ' The district must be a six-digit value from 400000 to 499999. For example, "412345"
        ' passes, while "39999" and "500000" each add one failure.
        If ints < 400000 Or ints > 499999 Then
            chyby += 1
        End If
        ' ints is reset to -1 so that a failed conversion cannot carry over the district value.
        ' The sub-district accepts zero but not negative values.
        ints = -1
        Try
            ints = CInt(PodrevirTextBox.Text)
            If ints < 0 Then
                chyby += 1
            End If
        Catch ex As Exception
            chyby += 1
        End Try
        ' The attendance count must be strictly positive, so "0" is rejected as well as
        ' non-numeric text.
        ints = 0
        Try
            ints = CInt(DochazkyTextBox.Text)
            If ints <= 0 Then
                chyby += 1
            End If
        Catch ex As Exception
            chyby += 1
        End Try
        ' The four save menu items are hidden or shown together. No save path can therefore be
        ' reached while any of the three fields is invalid.
        If chyby > 0 Then
            UložitToolStripMenuItem.Visible = False
            ToolStripMenuItem1.Visible = False
            UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Visible = False
            UložitADalšíVýkazBezRS.Visible = False
        Else
            UložitToolStripMenuItem.Visible = True
            ToolStripMenuItem1.Visible = True
            UložitAZáznamZDalšíhoVýkazuToolStripMenuItem1.Visible = True
            UložitADalšíVýkazBezRS.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the form as a new catch row, then marks the coupon as returned. CisloChyby is set to 0
    ''' after a successful insert and to 1 after a failed one. The demo-limit exit returns before
    ''' either assignment, so CisloChyby keeps its earlier value in that case.
    ''' </summary>
    Private Sub UlozData()
        'pripojeni k DB
        Dim Spojeni As New OleDbConnection
        Dim RetezecA As String
        Dim RetezecB As String
        ' Opens the Access database at AdresaDatabaze through the Jet 4.0 OLE DB provider. Every
        ' table name is suffixed with Letopocet, so each value of it addresses a separate pair of
        ' tables.
        RetezecA = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        RetezecB = "Data Source = " & AdresaDatabaze
        Spojeni.ConnectionString = RetezecA & RetezecB
        'overeni pocet zaznamu
        Dim DA As New OleDb.OleDbDataAdapter("Select ID FROM Ulovky" & Letopocet, Spojeni)
        Dim DT As New DataTable
        DA.Fill(DT)
        ' When LicencePocetClenuMO equals 10, the table may hold at most ten rows. With ten or
        ' more rows already stored, the user is told this and nothing is written.
        If LicencePocetClenuMO = 10 And DT.Rows.Count >= 10 Then
            MsgBox("Lituji, ale aplikace běží v režimu demoverze," & vbNewLine &
                   "při kterém můžete uložit nejvýše deset záznamů úlovků!" & vbCr &
                   "Nemohu proto založit další záznam úlovků!")
            Exit Sub
        End If
        'nacteni zaznamu
        Dim Spojeni2 As New OleDbConnection
        Dim RetezecA2 As String
        Dim RetezecB2 As String
        RetezecA2 = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        RetezecB2 = "Data Source = " & AdresaDatabaze
        Spojeni2.ConnectionString = RetezecA2 & RetezecB2
        Dim DAUpdateUlovky As OleDb.OleDbDataAdapter
        Dim DAUpdatePovolenky As OleDb.OleDbDataAdapter
        ' The whole table is loaded so that the DataSet gets the table's schema and NewRow
        ' produces a row with matching columns.
        Dim sSQLUpdateUlovky As String = "SELECT * FROM Ulovky" & Letopocet
        DAUpdateUlovky = New OleDb.OleDbDataAdapter(sSQLUpdateUlovky, Spojeni2)
        Dim DS As New DataSet
        DAUpdateUlovky.Fill(DS, "Ulovky" & Letopocet)
        ' The command builder generates the INSERT used by Update from this SELECT. It must be
        ' created before Update is called.
        Dim cmdb As New OleDbCommandBuilder(DAUpdateUlovky)
        Dim newrow As DataRow
        newrow = DS.Tables("Ulovky" & Letopocet).NewRow
        ' The text of each box is assigned straight to its column. ADO.NET converts the text to
        ' each column's type as the value is assigned.
        newrow("IDClena") = IDClenaUlovky
        newrow("Kupon") = LabelKupon.Text
        newrow("Revir") = RevirTextBox.Text
        newrow("Podrevir") = PodrevirTextBox.Text
        newrow("Dochazky") = DochazkyTextBox.Text
        newrow("KaprKS") = KaprKsTextBox.Text
        newrow("KaprKG") = KaprKgTextBox.Text
        newrow("LinKS") = LinKsTextBox.Text
        newrow("LinKG") = LinKgTextBox.Text
        newrow("CejnKS") = CejnKsTextBox.Text
        newrow("CejnKG") = CejnKgTextBox.Text
        newrow("TloustKS") = TloustKsTextBox.Text
        newrow("TloustKG") = TloustKgTextBox.Text
        newrow("OkounKS") = OkounKsTextBox.Text
        newrow("OkounKG") = OkounKgTextBox.Text
        newrow("ParmaKS") = ParmaKsTextBox.Text
        newrow("ParmaKG") = ParmaKgTextBox.Text
        newrow("OstroretkaKS") = OstroretkaKsTextBox.Text
        newrow("OstroretkaKG") = OstroretkaKgTextBox.Text
        newrow("PodoustevKS") = PodoustevKsTextBox.Text
        newrow("PodoustevKG") = PodoustevKgTextBox.Text
        newrow("StikaKS") = StikaKsTextBox.Text
        newrow("StikaKG") = StikaKgTextBox.Text
        newrow("CandatKS") = CandatKsTextBox.Text
        newrow("CandatKG") = CandatKgTextBox.Text
        newrow("SumecKS") = SumecKsTextBox.Text
        newrow("SumecKG") = SumecKgTextBox.Text
        newrow("UhorKS") = UhorKsTextBox.Text
        newrow("UhorKG") = UhorKgTextBox.Text
        newrow("PObecnyKS") = PObecnyKsTextBox.Text
        newrow("PObecnyKG") = PObecnyKgTextBox.Text
        newrow("PDuhovyKS") = PDuhovyKsTextBox.Text
        newrow("PDuhovyKG") = PDuhovyKgTextBox.Text
        newrow("LipanKS") = LipanKsTextBox.Text
        newrow("LipanKG") = LipanKgTextBox.Text
        newrow("SivenKS") = SivenKsTextBox.Text
        newrow("SivenKG") = SivenKgTextBox.Text
        newrow("BolenKS") = BolenKsTextBox.Text
        newrow("BolenKG") = BolenKgTextBox.Text
        newrow("ManenaKS") = MarenaKsTextBox.Text
        newrow("ManenaKG") = MarenaKgTextBox.Text
        newrow("HlavatkaKS") = HlavatkaKsTextBox.Text
        newrow("HlavatkaKG") = HlavatkaKgTextBox.Text
        newrow("AmurKS") = AmurKsTextBox.Text
        newrow("AmurKG") = AmurKgTextBox.Text
        newrow("TolstolobikKS") = TolstolobikKsTextBox.Text
        newrow("TolstolobikKG") = TolstolobikKgTextBox.Text
        newrow("KarasKS") = KarasKsTextBox.Text
        newrow("KarasKG") = KarasKgTextBox.Text
        newrow("MnikKS") = MnikKsTextBox.Text
        newrow("MnikKG") = MnikKgTextBox.Text
        newrow("JesenKS") = JesenKsTextBox.Text
        newrow("JesenKG") = JesenKgTextBox.Text
        newrow("OstatniKS") = OstatniKsTextBox.Text
        newrow("OstatniKG") = OstatniKgTextBox.Text
        ' The totals are taken from the labels as SouctyRyb last set them. SouctyRyb therefore has
        ' to have run after the final edit for these totals to match the boxes.
        newrow("CelkemKS") = CelkemKsLabel.Text
        newrow("CelkemKG") = CelkemKgLabel.Text
        ' Adding the row only marks it as Added inside the DataSet. Nothing reaches the database
        ' until Update runs.
        DS.Tables("Ulovky" & Letopocet).Rows.Add(newrow)
        Try
            DAUpdateUlovky.Update(DS, "Ulovky" & Letopocet)
            CisloChyby = 0
        Catch ex As Exception
            ' A failed insert shows the full exception and exits. The coupon is then not marked as
            ' returned.
            MsgBox("Nepodařilo se uložit záznam úlovků!" & vbCr & ex.ToString)
            CisloChyby = 1
            Exit Sub
        End Try
        'refresh vraceno
        Dim sSQLUpdatePovolenky As String = "SELECT * FROM Povolenky" & Letopocet & " WHERE Kupon = ?"
        Dim cmdSelectPovolenky As New OleDbCommand(sSQLUpdatePovolenky, Spojeni2)
        cmdSelectPovolenky.Parameters.AddWithValue("Kupon", LabelKupon.Text)
        DAUpdatePovolenky = New OleDb.OleDbDataAdapter(cmdSelectPovolenky)
        Dim DS2 As New DataSet
        DAUpdatePovolenky.Fill(DS2, "Povolenky" & Letopocet)
        Dim cmdp As New OleDbCommandBuilder(DAUpdatePovolenky)
        ' Only the first row returned for this coupon is changed, and its Vraceno flag is set to
        ' True.
        DS2.Tables("Povolenky" & Letopocet).Rows(0).Item("Vraceno") = True
        Try
            ' If this second update fails, the user sees a message, but CisloChyby stays 0. The
            ' catch row is then stored while the coupon stays unflagged.
            DAUpdatePovolenky.Update(DS2, "Povolenky" & Letopocet)
        Catch ex As Exception
            MsgBox("Nepodařilo se uložit záznam vrácení výkazu úlovků!" & vbCr & ex.ToString)
        End Try
    End Sub

End Class
