' Tests the client, black-list, exchange-rate, guarantee, internal-code-list and contract user
' classes, each on a database rebuilt by TestBaza.NovaBaza, so the exact row counts asserted see
' only what the test itself inserts. Most tests save through a User class, load back, and assert
' on the returned DataTable or typed DataSet. They then delete and load again to check what
' remains. Contracts are seeded with raw INSERT statements through Unesi and are only read through
' clsUgovoriUser.
Imports Logistic.Data

''' <summary>
''' Clients and the black list, exchange rates, guarantees, the internal code list and contracts.
''' </summary>
Public Class KomintentiTests

    ''' <summary>
    ''' Gives every client the same address and place, so only PIB and Naziv vary between tests and
    ''' the Mesto assert checks that a resave keeps the other fields.
    ''' </summary>
    Private Shared Function Komintent(PIB As String, Naziv As String) As clsKomintent
        Dim K As New clsKomintent
        K.PIB = PIB
        K.Naziv = Naziv
        K.Adresa = "Glavna 5"
        K.Mesto = "Niš"
        Return K
    End Function

    <Fact>
    Public Sub SnimiKomintenta_UcitajKomintente_ObrisiKomintenta()
        TestBaza.NovaBaza()
        Dim User As New clsKomintentUser
        Dim A = Komintent("100200300", "Alfa")
        User.SnimiKomintenta(A)
        ' An empty PIB is accepted, as the validation message in the next test also allows.
        User.SnimiKomintenta(Komintent("", "Beta"))
        A.Naziv = "Alfa Trade"
        ' Saving the same object again after a rename must update rather than insert, because the
        ' load below expects two rows for three saves.
        User.SnimiKomintenta(A)

        Dim dt = User.UcitajKomintente()
        Assert.Equal(2, dt.Rows.Count)
        ' Select takes a DataTable filter expression; Single fails the test if the PIB matched
        ' zero or several rows.
        Dim Red = dt.Select("PIB = '100200300'").Single()
        Assert.Equal("Alfa Trade", CStr(Red("Naziv")))
        Assert.Equal("Niš", CStr(Red("Mesto")))

        ' Deletion goes by the KomintentID read from the loaded row, leaving only Beta.
        User.ObrisiKomintenta(CInt(Red("KomintentID")))
        Assert.Equal("Beta", CStr(User.UcitajKomintente().Rows.Cast(Of DataRow).Single()("Naziv")))
    End Sub

    <Fact>
    Public Sub SnimiKomintenta_TraziPIBOd9Ili13ZnakovaINaziv()
        TestBaza.NovaBaza()
        Dim User As New clsKomintentUser
        ' A 13-character value passes the length rule just as a 9-character one does.
        User.SnimiKomintenta(Komintent("0101990710001", "JMBG"))
        Dim ex = Assert.Throws(Of Exception)(Sub() User.SnimiKomintenta(Komintent("12345", "Kratak")))
        Assert.Equal("PIB ili JMBG moraju imati ili 9 ili 13 cifara ili ne sme biti unešen uopšte!", ex.Message)
        ' A name of only spaces is refused like an empty one.
        ex = Assert.Throws(Of Exception)(Sub() User.SnimiKomintenta(Komintent("100200300", "  ")))
        Assert.Equal("Morate uneti naziv komintenta!", ex.Message)
        ' Neither refused save wrote a row, so only the first client is stored.
        Assert.Equal(1, User.UcitajKomintente().Rows.Count)
    End Sub

    <Fact>
    Public Sub CrnaLista_Snimi_Ucitaj_VratiStatus_Obrisi()
        TestBaza.NovaBaza()
        Dim User As New clsKomintentUser
        ' The same PIB saved twice keeps one row: three calls leave two rows, and that row holds
        ' the note and status of the later call.
        User.SnimiKomintentaCrnaLista("100200300", "Alfa", "kasni", 1)
        User.SnimiKomintentaCrnaLista("100200300", "Alfa", "ne plaća", 2)
        User.SnimiKomintentaCrnaLista("400500600", "Beta", "", 1)

        Dim ds = User.UcitajCrnuListu()
        Assert.Equal(2, ds.CrnaLista.Count)
        Assert.Equal("ne plaća", ds.CrnaLista.Single(Function(r) r.PIB = "100200300").Napomena)
        Assert.Equal(2, User.VratiStatusKomintentCrnaLista("100200300"))
        ' A PIB not on the list yields status 0 rather than an exception.
        Assert.Equal(0, User.VratiStatusKomintentCrnaLista("999999999"))

        ' Removal is keyed by PIB; afterwards that PIB reads as status 0 and only Beta remains.
        User.ObrisiKomintentaCrnaLista("100200300")
        Assert.Equal(0, User.VratiStatusKomintentCrnaLista("100200300"))
        Assert.Equal(1, User.UcitajCrnuListu().CrnaLista.Count)
    End Sub

    <Fact>
    Public Sub KursnaLista_Snimi_Ucitaj_KursZaValutu_MaxVerzijaIDatum()
        TestBaza.NovaBaza()
        Dim User As New clsKursnaListaUser
        ' On an empty database the max version and any currency rate both come back as zero.
        Assert.Equal(0, User.DajMaxVerzijuKursnaLista())
        Assert.Equal(0D, User.UcitajKursZaValutu("EUR"))

        Dim Lista As New DataTable
        Lista.Columns.Add("Datum", GetType(Date))
        Lista.Columns.Add("Valuta", GetType(String))
        Lista.Columns.Add("Kurs", GetType(Decimal))
        Lista.Rows.Add(#3/2/2026#, "EUR", 117.1234D)
        Lista.Rows.Add(#3/2/2026#, "USD", 108.5D)
        User.SnimiKursnuListu(Lista, 7)
        ' Clear drops only the rows, so the same three columns are reused for the second list.
        Lista.Clear()
        ' This entry carries a time of day, yet the 3/4 lookups and the max date below treat it as
        ' that whole day.
        Lista.Rows.Add(#3/4/2026 10:30:00 AM#, "EUR", 117.2D)
        User.SnimiKursnuListu(Lista, 8)

        Dim Dan = User.UcitajKursnuListu(#3/2/2026#)
        Assert.Equal(2, Dan.Rows.Count)
        Assert.Equal(108.5D, CDec(Dan.Select("Valuta = 'USD'").Single()("Kurs")))
        ' With no date given, the rate comes from the latest list, version 8.
        Assert.Equal(117.2D, User.UcitajKursZaValutu("EUR"))
        ' 3/3 has no list, so the lookup falls back to the earlier 3/2 rate of 117.1234.
        Assert.Equal(117.1234D, User.UcitajKursZaValutuNaDan("EUR", #3/3/2026#))
        Assert.Equal(117.2D, User.UcitajKursZaValutuNaDan("EUR", #3/4/2026#))
        ' Max version is the 8 passed with the second list, and the max date is 3/4 with no time
        ' of day.
        Assert.Equal(8, User.DajMaxVerzijuKursnaLista())
        Assert.Equal(#3/4/2026#, User.DajMaxDatumKursnaLista())
    End Sub

    <Fact>
    Public Sub Garancije_Snimi_Ucitaj_Obrisi()
        TestBaza.NovaBaza()
        Dim User As New clsGarancijaUser
        Dim ds As New DSGarancije
        For Each Broj As String In {"G-1", "G-2"}
            Dim R = ds.Garancija.NewGarancijaRow()
            R.Sifra = "1"
            R.PIB = "100200300"
            R.CI = "10100"
            R.Broj = Broj
            R.Godina = "2026"
            R.Naziv = "Banka"
            ds.Garancija.AddGarancijaRow(R)
        Next
        ' Both rows are new, so this save inserts two guarantees.
        User.SnimiGaranciju(ds)

        Dim Ucitane = User.UcitajGaraciju()
        Assert.Equal(2, Ucitane.Garancija.Count)
        ' Changing a loaded row and saving the same dataset back updates it in place; index 0 is
        ' expected to be G-1, as the final assert shows.
        Ucitane.Garancija(0).Naziv = "Druga banka"
        User.SnimiGaranciju(Ucitane)
        ' Delete goes by the GarancijaID assigned on insert, read from the loaded row.
        User.ObrisiGaranciju(Ucitane.Garancija(1).GarancijaID)

        Dim Ostale = User.UcitajGaraciju()
        Assert.Equal("Druga banka", Ostale.Garancija.Single().Naziv)
        Assert.Equal("G-1", Ostale.Garancija.Single().Broj)
    End Sub

    <Fact>
    Public Sub InterniSifarnik_Snimi_Ucitaj_Obrisi()
        TestBaza.NovaBaza()
        Dim User As New clsInterniSifarnikUser
        ' An ISID of 0 saves a new entry; the arguments are code, description, TrgNaziv, ISID and
        ' group.
        User.SnimiInterniSifarnik("8471300000", "Prenosne mašine", "Laptop", 0, "IT")
        User.SnimiInterniSifarnik("6403990000", "Obuća", "Cipele", 0, "Obuća")
        Dim ds = User.UcitajInterniSifarnik()
        Assert.Equal(2, ds.InterniSifarnik.Count)

        Dim Laptop = ds.InterniSifarnik.Single(Function(r) r.TrgNaziv = "Laptop")
        ' Passing the existing ISID updates that entry instead of adding one, which is why the
        ' remaining row keeps Laptop's ISID.
        User.SnimiInterniSifarnik("8471300000", "Prenosne mašine", "Notebook", Laptop.ISID, "IT")
        User.ObrisiInterniSifarnik(ds.InterniSifarnik.Single(Function(r) r.TrgNaziv = "Cipele").ISID)

        Dim Ostalo = User.UcitajInterniSifarnik().InterniSifarnik.Single()
        Assert.Equal("Notebook", Ostalo.TrgNaziv)
        Assert.Equal(Laptop.ISID, Ostalo.ISID)
    End Sub

    <Fact>
    Public Sub UcitajUgovore_DodajeTipSK_DajUgovorDajeUgovorSaStavkama()
        TestBaza.NovaBaza()
        ' Contracts are inserted directly with fixed IDs 5 and 6; contract 6 gets only a number
        ' and a type name.
        Unesi("INSERT INTO dbo.Ugovor (UgovorID, BrojUgovora, PIB, KomintentNaziv, TipNaziv, OrgJedID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
               5, "U-5/2026", "100200300", "Alfa", "Zastupanje", "BG1")
        Unesi("INSERT INTO dbo.Ugovor (UgovorID, BrojUgovora, TipNaziv) VALUES (@p0, @p1, @p2)", 6, "U-6/2026", "Finansiranje")
        Unesi("INSERT INTO dbo.Ugovor_OrgJed (UgovorID, OrgJedID, NazivOrgJed, NosilacPosla) VALUES (@p0, @p1, @p2, @p3)", 5, "BG1", "Centrala", True)
        Unesi("INSERT INTO dbo.Ugovor_VrstaUsluge (UgovorID, VrstaUslugeID, VrstaUslugeNaziv) VALUES (@p0, @p1, @p2)", 5, "CAR", "Carinjenje")
        Unesi("INSERT INTO dbo.UgovorCene (UgovorID, SifraUsluge, NazivUsluge, Iznos) VALUES (@p0, @p1, @p2, @p3)", 5, "CAR", "Carinjenje", 1500D)
        Unesi("INSERT INTO dbo.UgovorenaKamata (UgovorID, RedniBroj, [OD], [DO], Iznos) VALUES (@p0, @p1, @p2, @p3, @p4)", 5, 1, 0, 30, 0.5D)

        Dim User As New clsUgovoriUser
        Dim dt = User.UcitajUgovore()
        Assert.Equal(2, dt.Rows.Count)
        ' TipSK is not inserted but appears in the loaded table; in both rows it equals the first
        ' letter of TipNaziv, Z for Zastupanje and F for Finansiranje.
        Assert.Equal("Z", CStr(dt.Select("UgovorID = 5").Single()("TipSK")))
        Assert.Equal("F", CStr(dt.Select("UgovorID = 6").Single()("TipSK")))

        ' DajUgovor fills contract 5 and its four child tables; each Single below shows exactly
        ' one row per table.
        Dim ds = User.DajUgovor(5)
        Assert.Equal("U-5/2026", ds.Ugovor.Single().BrojUgovora)
        Assert.Equal("Centrala", ds.Ugovor_OrgJed.Single().NazivOrgJed)
        Assert.Equal("Carinjenje", ds.Ugovor_VrstaUsluge.Single().VrstaUslugeNaziv)
        Assert.Equal(1500D, ds.UgovorCene.Single().Iznos)
        ' The DO column is read through the typed row property _DO.
        Assert.Equal(30, ds.UgovorenaKamata.Single()._DO)
    End Sub

End Class
