' Part of the SQL Server stand-in: reads T-SQL and rewrites for SQLite what the program's own
' statements use and SQLite lacks; adds SQL Server's functions and its case-insensitive collation.

Friend Enum TokKind
    Word        ' keyword or bare name
    Quoted      ' [name] or "name"
    Str         ' 'text' (an N prefix is dropped)
    Num
    Var         ' @name
    SysVar      ' @@name
    Sym
End Enum

Friend Class Tok
    Public ReadOnly Kind As TokKind
    Public ReadOnly Text As String

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Public Function IsWord(w As String) As Boolean
        Return Kind = TokKind.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsSym(s As String) As Boolean
        Return Kind = TokKind.Sym AndAlso Text = s
    End Function

    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TokKind.Word OrElse Kind = TokKind.Quoted
        End Get
    End Property

    ' A name without its brackets.
    Public ReadOnly Property Name As String
        Get
            Return If(Kind = TokKind.Quoted, Text.Substring(1, Text.Length - 2), Text)
        End Get
    End Property
End Class

' What a statement's select list says about one result column.
Friend Class SelectItem
    Public Name As String       ' as the statement writes it
    Public Hint As String       ' the SQL Server type the statement gives an expression
End Class

' What the rewriter asks of the running batch.
Friend Interface ISqlContext
    Function IsTextColumn(name As String) As Boolean
    Function VarType(name As String) As String
End Interface

