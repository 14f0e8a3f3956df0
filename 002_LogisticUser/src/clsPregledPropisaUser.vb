' Pass-through for Propis records and their content. Listing by filter and type ids, saving,
' opening and deleting each go to a new Data.clsPregledPropisaData with their arguments unchanged.
' PropisDATA is handed over as bytes, and OtvoriPropis returns the bytes kept for a PropisID.
Imports Logistic.General
Public Class clsPregledPropisaUser
    Public Function DajGrupePropisa() As General.DSGrupePregled.GrupeDataTable
        Dim DbPP As New Data.clsPregledPropisaData
        Return DbPP.DajGrupePropisa()
    End Function

    Public Function UcitajPropise(ByVal Filter As String, ByVal VrstaPropisaID As ArrayList) As DSPropisi.PropisiDataTable
        Dim DbPP As New Data.clsPregledPropisaData
        Return DbPP.UcitajPropise(Filter, VrstaPropisaID)
    End Function

    Public Sub SnimiPropis(ByVal PropisID As String, ByVal Naziv As String, ByVal VrstaPropisaID As Integer, ByVal PropisDATA() As Byte, ByVal TipPropisa As Integer)
        Dim DbPP As New Data.clsPregledPropisaData
        DbPP.SnimiPropis(PropisID, Naziv, VrstaPropisaID, PropisDATA, TipPropisa)
    End Sub

    Public Function OtvoriPropis(ByVal PropisID As String) As Byte()
        Dim DbPP As New Data.clsPregledPropisaData
        Return DbPP.OtvoriPropis(PropisID)
    End Function

    Public Sub ObrisiPropis(ByVal PropisID As String)
        Dim DbPP As New Data.clsPregledPropisaData
        DbPP.ObrisiPropis(PropisID)
    End Sub
End Class
