''' <summary>
''' Converts a field value to Decimal, mapping DBNull and a lone comma to 0 and time values to hours
''' with two-digit minutes after a comma.
''' </summary>
Public Class BugResolver
  Public Shared Function GetDecimalValue(value As Object) As Decimal
    Try
      If IsDBNull(value) Then
        Return 0
      ElseIf TypeOf value Is DateTime Then
        ' Hours and minutes join with a comma, so 8:30 gives 8,30 and 8:05 gives 8,05.
        Return Decimal.Parse(CType(value, DateTime).Hour.ToString.Trim + "," + CType(value, DateTime).Minute.ToString("00"))
      ElseIf TypeOf value Is String Then
        If CStr(value).Trim = "," Then
          Return 0
        ElseIf CStr(value).IndexOf("30.12.1899") > -1 Then
          ' Strings holding 30.12.1899 are read as dates, so only their time of day counts.
          Return Decimal.Parse(CDate(value).Hour.ToString.Trim & "," & CDate(value).Minute.ToString("00"))
        Else
          ' Decimal.Parse uses the current culture, so the comma forms give a fraction only where
          ' comma is the decimal separator.
          Return Decimal.Parse(CStr(value))
        End If
      Else
        Return CDec(value)
      End If
    Catch ex As Exception
      MsgBox("Greška " & ex.Message & " " & ex.StackTrace & vbCrLf & "vrijednost: " & value.ToString, MsgBoxStyle.OkOnly, "Greška")
      ' Any failure shows a message and returns -1.
      Return -1
    End Try

  End Function
End Class
