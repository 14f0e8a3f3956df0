' Checks the read side of clsSifarnikUser for reference tables: job kinds, the customs tariff
' outline, the code list version dates and many flat code lists. Each test builds a fresh database
' with TestBaza.NovaBaza and inserts rows straight into the tables with Unesi. It then reads them
' back through one Popuni or Ucitaj call and asserts on a few columns. UnesiPoslove seeds the
' three-level chain of kind, subkind and procedure that three tests share. It must run after
' NovaBaza, because its inserts go to the database that call points the connection at.
Imports Logistic.Data

''' <summary>
''' Code lists and the customs tariff (clsSifarnikUser). They are reference data that no job writes,
''' so each test puts its rows in with its own SQL and reads them through the job.
''' </summary>
Public Class SifarniciTests

    ''' <summary>
    ''' Seeds kinds 1 and 2, subkind 4 under kind 1 and subkind 1 under kind 2, and procedures 4000
    ''' under subkind 4 and 1000 under subkind 1. Because subkind 1 belongs to kind 2, an ID never
    ''' equals its parent, so the lookups can show they follow the parent link rather than echoing
    ''' an ID.
    ''' </summary>
    Private Shared Sub UnesiPoslove()
        Unesi("INSERT INTO dbo.PosaoVrsta (PosaoVrstaID, Naziv) VALUES (@p0, @p1)", 1, "Uvoz")
        Unesi("INSERT INTO dbo.PosaoVrsta (PosaoVrstaID, Naziv) VALUES (@p0, @p1)", 2, "Izvoz")
        Unesi("INSERT INTO dbo.PosaoPodvrsta (PodvrstaID, PosaoVrstaID, Naziv) VALUES (@p0, @p1, @p2)", 4, 1, "Slobodan promet")
        Unesi("INSERT INTO dbo.PosaoPodvrsta (PodvrstaID, PosaoVrstaID, Naziv) VALUES (@p0, @p1, @p2)", 1, 2, "Izvoz")
        Unesi("INSERT INTO dbo.PosaoPostupak (PostupakID, PodvrstaID, Naziv) VALUES (@p0, @p1, @p2)", 4000, 4, "Stavljanje u slobodan promet")
        Unesi("INSERT INTO dbo.PosaoPostupak (PostupakID, PodvrstaID, Naziv) VALUES (@p0, @p1, @p2)", 1000, 1, "Trajni izvoz")
    End Sub

    <Fact>
    Public Sub PopuniVrsteDokumenata_VracaVrstePodvrsteIPostupke()
        Dim Folder = TestBaza.NovaBaza()
        UnesiPoslove()

        Dim ds As DSPosao = New clsSifarnikUser().PopuniVrsteDokumenata()

        ' Kinds come back as Uvoz then Izvoz, that is by ID 1, 2 and not by name, since Izvoz
        ' would sort first.
        Assert.Equal(New String() {"Uvoz", "Izvoz"}, ds.PosaoVrsta.Select(Function(r) CStr(r("Naziv"))).ToArray())
        ' Subkind 1 must report parent kind 2, which tells the parent column apart from the row's
        ' own ID.
        Assert.Equal(2, CInt(ds.PosaoPodvrsta.Single(Function(r) CInt(r("PodvrstaID")) = 1)("PosaoVrstaID")))
        ' Procedure 4000 was inserted first, yet the result is 1000, 4000, so procedures are
        ' ordered by ID.
        Assert.Equal(New Integer() {1000, 4000}, ds.PosaoPostupak.Select(Function(r) CInt(r("PostupakID"))).ToArray())
    End Sub

    <Fact>
    Public Sub PopuniPostupke_VracaPostupkePoSifri()
        Dim Folder = TestBaza.NovaBaza()
        UnesiPoslove()

        Dim dt As DataTable = New clsSifarnikUser().PopuniPostupke()

        Assert.Equal(2, dt.Rows.Count)
        ' The same ordering by code holds here: row 0 is 1000 and row 1 is 4000, whose name is
        ' checked.
        Assert.Equal(1000, CInt(dt.Rows(0)("PostupakID")))
        Assert.Equal("Stavljanje u slobodan promet", CStr(dt.Rows(1)("Naziv")))
    End Sub

    <Fact>
    Public Sub VratiPosaoZaPostupak_VracaVrstuPoslaIliNulu()
        Dim Folder = TestBaza.NovaBaza()
        UnesiPoslove()
        Dim Sifarnik As New clsSifarnikUser

        ' Each lookup walks procedure to subkind to kind: 4000 gives subkind 4 and then kind 1,
        ' and 1000 gives subkind 1 and then kind 2. An unknown procedure such as 7100 gives 0
        ' instead of an error.
        Assert.Equal(1, Sifarnik.VratiPosaoZaPostupak(4000))
        Assert.Equal(2, Sifarnik.VratiPosaoZaPostupak(1000))
        Assert.Equal(0, Sifarnik.VratiPosaoZaPostupak(7100))
    End Sub

    <Fact>
    Public Sub PopuniCarinskuTarifu_GradiListuOdeljakaSaGlavama()
        Dim Folder = TestBaza.NovaBaza()
        ' Sections and chapters are inserted out of order, so the result shows the list is sorted
        ' by section and then by chapter ID.
        Unesi("INSERT INTO dbo.Odeljak (OdeljakID, OdeljakNaziv, OdeljakOpis) VALUES (@p0, @p1, @p2)", 2, "II", "Biljni proizvodi")
        Unesi("INSERT INTO dbo.Odeljak (OdeljakID, OdeljakNaziv, OdeljakOpis) VALUES (@p0, @p1, @p2)", 1, "I", "Žive životinje")
        Unesi("INSERT INTO dbo.Glava (GlavaID, OdeljakID, GlavaNaziv, GlavaOpis) VALUES (@p0, @p1, @p2, @p3)", 6, 2, "06", "Živo drveće")
        Unesi("INSERT INTO dbo.Glava (GlavaID, OdeljakID, GlavaNaziv, GlavaOpis) VALUES (@p0, @p1, @p2, @p3)", 1, 1, "01", "Žive životinje")
        Unesi("INSERT INTO dbo.Glava (GlavaID, OdeljakID, GlavaNaziv, GlavaOpis) VALUES (@p0, @p1, @p2, @p3)", 3, 1, "03", "Ribe")
        ' A chapter of a section that does not exist does not appear in the list.
        Unesi("INSERT INTO dbo.Glava (GlavaID, OdeljakID, GlavaNaziv, GlavaOpis) VALUES (@p0, @p1, @p2, @p3)", 99, 21, "99", "Bez odeljka")

        Dim ds As DSTarifa = New clsSifarnikUser().PopuniCarinskuTarifu()

        ' Each section becomes a header row of the bracketed section name, two spaces and the
        ' description. Its chapters follow as four spaces, the chapter number, ". " and the
        ' chapter description. Chapter 1 shows as "1." although its GlavaNaziv is "01", so the
        ' label does not copy GlavaNaziv as text.
        Assert.Equal(New String() {"[I]  Žive životinje", "    1. Žive životinje", "    3. Ribe", "[II]  Biljni proizvodi", "    6. Živo drveće"},
                     ds.OdeljakGlava.Select(Function(r) r.Naziv).ToArray())
        Assert.Equal(New Integer() {1, 1, 1, 2, 2}, ds.OdeljakGlava.Select(Function(r) r.OdeljakID).ToArray())
        ' Header rows carry GlavaID 0 together with their section's OdeljakID, which sets them
        ' apart from chapter rows.
        Assert.Equal(New Integer() {0, 1, 3, 0, 6}, ds.OdeljakGlava.Select(Function(r) r.GlavaID).ToArray())
        ' Opis is an empty string on every row, header or chapter.
        Assert.All(ds.OdeljakGlava, Sub(r) Assert.Equal("", r.Opis))
        ' HasChanges is False, so the built rows are accepted before the dataset is returned, and
        ' a later save would not treat them as new.
        Assert.False(ds.HasChanges())
    End Sub

    <Fact>
    Public Sub UcitajDatumeSifarnika_VracaDvaRedaSaDatumima()
        Dim Folder = TestBaza.NovaBaza()
        Dim DatumTarife As New Date(2024, 3, 1)
        Dim DatumSifarnika As New Date(2024, 2, 15, 10, 30, 0)
        Unesi("INSERT INTO dbo.VerzijaSifarnika (DatumCarinskeTarife, DatumSifarnika) VALUES (@p0, @p1)", DatumTarife, DatumSifarnika)

        Dim Tekst As String = New clsSifarnikUser().UcitajDatumeSifarnika()

        ' The expected text uses the same Date.ToString as the code, so the check holds under any
        ' culture. The two labels are followed by two and three tabs respectively, and each line
        ' ends with vbCrLf.
        Assert.Equal("    Carinska tarifa: " & vbTab & vbTab & DatumTarife.ToString() & vbCrLf &
                     "    Šifarnik: " & vbTab & vbTab & vbTab & DatumSifarnika.ToString() & vbCrLf, Tekst)
    End Sub

    <Fact>
    Public Sub PopuniSifarnik_VracaSveSifarnike()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.Zemlje (Sifra, Naziv) VALUES (@p0, @p1)", "RS", "Srbija")
        Unesi("INSERT INTO dbo.Valute (Sifra, Naziv) VALUES (@p0, @p1)", "EUR", "Evro")
        Unesi("INSERT INTO dbo.Carinarnice (Sifra, Naziv) VALUES (@p0, @p1)", "10005", "Beograd")
        Unesi("INSERT INTO dbo.JediniceMere (Sifra, Naziv) VALUES (@p0, @p1)", "KGM", "Kilogram")
        Unesi("INSERT INTO dbo.VrstePakovanja (Sifra, Naziv) VALUES (@p0, @p1)", "CT", "Karton")

        ' One row in each of five tables shows that each table of DSSifarnik is filled from its
        ' own source table.
        Dim ds As DSSifarnik = New clsSifarnikUser().PopuniSifarnik()

        Assert.Equal("Srbija", CStr(ds.Zemlje.Rows(0)("Naziv")))
        Assert.Equal("Evro", CStr(ds.Valute.Rows(0)("Naziv")))
        Assert.Equal("Beograd", CStr(ds.Carinarnice.Rows(0)("Naziv")))
        Assert.Equal("Kilogram", CStr(ds.JediniceMere.Rows(0)("Naziv")))
        Assert.Equal("Karton", CStr(ds.VrstePakovanja.Rows(0)("Naziv")))
    End Sub

    <Fact>
    Public Sub PopuniAdresar_VracaAdrese()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.Adresar (AdresarID, Naziv, Adresa, Mesto, Zemlja, PIB) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", 1, "Primalac d.o.o.", "Glavna 1", "Beograd", "RS", "100000001")

        Dim ds As DSAdresar = New clsSifarnikUser().PopuniAdresar()

        ' Assert.Single also requires that exactly one address row comes back.
        Assert.Equal("Primalac d.o.o.", CStr(Assert.Single(ds.Adresar)("Naziv")))
        Assert.Equal("100000001", CStr(ds.Adresar.Rows(0)("PIB")))
    End Sub

    <Fact>
    Public Sub PopuniKoletarnuTaksu_VracaTakse()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.KoletarnaTaksa (Sifra, Naziv, Iznos) VALUES (@p0, @p1, @p2)", "K1", "Paket do 2 kg", 150.5D)

        Dim ds As DSKoletarnaTaksa = New clsSifarnikUser().PopuniKoletarnuTaksu()

        ' The decimal amount keeps its fraction through the round trip: 150.5 goes in and 150.5
        ' comes out.
        Assert.Equal(150.5D, CDec(Assert.Single(ds.KoletarnaTaksa)("Iznos")))
    End Sub

    <Fact>
    Public Sub PopuniTroskoveR44_VracaTroskove()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.TroskoviR44 (Sifra, Naziv, CarinaPorez, TipTroska) VALUES (@p0, @p1, @p2, @p3)", "T1", "Prevoz", 1, 2)

        Dim ds As DSTroskoviR44 = New clsSifarnikUser().PopuniTroskoveR44()

        Assert.Equal("Prevoz", CStr(Assert.Single(ds.TroskoviR44)("Naziv")))
        Assert.Equal(2, CInt(ds.TroskoviR44.Rows(0)("TipTroska")))
    End Sub

    <Fact>
    Public Sub PopuniPovlastice_IPovlasticeEU_CitajuSvojeSifarnike()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.Povlastice (Sifra, Naziv) VALUES (@p0, @p1)", "100", "Bez povlastice")
        Unesi("INSERT INTO dbo.PovlasticeEU (Sifra, Naziv) VALUES (@p0, @p1)", "300", "Povlastica EU")
        Dim Sifarnik As New clsSifarnikUser

        ' Both calls return a dataset with a Povlastice table, but each reads its own source. The
        ' plain call sees only code 100, and the EU call only code 300.
        Assert.Equal("Bez povlastice", CStr(Assert.Single(Sifarnik.PopuniPovlastice().Povlastice)("Naziv")))
        Assert.Equal("Povlastica EU", CStr(Assert.Single(Sifarnik.PopuniPovlasticeEU().Povlastice)("Naziv")))
    End Sub

    <Fact>
    Public Sub PopuniPoreze_VracaPoreze()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.Porezi (SifraPorez, Naziv, IznosPorez) VALUES (@p0, @p1, @p2)", "1", "PDV", 20D)

        Dim ds As DSPorezi = New clsSifarnikUser().PopuniPoreze()

        Assert.Equal(20D, CDec(Assert.Single(ds.Porezi)("IznosPorez")))
    End Sub

    <Fact>
    Public Sub PopuniAkcize_VracaAkcize()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.Akcize (SifraAkciza, Naziv, AkcizaIznos, AkcizaJM, AkcizaProcenat) VALUES (@p0, @p1, @p2, @p3, @p4)", "A1", "Cigarete", 84.25D, "KOM", 33D)

        Dim ds As DSAkcize = New clsSifarnikUser().PopuniAkcize()

        Assert.Equal(84.25D, CDec(Assert.Single(ds.Akcize)("AkcizaIznos")))
        Assert.Equal("KOM", CStr(ds.Akcize.Rows(0)("AkcizaJM")))
    End Sub

    <Fact>
    Public Sub PopuniPPDazbine_VracaDazbine()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.PPDazbine (TarifnaOznaka, PPDazbina, PPJM) VALUES (@p0, @p1, @p2)", "0201100000", 12.5D, "KGM")

        Dim ds As DSPPDazbine = New clsSifarnikUser().PopuniPPDazbine()

        Assert.Equal(12.5D, CDec(Assert.Single(ds.PPDazbine)("PPDazbina")))
    End Sub

    <Fact>
    Public Sub PopuniSezonskeStope_VracaStope()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.SezonskeStope (TarifnaOznaka, SezonskaStopa, SStpDatumOD, SStpDatumDO) VALUES (@p0, @p1, @p2, @p3)", "0702000000", 30D, "01.06.", "30.09.")

        Dim ds As DSSezonskeStope = New clsSifarnikUser().PopuniSezonskeStope()

        Assert.Equal(30D, CDec(Assert.Single(ds.SezonskeStope)("SezonskaStopa")))
        ' The season bounds are day-and-month text such as "01.06.", stored and returned as
        ' strings, not dates.
        Assert.Equal("30.09.", CStr(ds.SezonskeStope.Rows(0)("SStpDatumDO")))
    End Sub

    <Fact>
    Public Sub PopuniPovlasticeStope_VracaStope()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.PovlasticaStopa (TarifnaOznaka, Zemlja, Povlastica, Stopa) VALUES (@p0, @p1, @p2, @p3)", "0702000000", "MK", "350", 0D)

        Dim ds As DSPovlasticaStopa = New clsSifarnikUser().PopuniPovlasticeStope()

        Assert.Equal("MK", CStr(Assert.Single(ds.PovlasticaStopa)("Zemlja")))
    End Sub

    <Fact>
    Public Sub PopuniKvote_VracaKvote()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.Kvote (BrojKvote, TarifnaOznaka, Opis, DatumOD, DatumDO) VALUES (@p0, @p1, @p2, @p3, @p4)", "09.1234", "1701999000", "Šećer", New Date(2024, 1, 1), New Date(2024, 12, 31))

        Dim ds As DSKvote = New clsSifarnikUser().PopuniKvote()

        Assert.Equal("Šećer", CStr(Assert.Single(ds.Kvote)("Opis")))
        ' Quota dates come back as Date values equal to those inserted.
        Assert.Equal(New Date(2024, 12, 31), CDate(ds.Kvote.Rows(0)("DatumDO")))
    End Sub

    <Fact>
    Public Sub PopuniCTPosebneOznake_VracaOznake()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.CTPosebneOznake (TarifnaOznaka, Oznaka, Opis) VALUES (@p0, @p1, @p2)", "2208000000", "AK", "Akcizni proizvod")

        Dim ds As DSCTPosebneOznake = New clsSifarnikUser().PopuniCTPosebneOznake()

        Assert.Equal("AK", CStr(Assert.Single(ds.CTPosebneOznake)("Oznaka")))
    End Sub

    <Fact>
    Public Sub PopuniNaknade_VracajuSvakaSvojuNaknadu()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.NaknadaRezerve (TarifnaOznaka, Iznos, JM) VALUES (@p0, @p1, @p2)", "2710124100", 1.5D, "LTR")
        Unesi("INSERT INTO dbo.NaknadaEE (TarifnaOznaka, Iznos, JM) VALUES (@p0, @p1, @p2)", "8418102000", 2.5D, "KGM")
        Unesi("INSERT INTO dbo.NaknadaEkoTaksa (TarifnaOznaka, Iznos, JM) VALUES (@p0, @p1, @p2)", "4011100000", 3.5D, "KGM")
        Dim Sifarnik As New clsSifarnikUser

        ' Each fee call reads only its own table, and the amounts 1.5, 2.5 and 3.5 tell the three
        ' apart.
        Assert.Equal(1.5D, CDec(Assert.Single(Sifarnik.PopuniNaknadaRezerve().NaknadaRezerve)("Iznos")))
        Assert.Equal(2.5D, CDec(Assert.Single(Sifarnik.PopuniNaknadaEE().NaknadaEE)("Iznos")))
        Assert.Equal(3.5D, CDec(Assert.Single(Sifarnik.PopuniNaknadaEkoTaksa().NaknadaEkoTaksa)("Iznos")))
    End Sub

    <Fact>
    Public Sub UcitajKodeksSifara_VracaSifrePoRubrikama()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.KodeksSifara (Rubrika, Sifra, Naziv) VALUES (@p0, @p1, @p2)", "20", "EXW", "Franko fabrika")

        Dim ds As DSKodeksSifara = New clsSifarnikUser().UcitajKodeksSifara()

        Assert.Equal("Franko fabrika", CStr(Assert.Single(ds.KodeksSifara)("Naziv")))
    End Sub

    <Fact>
    Public Sub UcitajPregledeStopa_DodajuNaimenovanjeIzTarife()
        Dim Folder = TestBaza.NovaBaza()
        ' Only the cigarette tariff line has an excise code. The excise view therefore has one
        ' row, linked back to tariff code 2402209000, while the tomato line supplies Naimenovanje
        ' for the duty and seasonal views.
        Unesi("INSERT INTO dbo.CarinskaTarifa (TarifnaOznaka, Naimenovanje, SifraAkciza) VALUES (@p0, @p1, @p2)", "2402209000", "Cigarete", "A1")
        Unesi("INSERT INTO dbo.CarinskaTarifa (TarifnaOznaka, Naimenovanje) VALUES (@p0, @p1)", "0702000000", "Paradajz")
        Unesi("INSERT INTO dbo.Akcize (SifraAkciza, Naziv, AkcizaIznos, AkcizaJM, AkcizaProcenat) VALUES (@p0, @p1, @p2, @p3, @p4)", "A1", "Cigarete", 84.25D, "KOM", 33D)
        Unesi("INSERT INTO dbo.PPDazbine (TarifnaOznaka, PPDazbina, PPJM) VALUES (@p0, @p1, @p2)", "0702000000", 12.5D, "KGM")
        Unesi("INSERT INTO dbo.SezonskeStope (TarifnaOznaka, SezonskaStopa, SStpDatumOD, SStpDatumDO) VALUES (@p0, @p1, @p2, @p3)", "0702000000", 30D, "01.06.", "30.09.")
        Dim Sifarnik As New clsSifarnikUser

        ' Each overview row adds the tariff name Paradajz, matched on tariff code 0702000000, next
        ' to its rate columns.
        Dim PP = Assert.Single(Sifarnik.UcitajPPDazbine().PPDazbinePregled)
        Assert.Equal("Paradajz", CStr(PP("Naimenovanje")))
        Assert.Equal(12.5D, CDec(PP("PPDazbina")))
        Dim Sezonska = Assert.Single(Sifarnik.UcitajSezonskeStope().SezonskeStopePregled)
        Assert.Equal("Paradajz", CStr(Sezonska("Naimenovanje")))
        Assert.Equal(30D, CDec(Sezonska("SezonskaStopa")))
        Dim Akciza = Assert.Single(Sifarnik.UcitajAkcize().AkcizePregled)
        Assert.Equal("2402209000", CStr(Akciza("TarifnaOznaka")))
        Assert.Equal(84.25D, CDec(Akciza("AkcizaIznos")))
    End Sub

    <Fact>
    Public Sub UcitajOtrove_VracaOtrove()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.Otrovi (Sifra, Naziv, TarifnaOznaka) VALUES (@p0, @p1, @p2)", "O1", "Arsen", "2804800000")

        Dim ds As DSOtrovi = New clsSifarnikUser().UcitajOtrove()

        Assert.Equal("Arsen", CStr(Assert.Single(ds.Otrovi)("Naziv")))
    End Sub

    <Fact>
    Public Sub UcitajZemljeEU_IEAEU_CitajuSvojeSifarnike()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.ZemljeEU (Sifra, Naziv) VALUES (@p0, @p1)", "AT", "Austrija")
        Unesi("INSERT INTO dbo.ZemljeEAEU (Sifra, Naziv) VALUES (@p0, @p1)", "KZ", "Kazahstan")
        Dim Sifarnik As New clsSifarnikUser

        Assert.Equal("Austrija", CStr(Assert.Single(Sifarnik.UcitajZemljeEU().ZemljeEU)("Naziv")))
        Assert.Equal("Kazahstan", CStr(Assert.Single(Sifarnik.UcitajZemljeEAEU().ZemljeEAEU)("Naziv")))
    End Sub

    <Fact>
    Public Sub UcitajEUPovlastice_VracaStopeTePovlastice()
        Dim Folder = TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.EUPovlastica (SifraPovlastice, TarifnaOznaka, EUStopa, EUPovlasticaIznos) VALUES (@p0, @p1, @p2, @p3)", "300", "0702000000", 0D, 5D)
        Unesi("INSERT INTO dbo.EUPovlastica (SifraPovlastice, TarifnaOznaka, EUStopa, EUPovlasticaIznos) VALUES (@p0, @p1, @p2, @p3)", "310", "0702000000", 2D, 0D)

        ' Two EU preference rows share a tariff code, and passing code 310 must return only its
        ' own row, whose rate is 2.
        Dim ds As DSEUPovlastica = New clsSifarnikUser().UcitajEUPovlastice("310")

        Assert.Equal(2D, CDec(Assert.Single(ds.EUPovlastica)("EUStopa")))
    End Sub

    <Fact>
    Public Sub UcitajOrgJedinice_VracaOrganizacioneJedinice()
        Dim Folder = TestBaza.NovaBaza()
        Dim O As New clsOrgJed
        O.OrgJedID = "BG1"
        O.Naziv = "Beograd centar"
        O.Mesto = "Beograd"
        O.OJNAPID = "NAP1"
        ' Unlike the other tests, this one writes the org unit through clsOrgJedUser.SnimiOrgJed,
        ' and the list read through clsSifarnikUser must show it.
        Call New clsOrgJedUser().SnimiOrgJed(O)

        Dim ds As DSOrgJed = New clsSifarnikUser().UcitajOrgJedinice()

        Assert.Equal("Beograd centar", Assert.Single(ds.OrgJed).Naziv)
    End Sub

End Class
