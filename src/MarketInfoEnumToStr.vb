''' <summary>
''' Maps each of the five MarketInfoEnum markets to a fixed two-character code, such as Hrvatska to
''' HR. Any other value returns an empty string.
''' </summary>
Friend Class MarketInfoEnumToStr
    Friend Shared Function ShortCut(Market As MarketInfoEnum) As String
        Select Case Market
            Case MarketInfoEnum.Bosna
                Return "BD"
            Case MarketInfoEnum.Hrvatska
                Return "HR"
            Case MarketInfoEnum.Makedonija
                Return "MK"
            Case MarketInfoEnum.Slovenija
                Return "5Y"
            Case MarketInfoEnum.Srbija
                Return "SR"
            Case Else
                Return ""
        End Select
    End Function
End Class
