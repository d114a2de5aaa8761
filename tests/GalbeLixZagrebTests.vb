Imports DominoConverter

''' <summary>The ERP's example files and the SMS gateway stand-in, for the GalbeLix screens.</summary>
Friend Module GalbeLixData
    Friend ReadOnly Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(GalbeLixData).Assembly.Location), "..", "..", "..", ".."))

    ''' <summary>A fresh copy of stubs/Domino/GalbeLix, as the ERP hands the folder over.</summary>
    Friend Function ExampleFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "galbelix_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each f In Directory.GetFiles(Path.Combine(Root, "stubs", "Domino", "GalbeLix"))
            File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
        Return dir
    End Function
End Module

Public Class GalbeLixZagrebTests
End Class
