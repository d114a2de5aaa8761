' Part of the SQL Server stand-in: one client connection speaking TDS 7.4 (PRELOGIN, LOGIN7, SQL
' batches, RPC, transaction requests), the tokens it answers with and the wire types of values.

Friend Class Session
    Private Const PacketReply As Byte = 4
    Private ReadOnly Client As TcpClient
    Private ReadOnly Stream As NetworkStream
    Private Conn As SqliteConnection
    Private PacketSize As Integer = 4096
    Private PacketId As Byte
    Private InTransaction As Boolean
    Private TransactionId As Long

    Public Sub New(client As TcpClient)
        Me.Client = client
        Stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim message = ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                ' A pooled connection handed out again: work left in a transaction is dropped.
                If (status And &H8) <> 0 Then EndTransaction("ROLLBACK")
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : If Not Login(message) Then Exit Do
                    Case &H1 : SqlBatch(message)
                    Case &H3 : Rpc(message)
                    Case &HE : TransactionRequest(message)
                    Case &H6
                        Dim w As New TokenWriter
                        w.Done(TokenWriter.DoneToken, &H20, 0, 0)
                        Send(w)
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("connection dropped: " & ex.Message)
        Finally
            If Conn IsNot Nothing Then Conn.Dispose()
            Client.Close()
        End Try
    End Sub

    ' One client message: the payloads of its packets up to the one marked end of message.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim all As New MemoryStream
        Dim first = True
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            Dim length = header(2) * 256 + header(3)
            Dim payload = ReadExactly(length - 8)
            If payload Is Nothing Then Return Nothing
            all.Write(payload, 0, payload.Length)
            If (header(1) And &H1) <> 0 Then Return all.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = Stream.Read(buffer, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    Private Sub Send(w As TokenWriter)
        Dim data = w.ToArray()
        Dim offset = 0
        Do
            Dim chunk = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + chunk >= data.Length
            Dim packet(chunk + 7) As Byte
            packet(0) = PacketReply
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((chunk + 8) >> 8)
            packet(3) = CByte((chunk + 8) And &HFF)
            packet(5) = 51
            PacketId = CByte((PacketId + 1) And &HFF)
            packet(6) = PacketId
            Array.Copy(data, offset, packet, 8, chunk)
            Stream.Write(packet, 0, packet.Length)
            offset += chunk
            If last Then Exit Do
        Loop
    End Sub

    ' PRELOGIN answer: VERSION, ENCRYPTION = not supported, INSTOPT, empty THREADID, MARS off.
    Private Sub Prelogin()
        Dim w As New TokenWriter
        Dim options() As Byte = {0, 1, 2, 3, 4}
        Dim lengths() As Integer = {6, 1, 1, 0, 1}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.Byte1(options(i))
            w.Byte1(CByte(offset >> 8)) : w.Byte1(CByte(offset And &HFF))
            w.Byte1(0) : w.Byte1(CByte(lengths(i)))
            offset += lengths(i)
        Next
        w.Byte1(&HFF)
        w.Bytes({11, 0, 12, 56, 0, 0})
        w.Byte1(2)
        w.Byte1(0)
        w.Byte1(0)
        Send(w)
    End Sub

    Private Function Login(message() As Byte) As Boolean
        ' The login name and password in LOGIN7 are never read, so any credentials are accepted.
        ' SQL Server refuses a failed login with error 18456.
        Dim requested = BitConverter.ToInt32(message, 8)
        Dim dbOffset = BitConverter.ToUInt16(message, 68)
        Dim dbLength = BitConverter.ToUInt16(message, 70)
        Dim database = Encoding.Unicode.GetString(message, dbOffset, dbLength * 2)
        ' An empty database name falls back to master, where SQL Server uses the login's default
        ' database.
        If database = "" Then database = "master"
        Dim w As New TokenWriter
        Try
            Conn = SqlServer.OpenCatalog(database)
        Catch ex As Exception
            Dim e = SqlServer.ToTSqlException(ex)
            Console.Error.WriteLine("login to {0} failed: {1}", database, e.Message)
            w.ErrorToken(4060, "Cannot open database """ & database & """: " & e.Message, 11)
            w.Done(TokenWriter.DoneToken, &H2, 0, 0)
            Send(w)
            Return False
        End Try
        w.EnvChange(1, database, "master")
        w.EnvChangeBytes(7, TokenWriter.Collation, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.LoginAck()
        PacketSize = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)
        w.EnvChange(4, PacketSize.ToString(CultureInfo.InvariantCulture), "4096")
        w.Done(TokenWriter.DoneToken, 0, 0, 0)
        Send(w)
        Return True
    End Function

    ' A SQL batch: ALL_HEADERS, then the text in UCS-2.
    Private Sub SqlBatch(message() As Byte)
        Dim start = BitConverter.ToInt32(message, 0)
        Dim sql = Encoding.Unicode.GetString(message, start, message.Length - start)
        Dim w As New TokenWriter
        Dim ex As New Executor(Conn, w, False)
        Try
            ex.RunBatch(TSql.Lex(sql))
            w.EndReply()
        Catch e As Exception
            ReportError(w, e, sql, TokenWriter.DoneToken)
        End Try
        Send(w)
    End Sub

    ' An RPC request: sp_executesql (statement, declarations, named parameters) or a stored
    ' procedure by name. Replies end with RETURNSTATUS, a RETURNVALUE per OUTPUT parameter, DONEPROC.
    Private Sub Rpc(message() As Byte)
        Dim r As New PayloadReader(message, BitConverter.ToInt32(message, 0))
        Dim nameLength = r.U16()
        Dim name As String
        If nameLength = &HFFFF Then
            Dim id = r.U16()
            ' Only procedure id 10 is given a name. The other well-known ids, such as sp_prepare,
            ' sp_execute and sp_prepexec, end in error 2812 below, whereas SQL Server runs them.
            name = If(id = 10, "sp_executesql", "#" & id)
        Else
            name = r.Unicode(nameLength)
        End If
        r.U16()
        Dim args As New List(Of Variable)
        While Not r.AtEnd AndAlso r.Peek() <> &HFF AndAlso r.Peek() <> &HFE
            args.Add(r.Parameter(args.Count))
        End While

        Dim w As New TokenWriter
        Dim ex As New Executor(Conn, w, True)
        Dim text = name
        Try
            If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                text = CStr(args(0).Value)
                For Each a In args.Skip(2)
                    ex.Vars(a.Name) = a
                Next
                ex.RunBatch(TSql.Lex(text))
            ElseIf name.StartsWith("#") Then
                Throw New TSqlException(2812, "Could not find stored procedure '" & name & "'.")
            Else
                ex.CallProcedure(name, args)
            End If
            w.ReturnStatus(ex.ReturnValue)
            For Each a In args.Where(Function(p) p.IsOutput)
                w.ReturnValue(a)
            Next
            w.Done(TokenWriter.DoneProcToken, 0, &HE0, 0)
        Catch e As Exception
            ReportError(w, e, text, TokenWriter.DoneProcToken)
        End Try
        Send(w)
    End Sub

    Private Sub ReportError(w As TokenWriter, e As Exception, sql As String, doneToken As Byte)
        Dim t = SqlServer.ToTSqlException(e)
        Console.Error.WriteLine("error {0}: {1} -- in: {2}", t.Number, t.Message, sql.Replace(vbCr, " ").Replace(vbLf, " "))
        w.ErrorToken(t.Number, t.Message, 16)
        w.Done(doneToken, &H2, 0, 0)
    End Sub

    ' Transaction manager request: 5 begin, 7 commit, 8 rollback (ENVCHANGE 8, 9, 10).
    Private Sub TransactionRequest(message() As Byte)
        Dim start = BitConverter.ToInt32(message, 0)
        Dim kind = BitConverter.ToUInt16(message, start)
        Dim w As New TokenWriter
        Try
            Select Case kind
                Case 5
                    ' BEGIN IMMEDIATE inside an open SQLite transaction fails and is reported as
                    ' an error. SQL Server instead nests the transaction and raises the
                    ' transaction count.
                    Execute("BEGIN IMMEDIATE")
                    InTransaction = True
                    TransactionId += 1
                    w.EnvChangeBytes(8, BitConverter.GetBytes(TransactionId), New Byte() {})
                Case 7
                    EndTransaction("COMMIT")
                    w.EnvChangeBytes(9, New Byte() {}, BitConverter.GetBytes(TransactionId))
                Case 8
                    EndTransaction("ROLLBACK")
                    w.EnvChangeBytes(10, New Byte() {}, BitConverter.GetBytes(TransactionId))
                Case Else
                    ' Other requests, including save points and distributed transaction requests,
                    ' are refused here with error 50000, though SQL Server serves them.
                    Throw New TSqlException(50000, "Unsupported transaction request " & kind & ".")
            End Select
            w.Done(TokenWriter.DoneToken, 0, 0, 0)
        Catch e As Exception
            ReportError(w, e, "transaction request " & kind, TokenWriter.DoneToken)
        End Try
        Send(w)
    End Sub

    Private Sub EndTransaction(sql As String)
        If Not InTransaction Then Return
        InTransaction = False
        Execute(sql)
    End Sub

    Private Sub Execute(sql As String)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class

' The tokens of a reply, written into one buffer that Session.Send cuts into packets.
Friend Class TokenWriter
    Public Const DoneToken As Byte = &HFD, DoneProcToken As Byte = &HFE, DoneInProcToken As Byte = &HFF
    ' Croatian_CI_AS: LCID 0x041A, ignore case/kana/width; the client sends VARCHAR in code page 1250.
    Public Shared ReadOnly Collation() As Byte = {&H1A, &H4, &HD0, 0, 0}
    Private ReadOnly Buf As New MemoryStream
    Private LastDone As Long = -1

    Public Function ToArray() As Byte()
        Return Buf.ToArray()
    End Function

    Public Sub Byte1(b As Byte)
        Buf.WriteByte(b)
    End Sub

    Public Sub Bytes(b() As Byte)
        Buf.Write(b, 0, b.Length)
    End Sub

    Public Sub U16(v As Integer)
        Bytes(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub

    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    ' B_VARCHAR: length in characters as one byte, then UCS-2.
    Public Sub BVarChar(s As String)
        Byte1(CByte(s.Length))
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' Tokens whose body is preceded by its length (USHORT).
    Private Sub Sized(token As Byte, body As Action(Of TokenWriter))
        Dim inner As New TokenWriter
        body(inner)
        Dim b = inner.ToArray()
        Byte1(token)
        U16(b.Length)
        Bytes(b)
    End Sub

    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Sized(&HE3, Sub(t)
                        t.Byte1(type)
                        t.BVarChar(newValue)
                        t.BVarChar(oldValue)
                    End Sub)
    End Sub

    Public Sub EnvChangeBytes(type As Byte, newValue() As Byte, oldValue() As Byte)
        Sized(&HE3, Sub(t)
                        t.Byte1(type)
                        t.Byte1(CByte(newValue.Length)) : t.Bytes(newValue)
                        t.Byte1(CByte(oldValue.Length)) : t.Bytes(oldValue)
                    End Sub)
    End Sub

    Public Sub LoginAck()
        Sized(&HAD, Sub(t)
                        t.Byte1(1)
                        t.Bytes({&H74, 0, 0, 4})
                        t.BVarChar("Microsoft SQL Server")
                        t.Bytes({11, 0, 12, 56})
                    End Sub)
    End Sub

    Public Sub ErrorToken(number As Integer, message As String, severity As Byte)
        Sized(&HAA, Sub(t)
                        t.I32(number)
                        t.Byte1(1)
                        t.Byte1(severity)
                        t.U16(message.Length) : t.Bytes(Encoding.Unicode.GetBytes(message))
                        t.BVarChar("DOMINO")
                        t.BVarChar("")
                        ' The line number is always 1, where SQL Server reports the line of the
                        ' batch that failed.
                        t.I32(1)
                    End Sub)
    End Sub

    ' DONE, DONEPROC or DONEINPROC; status 0x01 more, 0x02 error, 0x10 count, 0x20 attention.
    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        If token <> DoneProcToken Then LastDone = Buf.Position
        Byte1(token)
        U16(status)
        U16(curCmd)
        I64(count)
    End Sub

    ' The last DONE of a batch reply must not say more follows.
    Public Sub EndReply()
        If LastDone < 0 Then
            Done(DoneToken, 0, 0, 0)
        Else
            Dim b = Buf.GetBuffer()
            b(CInt(LastDone) + 1) = CByte(b(CInt(LastDone) + 1) And &HFE)
        End If
    End Sub

    Public Sub ColMetadata(names() As String, types() As ColType)
        Byte1(&H81)
        U16(names.Length)
        For i = 0 To names.Length - 1
            ' Every column is sent with user type 0 and flags 1 (nullable only), whatever its
            ' definition. SQL Server sets nullability, identity and updatability per column.
            I32(0)
            U16(1)
            types(i).WriteTypeInfo(Me)
            BVarChar(names(i))
        Next
    End Sub

    Public Sub Row(types() As ColType, values() As Object)
        Byte1(&HD1)
        For i = 0 To types.Length - 1
            types(i).WriteValue(Me, values(i))
        Next
    End Sub

    Public Sub ReturnStatus(value As Integer)
        Byte1(&H79)
        I32(value)
    End Sub

    ' An OUTPUT parameter's value, with the client's own TYPE_INFO echoed.
    Public Sub ReturnValue(p As Variable)
        Byte1(&HAC)
        U16(p.Ordinal)
        BVarChar(p.Name)
        Byte1(1)
        I32(0)
        U16(1)
        Bytes(p.TypeInfo)
        p.WireType.WriteValue(Me, p.WireType.ToClr(p.Value))
    End Sub
End Class

' Reads an RPC request's parameters.
Friend Class PayloadReader
    Private ReadOnly B() As Byte
    Private Pos As Integer
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1250)

    Public Sub New(b() As Byte, start As Integer)
        Me.B = b
        Pos = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= B.Length
        End Get
    End Property

    Public Function Peek() As Byte
        Return B(Pos)
    End Function

    Public Function U8() As Byte
        Pos += 1
        Return B(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(B, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(B, Pos - 4)
    End Function

    Public Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(B, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Unicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(Take(chars * 2))
    End Function

    ' Name, status (0x01 = OUTPUT), TYPE_INFO and value of one parameter.
    Public Function Parameter(ordinal As Integer) As Variable
        Dim p As New Variable With {.Ordinal = ordinal}
        p.Name = Unicode(U8())
        p.IsOutput = (U8() And &H1) <> 0
        Dim start = Pos
        Dim wire = U8()
        Dim t As New ColType
        Dim maxLength = 0
        Select Case wire
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                maxLength = U8()
                t.Kind = If(wire = &H26, If(maxLength = 8, ColKind.BigInt, If(maxLength = 4, ColKind.Int, If(maxLength = 2, ColKind.SmallInt, ColKind.TinyInt))),
                         If(wire = &H68, ColKind.Bit, If(wire = &H6D, ColKind.Float, If(wire = &H6E, ColKind.Money, If(wire = &H6F, ColKind.DateTime, ColKind.Guid)))))
            Case &H6A, &H6C
                maxLength = U8()
                t.Kind = ColKind.Dec
                t.Precision = U8()
                t.Scale = U8()
            Case &HA7, &HAF, &HE7, &HEF
                maxLength = U16()
                Take(5)
                t.Kind = ColKind.Text
                t.Ansi = wire = &HA7 OrElse wire = &HAF
                t.Length = If(maxLength = &HFFFF, -1, If(t.Ansi, maxLength, maxLength \ 2))
            Case &HA5, &HAD
                maxLength = U16()
                t.Kind = ColKind.Binary
                t.Length = If(maxLength = &HFFFF, -1, maxLength)
            Case &H23, &H63, &H22
                I32()
                If wire <> &H22 Then Take(5)
                t.Kind = If(wire = &H22, ColKind.Binary, ColKind.Text)
                t.Ansi = wire = &H23
                t.Length = -1
            Case Else
                ' DATE, TIME, DATETIME2, DATETIMEOFFSET, XML and table-valued parameters all end
                ' here, though SQL Server accepts them.
                Throw New TSqlException(50000, "Parameter " & p.Name & " has a type the stand-in does not read (0x" & wire.ToString("X2") & ").")
        End Select
        p.TypeInfo = New Byte(Pos - start - 1) {}
        Array.Copy(B, start, p.TypeInfo, 0, p.TypeInfo.Length)
        p.WireType = t
        p.SqlType = t.SqlName()

        Dim raw() As Byte = Nothing
        Select Case wire
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                If maxLength = &HFFFF Then
                    raw = ReadPlp()
                Else
                    Dim n = U16()
                    If n <> &HFFFF Then raw = Take(n)
                End If
            Case &H23, &H63, &H22
                Dim n = I32()
                If n <> -1 Then raw = Take(n)
            Case Else
                Dim n = U8()
                If n > 0 Then raw = Take(n)
        End Select
        p.Value = If(raw Is Nothing, DBNull.Value, Decode(wire, t, raw))
        Return p
    End Function

    Private Function ReadPlp() As Byte()
        Dim total = BitConverter.ToUInt64(Take(8), 0)
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim all As New MemoryStream
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            all.Write(Take(n), 0, n)
        Loop
        Return all.ToArray()
    End Function

    Private Shared Function Decode(wire As Byte, t As ColType, raw() As Byte) As Object
        Select Case t.Kind
            Case ColKind.TinyInt : Return raw(0)
            Case ColKind.SmallInt : Return BitConverter.ToInt16(raw, 0)
            Case ColKind.Int : Return BitConverter.ToInt32(raw, 0)
            Case ColKind.BigInt : Return BitConverter.ToInt64(raw, 0)
            Case ColKind.Bit : Return raw(0) <> 0
            Case ColKind.Float : Return If(raw.Length = 4, CDbl(BitConverter.ToSingle(raw, 0)), BitConverter.ToDouble(raw, 0))
            Case ColKind.Money
                If raw.Length = 4 Then Return BitConverter.ToInt32(raw, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(raw, 0)) << 32) Or BitConverter.ToUInt32(raw, 4)) / 10000D
            Case ColKind.DateTime
                If raw.Length = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(raw, 0)).AddMinutes(BitConverter.ToUInt16(raw, 2))
                Return ColType.FromTds(BitConverter.ToInt32(raw, 0), BitConverter.ToUInt32(raw, 4))
            Case ColKind.Guid : Return New Guid(raw)
            Case ColKind.Dec
                Dim m(3) As Integer
                For i = 0 To (raw.Length - 1) \ 4 - 1
                    m(i) = BitConverter.ToInt32(raw, 1 + i * 4)
                Next
                ' A value needing more than 96 bits of mantissa fails here, though SQL Server's
                ' NUMERIC holds up to 38 digits.
                If m(3) <> 0 Then Throw New TSqlException(8115, "Arithmetic overflow error converting numeric to data type numeric.")
                Return New Decimal(m(0), m(1), m(2), raw(0) = 0, t.Scale)
            Case ColKind.Text : Return If(t.Ansi, Ansi.GetString(raw), Encoding.Unicode.GetString(raw))
            Case Else : Return raw
        End Select
    End Function
End Class

Friend Enum ColKind
    Int
    BigInt
    SmallInt
    TinyInt
    Bit
    Dec
    Money
    Float
    DateTime
    Guid
    Text
    Binary
End Enum

' A SQL Server type as it goes over the wire: for result columns (from the declared SQL type, a
' CONVERT in the statement, or the values) and for parameters (from the client's TYPE_INFO).
Friend Class ColType
    Public Kind As ColKind = ColKind.Text
    Public Precision As Byte = 18
    Public Scale As Byte
    Public Length As Integer = 4000     ' characters or bytes; -1 = (max)
    Public Ansi As Boolean              ' VARCHAR in code page 1250 (parameters only)
    Private Shared ReadOnly AnsiEncoding As Encoding = Encoding.GetEncoding(1250)
    Private Shared ReadOnly Base As New Date(1900, 1, 1)

    ' "int", "varchar(50)", "REAL decimal(12,2)" (the stand-in's own column declaration), ...
    Public Shared Function Parse(sqlType As String) As ColType
        Dim t As New ColType
        Dim s = sqlType.Trim().ToLowerInvariant()
        Dim args As String() = {}
        Dim open = s.IndexOf("("c)
        If open >= 0 Then
            args = s.Substring(open + 1).TrimEnd(")"c).Split(","c).Select(Function(a) a.Trim()).ToArray()
            s = s.Substring(0, open).Trim()
        End If
        s = s.Split(" "c).Last()
        Select Case s
            Case "int", "integer" : t.Kind = ColKind.Int
            Case "bigint" : t.Kind = ColKind.BigInt
            Case "smallint" : t.Kind = ColKind.SmallInt
            Case "tinyint" : t.Kind = ColKind.TinyInt
            Case "bit" : t.Kind = ColKind.Bit
            Case "decimal", "numeric"
                t.Kind = ColKind.Dec
                If args.Length > 0 Then t.Precision = CByte(args(0))
                If args.Length > 1 Then t.Scale = CByte(args(1))
            ' SMALLMONEY columns go out as 8-byte MONEY, whereas SQL Server sends SMALLMONEY in 4
            ' bytes.
            Case "money", "smallmoney" : t.Kind = ColKind.Money
            ' REAL columns go out as 8-byte FLOAT, unlike SQL Server, which sends REAL as a 4-byte
            ' float.
            Case "float", "real", "double" : t.Kind = ColKind.Float
            ' DATE, SMALLDATETIME and DATETIME2 columns are all sent as DATETIME, with its
            ' 1/300-second steps, instead of as their own wire types.
            Case "datetime", "smalldatetime", "date", "datetime2" : t.Kind = ColKind.DateTime
            Case "uniqueidentifier" : t.Kind = ColKind.Guid
            ' Every binary column is described as varbinary(max), whatever length it declares.
            Case "image", "varbinary", "binary", "blob" : t.Kind = ColKind.Binary : t.Length = -1
            Case "text", "ntext" : t.Length = -1
            Case Else
                If args.Length > 0 Then t.Length = If(args(0) = "max", -1, CInt(args(0)))
        End Select
        Return t
    End Function

    ' The type of an expression column with no declared type and no CONVERT: from its values.
    Public Shared Function Infer(rows As List(Of Object()), column As Integer) As ColType
        Dim t As New ColType
        Dim values = rows.Select(Function(r) r(column)).Where(Function(x) x IsNot Nothing AndAlso Not TypeOf x Is DBNull).ToList()
        If values.Count = 0 Then Return t
        Dim v = values(0)
        If TypeOf v Is Long OrElse TypeOf v Is Integer Then
            t.Kind = If(values.All(Function(x) Convert.ToInt64(x) >= Integer.MinValue AndAlso Convert.ToInt64(x) <= Integer.MaxValue), ColKind.Int, ColKind.BigInt)
        ElseIf TypeOf v Is Double Then
            t.Kind = ColKind.Float
        ElseIf TypeOf v Is Decimal Then
            t.Kind = ColKind.Dec : t.Precision = 28 : t.Scale = 8
        ElseIf TypeOf v Is Boolean Then
            t.Kind = ColKind.Bit
        ElseIf TypeOf v Is Date Then
            t.Kind = ColKind.DateTime
        ElseIf TypeOf v Is Guid Then
            t.Kind = ColKind.Guid
        ElseIf TypeOf v Is Byte() Then
            t.Kind = ColKind.Binary : t.Length = -1
        End If
        Return t
    End Function

    Public Function SqlName() As String
        Select Case Kind
            Case ColKind.Int : Return "int"
            Case ColKind.BigInt : Return "bigint"
            Case ColKind.SmallInt : Return "smallint"
            Case ColKind.TinyInt : Return "tinyint"
            Case ColKind.Bit : Return "bit"
            Case ColKind.Dec : Return "decimal(" & Precision & "," & Scale & ")"
            Case ColKind.Money : Return "money"
            Case ColKind.Float : Return "float"
            Case ColKind.DateTime : Return "datetime"
            Case ColKind.Guid : Return "uniqueidentifier"
            Case ColKind.Binary : Return "varbinary(max)"
            Case Else : Return If(Ansi, "varchar(", "nvarchar(") & If(Length < 0, "max", CStr(Length)) & ")"
        End Select
    End Function

    ' Any value (from SQLite, a parameter or a variable) as the .NET value of this type.
    Public Function ToClr(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim inv = CultureInfo.InvariantCulture
        Select Case Kind
            Case ColKind.Int : Return Convert.ToInt32(Number(v), inv)
            Case ColKind.BigInt : Return Convert.ToInt64(Number(v), inv)
            Case ColKind.SmallInt : Return Convert.ToInt16(Number(v), inv)
            Case ColKind.TinyInt : Return Convert.ToByte(Number(v), inv)
            Case ColKind.Bit : Return Convert.ToDecimal(Number(v), inv) <> 0
            Case ColKind.Dec : Return Math.Round(Convert.ToDecimal(Number(v), inv), Scale, MidpointRounding.AwayFromZero)
            Case ColKind.Money : Return Math.Round(Convert.ToDecimal(Number(v), inv), 4, MidpointRounding.AwayFromZero)
            Case ColKind.Float : Return Convert.ToDouble(Number(v), inv)
            Case ColKind.DateTime
                If TypeOf v Is Date Then Return v
                Return ParseDate(Convert.ToString(v, inv))
            Case ColKind.Guid
                If TypeOf v Is Guid Then Return v
                If TypeOf v Is Byte() Then Return New Guid(DirectCast(v, Byte()))
                Return New Guid(Convert.ToString(v, inv))
            Case ColKind.Binary
                If TypeOf v Is Byte() Then Return v
                Return Encoding.UTF8.GetBytes(Convert.ToString(v, inv))
            Case Else
                If TypeOf v Is Date Then Return FormatDate(DirectCast(v, Date))
                If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
                If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), "1", "0")
                If TypeOf v Is Double Then Return DirectCast(v, Double).ToString("R", inv)
                Return Convert.ToString(v, inv)
        End Select
    End Function

    Private Shared Function Number(v As Object) As Object
        If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), 1, 0)
        If TypeOf v Is String Then Return Decimal.Parse(DirectCast(v, String), NumberStyles.Float, CultureInfo.InvariantCulture)
        Return v
    End Function

    ' SQLite keeps dates as text in this form.
    Public Shared Function FormatDate(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    Public Shared Function ParseDate(s As String) As Date
        Return Date.Parse(s, CultureInfo.InvariantCulture, DateTimeStyles.None)
    End Function

    ' DATETIME on the wire: days since 1900-01-01 and 1/300 seconds since midnight.
    Public Shared Function FromTds(days As Integer, ticks As UInteger) As Date
        Return Base.AddDays(days).AddMilliseconds(Math.Round(ticks * 10.0R / 3.0R))
    End Function

    Public Shared Sub ToTds(d As Date, ByRef days As Integer, ByRef ticks As UInteger)
        Dim t = CLng(Math.Round((d - d.Date).TotalMilliseconds * 0.3R))
        days = CInt((d.Date - Base).TotalDays)
        If t >= 25920000 Then t = 0 : days += 1
        ticks = CUInt(t)
    End Sub

    ' DECIMALN value length by precision.
    Private Function DecimalLength() As Byte
        Return If(Precision <= 9, CByte(5), If(Precision <= 19, CByte(9), If(Precision <= 28, CByte(13), CByte(17))))
    End Function

    Private ReadOnly Property IsPlp As Boolean
        Get
            Return Length < 0 OrElse Length > If(Ansi, 8000, 4000)
        End Get
    End Property

    Public Sub WriteTypeInfo(w As TokenWriter)
        Select Case Kind
            Case ColKind.Int, ColKind.BigInt, ColKind.SmallInt, ColKind.TinyInt
                w.Byte1(&H26) : w.Byte1(CByte(FixedSize()))
            Case ColKind.Bit : w.Byte1(&H68) : w.Byte1(1)
            Case ColKind.Dec : w.Byte1(&H6A) : w.Byte1(DecimalLength()) : w.Byte1(Precision) : w.Byte1(Scale)
            Case ColKind.Money : w.Byte1(&H6E) : w.Byte1(8)
            Case ColKind.Float : w.Byte1(&H6D) : w.Byte1(8)
            Case ColKind.DateTime : w.Byte1(&H6F) : w.Byte1(8)
            Case ColKind.Guid : w.Byte1(&H24) : w.Byte1(16)
            Case ColKind.Binary : w.Byte1(&HA5) : w.U16(&HFFFF)
            Case Else
                ' Every text column, CHAR, VARCHAR and TEXT included, goes out as NVARCHAR with
                ' the one fixed collation. A length that is not max is always stated as 8000
                ' bytes, where SQL Server states the declared length.
                w.Byte1(&HE7)
                w.U16(If(IsPlp, &HFFFF, 8000))
                w.Bytes(TokenWriter.Collation)
        End Select
    End Sub

    Private Function FixedSize() As Integer
        Select Case Kind
            Case ColKind.BigInt : Return 8
            Case ColKind.SmallInt : Return 2
            Case ColKind.TinyInt : Return 1
            Case Else : Return 4
        End Select
    End Function

    ' Writes a value already converted by ToClr (or DBNull).
    Public Sub WriteValue(w As TokenWriter, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case Kind
            Case ColKind.Text, ColKind.Binary
                Dim data() As Byte = Nothing
                If Not isNull Then data = If(Kind = ColKind.Binary, DirectCast(v, Byte()), If(Ansi, AnsiEncoding, Encoding.Unicode).GetBytes(CStr(v)))
                If IsPlp Then
                    If isNull Then w.I64(-1) : Return
                    w.I64(data.Length)
                    If data.Length > 0 Then w.I32(data.Length) : w.Bytes(data)
                    w.I32(0)
                Else
                    If isNull Then w.U16(&HFFFF) : Return
                    w.U16(data.Length) : w.Bytes(data)
                End If
                Return
        End Select
        If isNull Then w.Byte1(0) : Return
        Select Case Kind
            Case ColKind.Int, ColKind.BigInt, ColKind.SmallInt, ColKind.TinyInt
                Dim n = Convert.ToInt64(v)
                w.Byte1(CByte(FixedSize()))
                w.Bytes(BitConverter.GetBytes(n).Take(FixedSize()).ToArray())
            Case ColKind.Bit : w.Byte1(1) : w.Byte1(If(CBool(v), CByte(1), CByte(0)))
            Case ColKind.Float : w.Byte1(8) : w.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case ColKind.Money
                Dim scaled = CLng(Decimal.Round(CDec(v) * 10000D))
                w.Byte1(8) : w.I32(CInt(scaled >> 32)) : w.I32(CInt(scaled And &HFFFFFFFFL))
            Case ColKind.DateTime
                Dim days As Integer, ticks As UInteger
                ToTds(CDate(v), days, ticks)
                w.Byte1(8) : w.I32(days) : w.Bytes(BitConverter.GetBytes(ticks))
            Case ColKind.Guid : w.Byte1(16) : w.Bytes(DirectCast(v, Guid).ToByteArray())
            Case ColKind.Dec
                Dim d = Decimal.Truncate(Math.Round(CDec(v), Scale, MidpointRounding.AwayFromZero) * CDec(Math.Pow(10, Scale)))
                Dim bits = Decimal.GetBits(d)
                Dim length = DecimalLength()
                w.Byte1(length)
                w.Byte1(If(d < 0, CByte(0), CByte(1)))
                For i = 0 To (length - 1) \ 4 - 1
                    w.I32(If(i < 3, bits(i), 0))
                Next
        End Select
    End Sub
End Class
