' Loads and saves CT2 documents, each a header row in dbo.CT2 plus sheet rows in dbo.CT2BIS that
' share its BrojDokumenta. UcitajCT2 reads both tables into a DSCT2 DataSet, with the sheets in
' RedniBroj order. SnimiCT2 writes a clsCT2 object in one transaction on one connection: it
' chooses the number, inserts or updates the header, replaces all sheet rows, reads the Izmena
' value and commits. Only after the commit does it copy the number and Izmena back onto the
' object. DodajParametre fills the header parameters for both the insert and the update, which
' name the same parameter set, while the sheet parameters are added inline for each row.
Imports Logistic.Documents
Imports Logistic.General

''' <summary>
''' CT2 documents: the header in dbo.CT2 and its supplementary sheets in dbo.CT2BIS.
''' </summary>
Public Class clsCT2Data

    ''' <summary>
    ''' New headers start with EPDStatus and ERPStatus fixed at 0, and Datum2 comes from the server
    ''' clock through GETDATE(), so none of these come from the object. Every other column is bound
    ''' to a parameter of the same name, which DodajParametre must supply.
    ''' </summary>
    Private Const SqlInsert As String = "INSERT INTO dbo.CT2 (BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, " & _
        "EPDStatus, ERPStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, Napomena, " & _
        "RUB1P1, RUB1P2, RUB1P3, RUB1P4, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB3P1, RUB3P2, RUB3P3, RUB3P4, " & _
        "RUB3P5, RUB3P6, RUB4P1, RUB4P2, RUB5P1, RUB5P2, RUB5P3, RUB5P4, RUB5P5, RUB5P6, RUB6P1, RUB7P1, " & _
        "RUB8P1, RUB9P1, RUB10P1, RUB11P1, RUB12P1, RUB12P2, RUB12P3, RUB12P4, RUB12P5, RUB12P6, " & _
        "RUB12P7, RUB13P1, RUB13P2, RUB13P3, RUB13P4, RUB13P5) " & _
        "VALUES (@BrojDokumenta, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, @TipDokumenta, 0, 0, " & _
        "@VrstaDokumentaID, @Datum, GETDATE(), @Pozicija, @Opis, @Postupak, @Napomena, @RUB1P1, @RUB1P2, " & _
        "@RUB1P3, @RUB1P4, @RUB2P1, @RUB2P2, @RUB2P3, @RUB2P4, @RUB3P1, @RUB3P2, @RUB3P3, @RUB3P4, " & _
        "@RUB3P5, @RUB3P6, @RUB4P1, @RUB4P2, @RUB5P1, @RUB5P2, @RUB5P3, @RUB5P4, @RUB5P5, @RUB5P6, " & _
        "@RUB6P1, @RUB7P1, @RUB8P1, @RUB9P1, @RUB10P1, @RUB11P1, @RUB12P1, @RUB12P2, @RUB12P3, @RUB12P4, " & _
        "@RUB12P5, @RUB12P6, @RUB12P7, @RUB13P1, @RUB13P2, @RUB13P3, @RUB13P4, @RUB13P5)"

    ''' <summary>
    ''' BrojDokumenta appears only in the WHERE clause, so a save never renumbers a document.
    ''' EPDStatus and ERPStatus are not listed, so an update keeps whatever statuses are stored,
    ''' while Datum2 is reset to the server time on every save.
    ''' </summary>
    Private Const SqlUpdate As String = "UPDATE dbo.CT2 SET BrojOriginalDokumenta = @BrojOriginalDokumenta, OrgJedID = @OrgJedID, " & _
        "KorisnikID = @KorisnikID, TipDokumenta = @TipDokumenta, VrstaDokumentaID = @VrstaDokumentaID, " & _
        "Datum = @Datum, Datum2 = GETDATE(), Pozicija = @Pozicija, Opis = @Opis, Postupak = @Postupak, " & _
        "Napomena = @Napomena, RUB1P1 = @RUB1P1, RUB1P2 = @RUB1P2, RUB1P3 = @RUB1P3, RUB1P4 = @RUB1P4, " & _
        "RUB2P1 = @RUB2P1, RUB2P2 = @RUB2P2, RUB2P3 = @RUB2P3, RUB2P4 = @RUB2P4, RUB3P1 = @RUB3P1, " & _
        "RUB3P2 = @RUB3P2, RUB3P3 = @RUB3P3, RUB3P4 = @RUB3P4, RUB3P5 = @RUB3P5, RUB3P6 = @RUB3P6, " & _
        "RUB4P1 = @RUB4P1, RUB4P2 = @RUB4P2, RUB5P1 = @RUB5P1, RUB5P2 = @RUB5P2, RUB5P3 = @RUB5P3, " & _
        "RUB5P4 = @RUB5P4, RUB5P5 = @RUB5P5, RUB5P6 = @RUB5P6, RUB6P1 = @RUB6P1, RUB7P1 = @RUB7P1, " & _
        "RUB8P1 = @RUB8P1, RUB9P1 = @RUB9P1, RUB10P1 = @RUB10P1, RUB11P1 = @RUB11P1, RUB12P1 = @RUB12P1, " & _
        "RUB12P2 = @RUB12P2, RUB12P3 = @RUB12P3, RUB12P4 = @RUB12P4, RUB12P5 = @RUB12P5, " & _
        "RUB12P6 = @RUB12P6, RUB12P7 = @RUB12P7, RUB13P1 = @RUB13P1, RUB13P2 = @RUB13P2, " & _
        "RUB13P3 = @RUB13P3, RUB13P4 = @RUB13P4, RUB13P5 = @RUB13P5 " & _
        "WHERE BrojDokumenta = @BrojDokumenta"

    ''' <summary>
    ''' Sheet rows carry the same RUB6P1 through RUB13P5 columns as the header, plus RedniBroj,
    ''' which is stored exactly as the sheet object holds it.
    ''' </summary>
    Private Const SqlInsertBIS As String = "INSERT INTO dbo.CT2BIS (BrojDokumenta, RedniBroj, RUB6P1, RUB7P1, RUB8P1, RUB9P1, RUB10P1, " & _
        "RUB11P1, RUB12P1, RUB12P2, RUB12P3, RUB12P4, RUB12P5, RUB12P6, RUB12P7, RUB13P1, RUB13P2, " & _
        "RUB13P3, RUB13P4, RUB13P5) " & _
        "VALUES (@BrojDokumenta, @RedniBroj, @RUB6P1, @RUB7P1, @RUB8P1, @RUB9P1, @RUB10P1, @RUB11P1, " & _
        "@RUB12P1, @RUB12P2, @RUB12P3, @RUB12P4, @RUB12P5, @RUB12P6, @RUB12P7, @RUB13P1, @RUB13P2, " & _
        "@RUB13P3, @RUB13P4, @RUB13P5)"

    ''' <summary>
    ''' The header and the sheets are fetched by two separate Napuni calls with the same number, and
    ''' ORDER BY RedniBroj returns the sheets in their stored sequence.
    ''' </summary>
    Public Function UcitajCT2(ByVal BrojDokumenta As String) As DSCT2
        Dim ds As New DSCT2
        Napuni(ds.CT2, "SELECT * FROM dbo.CT2 WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.CT2BIS, "SELECT * FROM dbo.CT2BIS WHERE BrojDokumenta = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>
    ''' A document with no number gets the next free one and is inserted; a stored one is updated
    ''' once its Izmena (when given) matches the stored one, and its CT2BIS rows are written anew.
    ''' The number and the new Izmena are written back to objCT2.
    ''' </summary>
    Public Sub SnimiCT2(ByVal objCT2 As clsCT2)
        ' The Using block closes the connection even when the Catch below rethrows.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Number selection, the header write, the sheet rewrite and the Izmena read all run on
            ' this transaction, so a failure at any step also undoes the deleted sheets and the
            ' header change.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Dim Broj As String = objCT2.BrojDokumenta
                ' An empty number marks a new document, and the next number for "CT2" is drawn
                ' through the same connection and transaction as the writes that follow.
                If Broj = "" Then Broj = NoviBrojDokumenta(cn, tr, "CT2")

                ' Insert or update is chosen by whether IzmenaZaSnimanje returns Nothing. It is
                ' passed the object's own number rather than Broj, so for a new document it
                ' receives the empty string, and any non-Nothing result takes the UPDATE path
                ' keyed on Broj.
                Dim cmd As New SqlCommand(If(IzmenaZaSnimanje(cn, tr, "CT2", objCT2.BrojDokumenta, objCT2.Izmena) Is Nothing, SqlInsert, SqlUpdate), cn, tr)
                ' Broj is passed separately because, for a new document, objCT2.BrojDokumenta is
                ' still empty at this point.
                DodajParametre(cmd, objCT2, Broj)
                cmd.ExecuteNonQuery()

                ' Stored sheets are deleted and the object's list is reinserted. A sheet removed
                ' from objCT2.CT2BIS therefore disappears from the table, and an empty list leaves
                ' the document with no sheets.
                Komanda("DELETE FROM dbo.CT2BIS WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", Broj).ExecuteNonQuery()
                For Each objBIS As clsCT2BIS In objCT2.CT2BIS
                    ' A fresh command for each sheet keeps each row's parameters separate; Komanda
                    ' binds @BrojDokumenta, and the remaining parameters are added below.
                    cmd = Komanda(SqlInsertBIS, cn, tr, "@BrojDokumenta", Broj)
                    ' RedniBroj is written as the object holds it, with no renumbering here.
                    cmd.Parameters.AddWithValue("@RedniBroj", objBIS.RedniBroj)
                    cmd.Parameters.AddWithValue("@RUB6P1", objBIS.RUB6P1)
                    cmd.Parameters.AddWithValue("@RUB7P1", objBIS.RUB7P1)
                    cmd.Parameters.AddWithValue("@RUB8P1", objBIS.RUB8P1)
                    cmd.Parameters.AddWithValue("@RUB9P1", objBIS.RUB9P1)
                    cmd.Parameters.AddWithValue("@RUB10P1", objBIS.RUB10P1)
                    cmd.Parameters.AddWithValue("@RUB11P1", objBIS.RUB11P1)
                    cmd.Parameters.AddWithValue("@RUB12P1", objBIS.RUB12P1)
                    cmd.Parameters.AddWithValue("@RUB12P2", objBIS.RUB12P2)
                    cmd.Parameters.AddWithValue("@RUB12P3", objBIS.RUB12P3)
                    cmd.Parameters.AddWithValue("@RUB12P4", objBIS.RUB12P4)
                    cmd.Parameters.AddWithValue("@RUB12P5", objBIS.RUB12P5)
                    cmd.Parameters.AddWithValue("@RUB12P6", objBIS.RUB12P6)
                    cmd.Parameters.AddWithValue("@RUB12P7", objBIS.RUB12P7)
                    cmd.Parameters.AddWithValue("@RUB13P1", objBIS.RUB13P1)
                    cmd.Parameters.AddWithValue("@RUB13P2", objBIS.RUB13P2)
                    cmd.Parameters.AddWithValue("@RUB13P3", objBIS.RUB13P3)
                    cmd.Parameters.AddWithValue("@RUB13P4", objBIS.RUB13P4)
                    cmd.Parameters.AddWithValue("@RUB13P5", objBIS.RUB13P5)
                    cmd.ExecuteNonQuery()
                Next

                ' Izmena is read after all the writes but before the commit, so it reflects this
                ' save within the same transaction.
                Dim Izmena As Byte() = IzmenaDokumenta(cn, tr, "CT2", Broj)
                tr.Commit()

                ' The object is changed only after a successful commit, so a failed save leaves
                ' its number and Izmena as they were.
                objCT2.BrojDokumenta = Broj
                objCT2.Izmena = Izmena
                ' Each sheet object takes the document's number, so the in-memory sheets match the
                ' keys just written.
                For Each objBIS As clsCT2BIS In objCT2.CT2BIS
                    objBIS.BrojDokumenta = Broj
                Next
            Catch
                ' Rollback undoes the header write, the sheet delete and the sheet inserts
                ' together.
                tr.Rollback()
                ' Throw without an argument rethrows the original exception, with its stack trace,
                ' after the rollback.
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The number of the document made for the declaration (held in BrojOriginalDokumenta), or ""
    ''' when it has none.
    ''' </summary>
    Public Function UcitajBrojCT2ZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        ' The same helper serves DCV documents with "DCV"; only the kind string differs.
        Return BrojZaDeklaraciju("CT2", BrojDeklaracije)
    End Function

    ''' <summary>
    ''' SqlInsert and SqlUpdate reference exactly this set of parameter names, so one routine serves
    ''' both statements. SqlClient matches parameters by name, not by order, so a column added to
    ''' either statement needs its parameter here too.
    ''' </summary>
    Private Sub DodajParametre(ByVal cmd As SqlCommand, ByVal objCT2 As clsCT2, ByVal Broj As String)
        ' Broj is used instead of objCT2.BrojDokumenta so that a newly drawn number reaches the
        ' statement.
        cmd.Parameters.AddWithValue("@BrojDokumenta", Broj)
        cmd.Parameters.AddWithValue("@BrojOriginalDokumenta", objCT2.BrojOriginalDokumenta)
        cmd.Parameters.AddWithValue("@OrgJedID", objCT2.OrgJedID)
        cmd.Parameters.AddWithValue("@KorisnikID", objCT2.KorisnikID)
        ' CInt sends TipDokumenta as an integer, so AddWithValue infers an int parameter from it.
        cmd.Parameters.AddWithValue("@TipDokumenta", CInt(objCT2.TipDokumenta))
        cmd.Parameters.AddWithValue("@VrstaDokumentaID", objCT2.VrstaDokumentaID)
        cmd.Parameters.AddWithValue("@Datum", objCT2.Datum)
        cmd.Parameters.AddWithValue("@Pozicija", objCT2.Pozicija)
        cmd.Parameters.AddWithValue("@Opis", objCT2.Opis)
        cmd.Parameters.AddWithValue("@Postupak", objCT2.Postupak)
        cmd.Parameters.AddWithValue("@Napomena", objCT2.Napomena)
        cmd.Parameters.AddWithValue("@RUB1P1", objCT2.RUB1P1)
        cmd.Parameters.AddWithValue("@RUB1P2", objCT2.RUB1P2)
        cmd.Parameters.AddWithValue("@RUB1P3", objCT2.RUB1P3)
        cmd.Parameters.AddWithValue("@RUB1P4", objCT2.RUB1P4)
        cmd.Parameters.AddWithValue("@RUB2P1", objCT2.RUB2P1)
        cmd.Parameters.AddWithValue("@RUB2P2", objCT2.RUB2P2)
        cmd.Parameters.AddWithValue("@RUB2P3", objCT2.RUB2P3)
        cmd.Parameters.AddWithValue("@RUB2P4", objCT2.RUB2P4)
        cmd.Parameters.AddWithValue("@RUB3P1", objCT2.RUB3P1)
        cmd.Parameters.AddWithValue("@RUB3P2", objCT2.RUB3P2)
        cmd.Parameters.AddWithValue("@RUB3P3", objCT2.RUB3P3)
        cmd.Parameters.AddWithValue("@RUB3P4", objCT2.RUB3P4)
        cmd.Parameters.AddWithValue("@RUB3P5", objCT2.RUB3P5)
        cmd.Parameters.AddWithValue("@RUB3P6", objCT2.RUB3P6)
        cmd.Parameters.AddWithValue("@RUB4P1", objCT2.RUB4P1)
        cmd.Parameters.AddWithValue("@RUB4P2", objCT2.RUB4P2)
        cmd.Parameters.AddWithValue("@RUB5P1", objCT2.RUB5P1)
        cmd.Parameters.AddWithValue("@RUB5P2", objCT2.RUB5P2)
        cmd.Parameters.AddWithValue("@RUB5P3", objCT2.RUB5P3)
        cmd.Parameters.AddWithValue("@RUB5P4", objCT2.RUB5P4)
        cmd.Parameters.AddWithValue("@RUB5P5", objCT2.RUB5P5)
        cmd.Parameters.AddWithValue("@RUB5P6", objCT2.RUB5P6)
        cmd.Parameters.AddWithValue("@RUB6P1", objCT2.RUB6P1)
        cmd.Parameters.AddWithValue("@RUB7P1", objCT2.RUB7P1)
        cmd.Parameters.AddWithValue("@RUB8P1", objCT2.RUB8P1)
        cmd.Parameters.AddWithValue("@RUB9P1", objCT2.RUB9P1)
        cmd.Parameters.AddWithValue("@RUB10P1", objCT2.RUB10P1)
        cmd.Parameters.AddWithValue("@RUB11P1", objCT2.RUB11P1)
        cmd.Parameters.AddWithValue("@RUB12P1", objCT2.RUB12P1)
        cmd.Parameters.AddWithValue("@RUB12P2", objCT2.RUB12P2)
        cmd.Parameters.AddWithValue("@RUB12P3", objCT2.RUB12P3)
        cmd.Parameters.AddWithValue("@RUB12P4", objCT2.RUB12P4)
        cmd.Parameters.AddWithValue("@RUB12P5", objCT2.RUB12P5)
        cmd.Parameters.AddWithValue("@RUB12P6", objCT2.RUB12P6)
        cmd.Parameters.AddWithValue("@RUB12P7", objCT2.RUB12P7)
        cmd.Parameters.AddWithValue("@RUB13P1", objCT2.RUB13P1)
        cmd.Parameters.AddWithValue("@RUB13P2", objCT2.RUB13P2)
        cmd.Parameters.AddWithValue("@RUB13P3", objCT2.RUB13P3)
        cmd.Parameters.AddWithValue("@RUB13P4", objCT2.RUB13P4)
        cmd.Parameters.AddWithValue("@RUB13P5", objCT2.RUB13P5)
    End Sub

End Class