Friend Module TSql
    Private ReadOnly Keywords As String() = {"WHEN", "THEN", "ELSE", "AND", "OR", "NOT", "IN", "EXISTS", "IS", "SELECT", "FROM", "WHERE", "ON"}
    Private ReadOnly TextFunctions As String() = {"LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTR", "SUBSTRING", "LEFT", "RIGHT", "REPLACE"}

    Public Function Lex(sql As String) As List(Of Tok)
        Dim t As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        Dim at = Function(k As Integer) If(k < n, sql(k), ChrW(0))
        While i < n
            Dim c = sql(i)
            Dim start = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso at(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso at(i + 1) = "*"c Then
                i = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(i < 0, n, i + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso at(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : start = i
                i += 1
                Do
                    If i >= n Then Throw New TSqlException(105, "Unclosed quotation mark after the character string '" & sql.Substring(start) & "'.")
                    If sql(i) = "'"c Then
                        If at(i + 1) <> "'"c Then Exit Do
                        i += 1
                    End If
                    i += 1
                Loop
                i += 1
                t.Add(New Tok(TokKind.Str, sql.Substring(start, i - start)))
            ElseIf c = "["c OrElse c = """"c Then
                ' A bracketed name ends at the first ], so the doubled ]] that SQL Server reads as
                ' one ] inside brackets is not handled.
                Dim e = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If e < 0 Then Throw New TSqlException(105, "Unclosed quotation mark before the character string '" & sql.Substring(i) & "'.")
                i = e + 1
                t.Add(New Tok(TokKind.Quoted, "[" & sql.Substring(start + 1, e - start - 1) & "]"))
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                i += 1
                If c = "@"c AndAlso at(i) = "@"c Then i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                End While
                Dim word = sql.Substring(start, i - start)
                t.Add(New Tok(If(word.StartsWith("@@"), TokKind.SysVar, If(c = "@"c, TokKind.Var, TokKind.Word)), word))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(at(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If at(i) = "+"c OrElse at(i) = "-"c Then i += 1
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                t.Add(New Tok(TokKind.Num, sql.Substring(start, i - start)))
            Else
                Dim two = c & at(i + 1)
                i += If(two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||", 2, 1)
                t.Add(New Tok(TokKind.Sym, sql.Substring(start, i - start)))
            End If
        End While
        Return t
    End Function

    Public Function Join(t As IEnumerable(Of Tok)) As String
        Return String.Join(" ", t.Select(Function(k) k.Text))
    End Function

    ' Index of the ")" that closes the "(" at t(i).
    Public Function Close(t As List(Of Tok), i As Integer) As Integer
        Dim depth = 0
        For j = i To t.Count - 1
            If t(j).IsSym("(") Then depth += 1
            If t(j).IsSym(")") Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Throw New TSqlException(102, "Incorrect syntax near '('.")
    End Function

    ' Positions of a symbol outside parentheses in t(from) .. t(upTo - 1).
    Public Function TopLevel(t As List(Of Tok), from As Integer, upTo As Integer, symbol As String) As List(Of Integer)
        Dim found As New List(Of Integer)
        Dim depth = 0
        For j = from To upTo - 1
            If t(j).IsSym("(") Then depth += 1
            If t(j).IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t(j).IsSym(symbol) Then found.Add(j)
        Next
        Return found
    End Function

    ' Where the query that starts at t(s) ends: the ")" closing its parentheses, ";" or the end.
    Private Function ScopeEnd(t As List(Of Tok), s As Integer) As Integer
        Dim depth = 0
        For j = s To t.Count - 1
            If t(j).IsSym("(") Then depth += 1
            If t(j).IsSym(")") Then
                If depth = 0 Then Return j
                depth -= 1
            End If
            If depth = 0 AndAlso t(j).IsSym(";") Then Return j
        Next
        Return t.Count
    End Function

    ' The select list of the SELECT at t(s), as [from, to) ranges of its items.
    Public Function SelectList(t As List(Of Tok), s As Integer) As List(Of Integer())
        Dim i = s + 1
        If i < t.Count AndAlso (t(i).IsWord("DISTINCT") OrElse t(i).IsWord("ALL")) Then i += 1
        If i < t.Count AndAlso t(i).IsWord("TOP") Then i = If(t(i + 1).IsSym("("), Close(t, i + 1) + 1, i + 2)
        Dim items As New List(Of Integer())
        Dim start = i
        Dim depth = 0
        While i < t.Count
            Dim k = t(i)
            If k.IsSym("(") Then
                depth += 1
            ElseIf k.IsSym(")") Then
                If depth = 0 Then Exit While
                depth -= 1
            ElseIf depth = 0 Then
                If k.IsSym(";") OrElse k.IsWord("FROM") OrElse k.IsWord("INTO") OrElse k.IsWord("WHERE") OrElse k.IsWord("GROUP") OrElse
                   k.IsWord("ORDER") OrElse k.IsWord("UNION") OrElse k.IsWord("HAVING") Then Exit While
                If k.IsSym(",") Then items.Add({start, i}) : start = i + 1
            End If
            i += 1
        End While
        items.Add({start, i})
        Return items
    End Function

    ' The statement in SQLite's dialect. For a SELECT, items tells the result columns' names and the
    ' types that CONVERT/CAST/GETDATE or a variable give them (Nothing if it cannot be told).
    Public Function ToSqlite(source As List(Of Tok), ctx As ISqlContext, ByRef items As List(Of SelectItem)) As List(Of Tok)
        items = Nothing
        If source.Count > 0 AndAlso source(0).IsWord("SELECT") Then items = DescribeSelect(source, ctx)

        ' Names, functions and hints that map one to one.
        Dim t As New List(Of Tok)
        Dim i = 0
        While i < source.Count
            Dim k = source(i)
            Dim nextTok = If(i + 1 < source.Count, source(i + 1), New Tok(TokKind.Sym, ""))
            If k.IsName AndAlso k.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nextTok.IsSym(".") Then
                i += 1
            ElseIf k.Kind = TokKind.SysVar AndAlso k.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                ' Both @@IDENTITY and SCOPE_IDENTITY become SQLite's last_insert_rowid, which is 0
                ' before any insert on the connection and also counts inserts made by triggers;
                ' SQL Server gives NULL when there was no insert, and SCOPE_IDENTITY leaves out
                ' other scopes.
                t.Add(New Tok(TokKind.Word, "last_insert_rowid")) : t.Add(New Tok(TokKind.Sym, "(")) : t.Add(New Tok(TokKind.Sym, ")"))
            ElseIf k.IsWord("SCOPE_IDENTITY") Then
                t.Add(New Tok(TokKind.Word, "last_insert_rowid"))
            ElseIf k.IsWord("ISNULL") Then
                ' IFNULL keeps the type of whichever value it returns, while SQL Server's ISNULL
                ' gives the type of its first argument, truncating a longer replacement string.
                t.Add(New Tok(TokKind.Word, "IFNULL"))
            ElseIf k.IsWord("SUBSTRING") Then
                t.Add(New Tok(TokKind.Word, "SUBSTR"))
            ElseIf (k.IsWord("MERGE") OrElse k.IsWord("HASH") OrElse k.IsWord("LOOP")) AndAlso nextTok.IsWord("JOIN") Then
                ' join hint: dropped
            ElseIf k.IsWord("DATEPART") AndAlso nextTok.IsSym("(") AndAlso i + 2 < source.Count AndAlso source(i + 2).IsName Then
                t.Add(k) : t.Add(nextTok) : t.Add(New Tok(TokKind.Str, "'" & source(i + 2).Name & "'"))
                i += 2
            Else
                t.Add(k)
            End If
            i += 1
        End While

        ' CONVERT(type, x) -> CAST(x AS type); a date needs no cast (dates are kept as text).
        For i = t.Count - 2 To 0 Step -1
            If t(i).IsWord("CONVERT") AndAlso t(i + 1).IsSym("(") Then
                Dim c = Close(t, i + 1)
                Dim commas = TopLevel(t, i + 2, c, ",")
                If commas.Count = 0 Then Throw New TSqlException(102, "Incorrect syntax near 'CONVERT'.")
                Dim type = t.GetRange(i + 2, commas(0) - i - 2)
                ' A third argument, the style, is dropped, so CONVERT(varchar, d, 103) gives the
                ' stored text unchanged, where SQL Server formats the value by that style.
                Dim exprEnd = If(commas.Count > 1, commas(1), c)
                Dim expr = t.GetRange(commas(0) + 1, exprEnd - commas(0) - 1)
                Dim repl As New List(Of Tok)
                ' The value passes through unchanged, so CONVERT(date, x) keeps the time part that
                ' SQL Server's date type removes.
                If type(0).Name.ToUpperInvariant().Contains("DATE") Then
                    repl.Add(New Tok(TokKind.Sym, "(")) : repl.AddRange(expr) : repl.Add(New Tok(TokKind.Sym, ")"))
                Else
                    repl.Add(New Tok(TokKind.Word, "CAST")) : repl.Add(New Tok(TokKind.Sym, "("))
                    repl.AddRange(expr)
                    ' SQLite ignores the length in a type such as varchar(5), so this CAST does
                    ' not shorten text as SQL Server's does.
                    repl.Add(New Tok(TokKind.Word, "AS")) : repl.AddRange(type) : repl.Add(New Tok(TokKind.Sym, ")"))
                End If
                t.RemoveRange(i, c - i + 1)
                t.InsertRange(i, repl)
            End If
        Next

        ' alias = expr select items -> expr AS alias.
        For s = 0 To t.Count - 1
            If Not t(s).IsWord("SELECT") Then Continue For
            For Each r In SelectList(t, s)
                Dim a = r(0), b = r(1)
                If b - a >= 3 AndAlso t(a).IsName AndAlso t(a + 1).IsSym("=") Then
                    Dim aliasTok = t(a)
                    t.RemoveRange(a, 2)
                    t.Insert(b - 2, New Tok(TokKind.Word, "AS"))
                    t.Insert(b - 1, aliasTok)
                End If
            Next
        Next

        ' TOP (n) -> LIMIT n at the end of that query.
        For s = t.Count - 1 To 0 Step -1
            If Not t(s).IsWord("SELECT") Then Continue For
            Dim j = s + 1
            If j < t.Count AndAlso (t(j).IsWord("DISTINCT") OrElse t(j).IsWord("ALL")) Then j += 1
            If j >= t.Count OrElse Not t(j).IsWord("TOP") Then Continue For
            Dim countEnd = If(t(j + 1).IsSym("("), Close(t, j + 1) + 1, j + 2)
            Dim count = t.GetRange(j + 1, countEnd - j - 1)
            t.RemoveRange(j, countEnd - j)
            Dim e = ScopeEnd(t, s)
            t.Insert(e, New Tok(TokKind.Word, "LIMIT"))
            t.InsertRange(e + 1, count)
        Next

        ' + between strings -> ||.
        For j = 1 To t.Count - 2
            If t(j).IsSym("+") AndAlso (IsText(t, j - 1, True, ctx) OrElse IsText(t, j + 1, False, ctx)) Then t(j) = New Tok(TokKind.Sym, "||")
        Next
        Return t
    End Function

    ' Names and type hints of the top-level select list, Nothing when it holds a *.
    Private Function DescribeSelect(t As List(Of Tok), ctx As ISqlContext) As List(Of SelectItem)
        Dim items As New List(Of SelectItem)
        For Each r In SelectList(t, 0)
            Dim a = r(0), b = r(1)
            If b > a AndAlso t(b - 1).IsSym("*") Then Return Nothing
            Dim item As New SelectItem
            If b - a >= 3 AndAlso t(a).IsName AndAlso t(a + 1).IsSym("=") Then
                item.Name = t(a).Name : a += 2
            ElseIf b - a >= 3 AndAlso t(b - 2).IsWord("AS") Then
                item.Name = t(b - 1).Name : b -= 2
            End If
            Dim isColumn = (b - a = 1 AndAlso t(a).IsName) OrElse (b - a = 3 AndAlso t(a).IsName AndAlso t(a + 1).IsSym(".") AndAlso t(a + 2).IsName)
            If isColumn AndAlso item.Name Is Nothing Then item.Name = t(b - 1).Name
            If Not isColumn Then
                If item.Name Is Nothing Then item.Name = ""
                If b - a = 1 AndAlso t(a).Kind = TokKind.Var Then item.Hint = ctx.VarType(t(a).Text)
                ' the type CONVERT/CAST/GETDATE give, looking into CASE and ISNULL but not into other calls
                Dim j = a
                While j < b AndAlso item.Hint Is Nothing
                    Dim isCall = t(j).Kind = TokKind.Word AndAlso j + 1 < b AndAlso t(j + 1).IsSym("(") AndAlso Not Keywords.Contains(t(j).Text.ToUpperInvariant())
                    If t(j).IsWord("GETDATE") Then
                        item.Hint = "datetime"
                    ElseIf isCall AndAlso t(j).IsWord("CONVERT") Then
                        Dim commas = TopLevel(t, j + 2, Close(t, j + 1), ",")
                        If commas.Count > 0 Then item.Hint = String.Concat(t.GetRange(j + 2, commas(0) - j - 2).Select(Function(k) k.Text))
                    ElseIf isCall AndAlso t(j).IsWord("CAST") Then
                        Dim c = Close(t, j + 1)
                        For m = j + 2 To c - 1
                            If t(m).IsWord("AS") Then item.Hint = String.Concat(t.GetRange(m + 1, c - m - 1).Select(Function(k) k.Text))
                        Next
                    ElseIf isCall AndAlso Not (t(j).IsWord("ISNULL") OrElse t(j).IsWord("COALESCE")) Then
                        j = Close(t, j + 1)
                    End If
                    j += 1
                End While
            End If
            items.Add(item)
        Next
        Return items
    End Function

    ' Whether the operand left or right of a + at t(j) is a string.
    Private Function IsText(t As List(Of Tok), j As Integer, left As Boolean, ctx As ISqlContext) As Boolean
        Dim k = t(j)
        If ctx Is Nothing Then Return k.Kind = TokKind.Str
        Select Case k.Kind
            Case TokKind.Str
                Return True
            Case TokKind.Var
                Dim type = ctx.VarType(k.Text)
                Return type IsNot Nothing AndAlso IsTextType(type)
            Case TokKind.Word, TokKind.Quoted
                If Not left AndAlso j + 1 < t.Count AndAlso t(j + 1).IsSym("(") Then Return IsTextFunction(t, j)
                If Not left AndAlso j + 2 < t.Count AndAlso t(j + 1).IsSym(".") Then Return ctx.IsTextColumn(t(j + 2).Name)
                Return ctx.IsTextColumn(k.Name)
            Case TokKind.Sym
                If left AndAlso k.IsSym(")") Then
                    Dim depth = 0
                    For o = j To 0 Step -1
                        If t(o).IsSym(")") Then depth += 1
                        If t(o).IsSym("(") Then depth -= 1
                        If depth = 0 Then Return o > 0 AndAlso t(o - 1).Kind = TokKind.Word AndAlso IsTextFunction(t, o - 1)
                    Next
                End If
        End Select
        Return False
    End Function

    ' A call at t(f) that gives a string: a string function, or CAST(x AS a string type).
    Private Function IsTextFunction(t As List(Of Tok), f As Integer) As Boolean
        Dim name = t(f).Text.ToUpperInvariant()
        If TextFunctions.Contains(name) Then Return True
        If name <> "CAST" Then Return False
        Dim c = Close(t, f + 1)
        For m = f + 2 To c - 2
            If t(m).IsWord("AS") Then Return IsTextType(t(m + 1).Text)
        Next
        Return False
    End Function

    Public Function IsTextType(sqlType As String) As Boolean
        Dim u = sqlType.ToUpperInvariant()
        Return u.Contains("CHAR") OrElse u.Contains("TEXT")
    End Function

    ' CREATE TABLE for SQLite: an IDENTITY column becomes INTEGER PRIMARY KEY AUTOINCREMENT, text
    ' columns compare case-insensitively (collation CI) and decimal columns get REAL affinity, so that
    ' SQLite keeps 10.00 as a real number and 10.00 / 100 is 0.1, not 0.
    Public Function CreateTable(source As List(Of Tok)) As List(Of Tok)
        Dim t = ToSqlite(source, Nothing, Nothing)
        Dim open = t.FindIndex(Function(k) k.IsSym("("))
        Dim close = TSql.Close(t, open)
        Dim o As New List(Of Tok)(t.GetRange(0, open + 1))
        Dim bounds = TopLevel(t, open + 1, close, ",")
        bounds.Insert(0, open)
        bounds.Add(close)
        For d = 0 To bounds.Count - 2
            Dim def = t.GetRange(bounds(d) + 1, bounds(d + 1) - bounds(d) - 1)
            def.RemoveAll(Function(k) k.IsWord("CLUSTERED") OrElse k.IsWord("NONCLUSTERED"))
            If d > 0 Then o.Add(New Tok(TokKind.Sym, ","))
            If def(0).IsWord("CONSTRAINT") OrElse def(0).IsWord("PRIMARY") OrElse def(0).IsWord("UNIQUE") OrElse
               def(0).IsWord("FOREIGN") OrElse def(0).IsWord("CHECK") Then
                o.AddRange(def)
                Continue For
            End If
            Dim typeEnd = If(def.Count > 2 AndAlso def(2).IsSym("("), TSql.Close(def, 2) + 1, 2)
            Dim rest = def.GetRange(typeEnd, def.Count - typeEnd)
            Dim identity = rest.FindIndex(Function(k) k.IsWord("IDENTITY"))
            o.Add(def(0))
            If identity >= 0 Then
                Dim identityEnd = If(identity + 1 < rest.Count AndAlso rest(identity + 1).IsSym("("), TSql.Close(rest, identity + 1) + 1, identity + 1)
                ' IDENTITY's seed and increment are dropped, so IDENTITY(100, 5) numbers rows 1,
                ' 2, 3 under AUTOINCREMENT, where SQL Server starts at 100 and steps by 5.
                rest.RemoveRange(identity, identityEnd - identity)
                o.Add(New Tok(TokKind.Word, "INTEGER"))
                Dim key = rest.FindIndex(Function(k) k.IsWord("KEY"))
                If key < 0 Then
                    rest.Add(New Tok(TokKind.Word, "PRIMARY")) : rest.Add(New Tok(TokKind.Word, "KEY"))
                    key = rest.Count - 1
                End If
                rest.Insert(key + 1, New Tok(TokKind.Word, "AUTOINCREMENT"))
            Else
                Dim type = def(1).Name.ToUpperInvariant()
                ' Only the affinity changes: the scale is not applied, so 1.005 stays 1.005 in a
                ' DECIMAL(10,2) column, where SQL Server would store 1.01.
                If type = "DECIMAL" OrElse type = "NUMERIC" OrElse type = "MONEY" OrElse type = "SMALLMONEY" Then o.Add(New Tok(TokKind.Word, "REAL"))
                o.AddRange(def.GetRange(1, typeEnd - 1))
                ' The declared length is not enforced, so longer text is stored whole, where SQL
                ' Server rejects it with a truncation error.
                If IsTextType(type) Then o.Add(New Tok(TokKind.Word, "COLLATE")) : o.Add(New Tok(TokKind.Word, "CI"))
            End If
            o.AddRange(rest)
        Next
        o.AddRange(t.GetRange(close, t.Count - close))
        Return o
    End Function

    Public Sub RegisterFunctions()
        For Each f In {GetType(CiCollation), GetType(GetDateFunction), GetType(IsNumericFunction), GetType(CharIndexFunction),
                       GetType(LenFunction), GetType(DatePartFunction), GetType(RoundFunction)}
            SqliteFunction.RegisterFunction(f)
        Next
    End Sub
End Module

' SQL Server's _CI_AS comparison: case-insensitive, trailing spaces ignored.
<SqliteFunction(Name:="CI", FuncType:=FunctionType.Collation)>
Public Class CiCollation
    Inherits SqliteFunction

    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Return String.Compare(param1.TrimEnd(" "c), param2.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
    End Function
End Class

' GETDATE(): now, in SQL Server's 1/300 s steps, as the text SQLite keeps dates in.
<SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class GetDateFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        Dim days As Integer, ticks As UInteger
        ColType.ToTds(Date.Now, days, ticks)
        Return ColType.FormatDate(ColType.FromTds(days, ticks))
    End Function
End Class

<SqliteFunction(Name:="ISNUMERIC", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class IsNumericFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return 0L
        If TypeOf args(0) Is Long OrElse TypeOf args(0) Is Double Then Return 1L
        Dim d As Double
        Return If(Double.TryParse(CStr(args(0)), NumberStyles.Any, CultureInfo.InvariantCulture, d), 1L, 0L)
    End Function
End Class

' CHARINDEX(find, text [, start]): 1-based position, 0 when absent.
<SqliteFunction(Name:="CHARINDEX", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class CharIndexFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args.Any(Function(a) a Is Nothing OrElse TypeOf a Is DBNull) Then Return DBNull.Value
        Dim start = If(args.Length > 2, Math.Max(CInt(args(2)) - 1, 0), 0)
        Dim text = Convert.ToString(args(1), CultureInfo.InvariantCulture)
        If start > text.Length Then Return 0L
        ' An empty search string gives start + 1 here, so CHARINDEX('', 'abc') gives 1 where SQL
        ' Server returns 0; the comparison is always ordinal and case-insensitive, whatever the
        ' column's collation.
        Return CLng(text.IndexOf(Convert.ToString(args(0), CultureInfo.InvariantCulture), start, StringComparison.OrdinalIgnoreCase) + 1)
    End Function
End Class

' LEN(text): length without trailing spaces.
<SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class LenFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
        Return CLng(Convert.ToString(args(0), CultureInfo.InvariantCulture).TrimEnd(" "c).Length)
    End Function
End Class

' DATEPART(part, date); the rewriter passes the part as a string.
<SqliteFunction(Name:="DATEPART", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class DatePartFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args(1) Is Nothing OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
        Dim d = ColType.ParseDate(Convert.ToString(args(1), CultureInfo.InvariantCulture))
        Select Case CStr(args(0)).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return CLng(d.Year)
            Case "month", "mm", "m" : Return CLng(d.Month)
            Case "day", "dd", "d" : Return CLng(d.Day)
            Case "hour", "hh" : Return CLng(d.Hour)
            Case "minute", "mi", "n" : Return CLng(d.Minute)
            Case "second", "ss", "s" : Return CLng(d.Second)
            ' Any other part, such as quarter, week or dayofyear, gives the milliseconds here,
            ' while SQL Server returns that part and raises an error for a name it does not know.
            Case Else : Return CLng(d.Millisecond)
        End Select
    End Function
End Class

' ROUND(x, places) in decimal arithmetic, half away from zero as SQL Server rounds decimals
' (SQLite's own ROUND works on the binary double, so 2.675 would give 2.67).
<SqliteFunction(Name:="ROUND", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class RoundFunction
    Inherits SqliteFunction

    ''' <summary>
    ''' Registered for two arguments only, so ROUND(x, n, 1), which truncates in SQL Server instead
    ''' of rounding, is not accepted here.
    ''' </summary>
    Public Overrides Function Invoke(args() As Object) As Object
        If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
        Dim places = CInt(args(1))
        Dim d = Convert.ToDecimal(Convert.ToDouble(args(0), CultureInfo.InvariantCulture))
        Dim factor = CDec(Math.Pow(10, Math.Abs(places)))
        If places >= 0 Then
            d = Math.Round(d, Math.Min(places, 28), MidpointRounding.AwayFromZero)
        Else
            d = Math.Round(d / factor, 0, MidpointRounding.AwayFromZero) * factor
        End If
        If TypeOf args(0) Is Long Then Return CLng(d)
        Return CDbl(d)
    End Function
End Class
