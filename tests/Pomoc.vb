Imports System.Collections.Concurrent
Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: one UI thread, a temporary Data15.mdb, SQL on it, and answers to the program's dialogs.
Public Module Pomoc

    Private ReadOnly Fronta As New BlockingCollection(Of Action)
    Private UI As Thread

    ' Runs a test body on the one thread all forms live on, under the Czech culture the program is written for.
    Public Sub NaUI(telo As Action)
        SyncLock Fronta
            If UI Is Nothing Then
                UI = New Thread(Sub()
                                    Thread.CurrentThread.CurrentCulture = New CultureInfo("cs-CZ")
                                    Thread.CurrentThread.CurrentUICulture = Thread.CurrentThread.CurrentCulture
                                    For Each ukol As Action In Fronta.GetConsumingEnumerable()
                                        ukol()
                                    Next
                                End Sub)
                UI.SetApartmentState(ApartmentState.STA)
                UI.IsBackground = True
                UI.Start()
            End If
        End SyncLock
        Dim chyba As Exception = Nothing
        Using hotovo As New ManualResetEventSlim()
            Fronta.Add(Sub()
                           Try
                               telo()
                           Catch ex As Exception
                               chyba = ex
                           Finally
                               ' Every form the test left, open or not: an undisposed form that Mono finalizes at exit fails.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).Concat(VychoziFormulare()).ToList()
                                   f.Dispose()
                               Next
                               hotovo.Set()
                           End Try
                       End Sub)
            hotovo.Wait()
        End Using
        If chyba IsNot Nothing Then Throw New TargetInvocationException(chyba.Message, chyba)
    End Sub

    ' The default instances (My.Forms) of the programs' forms.
    Private Iterator Function VychoziFormulare() As IEnumerable(Of Form)
        For Each program As Type In {GetType(Ryby15.Module1), GetType(Prevod14do15.Module1)}
            Dim formulare As Object = program.Assembly.GetType(program.Namespace & ".My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
            For Each pole As FieldInfo In formulare.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim f As Form = TryCast(pole.GetValue(formulare), Form)
                If f IsNot Nothing Then Yield f
            Next
        Next
    End Function

    ' Lets the forms handle what is waiting for them (Load, Shown, timers).
    Public Sub Zpracuj()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ' A folder for this run's temporary files, removed when the run ends.
    Public ReadOnly Docasne As String = DocasnaSlozka()

    Private Function DocasnaSlozka() As String
        Dim slozka As String = Path.Combine(Path.GetTempPath(), "Ryby15-testy-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(slozka)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Directory.Delete(slozka, True)
        Return slozka
    End Function

    ' The folder of the tests' build, where the programs and Data15.mdb are copied.
    Public ReadOnly SlozkaTestu As String = Path.GetDirectoryName(GetType(Dialogy).Assembly.Location)

    ' A temporary copy of the empty Data15.mdb the build makes, as the start of the program leaves it in demo mode.
    Public Function NovaData15() As String
        Dim soubor As String = Path.Combine(Docasne, "Data15-" & Guid.NewGuid().ToString("N") & ".mdb")
        File.Copy(Path.Combine(SlozkaTestu, "Data15.mdb"), soubor)
        Ryby15.Module1.AdresaDatabaze = soubor
        Ryby15.Module1.LicenceUzivatel = "Demoverze"
        Ryby15.Module1.LicenceCislo = 0
        Ryby15.Module1.LicenceCisloMO = 0
        Ryby15.Module1.LicencePocetClenuMO = 10
        Ryby15.Module1.LicenceRokPlatnosti = 2014
        Ryby15.Module1.MaxLetopocet = 2014
        Ryby15.Module1.Letopocet = 2014
        Return soubor
    End Function

    ' A form opened as the program opens it, its Load done.
    Public Function Otevri(Of T As {Form, New})() As T
        Dim okno As New T()
        okno.Show()
        Zpracuj()
        Return okno
    End Function

    ' A value typed into a bound field and the field left (Tab), which writes it into its row.
    Public Sub Napis(pole As Control, text As String)
        pole.Text = text
        pole.DataBindings(0).WriteValue()
    End Sub

    ' A new row from the navigator's "+".
    Public Sub Novy(navigator As BindingNavigator)
        navigator.AddNewItem.PerformClick()
    End Sub

    ' The rows a query gives, columns joined by | and rows by "; ".
    Public Function Radky(databaze As String, dotaz As String) As String
        Return String.Join("; ", Tabulka(databaze, dotaz).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Function

    Private Function Prikaz(spojeni As SqliteConnection, sql As String, hodnoty() As Object) As SqliteCommand
        Dim cmd As SqliteCommand = spojeni.CreateCommand()
        cmd.CommandText = sql
        For i As Integer = 0 To hodnoty.Length - 1
            Dim h As Object = hodnoty(i)
            If TypeOf h Is Date Then h = CDate(h).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            cmd.Parameters.Add(New SqliteParameter("@" & (i + 1), h))
        Next
        Return cmd
    End Function

    ' Runs SQL (SQLite's own, @1, @2 ... for the values) on a database file.
    Public Sub Sql(databaze As String, sql As String, ParamArray hodnoty() As Object)
        Using spojeni As New SqliteConnection("Data Source=" & databaze)
            spojeni.Open()
            Prikaz(spojeni, sql, hodnoty).ExecuteNonQuery()
        End Using
    End Sub

    Public Function Tabulka(databaze As String, dotaz As String, ParamArray hodnoty() As Object) As DataTable
        Using spojeni As New SqliteConnection("Data Source=" & databaze)
            spojeni.Open()
            Dim vysledek As New DataTable()
            vysledek.Load(Prikaz(spojeni, dotaz, hodnoty).ExecuteReader())
            Return vysledek
        End Using
    End Function

End Module

' Answers the dialogs the program opens while a test drives it: message boxes (by button text: "Yes", "No",
' "OK", "Cancel"; without an answer queued, OK or Yes), InputBox (the text queued), file dialogs (the path
' queued; without one, Cancel) and, through JinyFormular, the program's own modal forms. Every message shown is kept in Zpravy.
Public Class Dialogy
    Implements IDisposable

    Public ReadOnly Zpravy As New List(Of String)
    Public JinyFormular As Action(Of Form)
    Private ReadOnly Odpovedi As New Queue(Of String)
    Private WithEvents Casovac As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(ParamArray odpovedi() As String)
        For Each o As String In odpovedi
            Me.Odpovedi.Enqueue(o)
        Next
        Casovac.Start()
    End Sub

    Private Function Dalsi(vychozi As String) As String
        Return If(Odpovedi.Count > 0, Odpovedi.Dequeue(), vychozi)
    End Function

    Private Shared Sub Klikni(f As Form, ParamArray texty() As String)
        For Each t As String In texty
            Dim tlacitko As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = t)
            If tlacitko IsNot Nothing Then tlacitko.PerformClick() : Exit Sub
        Next
    End Sub

    ' The newest form first, and a message box before any other: it stands above the form that opened it. The answer
    ' is posted, so that the timer goes on answering what the answer itself opens.
    Private Sub Casovac_Tick(sender As Object, e As EventArgs) Handles Casovac.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().OrderBy(Function(o) o.GetType().Name <> "MessageBoxForm").ToList()
            If Not f.Modal OrElse Not f.Visible OrElse Rozpracovane.Contains(f) Then Continue For
            Rozpracovane.Add(f)
            f.BeginInvoke(Sub()
                              Odpovez(f)
                              Rozpracovane.Remove(f)
                          End Sub)
            Exit For
        Next
    End Sub

    Private ReadOnly Rozpracovane As New HashSet(Of Form)

    Private Sub Odpovez(f As Form)
        Dim typ As String = f.GetType().Name
        If typ = "MessageBoxForm" AndAlso Application.OpenForms.Cast(Of Form).Any(Function(o) o.GetType().Name = "DialogForm") Then
            Klikni(f, "OK") ' the file dialog's own message, such as a last folder that is gone
        ElseIf typ = "MessageBoxForm" Then
            Zpravy.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            Klikni(f, Dalsi("OK"), "OK", "Yes")
        ElseIf typ = "DialogForm" Then
            Dim cesta As String = Dalsi("")
            f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = cesta
            Klikni(f, If(cesta = "", "Cancel", "Open"), "Save")
        ElseIf f.GetType().Assembly Is GetType(Form).Assembly Then
            f.Controls.OfType(Of TextBox).First().Text = Dalsi("")
            Klikni(f, "OK")
        ElseIf JinyFormular IsNot Nothing Then
            JinyFormular(f)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Casovac.Dispose()
    End Sub
End Class
