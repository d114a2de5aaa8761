' Names eleven target kinds; an unassigned variable holds 0, which is Nepoznato.
Imports DominoConverter.ConvertAndImportTargetType

Public Enum ConvertAndImportTargetType
    Nepoznato
    KnjigaIra
    KnjigaUra
    GlavnaKnjiga
    Inventura
    Narudzbe
    Racuni
    Kasa
    Artikli
    Partneri
    Place
End Enum
