' Loads users from the view dbo.vKorisnik and writes them to dbo.Korisnik, where KorisnikID is
' supplied by the caller, not generated. A save counts rows with that ID and then runs INSERT or
' UPDATE. The public SnimiKorisnika wraps this in its own transaction, while the Friend overload
' runs on a connection and transaction owned by its caller.
Imports Logistic.General

''' <summary>
''' Users: the list, the save, the login and the save-rights check that every document save
''' calls.
''' </summary>
Public Class clsKorisnikData

    Public Function UcitajKorisnike() As DSKorisnik
        Dim ds As New DSKorisnik
        Napuni(ds.vKorisnik, "SELECT * FROM dbo.vKorisnik ORDER BY Prezime, Ime")
        Return ds
    End Function

    ''' <summary>
    ''' Updates the user with this KorisnikID, or inserts a new one when there is none.
    ''' </summary>
    Public Sub SnimiKorisnika(objKorisnik As clsKorisnik)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Any exception from the inner save rolls back and is rethrown, so the existence check
            ' and the write take effect together or not at all.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                SnimiKorisnika(objKorisnik, cn, tr)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Uses cn and tr as given and neither commits nor closes them. cn must be open and tr begun on
    ''' it, and the caller decides on commit.
    ''' </summary>
    Friend Sub SnimiKorisnika(objKorisnik As clsKorisnik, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.Korisnik WHERE KorisnikID = @KorisnikID", cn, tr)
        cmd.Parameters.AddWithValue("@KorisnikID", objKorisnik.KorisnikID)
        ' A count of 0 inserts a row with the given ID. For example, ID 17 absent gives a new row
        ' 17, while ID 17 present has all nine other columns of row 17 overwritten.
        If CInt(cmd.ExecuteScalar()) = 0 Then
            cmd = New SqlCommand("INSERT INTO dbo.Korisnik (KorisnikID, Ime, Prezime, KorisnickoIme, Lozinka, OrgJedID, Uloga, BrojAgenta, PristupniKod, SNSertifikat) " &
                                 "VALUES (@KorisnikID, @Ime, @Prezime, @KorisnickoIme, @Lozinka, @OrgJedID, @Uloga, @BrojAgenta, @PristupniKod, @SNSertifikat)", cn, tr)
        Else
            cmd = New SqlCommand("UPDATE dbo.Korisnik SET Ime = @Ime, Prezime = @Prezime, KorisnickoIme = @KorisnickoIme, Lozinka = @Lozinka, " &
                                 "OrgJedID = @OrgJedID, Uloga = @Uloga, BrojAgenta = @BrojAgenta, PristupniKod = @PristupniKod, SNSertifikat = @SNSertifikat " &
                                 "WHERE KorisnikID = @KorisnikID", cn, tr)
        End If
        ' Both statements get the same ten parameters; the UPDATE uses @KorisnikID only in its
        ' WHERE.
        cmd.Parameters.AddWithValue("@KorisnikID", objKorisnik.KorisnikID)
        cmd.Parameters.AddWithValue("@Ime", objKorisnik.Ime)
        cmd.Parameters.AddWithValue("@Prezime", objKorisnik.Prezime)
        cmd.Parameters.AddWithValue("@KorisnickoIme", objKorisnik.KorisnickoIme)
        cmd.Parameters.AddWithValue("@Lozinka", objKorisnik.Lozinka)
        cmd.Parameters.AddWithValue("@OrgJedID", objKorisnik.OrgJedID)
        cmd.Parameters.AddWithValue("@Uloga", objKorisnik.Uloga)
        cmd.Parameters.AddWithValue("@BrojAgenta", objKorisnik.BrojAgenta)
        cmd.Parameters.AddWithValue("@PristupniKod", objKorisnik.PristupniKod)
        cmd.Parameters.AddWithValue("@SNSertifikat", objKorisnik.SNSertifikat)
        cmd.ExecuteNonQuery()
    End Sub

    Public Function UcitajKorisnickiNalog(KorisnickoIme As String, Lozinka As String) As DSKorisnik
        Dim ds As New DSKorisnik
        ' When no account has this name and password pair, the returned vKorisnik table is simply
        ' empty.
        Napuni(ds.vKorisnik, "SELECT * FROM dbo.vKorisnik WHERE KorisnickoIme = @KorisnickoIme AND Lozinka = @Lozinka", _
               "@KorisnickoIme", KorisnickoIme, "@Lozinka", Lozinka)
        Return ds
    End Function

    ''' <summary>
    ''' A user may save documents when an account with this KorisnikID exists.
    ''' </summary>
    Public Function ProveriKorisnikaZaSnimanje(KorisnikID As String) As Boolean
        Return CInt(Vrednost("SELECT COUNT(*) FROM dbo.Korisnik WHERE KorisnikID = @KorisnikID", "@KorisnikID", KorisnikID)) > 0
    End Function

End Class
