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
    ''' <summary>Groups of the three overviews and of the orders' one, each listed by its own overview.</summary>
    Friend Sub UnesiGrupe()
        Dim Grupe = {New Object() {1, "Dokumenta", "Sva dokumenta", 0, Nothing},
                     New Object() {2, "Dokumenta", "CMR", 1, 5},
                     New Object() {3, "Propisi", "Zakoni", 0, 1},
                     New Object() {4, "Formulari", "Obrasci", 0, 1},
                     New Object() {5, "Nalozi", "Nalozi", 0, Nothing}}
        For Each g In Grupe
            Unesi("INSERT INTO dbo.Grupe (GrupaID, Pregled, Naziv, NadGrupaID, TipGrupe, VrstaID, Redosled) VALUES (@p0, @p1, @p2, NULL, @p3, @p4, @p0)", _
                   g(0), g(1), g(2), g(3), If(g(4), DBNull.Value))
        Next
    End Sub

    Friend Function Lista(ParamArray Vrednosti As Integer()) As ArrayList
        Return New ArrayList(Vrednosti)
    End Function

    Friend Function Nazivi(t As DataTable) As String()
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Naziv"))).ToArray()
    End Function

End Module
