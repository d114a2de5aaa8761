''' <summary>
''' Two field-only data holders: a worker record whose constructor sets both name fields to empty
''' strings, and a record with no such defaults.
''' </summary>
Public Class GalsalioRadnik
    Public Radnik_Cid As Integer, Koeficijent_Sata As Decimal
    Public Ime, Prezime As String
    Public Sub New()
        Ime = ""
        Prezime = ""
    End Sub
End Class
Public Class GalsalioNaknada
    Public Naknada_Cid As Integer
    Public Koeficijent_Dohotka As Decimal
    Public Naknada_Naziv As String
    Public Naknada_Sifra As String
    Public BrutoNeto As String

    Public Oznaka_Mjeseca As String
    ''' <summary>
    ''' Unlike GalsalioRadnik, this constructor leaves every string field as Nothing until a caller
    ''' assigns it.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
