' Jet SQL on SQLite for the ADODB stand-in: text rewrites where the syntax differs, Jet functions as SQLite functions.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    Friend Module Jet
        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Private ReadOnly DateForms As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "d/MMM/yyyy", "M/d/yyyy", "d-MMM-yyyy"}

        ' #dd/MMM/yyyy# -> 'yyyy-MM-dd HH:mm:ss', & -> || (then JetConcat), 1Name/AS 1 -> [1Name]/AS [1], "x" -> 'x' (case-blind like Jet), [a.b] -> [a].[b], True/False -> -1/0,
        ' IsNull(/Left(/Right( (SQLite keywords) -> JetIsNull(/JetLeft(/JetRight(, and Int(a<b) -> Int(-(a<b)) since a Jet comparison yields -1.
        Function ToSqlite(s As String) As String
            Dim o As New Text.StringBuilder, i = 0, negs As New Stack(Of Boolean), prev = ""
            While i < s.Length
                Dim c = s(i)
                If c = "'"c OrElse c = """"c Then
                    Dim j = i + 1, t As New Text.StringBuilder
                    While j < s.Length
                        If s(j) = c Then
                            If j + 1 < s.Length AndAlso s(j + 1) = c Then t.Append(c) : j += 2 : Continue While
                            Exit While
                        End If
                        t.Append(s(j)) : j += 1
                    End While
                    o.Append("'").Append(t.ToString().Replace("'", "''")).Append("' COLLATE NOCASE") : i = j + 1
                ElseIf c = "["c Then
                    Dim j = s.IndexOf("]"c, i)
                    o.Append("[").Append(s.Substring(i + 1, j - i - 1).Replace(".", "].[")).Append("]") : i = j + 1
                ElseIf c = "#"c Then
                    Dim j = s.IndexOf("#"c, i + 1)
                    ' Only the layouts in DateForms are read; a literal Jet accepts in another
                    ' layout, such as one with an AM/PM time, throws FormatException here.
                    o.Append("'").Append(DateText(ToDate(s.Substring(i + 1, j - i - 1).Trim()))).Append("'") : i = j + 1
                ElseIf c = "&"c Then
                    o.Append("||") : i += 1
                ElseIf c = "("c Then
                    negs.Push(False) : o.Append(c) : i += 1
                ElseIf c = ")"c Then
                    o.Append(If(negs.Count > 0 AndAlso negs.Pop(), "))", ")")) : i += 1
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    Dim w = s.Substring(i, j - i), k = j
                    While k < s.Length AndAlso s(k) = " "c
                        k += 1
                    End While
                    If Char.IsDigit(c) AndAlso (prev = "as" OrElse w.Any(Function(x) Not Char.IsDigit(x))) Then w = "[" & w & "]"
                    Select Case w.ToLowerInvariant()
                        Case "true" : w = "-1"
                        Case "false" : w = "0"
                        Case "isnull", "left", "right" : If k < s.Length AndAlso s(k) = "("c Then w = "Jet" & w
                        Case "int", "cint"
                            If k < s.Length AndAlso s(k) = "("c AndAlso HasComparison(s, k) Then
                                o.Append(w).Append("(-(") : negs.Push(True) : i = k + 1 : Continue While
                            End If
                    End Select
                    prev = w.ToLowerInvariant() : o.Append(w) : i = j
                Else
                    o.Append(c) : i += 1
                End If
            End While
            Return FlattenIIf(JetConcats(ExpandAliases(o.ToString())))
        End Function

        ' SQLite's || gives Null when a part is Null; Jet's & takes a Null part as empty text (Null only when all parts are).
        ' Each chain a || b || c becomes JetConcat(a, b, c); an operand takes its arithmetic along, which binds tighter than &.
        Private Function JetConcats(s As String) As String
            Do
                Dim t = Regex.Matches(s, "'(?:[^']|'')*'|\[[^\]]*\]|\w+|\|\||\s+|.", RegexOptions.Singleline).Cast(Of Match)().Select(Function(m) m.Value).ToList()
                Dim k = t.IndexOf("||"), en As Integer
                If k < 0 Then Return s
                Dim st = OperandStart(t, k), parts As New List(Of String) From {String.Concat(t.GetRange(st, k - st)).Trim()}
                Do
                    en = OperandEnd(t, k)
                    parts.Add(JetConcats(String.Concat(t.GetRange(k + 1, en - k - 1))).Trim())
                    k = Fwd(t, en)
                Loop While k < t.Count AndAlso t(k) = "||"
                s = String.Concat(t.GetRange(0, st)) & "JetConcat(" & String.Join(", ", parts) & ") COLLATE NOCASE" & String.Concat(t.Skip(en))
            Loop
        End Function

        ' The first token of the operand left of the token at k.
        Private Function OperandStart(t As List(Of String), k As Integer) As Integer
            Dim i = Back(t, k - 1)
            Do
                If t(i).ToUpperInvariant() = "NOCASE" Then i = Back(t, Back(t, i - 1) - 1)
                If t(i) = ")" Then
                    i = Pair(t, i, -1)
                    Dim f = Back(t, i - 1)
                    If f >= 0 AndAlso IsName(t(f)) Then i = f
                End If
                While i >= 2 AndAlso t(i - 1) = "." AndAlso Regex.IsMatch(t(i - 2), "^[\w\[]")
                    i -= 2
                End While
                Dim o = Back(t, i - 1)
                If o < 0 OrElse Not IsArithmetic(t(o)) Then Return i
                Dim p = Back(t, o - 1)
                If p < 0 OrElse Not (IsName(t(p)) OrElse t(p) = ")" OrElse t(p).StartsWith("'")) Then Return If(t(o) = "-", o, i)
                i = p
            Loop
        End Function

        ' The token after the operand right of the token at k.
        Private Function OperandEnd(t As List(Of String), k As Integer) As Integer
            Dim i = Fwd(t, k + 1)
            Do
                If t(i) = "-" Then i = Fwd(t, i + 1)
                If t(i) = "(" Then
                    i = Pair(t, i, 1)
                ElseIf IsName(t(i)) AndAlso Fwd(t, i + 1) < t.Count AndAlso t(Fwd(t, i + 1)) = "(" Then
                    i = Pair(t, Fwd(t, i + 1), 1)
                End If
                While i + 2 < t.Count AndAlso t(i + 1) = "." AndAlso Regex.IsMatch(t(i + 2), "^[\w\[]")
                    i += 2
                End While
                Dim c = Fwd(t, i + 1)
                If c < t.Count AndAlso t(c).ToUpperInvariant() = "COLLATE" Then i = Fwd(t, c + 1) : c = Fwd(t, i + 1)
                If c >= t.Count OrElse Not IsArithmetic(t(c)) Then Return i + 1
                i = Fwd(t, c + 1)
            Loop
        End Function

        ' A name, number or [name], not an SQL word.
        Private Function IsName(x As String) As Boolean
            Return Regex.IsMatch(x, "^[\w\[]") AndAlso Not {"SELECT", "WHERE", "AND", "OR", "NOT", "ON", "WHEN", "THEN", "ELSE", "IN", "BY", "AS", "IS", "LIKE", "BETWEEN", "HAVING", "DISTINCT"}.Contains(x.ToUpperInvariant())
        End Function

        Private Function IsArithmetic(x As String) As Boolean
            Return (x.Length = 1 AndAlso "+-*/\^".Contains(x)) OrElse x.ToUpperInvariant() = "MOD"
        End Function

        ' The next non-space token from i on (t.Count if none), the last one at or before i (-1 if none).
        Private Function Fwd(t As List(Of String), i As Integer) As Integer
            While i < t.Count AndAlso t(i).Trim() = ""
                i += 1
            End While
            Return i
        End Function

        Private Function Back(t As List(Of String), i As Integer) As Integer
            While i >= 0 AndAlso t(i).Trim() = ""
                i -= 1
            End While
            Return i
        End Function

        ' The parenthesis that pairs with the one at i, looking in direction d.
        Private Function Pair(t As List(Of String), i As Integer, d As Integer) As Integer
            Dim depth = 0
            Do
                If t(i) = "(" Then depth += d Else If t(i) = ")" Then depth -= d
                If depth = 0 Then Return i
                i += d
            Loop
        End Function

        ' Jet lets a select item use the alias of an earlier item; SQLite does not, so the alias gives way to its expression.
        Private Function ExpandAliases(s As String) As String
            For Each st In Words("SELECT\b").Matches(s).Cast(Of Match)().Where(Function(m) Char.IsLetter(m.Value(0))).Select(Function(m) m.Index + 6).Reverse().ToList()
                Dim e As Integer, items = Split(s, st, e), names As New List(Of String), exprs As New List(Of String)
                For k = 0 To items.Count - 1
                    Dim am = Regex.Match(items(k), "^(.*)(\sAS\s+(?:\[([^\]]+)\]|(\w+))\s*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                    Dim expr = If(am.Success, am.Groups(1).Value, items(k))
                    For a = 0 To names.Count - 1
                        Dim n = Regex.Escape(names(a)), x = exprs(a)
                        expr = Regex.Replace(expr, "'(?:[^']|'')*'|(?<![.\w\]])(?:\[" & n & "\]|\b" & n & "\b)(?![.\w\[])", Function(m) If(m.Value(0) = "'"c, m.Value, "(" & x & ")"), RegexOptions.IgnoreCase)
                    Next
                    items(k) = expr & If(am.Success, am.Groups(2).Value, "")
                    Dim name = If(am.Groups(3).Success, am.Groups(3).Value, am.Groups(4).Value)
                    If am.Success AndAlso Not Char.IsDigit(name(0)) Then names.Add(name) : exprs.Add(expr)
                Next
                s = s.Substring(0, st) & String.Join(",", items) & s.Substring(e)
            Next
            Return s
        End Function

        ' Nested IIf chains (13 deep for age bands) overflow SQLite's parser stack; a flat CASE does not.
        Private Function FlattenIIf(s As String) As String
            Dim re = Words("IIf\s*\("), o As New Text.StringBuilder, pos = 0, m = re.Match(s)
            While m.Success
                If Not Char.IsLetter(m.Value(0)) Then m = m.NextMatch() : Continue While
                Dim e As Integer, args = Split(s, m.Index + m.Length, e)
                o.Append(s, pos, m.Index - pos).Append("CASE")
                Do
                    o.Append(" WHEN ").Append(FlattenIIf(args(0))).Append(" THEN ").Append(FlattenIIf(args(1)))
                    Dim rest = args(2).Trim(), n = re.Match(rest), r = -1
                    If n.Success AndAlso n.Index = 0 Then args = Split(rest, n.Length, r)
                    If r <> rest.Length - 1 Then o.Append(" ELSE ").Append(FlattenIIf(rest)).Append(" END") : Exit Do
                Loop
                pos = e + 1
                m = re.Match(s, pos)
            End While
            Return o.Append(s, pos, s.Length - pos).ToString()
        End Function

        ' Finds word outside strings and [names] (other matches start with ' or [).
        Private Function Words(word As String) As Regex
            Return New Regex("'(?:[^']|'')*'|\[[^\]]*\]|(?<![\w.])" & word, RegexOptions.IgnoreCase)
        End Function

        ' The comma-separated pieces from st to the closing parenthesis, FROM or UNION at the same depth (its index in e).
        Private Function Split(s As String, st As Integer, ByRef e As Integer) As List(Of String)
            Dim depth = 0, cuts As New List(Of Integer) From {st}
            e = st
            While e < s.Length
                Dim c = s(e)
                If c = "'"c Then
                    e = s.IndexOf("'"c, e + 1)
                ElseIf c = "["c Then
                    e = s.IndexOf("]"c, e)
                ElseIf c = "("c Then
                    depth += 1
                ElseIf c = ")"c Then
                    If depth = 0 Then Exit While
                    depth -= 1
                ElseIf depth = 0 AndAlso c = ","c Then
                    cuts.Add(e + 1)
                ElseIf depth = 0 AndAlso Char.IsLetter(c) AndAlso Not (Char.IsLetterOrDigit(s(e - 1)) OrElse s(e - 1) = "_"c OrElse s(e - 1) = "."c) AndAlso
                       Regex.IsMatch(s.Substring(e, Math.Min(6, s.Length - e)), "^(FROM|UNION)\b", RegexOptions.IgnoreCase) Then
                    Exit While
                End If
                e += 1
            End While
            Dim last = e
            Return cuts.Select(Function(c, k) s.Substring(c, If(k + 1 < cuts.Count, cuts(k + 1) - 1, last) - c)).ToList()
        End Function

        ' Whether the parenthesis at k holds a comparison at its own level.
        Private Function HasComparison(s As String, k As Integer) As Boolean
            Dim depth = 0, q As Char = Nothing
            For i = k + 1 To s.Length - 1
                Dim c = s(i)
                If q <> Nothing Then
                    If c = q Then q = Nothing
                ElseIf c = "'"c OrElse c = """"c Then
                    q = c
                ElseIf c = "["c Then
                    q = "]"c
                ElseIf c = "("c Then
                    depth += 1
                ElseIf c = ")"c Then
                    If depth = 0 Then Return False
                    depth -= 1
                ElseIf depth = 0 AndAlso (c = "<"c OrElse c = ">"c OrElse c = "="c) Then
                    Return True
                End If
            Next
            Return False
        End Function

        Function ToDate(v As Object) As Date
            If TypeOf v Is Date Then Return v
            If TypeOf v Is Double OrElse TypeOf v Is Long Then Return Date.FromOADate(CDbl(v))
            Return Date.ParseExact(CStr(v), DateForms, Inv, DateTimeStyles.AllowWhiteSpaces)
        End Function

        Function DateText(d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
        End Function

        ' Read from SQLite: date text becomes Date.
        Function FromDb(v As Object) As Object
            Dim d As Date
            ' Any text shaped like yyyy-MM-dd, even in a Text column, comes back as a Date here,
            ' whereas Jet returns a Text field's value as a String.
            If TypeOf v Is String AndAlso Regex.IsMatch(v, "^\d{4}-\d\d-\d\d( \d\d:\d\d:\d\d)?$") AndAlso
               Date.TryParseExact(v, DateForms, Inv, DateTimeStyles.None, d) Then Return d
            Return v
        End Function

        ' Written to SQLite: dates as text, Yes/No as -1/0.
        Function ToDb(v As Object) As Object
            If TypeOf v Is Date Then Return DateText(v)
            If TypeOf v Is Boolean Then Return If(v, -1L, 0L)
            Return v
        End Function

        Function IsTrue(v As Object) As Boolean
            Return Not IsDBNull(v) AndAlso Val(v) <> 0
        End Function
    End Module

    ' One SQLite function per class; Invoke picks the work by class name.
    Friend MustInherit Class JetFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(a As Object()) As Object
            Dim n = Me.GetType().Name.Substring(2)
            If n = "IsNull" Then Return If(IsDBNull(a(0)), -1L, 0L)
            If n = "Concat" Then Return If(a.All(Function(x) IsDBNull(x)), DBNull.Value, String.Concat(a.Select(Function(x) If(IsDBNull(x), "", Convert.ToString(x, CultureInfo.InvariantCulture)))))
            If n = "Switch" Then
                For i = 0 To a.Length - 2 Step 2
                    If IsTrue(a(i)) Then Return a(i + 1)
                Next
                Return DBNull.Value
            End If
            If a.Any(Function(x) IsDBNull(x)) Then Return DBNull.Value
            Select Case n
                Case "DateDiff"
                    Dim d1 = ToDate(a(1)), d2 = ToDate(a(2))
                    ' Only the yyyy, m and d intervals are handled; any other Jet interval, such
                    ' as q, ww, h, n or s, ends at the NotSupportedException below.
                    Select Case CStr(a(0)).ToLowerInvariant()
                        Case "yyyy" : Return CLng(d2.Year - d1.Year)
                        Case "m" : Return CLng((d2.Year - d1.Year) * 12 + d2.Month - d1.Month)
                        Case "d" : Return CLng((d2.Date - d1.Date).TotalDays)
                    End Select
                Case "DateAdd"
                    Dim d = ToDate(a(2))
                    ' DateAdd likewise handles only yyyy, m and d, and returns text rather than a
                    ' Date; FromDb turns that text back into a Date when the value is read.
                    Select Case CStr(a(0)).ToLowerInvariant()
                        Case "yyyy" : Return DateText(d.AddYears(CInt(a(1))))
                        Case "m" : Return DateText(d.AddMonths(CInt(a(1))))
                        Case "d" : Return DateText(d.AddDays(CDbl(a(1))))
                    End Select
                ' DateSerial(2020, 13, 1) gives the text '2021-01-01 00:00:00', since months past
                ' 12 roll into the next year as in Jet; Jet itself returns a Date value.
                Case "DateSerial" : Return DateText(New Date(CInt(a(0)), 1, 1).AddMonths(CInt(a(1)) - 1).AddDays(CDbl(a(2)) - 1))
                Case "Year" : Return CLng(ToDate(a(0)).Year)
                Case "Month" : Return CLng(ToDate(a(0)).Month)
                Case "Day" : Return CLng(ToDate(a(0)).Day)
                Case "Format" : Return JetFormat(a(0), CStr(a(1)))
                Case "Mid" : Return If(a.Length > 2, Mid(CStr(a(0)), CInt(a(1)), CInt(a(2))), Mid(CStr(a(0)), CInt(a(1))))
                Case "Left" : Return Left(CStr(a(0)), CInt(a(1)))
                Case "Right" : Return Right(CStr(a(0)), CInt(a(1)))
                Case "Int" : Return CLng(Math.Floor(CDbl(a(0))))
                ' CInt converts to a 32-bit Integer here, so 40000 comes back unchanged where
                ' Jet's 16-bit CInt raises an overflow.
                Case "CInt" : Return CLng(CInt(a(0)))
                Case "Val" : Return Val(CStr(a(0)))
            End Select
            Throw New NotSupportedException(n & " " & CStr(a(0)))
        End Function

        ' Format(x,'00') on numbers (or numeric text), Format(d,'mmdd') and other date patterns on dates.
        Private Shared Function JetFormat(v As Object, f As String) As String
            Dim x As Double
            If TypeOf v Is Long OrElse TypeOf v Is Double OrElse (TypeOf v Is String AndAlso Double.TryParse(v, NumberStyles.Float, CultureInfo.InvariantCulture, x)) Then
                Return CDbl(v).ToString(f, CultureInfo.InvariantCulture)
            End If
            Dim df = f.Replace("m", "M").Replace("n", "m")
            ' Jet letters with no .NET meaning differ. Format(d, 'yyyy q') gives '2020 q' for a
            ' date in 2020, where Jet puts the quarter number in place of q. Format(d, 'y') gives
            ' the two-digit year, e.g. '20', rather than Jet's day of the year.
            Return ToDate(v).ToString(If(df.Length = 1, "%" & df, df), CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="DateDiff", Arguments:=3, FuncType:=FunctionType.Scalar)> Friend Class FnDateDiff : Inherits JetFunction : End Class
    <SqliteFunction(Name:="DateAdd", Arguments:=3, FuncType:=FunctionType.Scalar)> Friend Class FnDateAdd : Inherits JetFunction : End Class
    <SqliteFunction(Name:="DateSerial", Arguments:=3, FuncType:=FunctionType.Scalar)> Friend Class FnDateSerial : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Year", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class FnYear : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Month", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class FnMonth : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Day", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class FnDay : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Format", Arguments:=2, FuncType:=FunctionType.Scalar)> Friend Class FnFormat : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Mid", Arguments:=-1, FuncType:=FunctionType.Scalar)> Friend Class FnMid : Inherits JetFunction : End Class
    <SqliteFunction(Name:="JetLeft", Arguments:=2, FuncType:=FunctionType.Scalar)> Friend Class FnLeft : Inherits JetFunction : End Class
    <SqliteFunction(Name:="JetRight", Arguments:=2, FuncType:=FunctionType.Scalar)> Friend Class FnRight : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Int", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class FnInt : Inherits JetFunction : End Class
    <SqliteFunction(Name:="CInt", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class FnCInt : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Val", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class FnVal : Inherits JetFunction : End Class
    <SqliteFunction(Name:="JetIsNull", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class FnIsNull : Inherits JetFunction : End Class
    <SqliteFunction(Name:="Switch", Arguments:=-1, FuncType:=FunctionType.Scalar)> Friend Class FnSwitch : Inherits JetFunction : End Class
    <SqliteFunction(Name:="JetConcat", Arguments:=-1, FuncType:=FunctionType.Scalar)> Friend Class FnConcat : Inherits JetFunction : End Class

    ' Jet's First(): the first value of each group.
    <SqliteFunction(Name:="First", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Friend Class FnFirst
        Inherits SqliteFunction
        Public Overrides Sub [Step](a As Object(), stepNumber As Integer, ByRef contextData As Object)
            If contextData Is Nothing Then contextData = New Object() {a(0)}
        End Sub
        Public Overrides Function Final(contextData As Object) As Object
            Return If(contextData Is Nothing, DBNull.Value, DirectCast(contextData, Object())(0))
        End Function
    End Class

End Namespace
