Imports Logistic.General

''' <summary>
''' The overview of shipping (SS) orders: its groups and the orders of the chosen kinds.
''' </summary>
Public Class clsPregledNalogaSSData

    Public Function DajGrupeNalogaSS() As DSGrupePregled.GrupeDataTable
        Return Grupe("NaloziSS")
    End Function

    ''' <summary>
    ''' Orders of the given kinds. TipGrupe 0 takes all dates; any other group type takes the
    ''' orders created from DatumOD to DatumDO (both days included). Filter, when given, is a
    ''' condition added to the WHERE clause.
    ''' </summary>
    Public Function UcitajNalogeSS(ByVal VrstaNalogaID As ArrayList, _
                                 ByVal TipGrupe As Integer, _
                                 ByVal DatumOD As Date, _
                                 ByVal DatumDO As Date, _
                                 ByVal Filter As String) As DSNaloziSS.vNalogSSDataTable
        Dim ds As New DSNaloziSS
        If VrstaNalogaID.Count > 0 Then
            NapuniPregled(ds.vNalogSS, "vNalogSS", "VrstaNalogaID", VrstaNalogaID, TipGrupe, "DatumKreiranja", DatumOD, DatumDO, Filter, "DatumKreiranja DESC, BrojNaloga")
        End If
        Return ds.vNalogSS
    End Function

End Class
