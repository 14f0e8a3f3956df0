' Tests for the Logistic.Documents classes, in four groups. Kopiraj on whole documents: which
' header and RUB fields the copy keeps, which it clears, and whether item collections come over as
' new objects. ItemAdded and ItemRemoved on the item collections, and the DodatoNaimenovanje and
' ObrisanoNaimenovanje events that declarations raise from them. clsNaimenovanje's invoice strings
' and cost sums. Kopija on single items and whole collections. PopuniZaglavlje and
' ProveriZaglavlje fill and check the iDokument header, so each Kopiraj test adds only the fields
' of its own class.
Imports Logistic.Documents

''' <summary>
''' Kopiraj of the document classes: what the copy keeps, what it clears, and that its items are
''' copies, not the source's own objects.
''' </summary>
Public Class DokumentiKopiraj

    ''' <summary>
    ''' Held in a shared field so the value PopuniZaglavlje writes and the value ProveriZaglavlje
    ''' expects are the same Date.
    ''' </summary>
    Private Shared ReadOnly DatumIzvora As New Date(2024, 3, 5)

    ''' <summary>
    ''' Works through iDokument, so one helper fills the header of every document class. Ucitavanje
    ''' is set to True so each test can show whether its class's copy keeps it (clsDeklaracija,
    ''' clsCT2) or drops it (clsSazetaDeklaracija).
    ''' </summary>
    Private Shared Sub PopuniZaglavlje(ByVal Dok As iDokument)
        Dok.BrojDokumenta = "D-1"
        Dok.BrojOriginalDokumenta = "O-1"
        Dok.OrgJedID = "OJ1"
        Dok.KorisnikID = "K1"
        Dok.Pozicija = "P7"
        Dok.Opis = "Opis"
        Dok.VrstaDokumentaID = 9
        Dok.TipDokumenta = TipDokumenta.Strani
        Dok.Datum = DatumIzvora
        Dok.Postupak = 40
        Dok.Ucitavanje = True
    End Sub

    ''' <summary>
    ''' The two numbers are parameters because copies differ by class. Classes that keep the number
    ''' pass "D-1" and "O-1". clsCT2 and clsEURCN pass "" and "D-1", because their copy moves the
    ''' source number into BrojOriginalDokumenta. Ucitavanje is left to each test for the same
    ''' reason.
    ''' </summary>
    Private Shared Sub ProveriZaglavlje(ByVal Kopija As iDokument, ByVal BrojDokumenta As String, ByVal BrojOriginalDokumenta As String)
        Assert.Equal(BrojDokumenta, Kopija.BrojDokumenta)
        Assert.Equal(BrojOriginalDokumenta, Kopija.BrojOriginalDokumenta)
        Assert.Equal("OJ1", Kopija.OrgJedID)
        Assert.Equal("K1", Kopija.KorisnikID)
        Assert.Equal("P7", Kopija.Pozicija)
        Assert.Equal("Opis", Kopija.Opis)
        Assert.Equal(9, Kopija.VrstaDokumentaID)
        Assert.Equal(TipDokumenta.Strani, Kopija.TipDokumenta)
        Assert.Equal(DatumIzvora, Kopija.Datum)
        Assert.Equal(40, Kopija.Postupak)
    End Sub

    <Fact>
    Public Sub Deklaracija_KopijaZadrziZaglavljeIRubrike_BriseKontrolnik_KopiraNaimenovanja()
        ' With True the declaration starts with one item, which is why Naimenovanja(0) can be used
        ' at once. The last assert of Deklaracija_ProsledjujeDodatoIObrisanoNaimenovanje shows
        ' that False gives an empty list.
        Dim Izvor As New clsDeklaracija(40, True)
        PopuniZaglavlje(Izvor)
        Izvor.Posao = 2
        Izvor.RUB1P1 = "IM"
        Izvor.RUB25P1 = "3"
        ' Set only so the copy can be shown to blank it: the copy expects "" here while Napomena
        ' is kept.
        Izvor.BrojKontrolnik = "BK-9"
        Izvor.Napomena = "napomena"
        Izvor.Naimenovanja(0).RUB31P4 = "Roba"
        ' A second item numbered 2 lets the loop below check that the copy keeps the order and
        ' numbers 1 and 2.
        Izvor.Naimenovanja.Add(New clsNaimenovanje With {.RedniBroj = 2, .RUB31P4 = "Druga"})

        Dim Kopija As clsDeklaracija = CType(Izvor.Kopiraj(), clsDeklaracija)

        Assert.NotSame(Izvor, Kopija)
        ProveriZaglavlje(Kopija, "D-1", "O-1")
        Assert.True(Kopija.Ucitavanje)
        Assert.Equal(2, Kopija.Posao)
        Assert.Equal("IM", Kopija.RUB1P1)
        Assert.Equal("3", Kopija.RUB25P1)
        Assert.Equal("", Kopija.BrojKontrolnik)
        Assert.Equal("napomena", Kopija.Napomena)
        Assert.Equal(2, Kopija.Naimenovanja.Count)
        ' For each index the copy holds a different object with the same RUB31P4, and RedniBroj
        ' equals i + 1. For example, i = 0 expects 1 and i = 1 expects 2.
        For i As Integer = 0 To 1
            Assert.NotSame(Izvor.Naimenovanja(i), Kopija.Naimenovanja(i))
            Assert.Equal(Izvor.Naimenovanja(i).RUB31P4, Kopija.Naimenovanja(i).RUB31P4)
            Assert.Equal(i + 1, Kopija.Naimenovanja(i).RedniBroj)
        Next
        ' Changing the copy's item and finding the source's still "Roba" proves the items are
        ' separate objects, which NotSame alone does not show about their contents.
        Kopija.Naimenovanja(0).RUB31P4 = "Izmenjeno"
        Assert.Equal("Roba", Izvor.Naimenovanja(0).RUB31P4)
    End Sub

    <Fact>
    Public Sub SazetaDeklaracija_KopijaZadrziZaglavlje_NijeUcitavanje_KopiraNaimenovanja()
        ' Like clsDeklaracija, True gives one starting item and False gives none.
        Dim Izvor As New clsSazetaDeklaracija(True)
        PopuniZaglavlje(Izvor)
        Izvor.RUB3P2 = "RUB3"
        Izvor.Naimenovanja(0).RUB8P1 = "Roba"

        Dim Kopija As clsSazetaDeklaracija = CType(Izvor.Kopiraj(), clsSazetaDeklaracija)

        ' Fields are asserted one by one instead of through ProveriZaglavlje. Pozicija, Opis,
        ' VrstaDokumentaID and Postupak are not checked for this class.
        Assert.Equal("D-1", Kopija.BrojDokumenta)
        Assert.Equal("O-1", Kopija.BrojOriginalDokumenta)
        Assert.Equal("OJ1", Kopija.OrgJedID)
        Assert.Equal("K1", Kopija.KorisnikID)
        Assert.Equal(TipDokumenta.Strani, Kopija.TipDokumenta)
        Assert.Equal(DatumIzvora, Kopija.Datum)
        ' Unlike clsDeklaracija, the summary copy does not keep Ucitavanje, though PopuniZaglavlje
        ' set it to True.
        Assert.False(Kopija.Ucitavanje)
        Assert.Equal("RUB3", Kopija.RUB3P2)
        Assert.Equal(1, Kopija.Naimenovanja.Count)
        Assert.NotSame(Izvor.Naimenovanja(0), Kopija.Naimenovanja(0))
        Assert.Equal("Roba", Kopija.Naimenovanja(0).RUB8P1)
        Assert.Equal(1, Kopija.Naimenovanja(0).RedniBroj)
        Kopija.Naimenovanja(0).RUB8P1 = "Izmenjeno"
        Assert.Equal("Roba", Izvor.Naimenovanja(0).RUB8P1)
    End Sub

    <Fact>
    Public Sub CT2_KopijaJeNoviNacrt_BrojIzvoraPostajeOriginal_DodatniListoviKopirani()
        Dim Izvor As New clsCT2
        PopuniZaglavlje(Izvor)
        Izvor.RUB1P1 = "T2"
        Izvor.RUB13P5 = "kraj"
        Izvor.Napomena = "napomena"
        Izvor.EPDstatus = 3
        Izvor.CT2BIS.Add(New clsCT2BIS With {.BrojDokumenta = "D-1", .RUB6P1 = "List"})

        ' The copy is a new draft. BrojDokumenta is empty, the source number "D-1" becomes
        ' BrojOriginalDokumenta (the source's "O-1" is dropped), and Napomena and EPDstatus are
        ' reset. Ucitavanje and the RUB fields are kept.
        Dim Kopija As clsCT2 = CType(Izvor.Kopiraj(), clsCT2)

        ProveriZaglavlje(Kopija, "", "D-1")
        Assert.True(Kopija.Ucitavanje)
        Assert.Equal("T2", Kopija.RUB1P1)
        Assert.Equal("kraj", Kopija.RUB13P5)
        Assert.Equal("", Kopija.Napomena)
        Assert.Equal(0, Kopija.EPDstatus)
        Assert.Equal(1, Kopija.CT2BIS.Count)
        Assert.NotSame(Izvor.CT2BIS(0), Kopija.CT2BIS(0))
        Assert.Equal("List", Kopija.CT2BIS(0).RUB6P1)
        ' The sheet still carries "D-1" even though the copy's own number is empty, so copied
        ' sheets are not renumbered to the new document.
        Assert.Equal("D-1", Kopija.CT2BIS(0).BrojDokumenta)
    End Sub

    <Fact>
    Public Sub EURCN_KopijaJeNoviNacrt_BezNapomeneIListova()
        Dim Izvor As New clsEURCN
        PopuniZaglavlje(Izvor)
        Izvor.RUB0P1 = "CN"
        Izvor.RUB3P1 = "RUB3"
        Izvor.RUB14P7 = "kraj"
        Izvor.Napomena = "napomena"
        ' A sheet is added only so the copy can be shown to leave it out. Unlike clsCT2, no CT2BIS
        ' sheets reach the copy.
        Izvor.CT2BIS.Add(New clsCT2BIS)

        Dim Kopija As clsEURCN = CType(Izvor.Kopiraj(), clsEURCN)

        ProveriZaglavlje(Kopija, "", "D-1")
        Assert.Equal("CN", Kopija.RUB0P1)
        Assert.Equal("RUB3", Kopija.RUB3P1)
        Assert.Equal("kraj", Kopija.RUB14P7)
        Assert.Equal("", Kopija.Napomena)
        Assert.Equal(0, Kopija.CT2BIS.Count)
    End Sub

    <Fact>
    Public Sub DCV_KopijaZadrziBroj_StavkeKopirane()
        Dim Izvor As New clsDCV
        PopuniZaglavlje(Izvor)
        Izvor.Posao = 2
        Izvor.RUB1P1 = "DCV"
        Izvor.RUB10P4 = "kraj"
        ' The DCVBIS item carries its own number and document number so the copy can be compared
        ' field by field.
        Izvor.DCVBIS.Add(New clsDCVBIS With {.BrojDokumenta = "D-1", .RedniBroj = 1, .RUB17P1 = "Stavka"})

        Dim Kopija As clsDCV = CType(Izvor.Kopiraj(), clsDCV)

        ' Unlike clsCT2, the DCV copy keeps both document numbers.
        ProveriZaglavlje(Kopija, "D-1", "O-1")
        Assert.Equal(2, Kopija.Posao)
        Assert.Equal("DCV", Kopija.RUB1P1)
        Assert.Equal("kraj", Kopija.RUB10P4)
        Assert.Equal(1, Kopija.DCVBIS.Count)
        Assert.NotSame(Izvor.DCVBIS(0), Kopija.DCVBIS(0))
        Assert.Equal("Stavka", Kopija.DCVBIS(0).RUB17P1)
    End Sub

    <Fact>
    Public Sub EUR_KopijaZadrziZaglavljeIRubrike()
        Dim Izvor As New clsEUR
        PopuniZaglavlje(Izvor)
        Izvor.RUB1P1 = "EUR"
        Izvor.RUB11P7 = "RUB11"
        Izvor.RUB12P4 = "kraj"

        ' No item collection is involved here; only the header and the first, a middle and the
        ' last RUB field are checked.
        Dim Kopija As clsEUR = CType(Izvor.Kopiraj(), clsEUR)

        Assert.NotSame(Izvor, Kopija)
        ProveriZaglavlje(Kopija, "D-1", "O-1")
        Assert.Equal("EUR", Kopija.RUB1P1)
        Assert.Equal("RUB11", Kopija.RUB11P7)
        Assert.Equal("kraj", Kopija.RUB12P4)
    End Sub

    <Fact>
    Public Sub FBL_KopijaZadrziZaglavlje_NapomenuIStatus()
        Dim Izvor As New clsFBL
        PopuniZaglavlje(Izvor)
        Izvor.Napomena = "napomena"
        Izvor.EPDstatus = 3
        Izvor.R1P1 = "FBL"
        Izvor.R4P13 = "R4"
        Izvor.R18P5 = "kraj"

        ' Unlike clsCT2 and clsCIM, the FBL copy keeps Napomena and EPDstatus (3).
        Dim Kopija As clsFBL = CType(Izvor.Kopiraj(), clsFBL)

        Assert.NotSame(Izvor, Kopija)
        ProveriZaglavlje(Kopija, "D-1", "O-1")
        Assert.Equal("napomena", Kopija.Napomena)
        Assert.Equal(3, Kopija.EPDstatus)
        Assert.Equal("FBL", Kopija.R1P1)
        Assert.Equal("R4", Kopija.R4P13)
        Assert.Equal("kraj", Kopija.R18P5)
    End Sub

    <Fact>
    Public Sub CIM_KopijaZadrziZaglavljeIRubrike_BezNapomeneIStatusa()
        Dim Izvor As New clsCIM
        PopuniZaglavlje(Izvor)
        Izvor.Napomena = "napomena"
        Izvor.EPDstatus = 3
        Izvor.RUB1P1 = "CIM"
        Izvor.RUB59P1 = "kraj"

        ' The CIM copy keeps the header and RUB fields but resets Napomena to "" and EPDstatus to
        ' 0.
        Dim Kopija As clsCIM = CType(Izvor.Kopiraj(), clsCIM)

        ProveriZaglavlje(Kopija, "D-1", "O-1")
        Assert.Equal("CIM", Kopija.RUB1P1)
        Assert.Equal("kraj", Kopija.RUB59P1)
        Assert.Equal("", Kopija.Napomena)
        Assert.Equal(0, Kopija.EPDstatus)
    End Sub

End Class

''' <summary>
''' ItemAdded and ItemRemoved of the item collections, and the declarations that pass them on.
''' </summary>
Public Class DokumentiKolekcije

    <Fact>
    Public Sub Naimenovanja_AddIRemoveJavljajuStavku()
        ' Handlers record whatever object the event passes. Assert.Single shows each event fired
        ' exactly once, and Assert.Same shows it passed the very object added or removed.
        Dim Kol As New NamenovanjeCollection
        Dim Dodate As New List(Of Object)
        Dim Obrisane As New List(Of Object)
        AddHandler Kol.ItemAdded, Sub(s) Dodate.Add(s)
        AddHandler Kol.ItemRemoved, Sub(s) Obrisane.Add(s)
        Dim Naim As New clsNaimenovanje

        Kol.Add(Naim)
        Kol.Remove(Naim)

        Assert.Same(Naim, Assert.Single(Dodate))
        Assert.Same(Naim, Assert.Single(Obrisane))
    End Sub

    <Fact>
    Public Sub SazetaNaimenovanja_AddIRemoveJavljajuStavku()
        Dim Kol As New SazetaNaimenovanjeCollection
        Dim Dodate As New List(Of Object)
        Dim Obrisane As New List(Of Object)
        AddHandler Kol.ItemAdded, Sub(s) Dodate.Add(s)
        AddHandler Kol.ItemRemoved, Sub(s) Obrisane.Add(s)
        Dim Naim As New clsSazetaNaimenovanje

        Kol.Add(Naim)
        ' Removing by index still reports the removed item itself, not its position.
        Kol.RemoveAt(0)

        Assert.Same(Naim, Assert.Single(Dodate))
        Assert.Same(Naim, Assert.Single(Obrisane))
    End Sub

    <Fact>
    Public Sub DCVBIS_AddIRemoveJavljajuStavku()
        Dim Kol As New DCVBISCollection
        Dim Dodate As New List(Of Object)
        Dim Obrisane As New List(Of Object)
        AddHandler Kol.ItemAdded, Sub(s) Dodate.Add(s)
        AddHandler Kol.ItemRemoved, Sub(s) Obrisane.Add(s)
        Dim Stavka As New clsDCVBIS

        Kol.Add(Stavka)
        Kol.Remove(Stavka)

        Assert.Same(Stavka, Assert.Single(Dodate))
        Assert.Same(Stavka, Assert.Single(Obrisane))
    End Sub

    <Fact>
    Public Sub EURBIS_I_CT2BIS_AddIRemoveJavljajuStavku()
        Dim KolEUR As New EURBISCollection
        Dim KolCT2 As New CT2BISCollection
        Dim Dogadjaji As New List(Of String)
        ' One shared list records events from both collections, so the expected sequence shows
        ' each event fires during its own call. Insert on CT2BISCollection raises ItemAdded just
        ' as Add does.
        AddHandler KolEUR.ItemAdded, Sub(s) Dogadjaji.Add("+EUR")
        AddHandler KolEUR.ItemRemoved, Sub(s) Dogadjaji.Add("-EUR")
        AddHandler KolCT2.ItemAdded, Sub(s) Dogadjaji.Add("+CT2")
        AddHandler KolCT2.ItemRemoved, Sub(s) Dogadjaji.Add("-CT2")
        Dim EURBIS As New clsEURBIS
        Dim CT2BIS As New clsCT2BIS

        KolEUR.Add(EURBIS)
        KolCT2.Insert(0, CT2BIS)
        KolEUR.Remove(EURBIS)
        KolCT2.Remove(CT2BIS)

        Assert.Equal({"+EUR", "+CT2", "-EUR", "-CT2"}, Dogadjaji)
    End Sub

    <Fact>
    Public Sub TroskoviR44_AddIRemoveJavljajuStavku()
        Dim Kol As New TroskoviR44Collection
        Dim Dodate As New List(Of Object)
        Dim Obrisane As New List(Of Object)
        AddHandler Kol.ItemAdded, Sub(s) Dodate.Add(s)
        AddHandler Kol.ItemRemoved, Sub(s) Obrisane.Add(s)
        Dim Trosak As New clsTrosakR44("T1", 10D, 0, 1, False)

        Kol.Add(Trosak)
        Kol.Remove(Trosak)

        Assert.Same(Trosak, Assert.Single(Dodate))
        Assert.Same(Trosak, Assert.Single(Obrisane))
    End Sub

    <Fact>
    Public Sub SpisakPosiljke_AddIRemoveJavljajuStavkuIMesto()
        Dim Kol As New SpisakPosiljkeCollection
        Dim Dogadjaji As New List(Of String)
        ' These events carry a second argument, the position, so each entry joins a sign, the
        ' index and RUB7P2. Prva is added at 0, giving "+0a". Druga is added at 1, giving "+1b".
        ' Removing Prva reports its index before removal, giving "-0a".
        AddHandler Kol.ItemAdded, Sub(s, i) Dogadjaji.Add("+" & i & CType(s, clsSpisakPosiljke).RUB7P2)
        AddHandler Kol.ItemRemoved, Sub(s, i) Dogadjaji.Add("-" & i & CType(s, clsSpisakPosiljke).RUB7P2)
        Dim Prva As New clsSpisakPosiljke With {.RUB7P2 = "a"}
        Dim Druga As New clsSpisakPosiljke With {.RUB7P2 = "b"}

        Kol.Add(Prva)
        Kol.Add(Druga)
        Kol.Remove(Prva)

        Assert.Equal({"+0a", "+1b", "-0a"}, Dogadjaji)
    End Sub

    <Fact>
    Public Sub Deklaracija_ProsledjujeDodatoIObrisanoNaimenovanje()
        Dim Dek As New clsDeklaracija(40, True)
        Dim Dodata As New List(Of clsNaimenovanje)
        Dim Obrisana As New List(Of clsNaimenovanje)
        ' The declaration passes on its collection's events with itself as sender and the item in
        ' e.Naimenovanje.
        AddHandler Dek.DodatoNaimenovanje, Sub(s, e)
                                               Assert.Same(Dek, s)
                                               Dodata.Add(e.Naimenovanje)
                                           End Sub
        AddHandler Dek.ObrisanoNaimenovanje, Sub(s, e)
                                                 Assert.Same(Dek, s)
                                                 Obrisana.Add(e.Naimenovanje)
                                             End Sub
        Dim Naim As New clsNaimenovanje

        Dek.Naimenovanja.Add(Naim)
        Dek.Naimenovanja.Remove(Naim)

        Assert.Same(Naim, Assert.Single(Dodata))
        Assert.Same(Naim, Assert.Single(Obrisana))
        ' A declaration built with False has no starting item.
        Assert.Empty(New clsDeklaracija(40, False).Naimenovanja)
    End Sub

    <Fact>
    Public Sub SazetaDeklaracija_ProsledjujeDodatoIObrisanoNaimenovanje()
        Dim Dek As New clsSazetaDeklaracija(True)
        Dim Dodata As New List(Of clsSazetaNaimenovanje)
        Dim Obrisana As New List(Of clsSazetaNaimenovanje)
        AddHandler Dek.DodatoNaimenovanje, Sub(s, e)
                                               Assert.Same(Dek, s)
                                               Dodata.Add(e.Naimenovanje)
                                           End Sub
        AddHandler Dek.ObrisanoNaimenovanje, Sub(s, e)
                                                 Assert.Same(Dek, s)
                                                 Obrisana.Add(e.Naimenovanje)
                                             End Sub
        Dim Naim As New clsSazetaNaimenovanje

        Dek.Naimenovanja.Add(Naim)
        Dek.Naimenovanja.Remove(Naim)

        Assert.Same(Naim, Assert.Single(Dodata))
        Assert.Same(Naim, Assert.Single(Obrisana))
        Assert.Empty(New clsSazetaDeklaracija(False).Naimenovanja)
    End Sub

