' Tests clsPregledDokumenataUser against a fresh database that each test opens with
' TestBaza.NovaBaza. Documents are seeded through the program's own save paths (clsJCIUser,
' clsEURUser, clsNalogSSUser, clsEPDUser), or through raw SQL via Unesi where no save path is
' used. The tests then check overview listings, NAP listings, report counts, the export
' specification and the single-field writes. SnimiDeklaraciju builds declarations with predictable
' contents: gross mass 10 per item and one invoice per item named after the position. The counts
' expected by the report tests follow from the fixture in SnimiDeklaracijeZaIzvestaje. Every test
' that saves a declaration calls SnimiKorisnika for the same KorisnikID first.
Imports Logistic.Data

''' <summary>
''' The overview of all documents, the NAP overview, the reports on the given T-SQL, notes, descriptions,
''' the KC date and the customs mark, the deletion of a document, and the regulations and forms libraries.
''' </summary>
Public Class PregledTests

    ''' <summary>
    ''' One user ID is shared by every seeded document, so the per-user reports find all of them.
    ''' </summary>
    Private Const KorisnikID As String = "1234567890123"

    ''' <summary>
    ''' A declaration of the procedure, dated, at the position, with one item per tariff number (8 digits
    ''' and 4 more), each of gross mass 10 and an invoice of the number given.
    ''' </summary>
    Private Shared Function SnimiDeklaraciju(Postupak As Integer, Datum As Date, Pozicija As String, RUBAP2 As String, _
                                             RUB16P1 As String, ParamArray Tarife As String()) As String
        ' The loop below fills Naimenovanja(0) without adding it and adds items only from the
        ' second one on, so a declaration built this way must already hold one item.
        Dim Deklaracija As New clsDeklaracija(Postupak, True)
        Deklaracija.KorisnikID = KorisnikID
        Deklaracija.OrgJedID = "01"
        Deklaracija.Datum = Datum
        Deklaracija.TipDokumenta = TipDokumenta.Lokalni
        Deklaracija.Pozicija = Pozicija
        Deklaracija.RUBAP2 = RUBAP2
        Deklaracija.RUB16P1 = RUB16P1
        Deklaracija.RUB20P1 = "FCO"
        Deklaracija.RUB18P1 = "BG"
        Deklaracija.RUB18P2 = "123-AA"
        Deklaracija.RUB17P1 = "DE"
        ' RUB6P1 holds the item count; the fixture's third declaration gets 3, which the
        ' specification test reads back.
        Deklaracija.RUB6P1 = Tarife.Length
        For i As Integer = 0 To Tarife.Length - 1
            If i > 0 Then
                Dim Novo As New clsNaimenovanje(True)
                Novo.RedniBroj = i + 1
                Deklaracija.Naimenovanja.Add(Novo)
            End If
            Dim Naim As clsNaimenovanje = Deklaracija.Naimenovanja(i)
            Naim.RUB31P4 = "Roba " & (i + 1)
            ' The first 8 characters go to RUB33P1 and the rest to RUB33P2. For example,
            ' "847130000012" gives "84713000" and "0012", and the 10-digit "8471300000" gives
            ' "84713000" and "00". A string shorter than 8 characters makes Substring throw.
            Naim.RUB33P1 = Tarife(i).Substring(0, 8)
            Naim.RUB33P2 = Tarife(i).Substring(8)
            Naim.RUB34P1 = "IT"
            Naim.RUB35P1 = 10D
            Dim Isprava As New clsPrilozeneIsprave
            Isprava.RedniBroj = 1
            Isprava.Sifra = "F01"
            ' The invoice number is "FAK-" plus the position, which is why the specification's
            ' Fakture column reads "FAK-P-1, ".
            Isprava.OriginalDok = "FAK-" & Pozicija
            Naim.PrilozeneIsprave.Add(Isprava)
        Next
        Call New clsJCIUser().SnimiDeklaraciju(Deklaracija)
        ' The number is only known after the save. Later tests rely on saves in a fresh database
        ' yielding "000001", "000002" and "000003" in order.
        Return Deklaracija.BrojDokumenta
    End Function

    ''' <summary>A CMR, which no job of the program writes.</summary>
    Private Shared Sub UnesiCMR(BrojDokumenta As String, Datum As Date, Pozicija As String)
        ' The CMR gets VrstaDokumentaID 5, which is the kind the overview tests filter by. Datum2
        ' is left unset so that one test can fill it separately with an UPDATE.
        Unesi("INSERT INTO dbo.CMR (BrojDokumenta, KorisnikID, TipDokumenta, VrstaDokumentaID, Datum, Pozicija, Napomena) " & _
               "VALUES (@p0, @p1, 1, 5, @p2, @p3, NULL)", BrojDokumenta, KorisnikID, Datum, Pozicija)
    End Sub

    ''' <summary>Procedures 40 and 42 are of subkind 1 of job 7; procedure 10 of subkind 2 of job 8.</summary>
    Private Shared Sub UnesiPoslove()
        ' Job 7 covers procedures 40 and 42, so it takes in all three fixture declarations. Job 8
        ' covers only procedure 10, which no declaration uses, so its traffic report is empty.
        Unesi("INSERT INTO dbo.PosaoPodvrsta (PodvrstaID, PosaoVrstaID, Naziv) VALUES (1, 7, 'Uvoz')")
        Unesi("INSERT INTO dbo.PosaoPodvrsta (PodvrstaID, PosaoVrstaID, Naziv) VALUES (2, 8, 'Izvoz')")
        Unesi("INSERT INTO dbo.PosaoPostupak (PostupakID, PodvrstaID) VALUES (40, 1)")
        Unesi("INSERT INTO dbo.PosaoPostupak (PostupakID, PodvrstaID) VALUES (42, 1)")
        Unesi("INSERT INTO dbo.PosaoPostupak (PostupakID, PodvrstaID) VALUES (10, 2)")
    End Sub

    ''' <summary>
    ''' The numbers keep the table's row order, so asserts on them also check the ordering.
    ''' </summary>
    Private Shared Function Brojevi(t As DataTable) As String()
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BrojDokumenta"))).ToArray()
    End Function

    ' ---- overview of the documents ----

    <Fact>
    Public Sub UcitajDokumenta_PoVrstamaDatumuIFilteru()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Prva As String = SnimiDeklaraciju(40, #2026-03-02#, "P-1", "A", "RS", "8471300000")
        Dim Druga As String = SnimiDeklaraciju(40, #2026-04-15#, "P-2", "A", "RS", "8471300000")
        UnesiCMR("CMR-1", #2026-03-20#, "P-1")
        UnesiCMR("CMR-2", #2026-05-01#, "P-3")
        Unesi("UPDATE dbo.CMR SET Datum2 = @p0 WHERE BrojDokumenta = 'CMR-2'", #2026-03-25#)
        Dim EUR As New clsEUR With {.KorisnikID = KorisnikID, .Datum = #2026-03-10#, .Pozicija = "P-1"}
        Call New clsEURUser().SnimiEUR(EUR)
        Dim Pregled As New clsPregledDokumenataUser

        ' Date mode 0 with no bounds returns all five documents: two declarations, two CMRs and
        ' one EUR.
        Dim Sva = Pregled.UcitajDokumenta(New ArrayList, Lista(1, 5, 6), 0, Nothing, Nothing, 0, "")
        Assert.Equal(5, Sva.Count)

        ' With date mode 1 and the month range by Datum, the later declaration and the CMR with a
        ' later Datum drop out. The rows come newest first: the CMR, then the EUR, then the
        ' declaration.
        Dim UMartu = Pregled.UcitajDokumenta(New ArrayList, Lista(1, 5, 6), 1, #2026-03-01#, #2026-03-31#, 0, "")
        Assert.Equal({"CMR-1", EUR.BrojDokumenta, Prva}, Brojevi(UMartu))
        ' The kind IDs follow the same row order, which shows that 6 is the EUR's kind.
        Assert.Equal({5, 6, 1}, UMartu.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("VrstaDokumentaID"))).ToArray())
        Assert.Equal({"CMR-1", Prva}, Brojevi(Pregled.UcitajDokumenta(New ArrayList, Lista(1, 5), 1, #2026-03-01#, #2026-03-31#, 0, "")))
        ' VrstaDatuma 1 takes Datum2: CMR-2 of May has a March Datum2, CMR-1 has none
        Assert.Equal({"CMR-2"}, Brojevi(Pregled.UcitajDokumenta(New ArrayList, Lista(5), 1, #2026-03-01#, #2026-03-31#, 1, "")))
        ' a declaration's Datum2 is the day it was saved
        Assert.Equal({Druga, Prva}, Brojevi(Pregled.UcitajDokumenta(New ArrayList, Lista(1), 1, Today, Today, 1, "")))

        ' The last argument is added as an extra condition on the documents. Here it keeps only
        ' the declaration at position P-2.
        Dim SamoDeklaracije = Pregled.UcitajDokumenta(New ArrayList, Lista(1), 0, Nothing, Nothing, 0, "Pozicija = 'P-2'")
        Assert.Equal({Druga}, Brojevi(SamoDeklaracije))
    End Sub

    ''' <summary>
    ''' Each of the three conditions appends a data-changing statement. Both listing methods must
    ''' refuse them with DataValidationException and Kod 1.
    ''' </summary>
    <Fact>
    Public Sub UcitajDokumenta_FilterSaIzmenomPodatakaSeOdbija()
        TestBaza.NovaBaza()
        Dim Pregled As New clsPregledDokumenataUser
        For Each Uslov As String In {"1=1; UPDATE Deklaracija SET Opis = ''", "1=1; INSERT INTO CMR (BrojDokumenta) VALUES ('X')", "1=1; DELETE FROM CMR"}
            Dim ex = Assert.Throws(Of DataValidationException)(Function() Pregled.UcitajDokumenta(New ArrayList, Lista(5), 0, Nothing, Nothing, 0, Uslov))
            Assert.Equal("Neispravan filter!", ex.Message)
            Assert.Equal(1, ex.Kod)
            ' For the NAP listing only Kod is checked, not the message text.
            Dim exNAP = Assert.Throws(Of DataValidationException)(Function() Pregled.UcitajDeklaracijeNAP(0, #2026-01-01#, #2026-12-31#, 0, Uslov))
            Assert.Equal(1, exNAP.Kod)
        Next
    End Sub

    <Fact>
    Public Sub UcitajDokumenta_BezIzabranihVrstaNeVracaNista()
        TestBaza.NovaBaza()
        UnesiCMR("CMR-1", #2026-03-20#, "P-1")
        ' An empty kind list gives Nothing rather than an empty table, even though a CMR exists.
        Assert.Null(New clsPregledDokumenataUser().UcitajDokumenta(New ArrayList, New ArrayList, 0, Nothing, Nothing, 0, ""))
    End Sub

    <Fact>
    Public Sub UcitajDeklaracijeNAP_PoDatumuIStatusu()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Prva As String = SnimiDeklaraciju(40, #2026-03-02#, "P-1", "A", "RS", "8471300000")
        SnimiDeklaraciju(40, #2026-04-15#, "P-2", "A", "RS", "8471300000")
        UnesiCMR("CMR-1", #2026-03-20#, "P-1")
        Dim Pregled As New clsPregledDokumenataUser

        Dim UMartu = Pregled.UcitajDeklaracijeNAP(0, #2026-03-01#, #2026-03-31#, 0, "")
        Assert.Equal({Prva}, Brojevi(UMartu))
        ' Over the whole year only the two declarations are counted; the CMR is not part of the
        ' NAP listing.
        Assert.Equal(2, Pregled.UcitajDeklaracijeNAP(0, #2026-01-01#, #2026-12-31#, 0, "").Count)
        Assert.Equal(0, Pregled.UcitajDeklaracijeNAP(0, #2026-01-01#, #2026-12-31#, 0, "Pozicija = 'P-9'").Count)
        ' a group shows the declarations of its EPD status
        Call New clsEPDUser().ObeleziZaEPD(Prva, 1, 11)
        ' With group 0 every declaration is listed. Once the first declaration is marked with 11,
        ' group 11 lists just that one and group 12 lists none.
        Assert.Equal({Prva}, Brojevi(Pregled.UcitajDeklaracijeNAP(11, #2026-01-01#, #2026-12-31#, 0, "")))
        Assert.Equal(0, Pregled.UcitajDeklaracijeNAP(12, #2026-01-01#, #2026-12-31#, 0, "").Count)
    End Sub

    <Fact>
    Public Sub DajVrsteDokumenata()
        TestBaza.NovaBaza()
        Unesi("INSERT INTO dbo.VrstaDokumenta (VrstaDokumentaID, Naziv) VALUES (5, 'CMR')")
        Unesi("INSERT INTO dbo.VrstaDokumenta (VrstaDokumentaID, Naziv) VALUES (1, 'Deklaracija')")
        Dim Vrste = New clsPregledDokumenataUser().DajVrsteDokumenata()
        ' The kinds are inserted as 5 and then 1, yet ID 1 comes first. The result is therefore in
        ' neither insertion order nor alphabetical order.
        Assert.Equal({"Deklaracija", "CMR"}, Vrste.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Naziv"))).ToArray())
    End Sub

    <Fact>
    Public Sub DajGrupeDokumenata()
        TestBaza.NovaBaza()
        UnesiGrupe()
        Assert.Equal({"Sva dokumenta", "CMR"}, Nazivi(New clsPregledDokumenataUser().DajGrupeDokumenata()))
    End Sub

    ' ---- reports ----

    ''' <summary>
    ''' Three declarations in March 2026: 000001 (procedure 40, position P-1, two items), 000002 (40, P-2,
    ''' one item, RUB16P1 empty), 000003 (42, P-2, three items); and one CMR. The user is Petar Petrović.
    ''' </summary>
    Private Shared Sub SnimiDeklaracijeZaIzvestaje()
        SnimiKorisnika(KorisnikID, "01")
        UnesiPoslove()
        SnimiDeklaraciju(40, #2026-03-02#, "P-1", "A1", "RS", "847130000012", "847130000012")
        SnimiDeklaraciju(40, #2026-03-05#, "P-2", "A1", "", "940360000000")
        SnimiDeklaraciju(42, #2026-03-09#, "P-2", "A2", "RS", "847130000012", "940360000000", "940360000000")
        UnesiCMR("CMR-1", #2026-03-20#, "P-1")
    End Sub

    Private Shared Function Opisi(t As DataTable) As String()
        ' Sorting the descriptions leaves the method's own row order unchecked.
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Opis"))).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub UcitajIzvestajOsnova_KorisniciPozicijeIRubrikaA()
        TestBaza.NovaBaza()
        SnimiDeklaracijeZaIzvestaje()
        Dim Pregled As New clsPregledDokumenataUser

        ' The first argument picks the grouping: 1 for users, 2 for positions and 3 for field A
        ' (RUBAP2).
        Dim Korisnici = Pregled.UcitajIzvestajOsnova(1, #2026-03-01#, #2026-03-31#, 0, False)
        Assert.Equal({"Petar Petrović"}, Opisi(Korisnici))
        Assert.Equal(KorisnikID, CStr(Korisnici.Rows(0)("KorisnikID")))
        Assert.Equal(0, CInt(Korisnici.Rows(0)("UKSve")))

        Assert.Equal({"P-1", "P-2"}, Opisi(Pregled.UcitajIzvestajOsnova(2, #2026-03-01#, #2026-03-31#, 0, False)))
        ' The CMR at P-1 lies inside this narrower range, yet P-1 drops out once its declaration
        ' is excluded, so CMRs do not feed this report.
        Assert.Equal({"P-2"}, Opisi(Pregled.UcitajIzvestajOsnova(2, #2026-03-04#, #2026-03-31#, 0, False)))
        Assert.Equal({"A1", "A2"}, Opisi(Pregled.UcitajIzvestajOsnova(3, #2026-03-01#, #2026-03-31#, 0, False)))
    End Sub

    <Fact>
    Public Sub UcitajPregledPrometa_PoZemljiUslovuIsporukeITarifi()
        TestBaza.NovaBaza()
        SnimiDeklaracijeZaIzvestaje()
        Dim Pregled As New clsPregledDokumenataUser

        ' 15: the country of RUB16P1, else the item's origin RUB34P1
        Dim Zemlje = Pregled.UcitajPregledPrometa(0, #2026-03-01#, #2026-03-31#, 7, 10)
        ' RS covers the first and third declarations, 2 + 3 = 5 items in 2 declarations. IT comes
        ' only from the second declaration's origin fallback, with 1 item.
        Assert.Equal({"RS", "IT"}, Zemlje.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Sifra"))).ToArray())
        Assert.Equal(5, CInt(Zemlje.Rows(0)("BrojNaimenovanja")))
        Assert.Equal(2, CInt(Zemlje.Rows(0)("BrojDeklaracija")))
        Assert.Equal(1, CInt(Zemlje.Rows(1)("BrojNaimenovanja")))
        ' With a last argument of 1 only one row comes back, although two countries qualify.
        Assert.Equal(1, Pregled.UcitajPregledPrometa(0, #2026-03-01#, #2026-03-31#, 7, 1).Rows.Count)

        ' 16: delivery terms
        Dim Uslovi = Pregled.UcitajPregledPrometa(1, #2026-03-01#, #2026-03-31#, 7, 10)
        Assert.Equal(1, Uslovi.Rows.Count)
        Assert.Equal("FCO", CStr(Uslovi.Rows(0)("Sifra")))
        ' All 6 items in all 3 declarations share FCO, so there is a single row.
        Assert.Equal(6, CInt(Uslovi.Rows(0)("BrojNaimenovanja")))
        Assert.Equal(3, CInt(Uslovi.Rows(0)("BrojDeklaracija")))

        ' 17: tariff numbers, formatted
        Dim Tarife = Pregled.UcitajPregledPrometa(2, #2026-03-01#, #2026-03-31#, 7, 10)
        ' Codes are printed in groups of 4, 2, 2, 2 and 2 digits. Each tariff has 3 items spread
        ' over 2 declarations: 2 + 1 and 1 + 2.
        Assert.Equal({"8471 30 00 00 12", "9403 60 00 00 00"}, Tarife.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Sifra"))).OrderBy(Function(s) s).ToArray())
        Assert.Equal({3, 3}, Tarife.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("BrojNaimenovanja"))).ToArray())
        Assert.Equal({2, 2}, Tarife.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("BrojDeklaracija"))).ToArray())

        ' job 8 has no declarations
        Assert.Equal(0, Pregled.UcitajPregledPrometa(2, #2026-03-01#, #2026-03-31#, 8, 10).Rows.Count)
    End Sub

    <Fact>
    Public Sub UcitajIzvestaj_PoKorisnikuPozicijiIRubriciA()
        TestBaza.NovaBaza()
        SnimiDeklaracijeZaIzvestaje()
        Dim Pregled As New clsPregledDokumenataUser

        ' documents and items of the user
        Assert.Equal(3, Pregled.UcitajIzvestaj(1, KorisnikID, "", #2026-03-01#, #2026-03-31#, 0, False, False))
        ' The last flag switches between counting declarations (False) and counting items (True),
        ' so the same user gives 3 and then 6.
        Assert.Equal(6, Pregled.UcitajIzvestaj(1, KorisnikID, "", #2026-03-01#, #2026-03-31#, 0, False, True))
        ' The procedure list is written as an SQL list in parentheses. "(40)" leaves the first two
        ' declarations.
        Assert.Equal(2, Pregled.UcitajIzvestaj(1, KorisnikID, "(40)", #2026-03-01#, #2026-03-31#, 0, False, False))
        ' position
        Assert.Equal(2, Pregled.UcitajIzvestaj(2, "P-2", "", #2026-03-01#, #2026-03-31#, 0, False, False))
        ' At P-2 only the second declaration has procedure 40 or 41, and it has one item.
        Assert.Equal(1, Pregled.UcitajIzvestaj(2, "P-2", "(40, 41)", #2026-03-01#, #2026-03-31#, 0, False, True))
        ' field A
        Assert.Equal(3, Pregled.UcitajIzvestaj(3, "A1", "", #2026-03-01#, #2026-03-31#, 0, False, True))
        Assert.Equal(1, Pregled.UcitajIzvestaj(3, "A2", "(42)", #2026-03-01#, #2026-03-31#, 0, False, False))
        ' none has a customs mark
        Assert.Equal(0, Pregled.UcitajIzvestaj(1, KorisnikID, "", #2026-03-01#, #2026-03-31#, 0, True, False))
    End Sub

    <Fact>
    Public Sub UcitajSpecifikacijuIzvoz()
        TestBaza.NovaBaza()
        SnimiDeklaracijeZaIzvestaje()
        ' The argument is a ready list of quoted numbers.
        Dim Spec = New clsPregledDokumenataUser().UcitajSpecifikacijuIzvoz("'000001', '000003'")

        Assert.Equal(2, Spec.Rows.Count)
        Dim Prva As DataRow = Spec.Rows(0)
        Assert.Equal(1, CInt(Prva("RB")))
        Assert.Equal("000001", CStr(Prva("BrojDokumenta")))
        ' The vehicle is RUB18P1 and RUB18P2 joined by "/".
        Assert.Equal("BG/123-AA", CStr(Prva("BrojVozila")))
        Assert.Equal("C1", CStr(Prva("DokumentSifra")))
        ' Bruto sums the items' gross mass of 10 each: 2 items give 20, and the third
        ' declaration's 3 items give 30.
        Assert.Equal(20D, CDec(Prva("Bruto")))
        Assert.Equal("Roba 1", CStr(Prva("OpisRobe")))
        Assert.Equal("DE", CStr(Prva("RUB17P1")))
        ' Invoices are joined with a trailing ", ", and the single-item list keeps it too.
        Assert.Equal("FAK-P-1, ", CStr(Prva("Fakture")))
        Dim Druga As DataRow = Spec.Rows(1)
        Assert.Equal(2, CInt(Druga("RB")))
        Assert.Equal("000003", CStr(Druga("BrojDokumenta")))
        Assert.Equal(30D, CDec(Druga("Bruto")))
        Assert.Equal(3, CInt(Druga("RUB6P1")))
    End Sub

    ' ---- notes, descriptions, KC date, customs mark ----

    <Fact>
    Public Sub SnimiNapomenuZaDokument_IUcitajNapomenu()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Broj As String = SnimiDeklaraciju(40, #2026-03-02#, "P-1", "A", "RS", "8471300000")
        UnesiCMR("CMR-1", #2026-03-20#, "P-1")
        Dim Pregled As New clsPregledDokumenataUser

        ' A document with no note gives an empty string, not Nothing. The kind is passed here as a
        ' string but as an integer to SnimiNapomenuZaDokument.
        Assert.Equal("", Pregled.UcitajNapomenuZaDokument("CMR-1", "5"))
        Pregled.SnimiNapomenuZaDokument(Broj, 1, "Hitno")
        Pregled.SnimiNapomenuZaDokument("CMR-1", 5, "Vozac javlja")
        Assert.Equal("Hitno", Pregled.UcitajNapomenuZaDokument(Broj, "1"))
        Assert.Equal("Vozac javlja", Pregled.UcitajNapomenuZaDokument("CMR-1", "5"))
    End Sub

    <Fact>
    Public Sub SnimiOpisZaDokument()
        TestBaza.NovaBaza()
        UnesiCMR("CMR-1", #2026-03-20#, "P-1")
        Dim Pregled As New clsPregledDokumenataUser

        ' Both the description and the position are changed, and both are read back through the
        ' overview listing.
        Pregled.SnimiOpisZaDokument("CMR-1", 5, "Kamion iz Beca", "P-7")
        Dim Red As DataRow = Pregled.UcitajDokumenta(New ArrayList, Lista(5), 0, Nothing, Nothing, 0, "")(0)
        Assert.Equal("Kamion iz Beca", CStr(Red("Opis")))
        Assert.Equal("P-7", CStr(Red("Pozicija")))
    End Sub

    <Fact>
    Public Sub SnimiDatumZaKC()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Broj As String = SnimiDeklaraciju(40, #2026-03-02#, "P-1", "A", "RS", "8471300000")
        Dim Pregled As New clsPregledDokumenataUser

        Pregled.SnimiDatumZaKC(Broj, #2026-03-04 10:30:00#)
        Dim Red As DataRow = Pregled.UcitajDeklaracijeNAP(0, #2026-03-01#, #2026-03-31#, 0, "")(0)
        ' The stored KC date keeps its time of day.
        Assert.Equal(#2026-03-04 10:30:00#, CDate(Red("KCDatum")))
    End Sub

    <Fact>
    Public Sub SnimiOpisZaNalogSS()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser
        Dim ds As New DSNalogSS
        Dim Red As DataRow = ds.NalogSS.NewRow()
        Red("BrojNaloga") = "SS-1"
        Red("Pozicija") = "P-1"
        Red("OJKom") = "OJ1"
        Red("OJCar") = "OJ2"
        Red("ReferentKomID") = KorisnikID
        Red("DatumKreiranja") = #2026-03-10#
        Red("VrstaNalogaID") = 1
        Red("TipNaloga") = 1
        Red("ERPStatus") = CByte(0)
        Red("AzuriranERP") = CByte(0)
        Red("StatusNaloga") = 0
        ds.NalogSS.Rows.Add(Red)
        ' The order is saved through its own class first, so that SnimiOpisZaNalogSS has an
        ' existing row to update.
        NalogSS.SnimiNalogSS(ds, "OJ1")

        Call New clsPregledDokumenataUser().SnimiOpisZaNalogSS("SS-1", "Prevoz masina", "P-5")

        Dim Nalog As DataRow = NalogSS.UcitajNalogSS("SS-1").NalogSS(0)
        Assert.Equal("Prevoz masina", CStr(Nalog("Opis")))
        Assert.Equal("P-5", CStr(Nalog("Pozicija")))
    End Sub

    <Fact>
    Public Sub UpisiCarinskuOznaku_UlaziUIzvestajePoDatumuOznake()
        TestBaza.NovaBaza()
        SnimiDeklaracijeZaIzvestaje()
        Dim Pregled As New clsPregledDokumenataUser

        ' Only the third declaration is marked, and its mark date falls in the month after the
        ' documents' own dates.
        Pregled.UpisiCarinskuOznaku("000003", "1", "C-4711", #2026-04-02#)

        ' by the date of the customs mark: only 000003, in April
        Assert.Equal(1, Pregled.UcitajIzvestaj(1, KorisnikID, "", #2026-04-01#, #2026-04-30#, 2, True, False))
        Assert.Equal(3, Pregled.UcitajIzvestaj(1, KorisnikID, "", #2026-04-01#, #2026-04-30#, 2, True, True))
        ' The earlier report test got 3 for this same call. The marked declaration now drops out,
        ' so flag False counts only unmarked documents.
        Assert.Equal(2, Pregled.UcitajIzvestaj(1, KorisnikID, "", #2026-03-01#, #2026-03-31#, 0, False, False))
        Assert.Equal({"P-2"}, Opisi(Pregled.UcitajIzvestajOsnova(2, #2026-04-01#, #2026-04-30#, 2, True)))
        Assert.Equal("C-4711", CStr(Pregled.UcitajSpecifikacijuIzvoz("'000003'").Rows(0)("CarinskaOznaka")))
        ' The overview listing honours date mode 2 as well.
        Assert.Equal({"000003"}, Brojevi(Pregled.UcitajDokumenta(New ArrayList, Lista(1), 1, #2026-04-01#, #2026-04-30#, 2, "")))
    End Sub

    ' ---- deletion ----

    <Fact>
    Public Sub ObrisiDokument_DemoOdbija()
        TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID, "01")
        Dim Broj As String = SnimiDeklaraciju(40, #2026-03-02#, "P-1", "A", "RS", "8471300000")
        Dim Pregled As New clsPregledDokumenataUser

        ' The deletion throws a plain Exception with the two-line message, and the declaration is
        ' still listed afterwards.
        Dim ex = Assert.Throws(Of Exception)(Sub() Pregled.ObrisiDokument(Broj, 1))
        Assert.Equal("Koristite DEMO verziju programa!" & vbNewLine & "Brisanje dokumenata nije moguće.", ex.Message)
        Assert.Equal(1, Pregled.UcitajDokumenta(New ArrayList, Lista(1), 0, Nothing, Nothing, 0, "").Count)
    End Sub

End Class
