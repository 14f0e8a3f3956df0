' Loads and saves EUR documents: a header row in dbo.EUR plus any number of supplementary rows in
' dbo.EURBIS, both keyed by BrojDokumenta. UcitajEUR fills both tables of a DSEUR. SnimiEUR writes
' the header through SqlInsert or SqlUpdate, then replaces the EURBIS rows, all in one transaction
' on its own connection. Numbering, the insert-or-update choice and the change stamp come from
' shared helpers called with the table name "EUR". The object and its EURBIS children receive the
' final number only after the commit.
Imports Logistic.Documents
Imports Logistic.General

''' <summary>
''' EUR documents: the header in dbo.EUR and its supplementary rows in dbo.EURBIS.
''' </summary>
Public Class clsEURData

    ''' <summary>
    ''' INSERT pairs columns with VALUES by position; RUB6P6 comes before RUB6P5 in both lists, so
    ''' they still line up, and any edit must keep the two lists in the same order. Every
    ''' placeholder needs a matching Add in DodajParametre.
    ''' </summary>
    Private Const SqlInsert As String = "INSERT INTO dbo.EUR (BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, Pozicija, " & _
        "Opis, VrstaDokumentaID, TipDokumenta, Datum, Postupak, Napomena, RUB1P1, RUB1P2, RUB1P3, " & _
        "RUB1P4, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB3P1, RUB3P2, RUB4P1, RUB5P1, RUB6P1, RUB6P2, " & _
        "RUB6P3, RUB6P4, RUB6P6, RUB6P5, RUB7P1, RUB7P2, RUB7P3, RUB7P4, RUB7P5, RUB7P6, RUB8P1, RUB9P1, " & _
        "RUB10P1, RUB11P1, RUB11P2, RUB11P3, RUB11P4, RUB11P5, RUB11P6, RUB11P7, RUB12P1, RUB12P2, " & _
        "RUB12P3, RUB12P4) " & _
        "VALUES (@BrojDokumenta, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, @Pozicija, @Opis, " & _
        "@VrstaDokumentaID, @TipDokumenta, @Datum, @Postupak, @Napomena, @RUB1P1, @RUB1P2, @RUB1P3, " & _
        "@RUB1P4, @RUB2P1, @RUB2P2, @RUB2P3, @RUB2P4, @RUB2P5, @RUB3P1, @RUB3P2, @RUB4P1, @RUB5P1, " & _
        "@RUB6P1, @RUB6P2, @RUB6P3, @RUB6P4, @RUB6P6, @RUB6P5, @RUB7P1, @RUB7P2, @RUB7P3, @RUB7P4, " & _
        "@RUB7P5, @RUB7P6, @RUB8P1, @RUB9P1, @RUB10P1, @RUB11P1, @RUB11P2, @RUB11P3, @RUB11P4, @RUB11P5, " & _
        "@RUB11P6, @RUB11P7, @RUB12P1, @RUB12P2, @RUB12P3, @RUB12P4)"

    ''' <summary>
    ''' Sets every header column except BrojDokumenta, which only picks the row; EURBIS rows are not
    ''' touched by this text but rewritten separately by SnimiEUR.
    ''' </summary>
    Private Const SqlUpdate As String = "UPDATE dbo.EUR SET BrojOriginalDokumenta = @BrojOriginalDokumenta, OrgJedID = @OrgJedID, " & _
        "KorisnikID = @KorisnikID, Pozicija = @Pozicija, Opis = @Opis, " & _
        "VrstaDokumentaID = @VrstaDokumentaID, TipDokumenta = @TipDokumenta, Datum = @Datum, " & _
        "Postupak = @Postupak, Napomena = @Napomena, RUB1P1 = @RUB1P1, RUB1P2 = @RUB1P2, " & _
        "RUB1P3 = @RUB1P3, RUB1P4 = @RUB1P4, RUB2P1 = @RUB2P1, RUB2P2 = @RUB2P2, RUB2P3 = @RUB2P3, " & _
        "RUB2P4 = @RUB2P4, RUB2P5 = @RUB2P5, RUB3P1 = @RUB3P1, RUB3P2 = @RUB3P2, RUB4P1 = @RUB4P1, " & _
        "RUB5P1 = @RUB5P1, RUB6P1 = @RUB6P1, RUB6P2 = @RUB6P2, RUB6P3 = @RUB6P3, RUB6P4 = @RUB6P4, " & _
        "RUB6P6 = @RUB6P6, RUB6P5 = @RUB6P5, RUB7P1 = @RUB7P1, RUB7P2 = @RUB7P2, RUB7P3 = @RUB7P3, " & _
        "RUB7P4 = @RUB7P4, RUB7P5 = @RUB7P5, RUB7P6 = @RUB7P6, RUB8P1 = @RUB8P1, RUB9P1 = @RUB9P1, " & _
        "RUB10P1 = @RUB10P1, RUB11P1 = @RUB11P1, RUB11P2 = @RUB11P2, RUB11P3 = @RUB11P3, " & _
        "RUB11P4 = @RUB11P4, RUB11P5 = @RUB11P5, RUB11P6 = @RUB11P6, RUB11P7 = @RUB11P7, " & _
        "RUB12P1 = @RUB12P1, RUB12P2 = @RUB12P2, RUB12P3 = @RUB12P3, RUB12P4 = @RUB12P4 " & _
        "WHERE BrojDokumenta = @BrojDokumenta"

    ''' <summary>
    ''' One row per clsEURBIS; RedniBroj comes from the object, so the caller sets the line numbers
    ''' that UcitajEUR later sorts by.
    ''' </summary>
    Private Const SqlInsertBIS As String = "INSERT INTO dbo.EURBIS (BrojDokumenta, RedniBroj, RUB1P1, RUB1P2, RUB1P3, RUB1P4, RUB1P5, " & _
        "RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB2P6, RUBSIG1, RUBSIG2) " & _
        "VALUES (@BrojDokumenta, @RedniBroj, @RUB1P1, @RUB1P2, @RUB1P3, @RUB1P4, @RUB1P5, @RUB2P1, " & _
        "@RUB2P2, @RUB2P3, @RUB2P4, @RUB2P5, @RUB2P6, @RUBSIG1, @RUBSIG2)"

    Public Function UcitajEUR(ByVal BrojDokumenta As String) As DSEUR
        Dim ds As New DSEUR
        Napuni(ds.EUR, "SELECT * FROM dbo.EUR WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        ' The header and its lines come from two queries; ORDER BY RedniBroj puts the lines in
        ' numbered order. With an unknown number both tables of the returned dataset stay empty.
        Napuni(ds.EURBIS, "SELECT * FROM dbo.EURBIS WHERE BrojDokumenta = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>
    ''' A document with no number gets the next free one and is inserted; a stored one is updated
    ''' once its Izmena (when given) matches the stored one, and its EURBIS rows are written anew.
    ''' The number and the new Izmena are written back to objEUR.
    ''' </summary>
    Public Sub SnimiEUR(ByVal objEUR As clsEUR)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Dim Broj As String = objEUR.BrojDokumenta
                ' A Nothing string also equals "" in VB, so a Nothing number draws a new one as
                ' well; the draw runs on cn and tr.
                If Broj = "" Then Broj = NoviBrojDokumenta(cn, tr, "EUR")

                ' The helper is given the object's own number, still "" for a new document, not
                ' the drawn Broj; a Nothing result selects SqlInsert, any other SqlUpdate.
                Dim cmd As New SqlCommand(If(IzmenaZaSnimanje(cn, tr, "EUR", objEUR.BrojDokumenta, objEUR.Izmena) Is Nothing, SqlInsert, SqlUpdate), cn, tr)
                DodajParametre(cmd, objEUR, Broj)
                ' The header is written before the lines, so on an insert the parent row under
                ' Broj already exists when the EURBIS rows are added.
                cmd.ExecuteNonQuery()

                ' Clears all stored lines and then inserts the current list, so lines removed on
                ' the object disappear and none are stored twice. For a new document the DELETE
                ' matches nothing; an empty EURBIS collection leaves the document with no lines.
                Komanda("DELETE FROM dbo.EURBIS WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", Broj).ExecuteNonQuery()
                For Each objBIS As clsEURBIS In objEUR.EURBIS
                    ' Komanda receives cn, tr and @BrojDokumenta bound to Broj, so each line joins
                    ' this transaction under the final number. A fresh command per line keeps each
                    ' parameter name added only once.
                    cmd = Komanda(SqlInsertBIS, cn, tr, "@BrojDokumenta", Broj)
                    cmd.Parameters.AddWithValue("@RedniBroj", objBIS.RedniBroj)
                    cmd.Parameters.AddWithValue("@RUB1P1", objBIS.RUB1P1)
                    cmd.Parameters.AddWithValue("@RUB1P2", objBIS.RUB1P2)
                    cmd.Parameters.AddWithValue("@RUB1P3", objBIS.RUB1P3)
                    cmd.Parameters.AddWithValue("@RUB1P4", objBIS.RUB1P4)
                    cmd.Parameters.AddWithValue("@RUB1P5", objBIS.RUB1P5)
                    cmd.Parameters.AddWithValue("@RUB2P1", objBIS.RUB2P1)
                    cmd.Parameters.AddWithValue("@RUB2P2", objBIS.RUB2P2)
                    cmd.Parameters.AddWithValue("@RUB2P3", objBIS.RUB2P3)
                    cmd.Parameters.AddWithValue("@RUB2P4", objBIS.RUB2P4)
                    cmd.Parameters.AddWithValue("@RUB2P5", objBIS.RUB2P5)
                    cmd.Parameters.AddWithValue("@RUB2P6", objBIS.RUB2P6)
                    cmd.Parameters.AddWithValue("@RUBSIG1", objBIS.RUBSIG1)
                    cmd.Parameters.AddWithValue("@RUBSIG2", objBIS.RUBSIG2)
                    ' A failing line throws into the Catch, which rolls back the header and every
                    ' line written so far.
                    cmd.ExecuteNonQuery()
                Next

                ' Read inside the transaction after both the header and the lines are written.
                Dim Izmena As Byte() = IzmenaDokumenta(cn, tr, "EUR", Broj)
                tr.Commit()

                ' Only after Commit: on failure the object keeps its old number and stamp.
                objEUR.BrojDokumenta = Broj
                objEUR.Izmena = Izmena
                ' Each child line takes the header's number, so lines saved for the first time now
                ' carry the drawn Broj; RedniBroj stays as the caller set it.
                For Each objBIS As clsEURBIS In objEUR.EURBIS
                    objBIS.BrojDokumenta = Broj
                Next
            Catch
                ' Rollback undoes the header write, the DELETE and all inserted lines together;
                ' Throw rethrows the original exception with its stack trace.
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The number of the document made for the declaration (held in BrojOriginalDokumenta), or ""
    ''' when it has none.
    ''' </summary>
    Public Function UcitajBrojEURZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        Return BrojZaDeklaraciju("EUR", BrojDeklaracije)
    End Function

    ''' <summary>
    ''' Binds the header values shared by SqlInsert and SqlUpdate; EURBIS values are bound
    ''' separately in SnimiEUR's loop. Placeholders are matched by name, so the Add order need not
    ''' follow the column list, but every placeholder must be added exactly once.
    ''' </summary>
    Private Sub DodajParametre(ByVal cmd As SqlCommand, ByVal objEUR As clsEUR, ByVal Broj As String)
        cmd.Parameters.AddWithValue("@BrojDokumenta", Broj)
        cmd.Parameters.AddWithValue("@BrojOriginalDokumenta", objEUR.BrojOriginalDokumenta)
        cmd.Parameters.AddWithValue("@OrgJedID", objEUR.OrgJedID)
        cmd.Parameters.AddWithValue("@KorisnikID", objEUR.KorisnikID)
        cmd.Parameters.AddWithValue("@Pozicija", objEUR.Pozicija)
        cmd.Parameters.AddWithValue("@Opis", objEUR.Opis)
        cmd.Parameters.AddWithValue("@VrstaDokumentaID", objEUR.VrstaDokumentaID)
        ' CInt sends TipDokumenta as a plain Integer value.
        cmd.Parameters.AddWithValue("@TipDokumenta", CInt(objEUR.TipDokumenta))
        cmd.Parameters.AddWithValue("@Datum", objEUR.Datum)
        cmd.Parameters.AddWithValue("@Postupak", objEUR.Postupak)
        cmd.Parameters.AddWithValue("@Napomena", objEUR.Napomena)
        cmd.Parameters.AddWithValue("@RUB1P1", objEUR.RUB1P1)
        cmd.Parameters.AddWithValue("@RUB1P2", objEUR.RUB1P2)
        cmd.Parameters.AddWithValue("@RUB1P3", objEUR.RUB1P3)
        cmd.Parameters.AddWithValue("@RUB1P4", objEUR.RUB1P4)
        cmd.Parameters.AddWithValue("@RUB2P1", objEUR.RUB2P1)
        cmd.Parameters.AddWithValue("@RUB2P2", objEUR.RUB2P2)
        cmd.Parameters.AddWithValue("@RUB2P3", objEUR.RUB2P3)
        cmd.Parameters.AddWithValue("@RUB2P4", objEUR.RUB2P4)
        cmd.Parameters.AddWithValue("@RUB2P5", objEUR.RUB2P5)
        cmd.Parameters.AddWithValue("@RUB3P1", objEUR.RUB3P1)
        cmd.Parameters.AddWithValue("@RUB3P2", objEUR.RUB3P2)
        cmd.Parameters.AddWithValue("@RUB4P1", objEUR.RUB4P1)
        cmd.Parameters.AddWithValue("@RUB5P1", objEUR.RUB5P1)
        cmd.Parameters.AddWithValue("@RUB6P1", objEUR.RUB6P1)
        cmd.Parameters.AddWithValue("@RUB6P2", objEUR.RUB6P2)
        cmd.Parameters.AddWithValue("@RUB6P3", objEUR.RUB6P3)
        cmd.Parameters.AddWithValue("@RUB6P4", objEUR.RUB6P4)
        ' RUB6P6 is added before RUB6P5 to mirror the SQL lists; since binding is by name, either
        ' order works.
        cmd.Parameters.AddWithValue("@RUB6P6", objEUR.RUB6P6)
        cmd.Parameters.AddWithValue("@RUB6P5", objEUR.RUB6P5)
        cmd.Parameters.AddWithValue("@RUB7P1", objEUR.RUB7P1)
        cmd.Parameters.AddWithValue("@RUB7P2", objEUR.RUB7P2)
        cmd.Parameters.AddWithValue("@RUB7P3", objEUR.RUB7P3)
        cmd.Parameters.AddWithValue("@RUB7P4", objEUR.RUB7P4)
        cmd.Parameters.AddWithValue("@RUB7P5", objEUR.RUB7P5)
        cmd.Parameters.AddWithValue("@RUB7P6", objEUR.RUB7P6)
        cmd.Parameters.AddWithValue("@RUB8P1", objEUR.RUB8P1)
        cmd.Parameters.AddWithValue("@RUB9P1", objEUR.RUB9P1)
        cmd.Parameters.AddWithValue("@RUB10P1", objEUR.RUB10P1)
        cmd.Parameters.AddWithValue("@RUB11P1", objEUR.RUB11P1)
        cmd.Parameters.AddWithValue("@RUB11P2", objEUR.RUB11P2)
        cmd.Parameters.AddWithValue("@RUB11P3", objEUR.RUB11P3)
        cmd.Parameters.AddWithValue("@RUB11P4", objEUR.RUB11P4)
        cmd.Parameters.AddWithValue("@RUB11P5", objEUR.RUB11P5)
        cmd.Parameters.AddWithValue("@RUB11P6", objEUR.RUB11P6)
        cmd.Parameters.AddWithValue("@RUB11P7", objEUR.RUB11P7)
        cmd.Parameters.AddWithValue("@RUB12P1", objEUR.RUB12P1)
        cmd.Parameters.AddWithValue("@RUB12P2", objEUR.RUB12P2)
        cmd.Parameters.AddWithValue("@RUB12P3", objEUR.RUB12P3)
        cmd.Parameters.AddWithValue("@RUB12P4", objEUR.RUB12P4)
    End Sub

End Class
