' Stands in for Microsoft SQL Server. It listens for TDS on 127.0.0.1 and serves what Mono's
' System.Data.SqlClient sends for DominoConverter's TableAdapters and commands; each catalog (the
' login's Initial Catalog) is kept in its own SQLite file.
'
' Command line:
'   mono SqlServer.exe <port> <dataFolder> <schema.sql> [<more.sql> ...]
' A catalog that has no file in <dataFolder> yet is created on its first login by running the
' scripts in order (batches split at GO lines). CREATE PROCEDURE batches in the scripts are kept by
' the stand-in and serve every catalog (see Procedures.vb).

Module SqlServer
    Friend DataFolder As String
    Private ReadOnly SetupBatches As New List(Of String)
    Private ReadOnly CatalogLock As New Object

    Sub Main(args() As String)
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: mono SqlServer.exe <port> <dataFolder> <schema.sql> [<more.sql> ...]")
            Environment.Exit(2)
        End If
        Dim port = Integer.Parse(args(0), CultureInfo.InvariantCulture)
        DataFolder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(DataFolder)
        TSql.RegisterFunctions()
        For i = 2 To args.Length - 1
            For Each batch In SplitBatches(File.ReadAllText(args(i)))
                If Not StoredProcedure.TryDefine(TSql.Lex(batch)) Then SetupBatches.Add(batch)
            Next
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:{0}, catalogs in {1}", port, DataFolder)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Session(client)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    ' A script's batches: the text between lines that hold only GO.
    Private Function SplitBatches(script As String) As List(Of String)
        Dim batches As New List(Of String)
        Dim current As New StringBuilder
        For Each line In script.Replace(vbCr, "").Split(ChrW(10))
            If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                If current.ToString().Trim() <> "" Then batches.Add(current.ToString())
                current.Clear()
            Else
                current.AppendLine(line)
            End If
        Next
        If current.ToString().Trim() <> "" Then batches.Add(current.ToString())
        Return batches
    End Function

    ' Opens the catalog's SQLite file, creating it from the scripts when it does not exist yet.
    Friend Function OpenCatalog(name As String) As SqliteConnection
        If name.Length = 0 OrElse name.Any(Function(c) Not (Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "-"c)) Then
            Throw New TSqlException(4060, "Cannot open database """ & name & """ requested by the login. The login failed.")
        End If
        Dim file = Path.Combine(DataFolder, name & ".sqlite")
        SyncLock CatalogLock
            Dim isNew = Not IO.File.Exists(file)
            Dim conn As New SqliteConnection("Data Source=" & file & ";Journal Mode=WAL")
            conn.Open()
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "PRAGMA busy_timeout = 10000"
                cmd.ExecuteNonQuery()
            End Using
            If isNew Then
                Try
                    Dim setup As New Executor(conn, Nothing, False)
                    For Each batch In SetupBatches
                        setup.RunBatch(TSql.Lex(batch))
                    Next
                Catch
                    conn.Dispose()
                    IO.File.Delete(file)
                    Throw
                End Try
                Console.WriteLine("created catalog {0}", name)
            End If
            Return conn
        End SyncLock
    End Function

    ' The SQL Server error number and text for a failure, as the client shows it in SqlException.
    Friend Function ToTSqlException(ex As Exception) As TSqlException
        If TypeOf ex Is TSqlException Then Return DirectCast(ex, TSqlException)
        Dim msg = ex.Message.Replace(vbCr, "").Replace(vbLf, " ").Replace("SQLite error ", "").Trim()
        Dim m = RegularExpressions.Regex.Match(msg, "no such table: (?:\w+\.)?(\S+)")
        If m.Success Then Return New TSqlException(208, "Invalid object name '" & m.Groups(1).Value & "'.")
        m = RegularExpressions.Regex.Match(msg, "no such column: (\S+)")
        If m.Success Then Return New TSqlException(207, "Invalid column name '" & m.Groups(1).Value & "'.")
        m = RegularExpressions.Regex.Match(msg, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If m.Success Then Return New TSqlException(515, "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table '" & m.Groups(1).Value & "'; column does not allow nulls.")
        If msg.Contains("UNIQUE constraint failed") Then Return New TSqlException(2627, "Violation of UNIQUE KEY constraint. " & msg)
        m = RegularExpressions.Regex.Match(msg, "near ""([^""]*)"": syntax error")
        If m.Success Then Return New TSqlException(102, "Incorrect syntax near '" & m.Groups(1).Value & "'.")
        Return New TSqlException(50000, msg)
    End Function
End Module

' A T-SQL error: sent to the client as an ERROR token with this number.
Friend Class TSqlException
    Inherits Exception
    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
