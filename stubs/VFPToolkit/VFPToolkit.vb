' Stands in for the VFPToolkit library: only the members DominoConverter calls, written from those calls.
Namespace VFPToolkit.VFPToolkit

    Public Class strings
        ''' <summary>The whole text of a file.</summary>
        Public Shared Function FileToStr(ByVal cFileName As String) As String
            Return File.ReadAllText(cFileName)
        End Function

        ''' <summary>Writes the text to the file, replacing what was there.</summary>
        Public Shared Function StrToFile(ByVal cExpression As String, ByVal cFileName As String) As Integer
            File.WriteAllText(cFileName, cExpression)
            Return cExpression.Length
        End Function
    End Class

    Public Class files
        Private Shared Function LastSeparator(ByVal cFileName As String) As Integer
            Return cFileName.LastIndexOfAny(New Char() {"\"c, "/"c})
        End Function

        ''' <summary>The folder part of a path, without the trailing separator; "" when there is none.</summary>
        Public Shared Function JustPath(ByVal cFileName As String) As String
            Dim position As Integer = LastSeparator(cFileName)
            If position < 0 Then Return ""
            Return cFileName.Substring(0, position)
        End Function

        ''' <summary>The file name with its extension.</summary>
        Public Shared Function JustFName(ByVal cFileName As String) As String
            Return cFileName.Substring(LastSeparator(cFileName) + 1)
        End Function
    End Class

    Public Class dialogs
        ''' <summary>A save dialog; the chosen path, or "" when cancelled.</summary>
        Public Shared Function PutFile(ByVal cCaption As String, ByVal cFileName As String, ByVal cExtensions As String) As String
            Using dialog As New SaveFileDialog()
                dialog.Title = cCaption
                dialog.FileName = cFileName
                dialog.DefaultExt = cExtensions
                dialog.Filter = cExtensions & "|*." & cExtensions
                If dialog.ShowDialog() = DialogResult.OK Then Return dialog.FileName
            End Using
            Return ""
        End Function
    End Class

End Namespace
