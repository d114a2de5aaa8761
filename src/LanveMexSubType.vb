''' <summary>
''' Values are explicit and non-contiguous, 1 and 7 to 10; no member equals the default 0.
''' </summary>
Public Enum LanveMexSubType
    LanveMex = 1
    CetiriKotaca = 7
    CentarNekretnina = 8
    KupiProdaj = 9
    Educentar = 10

End Enum
