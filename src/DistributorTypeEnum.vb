' Names four distributor kinds; the default value 0 is IndependentDistributor, not Unknown.
Imports DominoConverter.VZAdminWin

Public Enum DistributorTypeEnum
    IndependentDistributor
    Obrt
    RPO
    Unknown
End Enum
