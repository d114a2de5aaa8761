' Part of the SQL Server stand-in: runs T-SQL batches and stored procedures statement by statement.
'
' A procedure is kept as written in a script (CREATE PROCEDURE name @p type [= default] [OUTPUT], ...
' AS body) and runs when a client calls it by name: its parameters become variables, then the body's
' statements run in order. Statements end with ";" and may be:
'   DECLARE @v type [= expr], ...        SET @v = expr        SELECT @v = expr, ... [FROM ...]
'   IF condition statement [ELSE statement]                   BEGIN statements END
'   RETURN [expr]                        SET option (ignored)
'   EXEC (expr): the string's statements   BULK INSERT table FROM 'file' WITH (FIELDTERMINATOR = 'x')
'   anything else: run by SQLite (rewritten by TSql) with the variables bound as parameters; a
'   SELECT sends its rows to the client. OUTPUT parameters and the RETURN value go back to the client.

Friend Class Variable
    Public Name As String
    Public SqlType As String
    Public Value As Object = DBNull.Value
    Public IsOutput As Boolean
    Public Ordinal As Integer
    Public TypeInfo As Byte()       ' an RPC parameter's TYPE_INFO as the client sent it
    Public WireType As ColType
End Class

Friend Class StoredProcedure
    Private Shared ReadOnly All As New Dictionary(Of String, StoredProcedure)(StringComparer.OrdinalIgnoreCase)
    Public Name As String
    Public ReadOnly Params As New List(Of Variable)
    Public ReadOnly Defaults As New Dictionary(Of String, List(Of Tok))(StringComparer.OrdinalIgnoreCase)
    Public Body As List(Of Tok)

    ' Keeps a CREATE PROCEDURE batch; False when the batch is something else.
    Public Shared Function TryDefine(t As List(Of Tok)) As Boolean
        If t.Count < 4 OrElse Not t(0).IsWord("CREATE") OrElse Not (t(1).IsWord("PROCEDURE") OrElse t(1).IsWord("PROC")) Then Return False
        Dim p As New StoredProcedure
        Dim i = 2
        While i + 2 < t.Count AndAlso t(i + 1).IsSym(".")
            i += 2
        End While
        p.Name = t(i).Name
        i += 1
        Dim bodyAt = i
        While bodyAt < t.Count AndAlso Not (t(bodyAt).IsWord("AS") AndAlso t(bodyAt - 1).Kind <> TokKind.Var)
            bodyAt += 1
        End While
        If bodyAt >= t.Count Then Throw New TSqlException(156, "Incorrect syntax: CREATE PROCEDURE " & p.Name & " has no AS.")
        Dim paramsEnd = bodyAt
        If i < paramsEnd AndAlso t(i).IsSym("(") Then i += 1 : paramsEnd -= 1
        Dim bounds = TSql.TopLevel(t, i, paramsEnd, ",")
        bounds.Insert(0, i - 1)
        bounds.Add(paramsEnd)
        For d = 0 To bounds.Count - 2
            Dim part = t.GetRange(bounds(d) + 1, bounds(d + 1) - bounds(d) - 1)
            If part.Count = 0 Then Continue For
            Dim v As New Variable With {.Name = part(0).Text}
            v.IsOutput = part.Any(Function(k) k.IsWord("OUTPUT") OrElse k.IsWord("OUT"))
            part.RemoveAll(Function(k) k.IsWord("OUTPUT") OrElse k.IsWord("OUT") OrElse k.IsWord("READONLY"))
            Dim eq = part.FindIndex(Function(k) k.IsSym("="))
            Dim typeFrom = If(part.Count > 1 AndAlso part(1).IsWord("AS"), 2, 1)
            Dim typeTo = If(eq < 0, part.Count, eq)
            v.SqlType = String.Concat(part.GetRange(typeFrom, typeTo - typeFrom).Select(Function(k) k.Text))
            If eq >= 0 Then p.Defaults(v.Name) = part.GetRange(eq + 1, part.Count - eq - 1)
            p.Params.Add(v)
        Next
        p.Body = t.GetRange(bodyAt + 1, t.Count - bodyAt - 1)
        ' A procedure of the same name silently replaces the one kept, and one table serves every
        ' catalog; SQL Server raises error 2714 for a name that already exists and keeps
        ' procedures per database.
        SyncLock All
            All(p.Name) = p
        End SyncLock
        Return True
    End Function

    ' By name as the client sends it: "dbo.NAME", "[dbo].[NAME]" or "NAME".
    Public Shared Function Find(name As String) As StoredProcedure
        ' Only the last part of the name is looked up, so dbo.NAME and other.NAME reach the same
        ' procedure, whereas SQL Server tells schemas apart.
        Dim last = TSql.Lex(name).LastOrDefault(Function(k) k.IsName)
        Dim p As StoredProcedure = Nothing
        SyncLock All
            If last IsNot Nothing Then All.TryGetValue(last.Name, p)
        End SyncLock
        Return p
    End Function
