Imports Logistic.General

''' <summary>
''' The regulations library: each regulation is a file kept as bytes (PropisDATA) with its name, its
''' kind (VrstaPropisaID, the VrstaID of its group in Grupe) and its file type (TipPropisa).
''' </summary>
Public Class clsPregledPropisaData

    Public Function DajGrupePropisa() As DSGrupePregled.GrupeDataTable
        Dim ds As New DSGrupePregled
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT GrupaID, Naziv, NadGrupaID, TipGrupe, VrstaID, Redosled FROM dbo.Grupe " & _
                                      "WHERE Pregled = @Pregled ORDER BY Redosled, GrupaID", cn)
            cmd.Parameters.AddWithValue("@Pregled", "Propisi")
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.Grupe)
        End Using
        Return ds.Grupe
    End Function

    ''' <summary>The regulations of the given kinds (without their bytes) whose name holds Filter.</summary>
    Public Function UcitajPropise(ByVal Filter As String, ByVal VrstaPropisaID As ArrayList) As DSPropisi.PropisiDataTable
        Dim ds As New DSPropisi

        If VrstaPropisaID.Count = 0 Then
            Return ds.Propisi
        End If

        Dim Vrste As New List(Of String)
        For i As Integer = 0 To VrstaPropisaID.Count - 1
            Vrste.Add("@Vrsta" & i)
        Next
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT PropisID, Naziv, VrstaPropisaID, TipPropisa FROM dbo.Propisi " & _
                                      "WHERE VrstaPropisaID IN (" & String.Join(", ", Vrste) & ") AND Naziv LIKE @Filter ORDER BY Naziv", cn)
            For i As Integer = 0 To VrstaPropisaID.Count - 1
                cmd.Parameters.AddWithValue("@Vrsta" & i, VrstaPropisaID(i))
            Next
            cmd.Parameters.AddWithValue("@Filter", "%" & Filter & "%")
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.Propisi)
        End Using
        Return ds.Propisi
    End Function

    ''' <summary>Saves the regulation: a new one under a new PropisID, else it replaces the stored one.</summary>
    Public Sub SnimiPropis(ByVal PropisID As String, ByVal Naziv As String, ByVal VrstaPropisaID As Integer, ByVal PropisDATA() As Byte, ByVal TipPropisa As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.Propisi WHERE PropisID = @PropisID", cn)
            cmd.Parameters.AddWithValue("@PropisID", PropisID)
            If CInt(cmd.ExecuteScalar()) = 0 Then
                cmd = New SqlCommand("INSERT INTO dbo.Propisi (PropisID, Naziv, VrstaPropisaID, TipPropisa, PropisDATA) " & _
                                     "VALUES (@PropisID, @Naziv, @VrstaPropisaID, @TipPropisa, @PropisDATA)", cn)
            Else
                cmd = New SqlCommand("UPDATE dbo.Propisi SET Naziv = @Naziv, VrstaPropisaID = @VrstaPropisaID, TipPropisa = @TipPropisa, " & _
                                     "PropisDATA = @PropisDATA WHERE PropisID = @PropisID", cn)
            End If
            cmd.Parameters.AddWithValue("@PropisID", PropisID)
            cmd.Parameters.AddWithValue("@Naziv", Naziv)
            cmd.Parameters.AddWithValue("@VrstaPropisaID", VrstaPropisaID)
            cmd.Parameters.AddWithValue("@TipPropisa", TipPropisa)
            cmd.Parameters.AddWithValue("@PropisDATA", If(PropisDATA, DBNull.Value))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The regulation's bytes; Nothing when there is no such regulation.</summary>
    Public Function OtvoriPropis(ByVal PropisID As String) As Byte()
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT PropisDATA FROM dbo.Propisi WHERE PropisID = @PropisID", cn)
            cmd.Parameters.AddWithValue("@PropisID", PropisID)
            Dim Rezultat As Object = cmd.ExecuteScalar()
            If Rezultat Is Nothing OrElse Rezultat Is DBNull.Value Then
                Return Nothing
            End If
            Return CType(Rezultat, Byte())
        End Using
    End Function

    Public Sub ObrisiPropis(ByVal PropisID As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("DELETE FROM dbo.Propisi WHERE PropisID = @PropisID", cn)
            cmd.Parameters.AddWithValue("@PropisID", PropisID)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
