''' <summary>
''' Names two formats, Xls as 0 and Txt as 1, visible only inside this assembly.
''' </summary>
Friend Enum NorvotixDataTypeEnum
    Xls
    Txt
End Enum
