' Reads, saves and deletes rows of dbo.InterniSifarnik. The whole table loads into a typed data
' set in ISID order. A save inserts or updates depending on ISID, and a delete removes one row by
' ISID.
Imports Logistic.General

''' <summary>
''' The internal code list of goods.
''' </summary>
Public Class clsInterniSifarnikData

    Public Function UcitajInterniSifarnik() As DSInterniSifarnik
        Dim ds As New DSInterniSifarnik
        Napuni(ds.InterniSifarnik, "SELECT * FROM dbo.InterniSifarnik ORDER BY ISID")
        Return ds
    End Function

    ''' <summary>
    ''' ISID 0 inserts a new entry, any other updates that entry.
    ''' </summary>
    Public Sub SnimiInterniSifarnik(TarifnaOznaka As String, Naimenovanje As String, TrgNaziv As String, ISID As Integer, Grupa As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As SqlCommand
            ' The INSERT names no ISID column and takes no @ISID. Any other value, for example 7,
            ' rewrites the four columns of the row with ISID 7. An ISID that matches no row
            ' changes nothing and raises no error.
            If ISID = 0 Then
                cmd = New SqlCommand("INSERT INTO dbo.InterniSifarnik (TarifnaOznaka, Naimenovanje, TrgNaziv, Grupa) " &
                                     "VALUES (@TarifnaOznaka, @Naimenovanje, @TrgNaziv, @Grupa)", cn)
            Else
                cmd = New SqlCommand("UPDATE dbo.InterniSifarnik SET TarifnaOznaka = @TarifnaOznaka, Naimenovanje = @Naimenovanje, " &
                                     "TrgNaziv = @TrgNaziv, Grupa = @Grupa WHERE ISID = @ISID", cn)
                ' @ISID is added only on this branch because only the UPDATE text has that
                ' placeholder.
                cmd.Parameters.AddWithValue("@ISID", ISID)
            End If
            cmd.Parameters.AddWithValue("@TarifnaOznaka", TarifnaOznaka)
            cmd.Parameters.AddWithValue("@Naimenovanje", Naimenovanje)
            cmd.Parameters.AddWithValue("@TrgNaziv", TrgNaziv)
            cmd.Parameters.AddWithValue("@Grupa", Grupa)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub ObrisiInterniSifarnik(ISID As Integer)
        Izvrsi("DELETE FROM dbo.InterniSifarnik WHERE ISID = @ISID", "@ISID", ISID)
    End Sub

End Class
