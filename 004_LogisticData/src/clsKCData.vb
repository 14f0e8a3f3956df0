''' <summary>
''' Delivery of declarations that came from KC. A declaration is from KC when its KCDatum is set;
''' KCStatus then says whether it was delivered (1) or not (0).
''' </summary>
Public Class clsKCData

    ''' <summary>True when the declaration is saved and has a KCDatum.</summary>
    Public Function ProveriDeklaracijuZaKC(ByVal brojDokumenta As String) As Boolean
        Return CInt(Vrednost("SELECT COUNT(*) FROM dbo.Deklaracija WHERE BrojDokumenta = @BrojDokumenta AND KCDatum IS NOT NULL", "@BrojDokumenta", brojDokumenta)) > 0
    End Function

    Public Sub KCDostavljen(ByVal brojDokumenta As String)
        UpisiKCStatus(brojDokumenta, 1)
    End Sub

    Public Sub KCNijeDostavljen(ByVal brojDokumenta As String)
        UpisiKCStatus(brojDokumenta, 0)
    End Sub

    Private Shared Sub UpisiKCStatus(ByVal brojDokumenta As String, ByVal KCStatus As Integer)
        Izvrsi("UPDATE dbo.Deklaracija SET KCStatus = @KCStatus WHERE BrojDokumenta = @BrojDokumenta", _
               "@KCStatus", KCStatus, "@BrojDokumenta", brojDokumenta)
    End Sub

End Class
