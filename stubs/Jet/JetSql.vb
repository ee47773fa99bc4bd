' Stand-in for Microsoft's Jet OLE DB provider: the Jet SQL the programs send, translated for SQLite, and the
' Jet functions they call, registered with SQLite (see OleDbConnection.vb).
' #m/d/yyyy# dates become the stored text form yyyy-MM-dd HH:mm:ss; True/False become 1/0; "text" literals
' become 'text'; ? parameters are numbered; + (adds numbers, joins texts) and & (joins, Null as empty) become
' JETPLUS and JETCAT; DELETE * FROM loses its *; INSERT INTO t SELECT names the columns it fills.
' Texts compare as Jet compares them, without regard to case and in the Czech order: the schema's text columns
' take the collation NOCASE, which these connections redefine so.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module JetSql

        Private ReadOnly Preklady As New Dictionary(Of String, String)
        Private ReadOnly Hranice As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            ",", ";", "=", "<>", "<", ">", "<=", ">=", "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "ON",
            "BETWEEN", "LIKE", "IS", "IN", "THEN", "ELSE", "WHEN", "CASE", "END", "ORDER", "GROUP", "BY", "HAVING",
            "SET", "VALUES", "JOIN", "LEFT", "RIGHT", "INNER", "OUTER", "DISTINCT", "INTO", "INSERT", "UPDATE",
            "DELETE", "ASC", "DESC", "UNION", "ALL"}
        Private ReadOnly VzorTokenu As New Regex(
            "\s+|'(?:[^']|'')*'|""(?:[^""]|"""")*""|#[^#]*#|@\w+|\d+(?:\.\d+)?|(?:[\p{L}_][\p{L}\p{N}_]*|\[[^\]]*\]|`[^`]*`)(?:\.(?:[\p{L}_][\p{L}\p{N}_]*|\[[^\]]*\]|`[^`]*`|\*))*|<>|<=|>=|.",
            RegexOptions.Compiled)

        Private Registrovano As Boolean

        Public Sub RegisterFunctions()
            If Registrovano Then Exit Sub
            Registrovano = True
            For Each typ As Type In {GetType(JetSwitch), GetType(JetPlus), GetType(JetCat), GetType(JetInStr), GetType(JetMid), GetType(JetChr),
                                     GetType(JetStr), GetType(JetYear), GetType(JetMonth), GetType(JetDay), GetType(JetDateDiff), GetType(JetText)}
                SqliteFunction.RegisterFunction(typ)
            Next
        End Sub

        ' A value as SQLite stores it: dates in one sortable text form, Yes/No as 1/0.
        Public Function Hodnota(value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            ' Jet's True is -1, but here True is 1, both as stored (this line) and in SQL text
            ' (Preloz), so arithmetic on Yes/No values differs: a Sum over a Yes/No column counts
            ' up here where Jet's comes out negative.
            If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
            ' A Single goes in as its shortest decimal (3.3F as 3.3, not 3.2999999523...), as a Jet Single column
            ' keeps it, so that it equals the same number written from text and the WHERE of a table adapter's
            ' optimistic UPDATE or DELETE finds the row.
            If TypeOf value Is Single Then Return Double.Parse(CSng(value).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
            ' A Decimal goes in as a Double, so digits past a Double's precision are lost, where
            ' Jet's Currency and Decimal columns keep them exactly.
            If TypeOf value Is Decimal Then Return CDbl(value)
            If TypeOf value Is Char Then Return CStr(value)
            Return value
        End Function

        Public Function Preloz(sql As String, spojeni As SqliteConnection) As String
            Dim vysledek As String = Nothing
            If Preklady.TryGetValue(sql, vysledek) Then Return vysledek
            Dim pozice As Integer = 0
            Dim otaznik As Integer = 0
            Dim tokeny As New List(Of String)
            For Each shoda As Match In VzorTokenu.Matches(sql)
                Dim t As String = shoda.Value
                If t.Trim() = "" Then Continue For
                If t.StartsWith("#") AndAlso t.Length > 2 Then
                    t = DatumJet(t.Substring(1, t.Length - 2))
                ElseIf t.StartsWith("""") Then
                    t = "'" & t.Substring(1, t.Length - 2).Replace("""""", """").Replace("'", "''") & "'"
                ElseIf t = "?" Then
                    t = "@__" & otaznik : otaznik += 1
                ElseIf t.Equals("True", StringComparison.OrdinalIgnoreCase) OrElse t.Equals("False", StringComparison.OrdinalIgnoreCase) Then
                    t = If(t.Equals("True", StringComparison.OrdinalIgnoreCase), "1", "0")
                ElseIf t = "*" AndAlso tokeny.Count > 0 AndAlso tokeny(tokeny.Count - 1).Equals("DELETE", StringComparison.OrdinalIgnoreCase) Then
                    Continue For
                End If
                tokeny.Add(t)
            Next
            vysledek = Vyraz(Skupina(tokeny, pozice))
            Dim vlozeni As Match = Regex.Match(vysledek, "^\s*INSERT\s+INTO\s+(\S+)\s+(SELECT\s.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If vlozeni.Success Then
                Dim sloupce As New List(Of String)
                Using prikaz As SqliteCommand = spojeni.CreateCommand()
                    prikaz.CommandText = vlozeni.Groups(2).Value
                    Using ctenar As SqliteDataReader = prikaz.ExecuteReader(CommandBehavior.SchemaOnly)
                        For i As Integer = 0 To ctenar.FieldCount - 1
                            sloupce.Add("[" & ctenar.GetName(i) & "]")
                        Next
                    End Using
                End Using
                vysledek = "INSERT INTO " & vlozeni.Groups(1).Value & " (" & String.Join(", ", sloupce) & ") " & vlozeni.Groups(2).Value
            End If
            Preklady(sql) = vysledek
            Return vysledek
        End Function

        ' #m/d/yyyy# (time optional) as the stored text form.
        Private Function DatumJet(literal As String) As String
            Dim datum As Date
            If Date.TryParse(literal, CultureInfo.InvariantCulture, DateTimeStyles.None, datum) Then
                Return "'" & datum.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
            End If
            Dim casti() As String = literal.Trim().Split("/"c)
            Return "'" & casti(2).PadLeft(4, "0"c) & "-" & casti(0).PadLeft(2, "0"c) & "-" & casti(1).PadLeft(2, "0"c) & " 00:00:00'"
        End Function

        ' Tokens nested by parentheses: each ( ... ) becomes a list of its own.
        Private Function Skupina(tokeny As List(Of String), ByRef pozice As Integer) As List(Of Object)
            Dim polozky As New List(Of Object)
            While pozice < tokeny.Count
                Dim t As String = tokeny(pozice)
                pozice += 1
                If t = "(" Then
                    polozky.Add(Skupina(tokeny, pozice))
                ElseIf t = ")" Then
                    Exit While
                Else
                    polozky.Add(t)
                End If
            End While
            Return polozky
        End Function

        Private Function TextPolozky(polozka As Object) As String
            If TypeOf polozka Is String Then Return CStr(polozka)
            Return "(" & Vyraz(CType(polozka, List(Of Object))) & ")"
        End Function

        ' One level of an expression: between boundaries, & joins and + adds the Jet way.
        Private Function Vyraz(polozky As List(Of Object)) As String
            Dim vystup As New List(Of String)
            Dim usek As New List(Of Object)
            For Each polozka As Object In polozky
                If TypeOf polozka Is String AndAlso Hranice.Contains(CStr(polozka)) Then
                    If usek.Count > 0 Then vystup.Add(ZpracujUsek(usek))
                    usek.Clear()
                    vystup.Add(CStr(polozka))
                Else
                    usek.Add(polozka)
                End If
            Next
            If usek.Count > 0 Then vystup.Add(ZpracujUsek(usek))
            Return String.Join(" ", vystup)
        End Function

        Private Function ZpracujUsek(polozky As List(Of Object)) As String
            Dim kusy As New List(Of String)
            Dim kus As New List(Of Object)
            For Each polozka As Object In polozky
                If TypeOf polozka Is String AndAlso CStr(polozka) = "&" Then
                    kusy.Add(Soucet(kus)) : kus = New List(Of Object)
                Else
                    kus.Add(polozka)
                End If
            Next
            kusy.Add(Soucet(kus))
            If kusy.Count = 1 Then Return kusy(0)
            Return "JETCAT(" & String.Join(", ", kusy) & ")"
        End Function

        Private Function Soucet(polozky As List(Of Object)) As String
            Dim vysledek As String = ""
            Dim clen As New List(Of String)
            Dim znamenko As String = Nothing
            Dim predchoziOperand As Boolean = False
            For Each polozka As Object In polozky
                Dim t As String = TextPolozky(polozka)
                If (t = "+" OrElse t = "-") AndAlso predchoziOperand AndAlso TypeOf polozka Is String Then
                    vysledek = Spoj(vysledek, znamenko, String.Join(" ", clen))
                    znamenko = t : clen.Clear() : predchoziOperand = False
                Else
                    clen.Add(t)
                    predchoziOperand = Not (TypeOf polozka Is String AndAlso (t = "*" OrElse t = "/" OrElse t = "\" OrElse t = "+" OrElse t = "-"))
                End If
            Next
            Return Spoj(vysledek, znamenko, String.Join(" ", clen))
        End Function

        Private Function Spoj(vlevo As String, znamenko As String, vpravo As String) As String
            If znamenko Is Nothing Then Return vpravo
            If znamenko = "+" Then Return "JETPLUS(" & vlevo & ", " & vpravo & ")"
            Return vlevo & " - " & vpravo
        End Function

        Public Function NaDatum(value As Object, ByRef datum As Date) As Boolean
            If TypeOf value Is Date Then datum = CDate(value) : Return True
            If Not TypeOf value Is String Then Return False
            Return Date.TryParseExact(CStr(value), {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"}, CultureInfo.InvariantCulture, DateTimeStyles.None, datum) _
                OrElse Date.TryParse(CStr(value), CultureInfo.GetCultureInfo("cs-CZ"), DateTimeStyles.None, datum)
        End Function

        Public Function JeCislo(value As Object, ByRef cislo As Double) As Boolean
            If TypeOf value Is Long OrElse TypeOf value Is Double OrElse TypeOf value Is Integer Then cislo = CDbl(value) : Return True
            Return TypeOf value Is String AndAlso Double.TryParse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture, cislo)
        End Function

    End Module

    <SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
    Friend Class JetText
        Inherits SqliteFunction
        Public Overrides Function Compare(param1 As String, param2 As String) As Integer
            Return String.Compare(param1, param2, CultureInfo.GetCultureInfo("cs-CZ"), CompareOptions.IgnoreCase)
        End Function
    End Class

    <SqliteFunction(Name:="SWITCH", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class JetSwitch
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            For i As Integer = 0 To args.Length - 2 Step 2
                If Not IsDBNull(args(i)) AndAlso CDbl(args(i)) <> 0 Then Return args(i + 1)
            Next
            Return DBNull.Value
        End Function
    End Class

    <SqliteFunction(Name:="JETPLUS", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetPlus
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) OrElse IsDBNull(args(1)) Then Return DBNull.Value
            If TypeOf args(0) Is String AndAlso TypeOf args(1) Is String Then Return CStr(args(0)) & CStr(args(1))
            Dim a, b As Double
            If JetSql.JeCislo(args(0), a) AndAlso JetSql.JeCislo(args(1), b) Then
                If TypeOf args(0) IsNot Double AndAlso TypeOf args(1) IsNot Double AndAlso a + b = Math.Floor(a + b) Then Return CLng(a + b)
                Return a + b
            End If
            ' A number added to a text that is no number is joined here (1 + "a" gives "1a"),
            ' where Jet raises a type mismatch.
            Return CStr(args(0)) & CStr(args(1))
        End Function
    End Class

    <SqliteFunction(Name:="JETCAT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class JetCat
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim vysledek As New StringBuilder()
            For Each hodnota As Object In args
                If Not IsDBNull(hodnota) Then vysledek.Append(CStr(hodnota))
            Next
            ' If every argument is Null the result is an empty text, where Jet's Null & Null gives
            ' Null.
            Return vysledek.ToString()
        End Function
    End Class

    <SqliteFunction(Name:="INSTR", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class JetInStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(1)) OrElse IsDBNull(args(2)) Then Return DBNull.Value
            Return CLng(InStr(CInt(args(0)), CStr(args(1)), CStr(args(2))))
        End Function
    End Class

    <SqliteFunction(Name:="MID", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class JetMid
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            ' Only the three-argument form is registered, so Mid(text, start) without a length,
            ' which Jet accepts, finds no function here.
            Return Mid(CStr(args(0)), CInt(args(1)), CInt(args(2)))
        End Function
    End Class

    <SqliteFunction(Name:="CHR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetChr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' ChrW reads the code as a Unicode point, where Jet's Chr reads codes 128 to 255 in
            ' the system's ANSI code page; below 128 the two agree.
            Return CStr(ChrW(CInt(args(0))))
        End Function
    End Class

    ' Str: a leading space for a positive number.
    <SqliteFunction(Name:="STR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Str(args(0))
        End Function
    End Class

    <SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim datum As Date
            ' Only Date values and texts that parse as dates count here; a number, which Jet reads
            ' as a date serial (Year(1) gives 1899), and any other value give Null.
            If Not JetSql.NaDatum(args(0), datum) Then Return DBNull.Value
            Return CLng(datum.Year)
        End Function
    End Class

    <SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMonth
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim datum As Date
            If Not JetSql.NaDatum(args(0), datum) Then Return DBNull.Value
            Return CLng(datum.Month)
        End Function
    End Class

    <SqliteFunction(Name:="DAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetDay
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim datum As Date
            If Not JetSql.NaDatum(args(0), datum) Then Return DBNull.Value
            Return CLng(datum.Day)
        End Function
    End Class

    <SqliteFunction(Name:="DATEDIFF", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class JetDateDiff
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim od, po As Date
            If Not (JetSql.NaDatum(args(1), od) AndAlso JetSql.NaDatum(args(2), po)) Then Return DBNull.Value
            Return DateDiff(CStr(args(0)), od, po)
        End Function
    End Class

End Namespace
