''' <summary>
''' A status message of electronic filing (NAP) as it is stored in the NAPPoruka table: what
''' the customs system answered for a declaration, with its codes, errors and attachment.
''' </summary>
Public Class EPDStatusnaPoruka

    Public Property Operacija As String

    Public Property MessageID As String

    Public Property TipPoruke As String

    Public Property Rezultat As String

    Public Property SifraPoruke As String

    Public Property Opis As String

    Public Property DatumNAP As Date

    Public Property PackageID As String

    Public Property ScenarioID As String

    Public Property BrojDokumenta As String

    Public Property KorisnikID As String

    Public Property ErrCode As String

    Public Property ErrType As String

    Public Property ErrDescr As String

    Public Property Prilog As String

    Public Property BrojKontrolnik As String

    Public Property LG As String

End Class
