Imports Logistic.General

''' <summary>
''' The overview of clearance orders: its groups and the orders of the chosen kinds.
''' </summary>
Public Class clsPregledNalogaData

    Public Function DajGrupeNaloga() As DSGrupePregled.GrupeDataTable
        Dim ds As New DSGrupePregled

        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT GrupaID, Naziv, NadGrupaID, TipGrupe, VrstaID, Redosled FROM dbo.Grupe " & _
                                      "WHERE Pregled = @Pregled ORDER BY Redosled, GrupaID", cn)
            cmd.Parameters.AddWithValue("@Pregled", "Nalozi")
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.Grupe)
        End Using

        Return ds.Grupe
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

        If VrstaNalogaID.Count = 0 Then
            Return ds.vNalogCarinjenje
        End If

        Dim Vrste As New List(Of String)
        For i As Integer = 0 To VrstaNalogaID.Count - 1
            Vrste.Add("@Vrsta" & i)
        Next
        Dim Upit As String = "SELECT * FROM dbo.vNalogCarinjenje WHERE VrstaNalogaID IN (" & String.Join(", ", Vrste) & ")"
        If TipGrupe <> 0 Then
            Upit &= " AND DatumNaloga >= @DatumOD AND DatumNaloga < @DatumDO"
        End If
        If Filter IsNot Nothing AndAlso Filter.Trim() <> "" Then
            Upit &= " AND (" & Filter & ")"
        End If
        Upit &= " ORDER BY DatumNaloga DESC, NalogID"

        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(Upit, cn)
            For i As Integer = 0 To VrstaNalogaID.Count - 1
                cmd.Parameters.AddWithValue("@Vrsta" & i, VrstaNalogaID(i))
            Next
            If TipGrupe <> 0 Then
                cmd.Parameters.AddWithValue("@DatumOD", DatumOD.Date)
                cmd.Parameters.AddWithValue("@DatumDO", DatumDO.Date.AddDays(1))
            End If
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.vNalogCarinjenje)
        End Using

        Return ds.vNalogCarinjenje
    End Function

End Class
