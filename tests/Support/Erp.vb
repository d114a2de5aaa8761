''' <summary>What the ERP hands over: a fresh copy of the example folder stubs/Domino.</summary>
Public Module Erp
    ''' <summary>Copies stubs/Domino (or one folder of it) to a new temporary folder and returns its path.</summary>
    Public Function HandOver(Optional folder As String = "") As String
        Dim source = Path.Combine(SqlStandIn.RepoRoot, "stubs", "Domino", folder)
        Dim target = Path.Combine(Path.GetTempPath(), "domino-tests", Guid.NewGuid().ToString("N"))
        For Each file In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
            Dim copy = target & file.Substring(source.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            IO.File.Copy(file, copy)
        Next
        Return target
    End Function
End Module
