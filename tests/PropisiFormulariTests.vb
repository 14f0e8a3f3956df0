' Tests the regulations library (clsPregledPropisaUser) and the forms library
' (clsPregledFormularaUser) against a database that TestBaza.NovaBaza builds fresh for each test.
' A file is stored as a byte array under a string ID. The Otvori calls read it back whole, the
' Ucitaj calls list it as rows, and the Obrisi calls remove it. A listing takes a name filter and
' a list of kinds. The kind is the third argument when saving a regulation and the fifth when
' saving a form. Every test calls NovaBaza first, because that call points the shared connection
' string at the new database.
Imports Logistic.Data

''' <summary>
''' The regulations and forms libraries: files saved as bytes, listed by kind and name, opened and deleted.
''' </summary>
Public Class PropisiFormulariTests

    <Fact>
    Public Sub DajGrupePropisa()
        TestBaza.NovaBaza()
        UnesiGrupe()
        ' Exactly one regulation group is expected, so any extra or missing group fails the array
        ' comparison.
        Assert.Equal({"Zakoni"}, Nazivi(New clsPregledPropisaUser().DajGrupePropisa()))
    End Sub

    ' ---- regulations ----

    <Fact>
    Public Sub SnimiPropis_IOtvoriPropis()
        TestBaza.NovaBaza()
        Dim Propisi As New clsPregledPropisaUser
        Propisi.SnimiPropis("PR-1", "Carinski zakon", 1, New Byte() {1, 2, 3}, 2)
        Assert.Equal(New Byte() {1, 2, 3}, Propisi.OtvoriPropis("PR-1"))

        ' saving under the same ID replaces it
        Propisi.SnimiPropis("PR-1", "Carinski zakon 2", 1, New Byte() {9, 8}, 2)
        ' Re-saving PR-1 must overwrite both the bytes and the name, and the listing below must
        ' still hold one row, not a second copy.
        Assert.Equal(New Byte() {9, 8}, Propisi.OtvoriPropis("PR-1"))
        Assert.Equal({"Carinski zakon 2"}, Nazivi(Propisi.UcitajPropise("", Lista(1))))
    End Sub

    <Fact>
    Public Sub UcitajPropise_PoVrstamaINazivu()
        TestBaza.NovaBaza()
        Dim Propisi As New clsPregledPropisaUser
        Propisi.SnimiPropis("PR-1", "Carinski zakon", 1, New Byte() {1}, 2)
        Propisi.SnimiPropis("PR-2", "Uredba o carinskom postupku", 1, New Byte() {2}, 2)
        Propisi.SnimiPropis("PR-3", "Zakon o PDV", 2, New Byte() {3}, 1)

        Assert.Equal({"Carinski zakon", "Uredba o carinskom postupku", "Zakon o PDV"}, Nazivi(Propisi.UcitajPropise("", Lista(1, 2))))
        ' The name filter ignores case. "zakon" finds "Carinski zakon" and "Zakon o PDV" but not
        ' "Uredba o carinskom postupku", which lacks the word.
        Assert.Equal({"Carinski zakon", "Zakon o PDV"}, Nazivi(Propisi.UcitajPropise("zakon", Lista(1, 2))))
        Assert.Equal({"Zakon o PDV"}, Nazivi(Propisi.UcitajPropise("", Lista(2))))
        ' An empty kind list returns no rows rather than every row.
        Assert.Equal(0, Propisi.UcitajPropise("", New ArrayList).Count)
    End Sub

    <Fact>
    Public Sub ObrisiPropis()
        TestBaza.NovaBaza()
        Dim Propisi As New clsPregledPropisaUser
        Propisi.SnimiPropis("PR-1", "Carinski zakon", 1, New Byte() {1}, 2)
        Propisi.SnimiPropis("PR-2", "Zakon o PDV", 1, New Byte() {2}, 2)

        Propisi.ObrisiPropis("PR-1")
        ' Opening a deleted ID gives Nothing, not an empty array.
        Assert.Null(Propisi.OtvoriPropis("PR-1"))
        Assert.Equal({"Zakon o PDV"}, Nazivi(Propisi.UcitajPropise("", Lista(1))))
    End Sub

    <Fact>
    Public Sub DajGrupeFormulara()
        TestBaza.NovaBaza()
        UnesiGrupe()
        Assert.Equal({"Obrasci"}, Nazivi(New clsPregledFormularaUser().DajGrupeFormulara()))
    End Sub

    ' ---- forms ----

    <Fact>
    Public Sub SnimNoviFormular_IOtvoriFormular()
        TestBaza.NovaBaza()
        Dim Formulari As New clsPregledFormularaUser
        Formulari.SnimNoviFormular("FO-1", "C:\Obrasci\jci.doc", "JCI obrazac", New Byte() {4, 5, 6}, 1, 3)
        Assert.Equal(New Byte() {4, 5, 6}, Formulari.OtvoriFormular("FO-1"))
        ' The listing row carries the stored path in Putanja and the sixth save argument, 3, in
        ' TipFormulara.
        Dim Red As DataRow = Formulari.UcitajFormulare("", Lista(1))(0)
        Assert.Equal("C:\Obrasci\jci.doc", CStr(Red("Putanja")))
        Assert.Equal(3, CInt(Red("TipFormulara")))
    End Sub

    <Fact>
    Public Sub UcitajFormulare_PoVrstamaINazivu()
        TestBaza.NovaBaza()
        Dim Formulari As New clsPregledFormularaUser
        Formulari.SnimNoviFormular("FO-1", "jci.doc", "JCI obrazac", New Byte() {1}, 1, 3)
        Formulari.SnimNoviFormular("FO-2", "cmr.doc", "CMR obrazac", New Byte() {2}, 2, 3)
        Formulari.SnimNoviFormular("FO-3", "pun.doc", "Punomocje", New Byte() {3}, 1, 3)

        ' Rows are sorted by name, not by insertion: FO-2 was saved second, yet CMR obrazac comes
        ' first.
        Assert.Equal({"CMR obrazac", "JCI obrazac", "Punomocje"}, Nazivi(Formulari.UcitajFormulare("", Lista(1, 2))))
        ' Punomocje is kind 1 but lacks "obrazac", and CMR obrazac matches the name but is kind 2,
        ' so only JCI obrazac passes both filters.
        Assert.Equal({"JCI obrazac"}, Nazivi(Formulari.UcitajFormulare("obrazac", Lista(1))))
        Assert.Equal(0, Formulari.UcitajFormulare("", New ArrayList).Count)
    End Sub

    <Fact>
    Public Sub ObrisiFormular()
        TestBaza.NovaBaza()
        Dim Formulari As New clsPregledFormularaUser
        Formulari.SnimNoviFormular("FO-1", "jci.doc", "JCI obrazac", New Byte() {1}, 1, 3)
        Formulari.SnimNoviFormular("FO-2", "cmr.doc", "CMR obrazac", New Byte() {2}, 1, 3)

        Formulari.ObrisiFormular("FO-1")
        Assert.Null(Formulari.OtvoriFormular("FO-1"))
        Assert.Equal({"CMR obrazac"}, Nazivi(Formulari.UcitajFormulare("", Lista(1))))
    End Sub

End Class
