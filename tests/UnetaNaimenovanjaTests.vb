''' <summary>
''' Items entered in earlier declarations and their attached documents (clsUnetaNaimenovanjaUser).
''' </summary>
Public Class UnetaNaimenovanjaTests

    ''' <summary>Saves a declaration with one item ("Vijci") that has one attached document.</summary>
    Private Shared Function SnimiDeklaraciju() As String
        ' The user has to be saved before the declaration that refers to its ID and to org unit
        ' "01".
        SnimiKorisnika("1234567890123", "01")
        Dim Deklaracija As New clsDeklaracija(40, True)
        Deklaracija.KorisnikID = "1234567890123"
        Deklaracija.OrgJedID = "01"
        Deklaracija.Datum = New Date(2026, 12, 14)
        Deklaracija.TipDokumenta = TipDokumenta.Lokalni
        Deklaracija.RUB1P1 = "IM"
        ' Only the first item gets values, and its description contains "od čel", the text the
        ' filter test searches for.
        Deklaracija.Naimenovanja(0).RUB31P4 = "Vijci od čelika"
        Deklaracija.Naimenovanja(0).RUB33P1 = "73181595"
        Dim Isprava As New clsPrilozeneIsprave
        Isprava.RedniBroj = 1
        Isprava.Sifra = "F01"
        Isprava.OriginalDok = "Faktura 7/2026"
        ' The document is attached to item 1, so UcitajIsprave returns it for RedniBroj 1 and
        ' returns nothing for 2.
        Deklaracija.Naimenovanja(0).PrilozeneIsprave.Add(Isprava)
        Call New clsJCIUser().SnimiDeklaraciju(Deklaracija)
        ' The number is read after saving, and the tests compare it with the BrojDeklaracije the
        ' queries return.
        Return Deklaracija.BrojDokumenta
    End Function

    <Fact>
    Public Sub UcitajNaimenovanja_VracaNaimenovanjaCijiOpisSadrziFilter()
        Dim Folder = TestBaza.NovaBaza()
        Dim BrojDeklaracije = SnimiDeklaraciju()
        Dim Uneta As New clsUnetaNaimenovanjaUser

        ' "od čel" matches only part of the description, and Assert.Single fails if no row or more
        ' than one row comes back.
        Dim Red As DataRow = Assert.Single(Uneta.UcitajNaimenovanja("od čel").Rows.Cast(Of DataRow)())

        Assert.Equal(BrojDeklaracije, CStr(Red("BrojDeklaracije")))
        Assert.Equal(1, CInt(Red("RedniBroj")))
        Assert.Equal("73181595", CStr(Red("RUB33P1")))
        ' A text that is in no description gives a table with no rows.
        Assert.Empty(Uneta.UcitajNaimenovanja("Matice").Rows)
    End Sub

    <Fact>
    Public Sub UcitajIsprave_VracaIspraveNaimenovanja()
        Dim Folder = TestBaza.NovaBaza()
        Dim BrojDeklaracije = SnimiDeklaraciju()
        Dim Uneta As New clsUnetaNaimenovanjaUser

        Dim Red As DataRow = Assert.Single(Uneta.UcitajIsprave(BrojDeklaracije, 1).Rows.Cast(Of DataRow)())

        Assert.Equal("Faktura 7/2026", CStr(Red("OriginalDok")))
        ' The declaration has no item 2, so no documents are found.
        Assert.Empty(Uneta.UcitajIsprave(BrojDeklaracije, 2).Rows)
    End Sub

End Class
