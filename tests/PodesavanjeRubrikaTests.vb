''' <summary>
''' Field settings and duties per procedure (clsPodesavanjeRubrikaUser).
''' </summary>
Public Class PodesavanjeRubrikaTests

    ''' <summary>
    ''' The row stays unsaved in the dataset until it is passed to SnimiPodesavanjeRubrika. Vidljiva
    ''' is always True, so these tests never vary visibility.
    ''' </summary>
    Private Shared Sub DodajRubriku(ds As DSPodesavanjeRubrika, PostupakID As Integer, Rubrika As String, Obavezna As Boolean, Vrednost As String)
        Dim Red = ds.PodesavanjeRubrika.NewRow()
        Red("PostupakID") = PostupakID
        Red("Rubrika") = Rubrika
        Red("Obavezna") = Obavezna
        Red("Vidljiva") = True
        Red("PodrazumevanaVrednost") = Vrednost
        ds.PodesavanjeRubrika.Rows.Add(Red)
    End Sub

    ''' <summary>
    ''' Like DodajRubriku, this only stages a row; SnimiPostupakDazbine writes it.
    ''' </summary>
    Private Shared Sub DodajDazbinu(ds As DSPostupakDazbine, PostupakID As Integer, Dazbina As String, NacinPlacanja As String)
        Dim Red = ds.PostupakDazbine.NewRow()
        Red("PostupakID") = PostupakID
        Red("Dazbina") = Dazbina
        Red("NacinPlacanja") = NacinPlacanja
        ds.PostupakDazbine.Rows.Add(Red)
    End Sub

    <Fact>
    Public Sub SnimiPodesavanjeRubrika_UpisujeIzmeneIBrisanja()
        Dim Folder = TestBaza.NovaBaza()
        Dim Podesavanje As New clsPodesavanjeRubrikaUser
        Dim ds As New DSPodesavanjeRubrika
        ' Two procedures are saved together, so the load below must filter by procedure and not
        ' return everything.
        DodajRubriku(ds, 4000, "RUB37", True, "4000")
        DodajRubriku(ds, 4000, "RUB20", False, "FCA")
        DodajRubriku(ds, 1000, "RUB37", True, "1000")
        Podesavanje.SnimiPodesavanjeRubrika(ds)
        Dim Ucitano = Podesavanje.UcitajPodesavanjeRubrika(4000)
        ' RUB20 sorts before RUB37, so Rows(1) is the mandatory RUB37 row with value "4000".
        Assert.Equal(New String() {"RUB20", "RUB37"}, Ucitano.PodesavanjeRubrika.Select(Function(r) CStr(r("Rubrika"))).ToArray())
        Assert.True(CBool(Ucitano.PodesavanjeRubrika.Rows(1)("Obavezna")))
        Assert.Equal("4000", CStr(Ucitano.PodesavanjeRubrika.Rows(1)("PodrazumevanaVrednost")))
        ' Delete only marks the row as deleted and keeps it in the collection, so Rows(1) below
        ' still refers to RUB37.
        Ucitano.PodesavanjeRubrika.Rows(0).Delete()
        Ucitano.PodesavanjeRubrika.Rows(1)("PodrazumevanaVrednost") = "4071"

        ' One save has to apply both the deletion and the change, which leaves a single row with
        ' "4071".
        Podesavanje.SnimiPodesavanjeRubrika(Ucitano)

        Dim Red = Assert.Single(Podesavanje.UcitajPodesavanjeRubrika(4000).PodesavanjeRubrika)
        Assert.Equal("RUB37", CStr(Red("Rubrika")))
        Assert.Equal("4071", CStr(Red("PodrazumevanaVrednost")))
    End Sub

    <Fact>
    Public Sub SnimiPodesavanjeRubrika_OdbijaDrugiRedIstogPostupkaIRubrike()
        TestBaza.NovaBaza()
        Dim Podesavanje As New clsPodesavanjeRubrikaUser
        Dim ds As New DSPodesavanjeRubrika
        DodajRubriku(ds, 40, "RUB14P1", True, "A")
        Podesavanje.SnimiPodesavanjeRubrika(ds)
        Dim Drugi As New DSPodesavanjeRubrika
        DodajRubriku(Drugi, 40, "RUB20", False, "FCA")
        ' The second batch adds a new field before repeating (40, RUB14P1).
        DodajRubriku(Drugi, 40, "RUB14P1", False, "B")

        Assert.ThrowsAny(Of Exception)(Sub() Podesavanje.SnimiPodesavanjeRubrika(Drugi))

        ' The single remaining row shows that RUB20 from the failed batch was not stored either,
        ' and that the first value "A" survived.
        Dim Red = Assert.Single(Podesavanje.UcitajPodesavanjeRubrika(40).PodesavanjeRubrika)
        Assert.Equal("A", CStr(Red("PodrazumevanaVrednost")))
    End Sub

    <Fact>
    Public Sub SnimiPostupakDazbine_UcitajDazbineZaPostupak_VracaDazbinePostupka()
        Dim Folder = TestBaza.NovaBaza()
        Dim Podesavanje As New clsPodesavanjeRubrikaUser
        Dim ds As New DSPostupakDazbine
        DodajDazbinu(ds, 4000, "1010", "E")
        DodajDazbinu(ds, 4000, "1110", "E")
        DodajDazbinu(ds, 5100, "1010", "G")
        Podesavanje.SnimiPostupakDazbine(ds)

        Dim Ucitano = Podesavanje.UcitajDazbineZaPostupak(4000)
        Assert.Equal(New String() {"1010", "1110"}, Ucitano.PostupakDazbine.Select(Function(r) CStr(r("Dazbina"))).ToArray())
        ' Changing the first row and deleting the second, then saving, must leave only 1010 with
        ' method A for procedure 4000.
        Ucitano.PostupakDazbine.Rows(0)("NacinPlacanja") = "A"
        Ucitano.PostupakDazbine.Rows(1).Delete()
        Podesavanje.SnimiPostupakDazbine(Ucitano)

        Dim Red = Assert.Single(Podesavanje.UcitajDazbineZaPostupak(4000).PostupakDazbine)
        Assert.Equal("A", CStr(Red("NacinPlacanja")))
        ' Procedure 5100's row is outside the loaded dataset, so it keeps method G.
        Assert.Equal("G", CStr(Assert.Single(Podesavanje.UcitajDazbineZaPostupak(5100).PostupakDazbine)("NacinPlacanja")))
    End Sub

End Class
