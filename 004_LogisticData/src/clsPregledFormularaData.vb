Imports Logistic.General

''' <summary>
''' The forms library: each form is a file kept as bytes (FormularDATA) with the path it was taken
''' from, its name, its kind (VrstaFormularaID, the VrstaID of its group in Grupe) and its file type
''' (TipFormulara).
''' </summary>
Public Class clsPregledFormularaData

    Public Function DajGrupeFormulara() As DSGrupePregled.GrupeDataTable
        Dim ds As New DSGrupePregled
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT GrupaID, Naziv, NadGrupaID, TipGrupe, VrstaID, Redosled FROM dbo.Grupe " & _
                                      "WHERE Pregled = @Pregled ORDER BY Redosled, GrupaID", cn)
            cmd.Parameters.AddWithValue("@Pregled", "Formulari")
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.Grupe)
        End Using
        Return ds.Grupe
    End Function

    ''' <summary>The forms of the given kinds (without their bytes) whose name holds Filter.</summary>
    Public Function UcitajFormulare(ByVal Filter As String, ByVal VrstaFormularaID As ArrayList) As DSFormulari.FormulariDataTable
        Dim ds As New DSFormulari

        If VrstaFormularaID.Count = 0 Then
            Return ds.Formulari
        End If

        Dim Vrste As New List(Of String)
        For i As Integer = 0 To VrstaFormularaID.Count - 1
            Vrste.Add("@Vrsta" & i)
        Next
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT FormularID, Putanja, Naziv, VrstaFormularaID, TipFormulara FROM dbo.Formulari " & _
                                      "WHERE VrstaFormularaID IN (" & String.Join(", ", Vrste) & ") AND Naziv LIKE @Filter ORDER BY Naziv", cn)
            For i As Integer = 0 To VrstaFormularaID.Count - 1
                cmd.Parameters.AddWithValue("@Vrsta" & i, VrstaFormularaID(i))
            Next
            cmd.Parameters.AddWithValue("@Filter", "%" & Filter & "%")
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.Formulari)
        End Using
        Return ds.Formulari
    End Function

    Public Sub SnimNoviFormular(ByVal FormularID As String, ByVal Putanja As String, ByVal Naziv As String, ByVal FormularDATA() As Byte, ByVal VrstaFormularaID As Integer, ByVal TipFormulara As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("INSERT INTO dbo.Formulari (FormularID, Putanja, Naziv, VrstaFormularaID, TipFormulara, FormularDATA) " & _
                                      "VALUES (@FormularID, @Putanja, @Naziv, @VrstaFormularaID, @TipFormulara, @FormularDATA)", cn)
            cmd.Parameters.AddWithValue("@FormularID", FormularID)
            cmd.Parameters.AddWithValue("@Putanja", If(Putanja, DBNull.Value))
            cmd.Parameters.AddWithValue("@Naziv", Naziv)
            cmd.Parameters.AddWithValue("@VrstaFormularaID", VrstaFormularaID)
            cmd.Parameters.AddWithValue("@TipFormulara", TipFormulara)
            cmd.Parameters.AddWithValue("@FormularDATA", If(FormularDATA, DBNull.Value))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The form's bytes; Nothing when there is no such form.</summary>
    Public Function OtvoriFormular(ByVal FormularID As String) As Byte()
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT FormularDATA FROM dbo.Formulari WHERE FormularID = @FormularID", cn)
            cmd.Parameters.AddWithValue("@FormularID", FormularID)
            Dim Rezultat As Object = cmd.ExecuteScalar()
            If Rezultat Is Nothing OrElse Rezultat Is DBNull.Value Then
                Return Nothing
            End If
            Return CType(Rezultat, Byte())
        End Using
    End Function

    Public Sub ObrisiFormular(ByVal FormularID As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("DELETE FROM dbo.Formulari WHERE FormularID = @FormularID", cn)
            cmd.Parameters.AddWithValue("@FormularID", FormularID)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
