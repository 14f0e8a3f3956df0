Imports System.Data.SqlClient
Imports Logistic.Data

''' <summary>Reference data that no job writes, put in by the tests with their own SQL.</summary>
Friend Module Unos

    ''' <summary>Runs one statement whose values are @p0, @p1, … in the given order.</summary>
    Friend Sub Unesi(Upit As String, ParamArray Vrednosti() As Object)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(Upit, cn)
            For i As Integer = 0 To Vrednosti.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Vrednosti(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Saves the user Petar Petrović (petar, lozinka) under the ID, in the org unit.</summary>
    Friend Sub SnimiKorisnika(KorisnikID As String, Optional OrgJedID As String = "")
        Dim Korisnik As New clsKorisnik
        Korisnik.Ime = "Petar"
        Korisnik.Prezime = "Petrović"
        Korisnik.KorisnikID = KorisnikID
        Korisnik.KorisnickoIme = "petar"
        Korisnik.Lozinka = "lozinka"
        Korisnik.OrgJedID = OrgJedID
        Call New clsKorisnikUser().SnimiKorisnika(Korisnik)
    End Sub

End Module
