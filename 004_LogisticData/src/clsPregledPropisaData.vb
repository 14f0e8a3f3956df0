Imports Logistic.General

''' <summary>
''' The regulations library: each regulation is a file kept as bytes (PropisDATA) with its name, its
''' kind (VrstaPropisaID, the VrstaID of its group in Grupe) and its file type (TipPropisa).
''' </summary>
Public Class clsPregledPropisaData

    Public Function DajGrupePropisa() As DSGrupePregled.GrupeDataTable
        Return Grupe("Propisi")
    End Function

    ''' <summary>The regulations of the given kinds (without their bytes) whose name holds Filter.</summary>
    Public Function UcitajPropise(ByVal Filter As String, ByVal VrstaPropisaID As ArrayList) As DSPropisi.PropisiDataTable
        Dim ds As New DSPropisi
        If VrstaPropisaID.Count > 0 Then
            Dim Parametri As New List(Of Object)({"@Filter", "%" & Filter & "%"})
            Napuni(ds.Propisi, "SELECT PropisID, Naziv, VrstaPropisaID, TipPropisa FROM dbo.Propisi " & _
                               "WHERE VrstaPropisaID IN (" & ListaVrsta(VrstaPropisaID, Parametri) & ") AND Naziv LIKE @Filter ORDER BY Naziv", Parametri.ToArray())
        End If
        Return ds.Propisi
    End Function

    ''' <summary>Saves the regulation: a new one under a new PropisID, else it replaces the stored one.</summary>
    Public Sub SnimiPropis(ByVal PropisID As String, ByVal Naziv As String, ByVal VrstaPropisaID As Integer, ByVal PropisDATA() As Byte, ByVal TipPropisa As Integer)
        Dim Upit As String = "UPDATE dbo.Propisi SET Naziv = @Naziv, VrstaPropisaID = @VrstaPropisaID, TipPropisa = @TipPropisa, " & _
                             "PropisDATA = @PropisDATA WHERE PropisID = @PropisID"
        If CInt(Vrednost("SELECT COUNT(*) FROM dbo.Propisi WHERE PropisID = @PropisID", "@PropisID", PropisID)) = 0 Then
            Upit = "INSERT INTO dbo.Propisi (PropisID, Naziv, VrstaPropisaID, TipPropisa, PropisDATA) " & _
                   "VALUES (@PropisID, @Naziv, @VrstaPropisaID, @TipPropisa, @PropisDATA)"
        End If
        Izvrsi(Upit, "@PropisID", PropisID, "@Naziv", Naziv, "@VrstaPropisaID", VrstaPropisaID, "@TipPropisa", TipPropisa, _
               "@PropisDATA", If(PropisDATA, DBNull.Value))
    End Sub

    ''' <summary>The regulation's bytes; Nothing when there is no such regulation.</summary>
    Public Function OtvoriPropis(ByVal PropisID As String) As Byte()
        Return Bajtovi(Vrednost("SELECT PropisDATA FROM dbo.Propisi WHERE PropisID = @PropisID", "@PropisID", PropisID))
    End Function

    Public Sub ObrisiPropis(ByVal PropisID As String)
        Izvrsi("DELETE FROM dbo.Propisi WHERE PropisID = @PropisID", "@PropisID", PropisID)
    End Sub

End Class
