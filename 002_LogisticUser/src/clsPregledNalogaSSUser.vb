' Passes the group list and the filtered NalogSS list to a new Data.clsPregledNalogaSSData on each
' call, with the type ids, group type, date range and filter unchanged.
Imports Logistic.General

Public Class clsPregledNalogaSSUser

    Public Function DajGrupeNalogaSS() As General.DSGrupePregled.GrupeDataTable
        Dim DbPN As New Data.clsPregledNalogaSSData
        Return DbPN.DajGrupeNalogaSS()
    End Function

    Public Function UcitajNalogeSS(ByVal VrstaNalogaID As ArrayList, _
                              ByVal TipGrupe As Integer, _
                              ByVal DatumOD As Date, _
                              ByVal DatumDO As Date, _
                              ByVal Filter As String) As DSNaloziSS.vNalogSSDataTable

        Dim DbPN As New Data.clsPregledNalogaSSData
        Return DbPN.UcitajNalogeSS(VrstaNalogaID, TipGrupe, DatumOD, DatumDO, Filter)
    End Function
End Class
