' Stores summary declarations in three tables: the header in SazetaDeklaracija, its items in
' SazetaDeklaracijaNaimenovanje (keyed by BrojDeklaracije and RedniBroj), and vehicle rows in
' SpecifikacijaVozilaSD. Header and item writes open one connection and one transaction per call.
' ParametriZaglavlja and UpisiNaimenovanje bind the object's fields to the SQL constants below, so
' header and items are committed together or not at all. Adding or deleting an item on a saved
' declaration first passes ProveriIzmenuDeklaracije with the Izmena the caller holds. The caller
' should therefore keep the Izmena written back by the last save.
Imports Logistic.General
Imports Logistic.Documents

''' <summary>
''' Data access for summary declarations: the header, its items and its vehicle specification. A
''' new summary declaration (empty BrojDokumenta) is numbered here, and the number and the new
''' Izmena are written back on the object that was saved.
''' </summary>
Public Class clsSazetaData

    Private Const SqlInsertZaglavlje As String = "INSERT INTO dbo.SazetaDeklaracija (" &
        "BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, VrstaDokumentaID, Datum, " &
        "Pozicija, Opis, Postupak, SpecifikacijaVozila, Napomena, RUB1P1, RUB1P2, RUB1P3, " &
        "RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB2P6, RUB3P1, RUB3P2, " &
        "RUB3P3, RUB4P1, RUB4P2, RUB5P1, RUB5P2, RUB6P1, RUB6P2, RUB6P3, " &
        "RUB6P4, RUB6P5, RUB12P1, RUB12P2, RUB12P3, RUB12P4, RUBAP1, RUBAP2, " &
        "RUBCP1, EPDUpdate, Datum2" &
        ") VALUES (" &
        "@BrojDokumenta, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, @TipDokumenta, @EPDStatus, @VrstaDokumentaID, @Datum, " &
        "@Pozicija, @Opis, @Postupak, @SpecifikacijaVozila, @Napomena, @RUB1P1, @RUB1P2, @RUB1P3, " &
        "@RUB2P1, @RUB2P2, @RUB2P3, @RUB2P4, @RUB2P5, @RUB2P6, @RUB3P1, @RUB3P2, " &
        "@RUB3P3, @RUB4P1, @RUB4P2, @RUB5P1, @RUB5P2, @RUB6P1, @RUB6P2, @RUB6P3, " &
        "@RUB6P4, @RUB6P5, @RUB12P1, @RUB12P2, @RUB12P3, @RUB12P4, @RUBAP1, @RUBAP2, " &
        "@RUBCP1, 0, GETDATE()" &
        ")"
    ''' <summary>
    ''' BrojDokumenta appears only in the WHERE, so a saved declaration keeps its number. EPDUpdate
    ''' is left untouched, while Datum2 is set to the server time on every update.
    ''' </summary>
    Private Const SqlUpdateZaglavlje As String = "UPDATE dbo.SazetaDeklaracija SET " &
        "BrojOriginalDokumenta = @BrojOriginalDokumenta, OrgJedID = @OrgJedID, KorisnikID = @KorisnikID, TipDokumenta = @TipDokumenta, EPDStatus = @EPDStatus, " &
        "VrstaDokumentaID = @VrstaDokumentaID, Datum = @Datum, Pozicija = @Pozicija, Opis = @Opis, Postupak = @Postupak, " &
        "SpecifikacijaVozila = @SpecifikacijaVozila, Napomena = @Napomena, RUB1P1 = @RUB1P1, RUB1P2 = @RUB1P2, RUB1P3 = @RUB1P3, " &
        "RUB2P1 = @RUB2P1, RUB2P2 = @RUB2P2, RUB2P3 = @RUB2P3, RUB2P4 = @RUB2P4, RUB2P5 = @RUB2P5, " &
        "RUB2P6 = @RUB2P6, RUB3P1 = @RUB3P1, RUB3P2 = @RUB3P2, RUB3P3 = @RUB3P3, RUB4P1 = @RUB4P1, " &
        "RUB4P2 = @RUB4P2, RUB5P1 = @RUB5P1, RUB5P2 = @RUB5P2, RUB6P1 = @RUB6P1, RUB6P2 = @RUB6P2, " &
        "RUB6P3 = @RUB6P3, RUB6P4 = @RUB6P4, RUB6P5 = @RUB6P5, RUB12P1 = @RUB12P1, RUB12P2 = @RUB12P2, " &
        "RUB12P3 = @RUB12P3, RUB12P4 = @RUB12P4, RUBAP1 = @RUBAP1, RUBAP2 = @RUBAP2, RUBCP1 = @RUBCP1, Datum2 = GETDATE()" &
        " WHERE BrojDokumenta = @BrojDokumenta"
    ''' <summary>
    ''' RedniBroj is stored exactly as the item carries it. Nothing here numbers the items, so the
    ''' caller is responsible for their ordinals.
    ''' </summary>
    Private Const SqlInsertNaimenovanje As String = "INSERT INTO dbo.SazetaDeklaracijaNaimenovanje (" &
        "BrojDeklaracije, RedniBroj, SpecifikacijaIsprava, RUB8P1, RUB8P2, RUB9P1, RUB9P2, RUB9P3, " &
        "RUB11P1, RUB11P2, RUB11P3, RUB11P4, RUB11P5, RUB10P1, RUBBP1, BrojRedova, " &
        "MRN" &
        ") VALUES (" &
        "@BrojDeklaracije, @RedniBroj, @SpecifikacijaIsprava, @RUB8P1, @RUB8P2, @RUB9P1, @RUB9P2, @RUB9P3, " &
        "@RUB11P1, @RUB11P2, @RUB11P3, @RUB11P4, @RUB11P5, @RUB10P1, @RUBBP1, @BrojRedova, " &
        "@MRN" &
        ")"

    ''' <summary>
    ''' The ordinal number of the next new summary declaration: those saved so far plus one.
    ''' </summary>
    Public Function VratiBrojDeklaracija() As Integer
        ' No transaction is passed, so this is read outside any save. The number a new declaration
        ' actually receives is taken again by NoviRedniBroj inside SnimiSazetuDeklaraciju.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Return VratiBroj(cn, Nothing, "SazetaDeklaracija")
        End Using
    End Function

    ''' <summary>
    ''' Saves the header with all items in one transaction. A known summary declaration is checked
    ''' against its Izmena, updated, and its items written anew.
    ''' </summary>
    Public Sub SnimiSazetuDeklaraciju(ByVal Sazeta As clsSazetaDeklaracija)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                ' An empty BrojDokumenta marks a new declaration. Postojeca is fixed before Broj
                ' is filled, which is why it, not Broj, drives the branches below. The new number
                ' is taken inside tr, so it is issued with the same commit as the header.
                Dim Broj As String = Sazeta.BrojDokumenta
                Dim Postojeca As Boolean = Broj <> ""
                If Broj = "" Then Broj = NoviRedniBroj(cn, tr, "SazetaDeklaracija")

                Dim cmd As SqlCommand
                If Postojeca Then
                    ' The stored Izmena is checked before anything is written. If this raises an
                    ' error, the Using disposes tr without a commit and nothing of this save
                    ' remains.
                    ProveriIzmenuDeklaracije(cn, tr, "SazetaDeklaracija", Broj, Sazeta.Izmena)
                    cmd = New SqlCommand(SqlUpdateZaglavlje, cn, tr)
                Else
                    cmd = New SqlCommand(SqlInsertZaglavlje, cn, tr)
                End If
                ' One parameter set serves both statements: the INSERT stores @BrojDokumenta,
                ' while the UPDATE uses it only to find the row.
                ParametriZaglavlja(cmd, Broj, Sazeta)
                cmd.ExecuteNonQuery()

                ' Items of a known declaration are replaced as a whole. All stored rows are
                ' deleted, then every item in Naimenovanja is inserted again. An item dropped from
                ' the list therefore vanishes from the table, and an empty list leaves the
                ' declaration with no items.
                If Postojeca Then
                    cmd = New SqlCommand("DELETE FROM dbo.SazetaDeklaracijaNaimenovanje WHERE BrojDeklaracije = @BrojDeklaracije", cn, tr)
                    cmd.Parameters.AddWithValue("@BrojDeklaracije", Broj)
                    cmd.ExecuteNonQuery()
                End If
                For Each Naim As clsSazetaNaimenovanje In Sazeta.Naimenovanja
                    UpisiNaimenovanje(cn, tr, Broj, Naim)
                Next

                ' Izmena is read after all writes but before Commit, inside the same transaction.
                ' It therefore reflects this save and is the value the next check will compare
                ' against.
                Dim Izmena As Byte() = IzmenaDokumenta(cn, tr, "SazetaDeklaracija", Broj)
                tr.Commit()

                ' The object is updated only after Commit returns. If any earlier step fails, a
                ' new declaration keeps its empty BrojDokumenta, and saving it again numbers it
                ' afresh.
                Sazeta.BrojDokumenta = Broj
                Sazeta.Izmena = Izmena
                For Each Naim As clsSazetaNaimenovanje In Sazeta.Naimenovanja
                    Naim.BrojDeklaracije = Broj
                Next
            End Using
        End Using
    End Sub

    ''' <summary>The summary declaration with its items.</summary>
    Public Function UcitajSazetuDeklaraciju(ByVal BrojDeklaracije As String) As DSSazetaDeklaracija
        Dim ds As New DSSazetaDeklaracija
        ' These are two separate reads with no transaction between them. An unknown number yields
        ' two empty tables rather than an error. Items come ordered by RedniBroj.
        Napuni(ds.SazetaDeklaracija, "SELECT * FROM dbo.SazetaDeklaracija WHERE BrojDokumenta = @Broj", "@Broj", BrojDeklaracije)
        Napuni(ds.SazetaDeklaracijaNaimenovanje, "SELECT * FROM dbo.SazetaDeklaracijaNaimenovanje WHERE BrojDeklaracije = @Broj ORDER BY RedniBroj", "@Broj", BrojDeklaracije)
        Return ds
    End Function

    ''' <summary>
    ''' Adds one item to a saved summary declaration whose Izmena matches the one handed in.
    ''' </summary>
    Public Sub DodajSazetaNaimenovanje(ByVal Naimenovanje As clsSazetaNaimenovanje, ByVal izmena As Byte())
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                ' Naimenovanje.BrojDeklaracije must already name a saved declaration, and its
                ' RedniBroj must be set by the caller, because UpisiNaimenovanje uses both as they
                ' stand. No new Izmena is read or handed back here.
                ProveriIzmenuDeklaracije(cn, tr, "SazetaDeklaracija", Naimenovanje.BrojDeklaracije, izmena)
                UpisiNaimenovanje(cn, tr, Naimenovanje.BrojDeklaracije, Naimenovanje)
                tr.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Deletes one item of a saved summary declaration whose Izmena matches the one handed in.
    ''' </summary>
    Public Sub ObrisiNaimenovanje(ByVal Naimenovanje As clsSazetaNaimenovanje, ByVal Izmena As Byte())
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                ProveriIzmenuDeklaracije(cn, tr, "SazetaDeklaracija", Naimenovanje.BrojDeklaracije, Izmena)
                ' BrojDeklaracije and RedniBroj together select a single item. The remaining items
                ' are not renumbered, so a gap stays in RedniBroj.
                Dim cmd As New SqlCommand("DELETE FROM dbo.SazetaDeklaracijaNaimenovanje WHERE BrojDeklaracije = @BrojDeklaracije AND RedniBroj = @RedniBroj", cn, tr)
                cmd.Parameters.AddWithValue("@BrojDeklaracije", Naimenovanje.BrojDeklaracije)
                cmd.Parameters.AddWithValue("@RedniBroj", Naimenovanje.RedniBroj)
                cmd.ExecuteNonQuery()
                tr.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>True when a summary declaration with this number is saved.</summary>
    Public Function ProveriDeklaraciju(ByVal BrojDokumenta As String) As Boolean
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Postoji runs on this call's own connection, with no transaction.
            Return Postoji(cn, Nothing, "SazetaDeklaracija", BrojDokumenta)
        End Using
    End Function

    Public Function UcitajSpecifikacijuVozila(ByVal BrojDeklaracije As String) As DSSpecifikacijaVozila
        Dim ds As New DSSpecifikacijaVozila
        ' Rows come ordered by RedniBroj, the value SnimiSpecifikacijuVozila uses to tell saved
        ' rows from new ones.
        Napuni(ds.SpecifikacijaVozila, "SELECT * FROM dbo.SpecifikacijaVozilaSD WHERE BrojDeklaracije = @Broj ORDER BY RedniBroj", "@Broj", BrojDeklaracije)
        Return ds
    End Function

    ''' <summary>
    ''' Writes every row of the data set under this summary declaration: a row whose RedniBroj is
    ''' saved is updated, any other is inserted. Rows deleted in the data set are skipped.
    ''' </summary>
    Public Sub SnimiSpecifikacijuVozila(ByVal BrojDeklaracije As String, ByVal objDSSepcifikacija As DSSpecifikacijaVozila)
        SnimiVozila("SpecifikacijaVozilaSD", BrojDeklaracije, objDSSepcifikacija)
    End Sub

    ''' <summary>
    ''' Unlike the item deletions above, this runs without an Izmena check and outside any
    ''' transaction.
    ''' </summary>
    Public Sub ObrisiStavkuSpecifikacijeVozila(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer)
        Izvrsi("DELETE FROM dbo.SpecifikacijaVozilaSD WHERE BrojDeklaracije = @BrojDeklaracije AND RedniBroj = @RedniBroj", _
               "@BrojDeklaracije", BrojDeklaracije, "@RedniBroj", RedniBroj)
    End Sub

#Region "Pomocne"

    ''' <summary>
    ''' This runs on the caller's connection and transaction and does not commit. Both callers
    ''' commit only after all their items are written.
    ''' </summary>
    Private Shared Sub UpisiNaimenovanje(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Broj As String, ByVal Naim As clsSazetaNaimenovanje)
        Dim cmd As New SqlCommand(SqlInsertNaimenovanje, cn, tr)
        Parametar(cmd, "@BrojDeklaracije", Broj)
        Parametar(cmd, "@RedniBroj", Naim.RedniBroj)
        ' SpecifikacijaIsprava is stored as 0 for every item, whatever the item object holds.
        Parametar(cmd, "@SpecifikacijaIsprava", 0)
        Parametar(cmd, "@RUB8P1", Naim.RUB8P1)
        Parametar(cmd, "@RUB8P2", Naim.RUB8P2)
        Parametar(cmd, "@RUB9P1", Naim.RUB9P1)
        Parametar(cmd, "@RUB9P2", Naim.RUB9P2)
        Parametar(cmd, "@RUB9P3", Naim.RUB9P3)
        Parametar(cmd, "@RUB11P1", Naim.RUB11P1)
        Parametar(cmd, "@RUB11P2", Naim.RUB11P2)
        Parametar(cmd, "@RUB11P3", Naim.RUB11P3)
        Parametar(cmd, "@RUB11P4", Naim.RUB11P4)
        Parametar(cmd, "@RUB11P5", Naim.RUB11P5)
        Parametar(cmd, "@RUB10P1", Naim.RUB10P1)
        Parametar(cmd, "@RUBBP1", Naim.RUBBP1)
        Parametar(cmd, "@BrojRedova", Naim.BrojRedova)
        Parametar(cmd, "@MRN", Naim.MRN)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Broj is passed separately because a new declaration gets its number before the object is
    ''' updated. The object's own BrojDokumenta is still empty at this point.
    ''' </summary>
    Private Shared Sub ParametriZaglavlja(ByVal cmd As SqlCommand, ByVal Broj As String, ByVal Sazeta As clsSazetaDeklaracija)
        Parametar(cmd, "@BrojDokumenta", Broj)
        Parametar(cmd, "@BrojOriginalDokumenta", Sazeta.BrojOriginalDokumenta)
        Parametar(cmd, "@OrgJedID", Sazeta.OrgJedID)
        Parametar(cmd, "@KorisnikID", Sazeta.KorisnikID)
        ' TipDokumenta is stored as its integer value.
        Parametar(cmd, "@TipDokumenta", CInt(Sazeta.TipDokumenta))
        Parametar(cmd, "@EPDStatus", Sazeta.EPDstatus)
        Parametar(cmd, "@VrstaDokumentaID", Sazeta.VrstaDokumentaID)
        Parametar(cmd, "@Datum", Sazeta.Datum)
        Parametar(cmd, "@Pozicija", Sazeta.Pozicija)
        Parametar(cmd, "@Opis", Sazeta.Opis)
        Parametar(cmd, "@Postupak", Sazeta.Postupak)
        ' The Boolean flag is stored as 1 or 0. IIf returns Object, and Parametar receives that
        ' boxed Integer.
        Parametar(cmd, "@SpecifikacijaVozila", IIf(Sazeta.SpecifikacijaVozila, 1, 0))
        Parametar(cmd, "@Napomena", Sazeta.Napomena)
        Parametar(cmd, "@RUB1P1", Sazeta.RUB1P1)
        Parametar(cmd, "@RUB1P2", Sazeta.RUB1P2)
        Parametar(cmd, "@RUB1P3", Sazeta.RUB1P3)
        Parametar(cmd, "@RUB2P1", Sazeta.RUB2P1)
        Parametar(cmd, "@RUB2P2", Sazeta.RUB2P2)
        Parametar(cmd, "@RUB2P3", Sazeta.RUB2P3)
        Parametar(cmd, "@RUB2P4", Sazeta.RUB2P4)
        Parametar(cmd, "@RUB2P5", Sazeta.RUB2P5)
        Parametar(cmd, "@RUB2P6", Sazeta.RUB2P6)
        Parametar(cmd, "@RUB3P1", Sazeta.RUB3P1)
        Parametar(cmd, "@RUB3P2", Sazeta.RUB3P2)
        Parametar(cmd, "@RUB3P3", Sazeta.RUB3P3)
        Parametar(cmd, "@RUB4P1", Sazeta.RUB4P1)
        Parametar(cmd, "@RUB4P2", Sazeta.RUB4P2)
        Parametar(cmd, "@RUB5P1", Sazeta.RUB5P1)
        Parametar(cmd, "@RUB5P2", Sazeta.RUB5P2)
        Parametar(cmd, "@RUB6P1", Sazeta.RUB6P1)
        Parametar(cmd, "@RUB6P2", Sazeta.RUB6P2)
        Parametar(cmd, "@RUB6P3", Sazeta.RUB6P3)
        Parametar(cmd, "@RUB6P4", Sazeta.RUB6P4)
        Parametar(cmd, "@RUB6P5", Sazeta.RUB6P5)
        Parametar(cmd, "@RUB12P1", Sazeta.RUB12P1)
        Parametar(cmd, "@RUB12P2", Sazeta.RUB12P2)
        Parametar(cmd, "@RUB12P3", Sazeta.RUB12P3)
        Parametar(cmd, "@RUB12P4", Sazeta.RUB12P4)
        Parametar(cmd, "@RUBAP1", Sazeta.RUBAP1)
        Parametar(cmd, "@RUBAP2", Sazeta.RUBAP2)
        Parametar(cmd, "@RUBCP1", Sazeta.RUBCP1)
    End Sub

#End Region

End Class
