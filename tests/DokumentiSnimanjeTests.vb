' Round-trips each transport document type through its User class on a fresh database. A header is
' filled by PopuniZaglavlje, saved, reloaded and compared with Uporedi, skipping the properties
' that do not survive the trip. Saving assigns BrojDokumenta and an Izmena version. A save whose
' version no longer matches, or whose number was never stored, throws DBConcurrencyException here,
' whereas the declaration classes throw a plain Exception. Further tests cover lookup by the
' original declaration number, the rights check for an unregistered owner, deletion of shipment
' lists and loads of unknown numbers.
Imports Logistic.Data

''' <summary>
''' CT2, DCV, EUR, EURCN and FBL documents and shipment lists, saved and opened through
''' their clsXxxUser classes.
''' </summary>
Public Class DokumentiSnimanjeTests

    ''' <summary>
    ''' Owner of the saved headers; SnimiKorisnika registers it wherever a test needs the rights
    ''' check to pass.
    ''' </summary>
    Private Const KorisnikID As String = "0101990710001"

    ' Header properties the User layer does not carry through a save and a load.
    Private Shared ReadOnly Nesnimljeno As String() = {"BrojDokumenta", "EPDstatus", "Posao", "Ucitavanje"}

    Private Shared Sub PopuniZaglavlje(ByVal Dok As iDokument)
        ' Owner, document kind and date are then set explicitly, so the owner matches the
        ' registered user.
        Popuni(Dok, Nesnimljeno)
        Dok.KorisnikID = KorisnikID
        Dok.TipDokumenta = TipDokumenta.Strani
        Dok.Datum = New Date(2026, 3, 15)
    End Sub

    ''' <summary>
    ''' A CT2 header with two BIS rows numbered 1 and 2. Each row's Popuni list names BrojDokumenta,
    ''' so the number comes from the save.
    ''' </summary>
    Private Shared Function NoviCT2() As clsCT2
        Dim CT2 As New clsCT2
        PopuniZaglavlje(CT2)
        For RB As Integer = 1 To 2
            Dim BIS As New clsCT2BIS
            Popuni(BIS, {"BrojDokumenta"})
            BIS.RedniBroj = RB
            CT2.CT2BIS.Add(BIS)
        Next
        Return CT2
    End Function

    <Fact>
    Public Sub CT2_SnimaSeIUcitavaSaSvimPoljima()
        Dim Folder = TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID)
        Dim U As New clsCT2User
        Dim CT2 = NoviCT2()

        U.SnimiCT2(CT2)

        ' A saved CT2 receives both a number and a version.
        Assert.NotEqual("", CT2.BrojDokumenta)
        Assert.NotNull(CT2.Izmena)
        Dim Ucitan = U.UcitajCT2(CT2.BrojDokumenta)
        Uporedi(CT2, Ucitan, {"EPDstatus", "Posao", "Ucitavanje"})
        ' A loaded object has Ucitavanje set, which is why Ucitavanje is left out of the
        ' comparison above.
        Assert.True(Ucitan.Ucitavanje)
        Assert.Equal(2, Ucitan.CT2BIS.Count)
        Uporedi(CT2.CT2BIS(1), Ucitan.CT2BIS(1), {})
    End Sub

    <Fact>
    Public Sub CT2_IzmenaSnimaNovoStanjeAStaruIzmenuOdbija()
        Dim Folder = TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID)
        Dim U As New clsCT2User
        U.SnimiCT2(NoviCT2())
        ' The first CT2 in a fresh database is number "1". The two copies are loaded separately
        ' and start with the same version.
        Dim Prvi = U.UcitajCT2("1")
        Dim Drugi = U.UcitajCT2("1")

        Prvi.RUB1P1 = "novo"
        Prvi.CT2BIS.RemoveAt(1)
        ' Removing the second BIS row and saving deletes that row from the database as well,
        ' leaving one.
        U.SnimiCT2(Prvi)
        Drugi.RUB1P1 = "zastarelo"
        ' Drugi still holds the version from before Prvi's save, so its save throws and changes
        ' nothing.
        Assert.Throws(Of DBConcurrencyException)(Sub() U.SnimiCT2(Drugi))

        Dim Ucitan = U.UcitajCT2("1")
        Assert.Equal("novo", Ucitan.RUB1P1)
        Assert.Equal(1, Ucitan.CT2BIS.Count)
        Assert.Equal(Prvi.Izmena, Ucitan.Izmena)
        Assert.NotEqual(Drugi.Izmena, Ucitan.Izmena)
    End Sub

    <Fact>
    Public Sub DCV_SnimaSeIUcitavaSaStavkama()
        Dim Folder = TestBaza.NovaBaza()
        ' There is no SnimiKorisnika call here, and the DCV save still goes through.
        Dim U As New clsDCVUser
        Dim DCV As New clsDCV
        PopuniZaglavlje(DCV)
        Dim BIS As New clsDCVBIS
        Popuni(BIS, {"BrojDokumenta", "RedniBroj"})
        BIS.RedniBroj = 1
        DCV.DCVBIS.Add(BIS)

        U.SnimiDCV(DCV)

        Dim Ucitan = U.UcitajDCV(DCV.BrojDokumenta)
        Uporedi(DCV, Ucitan, {"EPDstatus", "Posao", "Ucitavanje"})
        Assert.Equal(1, Ucitan.DCVBIS.Count)
        Uporedi(BIS, Ucitan.DCVBIS(0), {})
    End Sub

    <Fact>
    Public Sub EUR_SnimaSeIUcitavaSaDodatnimRedovima()
        Dim Folder = TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID)
        Dim U As New clsEURUser
        Dim EUR As New clsEUR
        PopuniZaglavlje(EUR)
        Dim BIS As New clsEURBIS
        Popuni(BIS, {"BrojDokumenta", "RedniBroj"})
        BIS.RedniBroj = 1
        EUR.EURBIS.Add(BIS)

        U.SnimiEUR(EUR)

        Dim Ucitan = U.UcitajEUR(EUR.BrojDokumenta)
        Uporedi(EUR, Ucitan, {"EPDstatus", "Posao", "Ucitavanje"})
        Assert.Equal(1, Ucitan.EURBIS.Count)
        Uporedi(BIS, Ucitan.EURBIS(0), {})
    End Sub

    <Fact>
    Public Sub EURCN_SnimaSeIUcitava()
        Dim Folder = TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID)
        Dim U As New clsEURCNUser
        Dim EURCN As New clsEURCN
        PopuniZaglavlje(EURCN)

        U.SnimiEURCN(EURCN)

        ' clsEURCNUser reads no RUB0P2.
        Uporedi(EURCN, U.UcitajEURCN(EURCN.BrojDokumenta), {"EPDstatus", "Posao", "Ucitavanje", "RUB0P2"})
    End Sub

    <Fact>
    Public Sub FBL_SnimaSeIUcitava()
        Dim Folder = TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID)
        Dim U As New clsFBLUser
        Dim FBL As New clsFBL
        PopuniZaglavlje(FBL)

        U.SnimiFBL(FBL)

        Uporedi(FBL, U.UcitajFBL(FBL.BrojDokumenta), {"EPDstatus", "Posao", "Ucitavanje"})
    End Sub

    <Fact>
    Public Sub BrojZaDeklaraciju_NalaziDokumentNapravljenZaDeklaraciju()
        Dim Folder = TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID)
        ' Each document points to the same original number "D-7"; the shipment list row also gets
        ' RedniBroj 1.
        Dim CT2 As New clsCT2 With {.BrojOriginalDokumenta = "D-7", .KorisnikID = KorisnikID, .Datum = Today}
        Dim DCV As New clsDCV With {.BrojOriginalDokumenta = "D-7", .KorisnikID = KorisnikID, .Datum = Today}
        Dim EUR As New clsEUR With {.BrojOriginalDokumenta = "D-7", .KorisnikID = KorisnikID, .Datum = Today}
        Dim EURCN As New clsEURCN With {.BrojOriginalDokumenta = "D-7", .KorisnikID = KorisnikID, .Datum = Today}
        Dim SP As New clsSpisakPosiljke With {.BrojOriginalDokumenta = "D-7", .KorisnikID = KorisnikID, .Datum = Today, .RedniBroj = 1}
        Dim Lista As New SpisakPosiljkeCollection
        Lista.Add(SP)
        Dim CT2U As New clsCT2User, DCVU As New clsDCVUser, EURU As New clsEURUser, EURCNU As New clsEURCNUser, SPU As New clsSpisakPosiljkeUser
        CT2U.SnimiCT2(CT2)
        DCVU.SnimiDCV(DCV)
        EURU.SnimiEUR(EUR)
        EURCNU.SnimiEURCN(EURCN)
        SPU.SnimiSpisakPosiljke(Lista)

        ' Each User class finds its own document for "D-7". A number with no match returns an
        ' empty string, not an error.
        Assert.Equal(CT2.BrojDokumenta, CT2U.UcitajBrojCT2ZaDeklaraciju("D-7"))
        Assert.Equal(DCV.BrojDokumenta, DCVU.UcitajBrojDCVZaDeklaraciju("D-7"))
        Assert.Equal(EUR.BrojDokumenta, EURU.UcitajBrojEURZaDeklaraciju("D-7"))
        Assert.Equal(EURCN.BrojDokumenta, EURCNU.UcitajBrojEURCNZaDeklaraciju("D-7"))
        Assert.Equal(SP.BrojDokumenta, SPU.UcitajBrojSPZaDeklaraciju("D-7"))
        Assert.Equal("", CT2U.UcitajBrojCT2ZaDeklaraciju("D-8"))
        Assert.Equal("", SPU.UcitajBrojSPZaDeklaraciju("D-8"))
    End Sub

    <Fact>
    Public Sub SpisakPosiljke_SnimaSeUcitavaIBrise()
        Dim Folder = TestBaza.NovaBaza()
        Dim U As New clsSpisakPosiljkeUser
        Dim Lista As New SpisakPosiljkeCollection
        For RB As Integer = 1 To 2
            Dim SP As New clsSpisakPosiljke
            PopuniZaglavlje(SP)
            SP.RedniBroj = RB
            Lista.Add(SP)
        Next

        ' After the save, both rows share one BrojDokumenta.
        U.SnimiSpisakPosiljke(Lista)

        Dim Broj = Lista(0).BrojDokumenta
        Assert.NotEqual("", Broj)
        Assert.Equal(Broj, Lista(1).BrojDokumenta)
        Dim Ucitan = U.UcitajSpisakPosiljke(Broj)
        Assert.Equal(2, Ucitan.Count)
        Uporedi(Lista(1), Ucitan(1), {"EPDstatus", "Posao", "Ucitavanje"})

        ' With Nothing as the version, the whole list is deleted and the call returns Nothing.
        Assert.Null(U.ObrisiSpisakPosiljke(Broj, Nothing))
        Assert.Equal(0, U.UcitajSpisakPosiljke(Broj).Count)
    End Sub

    <Fact>
    Public Sub SpisakPosiljke_BrisanjeSaZastarelomIzmenomSeOdbija()
        Dim Folder = TestBaza.NovaBaza()
        Dim U As New clsSpisakPosiljkeUser
        Dim Lista As New SpisakPosiljkeCollection
        Lista.Add(New clsSpisakPosiljke With {.RedniBroj = 1, .Datum = Today})
        U.SnimiSpisakPosiljke(Lista)
        Dim Broj = Lista(0).BrojDokumenta
        ' Reads the stored version directly through clsSpisakPosiljkeData. Saving the list again
        ' on the next line makes this value stale.
        Dim Stara = CType(New clsSpisakPosiljkeData().UcitajSpisakPosiljke(Broj).SpisakPosiljke(0)("Izmena"), Byte())
        U.SnimiSpisakPosiljke(Lista)

        ' The stale version makes the deletion throw, and the row stays.
        Assert.Throws(Of DBConcurrencyException)(Function() U.ObrisiSpisakPosiljke(Broj, Stara))
        Assert.Equal(1, U.UcitajSpisakPosiljke(Broj).Count)

        Dim Tekuca = CType(New clsSpisakPosiljkeData().UcitajSpisakPosiljke(Broj).SpisakPosiljke(0)("Izmena"), Byte())
        U.ObrisiSpisakPosiljke(Broj, Tekuca)
        Assert.Equal(0, U.UcitajSpisakPosiljke(Broj).Count)
    End Sub

    <Fact>
    Public Sub Snimanje_KorisnikBezPravaSeOdbija()
        Dim Folder = TestBaza.NovaBaza()
        Dim Nepoznat As String = "9999999999999"
        Dim CT2U As New clsCT2User, EURU As New clsEURUser, EURCNU As New clsEURCNUser, FBLU As New clsFBLUser
        Dim Poruke As New List(Of String)
        ' Each of these four saves fails the rights check with the same message; DCV is not among
        ' them.
        Poruke.Add(Assert.ThrowsAny(Of Exception)(Sub() CT2U.SnimiCT2(New clsCT2 With {.KorisnikID = Nepoznat})).Message)
        Poruke.Add(Assert.ThrowsAny(Of Exception)(Sub() EURU.SnimiEUR(New clsEUR With {.KorisnikID = Nepoznat})).Message)
        Poruke.Add(Assert.ThrowsAny(Of Exception)(Sub() EURCNU.SnimiEURCN(New clsEURCN With {.KorisnikID = Nepoznat})).Message)
        Poruke.Add(Assert.ThrowsAny(Of Exception)(Sub() FBLU.SnimiFBL(New clsFBL With {.KorisnikID = Nepoznat})).Message)

        Assert.All(Poruke, Sub(P) Assert.Equal("Korisnik nema pravo da menja dokument!", P))
        ' In an empty database the CT2 lookup returns an empty string, while loading "1" throws.
        Assert.Equal("", CT2U.UcitajBrojCT2ZaDeklaraciju(""))
        Assert.Throws(Of Exception)(Function() CT2U.UcitajCT2("1"))
    End Sub

    <Fact>
    Public Sub Snimanje_BrojKojiNijeSacuvanSeOdbija()
        Dim Folder = TestBaza.NovaBaza()
        SnimiKorisnika(KorisnikID)
        Dim CT2 = NoviCT2(), EUR As New clsEUR, EURCN As New clsEURCN, FBL As New clsFBL
        ' Number "777" was never saved, so each save is treated as an update of a missing row and
        ' throws instead of inserting. The loads below confirm nothing was added.
        For Each Dok As iDokument In {CT2, EUR, EURCN, FBL}
            PopuniZaglavlje(Dok)
            Dok.BrojDokumenta = "777"
        Next

        Assert.Throws(Of DBConcurrencyException)(Sub() Call New clsCT2User().SnimiCT2(CT2))
        Assert.Throws(Of DBConcurrencyException)(Sub() Call New clsEURUser().SnimiEUR(EUR))
        Assert.Throws(Of DBConcurrencyException)(Sub() Call New clsEURCNUser().SnimiEURCN(EURCN))
        Assert.Throws(Of DBConcurrencyException)(Sub() Call New clsFBLUser().SnimiFBL(FBL))
        Assert.Throws(Of Exception)(Function() New clsCT2User().UcitajCT2("777"))
        Assert.Throws(Of Exception)(Function() New clsFBLUser().UcitajFBL("777"))
    End Sub

    <Fact>
    Public Sub Ucitavanje_NepostojeciBrojSeOdbija()
        Dim Folder = TestBaza.NovaBaza()

        Assert.Throws(Of Exception)(Function() New clsCT2User().UcitajCT2("999"))
        Assert.Throws(Of Exception)(Function() New clsDCVUser().UcitajDCV("999"))
        Assert.Throws(Of Exception)(Function() New clsEURUser().UcitajEUR("999"))
        Assert.Throws(Of Exception)(Function() New clsEURCNUser().UcitajEURCN("999"))
        Assert.Throws(Of Exception)(Function() New clsFBLUser().UcitajFBL("999"))
        ' An unknown shipment-list number loads as an empty collection instead of throwing, unlike
        ' the other document types.
        Assert.Equal(0, New clsSpisakPosiljkeUser().UcitajSpisakPosiljke("999").Count)
    End Sub

End Class
