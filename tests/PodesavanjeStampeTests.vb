''' <summary>
''' Print layouts of the forms and their fields (clsPodesavanjeStampeUser).
''' </summary>
Public Class PodesavanjeStampeTests

    ''' <summary>
    ''' Each label gets Polja equal to the label plus "P1". X starts at 10 and grows by 10 per
    ''' label, so the second label has PozicijaX 20. The rows are given PodesavanjeID 0; the first
    ''' test checks that every row loads back with the layout's own ID.
    ''' </summary>
    Private Shared Function Rubrike(ParamArray Oznake() As String) As DSRubrikeStampa
        Dim ds As New DSRubrikeStampa
        Dim X As Integer = 10
        For Each Oznaka As String In Oznake
            Dim Red = ds.RubrikeStampa.NewRubrikeStampaRow()
            Red.PodesavanjeID = 0
            Red.Oznaka = Oznaka
            Red.Polja = Oznaka + "P1"
            Red.PozicijaX = X
            Red.PozicijaY = 20
            Red.Sirina = 100
            Red.Visina = 12
            Red.NazivFonta = "Arial"
            Red.VelicinaFonta = 9
            Red.StilFonta = 1
            Red.Uravnanje = 0
            Red.ZnakSpajanje = " "
            ds.RubrikeStampa.AddRubrikeStampaRow(Red)
            X += 10
        Next
        Return ds
    End Function

    ''' <summary>Adds a layout for the form and returns its PodesavanjeID.</summary>
    Private Shared Function Dodaj(Stampa As clsPodesavanjeStampeUser, ObrazacID As Integer, Naziv As String, ParamArray Oznake() As String) As Integer
        Stampa.DodajNovoPodesavanjeStampe(ObrazacID, Naziv, "Laserski", "pera", Rubrike(Oznake))
        ' The new ID is found by name with Single, so layout names must be unique per form within
        ' a test, or the lookup throws.
        Return CInt(Stampa.UcitajPodesavanjaStampe(ObrazacID).PodesavanjeStampa.Single(Function(r) CStr(r("Naziv")) = Naziv)("PodesavanjeID"))
    End Function

    <Fact>
    Public Sub DodajNovoPodesavanjeStampe_UpisujePodesavanjeSaRubrikama()
        Dim Folder = TestBaza.NovaBaza()
        Dim Stampa As New clsPodesavanjeStampeUser

        Stampa.DodajNovoPodesavanjeStampe(1, "JCI A4", "Laserski", "pera", Rubrike("RUB1", "RUB2"))

        ' With only one layout for form 1, Single also checks that no extra layout was created.
        Dim Podesavanje = Assert.Single(Stampa.UcitajPodesavanjaStampe(1).PodesavanjeStampa)
        Assert.Equal("Laserski", CStr(Podesavanje("Stampac")))
        Assert.Equal("pera", CStr(Podesavanje("Korisnik")))
        Dim Ucitano = Stampa.UcitajRubrikeStampa(CInt(Podesavanje("PodesavanjeID")))
        Assert.Equal(New String() {"RUB1", "RUB2"}, Ucitano.RubrikeStampa.Select(Function(r) r.Oznaka).ToArray())
        Assert.All(Ucitano.RubrikeStampa, Sub(r) Assert.Equal(CInt(Podesavanje("PodesavanjeID")), r.PodesavanjeID))
        ' 20 is the second label's X, from 10 plus 10.
        Assert.Equal(20, Ucitano.RubrikeStampa(1).PozicijaX)
    End Sub

    <Fact>
    Public Sub SnimiPodesavanjaStampe_ZamenjujeRubrikeIStampac()
        Dim Folder = TestBaza.NovaBaza()
        Dim Stampa As New clsPodesavanjeStampeUser
        Dim PodesavanjeID = Dodaj(Stampa, 1, "JCI A4", "RUB1", "RUB2")
        Dim Drugo = Dodaj(Stampa, 1, "JCI matricni", "RUB1")

        ' Saving with a new field set replaces RUB1 and RUB2 entirely, and it also replaces the
        ' printer and the user.
        Stampa.SnimiPodesavanjaStampe(Rubrike("RUB3"), PodesavanjeID, "Matricni", "mika")

        Assert.Equal("RUB3", Assert.Single(Stampa.UcitajRubrikeStampa(PodesavanjeID).RubrikeStampa).Oznaka)
        Dim Podesavanje = Stampa.UcitajPodesavanjaStampe(1).PodesavanjeStampa.Single(Function(r) CInt(r("PodesavanjeID")) = PodesavanjeID)
        Assert.Equal("Matricni", CStr(Podesavanje("Stampac")))
        Assert.Equal("mika", CStr(Podesavanje("Korisnik")))
        ' The other layout of the same form still has its one field, so the replacement touches
        ' only the given PodesavanjeID.
        Assert.Single(Stampa.UcitajRubrikeStampa(Drugo).RubrikeStampa)
    End Sub

    <Fact>
    Public Sub UcitajPodesavanjeZaStampu_VracaPodesavanjaSvihObrazaca()
        Dim Folder = TestBaza.NovaBaza()
        Dim Stampa As New clsPodesavanjeStampeUser
        Dodaj(Stampa, 2, "CMR", "RUB1")
        Dodaj(Stampa, 1, "JCI A4", "RUB1")

        Dim ds = Stampa.UcitajPodesavanjeZaStampu()

        ' Form 2's layout was added first but comes second, so the result is ordered by ObrazacID.
        Assert.Equal(New Integer() {1, 2}, ds.PodesavanjeStampa.Select(Function(r) CInt(r("ObrazacID"))).ToArray())
        Assert.Single(Stampa.UcitajPodesavanjaStampe(2).PodesavanjeStampa)
    End Sub

    <Fact>
    Public Sub ObrisiPodesavanje_BrisePodesavanjeIRubrike()
        Dim Folder = TestBaza.NovaBaza()
        Dim Stampa As New clsPodesavanjeStampeUser
        Dim PodesavanjeID = Dodaj(Stampa, 1, "JCI A4", "RUB1", "RUB2")
        Dim Drugo = Dodaj(Stampa, 1, "JCI matricni", "RUB1")

        Stampa.ObrisiPodesavanje(PodesavanjeID)

        ' The remaining layout must be the other one, and the deleted layout's fields must be gone
        ' too.
        Assert.Equal(Drugo, CInt(Assert.Single(Stampa.UcitajPodesavanjaStampe(1).PodesavanjeStampa)("PodesavanjeID")))
        Assert.Empty(Stampa.UcitajRubrikeStampa(PodesavanjeID).RubrikeStampa)
    End Sub

    <Fact>
    Public Sub DefaultPodesavanje_JedanPoObrascu()
        Dim Folder = TestBaza.NovaBaza()
        Dim Stampa As New clsPodesavanjeStampeUser
        Dim Prvo = Dodaj(Stampa, 1, "JCI A4", "RUB1")
        Dim Drugo = Dodaj(Stampa, 1, "JCI matricni", "RUB1")
        Dim Cmr = Dodaj(Stampa, 2, "CMR", "RUB1")

        ' A form without a default layout gives 0.
        Assert.Equal(0, Stampa.UcitajDefaultPodesavanjeID(1))

        Stampa.PodesiDefaultPodesavanjeID(1, Prvo)
        Stampa.PodesiDefaultPodesavanjeID(2, Cmr)
        Assert.Equal(Prvo, Stampa.UcitajDefaultPodesavanjeID(1))

        ' A new default replaces the old one of the same form only.
        Stampa.PodesiDefaultPodesavanjeID(1, Drugo)
        Assert.Equal(Drugo, Stampa.UcitajDefaultPodesavanjeID(1))
        ' Exactly one layout of form 1 carries Podrazumevano after the switch, so setting a
        ' default clears the previous one.
        Assert.Equal(1, Stampa.UcitajPodesavanjaStampe(1).PodesavanjeStampa.Count(Function(r) CBool(r("Podrazumevano"))))
        Assert.Equal(Cmr, Stampa.UcitajDefaultPodesavanjeID(2))

        ' Deleting the default layout leaves the form without one.
        Stampa.ObrisiPodesavanje(Drugo)
        ' Deleting the default layout makes the lookup give 0, the same as a form that never had a
        ' default.
        Assert.Equal(0, Stampa.UcitajDefaultPodesavanjeID(1))
    End Sub

End Class