End Class

''' <summary>
''' clsNaimenovanje's lists of invoices and its cost sums.
''' </summary>
Public Class DokumentiNaimenovanje

    ''' <summary>
    ''' The codes are chosen to show how matching works: "F01"/"f02" and "U01"/"u01" differ only in
    ''' case, and "U011" begins with "U01". The expected strings below show that case is ignored and
    ''' that "U011" is left out of the U01 list.
    ''' </summary>
    Private Shared Function NaimenovanjeSaIspravama() As clsNaimenovanje
        Dim Naim As New clsNaimenovanje
        Naim.PrilozeneIsprave.Add(New clsPrilozeneIsprave With {.Sifra = "F01", .OriginalDok = "123"})
        Naim.PrilozeneIsprave.Add(New clsPrilozeneIsprave With {.Sifra = "U01", .OriginalDok = "789"})
        Naim.PrilozeneIsprave.Add(New clsPrilozeneIsprave With {.Sifra = "f02", .OriginalDok = "456"})
        Naim.PrilozeneIsprave.Add(New clsPrilozeneIsprave With {.Sifra = "u01", .OriginalDok = "790"})
        Naim.PrilozeneIsprave.Add(New clsPrilozeneIsprave With {.Sifra = "U011", .OriginalDok = "791"})
        Return Naim
    End Function

    <Fact>
    Public Sub DajFakture_NavodiSifruIBrojSvakeFakture()
        ' Each invoice gives "Sifra OriginalDok, ", with the separator kept after the last one. An
        ' item without attached documents gives "".
        Assert.Equal("F01 123, f02 456, ", NaimenovanjeSaIspravama().DajFakture())
        Assert.Equal("", New clsNaimenovanje().DajFakture())
    End Sub

    <Fact>
    Public Sub DajFaktureSamoBrojevi_INjenaCMRVerzija_NavodeSamoBrojeve()
        Dim Naim As clsNaimenovanje = NaimenovanjeSaIspravama()
        ' Both variants return only OriginalDok, in list order, for the same two invoices.
        Assert.Equal("123, 456, ", Naim.DajFaktureSamoBrojevi())
        Assert.Equal("123, 456, ", Naim.DajFaktureSamoBrojeviCMR())
    End Sub

    <Fact>
    Public Sub DajU01ZaCMR_NavodiBrojeveIspravaU01()
        ' "U01" and "u01" give 789 and 790. "U011" (791) is not a match.
        Assert.Equal("789, 790, ", NaimenovanjeSaIspravama().DajU01ZaCMR())
    End Sub

    <Fact>
    Public Sub DajTroskove_SabiraIznoseSaZadatomSifrom()
        Dim Naim As New clsNaimenovanje
        ' The code match ignores case and the third argument: "t1" 10.5 plus "T1" 4 gives 14.5.
        ' "T2" is excluded, and an unknown code sums to 0.
        Naim.Troskovi.Add(New clsTrosakR44("t1", 10.5D, 0, 1, False))
        Naim.Troskovi.Add(New clsTrosakR44("T1", 4D, 1, 1, False))
        Naim.Troskovi.Add(New clsTrosakR44("T2", 100D, 0, 1, False))

        Assert.Equal(14.5D, Naim.DajTroskove("T1"))
        Assert.Equal(0D, Naim.DajTroskove("T3"))
    End Sub

    <Fact>
    Public Sub SumaTroskova_CarinaPorezStatistika_PoVrstiTroska()
        Dim Naim As New clsNaimenovanje
        ' The third argument picks the sum: 0 for Carina (10 + 2.5 = 12.5), 1 for Porez (20) and 3
        ' for Statistika (7).
        Naim.Troskovi.Add(New clsTrosakR44("A", 10D, 0, 1, False))
        Naim.Troskovi.Add(New clsTrosakR44("B", 2.5D, 0, 1, False))
        Naim.Troskovi.Add(New clsTrosakR44("C", 20D, 1, 1, False))
        Naim.Troskovi.Add(New clsTrosakR44("D", 7D, 3, 1, False))
        ' Kind 2 with a large amount shows that it falls into none of the three sums; any leak
        ' would be obvious.
        Naim.Troskovi.Add(New clsTrosakR44("E", 1000D, 2, 1, False))

        Assert.Equal(12.5D, Naim.SumaTroskovaCarina())
        Assert.Equal(20D, Naim.SumaTroskovaPorez())
        Assert.Equal(7D, Naim.SumaTroskovaStatistika())
    End Sub

