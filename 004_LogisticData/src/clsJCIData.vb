' Moves customs declarations between the clsDeklaracija object model and dbo.Deklaracija with its
' child tables DeklaracijaNaimenovanje, DeklaracijaObracun and NaimPrilozeneIsprave. It also
' covers the separate tables SpecifikacijaVozila and SpecifikacijaIsprava. SnimiDeklaraciju is the
' main path: in one transaction it picks or creates the number, checks Izmena for a saved
' declaration, and writes the header through ParametriZaglavlja. It then clears the old child rows
' and re-inserts every item through UpisiNaimenovanje, which also writes that item's duties and
' attached documents. Child rows link to their parent by BrojDeklaracije plus the item's
' RedniBroj, stored as NaimRbr or NaimRBr. Single-item inserts and deletes repeat the Izmena
' check, so a caller needs the Izmena returned by its last save.
Imports Logistic.General
Imports Logistic.Documents

''' <summary>
''' Data access for customs declarations (JCI): the header, its items with their duties and
''' attached documents, the document and vehicle specifications. A new declaration (empty
''' BrojDokumenta) is numbered here, and the number and the new Izmena are written back on the
''' object that was saved.
''' </summary>
Public Class clsJCIData

    ''' <summary>
    ''' Columns and placeholders run in the same order. EPDUpdate is always written as 0 and Datum2
    ''' as the server time, so neither takes a value from ParametriZaglavlja.
    ''' </summary>
    Private Const SqlInsertZaglavlje As String = "INSERT INTO dbo.Deklaracija (" &
        "BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, VrstaDokumentaID, Datum, " &
        "Pozicija, Opis, Postupak, SpecifikacijaVozila, SpisakPosiljke, Napomena, RUB1P1, RUB1P2, " &
        "RUB1P3, RUB1P4, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB3P1, " &
        "RUB3P2, RUB4P1, RUB5P1, RUB6P1, RUB7P1, RUB7P2, RUB8P1, RUB8P2, " &
        "RUB8P3, RUB8P4, RUB8P5, RUB9P1, RUB9P2, RUB9P3, RUB10P1, RUB10P2, " &
        "RUB11P1, RUB12P1, RUB13P1, RUB14P1, RUB14P2, RUB14P3, RUB14P4, RUB14P5, " &
        "RUB14PP, RUB15P1, RUB15P2, RUB15P3, RUB16P1, RUB16P2, RUB17P1, RUB17P2, " &
        "RUB17P3, RUB18P1, RUB18P2, RUB18P3, RUB19P1, RUB20P1, RUB20P2, RUB20P3, " &
        "RUB21P1, RUB21P2, RUB21P3, RUB22P1, RUB22P2, RUB23P1, RUB24P1, RUB24P2, " &
        "RUB25P1, RUB26P1, RUB27P1, RUB28P1, RUB28P2, RUB29P1, RUB30P1, RUB48P1, " &
        "RUB48P2, RUB48P3, RUB48P4, RUB48P5, RUB49P1, RUB49P2, RUB49P3, RUB49P4, " &
        "RUB50P1, RUB50P2, RUB50P3, RUB50P4, RUB50P5, RUB51P1, RUB51P2, RUB51P3, " &
        "RUB51P4, RUB51P5, RUB51P6, RUB52P1, RUB52P2, RUB52P3, RUB52P4, RUB53P1, " &
        "RUB54P1, RUB54P2, RUB54P3, RUB54P4, RUB54P5, RUB54P6, RUBAP1, RUBAP2, " &
        "RUBAP3, RUBCP1, RUBCP2, RUBCP3, RUBDJP1, RUBDJP2, RUBDJP3, RUBDJP4, " &
        "RUBDJP5, RUBBP1, PosaoVrstaID, RUB50P6, KCDatum, KCStatus, NAPBrojKontrolnik, EPDUpdate, Datum2" &
        ") VALUES (" &
        "@BrojDokumenta, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, @TipDokumenta, @EPDStatus, @VrstaDokumentaID, @Datum, " &
        "@Pozicija, @Opis, @Postupak, @SpecifikacijaVozila, @SpisakPosiljke, @Napomena, @RUB1P1, @RUB1P2, " &
        "@RUB1P3, @RUB1P4, @RUB2P1, @RUB2P2, @RUB2P3, @RUB2P4, @RUB2P5, @RUB3P1, " &
        "@RUB3P2, @RUB4P1, @RUB5P1, @RUB6P1, @RUB7P1, @RUB7P2, @RUB8P1, @RUB8P2, " &
        "@RUB8P3, @RUB8P4, @RUB8P5, @RUB9P1, @RUB9P2, @RUB9P3, @RUB10P1, @RUB10P2, " &
        "@RUB11P1, @RUB12P1, @RUB13P1, @RUB14P1, @RUB14P2, @RUB14P3, @RUB14P4, @RUB14P5, " &
        "@RUB14PP, @RUB15P1, @RUB15P2, @RUB15P3, @RUB16P1, @RUB16P2, @RUB17P1, @RUB17P2, " &
        "@RUB17P3, @RUB18P1, @RUB18P2, @RUB18P3, @RUB19P1, @RUB20P1, @RUB20P2, @RUB20P3, " &
        "@RUB21P1, @RUB21P2, @RUB21P3, @RUB22P1, @RUB22P2, @RUB23P1, @RUB24P1, @RUB24P2, " &
        "@RUB25P1, @RUB26P1, @RUB27P1, @RUB28P1, @RUB28P2, @RUB29P1, @RUB30P1, @RUB48P1, " &
        "@RUB48P2, @RUB48P3, @RUB48P4, @RUB48P5, @RUB49P1, @RUB49P2, @RUB49P3, @RUB49P4, " &
        "@RUB50P1, @RUB50P2, @RUB50P3, @RUB50P4, @RUB50P5, @RUB51P1, @RUB51P2, @RUB51P3, " &
        "@RUB51P4, @RUB51P5, @RUB51P6, @RUB52P1, @RUB52P2, @RUB52P3, @RUB52P4, @RUB53P1, " &
        "@RUB54P1, @RUB54P2, @RUB54P3, @RUB54P4, @RUB54P5, @RUB54P6, @RUBAP1, @RUBAP2, " &
        "@RUBAP3, @RUBCP1, @RUBCP2, @RUBCP3, @RUBDJP1, @RUBDJP2, @RUBDJP3, @RUBDJP4, " &
        "@RUBDJP5, @RUBBP1, @PosaoVrstaID, @RUB50P6, @KCDatum, @KCStatus, @NAPBrojKontrolnik, 0, GETDATE()" &
        ")"
    ''' <summary>
    ''' BrojDokumenta appears only in the WHERE clause, so an update never renumbers a declaration.
    ''' EPDUpdate is left as it is, and Datum2 is set to the server time on every update.
    ''' </summary>
    Private Const SqlUpdateZaglavlje As String = "UPDATE dbo.Deklaracija SET " &
        "BrojOriginalDokumenta = @BrojOriginalDokumenta, OrgJedID = @OrgJedID, KorisnikID = @KorisnikID, TipDokumenta = @TipDokumenta, EPDStatus = @EPDStatus, " &
        "VrstaDokumentaID = @VrstaDokumentaID, Datum = @Datum, Pozicija = @Pozicija, Opis = @Opis, Postupak = @Postupak, " &
        "SpecifikacijaVozila = @SpecifikacijaVozila, SpisakPosiljke = @SpisakPosiljke, Napomena = @Napomena, RUB1P1 = @RUB1P1, RUB1P2 = @RUB1P2, " &
        "RUB1P3 = @RUB1P3, RUB1P4 = @RUB1P4, RUB2P1 = @RUB2P1, RUB2P2 = @RUB2P2, RUB2P3 = @RUB2P3, " &
        "RUB2P4 = @RUB2P4, RUB2P5 = @RUB2P5, RUB3P1 = @RUB3P1, RUB3P2 = @RUB3P2, RUB4P1 = @RUB4P1, " &
        "RUB5P1 = @RUB5P1, RUB6P1 = @RUB6P1, RUB7P1 = @RUB7P1, RUB7P2 = @RUB7P2, RUB8P1 = @RUB8P1, " &
        "RUB8P2 = @RUB8P2, RUB8P3 = @RUB8P3, RUB8P4 = @RUB8P4, RUB8P5 = @RUB8P5, RUB9P1 = @RUB9P1, " &
        "RUB9P2 = @RUB9P2, RUB9P3 = @RUB9P3, RUB10P1 = @RUB10P1, RUB10P2 = @RUB10P2, RUB11P1 = @RUB11P1, " &
        "RUB12P1 = @RUB12P1, RUB13P1 = @RUB13P1, RUB14P1 = @RUB14P1, RUB14P2 = @RUB14P2, RUB14P3 = @RUB14P3, " &
        "RUB14P4 = @RUB14P4, RUB14P5 = @RUB14P5, RUB14PP = @RUB14PP, RUB15P1 = @RUB15P1, RUB15P2 = @RUB15P2, " &
        "RUB15P3 = @RUB15P3, RUB16P1 = @RUB16P1, RUB16P2 = @RUB16P2, RUB17P1 = @RUB17P1, RUB17P2 = @RUB17P2, " &
        "RUB17P3 = @RUB17P3, RUB18P1 = @RUB18P1, RUB18P2 = @RUB18P2, RUB18P3 = @RUB18P3, RUB19P1 = @RUB19P1, " &
        "RUB20P1 = @RUB20P1, RUB20P2 = @RUB20P2, RUB20P3 = @RUB20P3, RUB21P1 = @RUB21P1, RUB21P2 = @RUB21P2, " &
        "RUB21P3 = @RUB21P3, RUB22P1 = @RUB22P1, RUB22P2 = @RUB22P2, RUB23P1 = @RUB23P1, RUB24P1 = @RUB24P1, " &
        "RUB24P2 = @RUB24P2, RUB25P1 = @RUB25P1, RUB26P1 = @RUB26P1, RUB27P1 = @RUB27P1, RUB28P1 = @RUB28P1, " &
        "RUB28P2 = @RUB28P2, RUB29P1 = @RUB29P1, RUB30P1 = @RUB30P1, RUB48P1 = @RUB48P1, RUB48P2 = @RUB48P2, " &
        "RUB48P3 = @RUB48P3, RUB48P4 = @RUB48P4, RUB48P5 = @RUB48P5, RUB49P1 = @RUB49P1, RUB49P2 = @RUB49P2, " &
        "RUB49P3 = @RUB49P3, RUB49P4 = @RUB49P4, RUB50P1 = @RUB50P1, RUB50P2 = @RUB50P2, RUB50P3 = @RUB50P3, " &
        "RUB50P4 = @RUB50P4, RUB50P5 = @RUB50P5, RUB51P1 = @RUB51P1, RUB51P2 = @RUB51P2, RUB51P3 = @RUB51P3, " &
        "RUB51P4 = @RUB51P4, RUB51P5 = @RUB51P5, RUB51P6 = @RUB51P6, RUB52P1 = @RUB52P1, RUB52P2 = @RUB52P2, " &
        "RUB52P3 = @RUB52P3, RUB52P4 = @RUB52P4, RUB53P1 = @RUB53P1, RUB54P1 = @RUB54P1, RUB54P2 = @RUB54P2, " &
        "RUB54P3 = @RUB54P3, RUB54P4 = @RUB54P4, RUB54P5 = @RUB54P5, RUB54P6 = @RUB54P6, RUBAP1 = @RUBAP1, " &
        "RUBAP2 = @RUBAP2, RUBAP3 = @RUBAP3, RUBCP1 = @RUBCP1, RUBCP2 = @RUBCP2, RUBCP3 = @RUBCP3, " &
        "RUBDJP1 = @RUBDJP1, RUBDJP2 = @RUBDJP2, RUBDJP3 = @RUBDJP3, RUBDJP4 = @RUBDJP4, RUBDJP5 = @RUBDJP5, " &
        "RUBBP1 = @RUBBP1, PosaoVrstaID = @PosaoVrstaID, RUB50P6 = @RUB50P6, KCDatum = @KCDatum, KCStatus = @KCStatus, " &
        "NAPBrojKontrolnik = @NAPBrojKontrolnik, Datum2 = GETDATE()" &
        " WHERE BrojDokumenta = @BrojDokumenta"
    Private Const SqlInsertNaimenovanje As String = "INSERT INTO dbo.DeklaracijaNaimenovanje (" &
        "BrojDeklaracije, RedniBroj, SpecifikacijaIsprava, SpecifikacijaR44, StopaCarine, StopaPoreza, RUB31P1, RUB31P2, " &
        "RUB31P3, RUB31P4, RUB33P1, RUB33P2, RUB33P3, RUB33P4I, RUB33P4II, RUB33P5I, " &
        "RUB33P5II, RUB34P1, RUB35P1, RUB36P1, RUB37P1I, RUB37P1II, RUB37P2, RUB38P1, " &
        "RUB39P1, RUB39P2, RUB40P1, RUB40P2, RUB40P3, RUB40P4, RUB40P5, RUB41P1, " &
        "RUB42P1, RUB43P1, RUB44P1, RUB45P1, RUB46P1, RUB47P1, SifraAkciza, MRN, " &
        "SpecEUR" &
        ") VALUES (" &
        "@BrojDeklaracije, @RedniBroj, @SpecifikacijaIsprava, @SpecifikacijaR44, @StopaCarine, @StopaPoreza, @RUB31P1, @RUB31P2, " &
        "@RUB31P3, @RUB31P4, @RUB33P1, @RUB33P2, @RUB33P3, @RUB33P4I, @RUB33P4II, @RUB33P5I, " &
        "@RUB33P5II, @RUB34P1, @RUB35P1, @RUB36P1, @RUB37P1I, @RUB37P1II, @RUB37P2, @RUB38P1, " &
        "@RUB39P1, @RUB39P2, @RUB40P1, @RUB40P2, @RUB40P3, @RUB40P4, @RUB40P5, @RUB41P1, " &
        "@RUB42P1, @RUB43P1, @RUB44P1, @RUB45P1, @RUB46P1, @RUB47P1, @SifraAkciza, @MRN, " &
        "@SpecEUR" &
        ")"
    ''' <summary>
    ''' Each duty row points to its item through BrojDeklaracije and NaimRbr, which holds the item's
    ''' RedniBroj. Its own RedniBroj counts duties within that item.
    ''' </summary>
    Private Const SqlInsertObracun As String = "INSERT INTO dbo.DeklaracijaObracun (" &
        "BrojDeklaracije, NaimRbr, RedniBroj, Vrsta, Osnovica, Stopa, Iznos, NacinPlacanja" &
        ") VALUES (" &
        "@BrojDeklaracije, @NaimRbr, @RedniBroj, @Vrsta, @Osnovica, @Stopa, @Iznos, @NacinPlacanja" &
        ")"
    ''' <summary>
    ''' Here the item link column is spelled NaimRBr, and the deletes and reads in this class use
    ''' that same spelling.
    ''' </summary>
    Private Const SqlInsertIsprava As String = "INSERT INTO dbo.NaimPrilozeneIsprave (" &
        "BrojDeklaracije, NaimRBr, RedniBroj, Sifra, Zbirni, OriginalDok, Iznos, CI, " &
        "VrstaIsprave, BrojDok, Godina, Proizvod, Datum, PIB, Valuta" &
        ") VALUES (" &
        "@BrojDeklaracije, @NaimRBr, @RedniBroj, @Sifra, @Zbirni, @OriginalDok, @Iznos, @CI, " &
        "@VrstaIsprave, @BrojDok, @Godina, @Proizvod, @Datum, @PIB, @Valuta" &
        ")"

