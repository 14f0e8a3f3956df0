Imports Logistic.General

''' <summary>
''' KC goods code lists, one list per PIB and procedure.
''' </summary>
Public Class clsSifarnikKCData

    Private ReadOnly Kolone() As String = {"PIB", "Postupak", "Sifra", "Naziv", "TarifnaOznaka"}

    Public Function UcitajSifarnik(PIB As String, postupak As String) As DSSifarnikKC
        Dim ds As New DSSifarnikKC
        Napuni(ds.SifarnikKC, "SELECT RobaID, PIB, Postupak, Sifra, Naziv, TarifnaOznaka FROM dbo.SifarnikKC WHERE PIB = @PIB AND Postupak = @Postupak ORDER BY Sifra", _
               "@PIB", PIB, "@Postupak", postupak)
        Return ds
    End Function

    ''' <summary>Inserts the row and writes the new RobaID back into it.</summary>
    Public Sub InsertSifarnikKC(objNovaStavka As DSSifarnikKC.SifarnikKCRow)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            UbaciRobu(objNovaStavka, "SifarnikKC", Kolone, cn, Nothing)
        End Using
    End Sub

    Public Sub ObrisiSifarnikKC(RobaID As Integer)
        Izvrsi("DELETE FROM dbo.SifarnikKC WHERE RobaID = @RobaID", "@RobaID", RobaID)
    End Sub

    ''' <summary>
    ''' Writes the added, changed and deleted rows of the DataSet in one transaction, then accepts
    ''' the changes.
    ''' </summary>
    Public Sub UpdateSifarnikKC(objDSSifarnik As DSSifarnikKC)
        SnimiRobu(objDSSifarnik.SifarnikKC, "SifarnikKC", Kolone)
        objDSSifarnik.AcceptChanges()
    End Sub

End Class
