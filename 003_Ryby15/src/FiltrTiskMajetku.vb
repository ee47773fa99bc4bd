Imports System.Data.OleDb
Imports System.Data

Public Class FiltrTiskMajetku

    Private Sub FiltrTiskMajetku_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim Spojeni As New OleDbConnection
        Spojeni.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;" & "Data Source = " & AdresaDatabaze
        Dim Adaptr As OleDbDataAdapter
        Dim DataTab As DataTable
        Dim index As Long

        Try

            'Načíst číselník osob
            Adaptr = New OleDb.OleDbDataAdapter("SELECT Osoba FROM CiselnikMajetekOsoby ORDER BY Osoba", Spojeni)
            DataTab = New DataTable
            ' Fill opens the closed connection itself and closes it again, so no explicit Open is
            ' needed.
            Adaptr.Fill(DataTab)
            For index = 0 To DataTab.Rows.Count - 1
                OsobaComboBox.Items.Add(DataTab.Rows(index).Item("Osoba"))
            Next
            ' An empty code list makes Rows(0) throw here, which jumps to the Catch and leaves the
            ' remaining lists unloaded as well.
            OsobaComboBox.Text = DataTab.Rows(0).Item("Osoba")

            'Načíst číselník míst uložení
            Adaptr = New OleDb.OleDbDataAdapter("SELECT Misto FROM CiselnikMajetekMista ORDER BY Misto", Spojeni)
            DataTab = New DataTable
            Adaptr.Fill(DataTab)
            For index = 0 To DataTab.Rows.Count - 1
                MistoComboBox.Items.Add(DataTab.Rows(index).Item("Misto"))
            Next
            MistoComboBox.Text = DataTab.Rows(0).Item("Misto")

            'Načíst číselník druhů majetku
            Adaptr = New OleDb.OleDbDataAdapter("SELECT Skupina FROM CiselnikMajetekSkupiny ORDER BY Skupina", Spojeni)
            DataTab = New DataTable
            Adaptr.Fill(DataTab)
            For index = 0 To DataTab.Rows.Count - 1
                SkupinaComboBox.Items.Add(DataTab.Rows(index).Item("Skupina"))
            Next
            SkupinaComboBox.Text = DataTab.Rows(0).Item("Skupina")

        Catch ex As Exception
            MsgBox("Nepodařilo se načíst parametry výběrů z číselníků majetku! Ověřte, že tyto číselníky máte zaplněny!")
        End Try

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'Pokud uživatel klikne na tlačítko storno, pak formulář ukončit a vrátit se do předchozího uživateli známého formuláře.
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        '***********************************************************************
        'Pokud uživatel klikne na tlačítko pokračuj, potom:
        '  1. Sestavit a uložit SQL parametr pro tisk vybraného majetku
        'Zjistit, zda je zaškrtnuto nějaké filtrování, pokud ano, pak sestavit SQL i slovní popis pro tisk sestavy
        '***********************************************************************
        If RadioButtonA1.Checked = True Then CisloSestavy = 801
        If RadioButtonA2.Checked = True Then CisloSestavy = 802
        If RadioButtonA3.Checked = True Then CisloSestavy = 803

        '1. Sestavit a uložit SQL parametr pro tisk vybraného majetku
        SQLTiskMajetku = "SELECT * FROM Majetek WHERE ID > 0"
        PopisSestavy = ""

        'Zjistit, zda je zaškrtnuto nějaké filtrování, pokud ano, pak sestavit SQL i slovní popis pro tisk sestavy
        If CheckBox1.Checked = True Then
            ' Doubling apostrophes keeps the name inside the SQL literal, e.g. O'Neil becomes
            ' 'O''Neil'.
            SQLTiskMajetku += " AND Osoba = '" & Replace(OsobaComboBox.Text, "'", "''") & "'"
            ' The comma goes only between parts, e.g. "Odpovědná osoba: X, Skupina: Y".
            If PopisSestavy <> "" Then PopisSestavy += ", "
            PopisSestavy += "Odpovědná osoba: " & OsobaComboBox.Text
        End If
        If CheckBox2.Checked = True Then
            SQLTiskMajetku += " AND Misto = '" & Replace(MistoComboBox.Text, "'", "''") & "'"
            If PopisSestavy <> "" Then PopisSestavy += ", "
            PopisSestavy += "Místo uložení: " & MistoComboBox.Text
        End If
        If CheckBox3.Checked = True Then
            SQLTiskMajetku += " AND Skupina = '" & Replace(SkupinaComboBox.Text, "'", "''") & "'"
            If PopisSestavy <> "" Then PopisSestavy += ", "
            PopisSestavy += "Skupina: " & SkupinaComboBox.Text
        End If

        'Přidat na konec třídění
        If RadioButtonB1.Checked = True Then
            SQLTiskMajetku += " ORDER BY InventarniCislo"
        End If
        If RadioButtonB2.Checked = True Then
            SQLTiskMajetku += " ORDER BY Nazev"
        End If
        If RadioButtonB3.Checked = True Then
            SQLTiskMajetku += " ORDER BY DatumPorizeni, Nazev"
        End If

        ' CisloSestavy, SQLTiskMajetku and PopisSestavy are all set above before TiskoveSestavy is
        ' shown.
        Me.Close()
        TiskoveSestavy.Show()
    End Sub

End Class
