' Runs a batch-entry form with ten identical rows, each taking a four-digit day-and-month, a
' six-digit district number and a member number, and appends every complete row as a record to a
' year-suffixed table in a Jet (OLE DB) database. Each text box has a TextChanged handler that
' checks or converts the input and writes the result into a matching label: the date handlers
' build a full date with the year from Letopocet, and the district and member handlers look up
' names through NactiRevir and NactiRS. The handler and the lookup share state: the handler first
' stores the number in CisloRevirku or CisloRS, then calls the lookup, then reads Revirek or
' JmenoRS. KeyDown handlers let the arrow keys and Enter move along and between rows.
' UlozitKontroly treats a non-empty label as a filled cell, rejects any row that is only partly
' filled, and writes the complete rows with the member ID shown in LabelIDClena.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HromadnyZaznamKontrolRS
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the component container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelRevir4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS3 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDatum2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatum2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRevir2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelClenRS2 As System.Windows.Forms.Label
    Friend WithEvents LabelRevir2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxClenRS2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button1 saves and closes, Button2 saves and clears the grid for another batch, and Button3
    ''' closes without saving.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Receives the result of CInt only so that the date handlers can test whether the text is
    ''' numeric; nothing reads the value afterwards.
    ''' </summary>
    Private Testik As Int32
    ''' <summary>
    ''' The TextChanged handlers fill these before they call NactiRevir or NactiRS, which read them
    ''' to build their queries, so each assignment must come before its lookup call.
    ''' </summary>
    Dim CisloRevirku, CisloRS As Int64
    ''' <summary>
    ''' NactiRevir and NactiRS write these as their results; the caller copies them into the row's
    ''' label right after the call returns.
    ''' </summary>
    Dim Revirek, JmenoRS As String


    ''' <summary>
    ''' Shows the coupon number and the member ID when the form opens; UlozitKontroly later copies
    ''' LabelIDClena.Text into the IDClena column of every row it saves.
    ''' </summary>
    Private Sub HromadnyZaznamKontrolRS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelKupon.Text = CisloKuponuPovolenky
        LabelIDClena.Text = IDClenaUlovky
    End Sub

    ''' <summary>
    ''' The form closes first. The coupon screen comes back only when KlavesaUlovky reads "4"; from
    ''' any other value the form just closes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
        If KlavesaUlovky = "4"c Then
            KuponPovolenky.Show()
        End If
    End Sub

    ''' <summary>
    ''' Turns the typed digits of row 1 into a date shown in LabelDatum1, which the save routine
    ''' both stores and uses as its "date filled" marker. Text of any other length leaves
    ''' LabelDatum1 as it was.
    ''' </summary>
    Private Sub TextBoxDatum1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum1.TextChanged
        Try
            ' Empty or non-numeric text makes CInt throw, and the Catch clears the box and blanks
            ' the label. This is also how Button2's Clear call empties LabelDatum1, because Clear
            ' raises this handler again with empty text.
            Testik = CInt(TextBoxDatum1.Text)
        Catch ex As Exception
            TextBoxDatum1.Clear()
            LabelDatum1.Text = ""
        End Try
        If Len(Trim(TextBoxDatum1.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                ' The first two digits become the day and the last two the month, with the year
                ' from Letopocet. For example, "0503" gives CInt("05") = 5 and CInt("03") = 3, so
                ' CDate parses "5.3." followed by the year. CDate uses the current culture's date
                ' order, and an impossible value such as "3213" throws, which clears the row's
                ' date.
                LabelDatum1.Text = CDate(CInt(Mid(TextBoxDatum1.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum1.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir1.Focus()                                               'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum1.Clear()
                LabelDatum1.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 2 date: works the same way as row 1, filling LabelDatum2 and moving focus to
    ''' TextBoxRevir2 once four digits parse as a date.
    ''' </summary>
    Private Sub TextBoxDatum2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum2.TextChanged
        Try
            Testik = CInt(TextBoxDatum2.Text)
        Catch ex As Exception
            TextBoxDatum2.Clear()
            LabelDatum2.Text = ""
        End Try
        If Len(Trim(TextBoxDatum2.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum2.Text = CDate(CInt(Mid(TextBoxDatum2.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum2.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir2.Focus()                                              'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum2.Clear()
                LabelDatum2.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 3 date: works the same way as row 1, using TextBoxDatum3 and LabelDatum3.
    ''' </summary>
    Private Sub TextBoxDatum3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum3.TextChanged
        Try
            Testik = CInt(TextBoxDatum3.Text)
        Catch ex As Exception
            TextBoxDatum3.Clear()
            LabelDatum3.Text = ""
        End Try
        If Len(Trim(TextBoxDatum3.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum3.Text = CDate(CInt(Mid(TextBoxDatum3.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum3.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir3.Focus()                                              'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum3.Clear()
                LabelDatum3.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 4 date: works the same way as row 1, using TextBoxDatum4 and LabelDatum4.
    ''' </summary>
    Private Sub TextBoxDatum4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum4.TextChanged
        Try
            Testik = CInt(TextBoxDatum4.Text)
        Catch ex As Exception
            TextBoxDatum4.Clear()
            LabelDatum4.Text = ""
        End Try
        If Len(Trim(TextBoxDatum4.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum4.Text = CDate(CInt(Mid(TextBoxDatum4.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum4.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir4.Focus()                                              'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum4.Clear()
                LabelDatum4.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 5 date: works the same way as row 1, using TextBoxDatum5 and LabelDatum5.
    ''' </summary>
    Private Sub TextBoxDatum5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum5.TextChanged
        Try
            Testik = CInt(TextBoxDatum5.Text)
        Catch ex As Exception
            TextBoxDatum5.Clear()
            LabelDatum5.Text = ""
        End Try
        If Len(Trim(TextBoxDatum5.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum5.Text = CDate(CInt(Mid(TextBoxDatum5.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum5.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir5.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum5.Clear()
                LabelDatum5.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 6 date: works the same way as row 1, using TextBoxDatum6 and LabelDatum6.
    ''' </summary>
    Private Sub TextBoxDatum6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum6.TextChanged
        Try
            Testik = CInt(TextBoxDatum6.Text)
        Catch ex As Exception
            TextBoxDatum6.Clear()
            LabelDatum6.Text = ""
        End Try
        If Len(Trim(TextBoxDatum6.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum6.Text = CDate(CInt(Mid(TextBoxDatum6.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum6.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir6.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum6.Clear()
                LabelDatum6.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 7 date: works the same way as row 1, using TextBoxDatum7 and LabelDatum7.
    ''' </summary>
    Private Sub TextBoxDatum7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum7.TextChanged
        Try
            Testik = CInt(TextBoxDatum7.Text)
        Catch ex As Exception
            TextBoxDatum7.Clear()
            LabelDatum7.Text = ""
        End Try
        If Len(Trim(TextBoxDatum7.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum7.Text = CDate(CInt(Mid(TextBoxDatum7.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum7.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir7.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum7.Clear()
                LabelDatum7.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 8 date: works the same way as row 1, using TextBoxDatum8 and LabelDatum8.
    ''' </summary>
    Private Sub TextBoxDatum8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum8.TextChanged
        Try
            Testik = CInt(TextBoxDatum8.Text)
        Catch ex As Exception
            TextBoxDatum8.Clear()
            LabelDatum8.Text = ""
        End Try
        If Len(Trim(TextBoxDatum8.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum8.Text = CDate(CInt(Mid(TextBoxDatum8.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum8.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir8.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum8.Clear()
                LabelDatum8.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 9 date: works the same way as row 1, using TextBoxDatum9 and LabelDatum9.
    ''' </summary>
    Private Sub TextBoxDatum9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum9.TextChanged
        Try
            Testik = CInt(TextBoxDatum9.Text)
        Catch ex As Exception
            TextBoxDatum9.Clear()
            LabelDatum9.Text = ""
        End Try
        If Len(Trim(TextBoxDatum9.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum9.Text = CDate(CInt(Mid(TextBoxDatum9.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum9.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir9.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum9.Clear()
                LabelDatum9.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Row 10 date: works the same way as row 1; when it succeeds, focus goes to TextBoxRevir10.
    ''' </summary>
    Private Sub TextBoxDatum10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDatum10.TextChanged
        Try
            Testik = CInt(TextBoxDatum10.Text)
        Catch ex As Exception
            TextBoxDatum10.Clear()
            LabelDatum10.Text = ""
        End Try
        If Len(Trim(TextBoxDatum10.Text)) = 4 Then   'pokud je retezec 4 znaky, vezme cislo a tecku
            Try
                LabelDatum10.Text = CDate(CInt(Mid(TextBoxDatum10.Text, 1, 2)) & "." & CInt(Mid(TextBoxDatum10.Text, 3, 2)) & "." & Letopocet)
                TextBoxRevir10.Focus()                                             'a vlozi ho do labelu
            Catch ex As Exception
                TextBoxDatum10.Clear()
                LabelDatum10.Text = ""
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Looks up the name of the district whose number is in CisloRevirku and leaves it in Revirek.
    ''' When no row matches, Revirek gets the not-found text instead, which is non-empty, so the
    ''' save check still counts that cell as filled.
    ''' </summary>
    Private Sub NactiRevir()

        Dim AccessConnection2 As New OleDbConnection
        Dim cmd2 As OleDbDataAdapter

        Dim AccessConnectionProvider2 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AccessConnectionDatabase2 As String = "Data Source = " & AdresaDatabaze


        AccessConnection2.ConnectionString = AccessConnectionProvider2 & AccessConnectionDatabase2
        ' CisloRevirku is an Int64, so it is appended as plain digits and the Cislo column is
        ' compared as a number.
        cmd2 = New OleDbDataAdapter("SELECT Nazev FROM CiselnikReviru WHERE Cislo = " & CisloRevirku, AccessConnection2)

        Dim _table As New DataTable
        ' Fill opens the closed connection itself and closes it again afterwards, so the method
        ' never calls Open.
        cmd2.Fill(_table)

        If _table.Rows.Count = 0 Then
            Revirek = "není v záznamech"
        Else
            ' Only the first matching row is used; any further rows with the same number are
            ' ignored.
            Revirek = _table.Rows(0).Item("Nazev")
        End If
    End Sub
    ''' <summary>
    ''' Runs a lookup only when the trimmed text is exactly six characters, and blanks LabelRevir1
    ''' for any other length, so a partial edit removes the shown name and the row no longer counts
    ''' as filled.
    ''' </summary>
    Private Sub TextBoxRevir1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir1.TextChanged
        If Len(Trim(Me.TextBoxRevir1.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            ' When the first character is not "4", Clear raises this handler again with empty
            ' text, which blanks the label. Back here, assigning the empty text to the Int64
            ' throws, so the Catch leaves both the box and the label empty.
            If Not (Mid(TextBoxRevir1.Text, 1, 1)) = "4" Then
                TextBoxRevir1.Clear()
            End If
            Try
                ' The text is converted implicitly to Int64; something like "41a345" throws here
                ' and is handled by the Catch below.
                CisloRevirku = TextBoxRevir1.Text
                ' Any exception from the database lookup is also caught by this Try and empties
                ' the row's district cell.
                NactiRevir()
                LabelRevir1.Text = Revirek
                ' For a valid six-digit number, focus moves on to the member box once the name is
                ' shown.
                TextBoxClenRS1.Focus()
            Catch es As Exception
                TextBoxRevir1.Clear()
                LabelRevir1.Text = ""
            End Try
        Else
            LabelRevir1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 2 district: works the same way as row 1, filling LabelRevir2 and moving to
    ''' TextBoxClenRS2.
    ''' </summary>
    Private Sub TextBoxRevir2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir2.TextChanged
        If Len(Trim(Me.TextBoxRevir2.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir2.Text, 1, 1)) = "4" Then
                TextBoxRevir2.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir2.Text
                NactiRevir()
                LabelRevir2.Text = Revirek
                TextBoxClenRS2.Focus()
            Catch es As Exception
                TextBoxRevir2.Clear()
                LabelRevir2.Text = ""
            End Try
        Else
            LabelRevir2.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 3 district: works the same way as row 1, using TextBoxRevir3 and LabelRevir3.
    ''' </summary>
    Private Sub TextBoxRevir3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir3.TextChanged
        If Len(Trim(Me.TextBoxRevir3.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir3.Text, 1, 1)) = "4" Then
                TextBoxRevir3.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir3.Text
                NactiRevir()
                LabelRevir3.Text = Revirek
                TextBoxClenRS3.Focus()
            Catch es As Exception
                TextBoxRevir3.Clear()
                LabelRevir3.Text = ""
            End Try
        Else
            LabelRevir3.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 4 district: works the same way as row 1, using TextBoxRevir4 and LabelRevir4.
    ''' </summary>
    Private Sub TextBoxRevir4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir4.TextChanged
        If Len(Trim(Me.TextBoxRevir4.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir4.Text, 1, 1)) = "4" Then
                TextBoxRevir4.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir4.Text
                NactiRevir()
                LabelRevir4.Text = Revirek
                TextBoxClenRS4.Focus()
            Catch es As Exception
                TextBoxRevir4.Clear()
                LabelRevir4.Text = ""
            End Try
        Else
            LabelRevir4.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 5 district: works the same way as row 1, using TextBoxRevir5 and LabelRevir5.
    ''' </summary>
    Private Sub TextBoxRevir5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir5.TextChanged
        If Len(Trim(Me.TextBoxRevir5.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir5.Text, 1, 1)) = "4" Then
                TextBoxRevir5.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir5.Text
                NactiRevir()
                LabelRevir5.Text = Revirek
                TextBoxClenRS5.Focus()
            Catch es As Exception
                TextBoxRevir5.Clear()
                LabelRevir5.Text = ""
            End Try
        Else
            LabelRevir5.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 6 district: works the same way as row 1, using TextBoxRevir6 and LabelRevir6.
    ''' </summary>
    Private Sub TextBoxRevir6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir6.TextChanged
        If Len(Trim(Me.TextBoxRevir6.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir6.Text, 1, 1)) = "4" Then
                TextBoxRevir6.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir6.Text
                NactiRevir()
                LabelRevir6.Text = Revirek
                TextBoxClenRS6.Focus()
            Catch es As Exception
                TextBoxRevir6.Clear()
                LabelRevir6.Text = ""
            End Try
        Else
            LabelRevir6.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 7 district: works the same way as row 1, using TextBoxRevir7 and LabelRevir7.
    ''' </summary>
    Private Sub TextBoxRevir7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir7.TextChanged
        If Len(Trim(Me.TextBoxRevir7.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir7.Text, 1, 1)) = "4" Then
                TextBoxRevir7.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir7.Text
                NactiRevir()
                LabelRevir7.Text = Revirek
                TextBoxClenRS7.Focus()
            Catch es As Exception
                TextBoxRevir7.Clear()
                LabelRevir7.Text = ""
            End Try
        Else
            LabelRevir7.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 8 district: works the same way as row 1, using TextBoxRevir8 and LabelRevir8.
    ''' </summary>
    Private Sub TextBoxRevir8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir8.TextChanged
        If Len(Trim(Me.TextBoxRevir8.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir8.Text, 1, 1)) = "4" Then
                TextBoxRevir8.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir8.Text
                NactiRevir()
                LabelRevir8.Text = Revirek
                TextBoxClenRS8.Focus()
            Catch es As Exception
                TextBoxRevir8.Clear()
                LabelRevir8.Text = ""
            End Try
        Else
            LabelRevir8.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 9 district: works the same way as row 1, using TextBoxRevir9 and LabelRevir9.
    ''' </summary>
    Private Sub TextBoxRevir9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir9.TextChanged
        If Len(Trim(Me.TextBoxRevir9.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir9.Text, 1, 1)) = "4" Then
                TextBoxRevir9.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir9.Text
                NactiRevir()
                LabelRevir9.Text = Revirek
                TextBoxClenRS9.Focus()
            Catch es As Exception
                TextBoxRevir9.Clear()
                LabelRevir9.Text = ""
            End Try
        Else
            LabelRevir9.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 10 district: works the same way as row 1, moving to TextBoxClenRS10 on success.
    ''' </summary>
    Private Sub TextBoxRevir10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRevir10.TextChanged
        If Len(Trim(Me.TextBoxRevir10.Text)) = 6 Then                                 'když jsou vyplněny všechny nutné údaje
            If Not (Mid(TextBoxRevir10.Text, 1, 1)) = "4" Then
                TextBoxRevir10.Clear()
            End If
            Try
                CisloRevirku = TextBoxRevir10.Text
                NactiRevir()
                LabelRevir10.Text = Revirek
                TextBoxClenRS10.Focus()
            Catch es As Exception
                TextBoxRevir10.Clear()
                LabelRevir10.Text = ""
            End Try
        Else
            LabelRevir10.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Works like NactiRevir, but takes the number from CisloRS, queries CiselnikRS and leaves the
    ''' result in JmenoRS, using the same not-found text when no row matches.
    ''' </summary>
    Private Sub NactiRS()

        Dim AccessConnection2 As New OleDbConnection
        Dim cmd2 As OleDbDataAdapter

        Dim AccessConnectionProvider2 As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim AccessConnectionDatabase2 As String = "Data Source = " & AdresaDatabaze

        AccessConnection2.ConnectionString = AccessConnectionProvider2 & AccessConnectionDatabase2
        ' CisloRS is an Int64, so the CisloRS column is compared numerically with the digits of
        ' the last number assigned.
        cmd2 = New OleDbDataAdapter("SELECT JmenoRS FROM CiselnikRS WHERE CisloRS = " & CisloRS, AccessConnection2)

        Dim _table As New DataTable
        cmd2.Fill(_table)

        If _table.Rows.Count = 0 Then
            JmenoRS = "není v záznamech"
        Else
            JmenoRS = _table.Rows(0).Item("JmenoRS")
        End If
    End Sub

    ''' <summary>
    ''' Has no length check, so every keystroke runs a query. For example, typing "12" looks up 1
    ''' and then 12, and the label ends up showing the name for 12.
    ''' </summary>
    Private Sub TextBoxClenRS1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS1.TextChanged
        Try
            ' Implicit conversion to Int64; empty or non-numeric text throws.
            CisloRS = TextBoxClenRS1.Text
        Catch es As Exception
            ' After a failed conversion CisloRS keeps the value it had before, and execution
            ' continues to the lookup below.
            TextBoxClenRS1.Clear()
            LabelClenRS1.Text = ""
        End Try
        ' Unlike the district handlers, this lookup sits outside any Try, so a database error is
        ' not handled here.
        NactiRS()
        ' The not-found text is non-empty as well, so an unknown member number still marks the
        ' cell as filled for the save check.
        LabelClenRS1.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 2 member: works the same way as row 1, showing the result in LabelClenRS2.
    ''' </summary>
    Private Sub TextBoxClenRS2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS2.TextChanged
        Try
            CisloRS = TextBoxClenRS2.Text
        Catch es As Exception
            TextBoxClenRS2.Clear()
            LabelClenRS2.Text = ""
        End Try
        NactiRS()
        LabelClenRS2.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 3 member: works the same way as row 1, using TextBoxClenRS3 and LabelClenRS3.
    ''' </summary>
    Private Sub TextBoxClenRS3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS3.TextChanged
        Try
            CisloRS = TextBoxClenRS3.Text
        Catch es As Exception
            TextBoxClenRS3.Clear()
            LabelClenRS3.Text = ""
        End Try
        NactiRS()
        LabelClenRS3.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 4 member: works the same way as row 1, using TextBoxClenRS4 and LabelClenRS4.
    ''' </summary>
    Private Sub TextBoxClenRS4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS4.TextChanged
        Try
            CisloRS = TextBoxClenRS4.Text
        Catch es As Exception
            TextBoxClenRS4.Clear()
            LabelClenRS4.Text = ""
        End Try
        NactiRS()
        LabelClenRS4.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 5 member: works the same way as row 1, using TextBoxClenRS5 and LabelClenRS5.
    ''' </summary>
    Private Sub TextBoxClenRS5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS5.TextChanged
        Try
            CisloRS = TextBoxClenRS5.Text
        Catch es As Exception
            TextBoxClenRS5.Clear()
            LabelClenRS5.Text = ""
        End Try
        NactiRS()
        LabelClenRS5.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 6 member: works the same way as row 1, using TextBoxClenRS6 and LabelClenRS6.
    ''' </summary>
    Private Sub TextBoxClenRS6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS6.TextChanged
        Try
            CisloRS = TextBoxClenRS6.Text
        Catch es As Exception
            TextBoxClenRS6.Clear()
            LabelClenRS6.Text = ""
        End Try
        NactiRS()
        LabelClenRS6.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 7 member: works the same way as row 1, using TextBoxClenRS7 and LabelClenRS7.
    ''' </summary>
    Private Sub TextBoxClenRS7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS7.TextChanged
        Try
            CisloRS = TextBoxClenRS7.Text
        Catch es As Exception
            TextBoxClenRS7.Clear()
            LabelClenRS7.Text = ""
        End Try
        NactiRS()
        LabelClenRS7.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 8 member: works the same way as row 1, using TextBoxClenRS8 and LabelClenRS8.
    ''' </summary>
    Private Sub TextBoxClenRS8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS8.TextChanged
        Try
            CisloRS = TextBoxClenRS8.Text
        Catch es As Exception
            TextBoxClenRS8.Clear()
            LabelClenRS8.Text = ""
        End Try
        NactiRS()
        LabelClenRS8.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 9 member: works the same way as row 1, using TextBoxClenRS9 and LabelClenRS9.
    ''' </summary>
    Private Sub TextBoxClenRS9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS9.TextChanged
        Try
            CisloRS = TextBoxClenRS9.Text
        Catch es As Exception
            TextBoxClenRS9.Clear()
            LabelClenRS9.Text = ""
        End Try
        NactiRS()
        LabelClenRS9.Text = JmenoRS
    End Sub
    ''' <summary>
    ''' Row 10 member: works the same way as row 1, using TextBoxClenRS10 and LabelClenRS10.
    ''' </summary>
    Private Sub TextBoxClenRS10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClenRS10.TextChanged
        Try
            CisloRS = TextBoxClenRS10.Text
        Catch es As Exception
            TextBoxClenRS10.Clear()
            LabelClenRS10.Text = ""
        End Try
        NactiRS()
        LabelClenRS10.Text = JmenoRS
    End Sub

    ''' <summary>
    ''' The KeyDown handlers treat the grid as one chain, from date to district to member to the
    ''' next row's date. Right moves forward and Left moves back, and SelectAll makes the next
    ''' typing replace the cell's contents.
    ''' </summary>
    Private Sub TextBoxDatum1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum1.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir1.Focus()
            TextBoxRevir1.SelectAll()
        End If
        ' Row 1's date is the first cell in the chain, so Left just keeps focus here.
        If e.KeyCode = Keys.Left Then
            TextBoxDatum1.Focus()
            TextBoxDatum1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir1.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS1.Focus()
            TextBoxClenRS1.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum1.Focus()
            TextBoxDatum1.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' On a member cell, Enter also moves forward, jumping to the next row's date; the date and
    ''' district cells ignore Enter.
    ''' </summary>
    Private Sub TextBoxClenRS1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum2.Focus()
            TextBoxDatum2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir1.Focus()
            TextBoxRevir1.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Left from a date cell goes back to the previous row's member cell.
    ''' </summary>
    Private Sub TextBoxDatum2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum2.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir2.Focus()
            TextBoxRevir2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS1.Focus()
            TextBoxClenRS1.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir2.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS2.Focus()
            TextBoxClenRS2.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum2.Focus()
            TextBoxDatum2.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 2 member: Enter or Right goes to row 3's date, and Left goes back to row 2's district.
    ''' </summary>
    Private Sub TextBoxClenRS2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum3.Focus()
            TextBoxDatum3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir2.Focus()
            TextBoxRevir2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum3.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir3.Focus()
            TextBoxRevir3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS2.Focus()
            TextBoxClenRS2.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir3.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS3.Focus()
            TextBoxClenRS3.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum3.Focus()
            TextBoxDatum3.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 3 member: Enter or Right goes to row 4's date.
    ''' </summary>
    Private Sub TextBoxClenRS3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum4.Focus()
            TextBoxDatum4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir3.Focus()
            TextBoxRevir3.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum4.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir4.Focus()
            TextBoxRevir4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS3.Focus()
            TextBoxClenRS3.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir4.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS4.Focus()
            TextBoxClenRS4.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum4.Focus()
            TextBoxDatum4.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 4 member: Enter or Right goes to row 5's date.
    ''' </summary>
    Private Sub TextBoxClenRS4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum5.Focus()
            TextBoxDatum5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir4.Focus()
            TextBoxRevir4.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum5.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir5.Focus()
            TextBoxRevir5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS4.Focus()
            TextBoxClenRS4.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir5.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS5.Focus()
            TextBoxClenRS5.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum5.Focus()
            TextBoxDatum5.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 5 member: Enter or Right goes to row 6's date.
    ''' </summary>
    Private Sub TextBoxClenRS5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum6.Focus()
            TextBoxDatum6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir5.Focus()
            TextBoxRevir5.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum6.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir6.Focus()
            TextBoxRevir6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS5.Focus()
            TextBoxClenRS5.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir6.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS6.Focus()
            TextBoxClenRS6.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum6.Focus()
            TextBoxDatum6.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 6 member: Enter or Right goes to row 7's date.
    ''' </summary>
    Private Sub TextBoxClenRS6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS6.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum7.Focus()
            TextBoxDatum7.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir6.Focus()
            TextBoxRevir6.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum7.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir7.Focus()
            TextBoxRevir7.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS6.Focus()
            TextBoxClenRS6.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir7.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS7.Focus()
            TextBoxClenRS7.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum7.Focus()
            TextBoxDatum7.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 7 member: Enter or Right goes to row 8's date.
    ''' </summary>
    Private Sub TextBoxClenRS7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS7.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum8.Focus()
            TextBoxDatum8.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir7.Focus()
            TextBoxRevir7.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum8.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir8.Focus()
            TextBoxRevir8.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS7.Focus()
            TextBoxClenRS7.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir8.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS8.Focus()
            TextBoxClenRS8.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum8.Focus()
            TextBoxDatum8.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 8 member: Enter or Right goes to row 9's date.
    ''' </summary>
    Private Sub TextBoxClenRS8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS8.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum9.Focus()
            TextBoxDatum9.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir8.Focus()
            TextBoxRevir8.SelectAll()
        End If
    End Sub

    Private Sub TextBoxDatum9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDatum9.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxRevir9.Focus()
            TextBoxRevir9.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxClenRS8.Focus()
            TextBoxClenRS8.SelectAll()
        End If
    End Sub

    Private Sub TextBoxRevir9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRevir9.KeyDown
        If e.KeyCode = Keys.Right Then
            TextBoxClenRS9.Focus()
            TextBoxClenRS9.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxDatum9.Focus()
            TextBoxDatum9.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Row 9 member: Enter or Right goes to row 10's date.
    ''' </summary>
    Private Sub TextBoxClenRS9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxClenRS9.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            TextBoxDatum10.Focus()
            TextBoxDatum10.SelectAll()
        End If
        If e.KeyCode = Keys.Left Then
            TextBoxRevir9.Focus()
            TextBoxRevir9.SelectAll()
        End If
    End Sub



    ''' <summary>
    ''' Row 10 date: Right goes to the district cell, and Left goes back to row 9's member.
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
    ''' The last cell in the chain: Enter or Right stays here and selects the text again, because
    ''' there is no next row.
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
    ''' Loads the year's table, checks all ten rows, and then adds one new record for each complete
    ''' row. Every check runs before any row is added, so if one row is partly filled the message
    ''' appears and nothing from the batch is written.
    ''' </summary>
    Private Sub UlozitKontroly()
        'deklarace databaze hromadnyZaznam
        Dim databazerychlyZaznam As New OleDbConnection
        'umisteni databaze
        Dim Provider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        Dim Data_Source As String = "Data Source = " & AdresaDatabaze
        Dim dataAdapter As OleDbDataAdapter
        databazerychlyZaznam.ConnectionString = Provider & Data_Source
        'deklarace tabulky do dataSetu
        Dim dataSet As DataSet
        ' The table name is "KontrolyRS" followed by Letopocet, so each year's records go into
        ' their own table, which must already exist.
        Dim SQLstring As String = "SELECT * FROM KontrolyRS" & Letopocet
        dataAdapter = New OleDbDataAdapter(SQLstring, databazerychlyZaznam)
        'tabulka kontrol
        dataSet = New DataSet()
        ' Fill brings in every existing record, which gives the DataTable its columns for NewRow;
        ' the new rows are then the only ones marked as added.
        dataAdapter.Fill(dataSet, "KontrolyRS" & Letopocet)
        Dim cb As OleDbCommandBuilder
        ' The command builder attaches itself to dataAdapter and generates the INSERT command that
        ' Update needs from the SELECT above.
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
        ' Counts the filled label cells in row 1, from 0 to 3. A label is blank only when the
        ' handlers cleared it, so the not-found texts count as filled.
        If LabelDatum1.Text <> "" Then pocet1 = pocet1 + 1
        If LabelRevir1.Text <> "" Then pocet1 = pocet1 + 1
        If LabelClenRS1.Text <> "" Then pocet1 = pocet1 + 1
        ' A count of 1 or 2 means the row is only partly filled. For example, a date and a
        ' district but no member gives 2, which shows the message and stops before anything is
        ' saved. A count of 0 means the row is empty and is simply skipped.
        If pocet1 < 3 And pocet1 > 0 Then
            MsgBox("Není řádně vyplněn první řádek záznamu kontroly RS!")
            Exit Sub
        End If
        ' Rows 2 to 10 repeat the same count and check, each with its own ordinal in the message.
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
        ' Only rows whose count reached 3 become records, in row order.
        If pocet1 = 3 Then
            Dim newRowKontrola = dataSet.Tables("KontrolyRS" & Letopocet).NewRow()
            ' The member and district numbers are taken from the text boxes, not from the label
            ' names. The date is taken from the label, which holds the parsed full date rather
            ' than the four typed digits.
            newRowKontrola("CisloRS") = TextBoxClenRS1.Text
            newRowKontrola("Datum") = LabelDatum1.Text
            newRowKontrola("Revir") = TextBoxRevir1.Text
            ' Every row in the batch gets the same member ID, the one set on LabelIDClena when the
            ' form loaded.
            newRowKontrola("IDClena") = LabelIDClena.Text
            ' Rows.Add marks the row as added, so Update will insert it.
            dataSet.Tables("KontrolyRS" & Letopocet).Rows.Add(newRowKontrola)
        End If
        ' Rows 2 to 10 are added the same way, each from its own text boxes and labels.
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
            ' Update sends only the rows added above to the database, through the builder's
            ' INSERT. It opens and closes the connection itself.
            dataAdapter.Update(dataSet, "KontrolyRS" & Letopocet)
            ' CisloChyby is set to 0 only after a successful write; a failed write and a rejected
            ' partial row both leave it unchanged.
            CisloChyby = 0
        Catch ex As Exception
            ' Chr(13) puts the full exception text on a new line below the message.
            MsgBox("Nepodařilo se uložit některý záznam kontroly RS!" & Chr(13) & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Close runs whatever UlozitKontroly did, including when its check stopped the save. The
    ''' coupon form comes back only when KlavesaUlovky is the character "4", as it does in Button3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call UlozitKontroly()
        Close()
        If KlavesaUlovky = "4"c Then KuponPovolenky.Show()
    End Sub

    ''' <summary>
    ''' Saves the batch and then empties the grid so that another batch can be entered on the same
    ''' form. The clearing runs even when the save was stopped by the row check.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call UlozitKontroly()
        ' Each Clear raises that box's TextChanged handler. Through those handlers the date and
        ' district labels are blanked, because the empty date fails CInt and the empty district
        ' has length 0 instead of 6.
        TextBoxDatum1.Clear()
        ' Focus goes back to the first cell, ready for the next batch.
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
        ' Clearing a member box also raises its handler, which still runs a lookup and writes
        ' JmenoRS into the label, so the labels are set back to empty afterwards.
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
        ' These must come after the member boxes are cleared; otherwise the handlers' lookups
        ' would fill the labels again, and the next save would count those cells as filled.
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
