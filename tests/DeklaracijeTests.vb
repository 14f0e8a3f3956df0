' Exercises the declaration User classes against a fresh database from TestBaza.NovaBaza in each
' test. Objects are filled, saved, read back and compared with Uporedi, whose third argument names
' the properties left out of the comparison. Saving requires an owner registered through
' SnimiKorisnika, so a save by an unknown KorisnikID is refused. Each save keeps an Izmena byte
' array as a version: a save that carries a version other than the stored one fails with a message
' containing "izmenio drugi korisnik". The demo limits are five new declarations and item numbers
' up to ten.
Imports Logistic.Data

''' <summary>
''' Customs declarations (JCI), summary declarations and KC delivery, run through clsJCIUser,
''' clsSazetaUser and clsKCUser against a fresh database.
''' </summary>
Public Class DeklaracijeTests

    ''' <summary>
    ''' Owner of every declaration built in this class; SnimiKorisnika registers this same value so
    ''' that saves pass the rights check.
    ''' </summary>
    Private Const KorisnikID As String = "1234567890123"

    ''' <summary>A new declaration with one item, one of its duties and one attached document.</summary>
    Private Shared Function NovaDeklaracija() As clsDeklaracija
        ' Builds the declaration in memory only. BrojDokumenta is assigned later by
        ' SnimiDeklaraciju, for example "000001" for the first save in a fresh database.
        Dim Deklaracija As New clsDeklaracija(40, True)
        Deklaracija.KorisnikID = KorisnikID
        Deklaracija.OrgJedID = "01"
        Deklaracija.Datum = New Date(2026, 12, 14)
        Deklaracija.TipDokumenta = TipDokumenta.Lokalni
        Deklaracija.RUB1P1 = "IM"
        Deklaracija.RUB8P1 = "Primalac d.o.o."
        Deklaracija.RUB22P2 = 1500.5D
        ' Naimenovanja(0) and its Obracuni(0) already exist after construction, so the item and
        ' its first duty row are filled in place rather than added.
        Dim Naim As clsNaimenovanje = Deklaracija.Naimenovanja(0)
        Naim.RUB31P4 = "Vijci"
        Naim.RUB33P1 = "73181595"
        Naim.RUB35P1 = 120.25D
        Naim.Obracuni(0).Vrsta = "A00"
        Naim.Obracuni(0).Iznos = "150"
        ' Attached documents start empty and must be added. This single document is the one the
        ' ObrisiIspravu test expects to disappear.
        Dim Isprava As New clsPrilozeneIsprave
        Isprava.RedniBroj = 1
        Isprava.Sifra = "F01"
        Isprava.OriginalDok = "Faktura 7/2026"
        Naim.PrilozeneIsprave.Add(Isprava)
        Return Deklaracija
    End Function

    ''' <summary>
    ''' Registers the owner before saving, so callers only need a fresh database. The returned
    ''' object carries the assigned number and the Izmena from that save.
    ''' </summary>
    Private Shared Function SnimljenaDeklaracija() As clsDeklaracija
        SnimiKorisnika(KorisnikID, "01")
        Dim Deklaracija As clsDeklaracija = NovaDeklaracija()
        Call New clsJCIUser().SnimiDeklaraciju(Deklaracija)
        Return Deklaracija
    End Function

#Region "JCI"

    <Fact>
    Public Sub SnimiDeklaraciju_NovaDobijaBrojIOtvaraSeSaNaimenovanjem()
        ' Popuni gets BrojDokumenta in its list, so the number is left for the save to assign. The
        ' fields set after it need specific values.
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Deklaracija As New clsDeklaracija(40, True)
        Popuni(Deklaracija, {"BrojDokumenta"})
        Deklaracija.KorisnikID = KorisnikID
        Deklaracija.TipDokumenta = TipDokumenta.Lokalni
        Deklaracija.Datum = New Date(2026, 12, 14)
        Deklaracija.SpecifikacijaVozila = True
        Deklaracija.SpisakPosiljke = True
        Deklaracija.KCDatum = New Date(2026, 12, 10)
        Deklaracija.KCStatus = 2
        Dim Naim As clsNaimenovanje = Deklaracija.Naimenovanja(0)
        Popuni(Naim, {"BrojDeklaracije", "RedniBroj"})
        Naim.SpecifikacijaIsprava = True
        Naim.SpecifikacijaR44 = True
        ' Every duty row of the item is filled, not only the first, because the reload below
        ' compares all nine by position.
        For Each Obracun As clsObracunDazbina In Naim.Obracuni
            Popuni(Obracun, {"BrojDeklaracije", "NaimRBr", "RedniBroj"})
        Next
        Dim Isprava As New clsPrilozeneIsprave With {.RedniBroj = 1, .NaimRBr = 1}
        Popuni(Isprava, {"BrojDeklaracije", "NaimRBr", "RedniBroj"})
        Naim.PrilozeneIsprave.Add(Isprava)

        Call New clsJCIUser().SnimiDeklaraciju(Deklaracija)

        ' The first save in a fresh database gets "000001", and the number is also written into
        ' the item's BrojDeklaracije.
        Assert.Equal("000001", Deklaracija.BrojDokumenta)
        Assert.Equal("000001", Naim.BrojDeklaracije)
        Dim Otvorena As clsDeklaracija = New clsJCIUser().OtvoriDeklraciju(Deklaracija.BrojDokumenta)
        ' OtvoriDeklraciju reads no BrojOriginalDokumenta and sets Ucitavanje itself.
        Uporedi(Deklaracija, Otvorena, {"BrojOriginalDokumenta", "Ucitavanje"})
        Assert.Equal(1, Otvorena.Naimenovanja.Count)
        Dim Otvoreno As clsNaimenovanje = Otvorena.Naimenovanja(0)
        ' Item fields that OtvoriDeklraciju does not read back.
        Uporedi(Naim, Otvoreno, {"StopaPoreza", "RUB34P2", "KorigovanaCena", "ObracunajKorigovanu", "ImaEUR", "BrutoTemp", "Izabran"})
        ' Nine duty rows come back. The loop indexes the source item with 0 to 8, so the source
        ' item must hold at least nine rows as well.
        Assert.Equal(9, Otvoreno.Obracuni.Count)
        For i As Integer = 0 To 8
            Uporedi(Naim.Obracuni(i), Otvoreno.Obracuni(i), {})
        Next
        Assert.Equal(1, Otvoreno.PrilozeneIsprave.Count)
        ' Izabrana is a selection mark that OtvoriDeklraciju does not read back.
        Uporedi(Isprava, Otvoreno.PrilozeneIsprave(0), {"Izabrana"})
    End Sub

    <Fact>
    Public Sub SnimiDeklaraciju_PostojecaSeMenjaSaTekucomIzmenomAZastarelaSeOdbija()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        ' Keeps the version from the first save so it can be replayed later as a stale one.
        Dim Stara As Byte() = Deklaracija.Izmena

        Deklaracija.RUB8P1 = "Drugi primalac"
        ' Saving an existing number updates it in place: the number stays "000001" and the object
        ' gets a new Izmena.
        JCI.SnimiDeklaraciju(Deklaracija)
        Assert.NotEqual(Stara, Deklaracija.Izmena)
        Assert.Equal("000001", Deklaracija.BrojDokumenta)
        Assert.Equal("Drugi primalac", JCI.OtvoriDeklraciju("000001").RUB8P1)

        ' Restoring the old version makes the object look as if another user had saved in between,
        ' so this save is refused.
        Deklaracija.Izmena = Stara
        Dim ex = Assert.Throws(Of Exception)(Sub() JCI.SnimiDeklaraciju(Deklaracija))
        Assert.Contains("izmenio drugi korisnik", ex.Message)
    End Sub

    <Fact>
    Public Sub SnimiDeklaraciju_KorisnikBezPravaSeOdbija()
        TestBaza.NovaBaza()
        ' SnimiKorisnika is not called, so the owner is unknown in the fresh database and the
        ' rights check fails.
        Dim ex = Assert.Throws(Of Exception)(Sub() Call New clsJCIUser().SnimiDeklaraciju(NovaDeklaracija()))
        Assert.Equal("Korisnik nema pravo da menja dokument!", ex.Message)
    End Sub

    <Fact>
    Public Sub SnimiDeklaraciju_BezNaimenovanjaSeOdbija()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        ' The parameterless constructor gives a declaration with no items, unlike the (40, True)
        ' overload used elsewhere, and such a declaration is refused.
        Dim Deklaracija As New clsDeklaracija()
        Deklaracija.KorisnikID = KorisnikID
        Dim ex = Assert.Throws(Of Exception)(Sub() Call New clsJCIUser().SnimiDeklaraciju(Deklaracija))
        Assert.Equal("Deklaracija nema naimenovanja!", ex.Message)
    End Sub

    <Fact>
    Public Sub SnimiDeklaraciju_DemoOdbijaSestuNovu()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim JCI As New clsJCIUser
        ' These five new declarations use up the demo allowance and are numbered "000001" to
        ' "000005".
        For i As Integer = 1 To 5
            JCI.SnimiDeklaraciju(NovaDeklaracija())
        Next
        ' A number that isn't stored is no new document: refused, nothing inserted
        Dim Izmisljena As clsDeklaracija = NovaDeklaracija()
        ' A number that was never stored is taken as an update of a missing row. It fails the
        ' version check instead of being inserted, as ProveriDeklaraciju then confirms.
        Izmisljena.BrojDokumenta = "000777"
        Assert.Contains("izmenio drugi korisnik", Assert.Throws(Of Exception)(Sub() JCI.SnimiDeklaraciju(Izmisljena)).Message)
        Assert.False(JCI.ProveriDeklaraciju("000777"))
        ' The sixth new declaration hits the demo limit, and "000006" is never created.
        Dim ex = Assert.Throws(Of Exception)(Sub() JCI.SnimiDeklaraciju(NovaDeklaracija()))
        Assert.StartsWith("Koristite DEMO verziju programa!", ex.Message)
        Assert.False(JCI.ProveriDeklaraciju("000006"))
    End Sub

    <Fact>
    Public Sub InsertIObrisiNaimenovanje()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        ' Adds a second item to the saved declaration. InsertNaimenovanje needs the declaration's
        ' current Izmena, which here is the one from the save.
        Dim Naim As New clsNaimenovanje(True)
        Naim.BrojDeklaracije = Deklaracija.BrojDokumenta
        Naim.RedniBroj = 2
        Naim.RUB31P4 = "Matice"

        JCI.InsertNaimenovanje(Naim, Deklaracija.Izmena)
        Dim Otvorena As clsDeklaracija = JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta)
        Assert.Equal(2, Otvorena.Naimenovanja.Count)
        Assert.Equal("Matice", Otvorena.Naimenovanja(1).RUB31P4)

        ' Deletion passes the version read back after the insert, which is the declaration's
        ' current version at that point.
        JCI.ObrisiNaimenovanje(Naim, Otvorena.Izmena)
        Assert.Equal(1, JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta).Naimenovanja.Count)
    End Sub

    <Fact>
    Public Sub InsertNaimenovanje_DemoOdbijaJedanaestoAZastarelaIzmenaSeOdbija()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        Dim Naim As New clsNaimenovanje(True)
        Naim.BrojDeklaracije = Deklaracija.BrojDokumenta

        ' Item number 11 is over the demo limit and is refused even with the current version;
        ' number 10 below is allowed.
        Naim.RedniBroj = 11
        Dim ex = Assert.Throws(Of Exception)(Sub() JCI.InsertNaimenovanje(Naim, Deklaracija.Izmena))
        Assert.StartsWith("Koristite DEMO verziju programa!", ex.Message)

        Naim.RedniBroj = 10
        ' A version that differs from the stored one is refused, and the declaration still has one
        ' item afterwards.
        ex = Assert.Throws(Of Exception)(Sub() JCI.InsertNaimenovanje(Naim, New Byte(0) {}))
        Assert.Contains("izmenio drugi korisnik", ex.Message)
        Assert.Equal(1, JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta).Naimenovanja.Count)

        ' With the current version, item 10 is stored. It is the second item, at index 1, even
        ' though numbers 2 to 9 do not exist.
        JCI.InsertNaimenovanje(Naim, Deklaracija.Izmena)
        Assert.Equal(10, JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta).Naimenovanja(1).RedniBroj)
    End Sub

    <Fact>
    Public Sub ObrisiIspravu()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        ' Deletes the one attached document that NovaDeklaracija put on the first item, leaving
        ' that item with none.
        JCI.ObrisiIspravu(1, Deklaracija.BrojDokumenta, 1)
        Assert.Equal(0, JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta).Naimenovanja(0).PrilozeneIsprave.Count)
    End Sub

    <Fact>
    Public Sub ProveriDeklaraciju()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        Assert.True(JCI.ProveriDeklaraciju(Deklaracija.BrojDokumenta))
        ' An unknown number yields False rather than an error.
        Assert.False(JCI.ProveriDeklaraciju("999999"))
    End Sub

    <Fact>
    Public Sub DajEPDStatusDeklaracije()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Deklaracija As clsDeklaracija = NovaDeklaracija()
        ' EPDstatus is saved with the declaration and read back on its own by
        ' DajEPDStatusDeklaracije.
        Deklaracija.EPDstatus = 11
        Dim JCI As New clsJCIUser
        JCI.SnimiDeklaraciju(Deklaracija)
        Assert.Equal(11, JCI.DajEPDStatusDeklaracije(Deklaracija.BrojDokumenta))
    End Sub

    <Fact>
    Public Sub SpecifikacijaVozila_SnimaUcitavaIBrise()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Broj As String = SnimljenaDeklaracija().BrojDokumenta
        Dim ds As New DSSpecifikacijaVozila
        ' Two vehicle rows numbered 1 and 2. The rows carry no declaration number; it is passed
        ' separately to SnimiSpecifikacijuVozila.
        For i As Integer = 1 To 2
            Dim Red As DSSpecifikacijaVozila.SpecifikacijaVozilaRow = ds.SpecifikacijaVozila.NewSpecifikacijaVozilaRow()
            Red.RedniBroj = i
            Red.RegBroj = "BG-00" & i
            Red.RegBrojPrikolice = "BG-P" & i
            Red.Zemlja = "RS"
            ds.SpecifikacijaVozila.AddSpecifikacijaVozilaRow(Red)
        Next
        JCI.SnimiSpecifikacijuVozila(Broj, ds)

        ds = JCI.UcitajSpecifikacijuVozila(Broj)
        Assert.Equal(2, ds.SpecifikacijaVozila.Count)
        Assert.Equal("BG-002", ds.SpecifikacijaVozila(1).RegBroj)

        ' Saving the loaded and edited set again stores the change to the existing row.
        ds.SpecifikacijaVozila(1).Zemlja = "HU"
        JCI.SnimiSpecifikacijuVozila(Broj, ds)
        Assert.Equal("HU", JCI.UcitajSpecifikacijuVozila(Broj).SpecifikacijaVozila(1).Zemlja)

        ' Deleting row 1 leaves row 2 with its number unchanged, now at index 0.
        ' ObrisiSpecifikacijuVozila then removes the rest.
        JCI.ObrisiStavkuSpecifikacijeVozila(Broj, 1)
        Assert.Equal(2, JCI.UcitajSpecifikacijuVozila(Broj).SpecifikacijaVozila(0).RedniBroj)
        JCI.ObrisiSpecifikacijuVozila(Broj)
        Assert.Equal(0, JCI.UcitajSpecifikacijuVozila(Broj).SpecifikacijaVozila.Count)
    End Sub

    <Fact>
    Public Sub SpecifikacijaIsprava_SnimaUcitavaIBrise()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Broj As String = SnimljenaDeklaracija().BrojDokumenta
        Dim ds As New DSSpecifikacijaIsprava
        ' Rows 1 and 2 belong to item 1 and row 3 to item 2, so loading per item returns two rows
        ' and one row.
        For i As Integer = 1 To 3
            Dim Red As DSSpecifikacijaIsprava.SpecifikacijaIspravaRow = ds.SpecifikacijaIsprava.NewSpecifikacijaIspravaRow()
            Red.BrojDeklaracije = Broj
            Red.RBNaimenovanje = If(i = 3, 2, 1)
            Red.RedniBroj = i
            Red.CarinskaIspostava = "10"
            Red.VrstaIsprave = "T1"
            Red.BrojIsprave = "123" & i
            Red.Godina = "2026"
            Red.Naimenovanje = 1
            Red.BrutoMasa = 10.5D
            Red.BrojKoleta = 2
            Red.MRN = ""
            ds.SpecifikacijaIsprava.AddSpecifikacijaIspravaRow(Red)
        Next
        ' Unlike the vehicle rows, these rows carry BrojDeklaracije themselves, so no number is
        ' passed.
        JCI.SnimiSpecifikacijuIsprava(ds)

        ds = JCI.UcitajSpecifikacijuIsprava(Broj, 1)
        Assert.Equal(2, ds.SpecifikacijaIsprava.Count)
        Assert.Equal(10.5D, ds.SpecifikacijaIsprava(0).BrutoMasa)

        ds.SpecifikacijaIsprava(0).BrojIsprave = "999"
        JCI.SnimiSpecifikacijuIsprava(ds)
        Assert.Equal("999", JCI.UcitajSpecifikacijuIsprava(Broj, 1).SpecifikacijaIsprava(0).BrojIsprave)

        ' Removes only row 1 of item 1. ObrisiSpecifikacijuIspravaZaNaimenovanje then clears item
        ' 1, while item 2's row stays.
        JCI.ObrisiSpecifikacijuIsprava(Broj, 1, 1)
        Assert.Equal(1, JCI.UcitajSpecifikacijuIsprava(Broj, 1).SpecifikacijaIsprava.Count)
        JCI.ObrisiSpecifikacijuIspravaZaNaimenovanje(Broj, 1)
        Assert.Equal(0, JCI.UcitajSpecifikacijuIsprava(Broj, 1).SpecifikacijaIsprava.Count)
        Assert.Equal(1, JCI.UcitajSpecifikacijuIsprava(Broj, 2).SpecifikacijaIsprava.Count)
    End Sub

    <Fact>
    Public Sub UsitajDeklaracijuZaglavlje()
        TestBaza.NovaBaza()
        Dim Broj As String = SnimljenaDeklaracija().BrojDokumenta
        ' Returns the header as a typed table with one row for the given number.
        Dim Zaglavlje As DSDeklaracija.DeklaracijaDataTable = New clsJCIUser().UsitajDeklaracijuZaglavlje(Broj)
        Assert.Equal(1, Zaglavlje.Count)
        Assert.Equal("Primalac d.o.o.", Zaglavlje(0).RUB8P1)
    End Sub

    <Fact>
    Public Sub UsitajListuDeklaracijaZaglavlje()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim JCI As New clsJCIUser
        For i As Integer = 1 To 3
            JCI.SnimiDeklaraciju(NovaDeklaracija())
        Next
        ' Of the three saved declarations, only the two listed numbers come back, "000002" is
        ' skipped, and the rows arrive in the ascending order asserted below.
        Dim Zaglavlja As DSDeklaracija.DeklaracijaDataTable = JCI.UsitajListuDeklaracijaZaglavlje(New String() {"000001", "000003"})
        Assert.Equal(New String() {"000001", "000003"}, Zaglavlja.Select(Function(r) r.BrojDokumenta).ToArray())
    End Sub

    <Fact>
    Public Sub SnimiBrojKontrolnikZaJCI()
        TestBaza.NovaBaza()
        Dim JCI As New clsJCIUser
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        ' Saving the control number changes the stored version and returns the new one. The Izmena
        ' held by the object passed in is now stale.
        Dim Izmena As Byte() = JCI.SnimiBrojKontrolnikZaJCI(Deklaracija.BrojDokumenta, "K-42")
        Dim Otvorena As clsDeklaracija = JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta)
        Assert.Equal("K-42", Otvorena.BrojKontrolnik)
        Assert.Equal(Otvorena.Izmena, Izmena)
        Assert.NotEqual(Deklaracija.Izmena, Izmena)
    End Sub

#End Region

#Region "Sazeta deklaracija"

    Private Shared Function NovaSazeta() As clsSazetaDeklaracija
        ' The item at Naimenovanja(0) exists after construction and is filled in place.
        Dim Sazeta As New clsSazetaDeklaracija(True)
        Sazeta.KorisnikID = KorisnikID
        Sazeta.OrgJedID = "01"
        Sazeta.Datum = New Date(2026, 12, 14)
        Sazeta.TipDokumenta = TipDokumenta.Lokalni
        Sazeta.RUB1P1 = "SD"
        Sazeta.Naimenovanja(0).RUB8P1 = "Kontejner"
        Sazeta.Naimenovanja(0).RUB10P1 = 2000D
        Sazeta.Naimenovanja(0).BrojRedova = 3
        Return Sazeta
    End Function

    <Fact>
    Public Sub SnimiSazetuDeklaraciju_NovaDobijaBrojIUcitavaSe()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim SD As New clsSazetaUser
        Dim Sazeta As New clsSazetaDeklaracija(True)
        ' As in the JCI round trip, BrojDokumenta is left for the save, which assigns "000001".
        Popuni(Sazeta, {"BrojDokumenta"})
        Sazeta.KorisnikID = KorisnikID
        Sazeta.TipDokumenta = TipDokumenta.Lokalni
        Sazeta.Datum = New Date(2026, 12, 14)
        Sazeta.SpecifikacijaVozila = True
        Popuni(Sazeta.Naimenovanja(0), {"BrojDeklaracije", "RedniBroj"})
        SD.SnimiSazetuDeklaraciju(Sazeta)
        Assert.Equal("000001", Sazeta.BrojDokumenta)

        Dim Ucitana As clsSazetaDeklaracija = SD.UcitajSazetuDeklaraciju(Sazeta.BrojDokumenta)
        Uporedi(Sazeta, Ucitana, {})
        Assert.Equal(1, Ucitana.Naimenovanja.Count)
        Uporedi(Sazeta.Naimenovanja(0), Ucitana.Naimenovanja(0), {})

        ' Ucitana saves with its loaded, current version. Sazeta's version from the first save,
        ' now stale, is then put into Ucitana, so the next save is refused and "SD2" stays stored.
        Ucitana.RUB1P1 = "SD2"
        SD.SnimiSazetuDeklaraciju(Ucitana)
        Ucitana.Izmena = Sazeta.Izmena
        Dim ex = Assert.Throws(Of Exception)(Sub() SD.SnimiSazetuDeklaraciju(Ucitana))
        Assert.Contains("izmenio drugi korisnik", ex.Message)
        Assert.Equal("SD2", SD.UcitajSazetuDeklaraciju("000001").RUB1P1)
    End Sub

    <Fact>
    Public Sub SnimiSazetuDeklaraciju_KorisnikBezPravaIDemoOgranicenje()
        TestBaza.NovaBaza()
        Dim SD As New clsSazetaUser
        ' Before the owner is registered the save is refused. After registration, five saves
        ' succeed and the sixth new one hits the demo limit.
        Dim ex = Assert.Throws(Of Exception)(Sub() SD.SnimiSazetuDeklaraciju(NovaSazeta()))
        Assert.Equal("Korisnik nema pravo da menja dokument!", ex.Message)

        SnimiKorisnika(KorisnikID, "01")
        For i As Integer = 1 To 5
            SD.SnimiSazetuDeklaraciju(NovaSazeta())
        Next
        ' A made-up number is treated as a stale update: it is refused and not created.
        Dim Izmisljena As clsSazetaDeklaracija = NovaSazeta()
        Izmisljena.BrojDokumenta = "000777"
        Assert.Contains("izmenio drugi korisnik", Assert.Throws(Of Exception)(Sub() SD.SnimiSazetuDeklaraciju(Izmisljena)).Message)
        Assert.False(SD.ProveriDeklaraciju("000777"))
        ex = Assert.Throws(Of Exception)(Sub() SD.SnimiSazetuDeklaraciju(NovaSazeta()))
        Assert.StartsWith("Koristite DEMO verziju programa!", ex.Message)
        Assert.False(SD.ProveriDeklaraciju("000006"))
    End Sub

    <Fact>
    Public Sub Sazeta_DodajIObrisiNaimenovanje()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim SD As New clsSazetaUser
        Dim Sazeta As clsSazetaDeklaracija = NovaSazeta()
        SD.SnimiSazetuDeklaraciju(Sazeta)
        Dim Naim As New clsSazetaNaimenovanje
        Naim.BrojDeklaracije = Sazeta.BrojDokumenta
        Naim.RedniBroj = 2
        Naim.RUB8P1 = "Paleta"

        ' Adding an item also checks the header version, so a version that does not match the
        ' stored one is refused.
        Dim ex = Assert.Throws(Of Exception)(Sub() SD.DodajNaimenovanje(Naim, New Byte(0) {}))
        Assert.Contains("izmenio drugi korisnik", ex.Message)
        SD.DodajNaimenovanje(Naim, Sazeta.Izmena)
        Assert.Equal("Paleta", SD.UcitajSazetuDeklaraciju(Sazeta.BrojDokumenta).Naimenovanja(1).RUB8P1)

        ' The same version given to DodajNaimenovanje is still accepted here, so adding an item
        ' leaves that header version usable.
        SD.ObrisiNaimenovanje(Naim, Sazeta.Izmena)
        Assert.Equal(1, SD.UcitajSazetuDeklaraciju(Sazeta.BrojDokumenta).Naimenovanja.Count)
    End Sub

    <Fact>
    Public Sub Sazeta_SpecifikacijaVozila()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim SD As New clsSazetaUser
        Dim Sazeta As clsSazetaDeklaracija = NovaSazeta()
        SD.SnimiSazetuDeklaraciju(Sazeta)
        Dim ds As New DSSpecifikacijaVozila
        Dim Red As DSSpecifikacijaVozila.SpecifikacijaVozilaRow = ds.SpecifikacijaVozila.NewSpecifikacijaVozilaRow()
        Red.RedniBroj = 1
        Red.RegBroj = "NS-111"
        Red.RegBrojPrikolice = ""
        Red.Zemlja = "RS"
        ds.SpecifikacijaVozila.AddSpecifikacijaVozilaRow(Red)
        SD.SnimiSpecifikacijuVozila(Sazeta.BrojDokumenta, ds)

        Assert.Equal("NS-111", SD.UcitajSpecifikacijuVozila(Sazeta.BrojDokumenta).SpecifikacijaVozila(0).RegBroj)
        ' Reading the same number through clsJCIUser returns no rows, so summary and JCI
        ' declarations do not share this vehicle list.
        Assert.Equal(0, New clsJCIUser().UcitajSpecifikacijuVozila(Sazeta.BrojDokumenta).SpecifikacijaVozila.Count)
        SD.ObrisiStavkuSpecifikacijeVozila(Sazeta.BrojDokumenta, 1)
        Assert.Equal(0, SD.UcitajSpecifikacijuVozila(Sazeta.BrojDokumenta).SpecifikacijaVozila.Count)
    End Sub

    <Fact>
    Public Sub Sazeta_ProveriDeklaraciju()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim SD As New clsSazetaUser
        Dim Sazeta As clsSazetaDeklaracija = NovaSazeta()
        SD.SnimiSazetuDeklaraciju(Sazeta)
        Assert.True(SD.ProveriDeklaraciju(Sazeta.BrojDokumenta))
        ' The JCI check does not see a summary declaration saved under the same number.
        Assert.False(New clsJCIUser().ProveriDeklaraciju(Sazeta.BrojDokumenta))
    End Sub

#End Region

#Region "KC"

    <Fact>
    Public Sub KC_DeklaracijaKojaNijeIzKCSeOdbija()
        TestBaza.NovaBaza()
        ' Saved without KCDatum, so both KC calls refuse the declaration.
        Dim Broj As String = SnimljenaDeklaracija().BrojDokumenta
        Dim KC As New clsKCUser
        Dim ex = Assert.Throws(Of Exception)(Sub() KC.KCDostavljen(Broj))
        Assert.Equal("Deklaracija nije iz KC!", ex.Message)
        ex = Assert.Throws(Of Exception)(Sub() KC.KCNijeDostavljen(Broj))
        Assert.Equal("Deklaracija nije iz KC!", ex.Message)
    End Sub

    <Fact>
    Public Sub KC_DostavljenINijeDostavljen()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Deklaracija As clsDeklaracija = NovaDeklaracija()
        ' Setting KCDatum is what makes the KC calls accept this declaration.
        Deklaracija.KCDatum = New Date(2026, 12, 10)
        Dim JCI As New clsJCIUser
        JCI.SnimiDeklaraciju(Deklaracija)
        Dim KC As New clsKCUser

        ' KCDostavljen sets KCStatus to 1 and keeps KCDatum. KCNijeDostavljen below then sets the
        ' status to 0.
        KC.KCDostavljen(Deklaracija.BrojDokumenta)
        Dim Otvorena As clsDeklaracija = JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta)
        Assert.Equal(1, Otvorena.KCStatus.Value)
        Assert.Equal(New Date(2026, 12, 10), Otvorena.KCDatum.Value)

        KC.KCNijeDostavljen(Deklaracija.BrojDokumenta)
        Assert.Equal(0, JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta).KCStatus.Value)
    End Sub

#End Region

End Class
