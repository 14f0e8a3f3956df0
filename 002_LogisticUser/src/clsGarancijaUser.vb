' Passes guarantee data straight through to clsGarancijeData. Loading returns its dataset, and
' saving and deleting forward their arguments, with no checks or state of its own.
Imports Logistic.General
Imports Logistic.Data

Public Class clsGarancijaUser
    Public Function UcitajGaraciju() As DSGarancije
        Dim GarData As New clsGarancijeData
        Return GarData.UcitajGarancije
    End Function

    Public Sub SnimiGaranciju(objDSGarancija As DSGarancije)
        Dim GarData As New clsGarancijeData
        GarData.SnimiGaranciju(objDSGarancija)
    End Sub

    Public Sub ObrisiGaranciju(GarancijaID As Integer)
        Dim GarData As New clsGarancijeData
        GarData.ObrisiGaranciju(GarancijaID)
    End Sub
End Class