End Class

''' <summary>
''' Kopija of the items and of the item collections: equal values in new, separate objects.
''' </summary>
Public Class DokumentiKopija

    <Fact>
    Public Sub Naimenovanje_KopijaKopiraPodatkeObracuneIIsprave_BezTroskova()
        ' With True the item starts with its Obracuni list, which the test then changes: one entry
        ' is removed and the new first gets Vrsta "A".
        Dim Izvor As New clsNaimenovanje(True)
        Izvor.BrojDeklaracije = "D-1"
        Izvor.RedniBroj = 3
        Izvor.StopaCarine = 5D
        Izvor.StopaPoreza = 20D
        Izvor.RUB31P4 = "Roba"
        Izvor.RUB35P1 = 12.5D
        Izvor.MRN = "MRN1"
        ' SpecEUR and Troskovi are set so the copy can be shown to leave them out: 0 and an empty
        ' list.
        Izvor.SpecEUR = 2
        Izvor.Obracuni.RemoveAt(0)
        Izvor.Obracuni(0).Vrsta = "A"
        Izvor.PrilozeneIsprave.Add(New clsPrilozeneIsprave With {.RedniBroj = 4, .Sifra = "F01", .OriginalDok = "123"})
        Izvor.Troskovi.Add(New clsTrosakR44("T1", 10D, 0, 1, False))

        Dim Kopija As clsNaimenovanje = Izvor.Kopija()

        Assert.NotSame(Izvor, Kopija)
        Assert.Equal("D-1", Kopija.BrojDeklaracije)
        Assert.Equal(3, Kopija.RedniBroj)
        Assert.Equal(5D, Kopija.StopaCarine)
        Assert.Equal(20D, Kopija.StopaPoreza)
        Assert.Equal("Roba", Kopija.RUB31P4)
        Assert.Equal(12.5D, Kopija.RUB35P1)
        Assert.Equal("MRN1", Kopija.MRN)
        Assert.Equal(0, Kopija.SpecEUR)
        Assert.Equal(0, Kopija.Troskovi.Count)
        ' The copy has 8 Obracuni numbered 1 to 8, each tied to the item's BrojDeklaracije and
        ' RedniBroj, and the first still has Vrsta "A".
        Assert.Equal(8, Kopija.Obracuni.Count)
        Assert.NotSame(Izvor.Obracuni(0), Kopija.Obracuni(0))
        Assert.Equal("A", Kopija.Obracuni(0).Vrsta)
        Assert.Equal({1, 2, 3, 4, 5, 6, 7, 8}, Kopija.Obracuni.Cast(Of clsObracunDazbina).Select(Function(o) o.RedniBroj))
        Assert.All(Kopija.Obracuni.Cast(Of clsObracunDazbina), Sub(o)
                                                                  Assert.Equal("D-1", o.BrojDeklaracije)
                                                                  Assert.Equal(3, o.NaimRBr)
                                                              End Sub)
        Dim Isprava As clsPrilozeneIsprave = Assert.Single(Kopija.PrilozeneIsprave.Cast(Of clsPrilozeneIsprave))
        Assert.NotSame(Izvor.PrilozeneIsprave(0), Isprava)
        Assert.Equal("F01", Isprava.Sifra)
        ' The attached document is renumbered from 4 to 1 and takes NaimRBr 3 and BrojDeklaracije
        ' "D-1" from its item.
        Assert.Equal(1, Isprava.RedniBroj)
        Assert.Equal(3, Isprava.NaimRBr)
        Assert.Equal("D-1", Isprava.BrojDeklaracije)
        Kopija.Obracuni(0).Vrsta = "B"
        Assert.Equal("A", Izvor.Obracuni(0).Vrsta)
        Dim Druga As New clsNaimenovanje
        ' KopirajPodatke fills an existing instance; StopaPoreza shows the values arrive there
        ' too.
        Druga.KopirajPodatke(Izvor)
        Assert.Equal(20D, Druga.StopaPoreza)
    End Sub

    <Fact>
    Public Sub ObracunIIsprava_KopijaNosiSvePodatke()
        Dim Obracun As New clsObracunDazbina(2, "D-1", 3) With {.Vrsta = "A", .Osnovica = "100", .Stopa = "5", .Iznos = "5", .NacinPlacanja = "G"}
        Dim Isprava As New clsPrilozeneIsprave With {.BrojDeklaracije = "D-1", .NaimRBr = 3, .RedniBroj = 2, .Sifra = "F01", .Zbirni = "S",
            .OriginalDok = "123", .Iznos = "9", .CI = "C", .VrstaIsprave = "V", .BrojDok = "B", .Godina = "2024", .Proizvod = "P",
            .Datum = "05.03.2024", .PIB = "100", .Valuta = "EUR"}

        Dim KopijaObracuna As clsObracunDazbina = Obracun.Kopija()
        Dim KopijaIsprave As clsPrilozeneIsprave = Isprava.Kopija()

        Assert.NotSame(Obracun, KopijaObracuna)
        ' Comparing all fields as one string array keeps the check to one assert; numbers go
        ' through CStr.
        Assert.Equal({"2", "D-1", "3", "A", "100", "5", "5", "G"},
                     {CStr(KopijaObracuna.RedniBroj), KopijaObracuna.BrojDeklaracije, CStr(KopijaObracuna.NaimRBr), KopijaObracuna.Vrsta,
                      KopijaObracuna.Osnovica, KopijaObracuna.Stopa, KopijaObracuna.Iznos, KopijaObracuna.NacinPlacanja})
        Assert.NotSame(Isprava, KopijaIsprave)
        Assert.Equal({"D-1", "3", "2", "F01", "S", "123", "9", "C", "V", "B", "2024", "P", "05.03.2024", "100", "EUR"},
                     {KopijaIsprave.BrojDeklaracije, CStr(KopijaIsprave.NaimRBr), CStr(KopijaIsprave.RedniBroj), KopijaIsprave.Sifra,
                      KopijaIsprave.Zbirni, KopijaIsprave.OriginalDok, KopijaIsprave.Iznos, KopijaIsprave.CI, KopijaIsprave.VrstaIsprave,
                      KopijaIsprave.BrojDok, KopijaIsprave.Godina, KopijaIsprave.Proizvod, KopijaIsprave.Datum, KopijaIsprave.PIB,
                      KopijaIsprave.Valuta})
    End Sub

    <Fact>
    Public Sub SazetaNaimenovanje_KopijaNosiBrojeveIRubrike()
        ' The values of the constructor arguments show up in the assert below as RedniBroj,
        ' BrojDeklaracije and NaimRBr.
        Dim Izvor As New clsSazetaNaimenovanje With {.BrojDeklaracije = "S-1", .RedniBroj = 2, .RUB8P1 = "a", .RUB9P3 = "b",
            .RUB10P1 = 1.5D, .RUB11P1 = "e", .RUB11P5 = "c", .RUBBP1 = "d", .MRN = "M"}

        Dim Kopija As clsSazetaNaimenovanje = Izvor.Kopija()

        Assert.NotSame(Izvor, Kopija)
        ' RUB10P1 is formatted with InvariantCulture so the expected "1.5" does not depend on the
        ' machine's decimal separator.
        Assert.Equal({"S-1", "2", "a", "b", "1.5", "c", "d", "M"},
                     {Kopija.BrojDeklaracije, CStr(Kopija.RedniBroj), Kopija.RUB8P1, Kopija.RUB9P3,
                      Kopija.RUB10P1.ToString(Globalization.CultureInfo.InvariantCulture), Kopija.RUB11P5, Kopija.RUBBP1, Kopija.MRN})
        Assert.Equal("e", Kopija.RUB11P1)
    End Sub

    <Fact>
    Public Sub DCVBIS_CT2BIS_EURBIS_KopijaNosiBrojDokumentaIRubrike()
        Dim DCVBIS As New clsDCVBIS With {.BrojDokumenta = "D-1", .RedniBroj = 2, .RUB17P1 = "a", .RUB24P3 = 2.5D, .RUBKursValuta = "117"}
        Dim CT2BIS As New clsCT2BIS With {.BrojDokumenta = "C-1", .RUB6P1 = "b", .RUB13P5 = "c"}
        Dim EURBIS As New clsEURBIS With {.BrojDokumenta = "E-1", .RUB1P1 = "d", .RUBSIG2 = "e"}

        ' clsDCVBIS copies through Kopija; clsCT2BIS and clsEURBIS through Kopiraj. All three
        ' return new objects.
        Dim KopijaDCV As clsDCVBIS = DCVBIS.Kopija()
        Dim KopijaCT2 As clsCT2BIS = CT2BIS.Kopiraj()
        Dim KopijaEUR As clsEURBIS = EURBIS.Kopiraj()

        Assert.NotSame(DCVBIS, KopijaDCV)
        Assert.Equal({"D-1", "2", "a", "117"}, {KopijaDCV.BrojDokumenta, CStr(KopijaDCV.RedniBroj), KopijaDCV.RUB17P1, KopijaDCV.RUBKursValuta})
        Assert.Equal(2.5D, KopijaDCV.RUB24P3)
        Assert.NotSame(CT2BIS, KopijaCT2)
        Assert.Equal({"C-1", "b", "c"}, {KopijaCT2.BrojDokumenta, KopijaCT2.RUB6P1, KopijaCT2.RUB13P5})
        Assert.NotSame(EURBIS, KopijaEUR)
        Assert.Equal({"E-1", "d", "e"}, {KopijaEUR.BrojDokumenta, KopijaEUR.RUB1P1, KopijaEUR.RUBSIG2})
    End Sub

    <Fact>
    Public Sub Kolekcije_KopijaDajeNoveStavkeIstimRedom()
        ' Each collection's Kopija returns new item objects in the source order, as the a-then-b
        ' sequence shows.
        Dim Naimenovanja As New NamenovanjeCollection
        Naimenovanja.Add(New clsNaimenovanje With {.RUB31P4 = "a"})
        Naimenovanja.Add(New clsNaimenovanje With {.RUB31P4 = "b"})
        Dim Sazeta As New SazetaNaimenovanjeCollection
        Sazeta.Add(New clsSazetaNaimenovanje With {.RUB8P1 = "c"})
        Dim Isprave As New PrilozeneIspraveCollection
        Isprave.Add(New clsPrilozeneIsprave With {.Sifra = "F01"})
        Dim DCVBIS As New DCVBISCollection
        DCVBIS.Add(New clsDCVBIS With {.RUB17P1 = "d"})
        Dim EURBIS As New EURBISCollection
        EURBIS.Add(New clsEURBIS With {.RUB1P1 = "e"})
        Dim CT2BIS As New CT2BISCollection
        CT2BIS.Add(New clsCT2BIS With {.RUB6P1 = "f"})

        Dim KNaim = Naimenovanja.Kopija()
        Dim KSazeta = Sazeta.Kopija()
        Dim KIsprave = Isprave.Kopija()
        Dim KDCVBIS = DCVBIS.Kopija()
        Dim KEURBIS = EURBIS.Kopija()
        Dim KCT2BIS = CT2BIS.Kopija()

        Assert.Equal({"a", "b"}, KNaim.Cast(Of clsNaimenovanje).Select(Function(n) n.RUB31P4))
        Assert.NotSame(Naimenovanja(0), KNaim(0))
        Assert.Equal("c", Assert.Single(KSazeta.Cast(Of clsSazetaNaimenovanje)).RUB8P1)
        Assert.NotSame(Sazeta(0), KSazeta(0))
        Assert.Equal("F01", Assert.Single(KIsprave.Cast(Of clsPrilozeneIsprave)).Sifra)
        Assert.NotSame(Isprave(0), KIsprave(0))
        Assert.Equal("d", Assert.Single(KDCVBIS.Cast(Of clsDCVBIS)).RUB17P1)
        Assert.NotSame(DCVBIS(0), KDCVBIS(0))
        Assert.Equal("e", Assert.Single(KEURBIS.Cast(Of clsEURBIS)).RUB1P1)
        Assert.NotSame(EURBIS(0), KEURBIS(0))
        Assert.Equal("f", Assert.Single(KCT2BIS.Cast(Of clsCT2BIS)).RUB6P1)
        Assert.NotSame(CT2BIS(0), KCT2BIS(0))
    End Sub

End Class
