''' <summary>
''' Converts database field values that may hold DBNull into plain .NET types. A DBNull field yields
''' a fallback value, a caller-supplied default or Nothing, and any other value goes straight to the
''' matching VB conversion function.
''' </summary>
Public Module NullFunc

  ''' <summary>
  ''' The value -1 means no default was given, so DBNull yields 0 unless another default is passed.
  ''' ToInteger(DBNull.Value, 5) gives 5, while passing -1 explicitly still gives 0.
  ''' </summary>
  Public Function ToInteger(Number As Object, Optional DefaultValue As Integer = -1) As Integer
    If IsDBNull(Number) Then
      If Not DefaultValue = -1 Then
        Return (DefaultValue)
      Else
        Return (0)
      End If
    Else
      Return (CInt(Number))
    End If
  End Function

  Public Function ToIntegerIfNullable(Number As Object, Optional DefaultValue As Integer = -1) As Nullable(Of Integer)
    If IsDBNull(Number) Then
      Return Nothing
    Else
      ' DirectCast only unboxes, so the object must already hold an Integer; a string such as "5"
      ' is not converted here.
      Return (DirectCast(Number, Nullable(Of Integer)))
    End If
  End Function


  Public Function ToString([String] As Object, Optional DefaultValue As String = "") As String
    ' DBNull gives an empty string, whereas Nothing or empty text gives DefaultValue.
    If IsDBNull([String]) Then
      Return ("")
    Else
      If String.IsNullOrEmpty(CStr([String])) Then
        Return DefaultValue
      Else
        Return (CStr([String]))
      End If
    End If
  End Function

  Public Function ToStringRemoveDelimiter([String] As Object) As String
    If IsDBNull([String]) Then
      Return ("")
    Else
      If [String] Is Nothing Then
        Return ""
      End If
      ' Semicolons become commas, so "a;b" gives "a,b" and the text cannot add fields to
      ' semicolon-separated output.
      Return ([String].ToString().Replace(";", ","))
    End If
  End Function

  Public Function ToDecimal(Number As Object) As Decimal
    If IsDBNull(Number) Then
      Return (0)
    Else
      Return CDec(Number)
    End If
  End Function

  Public Function ToBoolean(Variable As Object) As Boolean
    If IsDBNull(Variable) Then
      Return False
    Else
      If Variable = Nothing Then
        Return False
      Else
        Return CBool(Variable)
      End If

    End If
  End Function


  Public Function ToDateTime(Variable As Object, DefaultDateTime As Date) As Date
    If IsDBNull(Variable) Then
      Return DefaultDateTime
    Else
      Return CDate(Variable)
    End If
  End Function

  Public Function ToDateTimeAllowingNothing(Variable As Object) As Date
    If IsDBNull(Variable) Then
      ' DBNull maps to 1 January 1900, not to a date chosen by the caller.
      Return Date.Parse("1900-01-01")
    Else
      Return CDate(Variable)
    End If
  End Function
End Module
