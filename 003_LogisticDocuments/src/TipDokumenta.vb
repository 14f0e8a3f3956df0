''' <summary>
''' Two document kinds with values 1 and 2, so the default 0 names neither.
''' </summary>
Public Enum TipDokumenta As Integer
    Lokalni = 1
    Strani = 2
End Enum
