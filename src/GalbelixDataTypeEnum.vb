''' <summary>
''' Names three data formats, Xls, Txt and Xml, visible only inside this assembly.
''' </summary>
Friend Enum GalbelixDataTypeEnum
    Xls
    Txt
    Xml
End Enum
