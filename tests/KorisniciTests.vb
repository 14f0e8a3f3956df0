' Tests users, logins, org units, company settings, the update log, the SQL version and client
' numbers, each on a database rebuilt by TestBaza.NovaBaza. Three helpers build a complete user,
' org unit and settings object. Each test then changes only the fields under test, so a failure
' traces back to that field. Rejections are checked by the Kod on DataValidationException or by
' the Exception message, and each rejection test loads afterwards to confirm nothing was written.
' The initial-settings tests tie the parts together: one call stores settings, the local org unit
' and the first user, after which that user can log in.
Imports Logistic.Data

''' <summary>
''' Users, logins, org units and the company settings.
''' </summary>
Public Class KorisniciTests

    ''' <summary>
    ''' Returns a user that passes every rule tested here; Ime, Prezime, KorisnikID and
    ''' KorisnickoIme are the fields the theories break one at a time.
    ''' </summary>
    Private Shared Function Korisnik(KorisnikID As String, KorisnickoIme As String, Lozinka As String) As clsKorisnik
        Dim K As New clsKorisnik
        K.Ime = "Petar"
        K.Prezime = "Petrović"
        K.KorisnikID = KorisnikID
        K.KorisnickoIme = KorisnickoIme
        K.Lozinka = Lozinka
        K.OrgJedID = "BG1"
        K.Uloga = 1
        K.BrojAgenta = "A-17"
        K.PristupniKod = "PK"
        K.SNSertifikat = "SN-1"
        Return K
    End Function

    ''' <summary>
    ''' Mesto and OJNAPID are fixed so the default-unit test can check that they survive a save and
    ''' load.
    ''' </summary>
    Private Shared Function OrgJed(OrgJedID As String, Naziv As String) As clsOrgJed
        Dim O As New clsOrgJed
        O.OrgJedID = OrgJedID
        O.Naziv = Naziv
        O.Mesto = "Beograd"
        O.OJNAPID = "NAP1"
        Return O
    End Function

    ''' <summary>
    ''' An interval of 30 lies above the 9 that the interval test shows is refused.
    ''' </summary>
    Private Shared Function Podesavanja() As clsOsnovnaPodesavanja
        Dim P As New clsOsnovnaPodesavanja
        P.NazivPreduzeca = "Špedicija d.o.o."
        P.AdresaPreduzeca = "Bulevar 1"
        P.PIBPreduzeca = "100200300"
        P.SnimanjeInterval = 30
        Return P
    End Function

    <Fact>
    Public Sub SnimiKorisnika_UpisujeIMenjaKorisnika_IDajePravoNaSnimanje()
        TestBaza.NovaBaza()
        Dim User As New clsKorisnikUser
        Dim K = Korisnik("0101990710001", "petar", "tajna")
        ' The second save of the same KorisnikID updates the row, since the load expects a single
        ' user carrying the new surname.
        User.SnimiKorisnika(K)
        K.Prezime = "Marković"
        User.SnimiKorisnika(K)

        Dim ds = User.UcitajKorisnike()
        Assert.Equal(1, ds.vKorisnik.Count)
        Assert.Equal("Marković", ds.vKorisnik(0).Prezime)
        ' ImePrezime is a combined column of the view row: Ime and Prezime joined by a space.
        Assert.Equal("Petar Marković", CStr(ds.vKorisnik(0)("ImePrezime")))

        Dim KorisnikData As New clsKorisnikData
        ' The check is true for a stored KorisnikID and false for one never saved.
        Assert.True(KorisnikData.ProveriKorisnikaZaSnimanje("0101990710001"))
        Assert.False(KorisnikData.ProveriKorisnikaZaSnimanje("0202990710002"))
    End Sub

    ''' <summary>
    ''' Each row breaks one field and gives its expected Kod: a blank Ime gives 6, an empty Prezime
    ''' 7, a 12-character KorisnikID 8 and a blank KorisnickoIme 9.
    ''' </summary>
    <Theory>
    <InlineData(" ", "Petrović", "0101990710001", "petar", 6)>
    <InlineData("Petar", "", "0101990710001", "petar", 7)>
    <InlineData("Petar", "Petrović", "010199071000", "petar", 8)>
    <InlineData("Petar", "Petrović", "0101990710001", " ", 9)>
    Public Sub SnimiKorisnika_OdbijaNepotpunogKorisnika(Ime As String, Prezime As String, KorisnikID As String, KorisnickoIme As String, Kod As Integer)
        TestBaza.NovaBaza()
        Dim User As New clsKorisnikUser
        Dim K = Korisnik(KorisnikID, KorisnickoIme, "tajna")
        K.Ime = Ime
        K.Prezime = Prezime
        Dim ex = Assert.Throws(Of DataValidationException)(Sub() User.SnimiKorisnika(K))
        Assert.Equal(Kod, ex.Kod)
        ' A refused save writes nothing.
        Assert.Equal(0, User.UcitajKorisnike().vKorisnik.Count)
    End Sub

    <Fact>
    Public Sub UcitajKorisnickiNalog_VracaKorisnika()
        TestBaza.NovaBaza()
        Dim User As New clsKorisnikUser
        User.SnimiKorisnika(Korisnik("0101990710001", "petar", "tajna"))

        ' Login by user name and password returns every field the helper set.
        Dim K = User.UcitajKorisnickiNalog("petar", "tajna")
        Assert.Equal("0101990710001", K.KorisnikID)
        Assert.Equal("Petar", K.Ime)
        Assert.Equal("Petrović", K.Prezime)
        Assert.Equal("BG1", K.OrgJedID)
        Assert.Equal(1, K.Uloga)
        Assert.Equal("A-17", K.BrojAgenta)
        Assert.Equal("PK", K.PristupniKod)
        Assert.Equal("SN-1", K.SNSertifikat)
    End Sub

    <Fact>
    Public Sub UcitajKorisnickiNalog_OdbijaKadaNalogNijeTacnoJedan()
        TestBaza.NovaBaza()
        Dim User As New clsKorisnikUser
        User.SnimiKorisnika(Korisnik("0101990710001", "petar", "tajna"))

        ' A wrong password fails with Kod 1.
        Dim ex = Assert.Throws(Of DataValidationException)(Sub() User.UcitajKorisnickiNalog("petar", "pogresna"))
        Assert.Equal(1, ex.Kod)

        ' A second user with the same name and password gives two matches, which fails with the
        ' same Kod 1 as no match.
        User.SnimiKorisnika(Korisnik("0202990710002", "petar", "tajna"))
        ex = Assert.Throws(Of DataValidationException)(Sub() User.UcitajKorisnickiNalog("petar", "tajna"))
        Assert.Equal(1, ex.Kod)
    End Sub

    <Fact>
    Public Sub SnimiOrgJed_InsertOrgJed_AzurirajOrgJed_UcitajOrgJedinice()
        TestBaza.NovaBaza()
        Dim User As New clsOrgJedUser
        ' SnimiOrgJed and InsertOrgJed both add units, and AzurirajOrgJed with BG1 renames the
        ' existing one.
        User.SnimiOrgJed(OrgJed("BG1", "Beograd centar"))
        User.InsertOrgJed(OrgJed("NS1", "Novi Sad"))
        Dim O = OrgJed("BG1", "Beograd luka")
        User.AzurirajOrgJed(O)
        ' AzurirajOrgJed saves without the three-character check.
        User.AzurirajOrgJed(OrgJed("SU", "Subotica"))

        Dim ds = User.UcitajOrgJedinice()
        ' The three units are BG1, NS1 and SU; the rename did not add a row.
        Assert.Equal(3, ds.OrgJed.Count)
        Assert.Equal("Beograd luka", ds.OrgJed.Single(Function(r) r.OrgJedID = "BG1").Naziv)
    End Sub

    <Fact>
    Public Sub SnimiOrgJed_InsertOrgJed_SnimiDefaultOrgJed_TraziSifruOdTriZnaka()
        TestBaza.NovaBaza()
        Dim User As New clsOrgJedUser
        ' IDs of 2, 4 and 0 characters are each refused with Kod 1 by the three save methods, and
        ' none is stored.
        Assert.Equal(1, Assert.Throws(Of DataValidationException)(Sub() User.SnimiOrgJed(OrgJed("BG", "x"))).Kod)
        Assert.Equal(1, Assert.Throws(Of DataValidationException)(Sub() User.InsertOrgJed(OrgJed("BG12", "x"))).Kod)
        Assert.Equal(1, Assert.Throws(Of DataValidationException)(Sub() User.SnimiDefaultOrgJed(OrgJed("", "x"))).Kod)
        Assert.Equal(0, User.UcitajOrgJedinice().OrgJed.Count)
    End Sub

    <Fact>
    Public Sub SnimiDefaultOrgJed_UcitajDefaultOrgJedinicu()
        TestBaza.NovaBaza()
        Dim User As New clsOrgJedUser
        User.SnimiDefaultOrgJed(OrgJed("BG1", "Beograd"))
        ' The later default save wins: NS1 is returned as the local unit.
        User.SnimiDefaultOrgJed(OrgJed("NS1", "Novi Sad"))

        Dim O = User.UcitajDefaultOrgJedinicu()
        Assert.Equal("NS1", O.OrgJedID)
        Assert.Equal("Novi Sad", O.Naziv)
        Assert.Equal("Beograd", O.Mesto)
        Assert.Equal("NAP1", O.OJNAPID)
        ' IsCurrent is set on the loaded unit although the helper never set it, so the default
        ' save marks it.
        Assert.True(O.IsCurrent)
    End Sub

    <Fact>
    Public Sub UcitajDefaultOrgJedinicu_OdbijaKadaLokalnaNijeTacnoJedna()
        TestBaza.NovaBaza()
        Dim User As New clsOrgJedUser
        ' BG1 saved without IsCurrent leaves no local unit, and loading fails with this message.
        User.SnimiOrgJed(OrgJed("BG1", "Beograd"))
        Dim ex = Assert.Throws(Of Exception)(Sub() User.UcitajDefaultOrgJedinicu())
        Assert.Equal("Geška prilikom učitavanja lokalne organizacione jedinice!", ex.Message)

        Dim O1 = OrgJed("NS1", "Novi Sad")
        O1.IsCurrent = True
        Dim O2 = OrgJed("SU1", "Subotica")
        O2.IsCurrent = True
        ' IsCurrent is set on both objects before SnimiOrgJed, yet loading still fails.
        User.SnimiOrgJed(O1)
        User.SnimiOrgJed(O2)
        Assert.Throws(Of Exception)(Sub() User.UcitajDefaultOrgJedinicu())
    End Sub

    <Fact>
    Public Sub AzurirajOrgJed_SnimiOrgJed_NePomerajuLokalnuJedinicu()
        TestBaza.NovaBaza()
        Dim User As New clsOrgJedUser
        User.SnimiDefaultOrgJed(OrgJed("SU2", "Subotica"))
        ' Renaming through AzurirajOrgJed keeps SU2 as the local unit.
        User.AzurirajOrgJed(OrgJed("SU2", "Subotica 2"))
        Dim Druga = OrgJed("NS1", "Novi Sad")
        Druga.IsCurrent = True
        ' Although Druga has IsCurrent set, SU2 is still returned after this save, so SnimiOrgJed
        ' does not make NS1 the local unit.
        User.SnimiOrgJed(Druga)

        Dim O = User.UcitajDefaultOrgJedinicu()
        Assert.Equal("SU2", O.OrgJedID)
        Assert.Equal("Subotica 2", O.Naziv)
    End Sub

    <Fact>
    Public Sub SnimiOsnovnaPodesavanja_UcitajOsnovnaPodesavanja()
        TestBaza.NovaBaza()
        Dim User As New clsPodesavanjeUser
        Dim P = Podesavanja()
        P.EPDAdresa = "https://epd"
        P.EPDCertAdresa = "  https://cert  "
        P.EPDTimeOUT = 120
        P.ERPUkljuceno = True
        P.ERPAdresa = "https://erp"
        P.StampajPoziciju = True
        P.SamoKorisnikEPD = True
        P.EPDTip = 2
        ' The second save changes the stored row instead of adding one; two rows would make the
        ' load throw, as the next test shows.
        User.SnimiOsnovnaPodesavanja(P)
        P.KontaktOsoba = "Ana"
        User.SnimiOsnovnaPodesavanja(P)

        Dim U = User.UcitajOsnovnaPodesavanja()
        Assert.Equal("Špedicija d.o.o.", U.NazivPreduzeca)
        Assert.Equal("Ana", U.KontaktOsoba)
        Assert.Equal("100200300", U.PIBPreduzeca)
        Assert.Equal("https://epd", U.EPDAdresa)
        ' The stored certificate address comes back without its surrounding spaces.
        Assert.Equal("https://cert", U.EPDCertAdresa)
        Assert.Equal(120, U.EPDTimeOUT)
        Assert.True(U.ERPUkljuceno)
        Assert.Equal("https://erp", U.ERPAdresa)
        Assert.Equal(30, U.SnimanjeInterval)
        Assert.True(U.StampajPoziciju)
        ' PotpisujKorisnika was never set and reads back False.
        Assert.False(U.PotpisujKorisnika)
        Assert.True(U.SamoKorisnikEPD)
        Assert.Equal(2, U.EPDTip)
        Assert.Equal("00000000-0000-0000-0000-000000000000", U.NAPApplicationID)
    End Sub

    <Fact>
    Public Sub UcitajOsnovnaPodesavanja_BezRedaDajePraznoADvaRedaOdbija()
        TestBaza.NovaBaza()
        Dim User As New clsPodesavanjeUser
        ' With no settings row, the load returns empty strings instead of failing.
        Dim U = User.UcitajOsnovnaPodesavanja()
        Assert.Equal("", U.NazivPreduzeca)
        Assert.Equal("", U.PIBPreduzeca)

        Unesi("INSERT INTO dbo.OsnovnaPodesavanja (NazivPreduzeca) VALUES (@p0)", "A")
        Unesi("INSERT INTO dbo.OsnovnaPodesavanja (NazivPreduzeca) VALUES (@p0)", "B")
        ' Two settings rows make the load fail with this message.
        Dim ex = Assert.Throws(Of Exception)(Sub() User.UcitajOsnovnaPodesavanja())
        Assert.Equal("Problem sa učitavanjem osnovnih podešavanja!", ex.Message)
    End Sub

    <Fact>
    Public Sub SnimiOsnovnaPodesavanja_OdbijaKratakIntervalIDugNazivSAdresom()
        TestBaza.NovaBaza()
        Dim User As New clsPodesavanjeUser
        Dim P = Podesavanja()
        P.SnimanjeInterval = 9
        ' An interval of 9 is refused with Kod 11.
        Assert.Equal(11, Assert.Throws(Of DataValidationException)(Sub() User.SnimiOsnovnaPodesavanja(P)).Kod)
        ' An interval of 10 passes, so the same Kod 11 now comes from a 40-character name together
        ' with a 21-character address.
        P.SnimanjeInterval = 10
        P.NazivPreduzeca = New String("N"c, 40)
        P.AdresaPreduzeca = New String("A"c, 21)
        Dim ex = Assert.Throws(Of DataValidationException)(Sub() User.SnimiOsnovnaPodesavanja(P))
        Assert.Equal(11, ex.Kod)
        Assert.StartsWith("Dužina naziva i adrese", ex.Message)
        ' Neither refused save stored anything.
        Assert.Equal("", User.UcitajOsnovnaPodesavanja().NazivPreduzeca)
    End Sub

    <Fact>
    Public Sub SnimiInicijalnaPodesavanja_PaPrijavaPrvogKorisnika()
        TestBaza.NovaBaza()
        Dim User As New clsPodesavanjeUser
        Dim K = Korisnik("0101990710001", "admin", "admin")
        ' One call stores the settings, the local org unit and the first user.
        User.SnimiInicijalnaPodesavanja(Podesavanja(), OrgJed("BG1", "Centrala"), K)

        Assert.Equal("Špedicija d.o.o.", User.UcitajOsnovnaPodesavanja().NazivPreduzeca)
        ' BG1 becomes the local unit without a separate SnimiDefaultOrgJed call.
        Assert.Equal("BG1", New clsOrgJedUser().UcitajDefaultOrgJedinicu().OrgJedID)
        Dim Prijavljen = New clsKorisnikUser().UcitajKorisnickiNalog("admin", "admin")
        Assert.Equal("0101990710001", Prijavljen.KorisnikID)
        Assert.Equal("BG1", Prijavljen.OrgJedID)
    End Sub

    ''' <summary>
    ''' Each row sets one field to a bad value with its Kod. Codes 1 to 5 cover the company name, an
    ''' 8-digit PIB, the unit name, the unit ID (including the padded " BG ") and the place. Codes 6
    ''' to 9 are the user fields as in SnimiKorisnika.
    ''' </summary>
    <Theory>
    <InlineData("Naziv", " ", 1)>
    <InlineData("PIB", "10020030", 2)>
    <InlineData("OJNaziv", "", 3)>
    <InlineData("OJID", " ", 4)>
    <InlineData("OJID", " BG ", 4)>
    <InlineData("Mesto", "", 5)>
    <InlineData("Ime", "", 6)>
    <InlineData("Prezime", "", 7)>
    <InlineData("KorisnikID", "123", 8)>
    <InlineData("KorisnickoIme", "", 9)>
    Public Sub SnimiInicijalnaPodesavanja_OdbijaNepotpunePodatkeINistaNeSnima(Polje As String, Vrednost As String, Kod As Integer)
        TestBaza.NovaBaza()
        Dim User As New clsPodesavanjeUser
        Dim P = Podesavanja()
        Dim O = OrgJed("BG1", "Centrala")
        Dim K = Korisnik("0101990710001", "admin", "admin")
        Select Case Polje
            Case "Naziv" : P.NazivPreduzeca = Vrednost
            Case "PIB" : P.PIBPreduzeca = Vrednost
            Case "OJNaziv" : O.Naziv = Vrednost
            Case "OJID" : O.OrgJedID = Vrednost
            Case "Mesto" : O.Mesto = Vrednost
            Case "Ime" : K.Ime = Vrednost
            Case "Prezime" : K.Prezime = Vrednost
            Case "KorisnikID" : K.KorisnikID = Vrednost
            Case "KorisnickoIme" : K.KorisnickoIme = Vrednost
        End Select
        ' The helpers' values are otherwise valid, so the Kod identifies which part failed.
        Dim ex = Assert.Throws(Of DataValidationException)(Sub() User.SnimiInicijalnaPodesavanja(P, O, K))
        Assert.Equal(Kod, ex.Kod)
        ' After any failure none of the three parts is stored: no settings, no unit and no user.
        Assert.Equal("", User.UcitajOsnovnaPodesavanja().NazivPreduzeca)
        Assert.Equal(0, New clsOrgJedUser().UcitajOrgJedinice().OrgJed.Count)
        Assert.Equal(0, New clsKorisnikUser().UcitajKorisnike().vKorisnik.Count)
    End Sub

    <Fact>
    Public Sub UcitajUpdateLog_SlazeOznakeIOpise()
        TestBaza.NovaBaza()
        Dim User As New clsPodesavanjeUser
        ' An empty log gives an empty string.
        Assert.Equal("", User.UcitajUpdateLog())
        Unesi("INSERT INTO dbo.UpdateLog (Oznaka, Opis) VALUES (@p0, @p1)", "1.0", "Prva")
        Unesi("INSERT INTO dbo.UpdateLog (Oznaka, Opis) VALUES (@p0, @p1)", "1.1", "Druga")
        ' Each entry becomes four spaces, Oznaka, two tabs, Opis and a newline, in insertion
        ' order.
        Assert.Equal("    1.0" & vbTab & vbTab & "Prva" & vbNewLine & "    1.1" & vbTab & vbTab & "Druga" & vbNewLine, User.UcitajUpdateLog())
    End Sub

    <Fact>
    Public Sub UcitajVerzijuSQL_VracaVerzijuServera()
        TestBaza.NovaBaza()
        ' Only checks that some version text comes back from the server.
        Assert.False(String.IsNullOrWhiteSpace(New clsPodesavanjeUser().UcitajVerzijuSQL()))
    End Sub

    <Fact>
    Public Sub ProveriRBKlijenta_PrihvataSamoPoslednjiIzdatiPecat_ObrisiRedniBrojKlijenta()
        TestBaza.NovaBaza()
        Dim User As New clsPodesavanjeUser
        ' Client numbers are registered outside the program: one that is not is refused.
        Assert.Throws(Of NullReferenceException)(Sub() User.ProveriRBKlijenta("K1", New Byte() {}))

        Unesi("INSERT INTO dbo.RBKlijent (RB) VALUES (@p0)", "K1")
        ' Reads the current stamp for K1 straight from the data class to start the chain.
        Dim Pecat0 As Byte() = New clsPodesavanjeData().ProveriRBKlijenta("K1")
        ' A check with the current stamp returns a different stamp.
        Dim Pecat1 = User.ProveriRBKlijenta("K1", Pecat0)
        Assert.NotEqual(Pecat0, Pecat1)
        ' The replaced stamp is refused from then on.
        Dim ex = Assert.Throws(Of Exception)(Sub() User.ProveriRBKlijenta("K1", Pecat0))
        Assert.Equal("Greska pri autorizaciji klijenta!", ex.Message)

        ' After deletion K1 is unknown again, so even the latest stamp fails as it did before
        ' registration.
        User.ObrisiRedniBrojKlijenta("K1")
        Assert.Throws(Of NullReferenceException)(Sub() User.ProveriRBKlijenta("K1", Pecat1))
    End Sub

End Class
