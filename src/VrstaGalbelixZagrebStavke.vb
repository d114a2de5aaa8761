''' <summary>
''' Names three kinds; Unknown is last, so the default 0 is RetailEearnBaseEquals.
''' </summary>
Public Enum VrstaGalbelixZagrebStavke
    RetailEearnBaseEquals
    RetailEarnBaseDiffers
    Unknown

End Enum
