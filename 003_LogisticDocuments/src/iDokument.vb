''' <summary>
''' Contract for document classes: six String properties and a Date, two Integer properties, a
''' TipDokumenta, a Boolean Ucitavanje flag, and Kopiraj, which returns another iDokument.
''' </summary>
Public Interface iDokument
    Property BrojDokumenta As String
    Property BrojOriginalDokumenta As String
    Property Datum As Date
    Property KorisnikID As String
    Property OrgJedID As String
    Property Pozicija As String
    Property Opis As String

    Property VrstaDokumentaID As Integer
    Property TipDokumenta As TipDokumenta
    Property Postupak As Integer
    Property Ucitavanje As Boolean

    Function Kopiraj() As iDokument
End Interface