End Class

Friend Class Statement
    Public Kind As String               ' "SQL", "BLOCK" or "IF"
    Public Toks As New List(Of Tok)     ' the statement, or the IF's condition
    Public ReadOnly Body As New List(Of Statement)
End Class

Friend Class Executor
    Implements ISqlContext

    Private Shared ReadOnly StatementStarts As String() = {"BEGIN", "SET", "SELECT", "INSERT", "UPDATE", "DELETE", "RETURN", "DECLARE", "IF", "EXEC", "EXECUTE", "PRINT", "WITH"}
    Private ReadOnly Conn As SqliteConnection
    Private ReadOnly Output As TokenWriter          ' Nothing while a catalog is being created
    Private ReadOnly DoneToken As Byte
    Public ReadOnly Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public ReturnValue As Integer
    Private Returned As Boolean
    Private TextColumns As Dictionary(Of String, Boolean)

    Public Sub New(conn As SqliteConnection, output As TokenWriter, inProc As Boolean)
        Me.Conn = conn
        Me.Output = output
        DoneToken = If(inProc, TokenWriter.DoneInProcToken, TokenWriter.DoneToken)
    End Sub

    Public Sub RunBatch(t As List(Of Tok))
        If StoredProcedure.TryDefine(t) Then Return
        RunAll(Parse(t))
    End Sub

    Public Sub CallProcedure(name As String, args As List(Of Variable))
        Dim proc = StoredProcedure.Find(name)
        If proc Is Nothing Then Throw New TSqlException(2812, "Could not find stored procedure '" & name & "'.")
        For i = 0 To proc.Params.Count - 1
            Dim p = proc.Params(i)
            ' An argument whose name matches no parameter is ignored here, and an argument passed
            ' as OUTPUT is accepted for a parameter not declared OUTPUT; SQL Server fails the call
            ' in both cases.
            Dim arg = args.FirstOrDefault(Function(a) a.Name.Equals(p.Name, StringComparison.OrdinalIgnoreCase))
            If arg Is Nothing AndAlso i < args.Count AndAlso args(i).Name = "" Then arg = args(i)
            Dim v As New Variable With {.Name = p.Name, .SqlType = p.SqlType}
            If arg IsNot Nothing Then
                v.Value = Coerce(arg.Value, p.SqlType)
            ElseIf proc.Defaults.ContainsKey(p.Name) Then
                v.Value = Coerce(Scalar(proc.Defaults(p.Name)), p.SqlType)
            Else
                Throw New TSqlException(201, "Procedure or function '" & proc.Name & "' expects parameter '" & p.Name & "', which was not supplied.")
            End If
            Vars(p.Name) = v
        Next
        RunAll(Parse(proc.Body))
        For Each a In args.Where(Function(x) x.IsOutput)
            Dim param = If(a.Name = "", If(a.Ordinal < proc.Params.Count, proc.Params(a.Ordinal).Name, ""), a.Name)
            If Vars.ContainsKey(param) Then a.Value = Vars(param).Value
        Next
    End Sub

    Private Sub RunAll(statements As List(Of Statement))
        For Each s In statements
            Run(s)
            If Returned Then Return
        Next
    End Sub

    Private Shared Function Parse(t As List(Of Tok)) As List(Of Statement)
        Dim list As New List(Of Statement)
        Dim i = 0
        While i < t.Count
            If t(i).IsSym(";") Then i += 1 Else list.Add(ParseOne(t, i))
        End While
        Return list
    End Function

    Private Shared Function ParseOne(t As List(Of Tok), ByRef i As Integer) As Statement
        Dim s As New Statement
        If t(i).IsWord("BEGIN") Then
            s.Kind = "BLOCK"
            i += 1
            While i < t.Count AndAlso Not t(i).IsWord("END")
                If t(i).IsSym(";") Then i += 1 Else s.Body.Add(ParseOne(t, i))
            End While
            i += 1
        ElseIf t(i).IsWord("IF") Then
            s.Kind = "IF"
            Dim start = i + 1
            Dim depth = 0
            i = start
            While i < t.Count AndAlso Not (depth = 0 AndAlso t(i).Kind = TokKind.Word AndAlso StatementStarts.Contains(t(i).Text.ToUpperInvariant()))
                If t(i).IsSym("(") Then depth += 1
                If t(i).IsSym(")") Then depth -= 1
                i += 1
            End While
            s.Toks = t.GetRange(start, i - start)
            If i >= t.Count Then Throw New TSqlException(102, "Incorrect syntax near 'IF'.")
            s.Body.Add(ParseOne(t, i))
            While i < t.Count AndAlso t(i).IsSym(";")
                i += 1
            End While
            If i < t.Count AndAlso t(i).IsWord("ELSE") Then
                i += 1
                s.Body.Add(ParseOne(t, i))
            End If
        Else
            s.Kind = "SQL"
            Dim start = i, depth = 0, cases = 0
            While i < t.Count
                Dim k = t(i)
                If k.IsSym("(") Then depth += 1
                If k.IsSym(")") Then depth -= 1
                If depth = 0 Then
                    If k.IsSym(";") OrElse (cases = 0 AndAlso (k.IsWord("END") OrElse k.IsWord("ELSE"))) Then Exit While
                    If k.IsWord("CASE") Then cases += 1
                    If k.IsWord("END") Then cases -= 1
                End If
                i += 1
            End While
            If i = start Then Throw New TSqlException(156, "Incorrect syntax near the keyword '" & t(i).Text & "'.")
            s.Toks = t.GetRange(start, i - start)
        End If
        Return s
    End Function

    Private Sub Run(s As Statement)
        Select Case s.Kind
            Case "BLOCK"
                RunAll(s.Body)
            Case "IF"
                If Convert.ToInt64(Scalar(TSql.Lex("CASE WHEN " & TSql.Join(s.Toks) & " THEN 1 ELSE 0 END"))) = 1 Then
                    Run(s.Body(0))
                ElseIf s.Body.Count > 1 Then
                    Run(s.Body(1))
                End If
            Case Else
                RunSimple(s.Toks)
        End Select
    End Sub

    Private Sub RunSimple(t As List(Of Tok))
        If t(0).IsWord("DECLARE") Then
            Dim bounds = TSql.TopLevel(t, 1, t.Count, ",")
            bounds.Insert(0, 0)
            bounds.Add(t.Count)
            For d = 0 To bounds.Count - 2
                Dim part = t.GetRange(bounds(d) + 1, bounds(d + 1) - bounds(d) - 1)
                Dim eq = part.FindIndex(Function(k) k.IsSym("="))
                Dim typeFrom = If(part.Count > 1 AndAlso part(1).IsWord("AS"), 2, 1)
                Dim typeTo = If(eq < 0, part.Count, eq)
                Dim v As New Variable With {.Name = part(0).Text, .SqlType = String.Concat(part.GetRange(typeFrom, typeTo - typeFrom).Select(Function(k) k.Text))}
                Vars(v.Name) = v
                If eq >= 0 Then v.Value = Coerce(Scalar(part.GetRange(eq + 1, part.Count - eq - 1)), v.SqlType)
            Next
        ElseIf t(0).IsWord("SET") Then
            ' A SET that does not assign a variable, such as SET NOCOUNT ON, does nothing here, so
            ' DONE tokens still carry row counts; SQL Server applies the option.
            If t.Count > 3 AndAlso t(1).Kind = TokKind.Var AndAlso t(2).IsSym("=") Then Assign(t(1).Text, Scalar(t.GetRange(3, t.Count - 3)))
        ElseIf t(0).IsWord("RETURN") Then
            If t.Count > 1 Then ReturnValue = CInt(Coerce(Scalar(t.GetRange(1, t.Count - 1)), "int"))
            Returned = True
        ElseIf t(0).IsWord("SELECT") AndAlso t.Count > 3 AndAlso t(1).Kind = TokKind.Var AndAlso t(2).IsSym("=") Then
            SelectInto(t)
        ElseIf (t(0).IsWord("EXEC") OrElse t(0).IsWord("EXECUTE")) AndAlso t.Count > 2 AndAlso t(1).IsSym("(") Then
            ' The string runs with this executor's variables, so it sees and may change the
            ' caller's variables, and a RETURN in it also ends the caller; SQL Server runs dynamic
            ' SQL in its own scope, where the caller's variables are not declared.
            RunAll(Parse(TSql.Lex(CStr(Scalar(t.GetRange(1, t.Count - 1))))))
        ElseIf t(0).IsWord("BULK") AndAlso t.Count > 4 AndAlso t(1).IsWord("INSERT") Then
            BulkInsert(t)
        Else
            RunSql(t)
        End If
    End Sub

    ' BULK INSERT table FROM 'file' [WITH (FIELDTERMINATOR = 'x', ...)]: each non-empty line of the
    ' file (UTF-8; other options are ignored) becomes a row, its fields split at the terminator (a tab
    ' by default) filling the table's columns in order. A Windows path is read with this system's
    ' separators.
    Private Sub BulkInsert(t As List(Of Tok))
        Dim table = t(2).Name
        Dim unquote = Function(k As Tok) k.Text.Substring(1, k.Text.Length - 2).Replace("''", "'")
        Dim fileName = unquote(t(t.FindIndex(Function(k) k.IsWord("FROM")) + 1)).Replace("\"c, Path.DirectorySeparatorChar)
        Dim at = t.FindIndex(Function(k) k.IsWord("FIELDTERMINATOR"))
        Dim separator = If(at > 0, unquote(t(at + 2)), vbTab)
        Dim columns As New List(Of String)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "PRAGMA table_info([" & table & "])"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    columns.Add(r.GetString(1))
                End While
            End Using
        End Using
        Dim count = 0
        For Each line In File.ReadAllLines(fileName, Encoding.UTF8).Where(Function(l) l.Trim() <> "")
            Dim fields = line.Split({separator}, StringSplitOptions.None).Take(columns.Count).ToList()
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = "INSERT INTO [" & table & "] (" & String.Join(", ", columns.Take(fields.Count).Select(Function(c) "[" & c & "]")) &
                                  ") VALUES (" & String.Join(", ", fields.Select(Function(f, i) "@f" & i)) & ")"
                For i = 0 To fields.Count - 1
                    cmd.Parameters.Add(New SqliteParameter("@f" & i, fields(i)))
                Next
                count += cmd.ExecuteNonQuery()
            End Using
        Next
        If Output IsNot Nothing Then Output.Done(DoneToken, &H11, &HC3, count)
    End Sub

    ' SELECT @a = x, @b = y [FROM ...]: the values of the last row; no row leaves the variables as they were.
    Private Sub SelectInto(t As List(Of Tok))
        Dim q As New List(Of Tok)(t)
        Dim targets As New List(Of String)
        Dim items = TSql.SelectList(q, 0)
        For k = items.Count - 1 To 0 Step -1
            targets.Insert(0, q(items(k)(0)).Text)
            q.RemoveRange(items(k)(0), 2)
        Next
        Dim rows = Query(q, Nothing, Nothing)
        If rows.Count = 0 Then Return
        For k = 0 To targets.Count - 1
            Assign(targets(k), rows(rows.Count - 1)(k))
        Next
    End Sub

    Private Sub RunSql(t As List(Of Tok))
        If t(0).IsWord("SELECT") OrElse t(0).IsWord("WITH") Then
            Dim names() As String = Nothing, types() As ColType = Nothing
            Dim rows = Query(t, names, types)
            If Output Is Nothing Then Return
            For c = 0 To types.Length - 1
                For Each row In rows
                    row(c) = types(c).ToClr(row(c))
                    If types(c).Kind = ColKind.Text AndAlso TypeOf row(c) Is String AndAlso CStr(row(c)).Length > 4000 Then types(c).Length = -1
                Next
            Next
            Output.ColMetadata(names, types)
            For Each row In rows
                Output.Row(types, row)
            Next
            Output.Done(DoneToken, &H11, &HC1, rows.Count)
        Else
            Dim count As Integer
            Using cmd = Prepare(t, Nothing)
                count = cmd.ExecuteNonQuery()
            End Using
            Dim verb = t(0).Text.ToUpperInvariant()
            If verb = "CREATE" OrElse verb = "ALTER" OrElse verb = "DROP" Then TextColumns = Nothing
            Dim curCmd = If(verb = "INSERT", &HC3, If(verb = "UPDATE", &HC5, If(verb = "DELETE", &HC4, 0)))
            If Output IsNot Nothing Then Output.Done(DoneToken, If(curCmd = 0, &H1, &H11), curCmd, If(curCmd = 0, 0, count))
        End If
    End Sub

    ' A query's rows, with the result columns' names and SQL Server types: the declared type of a
    ' column, else the type the statement gives the expression, else the type of its values.
    Private Function Query(t As List(Of Tok), ByRef names() As String, ByRef types() As ColType) As List(Of Object())
        Dim items As List(Of SelectItem) = Nothing
        Using cmd = Prepare(t, items)
            Using r = cmd.ExecuteReader()
                Dim n = r.FieldCount
                Dim declared(n - 1) As String
                ReDim names(n - 1)
                For i = 0 To n - 1
                    declared(i) = r.GetDataTypeName(i)
                    Dim item = If(items IsNot Nothing AndAlso items.Count = n, items(i), Nothing)
                    names(i) = If(item IsNot Nothing AndAlso item.Name IsNot Nothing, item.Name, r.GetName(i))
                Next
                Dim rows As New List(Of Object())
                While r.Read()
                    Dim row(n - 1) As Object
                    For i = 0 To n - 1
                        row(i) = r.GetValue(i)
                    Next
                    rows.Add(row)
                End While
                ReDim types(n - 1)
                For i = 0 To n - 1
                    Dim hint = If(items IsNot Nothing AndAlso items.Count = n, items(i).Hint, Nothing)
                    types(i) = If(Not String.IsNullOrEmpty(declared(i)), ColType.Parse(declared(i)),
                                  If(hint IsNot Nothing, ColType.Parse(hint), ColType.Infer(rows, i)))
                Next
                Return rows
            End Using
        End Using
    End Function

    Private Function Scalar(expr As List(Of Tok)) As Object
        Dim q As New List(Of Tok) From {New Tok(TokKind.Word, "SELECT")}
        q.AddRange(expr)
        Dim rows = Query(q, Nothing, Nothing)
        Return If(rows.Count = 0, DBNull.Value, rows(0)(0))
    End Function

    Private Function Prepare(t As List(Of Tok), ByRef items As List(Of SelectItem)) As SqliteCommand
        Dim s = If(t(0).IsWord("CREATE") AndAlso t.Count > 1 AndAlso t(1).IsWord("TABLE"), TSql.CreateTable(t), TSql.ToSqlite(t, Me, items))
        Dim cmd = Conn.CreateCommand()
        cmd.CommandText = TSql.Join(s)
        For Each name In s.Where(Function(k) k.Kind = TokKind.Var).Select(Function(k) k.Text).Distinct(StringComparer.OrdinalIgnoreCase)
            Dim v As Variable = Nothing
            If Not Vars.TryGetValue(name, v) Then Throw New TSqlException(137, "Must declare the scalar variable """ & name & """.")
            cmd.Parameters.Add(New SqliteParameter(name, ToSqlite(v.Value)))
        Next
        Return cmd
    End Function

    Private Sub Assign(name As String, value As Object)
        Dim v As Variable = Nothing
        If Not Vars.TryGetValue(name, v) Then Throw New TSqlException(137, "Must declare the scalar variable """ & name & """.")
        v.Value = Coerce(value, v.SqlType)
    End Sub

    ' A value as a variable of this SQL Server type holds it.
    Private Shared Function Coerce(value As Object, sqlType As String) As Object
        Dim t = ColType.Parse(sqlType)
        Dim v = t.ToClr(value)
        If t.Kind = ColKind.Text AndAlso t.Length > 0 AndAlso TypeOf v Is String AndAlso CStr(v).Length > t.Length Then Return CStr(v).Substring(0, t.Length)
        Return v
    End Function

    ' A value as SQLite keeps it: integers, reals, text (dates and GUIDs too) and blobs.
    Private Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long Then Return Convert.ToInt64(v)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single OrElse TypeOf v Is Double Then Return Convert.ToDouble(v)
        If TypeOf v Is Date Then Return ColType.FormatDate(CDate(v))
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return v
    End Function

    ' Whether a column of this name holds text in every table that has it (for + between strings).
    Public Function IsTextColumn(name As String) As Boolean Implements ISqlContext.IsTextColumn
        If TextColumns Is Nothing Then
            TextColumns = New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
            Dim tables As New List(Of String)
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table'"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        tables.Add(r.GetString(0))
                    End While
                End Using
            End Using
            For Each table In tables
                Using cmd = Conn.CreateCommand()
                    cmd.CommandText = "PRAGMA table_info([" & table & "])"
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            Dim column = r.GetString(1)
                            Dim isText = TSql.IsTextType(r.GetString(2))
                            TextColumns(column) = isText AndAlso (Not TextColumns.ContainsKey(column) OrElse TextColumns(column))
                        End While
                    End Using
                End Using
            Next
        End If
        Dim result As Boolean
        Return TextColumns.TryGetValue(name, result) AndAlso result
    End Function

    Public Function VarType(name As String) As String Implements ISqlContext.VarType
        Dim v As Variable = Nothing
        Return If(Vars.TryGetValue(name, v), v.SqlType, Nothing)
    End Function
End Class