#Region "Deklaracija"

    ''' <summary>
    ''' The ordinal number of the next new declaration: the declarations saved so far plus one.
    ''' </summary>
    Public Function VratiBrojDeklaracija() As Integer
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' No transaction is passed, so this only reports the count at this moment.
            ' SnimiDeklaraciju takes its own number through NoviRedniBroj inside its transaction.
            Return VratiBroj(cn, Nothing, "Deklaracija")
        End Using
    End Function

    ''' <summary>
    ''' Saves the header with all items, their duties and attached documents in one transaction.
    ''' A known declaration is checked against its Izmena, updated, and its items written anew.
    ''' </summary>
    Public Sub SnimiDeklaraciju(ByVal Deklaracija As clsDeklaracija)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Every write below runs in tr. An exception before Commit leaves the Using block, and
            ' disposing the uncommitted transaction rolls it back, so no partial header or items
            ' stay behind.
            Using tr As SqlTransaction = cn.BeginTransaction()
                Dim Broj As String = Deklaracija.BrojDokumenta
                ' Postojeca is fixed from the incoming number before any new one is assigned. For
                ' example, "" takes the insert path with a fresh number, while "123" takes the
                ' update path.
                Dim Postojeca As Boolean = Broj <> ""
                ' The new number is drawn on the same connection and transaction as the inserts
                ' that use it.
                If Broj = "" Then Broj = NoviRedniBroj(cn, tr, "Deklaracija")

                Dim cmd As SqlCommand
                If Postojeca Then
                    ' The check runs before the UPDATE and inside the same transaction, so a
                    ' failure there leaves the saved declaration untouched.
                    ProveriIzmenuDeklaracije(cn, tr, "Deklaracija", Broj, Deklaracija.Izmena)
                    cmd = New SqlCommand(SqlUpdateZaglavlje, cn, tr)
                Else
                    cmd = New SqlCommand(SqlInsertZaglavlje, cn, tr)
                End If
                ' Both statements share the same placeholders. The INSERT stores @BrojDokumenta as
                ' the value, while the UPDATE uses it only to find the row.
                ParametriZaglavlja(cmd, Broj, Deklaracija)
                cmd.ExecuteNonQuery()

                If Postojeca Then
                    ' Duties and attached documents are removed before the items they reference.
                    ' Every item is then written again, so the saved set matches Naimenovanja
                    ' exactly, with no diffing of old against new.
                    For Each Tabela As String In New String() {"DeklaracijaObracun", "NaimPrilozeneIsprave", "DeklaracijaNaimenovanje"}
                        cmd = New SqlCommand("DELETE FROM dbo." & Tabela & " WHERE BrojDeklaracije = @BrojDeklaracije", cn, tr)
                        cmd.Parameters.AddWithValue("@BrojDeklaracije", Broj)
                        cmd.ExecuteNonQuery()
                    Next
                End If
                ' An empty Naimenovanja leaves the declaration with a header and no items. Each
                ' item's RedniBroj is written as given, so two items with the same RedniBroj would
                ' share one set of NaimRbr links.
                For Each Naim As clsNaimenovanje In Deklaracija.Naimenovanja
                    UpisiNaimenovanje(cn, tr, Broj, Naim)
                Next

                ' Read after all writes but before Commit, so the value reflects this save's own
                ' changes.
                Dim Izmena As Byte() = IzmenaDokumenta(cn, tr, "Deklaracija", Broj)
                tr.Commit()

                ' The object is touched only after Commit. If anything throws earlier, a new
                ' declaration keeps BrojDokumenta "", and the next save takes the insert path
                ' again with a fresh number.
                Deklaracija.BrojDokumenta = Broj
                Deklaracija.Izmena = Izmena
                ' Items and their documents get the number because InsertNaimenovanje and
                ' ObrisiNaimenovanje address the declaration through Naim.BrojDeklaracije.
                For Each Naim As clsNaimenovanje In Deklaracija.Naimenovanja
                    Naim.BrojDeklaracije = Broj
                    For Each Isprava As clsPrilozeneIsprave In Naim.PrilozeneIsprave
                        Isprava.BrojDeklaracije = Broj
                    Next
                Next
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The declaration with its items, duties and attached documents, each table holding only the
    ''' rows of this declaration.
    ''' </summary>
    Public Function OtvoriJCI(ByVal BrojDokumenta As String) As DSDeklaracija
        Dim ds As New DSDeklaracija
        ' All four reads filter on the same number. Duties and documents are ordered by item
        ' first, then by their own RedniBroj, so the rows for each item arrive together.
        Napuni(ds.Deklaracija, "SELECT * FROM dbo.Deklaracija WHERE BrojDokumenta = @Broj", "@Broj", BrojDokumenta)
        Napuni(ds.DeklaracijaNaimenovanje, "SELECT * FROM dbo.DeklaracijaNaimenovanje WHERE BrojDeklaracije = @Broj ORDER BY RedniBroj", "@Broj", BrojDokumenta)
        Napuni(ds.DeklaracijaObracun, "SELECT * FROM dbo.DeklaracijaObracun WHERE BrojDeklaracije = @Broj ORDER BY NaimRbr, RedniBroj", "@Broj", BrojDokumenta)
        Napuni(ds.NaimPrilozeneIsprave, "SELECT * FROM dbo.NaimPrilozeneIsprave WHERE BrojDeklaracije = @Broj ORDER BY NaimRBr, RedniBroj", "@Broj", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>True when a declaration with this number is saved.</summary>
    Public Function ProveriDeklaraciju(ByVal BrojDokumenta As String) As Boolean
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Runs on its own short-lived connection without a transaction, so the answer holds
            ' only for the moment of the query.
            Return Postoji(cn, Nothing, "Deklaracija", BrojDokumenta)
        End Using
    End Function

    ''' <summary>The declaration's EPDStatus; 0 when there is no such declaration.</summary>
    Public Function DajEPDStatusDeklaracije(ByVal BrojDokumenta As String) As Integer
        ' ISNULL turns a stored NULL into 0, and a missing declaration yields no row at all. Both
        ' cases therefore end up as 0.
        Dim Rezultat As Object = Vrednost("SELECT ISNULL(EPDStatus, 0) FROM dbo.Deklaracija WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        ' Both Nothing and DBNull are mapped to 0 here, so the CInt below only ever sees a real
        ' value.
        If Rezultat Is Nothing OrElse Rezultat Is DBNull.Value Then Return 0
        Return CInt(Rezultat)
    End Function

    ''' <summary>
    ''' Runs the same header query as OtvoriJCI but skips the item, duty and document tables. The
    ''' table returned belongs to a fresh data set.
    ''' </summary>
    Public Function UsitajDeklaracijuZaglavlje(ByVal brojDeklaracije As String) As DSDeklaracija.DeklaracijaDataTable
        Dim ds As New DSDeklaracija
        Napuni(ds.Deklaracija, "SELECT * FROM dbo.Deklaracija WHERE BrojDokumenta = @Broj", "@Broj", brojDeklaracije)
        Return ds.Deklaracija
    End Function

    ''' <summary>The headers of the given declarations, one parameter per number.</summary>
    Public Function UsitajListuDeklaracijaZaglavlje(ByVal brojeviDeklaracija As String()) As DSDeklaracija.DeklaracijaDataTable
        Dim ds As New DSDeklaracija
        ' Nothing or an empty array returns an empty table without opening a connection. This also
        ' avoids building "IN ()", which is not valid SQL.
        If brojeviDeklaracija Is Nothing OrElse brojeviDeklaracija.Length = 0 Then Return ds.Deklaracija
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim Nazivi As New List(Of String)
            ' One placeholder per number. For {"A","B","C"} the text becomes IN (@Broj0, @Broj1,
            ' @Broj2), and SQL Server's limit of 2100 parameters per command bounds the array
            ' length.
            For i As Integer = 0 To brojeviDeklaracija.Length - 1
                Nazivi.Add("@Broj" & i)
            Next
            ' Only the generated placeholder names go into the SQL text. The numbers themselves
            ' travel as parameter values.
            Dim cmd As New SqlCommand("SELECT * FROM dbo.Deklaracija WHERE BrojDokumenta IN (" & String.Join(", ", Nazivi) & ") ORDER BY BrojDokumenta", cn)
            For i As Integer = 0 To brojeviDeklaracija.Length - 1
                ' Duplicate numbers each get their own parameter, but IN matches a row once, so
                ' each header still comes back once.
                cmd.Parameters.AddWithValue(Nazivi(i), brojeviDeklaracija(i))
            Next
            Dim da As New SqlDataAdapter(cmd)
            ' The connection is already open, so Fill leaves it open, and the Using block closes
            ' it.
            da.Fill(ds.Deklaracija)
        End Using
        Return ds.Deklaracija
    End Function

    ''' <summary>Writes the NAP controller number and returns the declaration's new Izmena.</summary>
    Public Function SnimiBrojKontrolnikZaJCI(ByVal BrojDeklaracije As String, ByVal brojKontrolnik As String) As Byte()
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Only this one column changes. The header's other columns, Datum2 included, stay as
            ' they were.
            Dim cmd As New SqlCommand("UPDATE dbo.Deklaracija SET NAPBrojKontrolnik = @NAPBrojKontrolnik WHERE BrojDokumenta = @BrojDokumenta", cn)
            Parametar(cmd, "@NAPBrojKontrolnik", brojKontrolnik)
            cmd.Parameters.AddWithValue("@BrojDokumenta", BrojDeklaracije)
            cmd.ExecuteNonQuery()
            ' Read after the UPDATE, so it reflects this write. A caller's older Izmena no longer
            ' describes the row and is replaced by this value for later InsertNaimenovanje or
            ' ObrisiNaimenovanje calls.
            Return IzmenaDokumenta(cn, Nothing, "Deklaracija", BrojDeklaracije)
        End Using
    End Function

#End Region

#Region "Naimenovanja"

    ''' <summary>
    ''' Adds one item with its duties and attached documents to a saved declaration whose Izmena
    ''' matches the one handed in.
    ''' </summary>
    Public Sub InsertNaimenovanje(ByVal Naim As clsNaimenovanje, ByVal Izmena As Byte())
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                ' The check and the insert share one transaction, so an item is added only if the
                ' check passes. Nothing is written when it fails.
                ProveriIzmenuDeklaracije(cn, tr, "Deklaracija", Naim.BrojDeklaracije, Izmena)
                ' Naim.BrojDeklaracije is used as the number, so the item must already carry the
                ' number of a saved declaration, as SnimiDeklaraciju sets it after commit.
                UpisiNaimenovanje(cn, tr, Naim.BrojDeklaracije, Naim)
                tr.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Deletes one item with its duties and attached documents from a saved declaration whose
    ''' Izmena matches the one handed in.
    ''' </summary>
    Public Sub ObrisiNaimenovanje(ByVal Naim As clsNaimenovanje, ByVal Izmena As Byte())
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                ProveriIzmenuDeklaracije(cn, tr, "Deklaracija", Naim.BrojDeklaracije, Izmena)
                ' Duties and documents of the item go before the item itself. Rows in
                ' dbo.SpecifikacijaIsprava for the item are not among these;
                ' ObrisiSpecifikacijuIspravaZaNaimenovanje removes them.
                Dim Brisanja As String() = {
                    "DELETE FROM dbo.DeklaracijaObracun WHERE BrojDeklaracije = @BrojDeklaracije AND NaimRbr = @RedniBroj",
                    "DELETE FROM dbo.NaimPrilozeneIsprave WHERE BrojDeklaracije = @BrojDeklaracije AND NaimRBr = @RedniBroj",
                    "DELETE FROM dbo.DeklaracijaNaimenovanje WHERE BrojDeklaracije = @BrojDeklaracije AND RedniBroj = @RedniBroj"}
                For Each Sql As String In Brisanja
                    ' A fresh command per statement binds the same two values. The other items
                    ' keep their RedniBroj, so deleting item 2 of 1, 2, 3 leaves 1 and 3 with no
                    ' renumbering.
                    Dim cmd As New SqlCommand(Sql, cn, tr)
                    cmd.Parameters.AddWithValue("@BrojDeklaracije", Naim.BrojDeklaracije)
                    cmd.Parameters.AddWithValue("@RedniBroj", Naim.RedniBroj)
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>Deletes one attached document of one item.</summary>
    Public Sub ObrisiIspravu(ByVal RedniBroj As Integer, ByVal BrojDeklaracije As String, ByVal BrojNaimenovanja As Integer)
        ' The arguments arrive as document, declaration, item, but they bind by name, so @NaimRBr
        ' gets BrojNaimenovanja. No transaction or Izmena check is involved.
        Izvrsi("DELETE FROM dbo.NaimPrilozeneIsprave WHERE BrojDeklaracije = @BrojDeklaracije AND NaimRBr = @NaimRBr AND RedniBroj = @RedniBroj", _
               "@BrojDeklaracije", BrojDeklaracije, "@NaimRBr", BrojNaimenovanja, "@RedniBroj", RedniBroj)
    End Sub

#End Region

#Region "Specifikacija vozila"

    Public Function UcitajSpecifikacijuVozila(ByVal BrojDeklaracije As String) As DSSpecifikacijaVozila
        Dim ds As New DSSpecifikacijaVozila
        ' Rows come back in RedniBroj order for this declaration only.
        Napuni(ds.SpecifikacijaVozila, "SELECT * FROM dbo.SpecifikacijaVozila WHERE BrojDeklaracije = @Broj ORDER BY RedniBroj", "@Broj", BrojDeklaracije)
        Return ds
    End Function

    ''' <summary>
    ''' Writes every row of the data set under this declaration: a row whose RedniBroj is saved is
    ''' updated, any other is inserted. Rows deleted in the data set are skipped.
    ''' </summary>
    Public Sub SnimiSpecifikacijuVozila(ByVal BrojDeklaracije As String, ByVal objDS As DSSpecifikacijaVozila)
        ' All writing goes through SnimiVozila, which is given the table name and this
        ' declaration's number. No Izmena check is made here.
        SnimiVozila("SpecifikacijaVozila", BrojDeklaracije, objDS)
    End Sub

    Public Sub ObrisiStavkuSpecifikacijeVozila(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer)
        ' Removes one row by declaration and RedniBroj without renumbering the rest or checking
        ' Izmena.
        Izvrsi("DELETE FROM dbo.SpecifikacijaVozila WHERE BrojDeklaracije = @BrojDeklaracije AND RedniBroj = @RedniBroj", _
               "@BrojDeklaracije", BrojDeklaracije, "@RedniBroj", RedniBroj)
    End Sub

    Public Sub ObrisiSpecifikacijuVozila(ByVal BrojDeklaracije As String)
        ' Removes every vehicle row of the declaration. A number with no rows deletes nothing and
        ' raises no error.
        Izvrsi("DELETE FROM dbo.SpecifikacijaVozila WHERE BrojDeklaracije = @BrojDeklaracije", "@BrojDeklaracije", BrojDeklaracije)
    End Sub

#End Region

#Region "Specifikacija isprava"

    Public Function UcitajSpecifikacijuIsprava(ByVal BrojDeklaracije As String, ByVal BrojNaimenovanja As Integer) As DSSpecifikacijaIsprava
        Dim ds As New DSSpecifikacijaIsprava
        ' Scoped to one item through RBNaimenovanje, which holds the item's RedniBroj.
        Napuni(ds.SpecifikacijaIsprava, "SELECT * FROM dbo.SpecifikacijaIsprava WHERE BrojDeklaracije = @BrojDeklaracije AND RBNaimenovanje = @RBNaimenovanje ORDER BY RedniBroj", _
               "@BrojDeklaracije", BrojDeklaracije, "@RBNaimenovanje", BrojNaimenovanja)
        Return ds
    End Function

    ''' <summary>
    ''' Writes every row of the data set, each under its own declaration and item: a saved row is
    ''' updated, any other is inserted. Rows deleted in the data set are skipped.
    ''' </summary>
    Public Sub SnimiSpecifikacijuIsprava(ByVal objDS As DSSpecifikacijaIsprava)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' One transaction covers every row, so a failure on any row undoes the rows written
            ' before it.
            Using tr As SqlTransaction = cn.BeginTransaction()
                For Each Red As DSSpecifikacijaIsprava.SpecifikacijaIspravaRow In objDS.SpecifikacijaIsprava
                    ' Fields of a deleted row cannot be read, so such rows are skipped here. Their
                    ' database rows stay until ObrisiSpecifikacijuIsprava removes them.
                    If Red.RowState = DataRowState.Deleted Then Continue For
                    ' Existence is checked by the three-part key in the same transaction as the
                    ' write that follows.
                    Dim cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.SpecifikacijaIsprava WHERE BrojDeklaracije = @BrojDeklaracije AND RBNaimenovanje = @RBNaimenovanje AND RedniBroj = @RedniBroj", cn, tr)
                    cmd.Parameters.AddWithValue("@BrojDeklaracije", Red.BrojDeklaracije)
                    cmd.Parameters.AddWithValue("@RBNaimenovanje", Red.RBNaimenovanje)
                    cmd.Parameters.AddWithValue("@RedniBroj", Red.RedniBroj)
                    ' For example, if the row keyed (declaration X, item 2, row 1) exists, the
                    ' count is 1 and it is updated; a count of 0 inserts it.
                    If CInt(cmd.ExecuteScalar()) > 0 Then
                        cmd = New SqlCommand("UPDATE dbo.SpecifikacijaIsprava SET CarinskaIspostava = @CarinskaIspostava, VrstaIsprave = @VrstaIsprave, " &
                                             "BrojIsprave = @BrojIsprave, Godina = @Godina, Naimenovanje = @Naimenovanje, BrutoMasa = @BrutoMasa, " &
                                             "BrojKoleta = @BrojKoleta, MRN = @MRN " &
                                             "WHERE BrojDeklaracije = @BrojDeklaracije AND RBNaimenovanje = @RBNaimenovanje AND RedniBroj = @RedniBroj", cn, tr)
                    Else
                        cmd = New SqlCommand("INSERT INTO dbo.SpecifikacijaIsprava (BrojDeklaracije, RBNaimenovanje, RedniBroj, CarinskaIspostava, VrstaIsprave, " &
                                             "BrojIsprave, Godina, Naimenovanje, BrutoMasa, BrojKoleta, MRN) VALUES (@BrojDeklaracije, @RBNaimenovanje, @RedniBroj, " &
                                             "@CarinskaIspostava, @VrstaIsprave, @BrojIsprave, @Godina, @Naimenovanje, @BrutoMasa, @BrojKoleta, @MRN)", cn, tr)
                    End If
                    ' The UPDATE and the INSERT use the same eleven placeholders, so one loop
                    ' binds both. The key columns appear in the UPDATE only in WHERE, so a row's
                    ' key is never changed.
                    For Each Kolona As String In New String() {"BrojDeklaracije", "RBNaimenovanje", "RedniBroj", "CarinskaIspostava", "VrstaIsprave",
                                                               "BrojIsprave", "Godina", "Naimenovanje", "BrutoMasa", "BrojKoleta", "MRN"}
                        ' Red(Kolona) reads by column name, so each name in the array must match a
                        ' column of the data set table.
                        Parametar(cmd, "@" & Kolona, Red(Kolona))
                    Next
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            End Using
        End Using
    End Sub

    Public Sub ObrisiSpecifikacijuIsprava(ByVal BrojDeklaracije As String, ByVal RBNaimenovanje As Integer, ByVal RedniBroj As Integer)
        Izvrsi("DELETE FROM dbo.SpecifikacijaIsprava WHERE BrojDeklaracije = @BrojDeklaracije AND RBNaimenovanje = @RBNaimenovanje AND RedniBroj = @RedniBroj", _
               "@BrojDeklaracije", BrojDeklaracije, "@RBNaimenovanje", RBNaimenovanje, "@RedniBroj", RedniBroj)
    End Sub

    Public Sub ObrisiSpecifikacijuIspravaZaNaimenovanje(ByVal BrojDeklaracije As String, ByVal RBNaimenovanje As Integer)
        Izvrsi("DELETE FROM dbo.SpecifikacijaIsprava WHERE BrojDeklaracije = @BrojDeklaracije AND RBNaimenovanje = @RBNaimenovanje", _
               "@BrojDeklaracije", BrojDeklaracije, "@RBNaimenovanje", RBNaimenovanje)
    End Sub

#End Region

#Region "Pomocne"

    ''' <summary>
    ''' Shared by SnimiDeklaraciju and InsertNaimenovanje and runs on the caller's connection and
    ''' transaction without committing. Broj is passed in because a new declaration's items have no
    ''' number yet.
    ''' </summary>
    Private Shared Sub UpisiNaimenovanje(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Broj As String, ByVal Naim As clsNaimenovanje)
        Dim cmd As New SqlCommand(SqlInsertNaimenovanje, cn, tr)
        Parametar(cmd, "@BrojDeklaracije", Broj)
        Parametar(cmd, "@RedniBroj", Naim.RedniBroj)
        ' The Boolean flags are stored as 1 or 0.
        Parametar(cmd, "@SpecifikacijaIsprava", IIf(Naim.SpecifikacijaIsprava, 1, 0))
        Parametar(cmd, "@SpecifikacijaR44", IIf(Naim.SpecifikacijaR44, 1, 0))
        Parametar(cmd, "@StopaCarine", Naim.StopaCarine)
        Parametar(cmd, "@StopaPoreza", Naim.StopaPoreza)
        Parametar(cmd, "@RUB31P1", Naim.RUB31P1)
        Parametar(cmd, "@RUB31P2", Naim.RUB31P2)
        Parametar(cmd, "@RUB31P3", Naim.RUB31P3)
        Parametar(cmd, "@RUB31P4", Naim.RUB31P4)
        Parametar(cmd, "@RUB33P1", Naim.RUB33P1)
        Parametar(cmd, "@RUB33P2", Naim.RUB33P2)
        Parametar(cmd, "@RUB33P3", Naim.RUB33P3)
        Parametar(cmd, "@RUB33P4I", Naim.RUB33P4I)
        Parametar(cmd, "@RUB33P4II", Naim.RUB33P4II)
        Parametar(cmd, "@RUB33P5I", Naim.RUB33P5I)
        Parametar(cmd, "@RUB33P5II", Naim.RUB33P5II)
        Parametar(cmd, "@RUB34P1", Naim.RUB34P1)
        Parametar(cmd, "@RUB35P1", Naim.RUB35P1)
        Parametar(cmd, "@RUB36P1", Naim.RUB36P1)
        Parametar(cmd, "@RUB37P1I", Naim.RUB37P1I)
        Parametar(cmd, "@RUB37P1II", Naim.RUB37P1II)
        Parametar(cmd, "@RUB37P2", Naim.RUB37P2)
        Parametar(cmd, "@RUB38P1", Naim.RUB38P1)
        Parametar(cmd, "@RUB39P1", Naim.RUB39P1)
        Parametar(cmd, "@RUB39P2", Naim.RUB39P2)
        Parametar(cmd, "@RUB40P1", Naim.RUB40P1)
        Parametar(cmd, "@RUB40P2", Naim.RUB40P2)
        Parametar(cmd, "@RUB40P3", Naim.RUB40P3)
        Parametar(cmd, "@RUB40P4", Naim.RUB40P4)
        Parametar(cmd, "@RUB40P5", Naim.RUB40P5)
        Parametar(cmd, "@RUB41P1", Naim.RUB41P1)
        Parametar(cmd, "@RUB42P1", Naim.RUB42P1)
        Parametar(cmd, "@RUB43P1", Naim.RUB43P1)
        Parametar(cmd, "@RUB44P1", Naim.RUB44P1)
        Parametar(cmd, "@RUB45P1", Naim.RUB45P1)
        Parametar(cmd, "@RUB46P1", Naim.RUB46P1)
        ' The item's RUB47Ukupno value is what goes into column RUB47P1.
        Parametar(cmd, "@RUB47P1", Naim.RUB47Ukupno)
        Parametar(cmd, "@SifraAkciza", Naim.SifraAkciza)
        Parametar(cmd, "@MRN", Naim.MRN)
        Parametar(cmd, "@SpecEUR", Naim.SpecEUR)
        cmd.ExecuteNonQuery()

        ' Each duty takes NaimRbr from the item, so it stays linked through the item's RedniBroj
        ' rather than any value stored on the duty.
        For Each Obracun As clsObracunDazbina In Naim.Obracuni
            ' A new command per row gives each insert its own parameter set, bound to the same
            ' transaction as the item.
            cmd = New SqlCommand(SqlInsertObracun, cn, tr)
            Parametar(cmd, "@BrojDeklaracije", Broj)
            Parametar(cmd, "@NaimRbr", Naim.RedniBroj)
            Parametar(cmd, "@RedniBroj", Obracun.RedniBroj)
            Parametar(cmd, "@Vrsta", Obracun.Vrsta)
            Parametar(cmd, "@Osnovica", Obracun.Osnovica)
            Parametar(cmd, "@Stopa", Obracun.Stopa)
            Parametar(cmd, "@Iznos", Obracun.Iznos)
            Parametar(cmd, "@NacinPlacanja", Obracun.NacinPlacanja)
            cmd.ExecuteNonQuery()
        Next

        ' Attached documents follow the same pattern as duties, each tied to the item through
        ' NaimRBr.
        For Each Isprava As clsPrilozeneIsprave In Naim.PrilozeneIsprave
            cmd = New SqlCommand(SqlInsertIsprava, cn, tr)
            Parametar(cmd, "@BrojDeklaracije", Broj)
            Parametar(cmd, "@NaimRBr", Naim.RedniBroj)
            Parametar(cmd, "@RedniBroj", Isprava.RedniBroj)
            Parametar(cmd, "@Sifra", Isprava.Sifra)
            Parametar(cmd, "@Zbirni", Isprava.Zbirni)
            Parametar(cmd, "@OriginalDok", Isprava.OriginalDok)
            Parametar(cmd, "@Iznos", Isprava.Iznos)
            Parametar(cmd, "@CI", Isprava.CI)
            Parametar(cmd, "@VrstaIsprave", Isprava.VrstaIsprave)
            Parametar(cmd, "@BrojDok", Isprava.BrojDok)
            Parametar(cmd, "@Godina", Isprava.Godina)
            Parametar(cmd, "@Proizvod", Isprava.Proizvod)
            Parametar(cmd, "@Datum", Isprava.Datum)
            Parametar(cmd, "@PIB", Isprava.PIB)
            Parametar(cmd, "@Valuta", Isprava.Valuta)
            cmd.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>
    ''' The INSERT and UPDATE header statements use the same set of placeholders, so one binder
    ''' serves both. A new header column must be added to both statements and here.
    ''' </summary>
    Private Shared Sub ParametriZaglavlja(ByVal cmd As SqlCommand, ByVal Broj As String, ByVal Deklaracija As clsDeklaracija)
        ' Broj is used instead of Deklaracija.BrojDokumenta because a new declaration still holds
        ' "" until after commit.
        Parametar(cmd, "@BrojDokumenta", Broj)
        Parametar(cmd, "@BrojOriginalDokumenta", Deklaracija.BrojOriginalDokumenta)
        Parametar(cmd, "@OrgJedID", Deklaracija.OrgJedID)
        Parametar(cmd, "@KorisnikID", Deklaracija.KorisnikID)
        ' CInt stores TipDokumenta as its integer value.
        Parametar(cmd, "@TipDokumenta", CInt(Deklaracija.TipDokumenta))
        Parametar(cmd, "@EPDStatus", Deklaracija.EPDstatus)
        Parametar(cmd, "@VrstaDokumentaID", Deklaracija.VrstaDokumentaID)
        Parametar(cmd, "@Datum", Deklaracija.Datum)
        Parametar(cmd, "@Pozicija", Deklaracija.Pozicija)
        Parametar(cmd, "@Opis", Deklaracija.Opis)
        Parametar(cmd, "@Postupak", Deklaracija.Postupak)
        ' The Boolean flag is stored as 1 or 0.
        Parametar(cmd, "@SpecifikacijaVozila", IIf(Deklaracija.SpecifikacijaVozila, 1, 0))
        Parametar(cmd, "@SpisakPosiljke", Deklaracija.SpisakPosiljke)
        Parametar(cmd, "@Napomena", Deklaracija.Napomena)
        Parametar(cmd, "@RUB1P1", Deklaracija.RUB1P1)
        Parametar(cmd, "@RUB1P2", Deklaracija.RUB1P2)
        Parametar(cmd, "@RUB1P3", Deklaracija.RUB1P3)
        Parametar(cmd, "@RUB1P4", Deklaracija.RUB1P4)
        Parametar(cmd, "@RUB2P1", Deklaracija.RUB2P1)
        Parametar(cmd, "@RUB2P2", Deklaracija.RUB2P2)
        Parametar(cmd, "@RUB2P3", Deklaracija.RUB2P3)
        Parametar(cmd, "@RUB2P4", Deklaracija.RUB2P4)
        Parametar(cmd, "@RUB2P5", Deklaracija.RUB2P5)
        Parametar(cmd, "@RUB3P1", Deklaracija.RUB3P1)
        Parametar(cmd, "@RUB3P2", Deklaracija.RUB3P2)
        Parametar(cmd, "@RUB4P1", Deklaracija.RUB4P1)
        Parametar(cmd, "@RUB5P1", Deklaracija.RUB5P1)
        Parametar(cmd, "@RUB6P1", Deklaracija.RUB6P1)
        Parametar(cmd, "@RUB7P1", Deklaracija.RUB7P1)
        Parametar(cmd, "@RUB7P2", Deklaracija.RUB7P2)
        Parametar(cmd, "@RUB8P1", Deklaracija.RUB8P1)
        Parametar(cmd, "@RUB8P2", Deklaracija.RUB8P2)
        Parametar(cmd, "@RUB8P3", Deklaracija.RUB8P3)
        Parametar(cmd, "@RUB8P4", Deklaracija.RUB8P4)
        Parametar(cmd, "@RUB8P5", Deklaracija.RUB8P5)
        Parametar(cmd, "@RUB9P1", Deklaracija.RUB9P1)
        Parametar(cmd, "@RUB9P2", Deklaracija.RUB9P2)
        Parametar(cmd, "@RUB9P3", Deklaracija.RUB9P3)
        Parametar(cmd, "@RUB10P1", Deklaracija.RUB10P1)
        Parametar(cmd, "@RUB10P2", Deklaracija.RUB10P2)
        Parametar(cmd, "@RUB11P1", Deklaracija.RUB11P1)
        Parametar(cmd, "@RUB12P1", Deklaracija.RUB12P1)
        Parametar(cmd, "@RUB13P1", Deklaracija.RUB13P1)
        Parametar(cmd, "@RUB14P1", Deklaracija.RUB14P1)
        Parametar(cmd, "@RUB14P2", Deklaracija.RUB14P2)
        Parametar(cmd, "@RUB14P3", Deklaracija.RUB14P3)
        Parametar(cmd, "@RUB14P4", Deklaracija.RUB14P4)
        Parametar(cmd, "@RUB14P5", Deklaracija.RUB14P5)
        Parametar(cmd, "@RUB14PP", Deklaracija.RUB14PP)
        Parametar(cmd, "@RUB15P1", Deklaracija.RUB15P1)
        Parametar(cmd, "@RUB15P2", Deklaracija.RUB15P2)
        Parametar(cmd, "@RUB15P3", Deklaracija.RUB15P3)
        Parametar(cmd, "@RUB16P1", Deklaracija.RUB16P1)
        Parametar(cmd, "@RUB16P2", Deklaracija.RUB16P2)
        Parametar(cmd, "@RUB17P1", Deklaracija.RUB17P1)
        Parametar(cmd, "@RUB17P2", Deklaracija.RUB17P2)
        Parametar(cmd, "@RUB17P3", Deklaracija.RUB17P3)
        Parametar(cmd, "@RUB18P1", Deklaracija.RUB18P1)
        Parametar(cmd, "@RUB18P2", Deklaracija.RUB18P2)
        Parametar(cmd, "@RUB18P3", Deklaracija.RUB18P3)
        Parametar(cmd, "@RUB19P1", Deklaracija.RUB19P1)
        Parametar(cmd, "@RUB20P1", Deklaracija.RUB20P1)
        Parametar(cmd, "@RUB20P2", Deklaracija.RUB20P2)
        Parametar(cmd, "@RUB20P3", Deklaracija.RUB20P3)
        Parametar(cmd, "@RUB21P1", Deklaracija.RUB21P1)
        Parametar(cmd, "@RUB21P2", Deklaracija.RUB21P2)
        Parametar(cmd, "@RUB21P3", Deklaracija.RUB21P3)
        Parametar(cmd, "@RUB22P1", Deklaracija.RUB22P1)
        Parametar(cmd, "@RUB22P2", Deklaracija.RUB22P2)
        Parametar(cmd, "@RUB23P1", Deklaracija.RUB23P1)
        Parametar(cmd, "@RUB24P1", Deklaracija.RUB24P1)
        Parametar(cmd, "@RUB24P2", Deklaracija.RUB24P2)
        Parametar(cmd, "@RUB25P1", Deklaracija.RUB25P1)
        Parametar(cmd, "@RUB26P1", Deklaracija.RUB26P1)
        Parametar(cmd, "@RUB27P1", Deklaracija.RUB27P1)
        Parametar(cmd, "@RUB28P1", Deklaracija.RUB28P1)
        Parametar(cmd, "@RUB28P2", Deklaracija.RUB28P2)
        Parametar(cmd, "@RUB29P1", Deklaracija.RUB29P1)
        Parametar(cmd, "@RUB30P1", Deklaracija.RUB30P1)
        Parametar(cmd, "@RUB48P1", Deklaracija.RUB48P1)
        Parametar(cmd, "@RUB48P2", Deklaracija.RUB48P2)
        Parametar(cmd, "@RUB48P3", Deklaracija.RUB48P3)
        Parametar(cmd, "@RUB48P4", Deklaracija.RUB48P4)
        Parametar(cmd, "@RUB48P5", Deklaracija.RUB48P5)
        Parametar(cmd, "@RUB49P1", Deklaracija.RUB49P1)
        Parametar(cmd, "@RUB49P2", Deklaracija.RUB49P2)
        Parametar(cmd, "@RUB49P3", Deklaracija.RUB49P3)
        Parametar(cmd, "@RUB49P4", Deklaracija.RUB49P4)
        Parametar(cmd, "@RUB50P1", Deklaracija.RUB50P1)
        Parametar(cmd, "@RUB50P2", Deklaracija.RUB50P2)
        Parametar(cmd, "@RUB50P3", Deklaracija.RUB50P3)
        Parametar(cmd, "@RUB50P4", Deklaracija.RUB50P4)
        Parametar(cmd, "@RUB50P5", Deklaracija.RUB50P5)
        Parametar(cmd, "@RUB51P1", Deklaracija.RUB51P1)
        Parametar(cmd, "@RUB51P2", Deklaracija.RUB51P2)
        Parametar(cmd, "@RUB51P3", Deklaracija.RUB51P3)
        Parametar(cmd, "@RUB51P4", Deklaracija.RUB51P4)
        Parametar(cmd, "@RUB51P5", Deklaracija.RUB51P5)
        Parametar(cmd, "@RUB51P6", Deklaracija.RUB51P6)
        Parametar(cmd, "@RUB52P1", Deklaracija.RUB52P1)
        Parametar(cmd, "@RUB52P2", Deklaracija.RUB52P2)
        Parametar(cmd, "@RUB52P3", Deklaracija.RUB52P3)
        Parametar(cmd, "@RUB52P4", Deklaracija.RUB52P4)
        Parametar(cmd, "@RUB53P1", Deklaracija.RUB53P1)
        Parametar(cmd, "@RUB54P1", Deklaracija.RUB54P1)
        Parametar(cmd, "@RUB54P2", Deklaracija.RUB54P2)
        Parametar(cmd, "@RUB54P3", Deklaracija.RUB54P3)
        Parametar(cmd, "@RUB54P4", Deklaracija.RUB54P4)
        Parametar(cmd, "@RUB54P5", Deklaracija.RUB54P5)
        Parametar(cmd, "@RUB54P6", Deklaracija.RUB54P6)
        Parametar(cmd, "@RUBAP1", Deklaracija.RUBAP1)
        Parametar(cmd, "@RUBAP2", Deklaracija.RUBAP2)
        Parametar(cmd, "@RUBAP3", Deklaracija.RUBAP3)
        Parametar(cmd, "@RUBCP1", Deklaracija.RUBCP1)
        Parametar(cmd, "@RUBCP2", Deklaracija.RUBCP2)
        Parametar(cmd, "@RUBCP3", Deklaracija.RUBCP3)
        Parametar(cmd, "@RUBDJP1", Deklaracija.RUBDJP1)
        Parametar(cmd, "@RUBDJP2", Deklaracija.RUBDJP2)
        Parametar(cmd, "@RUBDJP3", Deklaracija.RUBDJP3)
        Parametar(cmd, "@RUBDJP4", Deklaracija.RUBDJP4)
        Parametar(cmd, "@RUBDJP5", Deklaracija.RUBDJP5)
        Parametar(cmd, "@RUBBP1", Deklaracija.RUBBP1)
        ' Deklaracija.Posao is stored in column PosaoVrstaID.
        Parametar(cmd, "@PosaoVrstaID", Deklaracija.Posao)
        Parametar(cmd, "@RUB50P6", Deklaracija.RUB50P6)
        ' An empty date becomes DBNull, so the column gets NULL. The cast to Object gives both
        ' branches of If one type.
        Parametar(cmd, "@KCDatum", If(Deklaracija.KCDatum.HasValue, CType(Deklaracija.KCDatum.Value, Object), DBNull.Value))
        ' Unlike the date, an empty status is stored as 0 rather than NULL. For example, Nothing
        ' is stored as 0 and 3 as 3.
        Parametar(cmd, "@KCStatus", If(Deklaracija.KCStatus.HasValue, Deklaracija.KCStatus.Value, 0))
        ' BrojKontrolnik is stored in column NAPBrojKontrolnik, which SnimiBrojKontrolnikZaJCI can
        ' also write on its own.
        Parametar(cmd, "@NAPBrojKontrolnik", Deklaracija.BrojKontrolnik)
    End Sub

#End Region

End Class
