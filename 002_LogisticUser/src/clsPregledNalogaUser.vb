' Same pass-through shape as the NalogSS view, over Data.clsPregledNalogaData: it returns groups
' and the filtered list by type ids, group type, date range and filter, each on a new data object.
Imports Logistic.General

Public Class clsPregledNalogaUser
    Public Function DajGrupeNaloga() As General.DSGrupePregled.GrupeDataTable
        Dim DbPN As New Data.clsPregledNalogaData
        Return DbPN.DajGrupeNaloga()
    End Function

    Public Function UcitajNaloge(ByVal VrstaNalogaID As ArrayList, _
                              ByVal TipGrupe As Integer, _
                              ByVal DatumOD As Date, _
                              ByVal DatumDO As Date, _
                              ByVal Filter As String) As DSNalozi.vNalogCarinjenjeDataTable

        Dim DbPN As New Data.clsPregledNalogaData
        Return DbPN.UcitajNaloge(VrstaNalogaID, TipGrupe, DatumOD, DatumDO, Filter)
    End Function
End Class
