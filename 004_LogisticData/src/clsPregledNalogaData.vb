Imports Logistic.General

''' <summary>
''' The overview of clearance orders: its groups and the orders of the chosen kinds.
''' </summary>
Public Class clsPregledNalogaData

    Public Function DajGrupeNaloga() As DSGrupePregled.GrupeDataTable
        Return Grupe("Nalozi")
    End Function

    ''' <summary>
    ''' Orders of the given kinds. TipGrupe 0 takes all dates; any other group type takes the
    ''' orders dated from DatumOD to DatumDO (both days included). Filter, when given, is a
    ''' condition added to the WHERE clause.
    ''' </summary>
    Public Function UcitajNaloge(ByVal VrstaNalogaID As ArrayList, _
                                 ByVal TipGrupe As Integer, _
                                 ByVal DatumOD As Date, _
                                 ByVal DatumDO As Date, _
                                 ByVal Filter As String) As DSNalozi.vNalogCarinjenjeDataTable
        Dim ds As New DSNalozi
        If VrstaNalogaID.Count > 0 Then
            NapuniPregled(ds.vNalogCarinjenje, "vNalogCarinjenje", "VrstaNalogaID", VrstaNalogaID, TipGrupe, "DatumNaloga", DatumOD, DatumDO, Filter, "DatumNaloga DESC, NalogID")
        End If
        Return ds.vNalogCarinjenje
    End Function

End Class
