Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) once for the test run, on a free port with its
''' own data folder; each test asks for a new catalog, which the stand-in creates from
''' src/DominoSchema.sql and stubs/SqlServer/procedures.sql on its first login.
''' </summary>
Public Module SqlStandIn
    Private server As Process
    Private port As Integer
    Private counter As Integer

    Public ReadOnly Property RepoRoot As String
        Get
            Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(SqlStandIn).Assembly.Location), "..", "..", "..", ".."))
        End Get
    End Property

    ''' <summary>A connection string to a new, empty catalog named after the prefix.</summary>
    Public Function NewCatalog(prefix As String) As String
        SyncLock GetType(SqlStandIn)
            If server Is Nothing Then Start()
            counter += 1
            Return ConnectionString(prefix & counter.ToString("000"))
        End SyncLock
    End Function

    Public Function ConnectionString(catalog As String) As String
        Return "Data Source=127.0.0.1," & port & ";Initial Catalog=" & catalog & ";Persist Security Info=False;User ID=domino;Password=domino"
    End Function

    ''' <summary>Runs one statement with @p0, @p1, ... bound to the values; returns the first value of a SELECT.</summary>
    Public Function Execute(connection As String, sql As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(connection), cmd As New SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Sub Start()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim data = Path.Combine(Path.GetTempPath(), "domino-sql-" & Process.GetCurrentProcess().Id)
        Dim exe = Path.Combine(RepoRoot, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe")
        Dim args = String.Format("""{0}"" {1} ""{2}"" ""{3}"" ""{4}""", exe, port, data,
                                 Path.Combine(RepoRoot, "src", "DominoSchema.sql"), Path.Combine(RepoRoot, "stubs", "SqlServer", "procedures.sql"))
        server = Process.Start(New ProcessStartInfo("mono", args) With {.UseShellExecute = False})
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            If Not server.HasExited Then server.Kill()
                                                        End Sub
        For attempt = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                    Return
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New InvalidOperationException("The SQL Server stand-in did not start.")
    End Sub
End Module
