' Database tests for electronic filing. Declarations and summary declarations are saved through
' clsJCIUser and clsSazetaUser. They are then marked, sent and read back through clsEPDUser, the
' regular EPD flow, and clsEPDNAPUser, the NAP flow with its statuses and messages. Every test
' first calls TestBaza.NovaBaza and SnimiKorisnika, then saves its own documents with the helpers
' below. Within a test, calls follow the flow's order: ObeleziZaEPD first, then ObeleziEPDPoslat
' or SnimiStatusDeklaracije. Refusals are checked through the DataValidationException message and
' Kod, and then through the statuses being unchanged.
Imports Logistic.Data

''' <summary>
''' Electronic filing: the regular EPD flow (clsEPDUser) and NAP with its status messages
''' (clsEPDNAPUser), on declarations and summary declarations saved through their User classes.
''' </summary>
Public Class EPDTests

    ''' <summary>
    ''' User ID used for every saved document and list query. Another ID is passed only to show that
    ''' lists are filtered by user.
    ''' </summary>
    Private Const KORISNIK As String = "0101990710011"

    ''' <summary>Saves a declaration with one item and returns its number.</summary>
    Private Function SnimiDeklaraciju() As String
        ' The constructor's True gives the one item that UcitajDeklaracijuZaEPD's test counts.
        Dim d As New clsDeklaracija(4000, True)
        d.KorisnikID = KORISNIK
        d.OrgJedID = "1"
        d.Datum = New Date(2026, 12, 14)
        Dim JCI As New Logistic.User.clsJCIUser
        JCI.SnimiDeklaraciju(d)
        ' BrojDokumenta is never set here, so the number comes from SnimiDeklaraciju writing it
        ' back onto d. Tests that save several declarations rely on each getting its own number.
        Return d.BrojDokumenta
    End Function

    ''' <summary>Saves a summary declaration with one item and returns its number.</summary>
    Private Function SnimiSazetu() As String
        Dim s As New clsSazetaDeklaracija(True)
        s.KorisnikID = KORISNIK
        s.OrgJedID = "1"
        s.Datum = New Date(2026, 12, 14)
        Dim Sazeta As New Logistic.User.clsSazetaUser
        Sazeta.SnimiSazetuDeklaraciju(s)
        Return s.BrojDokumenta
    End Function

    ''' <summary>
    ''' Reduces a result table to its numbers so it can be compared with an array of expected
    ''' numbers.
    ''' </summary>
    Private Function Brojevi(ByVal t As DSDokumentacija.vDokumentacijaDataTable) As List(Of String)
        Return t.Select(Function(r) r.BrojDokumenta).ToList()
    End Function

    ''' <summary>
    ''' Every field other than the four arguments gets a fixed value, so reading tests can assert
    ''' them, for example ScenarioID "scenario-1" in ProeriPorukuZaID.
    ''' </summary>
    Private Function Poruka(ByVal BrojDokumenta As String, ByVal MessageID As String, ByVal TipPoruke As String, ByVal Opis As String) As EPDStatusnaPoruka
        Dim p As New EPDStatusnaPoruka
        p.Operacija = "STATUS"
        p.MessageID = MessageID
        p.TipPoruke = TipPoruke
        p.Rezultat = "OK"
        p.SifraPoruke = "100"
        p.Opis = Opis
        p.DatumNAP = New Date(2026, 12, 14, 10, 30, 0)
        p.ScenarioID = "scenario-1"
        p.PackageID = "paket-1"
        p.BrojDokumenta = BrojDokumenta
        p.KorisnikID = KORISNIK
        Return p
    End Function

    ' ---- clsEPDUser ----

    <Fact>
    Public Sub ObeleziZaEPD_bez_agenta_daje_standardnu_listu()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim Sazeta = SnimiSazetu()
        Dim EPD As New Logistic.User.clsEPDUser

        ' The second argument is the document kind, read back as VrstaDokumentaID: 1 for the
        ' declaration, 2 for the summary. Without an agent number both land on the standard list.
        EPD.ObeleziZaEPD(Broj, 1, 11)
        EPD.ObeleziZaEPD(Sazeta, 2, 12)

        Dim Lista = EPD.UcitajDeklaracijeZaEPDStandard(KORISNIK)
        ' A declaration and a summary declaration may share a number; the kind tells them apart.
        Assert.Equal({Broj & "/1", Sazeta & "/2"}.OrderBy(Function(b) b), Lista.Select(Function(r) r.BrojDokumenta & "/" & r.VrstaDokumentaID).OrderBy(Function(b) b))
        ' Without an agent nothing is on the cert list, and a different user gets an empty
        ' standard list.
        Assert.Empty(EPD.UcitajDeklaracijeZaEPDCert(KORISNIK))
        Assert.Empty(EPD.UcitajDeklaracijeZaEPDStandard("0202990710022"))
    End Sub

    <Fact>
    Public Sub ObeleziZaEPD_sa_agentom_daje_cert_listu()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim EPD As New Logistic.User.clsEPDUser

        ' Passing an agent number moves the document from the standard list to the cert list, and
        ' the number is stored as BrojAgenta.
        EPD.ObeleziZaEPD(Broj, 1, 12, "AG-77")

        Assert.Equal({Broj}, Brojevi(EPD.UcitajDeklaracijeZaEPDCert(KORISNIK)))
        Assert.Empty(EPD.UcitajDeklaracijeZaEPDStandard(KORISNIK))
        Assert.Equal("AG-77", CStr(EPD.UcitajDeklaracijuZaEPD(Broj).Deklaracija(0)("BrojAgenta")))
    End Sub

    <Fact>
    Public Sub ObeleziEPDPoslat_prosledjuje_dokument()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim EPD As New Logistic.User.clsEPDUser
        EPD.ObeleziZaEPD(Broj, 1, 12)

        ' After sending, EPDStatus becomes 13 and EPDUpdate takes the third argument. The document
        ' leaves the standard list.
        EPD.ObeleziEPDPoslat(Broj, 1, 1)

        Dim Dek = EPD.UcitajDeklaracijuZaEPD(Broj).Deklaracija(0)
        Assert.Equal(13, Dek.EPDStatus)
        Assert.Equal(CByte(1), Dek.EPDUpdate)
        Assert.Empty(EPD.UcitajDeklaracijeZaEPDStandard(KORISNIK))
    End Sub

    <Fact>
    Public Sub UcitajDeklaracijuZaEPD_daje_deklaraciju_sa_naimenovanjima()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim EPD As New Logistic.User.clsEPDUser

        Dim ds = EPD.UcitajDeklaracijuZaEPD(Broj)

        Assert.Equal(1, ds.Deklaracija.Count)
        Assert.Equal(Broj, ds.Deklaracija(0).BrojDokumenta)
        Assert.Equal(KORISNIK, ds.Deklaracija(0).KorisnikID)
        Assert.Equal(1, ds.DeklaracijaNaimenovanje.Count)
        Assert.Equal(Broj, ds.DeklaracijaNaimenovanje(0).BrojDeklaracije)
    End Sub

    <Fact>
    Public Sub UcitajSazetuZaEPD_daje_sazetu_sa_naimenovanjima()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiSazetu()
        Dim EPD As New Logistic.User.clsEPDUser

        Dim ds = EPD.UcitajSazetuZaEPD(Broj)

        Assert.Equal(1, ds.SazetaDeklaracija.Count)
        Assert.Equal(Broj, ds.SazetaDeklaracija(0).BrojDokumenta)
        Assert.Equal(1, ds.SazetaDeklaracijaNaimenovanje.Count)
    End Sub

    <Fact>
    Public Sub ObeleziJCIAutorizovan_belezi_autorizaciju()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Prva = SnimiDeklaraciju()
        Dim Druga = SnimiDeklaraciju()

        Dim EPD As New Logistic.User.clsEPDUser
        ' Both classes have ObeleziJCIAutorizovan. Autorizovan is read by column name and set to 1
        ' by either.
        EPD.ObeleziJCIAutorizovan(Prva)
        Dim NAP As New Logistic.User.clsEPDNAPUser
        NAP.ObeleziJCIAutorizovan(Druga)

        Assert.Equal(1, CInt(EPD.UcitajDeklaracijuZaEPD(Prva).Deklaracija(0)("Autorizovan")))
        Assert.Equal(1, CInt(NAP.UcitajDeklaracijuZaEPD(Druga).Deklaracija(0)("Autorizovan")))
    End Sub

    ' ---- clsEPDNAPUser: marking ----

    <Fact>
    Public Sub NAP_ObeleziZaEPD_11_daje_KONT()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser

        ' In the NAP flow, old status 11 gives NAP status KONT, the old status is kept as the text
        ' "11", and the document appears on the NAP cert list.
        NAP.ObeleziZaEPD(Broj, 1, 11, "AG-1")

        Assert.Equal("KONT", NAP.DajTrenutniNAPStatus(Broj))
        Assert.Equal("11", NAP.DajTrenutniEPDStariStatus(Broj))
        Assert.Equal({Broj}, Brojevi(NAP.UcitajDeklaracijeZaEPDCert(KORISNIK)))
        ' In the NAP flow, the regular EPD lists leave it out.
        Assert.Empty(New Logistic.User.clsEPDUser().UcitajDeklaracijeZaEPDCert(KORISNIK))
    End Sub

    <Fact>
    Public Sub NAP_ObeleziZaEPD_12_daje_PROS_i_cuva_scenario_i_paket()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser

        ' Old status 12 gives PROS and fills ScenarioID and PackageID. Marking again keeps both,
        ' so the scenario ID still leads back to the declaration through
        ' DajBrojDeklaracijeZaScenarioID.
        NAP.ObeleziZaEPD(Broj, 1, 12, "AG-1")
        Dim Prvi = NAP.UcitajDeklaracijuZaEPD(Broj).Deklaracija(0)
        Assert.Equal("PROS", NAP.DajTrenutniNAPStatus(Broj))
        Assert.False(String.IsNullOrEmpty(Prvi.ScenarioID))
        Assert.False(String.IsNullOrEmpty(Prvi.PackageID))

        NAP.ObeleziZaEPD(Broj, 1, 12, "AG-1")
        Dim Drugi = NAP.UcitajDeklaracijuZaEPD(Broj).Deklaracija(0)
        Assert.Equal(Prvi.ScenarioID, Drugi.ScenarioID)
        Assert.Equal(Prvi.PackageID, Drugi.PackageID)
        Assert.Equal(Broj, NAP.DajBrojDeklaracijeZaScenarioID(Prvi.ScenarioID))
    End Sub

    <Fact>
    Public Sub NAP_ObeleziZaEPD_i_ResetujStatusNAP_druge_vrste_ne_diraju_deklaraciju()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser

        ' Kind 2 on a declaration's number leaves its NAP status empty. ResetujStatusNAP with kind
        ' 2 likewise leaves KONT, so the kind must match the document.
        NAP.ObeleziZaEPD(Broj, 2, 11, "AG-9")
        Assert.Equal("", NAP.DajTrenutniNAPStatus(Broj))

        NAP.ObeleziZaEPD(Broj, 1, 11, "AG-9")
        NAP.ResetujStatusNAP(Broj, 2)
        Assert.Equal("KONT", NAP.DajTrenutniNAPStatus(Broj))
    End Sub

    <Fact>
    Public Sub NAP_ObeleziZaEPD_odbija()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Redovan = SnimiDeklaraciju()
        Dim Prosledjen = SnimiDeklaraciju()
        Dim Poslat = SnimiDeklaraciju()
        Dim Greska = SnimiDeklaraciju()
        Dim Pros = SnimiDeklaraciju()
        Dim EPD As New Logistic.User.clsEPDUser
        Dim NAP As New Logistic.User.clsEPDNAPUser

        ' In the regular EPD flow: old status 11 and no NAP status.
        EPD.ObeleziZaEPD(Redovan, 1, 11)
        ' A document marked in the regular flow with status 11 is refused with Kod 1.
        Dim e = Assert.Throws(Of DataValidationException)(Sub() NAP.ObeleziZaEPD(Redovan, 1, 12, ""))
        Assert.Equal("Nije moguće označiti za NAP dokument koji je u procesu slanja kroz redovan EPD!", e.Message)
        Assert.Equal(1, e.Kod)

        ' Forwarded (13) with a NAP status.
        NAP.ObeleziZaEPD(Prosledjen, 1, 12, "")
        ' ObeleziEPDPoslat gives status 13 to a NAP-marked document, after which remarking is
        ' refused.
        EPD.ObeleziEPDPoslat(Prosledjen, 1, 0)
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ObeleziZaEPD(Prosledjen, 1, 12, ""))
        Assert.Equal("Dokument je već prosleđen!", e.Message)

        ' Being sent.
        NAP.ObeleziZaEPD(Poslat, 1, 12, "")
        ' A status ending in _POSLAT blocks marking with either old status. The message adds the
        ' status after a line feed.
        NAP.SnimiStatusDeklaracije(Poslat, "PROS_POSLAT", "", "")
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ObeleziZaEPD(Poslat, 1, 11, ""))
        Assert.Equal("Nije moguće označiti za NAP dokument koji je u procesu slanja! " & vbLf & "Status: PROS_POSLAT", e.Message)

        ' Control (11) is refused for GRESKA and for a status that starts with PROS.
        NAP.ObeleziZaEPD(Greska, 1, 12, "")
        NAP.SnimiStatusDeklaracije(Greska, "GRESKA", "", "")
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ObeleziZaEPD(Greska, 1, 11, ""))
        Assert.Equal("Nije moguće označiti za kontrolu dokument sa datim statusom! " & vbLf & "Status: GRESKA", e.Message)
        NAP.ObeleziZaEPD(Pros, 1, 12, "")
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ObeleziZaEPD(Pros, 1, 11, ""))
        Assert.Equal("Nije moguće označiti za kontrolu dokument sa datim statusom! " & vbLf & "Status: PROS", e.Message)

        ' Nothing was written by a refusal.
        Assert.Equal("PROS", NAP.DajTrenutniNAPStatus(Pros))
        Assert.Equal("", NAP.DajTrenutniNAPStatus(Redovan))
    End Sub

    <Fact>
    Public Sub NAP_ResetujStatusNAP_vraca_dokument()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        ' Starts from KONT so the reset can be seen to clear it.
        NAP.ObeleziZaEPD(Broj, 1, 11, "")

        NAP.ResetujStatusNAP(Broj, 1)

        ' A reset clears the NAP status, sets the old status to "0" and takes the document off the
        ' cert list.
        Assert.Equal("", NAP.DajTrenutniNAPStatus(Broj))
        Assert.Equal("0", NAP.DajTrenutniEPDStariStatus(Broj))
        Assert.Empty(NAP.UcitajDeklaracijeZaEPDCert(KORISNIK))
    End Sub

    <Fact>
    Public Sub NAP_ResetujStatusNAP_odbija()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Redovan = SnimiDeklaraciju()
        Dim Prosledjen = SnimiDeklaraciju()
        Dim Poslat = SnimiDeklaraciju()
        Dim Nepoklapanje = SnimiDeklaraciju()
        Dim EPD As New Logistic.User.clsEPDUser
        Dim NAP As New Logistic.User.clsEPDNAPUser

        ' Marked in the regular flow with 12, without NAP; reset is refused with Kod 1.
        EPD.ObeleziZaEPD(Redovan, 1, 12)
        Dim e = Assert.Throws(Of DataValidationException)(Sub() NAP.ResetujStatusNAP(Redovan, 1))
        Assert.Equal("Dokument je u procesu slanja kroz redovan EPD!", e.Message)
        Assert.Equal(1, e.Kod)

        NAP.ObeleziZaEPD(Prosledjen, 1, 11, "")
        EPD.ObeleziEPDPoslat(Prosledjen, 1, 0)
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ResetujStatusNAP(Prosledjen, 1))
        Assert.Equal("Dokument je već prosleđen!", e.Message)

        ' KONT_POSLAT blocks a reset just as PROS_POSLAT blocks marking.
        NAP.ObeleziZaEPD(Poslat, 1, 11, "")
        NAP.SnimiStatusDeklaracije(Poslat, "KONT_POSLAT", "", "")
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ResetujStatusNAP(Poslat, 1))
        Assert.Equal("Nije moguće resetovati status dokumenta koji je u procesu slanja! " & vbLf & "Status: KONT_POSLAT", e.Message)

        ' Old status 11 needs KONT, 12 needs PROS.
        NAP.ObeleziZaEPD(Nepoklapanje, 1, 11, "")
        NAP.SnimiStatusDeklaracije(Nepoklapanje, "PROS", "", "")
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ResetujStatusNAP(Nepoklapanje, 1))
        Assert.Equal("Nije moguće resetovati NAP za dokument sa datim statusom! " & vbLf & "Status: PROS", e.Message)
        NAP.ObeleziZaEPD(Nepoklapanje, 1, 12, "")
        NAP.SnimiStatusDeklaracije(Nepoklapanje, "KONT", "", "")
        e = Assert.Throws(Of DataValidationException)(Sub() NAP.ResetujStatusNAP(Nepoklapanje, 1))
        Assert.Equal("Nije moguće resetovati NAP za dokument sa datim statusom! " & vbLf & "Status: KONT", e.Message)
        ' The failed reset left the old status from the last marking unchanged.
        Assert.Equal("12", NAP.DajTrenutniEPDStariStatus(Nepoklapanje))
    End Sub

    ' ---- clsEPDNAPUser: the declaration's NAP status and messages ----

    <Fact>
    Public Sub NAP_SnimiStatusDeklaracije_i_proveru_statusa()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        NAP.ObeleziZaEPD(Broj, 1, 12, "")

        ' The arguments land in three places: the NAP status, NAPBrojKontrolnik and the NAP text.
        ' A _POSLAT status moves the document from the cert list to the status-check list, and
        ' clsJCIUser then shows the number as BrojKontrolnik.
        NAP.SnimiStatusDeklaracije(Broj, "PROS_POSLAT", "KN-2026-15", "Poslato")

        Assert.Equal("PROS_POSLAT", NAP.DajTrenutniNAPStatus(Broj))
        Assert.Equal({Broj}, Brojevi(NAP.UcitajDeklaracijeZaProveruStatusa(KORISNIK)))
        Assert.Empty(NAP.UcitajDeklaracijeZaEPDCert(KORISNIK))
        Dim Dek = NAP.UcitajDeklaracijuZaEPD(Broj).Deklaracija(0)
        Assert.Equal("KN-2026-15", CStr(Dek("NAPBrojKontrolnik")))
        Assert.Equal("Poslato", Dek.NAP)
        Assert.Equal("KN-2026-15", New Logistic.User.clsJCIUser().OtvoriDeklraciju(Broj).BrojKontrolnik)
    End Sub

    <Fact>
    Public Sub NAP_SnimiNAPPorukuZaDeklaraciju_menja_samo_poruku()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        NAP.ObeleziZaEPD(Broj, 1, 11, "")

        ' Only the NAP text changes; the KONT status stays.
        NAP.SnimiNAPPorukuZaDeklaraciju(Broj, "Greška u rubrici 33")

        Assert.Equal("Greška u rubrici 33", NAP.UcitajDeklaracijuZaEPD(Broj).Deklaracija(0).NAP)
        Assert.Equal("KONT", NAP.DajTrenutniNAPStatus(Broj))
    End Sub

    <Fact>
    Public Sub NAP_SnimiStatusnuPoruku_i_ucitava_poruke()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        Dim p = Poruka(Broj, "msg-1", "STATUS", "Prihvaćeno")
        p.ErrCode = "E1"
        p.ErrType = "T"
        p.ErrDescr = "Opis greške"
        p.Prilog = "<xml/>"
        p.BrojKontrolnik = "KN-1"
        p.LG = "SR"

        ' Messages come back in the order saved, and UcitajNAPPoruku returns one row by PorukaID
        ' with every field as stored. An unknown document number gives an empty result.
        NAP.SnimiStatusnuPoruku(p)
        NAP.SnimiStatusnuPoruku(Poruka(Broj, "msg-2", "STATUS", "Drugo"))

        Dim Poruke = NAP.UcitajPorukeZaDeklaraciju(Broj)
        Assert.Equal({"msg-1", "msg-2"}, Poruke.Select(Function(r) r.MessageID))
        Dim Jedna = NAP.UcitajNAPPoruku(Poruke(0).PorukaID)
        Assert.Equal(1, Jedna.Count)
        Dim r0 = Jedna(0)
        Assert.Equal("STATUS", r0.Operacija)
        Assert.Equal("Prihvaćeno", r0.Opis)
        Assert.Equal("OK", r0.Rezultat)
        Assert.Equal("100", r0.SifraPoruke)
        Assert.Equal(New Date(2026, 12, 14, 10, 30, 0), r0.DatumNAP)
        Assert.Equal("scenario-1", r0.ScenarioID)
        Assert.Equal("paket-1", r0.PackageID)
        Assert.Equal(KORISNIK, r0.KorisnikID)
        Assert.Equal("E1", r0.ErrCode)
        Assert.Equal("Opis greške", r0.ErrDescr)
        Assert.Equal("<xml/>", r0.Prilog)
        Assert.Equal("KN-1", r0.BrojKontrolnik)
        Assert.Equal("SR", r0.LG)
        Assert.Empty(NAP.UcitajPorukeZaDeklaraciju("nema"))
    End Sub

    <Fact>
    Public Sub NAP_potvrda_polling_poruka()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        Dim p = Poruka(Broj, "poll-1", "STATUS", "Stanje")
        ' Only messages with Operacija POLLING appear on the unconfirmed list. PotvridStatusPoruke
        ' takes one off by MessageID, and OznaciPorukuNepotvrdjena puts it back.
        p.Operacija = "POLLING"
        NAP.SnimiStatusnuPoruku(p)
        NAP.SnimiStatusnuPoruku(Poruka(Broj, "msg-9", "STATUS", "Nije polling"))
        Assert.Equal({"poll-1"}, NAP.UcitajNepotvrdjenePollingPoruke().Select(Function(r) r.MessageID))

        NAP.PotvridStatusPoruke("poll-1")
        Assert.Empty(NAP.UcitajNepotvrdjenePollingPoruke())

        NAP.OznaciPorukuNepotvrdjena("poll-1")
        Assert.Equal({"poll-1"}, NAP.UcitajNepotvrdjenePollingPoruke().Select(Function(r) r.MessageID))
    End Sub

    <Fact>
    Public Sub NAP_DajPoslednjuACKPorukuZaDeklaraciju()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        ' With no ACK message the result is "". Afterwards it is the Opis of the last ACK saved;
        ' the later STATUS message is ignored.
        Assert.Equal("", NAP.DajPoslednjuACKPorukuZaDeklaraciju(Broj))

        NAP.SnimiStatusnuPoruku(Poruka(Broj, "a-1", "ACK", "Prva potvrda"))
        NAP.SnimiStatusnuPoruku(Poruka(Broj, "a-2", "ACK", "Druga potvrda"))
        NAP.SnimiStatusnuPoruku(Poruka(Broj, "s-1", "STATUS", "Status"))

        Assert.Equal("Druga potvrda", NAP.DajPoslednjuACKPorukuZaDeklaraciju(Broj))
    End Sub

    <Fact>
    Public Sub NAP_ProeriPorukuZaID()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        NAP.SnimiStatusnuPoruku(Poruka(Broj, "msg-1", "STATUS", "Status"))

        ' True only when both MessageID and ScenarioID match a saved message.
        Assert.True(NAP.ProeriPorukuZaID("msg-1", "scenario-1"))
        Assert.False(NAP.ProeriPorukuZaID("msg-1", "scenario-2"))
        Assert.False(NAP.ProeriPorukuZaID("msg-2", "scenario-1"))
    End Sub

    <Fact>
    Public Sub NAP_UcitajCarinskiRacun_i_JCI()
        TestBaza.NovaBaza()
        SnimiKorisnika(KORISNIK, "1")
        Dim Broj = SnimiDeklaraciju()
        Dim NAP As New Logistic.User.clsEPDNAPUser
        Dim CR = Poruka(Broj, "cr-1", "CR", "Carinski račun")
        CR.Prilog = "<CarinskiRacun iznos=""120""/>"
        NAP.SnimiStatusnuPoruku(CR)
        Dim JCI = Poruka(Broj, "jci-1", "JCI", "JCI")
        JCI.Prilog = "<JCI broj=""15""/>"
        NAP.SnimiStatusnuPoruku(JCI)

        ' The Prilog of the message typed CR comes back from UcitajCarinskiRacun, and that of the
        ' JCI message from UcitajJCI.
        Assert.Equal("<CarinskiRacun iznos=""120""/>", NAP.UcitajCarinskiRacun(Broj))
        Assert.Equal("<JCI broj=""15""/>", NAP.UcitajJCI(Broj))
    End Sub

End Class
