' Loads the program's read-only reference data (code lists, the customs tariff and the rates, fees
' and quotas keyed by tariff code) into freshly created typed DataSets or DataTables. Each public
' method builds a new container, fills one or more of its tables through the private Popuni, and
' returns it. Popuni opens and closes its own connection on every call, so no state is kept
' between calls and a method that fills several tables makes several separate reads that are not
' one snapshot. Single values (dates of the code-list version, the kind of job for a procedure) go
' through the Vrednost helper instead.
Imports Logistic.General

''' <summary>
''' Reads the code lists and the customs tariff. They are reference data: nothing here writes them.
''' </summary>
Public Class clsSifranikData

    Public Function VratiVrstePosla() As DSPosao
        Dim ds As New DSPosao
        ' Tables are filled parent first: kinds, then sub-kinds, then procedures, each by its own
        ' query and connection.
        Popuni(ds.PosaoVrsta, "SELECT PosaoVrstaID, Naziv FROM dbo.PosaoVrsta ORDER BY PosaoVrstaID")
        Popuni(ds.PosaoPodvrsta, "SELECT PodvrstaID, PosaoVrstaID, Naziv FROM dbo.PosaoPodvrsta ORDER BY PodvrstaID")
        Popuni(ds.PosaoPostupak, "SELECT PostupakID, PodvrstaID, Naziv FROM dbo.PosaoPostupak ORDER BY PodvrstaID, PostupakID")
        Return ds
    End Function

    ''' <summary>
    ''' Holds the same rows as the third table of VratiVrstePosla, but in a plain DataTable ordered
    ''' by PostupakID alone, so a procedure's position does not depend on its sub-kind; the new
    ''' table has no columns, and Fill creates them from the query.
    ''' </summary>
    Public Function PopuniPostupke() As DataTable
        Dim dt As New DataTable("PosaoPostupak")
        Popuni(dt, "SELECT PostupakID, PodvrstaID, Naziv FROM dbo.PosaoPostupak ORDER BY PostupakID")
        Return dt
    End Function

    Public Function PopuniCarinskuTarifu() As DSTarifa
        Dim ds As New DSTarifa
        ' Only the two top levels of the tariff (sections, and chapters tied to a section by
        ' OdeljakID) are loaded here; the tariff lines in CarinskaTarifa are read only through the
        ' joins in the Ucitaj methods below.
        Popuni(ds.Odeljak, "SELECT OdeljakID, OdeljakNaziv, OdeljakOpis FROM dbo.Odeljak ORDER BY OdeljakID")
        Popuni(ds.Glava, "SELECT GlavaID, OdeljakID, GlavaNaziv, GlavaOpis FROM dbo.Glava ORDER BY GlavaID")
        Return ds
    End Function

    Public Function PopuniSifarnike() As DSSifarnik
        Dim ds As New DSSifarnik
        ' The five code lists share the shape Sifra, Naziv, so each table's TableName in
        ' DSSifarnik also serves as the database table name; renaming a table in the dataset
        ' changes the table that is queried.
        For Each dt As DataTable In New DataTable() {ds.Zemlje, ds.Valute, ds.Carinarnice, ds.JediniceMere, ds.VrstePakovanja}
            Popuni(dt, "SELECT Sifra, Naziv FROM dbo.[" + dt.TableName + "] ORDER BY Sifra")
        Next
        Return ds
    End Function

    Public Function PopuniAdresar() As DSAdresar
        Dim ds As New DSAdresar
        ' Ordered by name rather than by ID, unlike the other lists here.
        Popuni(ds.Adresar, "SELECT AdresarID, Naziv, Adresa, Mesto, Zemlja, PIB FROM dbo.Adresar ORDER BY Naziv")
        Return ds
    End Function

    Public Function PopuniKoletarnuTaksu() As DSKoletarnaTaksa
        Dim ds As New DSKoletarnaTaksa
        Popuni(ds.KoletarnaTaksa, "SELECT Sifra, Naziv, Iznos FROM dbo.KoletarnaTaksa ORDER BY Sifra")
        Return ds
    End Function

    Public Function PopuniTroskoveR44() As DSTroskoviR44
        Dim ds As New DSTroskoviR44
        Popuni(ds.TroskoviR44, "SELECT Sifra, Naziv, CarinaPorez, TipTroska FROM dbo.TroskoviR44 ORDER BY Sifra")
        Return ds
    End Function

    Public Function PopuniPovlastice() As DSPovlastice
        Dim ds As New DSPovlastice
        Popuni(ds.Povlastice, "SELECT Sifra, Naziv FROM dbo.Povlastice ORDER BY Sifra")
        Return ds
    End Function

    Public Function PopuniPovlasticeEU() As DSPovlastice
        Dim ds As New DSPovlastice
        ' Returns the same DSPovlastice type as PopuniPovlastice, filled from PovlasticeEU, so a
        ' caller can tell the two apart only by which method it called.
        Popuni(ds.Povlastice, "SELECT Sifra, Naziv FROM dbo.PovlasticeEU ORDER BY Sifra")
        Return ds
    End Function

    Public Function PopuniPoreze() As DSPorezi
        Dim ds As New DSPorezi
        Popuni(ds.Porezi, "SELECT SifraPorez, Naziv, IznosPorez FROM dbo.Porezi ORDER BY SifraPorez")
        Return ds
    End Function

    Public Function PopuniAkcize() As DSAkcize
        Dim ds As New DSAkcize
        Popuni(ds.Akcize, "SELECT SifraAkciza, Naziv, AkcizaIznos, AkcizaJM, AkcizaProcenat FROM dbo.Akcize ORDER BY SifraAkciza")
        Return ds
    End Function

    Public Function PopuniPPDazbine() As DSPPDazbine
        Dim ds As New DSPPDazbine
        Popuni(ds.PPDazbine, "SELECT TarifnaOznaka, PPDazbina, PPJM FROM dbo.PPDazbine ORDER BY TarifnaOznaka")
        Return ds
    End Function

    Public Function PopuniSezonskeStope() As DSSezonskeStope
        Dim ds As New DSSezonskeStope
        Popuni(ds.SezonskeStope, "SELECT TarifnaOznaka, SezonskaStopa, SStpDatumOD, SStpDatumDO FROM dbo.SezonskeStope ORDER BY TarifnaOznaka")
        Return ds
    End Function

    Public Function PopuniPovlasticeStope() As DSPovlasticaStopa
        Dim ds As New DSPovlasticaStopa
        Popuni(ds.PovlasticaStopa, "SELECT TarifnaOznaka, Zemlja, Povlastica, Stopa FROM dbo.PovlasticaStopa ORDER BY TarifnaOznaka, Zemlja")
        Return ds
    End Function

    Public Function PopuniKvote() As DSKvote
        Dim ds As New DSKvote
        Popuni(ds.Kvote, "SELECT BrojKvote, TarifnaOznaka, Opis, DatumOD, DatumDO FROM dbo.Kvote ORDER BY BrojKvote")
        Return ds
    End Function

    Public Function PopuniCTPosebneOznake() As DSCTPosebneOznake
        Dim ds As New DSCTPosebneOznake
        Popuni(ds.CTPosebneOznake, "SELECT TarifnaOznaka, Oznaka, Opis FROM dbo.CTPosebneOznake ORDER BY TarifnaOznaka, Oznaka")
        Return ds
    End Function

    Public Function PopuniNaknadaRezerve() As DSNaknadaRezerve
        Dim ds As New DSNaknadaRezerve
        Popuni(ds.NaknadaRezerve, "SELECT TarifnaOznaka, Iznos, JM FROM dbo.NaknadaRezerve ORDER BY TarifnaOznaka")
        Return ds
    End Function

    Public Function PopuniNaknadaEE() As DSNaknadaEE
        Dim ds As New DSNaknadaEE
        Popuni(ds.NaknadaEE, "SELECT TarifnaOznaka, Iznos, JM FROM dbo.NaknadaEE ORDER BY TarifnaOznaka")
        Return ds
    End Function

    Public Function PopuniNaknadaEkoTaksa() As DSNaknadaEkoTaksa
        Dim ds As New DSNaknadaEkoTaksa
        Popuni(ds.NaknadaEkoTaksa, "SELECT TarifnaOznaka, Iznos, JM FROM dbo.NaknadaEkoTaksa ORDER BY TarifnaOznaka")
        Return ds
    End Function

    Public Function UcitajKodeksSifara() As DSKodeksSifara
        Dim ds As New DSKodeksSifara
        Popuni(ds.KodeksSifara, "SELECT Rubrika, Sifra, Naziv FROM dbo.KodeksSifara ORDER BY Rubrika, Sifra")
        Return ds
    End Function

    Public Function VratiDatumCarinskeTarife() As Date
        ' Goes through Datum, so an empty VerzijaSifarnika or a NULL date comes back as Nothing,
        ' which for a Date is 01/01/0001 00:00:00 rather than a null.
        Return Datum("SELECT TOP 1 DatumCarinskeTarife FROM dbo.VerzijaSifarnika")
    End Function

    Public Function VratiDatumSifarnika() As Date
        Return Datum("SELECT TOP 1 DatumSifarnika FROM dbo.VerzijaSifarnika")
    End Function

    ''' <summary>
    ''' The kind of job (PosaoVrstaID) whose sub-kind holds the procedure; 0 when none does.
    ''' </summary>
    Public Function VratiPosaoZaPostupak(PostupakID As Integer) As Integer
        ' The ORDER BY decides the answer when the procedure's ID occurs under several sub-kinds:
        ' for example, if procedure 4000 sits under sub-kinds belonging to kinds 2 and 1, the
        ' result is 1. When no row matches, or the column is NULL, the next line turns the result
        ' into 0.
        Dim Rezultat As Object = Vrednost("SELECT TOP 1 pv.PosaoVrstaID FROM dbo.PosaoPostupak pp " +
                                      "INNER JOIN dbo.PosaoPodvrsta pv ON pv.PodvrstaID = pp.PodvrstaID " +
                                      "WHERE pp.PostupakID = @PostupakID ORDER BY pv.PosaoVrstaID", _
         "@PostupakID", PostupakID)
        If Rezultat Is Nothing OrElse IsDBNull(Rezultat) Then Return 0
        Return CInt(Rezultat)
    End Function

    Public Function UcitajPPDazbine() As DSPPDazbinePregled
        Dim ds As New DSPPDazbinePregled
        ' LEFT JOIN keeps every duty row even when its tariff code is absent from CarinskaTarifa;
        ' such rows come back with a NULL Naimenovanje.
        Popuni(ds.PPDazbinePregled, "SELECT p.TarifnaOznaka, t.Naimenovanje, p.PPDazbina, p.PPJM FROM dbo.PPDazbine p " +
                                    "LEFT JOIN dbo.CarinskaTarifa t ON t.TarifnaOznaka = p.TarifnaOznaka ORDER BY p.TarifnaOznaka")
        Return ds
    End Function

    Public Function UcitajSezonskeStope() As DSSezonskeStopePregled
        Dim ds As New DSSezonskeStopePregled
        Popuni(ds.SezonskeStopePregled, "SELECT s.TarifnaOznaka, t.Naimenovanje, s.SezonskaStopa, s.SStpDatumOD, s.SStpDatumDO FROM dbo.SezonskeStope s " +
                                        "LEFT JOIN dbo.CarinskaTarifa t ON t.TarifnaOznaka = s.TarifnaOznaka ORDER BY s.TarifnaOznaka")
        Return ds
    End Function

    Public Function UcitajAkcize() As DSAkcizePregled
        Dim ds As New DSAkcizePregled
        ' Starts from the tariff and uses an INNER JOIN, so only tariff lines whose SifraAkciza
        ' matches an excise are listed; an excise used by three tariff lines appears three times,
        ' and one used by none does not appear.
        Popuni(ds.AkcizePregled, "SELECT t.TarifnaOznaka, t.Naimenovanje, a.SifraAkciza, a.AkcizaIznos, a.AkcizaJM, a.AkcizaProcenat FROM dbo.CarinskaTarifa t " +
                                 "INNER JOIN dbo.Akcize a ON a.SifraAkciza = t.SifraAkciza ORDER BY t.TarifnaOznaka")
        Return ds
    End Function

    Public Function UcitajOtrove() As DSOtrovi
        Dim ds As New DSOtrovi
        Popuni(ds.Otrovi, "SELECT Sifra, Naziv, TarifnaOznaka FROM dbo.Otrovi ORDER BY Sifra")
        Return ds
    End Function

    Public Function UcitajZemljeEU() As DSZemljeEU
        Dim ds As New DSZemljeEU
        Popuni(ds.ZemljeEU, "SELECT Sifra, Naziv FROM dbo.ZemljeEU ORDER BY Sifra")
        Return ds
    End Function

    Public Function UcitajZemljeEAEU() As DSZemljeEAEU
        Dim ds As New DSZemljeEAEU
        Popuni(ds.ZemljeEAEU, "SELECT Sifra, Naziv FROM dbo.ZemljeEAEU ORDER BY Sifra")
        Return ds
    End Function

    Public Function UcitajEUPovlastice(SifraPovlastice As String) As DSEUPovlastica
        Dim ds As New DSEUPovlastica
        ' Only rows whose code equals SifraPovlastice exactly are read; an unknown code gives an
        ' empty table, not an error.
        Popuni(ds.EUPovlastica, "SELECT SifraPovlastice, TarifnaOznaka, EUStopa, EUPovlasticaIznos FROM dbo.EUPovlastica " +
                                "WHERE SifraPovlastice = @SifraPovlastice ORDER BY TarifnaOznaka", "@SifraPovlastice", SifraPovlastice)
        Return ds
    End Function

    Public Function UcitajOrgJedinice() As DSOrgJed
        ' Org units are not read by this class; the call hands over to clsOrgJedData and returns
        ' its dataset unchanged.
        Return New clsOrgJedData().UcitajOrgJedinice()
    End Function

    ''' <summary>Runs a SELECT (with at most one parameter) into the given table.</summary>
    Private Sub Popuni(Tabela As DataTable, Upit As String, Optional Parametar As String = Nothing, Optional Vrednost As Object = Nothing)
        ' A new connection per call, closed by Using even when Fill throws, so callers never
        ' manage connections.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(Upit, cn)
            ' At most one parameter is bound; when Parametar is Nothing the query runs as written.
            If Parametar IsNot Nothing Then cmd.Parameters.AddWithValue(Parametar, Vrednost)
            Dim da As New SqlDataAdapter(cmd)
            ' Fill adds rows to the given table and creates its columns when it has none; every
            ' caller passes a newly created table, so it starts empty.
            da.Fill(Tabela)
        End Using
    End Sub

    Private Function Datum(Upit As String) As Date
        Dim Rezultat As Object = Vrednost(Upit)
        ' Return Nothing in a Date function gives Date.MinValue (01/01/0001), so callers detect a
        ' missing date by comparing with that value, not with a null.
        If Rezultat Is Nothing OrElse IsDBNull(Rezultat) Then Return Nothing
        Return CDate(Rezultat)
    End Function

End Class
