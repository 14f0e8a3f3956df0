' Tests clearance orders, SS orders with their vehicle and document specifications, and the two
' order overviews, each on a database rebuilt by TestBaza.NovaBaza. Helpers build typed datasets:
' a clearance order with numbered items, an SS order with one document row, and single-row
' specifications. An SS save takes the org unit doing it, and that unit decides which header
' fields are written. StatusNaloga, TipNaloga and ERPStatus decide whether the order may still be
' changed or deleted. The overview tests seed the Grupe table through UnesiGrupe and check
' ordering, date ranges, type lists and filter expressions.
Imports Logistic.Data

''' <summary>
''' Clearance orders, shipping (SS) orders with their specifications, and both order overviews.
''' </summary>
Public Class NaloziTests

    ''' <summary>
    ''' Items are numbered from 1 in the order of Tarife, and BrutoMasa is 10 times that number, so
    ''' three tariffs give masses 10, 20 and 30; with no tariffs the order has only its header.
    ''' </summary>
    Private Shared Function NoviNalog(NalogID As String, Datum As Date, VrstaNalogaID As Integer, ParamArray Tarife As String()) As DSNalogCarinjenje
        Dim ds As New DSNalogCarinjenje
        Dim red = ds.NalogCarinjenje.NewNalogCarinjenjeRow()
        red.NalogID = NalogID
        red.DatumNaloga = Datum
        red.VrstaNalogaID = VrstaNalogaID
        ' KomitentNaziv ends in the NalogID, which the overview filter test matches with LIKE.
        red.KomitentNaziv = "Uvoznik " & NalogID
        ds.NalogCarinjenje.AddNalogCarinjenjeRow(red)
        For i As Integer = 0 To Tarife.Length - 1
            Dim st = ds.NalogCarinjenjeStavka.NewNalogCarinjenjeStavkaRow()
            st.NalogID = NalogID
            st.RedniBroj = i + 1
            st.TarifnaOznaka = Tarife(i)
            st.BrutoMasa = 10D * (i + 1)
            ds.NalogCarinjenjeStavka.AddNalogCarinjenjeStavkaRow(st)
        Next
        Return ds
    End Function

    ''' <summary>An SS order as the commercial unit OJ1 fills it: customs OJ2, executing OJ3.</summary>
    Private Shared Function NoviNalogSS(BrojNaloga As String, Optional TipNaloga As Integer = 1, Optional Datum As Date = #2026-03-10#, _
                                        Optional VrstaNalogaID As Integer = 1) As DSNalogSS
        ' The header starts with StatusNaloga, ERPStatus and AzuriranERP at 0, the state in which
        ' the tests still change and delete orders; BrojSpecifikacije is built from BrojNaloga for
        ' the lookup test.
        Dim ds As New DSNalogSS
        Dim red = ds.NalogSS.NewNalogSSRow()
        red.BrojNaloga = BrojNaloga
        red.Pozicija = "P-" & BrojNaloga
        red.OJKom = "OJ1"
        red.OJCar = "OJ2"
        red.OJIzvrs = "OJ3"
        red.ReferentKomID = "1234567890123"
        red.UvoznikNaziv = "Uvoznik doo"
        red.BrojSpecifikacije = "SPEC-" & BrojNaloga
        red.DatumKreiranja = Datum
        red.VrstaNalogaID = VrstaNalogaID
        red.TipNaloga = TipNaloga
        red.ERPStatus = 0
        red.AzuriranERP = 0
        red.StatusNaloga = 0
        ds.NalogSS.AddNalogSSRow(red)
        ' One document row, so the tests can check which unit's save updates documents.
        Dim isp = ds.NalogSSIsprave.NewNalogSSIspraveRow()
        isp.BrojNaloga = BrojNaloga
        isp.RedniBroj = 1
        isp.SifraIsprave = "F"
        isp.BrojIsprave = "FAK-1"
        ds.NalogSSIsprave.AddNalogSSIspraveRow(isp)
        Return ds
    End Function

    ''' <summary>
    ''' RedniBroj is what a later save or delete of the same vehicle matches on.
    ''' </summary>
    Private Shared Function SpecVozila(BrojNaloga As String, RedniBroj As Integer, RegBroj As String) As DSSpecVozilaNalogSS
        Dim ds As New DSSpecVozilaNalogSS
        Dim red = ds.SpecVozilaNalogSS.NewSpecVozilaNalogSSRow()
        red.BrojNaloga = BrojNaloga
        red.RedniBroj = RedniBroj
        red.RegBroj = RegBroj
        red.Zemlja = "RS"
        ds.SpecVozilaNalogSS.AddSpecVozilaNalogSSRow(red)
        Return ds
    End Function

    ''' <summary>
    ''' Each specification row carries the same fixed values, with only RedniBroj and BrojIsprave
    ''' varying.
    ''' </summary>
    Private Shared Function SpecIsprava(BrojNaloga As String, RedniBroj As Integer, BrojIsprave As String) As DSSpecIspravaNalogSS
        Dim ds As New DSSpecIspravaNalogSS
        Dim red = ds.SpecIspravaNalogSS.NewSpecIspravaNalogSSRow()
        red.BrojNaloga = BrojNaloga
        red.RedniBroj = RedniBroj
        red.CarinskaIspostava = "10000"
        red.VrstaIsprave = "T1"
        red.BrojIsprave = BrojIsprave
        red.Godina = "2026"
        red.Naimenovanje = 1
        red.BrutoMasa = 1500.5D
        red.BrojKoleta = 12
        ds.SpecIspravaNalogSS.AddSpecIspravaNalogSSRow(red)
        Return ds
    End Function

    ' ---- Clearance orders (clsNalogUser) ----

    <Fact>
    Public Sub NalogSeSnimaIOtvaraSaStavkama()
        TestBaza.NovaBaza()
        Dim Nalog As New clsNalogUser

        ' The first save stores three items.
        Nalog.SnimiNalog(NoviNalog("N-1", #2026-03-01#, 1, "8703", "0101", "4202"))
        ' The resave carries a new date, a note and only the first item.
        Dim ds = NoviNalog("N-1", #2026-03-02#, 1, "8703")
        ds.NalogCarinjenje(0).Napomena = "izmenjen"
        Nalog.SnimiNalog(ds)

        Dim Ucitan = Nalog.UcitajNalog("N-1")
        Assert.Equal(1, Ucitan.NalogCarinjenje.Count)
        Assert.Equal("izmenjen", Ucitan.NalogCarinjenje(0).Napomena)
        Assert.Equal(#2026-03-02#, Ucitan.NalogCarinjenje(0).DatumNaloga)
        ' Items 2 and 3 are still present: saving with fewer items does not remove the missing
        ' ones, while the header fields are replaced.
        Assert.Equal({1, 2, 3}, Ucitan.NalogCarinjenjeStavka.Select(Function(s) s.RedniBroj).ToArray())
        ' Item 1 kept its mass of 10.
        Assert.Equal(10D, Ucitan.NalogCarinjenjeStavka(0).BrutoMasa)

        ' With True, the items come back ordered by tariff code rather than by RedniBroj.
        Dim Sortiran = Nalog.UcitajNalog("N-1", True)
        Assert.Equal({"0101", "4202", "8703"}, Sortiran.NalogCarinjenjeStavka.Select(Function(s) s.TarifnaOznaka).ToArray())
    End Sub

    <Fact>
    Public Sub BrisuSeStavkaPaNalog()
        TestBaza.NovaBaza()
        Dim Nalog As New clsNalogUser
        Nalog.SnimiNalog(NoviNalog("N-1", #2026-03-01#, 1, "8703", "0101"))

        ' Item 1 is 8703, so 0101 remains.
        Nalog.ObrisiStavkuNaloga("N-1", 1)
        Assert.Equal({"0101"}, Nalog.UcitajNalog("N-1").NalogCarinjenjeStavka.Select(Function(s) s.TarifnaOznaka).ToArray())

        Nalog.ObrisiNalog("N-1")
        ' Loading a deleted order returns empty tables rather than failing, and the items were
        ' removed along with the header.
        Dim Ucitan = Nalog.UcitajNalog("N-1")
        Assert.Equal(0, Ucitan.NalogCarinjenje.Count)
        Assert.Equal(0, Ucitan.NalogCarinjenjeStavka.Count)
    End Sub

    <Fact>
    Public Sub NalogDobijaBrojJCI()
        TestBaza.NovaBaza()
        Dim Nalog As New clsNalogUser
        Nalog.SnimiNalog(NoviNalog("N-1", #2026-03-01#, 1))

        Nalog.SnimiBrojJCI("N-1", "C-12345")

        Assert.Equal("C-12345", Nalog.UcitajNalog("N-1").NalogCarinjenje(0).BrojJCI)
    End Sub

    <Fact>
    Public Sub BrojNalogaSSZaSpecifikaciju()
        TestBaza.NovaBaza()
        ' Call is needed in VB to invoke a method on a New expression as a statement.
        Call New clsNalogSSUser().SnimiNalogSS(NoviNalogSS("SS-7"), "OJ1")
        Dim Nalog As New clsNalogUser

        ' The lookup goes by BrojSpecifikacije, and an unknown one gives an empty string.
        Assert.Equal("SS-7", Nalog.DajBrojNalogaSS("SPEC-SS-7"))
        Assert.Equal("", Nalog.DajBrojNalogaSS("SPEC-NEMA"))
    End Sub

    ' ---- SS orders (clsNalogSSUser) ----

    <Fact>
    Public Sub KomercijalaSnimaNoviNalogSS()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser

        ' OJ1 is the order's OJKom, the commercial unit that creates it.
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")

        Dim ds = NalogSS.UcitajNalogSS("SS-1")
        Assert.Equal(1, ds.NalogSS.Count)
        Dim red = ds.NalogSS(0)
        Assert.Equal("Uvoznik doo", red.UvoznikNaziv)
        Assert.Equal("OJ3", red.OJIzvrs)
        Assert.Equal(0, red.StatusNaloga)
        Assert.Equal(0, red.ERPStatus)
        Assert.Equal("FAK-1", ds.NalogSSIsprave(0).BrojIsprave)
    End Sub

    <Fact>
    Public Sub SvakaOJPiseSvojaPolja()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")

        Dim Carinski = NalogSS.UcitajNalogSS("SS-1")
        Carinski.NalogSS(0).ReferentCarIme = "Carinski referent"
        Carinski.NalogSS(0).TarifnaOznaka = "8703"
        Carinski.NalogSS(0).UvoznikNaziv = "ne pise carinski"
        ' OJ2 is OJCar: its save writes ReferentCarIme and TarifnaOznaka but leaves UvoznikNaziv
        ' as stored.
        NalogSS.SnimiNalogSS(Carinski, "OJ2")
        Assert.Equal("Uvoznik doo", NalogSS.UcitajNalogSS("SS-1").NalogSS(0).UvoznikNaziv)

        ' Each unit loads afresh so it builds on the previous saves.
        Dim Izvrsilac = NalogSS.UcitajNalogSS("SS-1")
        Izvrsilac.NalogSS(0).IzvrsilacIme = "Izvrsilac"
        Izvrsilac.NalogSS(0).PrimedbaIzvrsilac = "roba preuzeta"
        Izvrsilac.NalogSS(0).TarifnaOznaka = "ne pise izvrsilac"
        ' OJ3 is OJIzvrs: it writes the executor's fields and ignores TarifnaOznaka.
        NalogSS.SnimiNalogSS(Izvrsilac, "OJ3")

        Dim Komercijala = NalogSS.UcitajNalogSS("SS-1")
        Komercijala.NalogSS(0).UvoznikNaziv = "Novi uvoznik"
        Komercijala.NalogSS(0).IzvrsilacIme = "ne pise komercijala"
        Komercijala.NalogSSIsprave(0).BrojIsprave = "FAK-2"
        ' OJ1 writes UvoznikNaziv and the document rows, but not IzvrsilacIme.
        NalogSS.SnimiNalogSS(Komercijala, "OJ1")

        Dim red = NalogSS.UcitajNalogSS("SS-1").NalogSS(0)
        Assert.Equal("Novi uvoznik", red.UvoznikNaziv)
        Assert.Equal("Carinski referent", red.ReferentCarIme)
        Assert.Equal("8703", red.TarifnaOznaka)
        Assert.Equal("Izvrsilac", red.IzvrsilacIme)
        Assert.Equal("roba preuzeta", red.PrimedbaIzvrsilac)
        Assert.Equal("FAK-2", NalogSS.UcitajNalogSS("SS-1").NalogSSIsprave(0).BrojIsprave)
    End Sub

    <Fact>
    Public Sub OJKojeNemaNaNaloguNeSnima()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser

        ' OJ9 is none of OJKom, OJCar or OJIzvrs, so the save is refused with Kod 1.
        Dim ex = Assert.Throws(Of DataValidationException)(Sub() NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ9"))

        Assert.StartsWith("Nemate pravo da snimiate izmene na nalogu!", ex.Message)
        Assert.Equal(1, ex.Kod)
        ' Nothing was stored for the refused new order.
        Assert.Equal(0, NalogSS.UcitajNalogSS("SS-1").NalogSS.Count)
    End Sub

    <Fact>
    Public Sub NalogSSSaStatusomNeMozeDaSeMenja()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")
        NalogSS.SnimiSpecifikacijuVozila("SS-1", SpecVozila("SS-1", 1, "BG-001"))
        NalogSS.SnimiSpecifikacijuIsprava("SS-1", SpecIsprava("SS-1", 1, "T-1"))
        ' StatusNaloga is set to 1 directly in the table.
        Unesi("UPDATE NalogSS SET StatusNaloga = @p0 WHERE BrojNaloga = @p1", 1, "SS-1")

        Dim Snimanje = "Ne možete snimati nalog sa datim statusom!"
        ' Every write to the order or to either specification now fails with the same message.
        Assert.Equal(Snimanje, Assert.Throws(Of DataValidationException)(Sub() NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")).Message)
        Assert.Equal(Snimanje, Assert.Throws(Of DataValidationException)(Sub() NalogSS.SnimiSpecifikacijuVozila("SS-1", SpecVozila("SS-1", 2, "BG-002"))).Message)
        Assert.Equal(Snimanje, Assert.Throws(Of DataValidationException)(Sub() NalogSS.ObrisiSpecifikacijuVozila("SS-1", 1)).Message)
        Assert.Equal(Snimanje, Assert.Throws(Of DataValidationException)(Sub() NalogSS.SnimiSpecifikacijuIsprava("SS-1", SpecIsprava("SS-1", 2, "T-2"))).Message)
        Assert.Equal(Snimanje, Assert.Throws(Of DataValidationException)(Sub() NalogSS.ObrisiSpecifikacijuIsprava("SS-1", 1)).Message)
        ' Delete has its own message and Kod 1.
        Dim Brisanje = Assert.Throws(Of DataValidationException)(Sub() NalogSS.ObrisiNalogSS("SS-1"))
        Assert.Equal("Ne možete brisati nalog sa datim statusom!", Brisanje.Message)
        Assert.Equal(1, Brisanje.Kod)

        ' The order and both specifications are unchanged.
        Assert.Equal(1, NalogSS.UcitajNalogSS("SS-1").NalogSS.Count)
        Assert.Equal({"BG-001"}, NalogSS.UcitajSpecifikacijuVozila("SS-1").SpecVozilaNalogSS.Select(Function(r) r.RegBroj).ToArray())
        Assert.Equal({"T-1"}, NalogSS.UcitajSpecifikacijuIsprava("SS-1").SpecIspravaNalogSS.Select(Function(r) r.BrojIsprave).ToArray())
    End Sub

    <Fact>
    Public Sub BriseSeSamoLokalniNalogUPripremi()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser
        ' TipNaloga 2 means this order is not of the local type.
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-ERP", 2), "OJ1")
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-POSLAT"), "OJ1")
        ' ERPStatus 1 takes this order out of the preparation state.
        Unesi("UPDATE NalogSS SET ERPStatus = @p0 WHERE BrojNaloga = @p1", 1, "SS-POSLAT")
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")
        NalogSS.SnimiSpecifikacijuVozila("SS-1", SpecVozila("SS-1", 1, "BG-001"))
        NalogSS.SnimiSpecifikacijuIsprava("SS-1", SpecIsprava("SS-1", 1, "T-1"))

        ' Each refusal has its own message, one for the type and one for the ERP status.
        Assert.Equal("Samo se tip naloga LOKALNI može brisati!", Assert.Throws(Of DataValidationException)(Sub() NalogSS.ObrisiNalogSS("SS-ERP")).Message)
        Assert.Equal("Samo se nalog sa ERP statusom  U PRIPREMI može obrisati!", Assert.Throws(Of DataValidationException)(Sub() NalogSS.ObrisiNalogSS("SS-POSLAT")).Message)
        ' A type 1 order with ERP status 0 is deleted.
        NalogSS.ObrisiNalogSS("SS-1")

        Assert.Equal(1, NalogSS.UcitajNalogSS("SS-ERP").NalogSS.Count)
        Assert.Equal(1, NalogSS.UcitajNalogSS("SS-POSLAT").NalogSS.Count)
        Assert.Equal(0, NalogSS.UcitajNalogSS("SS-1").NalogSS.Count)
        ' Its document rows and both specifications are removed with it.
        Assert.Equal(0, NalogSS.UcitajNalogSS("SS-1").NalogSSIsprave.Count)
        Assert.Equal(0, NalogSS.UcitajSpecifikacijuVozila("SS-1").SpecVozilaNalogSS.Count)
        Assert.Equal(0, NalogSS.UcitajSpecifikacijuIsprava("SS-1").SpecIspravaNalogSS.Count)
    End Sub

    <Fact>
    Public Sub SpecifikacijaVozila()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")

        NalogSS.SnimiSpecifikacijuVozila("SS-1", SpecVozila("SS-1", 1, "BG-001"))
        NalogSS.SnimiSpecifikacijuVozila("SS-1", SpecVozila("SS-1", 2, "NS-002"))
        ' A second save with RedniBroj 1 replaces that vehicle, and vehicles come back ordered by
        ' RedniBroj.
        NalogSS.SnimiSpecifikacijuVozila("SS-1", SpecVozila("SS-1", 1, "BG-111"))
        Assert.Equal({"BG-111", "NS-002"}, NalogSS.UcitajSpecifikacijuVozila("SS-1").SpecVozilaNalogSS.Select(Function(r) r.RegBroj).ToArray())

        ' Delete is by RedniBroj; vehicle 2 stays with its fields intact.
        NalogSS.ObrisiSpecifikacijuVozila("SS-1", 1)
        Dim ds = NalogSS.UcitajSpecifikacijuVozila("SS-1")
        Assert.Equal({2}, ds.SpecVozilaNalogSS.Select(Function(r) r.RedniBroj).ToArray())
        Assert.Equal("RS", ds.SpecVozilaNalogSS(0).Zemlja)
    End Sub

    <Fact>
    Public Sub SpecifikacijaIsprava()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")

        NalogSS.SnimiSpecifikacijuIsprava("SS-1", SpecIsprava("SS-1", 1, "T-1"))
        NalogSS.SnimiSpecifikacijuIsprava("SS-1", SpecIsprava("SS-1", 2, "T-2"))
        ' The same holds for documents: RedniBroj 2 is replaced by T-22.
        NalogSS.SnimiSpecifikacijuIsprava("SS-1", SpecIsprava("SS-1", 2, "T-22"))
        Dim ds = NalogSS.UcitajSpecifikacijuIsprava("SS-1")
        Assert.Equal({"T-1", "T-22"}, ds.SpecIspravaNalogSS.Select(Function(r) r.BrojIsprave).ToArray())
        ' BrutoMasa keeps its fraction and BrojKoleta its count.
        Assert.Equal(1500.5D, ds.SpecIspravaNalogSS(0).BrutoMasa)
        Assert.Equal(12, ds.SpecIspravaNalogSS(0).BrojKoleta)

        NalogSS.ObrisiSpecifikacijuIsprava("SS-1", 1)
        Assert.Equal({"T-22"}, NalogSS.UcitajSpecifikacijuIsprava("SS-1").SpecIspravaNalogSS.Select(Function(r) r.BrojIsprave).ToArray())
    End Sub

    <Fact>
    Public Sub StatusERPIBrojJCINalogaSS()
        TestBaza.NovaBaza()
        Dim NalogSS As New clsNalogSSUser
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1"), "OJ1")
        Assert.Equal(0, NalogSS.DajStatusERP("SS-1"))
        ' ERPStatus 2 and StatusNaloga 1 are set directly in the table.
        Unesi("UPDATE NalogSS SET ERPStatus = @p0, StatusNaloga = @p1 WHERE BrojNaloga = @p2", 2, 1, "SS-1")

        ' Unlike the other writes, setting the JCI number is accepted with StatusNaloga 1, and
        ' ERPStatus stays 2.
        NalogSS.SnimiBrojJCI("SS-1", "C-999")

        Assert.Equal(2, NalogSS.DajStatusERP("SS-1"))
        Assert.Equal("C-999", NalogSS.UcitajNalogSS("SS-1").NalogSS(0).BrojJCI)
    End Sub

    ' ---- Overviews (clsPregledNalogaUser, clsPregledNalogaSSUser) ----

    Private Shared Sub UnesiGrupe()
        ' Each row gives GrupaID, Pregled, Naziv, NadGrupaID, TipGrupe, VrstaID and Redosled, with
        ' DBNull for empty parent and type columns; two groups belong to Nalozi, one to NaloziSS
        ' and one to neither.
        Dim Grupe = {
            New Object() {1, "Nalozi", "Svi nalozi", DBNull.Value, 0, DBNull.Value, 1},
            New Object() {2, "Nalozi", "Uvoz", 1, 1, 1, 2},
            New Object() {3, "NaloziSS", "Nalozi SS", DBNull.Value, 0, DBNull.Value, 1},
            New Object() {4, "Dokumenti", "Deklaracije", DBNull.Value, 1, 1, 1}}
        For Each g In Grupe
            ' g is an Object array, so it is passed as the whole parameter array, one value per
            ' parameter from @p0 to @p6.
            Unesi("INSERT INTO Grupe (GrupaID, Pregled, Naziv, NadGrupaID, TipGrupe, VrstaID, Redosled) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", g)
        Next
    End Sub

    <Fact>
    Public Sub PregledNaloga()
        TestBaza.NovaBaza()
        UnesiGrupe()
        Dim Nalog As New clsNalogUser
        Dim N1 = NoviNalog("N-1", #2026-03-01#, 1, "8703", "0101")
        ' Item 2 of N-1 gets 2195.4 instead of 20, so N-1's total is 10 + 2195.4 = 2205.4.
        N1.NalogCarinjenjeStavka(1).BrutoMasa = 2195.4D
        Nalog.SnimiNalog(N1)
        Nalog.SnimiNalog(NoviNalog("N-2", #2026-03-15#, 1, "8703"))
        Nalog.SnimiNalog(NoviNalog("N-3", #2026-03-10#, 2))
        Dim Pregled As New clsPregledNalogaUser

        ' Only the two Nalozi groups come back; NaloziSS and Dokumenti do not.
        Assert.Equal({"Svi nalozi", "Uvoz"}, Pregled.DajGrupeNaloga().Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Naziv"))).ToArray())

        ' Range type 0 ignores the dates: all March orders come back for a January range, newest
        ' first (the 15th, the 10th, then the 1st).
        Dim Svi = Pregled.UcitajNaloge(New ArrayList({1, 2}), 0, #2026-01-01#, #2026-01-01#, "")
        Assert.Equal({"N-2", "N-3", "N-1"}, Svi.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NalogID"))).ToArray())
        ' BrojStavki counts N-1's two items.
        Assert.Equal(2, CInt(Svi.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("NalogID")) = "N-1")("BrojStavki")))
        ' a whole-number gross mass listed first leaves the next order's fractional one as it is
        Assert.Equal(2205.4D, CDec(Svi.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("NalogID")) = "N-1")("BrutoMasa")))

        ' Range type 1 applies the dates. N-1 on the first day shows the start is inclusive, and
        ' N-2 falls past the end. N-3 is not expected with only 1 in the list.
        Dim Period = Pregled.UcitajNaloge(New ArrayList({1}), 1, #2026-03-01#, #2026-03-10#, "")
        Assert.Equal({"N-1"}, Period.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NalogID"))).ToArray())

        ' The last argument is a filter expression; it matches Uvoznik N-3, the only name ending
        ' in N-3.
        Dim Filtrirani = Pregled.UcitajNaloge(New ArrayList({1, 2}), 0, Date.Today, Date.Today, "KomitentNaziv LIKE '%N-3'")
        Assert.Equal({"N-3"}, Filtrirani.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NalogID"))).ToArray())
        ' An empty list yields no orders.
        Assert.Equal(0, Pregled.UcitajNaloge(New ArrayList(), 0, Date.Today, Date.Today, "").Rows.Count)
    End Sub

    <Fact>
    Public Sub PregledNalogaSS()
        TestBaza.NovaBaza()
        UnesiGrupe()
        Dim NalogSS As New clsNalogSSUser
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-1", 1, #2026-03-01#, 1), "OJ1")
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-2", 1, #2026-03-20#, 1), "OJ1")
        NalogSS.SnimiNalogSS(NoviNalogSS("SS-3", 1, #2026-03-05#, 2), "OJ1")
        Dim Pregled As New clsPregledNalogaSSUser

        ' Only the NaloziSS group comes back.
        Assert.Equal({"Nalozi SS"}, Pregled.DajGrupeNalogaSS().Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Naziv"))).ToArray())

        ' With only 1 in the list, SS-3 with VrstaNalogaID 2 drops out, and the rest come newest
        ' first.
        Dim Svi = Pregled.UcitajNalogeSS(New ArrayList({1}), 0, Date.Today, Date.Today, "")
        Assert.Equal({"SS-2", "SS-1"}, Svi.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BrojNaloga"))).ToArray())

        ' Both ends of the range are inclusive here: SS-1 on the 1st and SS-3 on the 5th come
        ' back, but SS-2 on the 20th does not.
        Dim Period = Pregled.UcitajNalogeSS(New ArrayList({1, 2}), 1, #2026-03-01#, #2026-03-05#, "")
        Assert.Equal({"SS-3", "SS-1"}, Period.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BrojNaloga"))).ToArray())

        ' A filter on BrojSpecifikacije picks out SS-3 alone.
        Dim Filtrirani = Pregled.UcitajNalogeSS(New ArrayList({1, 2}), 0, Date.Today, Date.Today, "BrojSpecifikacije = 'SPEC-SS-3'")
        Assert.Equal({"SS-3"}, Filtrirani.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BrojNaloga"))).ToArray())
    End Sub

End Class
