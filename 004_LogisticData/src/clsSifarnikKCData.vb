Imports Logistic.General

''' <summary>
''' KC goods code lists, one list per PIB and procedure.
''' </summary>
Public Class clsSifarnikKCData

    Public Function UcitajSifarnik(PIB As String, postupak As String) As DSSifarnikKC
        Dim ds As New DSSifarnikKC
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT RobaID, PIB, Postupak, Sifra, Naziv, TarifnaOznaka FROM dbo.SifarnikKC WHERE PIB = @PIB AND Postupak = @Postupak ORDER BY Sifra", cn)
            cmd.Parameters.AddWithValue("@PIB", PIB)
            cmd.Parameters.AddWithValue("@Postupak", postupak)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.SifarnikKC)
        End Using
        Return ds
    End Function

    ''' <summary>Inserts the row and writes the new RobaID back into it.</summary>
    Public Sub InsertSifarnikKC(objNovaStavka As DSSifarnikKC.SifarnikKCRow)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Insert(objNovaStavka, cn, Nothing)
        End Using
    End Sub

    Public Sub ObrisiSifarnikKC(RobaID As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Obrisi(RobaID, cn, Nothing)
        End Using
    End Sub

    ''' <summary>
    ''' Writes the added, changed and deleted rows of the DataSet in one transaction, then accepts
    ''' the changes.
    ''' </summary>
    Public Sub UpdateSifarnikKC(objDSSifarnik As DSSifarnikKC)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each row As DSSifarnikKC.SifarnikKCRow In objDSSifarnik.SifarnikKC
                    Select Case row.RowState
                        Case DataRowState.Added
                            Insert(row, cn, tr)
                        Case DataRowState.Modified
                            Dim cmd As New SqlCommand("UPDATE dbo.SifarnikKC SET PIB = @PIB, Postupak = @Postupak, Sifra = @Sifra, Naziv = @Naziv, TarifnaOznaka = @TarifnaOznaka WHERE RobaID = @RobaID", cn, tr)
                            DodajVrednosti(cmd, row)
                            cmd.Parameters.AddWithValue("@RobaID", row.RobaID)
                            cmd.ExecuteNonQuery()
                        Case DataRowState.Deleted
                            Obrisi(CInt(row("RobaID", DataRowVersion.Original)), cn, tr)
                    End Select
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
        objDSSifarnik.AcceptChanges()
    End Sub

    Private Sub Insert(row As DSSifarnikKC.SifarnikKCRow, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("INSERT INTO dbo.SifarnikKC (PIB, Postupak, Sifra, Naziv, TarifnaOznaka) VALUES (@PIB, @Postupak, @Sifra, @Naziv, @TarifnaOznaka); SELECT SCOPE_IDENTITY()", cn, tr)
        DodajVrednosti(cmd, row)
        row.RobaID = CInt(cmd.ExecuteScalar())
    End Sub

    Private Sub Obrisi(RobaID As Integer, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("DELETE FROM dbo.SifarnikKC WHERE RobaID = @RobaID", cn, tr)
        cmd.Parameters.AddWithValue("@RobaID", RobaID)
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub DodajVrednosti(cmd As SqlCommand, row As DSSifarnikKC.SifarnikKCRow)
        cmd.Parameters.AddWithValue("@PIB", row("PIB"))
        cmd.Parameters.AddWithValue("@Postupak", row("Postupak"))
        cmd.Parameters.AddWithValue("@Sifra", row("Sifra"))
        cmd.Parameters.AddWithValue("@Naziv", row("Naziv"))
        cmd.Parameters.AddWithValue("@TarifnaOznaka", row("TarifnaOznaka"))
    End Sub

End Class
