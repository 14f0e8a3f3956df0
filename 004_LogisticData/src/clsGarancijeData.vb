' Reads, saves and deletes guarantees in dbo.Garancija through a DSGarancije dataset.
' SnimiGaranciju walks the Garancija table in one transaction, inserting new rows and updating the
' rest, while deletion is a separate single-row call by GarancijaID.
Imports Logistic.General

''' <summary>
''' Guarantees.
''' </summary>
Public Class clsGarancijeData

    Public Function UcitajGarancije() As DSGarancije
        Dim ds As New DSGarancije
        Napuni(ds.Garancija, "SELECT * FROM dbo.Garancija ORDER BY GarancijaID")
        Return ds
    End Function

    ''' <summary>
    ''' Saves each row of the Garancija table: a row without a GarancijaID (null or 0) is inserted
    ''' and gets its new GarancijaID, any other updates that guarantee.
    ''' </summary>
    Public Sub SnimiGaranciju(objDSGarancija As DSGarancije)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Every row not marked Deleted is written, changed or not; Deleted rows are
                ' skipped because their fields can no longer be read, and this method never
                ' deletes from the database.
                For Each Red As DSGarancije.GarancijaRow In objDSGarancija.Garancija
                    If Red.RowState = DataRowState.Deleted Then Continue For
                    Dim cmd As SqlCommand
                    ' Example: a row with GarancijaID null or 0 is inserted; a row holding 17
                    ' updates guarantee 17.
                    Dim Nova As Boolean = Red.IsGarancijaIDNull OrElse Red.GarancijaID = 0
                    If Nova Then
                        ' SCOPE_IDENTITY returns the identity this INSERT created, as a decimal
                        ' that CInt turns into the new GarancijaID.
                        cmd = New SqlCommand("INSERT INTO dbo.Garancija (Sifra, PIB, CI, Broj, Godina, Naziv) " &
                                             "VALUES (@Sifra, @PIB, @CI, @Broj, @Godina, @Naziv); SELECT SCOPE_IDENTITY()", cn, tr)
                    Else
                        cmd = New SqlCommand("UPDATE dbo.Garancija SET Sifra = @Sifra, PIB = @PIB, CI = @CI, Broj = @Broj, Godina = @Godina, Naziv = @Naziv " &
                                             "WHERE GarancijaID = @GarancijaID", cn, tr)
                        cmd.Parameters.AddWithValue("@GarancijaID", Red.GarancijaID)
                    End If
                    cmd.Parameters.AddWithValue("@Sifra", Red.Sifra)
                    cmd.Parameters.AddWithValue("@PIB", Red.PIB)
                    cmd.Parameters.AddWithValue("@CI", Red.CI)
                    cmd.Parameters.AddWithValue("@Broj", Red.Broj)
                    cmd.Parameters.AddWithValue("@Godina", Red.Godina)
                    cmd.Parameters.AddWithValue("@Naziv", Red.Naziv)
                    If Nova Then
                        ' The row takes its new ID at once, so saving the same dataset again
                        ' updates it instead of inserting it twice.
                        Red.GarancijaID = CInt(cmd.ExecuteScalar())
                    Else
                        cmd.ExecuteNonQuery()
                    End If
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Public Sub ObrisiGaranciju(GarancijaID As Integer)
        ' An ID that matches no row deletes nothing.
        Izvrsi("DELETE FROM dbo.Garancija WHERE GarancijaID = @GarancijaID", "@GarancijaID", GarancijaID)
    End Sub

End Class
