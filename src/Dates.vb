Public Module Dates
  Public Function IntegerToDate(intDate As Integer)
    Dim strDate As String = intDate.ToString
    Dim dtDate As Date

    ' Expects yyyyMMdd digits, rebuilt as dd.MM.yyyy for Date.ParseExact.
    Return Date.ParseExact(strDate.Substring(6, 2) & "." & strDate.Substring(4, 2) & "." & strDate.Substring(0, 4), "dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture)

  End Function
End Module
