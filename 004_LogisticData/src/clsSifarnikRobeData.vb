Imports Logistic.General

''' <summary>
''' Goods code lists of clients, one list per PIB.
''' </summary>
Public Class clsSifarnikRobeData

    Private ReadOnly Kolone() As String = {"PIB", "Sifra", "Naziv", "TarifnaOznaka"}

    Public Function UcitajSifarnik(PIB As String) As DSSifarnikRobeKomintent
        Dim ds As New DSSifarnikRobeKomintent
        Napuni(ds.SifarnikRobe, "SELECT RobaID, PIB, Sifra, Naziv, TarifnaOznaka FROM dbo.SifarnikRobe WHERE PIB = @PIB ORDER BY Sifra", "@PIB", PIB)
        Return ds
    End Function

    ''' <summary>Inserts the row and writes the new RobaID back into it.</summary>
    Public Sub InsertRobaKomintent(objNovaStavka As DSSifarnikRobeKomintent.SifarnikRobeRow)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            UbaciRobu(objNovaStavka, "SifarnikRobe", Kolone, cn, Nothing)
        End Using
    End Sub

    Public Sub ObrisiRobaKomintent(RobaID As Integer)
        Izvrsi("DELETE FROM dbo.SifarnikRobe WHERE RobaID = @RobaID", "@RobaID", RobaID)
    End Sub

    ''' <summary>
    ''' Writes the added, changed and deleted rows of the DataSet in one transaction, then accepts
    ''' the changes.
    ''' </summary>
    Public Sub UpdateRobaKomintent(objDSSifarnik As DSSifarnikRobeKomintent)
        SnimiRobu(objDSSifarnik.SifarnikRobe, "SifarnikRobe", Kolone)
        objDSSifarnik.AcceptChanges()
    End Sub

    ''' <summary>True when the client (PIB) already has goods under this code.</summary>
    Public Function ProveriSifruRobe(sifra As String, PIB As String) As Boolean
        Return CInt(Vrednost("SELECT COUNT(*) FROM dbo.SifarnikRobe WHERE Sifra = @Sifra AND PIB = @PIB", "@Sifra", sifra, "@PIB", PIB)) > 0
    End Function

    ''' <summary>True when the client (PIB) already has goods with this code, name and tariff number.</summary>
    Public Function ProveriRobu(sifra As String, naziv As String, tb As String, PIB As String) As Boolean
        Return CInt(Vrednost("SELECT COUNT(*) FROM dbo.SifarnikRobe WHERE Sifra = @Sifra AND Naziv = @Naziv AND TarifnaOznaka = @TarifnaOznaka AND PIB = @PIB", _
                             "@Sifra", sifra, "@Naziv", naziv, "@TarifnaOznaka", tb, "@PIB", PIB)) > 0
    End Function

End Class
