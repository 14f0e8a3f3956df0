Imports Logistic.General

''' <summary>
''' Goods code lists of clients, one list per PIB.
''' </summary>
Public Class clsSifarnikRobeData

    Public Function UcitajSifarnik(PIB As String) As DSSifarnikRobeKomintent
        Dim ds As New DSSifarnikRobeKomintent
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT RobaID, PIB, Sifra, Naziv, TarifnaOznaka FROM dbo.SifarnikRobe WHERE PIB = @PIB ORDER BY Sifra", cn)
            cmd.Parameters.AddWithValue("@PIB", PIB)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.SifarnikRobe)
        End Using
        Return ds
    End Function

    ''' <summary>Inserts the row and writes the new RobaID back into it.</summary>
    Public Sub InsertRobaKomintent(objNovaStavka As DSSifarnikRobeKomintent.SifarnikRobeRow)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Insert(objNovaStavka, cn, Nothing)
        End Using
    End Sub

    Public Sub ObrisiRobaKomintent(RobaID As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Obrisi(RobaID, cn, Nothing)
        End Using
    End Sub

    ''' <summary>
    ''' Writes the added, changed and deleted rows of the DataSet in one transaction, then accepts
    ''' the changes.
    ''' </summary>
    Public Sub UpdateRobaKomintent(objDSSifarnik As DSSifarnikRobeKomintent)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each row As DSSifarnikRobeKomintent.SifarnikRobeRow In objDSSifarnik.SifarnikRobe
                    Select Case row.RowState
                        Case DataRowState.Added
                            Insert(row, cn, tr)
                        Case DataRowState.Modified
                            Dim cmd As New SqlCommand("UPDATE dbo.SifarnikRobe SET PIB = @PIB, Sifra = @Sifra, Naziv = @Naziv, TarifnaOznaka = @TarifnaOznaka WHERE RobaID = @RobaID", cn, tr)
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

    ''' <summary>True when the client (PIB) already has goods under this code.</summary>
    Public Function ProveriSifruRobe(sifra As String, PIB As String) As Boolean
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.SifarnikRobe WHERE Sifra = @Sifra AND PIB = @PIB", cn)
            cmd.Parameters.AddWithValue("@Sifra", sifra)
            cmd.Parameters.AddWithValue("@PIB", PIB)
            Return CInt(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    ''' <summary>True when the client (PIB) already has goods with this code, name and tariff number.</summary>
    Public Function ProveriRobu(sifra As String, naziv As String, tb As String, PIB As String) As Boolean
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.SifarnikRobe WHERE Sifra = @Sifra AND Naziv = @Naziv AND TarifnaOznaka = @TarifnaOznaka AND PIB = @PIB", cn)
            cmd.Parameters.AddWithValue("@Sifra", sifra)
            cmd.Parameters.AddWithValue("@Naziv", naziv)
            cmd.Parameters.AddWithValue("@TarifnaOznaka", tb)
            cmd.Parameters.AddWithValue("@PIB", PIB)
            Return CInt(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Private Sub Insert(row As DSSifarnikRobeKomintent.SifarnikRobeRow, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("INSERT INTO dbo.SifarnikRobe (PIB, Sifra, Naziv, TarifnaOznaka) VALUES (@PIB, @Sifra, @Naziv, @TarifnaOznaka); SELECT SCOPE_IDENTITY()", cn, tr)
        DodajVrednosti(cmd, row)
        row.RobaID = CInt(cmd.ExecuteScalar())
    End Sub

    Private Sub Obrisi(RobaID As Integer, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("DELETE FROM dbo.SifarnikRobe WHERE RobaID = @RobaID", cn, tr)
        cmd.Parameters.AddWithValue("@RobaID", RobaID)
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub DodajVrednosti(cmd As SqlCommand, row As DSSifarnikRobeKomintent.SifarnikRobeRow)
        cmd.Parameters.AddWithValue("@PIB", row("PIB"))
        cmd.Parameters.AddWithValue("@Sifra", row("Sifra"))
        cmd.Parameters.AddWithValue("@Naziv", row("Naziv"))
        cmd.Parameters.AddWithValue("@TarifnaOznaka", row("TarifnaOznaka"))
    End Sub

End Class
