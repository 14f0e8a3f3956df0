' Forwards loads and edits of the SifarnikKC register to clsSifarnikKCData, and loads select by
' PIB and postupak together.
Imports Logistic.Data
Imports Logistic.General
Public Class clsSifarnikKCUser
    Public Function UcitajSifarnik(PIB As String, postupak As String) As DSSifarnikKC
        Dim objData As New clsSifarnikKCData
        Return objData.UcitajSifarnik(PIB, postupak)
    End Function

    ''' <summary>
    ''' Despite the RobaKomintent names, inserts and deletes go to the SifarnikKC data methods, one
    ''' row or one RobaID at a time.
    ''' </summary>
    Public Sub InsertRobaKomintent(objNovaStavka As DSSifarnikKC.SifarnikKCRow)
        Dim objData As New clsSifarnikKCData
        objData.InsertSifarnikKC(objNovaStavka)
    End Sub

    Public Sub ObrisiRobaKomintent(RobaID As Integer)
        Dim objData As New clsSifarnikKCData
        objData.ObrisiSifarnikKC(RobaID)
    End Sub

    Public Sub UpdateSifarnikKC(objDSSifarnik As DSSifarnikKC)
        Dim objData As New clsSifarnikKCData
        objData.UpdateSifarnikKC(objDSSifarnik)
    End Sub
End Class
