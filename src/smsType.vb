''' <summary>
''' Three members numbered 0 to 2; Molba, as 0, is the default value.
''' </summary>
Public Enum smsType
    Molba
    Potvrda
    Odbijenica
End Enum
