' Forwards the internal code list operations to clsInterniSifarnikData without any validation.
' Loading returns its dataset, saving passes the five fields including the ISID key, and deleting
' passes only the ISID.
Imports Logistic.General
Imports Logistic.Data

Public Class clsInterniSifarnikUser
    Public Function UcitajInterniSifarnik() As DSInterniSifarnik
        Dim ISData As New clsInterniSifarnikData
        Return ISData.UcitajInterniSifarnik
    End Function

    Public Sub SnimiInterniSifarnik(TarifnaOznaka As String, Naimenovanje As String, TrgNaziv As String, ISID As Integer, Grupa As String)
        Dim ISData As New clsInterniSifarnikData
        ISData.SnimiInterniSifarnik(TarifnaOznaka, Naimenovanje, TrgNaziv, ISID, Grupa)
    End Sub

    Public Sub ObrisiInterniSifarnik(ISID As Integer)
        Dim ISData As New clsInterniSifarnikData
        ISData.ObrisiInterniSifarnik(ISID)
    End Sub
End Class
