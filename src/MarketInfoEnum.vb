''' <summary>
''' Names five markets, visible only inside this assembly; Hrvatska is 0 and the default.
''' </summary>
Friend Enum MarketInfoEnum
    Hrvatska
    Bosna
    Makedonija
    Slovenija
    Srbija
End Enum
