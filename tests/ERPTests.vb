''' <summary>
''' The exchange with the ERP (clsERPUser): documents, orders and SS orders handed over and
''' confirmed; what the ERP sends saved and read back through the other parts' User classes.
''' </summary>
Public Class ERPTests

    ''' <summary>
    ''' Each call builds a fresh clsERPUser, so no field values carry over from one ERP call to the
    ''' next inside a test. What does carry over between calls is whatever each call saves to the
    ''' store opened by TestBaza.NovaBaza.
    ''' </summary>
    Private Shared Function ERP() As clsERPUser
        Return New clsERPUser
    End Function

    ''' <summary>A complete record as the ERP sends it: every column it leaves empty gets its type's empty value.</summary>
    Private Shared Sub DopuniPrazne(ByVal Red As DataRow)
        ' Walks every column of the row's table, not only the ones the builder set, so the row can
        ' be added with no DBNull left in string, date or value-type columns.
        For Each Kolona As DataColumn In Red.Table.Columns
            ' Columns the builder already set are left as they are; only DBNull ones are filled.
            If Not IsDBNull(Red(Kolona)) Then Continue For
            ' Strings get "", dates a fixed date, and other value types zero. A reference-type
            ' column that is not String matches no branch and stays DBNull.
            If Kolona.DataType Is GetType(String) Then
                Red(Kolona) = ""
            ElseIf Kolona.DataType Is GetType(Date) Then
                Red(Kolona) = New Date(2024, 5, 6)
            ElseIf Kolona.DataType.IsValueType Then
                ' Convert.ChangeType turns the Integer 0 into the column's own type, so a Decimal
                ' column gets 0D and a Boolean column gets False, and the assignment matches
                ' DataType.
                Red(Kolona) = Convert.ChangeType(0, Kolona.DataType)
            End If
        Next
    End Sub

    ''' <summary>A declaration as the ERP sends it: header, one item with one duty, one recipient.</summary>
    Private Shared Function DeklaracijaIzERPa(ByVal Broj As String) As DSDeklaracijaERP
        ' The header goes in first, then one item, one duty for that item and one recipient. Each
        ' child row repeats Broj as the number that ties it to the header.
        Dim ds As New DSDeklaracijaERP
        Dim Dek As DataRow = ds.Deklaracija.NewRow()
        Dek("BrojDokumenta") = Broj
        ' Derived from the number, e.g. Broj "100" gives "ERP-100".
        Dek("BrojOriginalDokumenta") = "ERP-" & Broj
        Dek("OrgJedID") = "001"
        Dek("KorisnikID") = "1234567890123"
        Dek("TipDokumenta") = 1
        Dek("EPDStatus") = 0
        Dek("EPDUpdate") = 0
        Dek("ERPStatus") = 0
        Dek("VrstaDokumentaID") = 1
        Dek("Datum") = New Date(2024, 5, 6)
        Dek("Pozicija") = "P1"
        Dek("Opis") = "Uvoz iz ERP-a"
        Dek("Postupak") = 4000
        Dek("SpecifikacijaVozila") = 0
        Dek("SpisakPosiljke") = False
        Dek("RUB2P1") = "Posiljalac doo"
        ' Filled before Rows.Add, so the header joins the table with every column the builder
        ' skipped already holding its empty value.
        DopuniPrazne(Dek)
        ds.Deklaracija.Rows.Add(Dek)
        Dim Naim As DataRow = ds.DeklaracijaNaimenovanje.NewRow()
        Naim("BrojDeklaracije") = Broj
        Naim("RedniBroj") = 1
        Naim("SpecifikacijaIsprava") = 0
        Naim("RUB31P2") = "Vijci"
        Naim("RUB33P1") = "73181500"
        Naim("RUB35P1") = 120.5D
        DopuniPrazne(Naim)
        ds.DeklaracijaNaimenovanje.Rows.Add(Naim)
        Dim Obracun As DataRow = ds.DeklaracijaObracun.NewRow()
        Obracun("BrojDeklaracije") = Broj
        ' NaimRbr 1 ties this duty to the item with RedniBroj 1 above. The test reads it back as
        ' Naimenovanja(0).Obracuni(0).
        Obracun("NaimRbr") = 1
        Obracun("RedniBroj") = 1
        Obracun("Vrsta") = "CAR"
        Obracun("Iznos") = "15.00"
        DopuniPrazne(Obracun)
        ds.DeklaracijaObracun.Rows.Add(Obracun)
        ' The recipient row skips DopuniPrazne and sets only these three columns. Status False is
        ' the unconfirmed state that PotvrdiSlanjeDokumenta is expected to turn True.
        Dim Primalac As DataRow = ds.ERPPrimalac.NewRow()
        Primalac("OrgJedID") = "002"
        Primalac("BrojDokumenta") = Broj
        Primalac("Status") = False
        ds.ERPPrimalac.Rows.Add(Primalac)
        Return ds
    End Function

    ''' <summary>
    ''' Builds a summary declaration: one header and one item, with no duty and no recipient. Its
    ''' VrstaDokumentaID is 2, the kind the tests later pass to ObeleziDokumentZaERP and
    ''' PotvrdiSlanjeDokumenta for it.
    ''' </summary>
    Private Shared Function SazetaIzERPa(ByVal Broj As String) As DSSazetaERP
        Dim ds As New DSSazetaERP
        Dim Sd As DataRow = ds.SazetaDeklaracija.NewRow()
        Sd("BrojDokumenta") = Broj
        Sd("BrojOriginalDokumenta") = "ERP-" & Broj
        Sd("OrgJedID") = "001"
        Sd("KorisnikID") = "1234567890123"
        Sd("TipDokumenta") = 1
        Sd("EPDStatus") = 0
        ' Set as a Boolean here, where the declaration builder sets EPDUpdate to 0.
        Sd("EPDUpdate") = False
        Sd("ERPStatus") = 0
        Sd("VrstaDokumentaID") = 2
        Sd("Datum") = New Date(2024, 5, 7)
        Sd("Pozicija") = "P2"
        Sd("Opis") = "Sazeta iz ERP-a"
        Sd("Postupak") = 1
        Sd("SpecifikacijaVozila") = 0
        Sd("RUB1P1") = "Prevoznik"
        DopuniPrazne(Sd)
        ds.SazetaDeklaracija.Rows.Add(Sd)
        Dim Naim As DataRow = ds.SazetaDeklaracijaNaimenovanje.NewRow()
        Naim("BrojDeklaracije") = Broj
        Naim("RedniBroj") = 1
        Naim("SpecifikacijaIsprava") = 0
        Naim("RUB8P1") = "Paketi"
        Naim("RUB10P1") = 33D
        Naim("BrojRedova") = 1
        DopuniPrazne(Naim)
        ds.SazetaDeklaracijaNaimenovanje.Rows.Add(Naim)
        Return ds
    End Function

    ''' <summary>A declaration with one item and one duty, saved by its user through clsJCIUser.</summary>
    Private Shared Function SnimljenaDeklaracija() As clsDeklaracija
        ' The user is saved first; the declaration then takes this user's KorisnikID and the same
        ' OrgJedID "001".
        Dim Korisnik As New clsKorisnik
        Korisnik.Ime = "Petar"
        Korisnik.Prezime = "Petrovic"
        Korisnik.KorisnikID = "1234567890123"
        Korisnik.KorisnickoIme = "petar"
        Korisnik.OrgJedID = "001"
        Call New clsKorisnikUser().SnimiKorisnika(Korisnik)
        ' The next lines index Naimenovanja(0) and Obracuni(0) straight away, so the helper relies
        ' on this constructor creating one item with one duty.
        Dim Deklaracija As New clsDeklaracija(40, True)
        Deklaracija.KorisnikID = Korisnik.KorisnikID
        Deklaracija.OrgJedID = "001"
        Deklaracija.Datum = New Date(2024, 5, 6)
        Deklaracija.Naimenovanja(0).RUB31P4 = "Vijci"
        Deklaracija.Naimenovanja(0).Obracuni(0).Vrsta = "A00"
        ' Callers read BrojDokumenta and Izmena from the returned object, so this save is expected
        ' to fill both on the same instance.
        Call New clsJCIUser().SnimiDeklaraciju(Deklaracija)
        Return Deklaracija
    End Function

    <Fact>
    Public Sub SnimiDeklaraciju_IzERPaSeOtvaraKrozJCI()
        ' Checks three things: a declaration sent by the ERP opens through clsJCIUser, its
        ' recipient is stored, and a repeat send with an empty Opis keeps the stored Opis.
        Dim Folder = TestBaza.NovaBaza()

        ERP.SnimiDeklaraciju(DeklaracijaIzERPa("100"))

        ' Reads back through the JCI classes what ERP.SnimiDeklaraciju wrote, so the ERP columns
        ' must land where those classes read them.
        Dim Deklaracija As clsDeklaracija = New clsJCIUser().OtvoriDeklraciju("100")
        Assert.Equal("Uvoz iz ERP-a", Deklaracija.Opis)
        Assert.Equal(1, Deklaracija.Naimenovanja.Count)
        Assert.Equal("Vijci", CStr(Deklaracija.Naimenovanja(0).RUB31P2))
        Assert.Equal("CAR", CStr(Deklaracija.Naimenovanja(0).Obracuni(0).Vrsta))
        ' Assert.Single fails unless exactly one recipient row exists for "100"; that row must
        ' carry the "002" set by the builder.
        Assert.Equal("002", CStr(Assert.Single(ERP.UcitajPrimaoceZaDokument("100").ERPPrimalac)("OrgJedID")))

        ' A second send under the same number. Opis is set to DBNull after DopuniPrazne has run,
        ' so it really reaches the save as null.
        Dim Ponovo As DSDeklaracijaERP = DeklaracijaIzERPa("100")
        Ponovo.Deklaracija.Rows(0)("Opis") = DBNull.Value
        ERP.SnimiDeklaraciju(Ponovo)

        ' The test expects the first Opis to survive, so a null column in a repeat send does not
        ' overwrite what is stored.
        Assert.Contains("<Opis>Uvoz iz ERP-a</Opis>", ERP.DajDeklaraciju("100"))
    End Sub

    <Fact>
    Public Sub SnimiDeklaraciju_DCVISpisakPosiljkeSeOtvarajuKrozSvojeKlase()
        ' Sends DCV, DCVBIS and shipment-list rows inside the declaration dataset. Each must then
        ' open through its own User class and appear in the declaration's text.
        Dim Folder = TestBaza.NovaBaza()
        Dim ds As DSDeklaracijaERP = DeklaracijaIzERPa("700001")
        ' NewRow only creates detached rows; the loop adds each one to its own table through
        ' Red.Table.
        Dim Redovi As DataRow() = {ds.DCV.NewRow(), ds.DCVBIS.NewRow(), ds.SpisakPosiljke.NewRow()}
        ' DCV 700002 points to declaration 700001 through BrojOriginalDokumenta. The DCVBIS item
        ' joins DCV 700002 by BrojDokumenta, and shipment list 700003 also points to 700001.
        Redovi(0)("BrojDokumenta") = "700002"
        Redovi(0)("BrojOriginalDokumenta") = "700001"
        Redovi(1)("BrojDokumenta") = "700002"
        Redovi(1)("RUBSB2") = "Stavka DCV"
        Redovi(2)("BrojDokumenta") = "700003"
        Redovi(2)("BrojOriginalDokumenta") = "700001"
        Redovi(2)("RUB1P1") = "Posiljka"
        For Each Red As DataRow In Redovi
            DopuniPrazne(Red)
            Red.Table.Rows.Add(Red)
        Next

        ERP.SnimiDeklaraciju(ds)

        ' Both number lookups start from the declaration number, so they depend on the
        ' BrojOriginalDokumenta links set above.
        Assert.Equal("700002", New clsDCVUser().UcitajBrojDCVZaDeklaraciju("700001"))
        Assert.Equal("Stavka DCV", New clsDCVUser().UcitajDCV("700002").DCVBIS(0).RUBSB2)
        Assert.Equal("700003", New clsSpisakPosiljkeUser().UcitajBrojSPZaDeklaraciju("700001"))
        Assert.Equal("Posiljka", New clsSpisakPosiljkeUser().UcitajSpisakPosiljke("700003")(0).RUB1P1)
        ' The text for 700001 is expected to include the linked DCV item and the shipment list,
        ' not only the declaration's own rows.
        Dim Tekst As String = ERP.DajDeklaraciju("700001")
        Assert.Contains("<RUBSB2>Stavka DCV</RUBSB2>", Tekst)
        Assert.Contains("<RUB1P1>Posiljka</RUB1P1>", Tekst)
    End Sub

    <Fact>
    Public Sub ObeleziDokumentZaERP_DeklaracijaSePredajeIPotvrdjuje()
        ' A declaration saved locally is marked for the ERP, appears on the list, and leaves the
        ' list once confirmed.
        Dim Folder = TestBaza.NovaBaza()
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        Dim Broj As String = Deklaracija.BrojDokumenta
        ' The store is fresh and a plain save through clsJCIUser lists nothing, so only marking
        ' puts a document on the list.
        Assert.Empty(ERP.DajListuDokumenataERP().vDokumentacija)

        ' Takes the caller's current Izmena and returns a new one that the test expects to match
        ' the stored declaration. Marking changes the stored Izmena, so any later save needs the
        ' returned value.
        Dim Nova As Byte() = ERP.ObeleziDokumentZaERP(Broj, 1, Deklaracija.Izmena)

        Assert.Equal(New clsJCIUser().OtvoriDeklraciju(Broj).Izmena, Nova)
        Dim Lista = ERP.DajListuDokumenataERP().vDokumentacija
        Assert.Equal(Broj, Assert.Single(Lista).BrojDokumenta)
        ' The listed kind is the 1 passed to ObeleziDokumentZaERP.
        Assert.Equal(1, Lista(0).VrstaDokumentaID)
        Dim Tekst As String = ERP.DajDeklaraciju(Broj)
        Assert.Contains("<RUB31P4>Vijci</RUB31P4>", Tekst)
        Assert.Contains("<Vrsta>A00</Vrsta>", Tekst)

        ' Confirmation uses both the number and the kind used when marking.
        ERP.PotvrdiSlanjeDokumenta(Broj, 1)

        Assert.Empty(ERP.DajListuDokumenataERP().vDokumentacija)
    End Sub

    <Fact>
    Public Sub ObeleziDokumentZaERP_StaruIzmenuOdbija()
        ' Marking with an Izmena older than the stored one must fail and leave nothing on the
        ' list.
        Dim Folder = TestBaza.NovaBaza()
        Dim Deklaracija As clsDeklaracija = SnimljenaDeklaracija()
        Deklaracija.Opis = "Izmenjena"
        ' Stara holds the value from before the second save; the test expects that save to replace
        ' the stored Izmena.
        Dim Stara As Byte() = Deklaracija.Izmena
        Call New clsJCIUser().SnimiDeklaraciju(Deklaracija)

        ' Assert.Throws(Of Exception) passes only if the exact type Exception is thrown, not a
        ' subclass. The message only has to start with the given text.
        Dim ex = Assert.Throws(Of Exception)(Function() ERP.ObeleziDokumentZaERP(Deklaracija.BrojDokumenta, 1, Stara))
        Assert.StartsWith("Dokument je u međuvremenu izmenio drugi korisnik!", ex.Message)

        ' The rejected marking leaves the list empty.
        Assert.Empty(ERP.DajListuDokumenataERP().vDokumentacija)
    End Sub

    <Fact>
    Public Sub SnimiSazetuDeklaraciju_IzERPaSeUcitavaIPredaje()
        ' The summary path: it is saved from the ERP, marked with kind 2, read as text and through
        ' clsSazetaUser, and then confirmed.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiSazetuDeklaraciju(SazetaIzERPa("200"))

        ' Called with only the number and the kind, without an Izmena.
        ERP.ObeleziDokumentZaERP("200", 2)

        Dim Lista = ERP.DajListuDokumenataERP().vDokumentacija
        Assert.Equal("200", Assert.Single(Lista).BrojDokumenta)
        Assert.Equal(2, Lista(0).VrstaDokumentaID)
        Dim Tekst As String = ERP.DajSazetuDeklaraciju("200")
        Assert.Contains("<Opis>Sazeta iz ERP-a</Opis>", Tekst)
        Assert.Contains("<RUB8P1>Paketi</RUB8P1>", Tekst)
        Dim Sazeta = New clsSazetaUser().UcitajSazetuDeklaraciju("200")
        Assert.Equal("Sazeta iz ERP-a", CStr(Sazeta.Opis))
        Assert.Equal(1, Sazeta.Naimenovanja.Count)
        Assert.Equal("Paketi", CStr(Sazeta.Naimenovanja(0).RUB8P1))

        ERP.PotvrdiSlanjeDokumenta("200", 2)

        Assert.Empty(ERP.DajListuDokumenataERP().vDokumentacija)
    End Sub

    <Fact>
    Public Sub PotvrdiSlanjeDokumenta_DrugaVrstaNistaNePotvrdjuje()
        ' Confirming with a kind other than the one used when marking must change nothing.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiDeklaraciju(DeklaracijaIzERPa("100"))
        ERP.SnimiSazetuDeklaraciju(SazetaIzERPa("200"))
        ERP.ObeleziDokumentZaERP("100", 1)
        ERP.ObeleziDokumentZaERP("200", 2)

        ' "100" was marked with kind 1 but is confirmed with 3, and "200" was marked with 2 but is
        ' confirmed with 0. Both are expected to stay listed, so a match needs the number and the
        ' kind together.
        ERP.PotvrdiSlanjeDokumenta("100", 3)
        ERP.PotvrdiSlanjeDokumenta("200", 0)

        Assert.Equal({1, 2}, ERP.DajListuDokumenataERP().vDokumentacija.Select(Function(r) r.VrstaDokumentaID).OrderBy(Function(v) v).ToArray())
        ' The declaration's recipient also keeps Status False after the mismatched confirmation.
        Assert.False(CBool(Assert.Single(ERP.UcitajPrimaoceZaDokument("100").ERPPrimalac)("Status")))
    End Sub

    <Fact>
    Public Sub PrimaociDokumenta_SeCuvajuIPotvrdomDobijajuDokument()
        ' Recipients added for a summary come back in the order they were saved and unconfirmed,
        ' appear in the summary text, and are all confirmed by one call.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiSazetuDeklaraciju(SazetaIzERPa("200"))

        ERP.SnimiPrimaocaZaDokument("200", "003", 2)
        ERP.SnimiPrimaocaZaDokument("200", "004", 2)

        Dim Primaoci = ERP.UcitajPrimaoceZaDokument("200").ERPPrimalac
        ' The order 003 then 004 is expected exactly as the rows were saved.
        Assert.Equal({"003", "004"}, Primaoci.Select(Function(r) CStr(r("OrgJedID"))).ToArray())
        Assert.All(Primaoci, Sub(r) Assert.False(CBool(r("Status"))))
        Assert.Contains("<OrgJedID>003</OrgJedID>", ERP.DajSazetuDeklaraciju("200"))

        ERP.PotvrdiSlanjeDokumenta("200", 2)

        ' A single confirmation of "200" with kind 2 sets Status True on every one of its
        ' recipients.
        Assert.All(ERP.UcitajPrimaoceZaDokument("200").ERPPrimalac, Sub(r) Assert.True(CBool(r("Status"))))
    End Sub

    <Fact>
    Public Sub PrimaociDokumenta_PotvrdaSazeteNeDiraPrimaoceDeklaracije()
        ' No document is saved for "000001"; recipients are stored on their own. The key is
        ' number, unit and kind, which is why BG3 can appear once for kind 1 and once for kind 2.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiPrimaocaZaDokument("000001", "BG3", 1)
        ERP.SnimiPrimaocaZaDokument("000001", "SU2", 1)
        ERP.SnimiPrimaocaZaDokument("000001", "BG3", 2)

        ' Only rows of kind 2 may change; BG3 and SU2 under kind 1 must stay unconfirmed.
        ERP.PotvrdiSlanjeDokumenta("000001", 2)

        ' Each row becomes text such as "BG3 2 True" and the list is sorted so the order does not
        ' depend on storage: "BG3 1 False", then "BG3 2 True", then "SU2 1 False".
        Assert.Equal({"BG3 1 False", "BG3 2 True", "SU2 1 False"}, ERP.UcitajPrimaoceZaDokument("000001").ERPPrimalac _
                     .Select(Function(r) r("OrgJedID") & " " & r("VrstaDokumentaID") & " " & CBool(r("Status")).ToString()).OrderBy(Function(t) t).ToArray())
    End Sub

    ''' <summary>
    ''' A customs order with one item. It skips DopuniPrazne, so every column not set here stays
    ''' DBNull.
    ''' </summary>
    Private Shared Function NalogIzERPa(ByVal NalogID As String) As DSNalogCarinjenjeERP
        Dim ds As New DSNalogCarinjenjeERP
        Dim Nalog As DataRow = ds.NalogCarinjenje.NewRow()
        Nalog("NalogID") = NalogID
        Nalog("DatumNaloga") = New Date(2024, 6, 1)
        Nalog("VrstaNalogaID") = 1
        Nalog("KomitentPIB") = "100200300"
        Nalog("KomitentNaziv") = "Uvoznik doo"
        ds.NalogCarinjenje.Rows.Add(Nalog)
        Dim Stavka As DataRow = ds.NalogCarinjenjeStavka.NewRow()
        Stavka("NalogID") = NalogID
        Stavka("RedniBroj") = 1
        Stavka("NazivRobe") = "Lezajevi"
        Stavka("BrutoMasa") = 12.5D
        ds.NalogCarinjenjeStavka.Rows.Add(Stavka)
        Return ds
    End Function

    ''' <summary>An SS order as the ERP sends it: commercial unit 001, customs 002, executing 003.</summary>
    Private Shared Function NalogSSIzERPa(ByVal BrojNaloga As String) As DSNalogSSKomERP
        ' Its three unit columns each decide which unit's list the order shows on, as the marking
        ' test below expects.
        Dim ds As New DSNalogSSKomERP
        Dim Nalog As DataRow = ds.NalogSS.NewRow()
        Nalog("BrojNaloga") = BrojNaloga
        Nalog("Pozicija") = "P9"
        Nalog("OJKom") = "001"
        Nalog("OJCar") = "002"
        Nalog("OJIzvrs") = "003"
        Nalog("ReferentKomID") = "1234567890123"
        Nalog("UvoznikNaziv") = "Uvoznik doo"
        Nalog("DatumKreiranja") = New Date(2024, 6, 2)
        Nalog("VrstaNalogaID") = 1
        Nalog("TipNaloga") = 2
        ds.NalogSS.Rows.Add(Nalog)
        Dim Isprava As DataRow = ds.NalogSSIsprave.NewRow()
        Isprava("BrojNaloga") = BrojNaloga
        Isprava("RedniBroj") = 1
        Isprava("SifraIsprave") = "380"
        Isprava("BrojIsprave") = "F-77"
        ds.NalogSSIsprave.Rows.Add(Isprava)
        Dim Vozilo As DataRow = ds.SpecVozilaNalogSS.NewRow()
        Vozilo("BrojNaloga") = BrojNaloga
        Vozilo("RedniBroj") = 1
        Vozilo("RegBroj") = "BG-123-AA"
        ds.SpecVozilaNalogSS.Rows.Add(Vozilo)
        Return ds
    End Function

    <Fact>
    Public Sub SnimiNalog_IzERPaSeCuvaSaStavkama()
        ' A customs order sent by the ERP is read back with its item through clsNalogUser.
        Dim Folder = TestBaza.NovaBaza()

        ERP.SnimiNalog(NalogIzERPa("N-1"))

        Dim Nalog = New clsNalogUser().UcitajNalog("N-1")
        Assert.Equal("Uvoznik doo", Assert.Single(Nalog.NalogCarinjenje).KomitentNaziv)
        Assert.Equal("Lezajevi", CStr(Assert.Single(Nalog.NalogCarinjenjeStavka)("NazivRobe")))
    End Sub

    <Fact>
    Public Sub PrimaociNaloga_NalogSePredajeIPotvrdjuje()
        ' Saving orders alone lists none. A saved recipient lists only its own order, and
        ' confirming removes it again.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiNalog(NalogIzERPa("N-1"))
        ERP.SnimiNalog(NalogIzERPa("N-2"))
        Assert.Empty(ERP.DajListuNalogaERP().vNalogCarinjenje)

        ' After this call only N-1 is listed; N-2, which has no recipient, is not.
        ERP.SnimiPrimaocaZaNalog("N-1", "002")

        Assert.Equal("N-1", CStr(Assert.Single(ERP.DajListuNalogaERP().vNalogCarinjenje)("NalogID")))
        Dim Primalac = Assert.Single(ERP.UcitajPrimaoceZaNalog("N-1").ERPPrimalac)
        Assert.Equal("002", CStr(Primalac("OrgJedID")))
        Assert.False(CBool(Primalac("Status")))
        Assert.Contains("<NazivRobe>Lezajevi</NazivRobe>", ERP.DajNalog("N-1"))

        ' The test expects confirmation to take the order off the list and set its only
        ' recipient's Status to True.
        ERP.PotvrdiSlanjeNaloga("N-1")

        Assert.Empty(ERP.DajListuNalogaERP().vNalogCarinjenje)
        Assert.True(CBool(Assert.Single(ERP.UcitajPrimaoceZaNalog("N-1").ERPPrimalac)("Status")))
    End Sub

    <Fact>
    Public Sub SnimiNalogKomercijala_IzERPaSeCuvaIDajeNajveciBroj()
        ' The largest SS order number is 0 on an empty store and follows the saved numbers after
        ' that.
        Dim Folder = TestBaza.NovaBaza()
        Assert.Equal(0, ERP.DajNalogSSMaxBroj())

        ERP.SnimiNalogKomercijala(NalogSSIzERPa("7"))
        ERP.SnimiNalogKomercijala(NalogSSIzERPa("12"))

        ' The expected value is 12 even though "12" sorts before "7" as text, so the maximum is
        ' taken over numbers.
        Assert.Equal(12, ERP.DajNalogSSMaxBroj())
        Dim NalogSS As New clsNalogSSUser
        Dim Nalog = NalogSS.UcitajNalogSS("12")
        Assert.Equal("Uvoznik doo", CStr(Assert.Single(Nalog.NalogSS)("UvoznikNaziv")))
        Assert.Equal("F-77", CStr(Assert.Single(Nalog.NalogSSIsprave)("BrojIsprave")))
        ' The vehicle specification comes from its own call, not from UcitajNalogSS.
        Assert.Equal("BG-123-AA", CStr(Assert.Single(NalogSS.UcitajSpecifikacijuVozila("12").SpecVozilaNalogSS)("RegBroj")))
    End Sub

    <Fact>
    Public Sub AzurirajNalogCarinskiIIzvrsilac_UpisujuSvojaPolja()
        ' The customs and executing updates each set a few columns of an order that already
        ' exists.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiNalogKomercijala(NalogSSIzERPa("7"))
        Dim Car As New DSNalogSSCarERP
        Dim RedCar As DataRow = Car.NalogSS.NewRow()
        RedCar("BrojNaloga") = "7"
        RedCar("ReferentCarIme") = "Carinski referent"
        RedCar("TarifnaOznaka") = "8482"
        Car.NalogSS.Rows.Add(RedCar)
        Dim Izvrs As New DSNalogSSIzvrsERP
        Dim RedIzvrs As DataRow = Izvrs.NalogSS.NewRow()
        RedIzvrs("BrojNaloga") = "7"
        RedIzvrs("IzvrsilacIme") = "Izvrsilac"
        Izvrs.NalogSS.Rows.Add(RedIzvrs)

        ' Car and Izvrs carry only BrojNaloga and their own columns. The test expects UvoznikNaziv
        ' from the commercial save to remain, so each update writes only the columns it brings.
        ERP.AzurirajNalogCarinski(Car)
        ERP.AzurirajNalogIzvrsilac(Izvrs)

        Dim Nalog = New clsNalogSSUser().UcitajNalogSS("7").NalogSS(0)
        Assert.Equal("8482", CStr(Nalog("TarifnaOznaka")))
        Assert.Equal("Izvrsilac", CStr(Nalog("IzvrsilacIme")))
        Assert.Equal("Uvoznik doo", CStr(Nalog("UvoznikNaziv")))
    End Sub

    <Fact>
    Public Sub PonovnoSlanje_OrgJedINalogaSSCuvaStoERPNijePoslao()
        ' The ERP resends a unit and an SS order after local changes. The unit must take the new
        ' name, and the order must keep its local status, JCI number and customs field.
        Dim Folder = TestBaza.NovaBaza()
        Dim ds As New DSOrgJed
        Dim Red As DataRow = ds.OrgJed.NewRow()
        Red("OrgJedID") = "SU2"
        Red("Naziv") = "Subotica"
        ds.OrgJed.Rows.Add(Red)
        ERP.SnimiOrgJed(ds)
        ' Red stays in ds after the first save, so this edit goes out in the second SnimiOrgJed
        ' below.
        Red("Naziv") = "Subotica 2"
        ERP.SnimiNalogKomercijala(NalogSSIzERPa("201"))
        Dim NalogSS As New clsNalogSSUser
        ' The JCI number and, through PotvrdiNalogSS, the status are set locally; the resent
        ' commercial order at 418 does not carry either of them.
        NalogSS.SnimiBrojJCI("201", "J-5")
        ERP.PotvrdiNalogSS("201")
        Dim Car As New DSNalogSSCarERP
        Dim RedCar As DataRow = Car.NalogSS.NewRow()
        RedCar("BrojNaloga") = "201"
        RedCar("TarifnaOznaka") = "8482"
        Car.NalogSS.Rows.Add(RedCar)

        ERP.SnimiOrgJed(ds)
        ERP.SnimiNalogKomercijala(NalogSSIzERPa("201"))
        ERP.AzurirajNalogCarinski(Car)

        ' The resent name replaces the old one instead of adding a second unit.
        Assert.Equal("Subotica 2", Assert.Single(ERP.UcitajOrgJedinice().OrgJed).Naziv)
        Dim Nalog = NalogSS.UcitajNalogSS("201").NalogSS(0)
        ' StatusNaloga 1 is the value PotvrdiNalogSS gives, as the status test below also expects.
        Assert.Equal({"1", "J-5", "8482"}, {CStr(Nalog("StatusNaloga")), CStr(Nalog("BrojJCI")), CStr(Nalog("TarifnaOznaka"))})
    End Sub

    <Fact>
    Public Sub ObeleziNalogSSZaERP_NalogJeNaListamaSvojihOJIPredajeSe()
        ' Marking an SS order puts it on the lists of its three units only; confirming takes it
        ' off the commercial list.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiNalogKomercijala(NalogSSIzERPa("7"))
        Assert.Empty(ERP.DajListuNalogaSSKomERP("001").vNalogSS)

        ERP.ObeleziNalogSSZaERP("7")

        ' Each list is filtered by its own unit column: commercial by OJKom "001", customs by
        ' OJCar "002", executing by OJIzvrs "003". Asking any of them for another unit returns
        ' nothing.
        Assert.Single(ERP.DajListuNalogaSSKomERP("001").vNalogSS)
        Assert.Single(ERP.DajListuNalogaSSCarERP("002").vNalogSS)
        Assert.Single(ERP.DajListuNalogaSSIzvrsERP("003").vNalogSS)
        Assert.Empty(ERP.DajListuNalogaSSKomERP("002").vNalogSS)
        Assert.Empty(ERP.DajListuNalogaSSCarERP("001").vNalogSS)
        Assert.Empty(ERP.DajListuNalogaSSIzvrsERP("001").vNalogSS)
        Assert.Contains("<BrojIsprave>F-77</BrojIsprave>", ERP.DajNalogSSKom("7"))
        ' The customs and executing texts carry the order number but no UvoznikNaziv, while the
        ' commercial text carries the documents.
        For Each Tekst In {ERP.DajNalogSSCar("7"), ERP.DajNalogSSIzvrs("7")}
            Assert.Contains("<BrojNaloga>7</BrojNaloga>", Tekst)
            Assert.DoesNotContain("UvoznikNaziv", Tekst)
        Next

        ' After this call the test checks only the commercial list.
        ERP.PotvrdiSlanjeNalogaSS("7")

        Assert.Empty(ERP.DajListuNalogaSSKomERP("001").vNalogSS)
    End Sub

    <Fact>
    Public Sub StatusiNalogaSS_PotvrdaStornoIPregled()
        ' Local and ERP confirm and cancel set separate status fields, and marking an order as
        ' reviewed clears its AzuriranERP.
        Dim Folder = TestBaza.NovaBaza()
        ERP.SnimiNalogKomercijala(NalogSSIzERPa("7"))
        ERP.SnimiNalogKomercijala(NalogSSIzERPa("8"))
        Dim NalogSS As New clsNalogSSUser
        ' Straight after a commercial save, AzuriranERP is 1.
        Assert.Equal(1, CInt(NalogSS.UcitajNalogSS("7").NalogSS(0)("AzuriranERP")))

        ' On local status the test expects PotvrdiNalogSS to give StatusNaloga 1 and
        ' StornirajNalogSS to give 2. The ERP variants give DajStatusERP 3 and 4.
        ERP.PotvrdiNalogSS("7")
        ERP.StornirajNalogSS("8")
        ERP.PotvrdiNalogSSERP("7")
        ERP.StornirajNalogSSERP("8")
        ERP.OznaciPregledanNalogSS("7")

        Dim Nalog7 = NalogSS.UcitajNalogSS("7").NalogSS(0)
        Dim Nalog8 = NalogSS.UcitajNalogSS("8").NalogSS(0)
        Assert.Equal({1, 2}, {CInt(Nalog7("StatusNaloga")), CInt(Nalog8("StatusNaloga"))})
        Assert.Equal({3, 4}, {NalogSS.DajStatusERP("7"), NalogSS.DajStatusERP("8")})
        ' Order 7, the only one passed to OznaciPregledanNalogSS, ends with AzuriranERP 0; order 8
        ' keeps 1.
        Assert.Equal({0, 1}, {CInt(Nalog7("AzuriranERP")), CInt(Nalog8("AzuriranERP"))})
    End Sub

    <Fact>
    Public Sub SnimiOrgJed_IzERPaSeCuvaSaVerzijom()
        ' Units sent by the ERP carry versions, and the highest version becomes what
        ' DajOrgJedMaxVerziju returns.
        Dim Folder = TestBaza.NovaBaza()
        Dim Lokalna As New clsOrgJed
        Lokalna.OrgJedID = "001"
        Lokalna.Naziv = "Lokalna"
        Lokalna.Mesto = "Beograd"
        Lokalna.OJNAPID = ""
        ' The unit saved locally as the default does not raise the maximum version, which stays 0.
        Call New clsOrgJedUser().SnimiDefaultOrgJed(Lokalna)
        Assert.Equal(0, ERP.DajOrgJedMaxVerziju())
        Dim ds As New DSOrgJed
        ' Versions 3 and 5 are sent, so the expected maximum afterwards is 5.
        For Each Jedinica In {New Object() {"001", "Centrala", 3}, New Object() {"002", "Ispostava Horgos", 5}}
            Dim Red As DataRow = ds.OrgJed.NewRow()
            Red("OrgJedID") = Jedinica(0)
            Red("Naziv") = Jedinica(1)
            Red("Mesto") = "Srbija"
            Red("OJNAPID") = ""
            ' Sent as False, yet the test expects unit "001", the locally saved default, to come
            ' back current, with its name replaced by "Centrala".
            Red("IsCurrent") = False
            Red("Verzija") = Jedinica(2)
            ds.OrgJed.Rows.Add(Red)
        Next

        ERP.SnimiOrgJed(ds)

        Assert.Equal(5, ERP.DajOrgJedMaxVerziju())
        Dim Jedinice = ERP.UcitajOrgJedinice().OrgJed
        Assert.Equal({"Centrala", "Ispostava Horgos"}, Jedinice.Select(Function(r) r.Naziv).ToArray())
        ' clsOrgJedUser reads the same units, in the same order, that the ERP save wrote.
        Assert.Equal({"Centrala", "Ispostava Horgos"}, New clsOrgJedUser().UcitajOrgJedinice().OrgJed.Select(Function(r) r.Naziv).ToArray())
        Assert.True(Jedinice(0).IsCurrent)
    End Sub

    <Fact>
    Public Sub SnimiKorisnike_IzERPaSeCuvaju()
        ' Users sent by the ERP are read back through clsKorisnikUser.
        Dim Folder = TestBaza.NovaBaza()
        Dim ds As New DSKorisnik
        Dim Red As DataRow = ds.vKorisnik.NewRow()
        Red("KorisnikID") = "1234567890123"
        Red("Ime") = "Petar"
        Red("Prezime") = "Petrovic"
        Red("KorisnickoIme") = "petar"
        Red("OrgJedID") = "001"
        ds.vKorisnik.Rows.Add(Red)

        ERP.SnimiKorisnike(ds)

        Assert.Equal("Petrovic", Assert.Single(New clsKorisnikUser().UcitajKorisnike().vKorisnik).Prezime)
    End Sub

    <Fact>
    Public Sub SnimiCrnuListu_IzERPaSeCuva()
        ' A blacklist row sent by the ERP makes clsKomintentUser return its status 2 for the same
        ' PIB.
        Dim Folder = TestBaza.NovaBaza()
        Dim ds As New DSCrnaLista
        Dim Red As DataRow = ds.CrnaLista.NewRow()
        Red("PIB") = "100200300"
        Red("Naziv") = "Nepouzdan doo"
        Red("Napomena") = "Dug"
        Red("Status") = 2
        ds.CrnaLista.Rows.Add(Red)

        ERP.SnimiCrnuListu(ds)

        Assert.Equal(2, New clsKomintentUser().VratiStatusKomintentCrnaLista("100200300"))
    End Sub

    <Fact>
    Public Sub SnimiUgovor_IzERPaSeCuvaIBrise()
        ' A contract with one price and one interest row is saved, read back through
        ' clsUgovoriUser and then deleted.
        Dim Folder = TestBaza.NovaBaza()
        Dim ds As New DSUgovorERP
        Dim Ugovor As DataRow = ds.Ugovor.NewRow()
        ' Sent as a Long, while DajUgovor and ObrisiUgovor below are called with the literal 41.
        Ugovor("UgovorID") = 41L
        Ugovor("BrojUgovora") = "U-41"
        Ugovor("PIB") = "100200300"
        Ugovor("DatumPotpisivanja") = New Date(2024, 1, 15)
        Ugovor("RokUsluga") = 30
        Ugovor("StatusID") = 1
        ds.Ugovor.Rows.Add(Ugovor)
        Dim Cena As DataRow = ds.UgovorCene.NewRow()
        Cena("UgovorID") = 41L
        Cena("SifraUsluge") = "CAR"
        Cena("NazivUsluge") = "Carinjenje"
        Cena("Iznos") = 1500D
        ds.UgovorCene.Rows.Add(Cena)
        Dim Kamata As DataRow = ds.UgovorenaKamata.NewRow()
        Kamata("UgovorID") = 41L
        Kamata("RedniBroj") = 1
        Kamata("OD") = 1
        Kamata("DO") = 30
        Kamata("Iznos") = 2D
        ds.UgovorenaKamata.Rows.Add(Kamata)

        ERP.SnimiUgovor(ds)

        Dim Ugovori As New clsUgovoriUser
        Dim Procitan = Ugovori.DajUgovor(41)
        Assert.Equal("U-41", Assert.Single(Procitan.Ugovor).BrojUgovora)
        Assert.Equal(1500D, Assert.Single(Procitan.UgovorCene).Iznos)
        Assert.Single(Procitan.UgovorenaKamata)

        ERP.ObrisiUgovor(41)

        ' After deletion both the contract and its prices come back empty.
        Assert.Empty(Ugovori.DajUgovor(41).Ugovor)
        Assert.Empty(Ugovori.DajUgovor(41).UgovorCene)
    End Sub

End Class
