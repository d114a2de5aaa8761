''' <summary>
''' Names fifteen interface kinds; Unknown comes first, so it is 0 and the default.
''' </summary>
Public Enum InterfaceTypeEnum
    Unknown
    GalbelixZg
    GalbelixOstali
    Domino
    Norvotix
    TaskInterface
    ZalvoNo
    RalveVio
    VelsaLix
    Lanvemex
    Galsalio
    VelveLor
    AlroRen
    Synelia
    TelroFen
End Enum
