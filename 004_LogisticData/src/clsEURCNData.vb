' Loads and saves EURCN documents, each one row of dbo.EURCN keyed by BrojDokumenta. UcitajEURCN
' reads the row into a typed DSEURCN dataset. SnimiEURCN writes a clsEURCN back in one transaction
' on its own connection, choosing between the two SQL texts below and filling their parameters
' through DodajParametre. Numbering, the choice between insert and update, and the change stamp
' come from shared helpers called with the table name "EURCN" on the same connection and
' transaction. The saved object learns its number and stamp only after the commit succeeds.
Imports Logistic.Documents
Imports Logistic.General

''' <summary>
''' EURCN documents, one row each in dbo.EURCN.
''' </summary>
Public Class clsEURCNData

    ''' <summary>
    ''' Columns and VALUES placeholders pair by position, so a new column needs its placeholder at
    ''' the same spot, a matching SET entry in SqlUpdate and an Add in DodajParametre. Placeholders
    ''' are tied to values by name, not by the order of the Add calls.
    ''' </summary>
    Private Const SqlInsert As String = "INSERT INTO dbo.EURCN (BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, Pozicija, " & _
        "Opis, VrstaDokumentaID, TipDokumenta, Datum, Postupak, Napomena, RUB0P1, RUB1P1, RUB1P2, " & _
        "RUB1P3, RUB1P4, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB3P1, RUB3P2, RUB3P3, RUB3P4, RUB3P5, " & _
        "RUB3P11, RUB3P12, RUB3P13, RUB3P14, RUB3P15, RUB4P1, RUB4P2, RUB4P3, RUB4P4, RUB4P5, RUB4P6, " & _
        "RUB5P1, RUB5P2, RUB5P3, RUB5P4, RUB5P5, RUB5P6, RUB6P1, RUB7P1, RUB8P1, RUB9P1, RUB10P1, " & _
        "RUB11P1, RUB12P1, RUB13P1, RUB13P2, RUB13P3, RUB13P4, RUB13P5, RUB14P1, RUB14P2, RUB14P3, " & _
        "RUB14P4, RUB14P5, RUB14P6, RUB14P7) " & _
        "VALUES (@BrojDokumenta, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, @Pozicija, @Opis, " & _
        "@VrstaDokumentaID, @TipDokumenta, @Datum, @Postupak, @Napomena, @RUB0P1, @RUB1P1, @RUB1P2, " & _
        "@RUB1P3, @RUB1P4, @RUB2P1, @RUB2P2, @RUB2P3, @RUB2P4, @RUB3P1, @RUB3P2, @RUB3P3, @RUB3P4, " & _
        "@RUB3P5, @RUB3P11, @RUB3P12, @RUB3P13, @RUB3P14, @RUB3P15, @RUB4P1, @RUB4P2, @RUB4P3, @RUB4P4, " & _
        "@RUB4P5, @RUB4P6, @RUB5P1, @RUB5P2, @RUB5P3, @RUB5P4, @RUB5P5, @RUB5P6, @RUB6P1, @RUB7P1, " & _
        "@RUB8P1, @RUB9P1, @RUB10P1, @RUB11P1, @RUB12P1, @RUB13P1, @RUB13P2, @RUB13P3, @RUB13P4, " & _
        "@RUB13P5, @RUB14P1, @RUB14P2, @RUB14P3, @RUB14P4, @RUB14P5, @RUB14P6, @RUB14P7)"

    ''' <summary>
    ''' Sets every column except BrojDokumenta, which only locates the row in the WHERE clause; it
    ''' uses the same placeholder names as SqlInsert, so one DodajParametre serves both texts.
    ''' </summary>
    Private Const SqlUpdate As String = "UPDATE dbo.EURCN SET BrojOriginalDokumenta = @BrojOriginalDokumenta, OrgJedID = @OrgJedID, " & _
        "KorisnikID = @KorisnikID, Pozicija = @Pozicija, Opis = @Opis, " & _
        "VrstaDokumentaID = @VrstaDokumentaID, TipDokumenta = @TipDokumenta, Datum = @Datum, " & _
        "Postupak = @Postupak, Napomena = @Napomena, RUB0P1 = @RUB0P1, RUB1P1 = @RUB1P1, " & _
        "RUB1P2 = @RUB1P2, RUB1P3 = @RUB1P3, RUB1P4 = @RUB1P4, RUB2P1 = @RUB2P1, RUB2P2 = @RUB2P2, " & _
        "RUB2P3 = @RUB2P3, RUB2P4 = @RUB2P4, RUB3P1 = @RUB3P1, RUB3P2 = @RUB3P2, RUB3P3 = @RUB3P3, " & _
        "RUB3P4 = @RUB3P4, RUB3P5 = @RUB3P5, RUB3P11 = @RUB3P11, RUB3P12 = @RUB3P12, RUB3P13 = @RUB3P13, " & _
        "RUB3P14 = @RUB3P14, RUB3P15 = @RUB3P15, RUB4P1 = @RUB4P1, RUB4P2 = @RUB4P2, RUB4P3 = @RUB4P3, " & _
        "RUB4P4 = @RUB4P4, RUB4P5 = @RUB4P5, RUB4P6 = @RUB4P6, RUB5P1 = @RUB5P1, RUB5P2 = @RUB5P2, " & _
        "RUB5P3 = @RUB5P3, RUB5P4 = @RUB5P4, RUB5P5 = @RUB5P5, RUB5P6 = @RUB5P6, RUB6P1 = @RUB6P1, " & _
        "RUB7P1 = @RUB7P1, RUB8P1 = @RUB8P1, RUB9P1 = @RUB9P1, RUB10P1 = @RUB10P1, RUB11P1 = @RUB11P1, " & _
        "RUB12P1 = @RUB12P1, RUB13P1 = @RUB13P1, RUB13P2 = @RUB13P2, RUB13P3 = @RUB13P3, " & _
        "RUB13P4 = @RUB13P4, RUB13P5 = @RUB13P5, RUB14P1 = @RUB14P1, RUB14P2 = @RUB14P2, " & _
        "RUB14P3 = @RUB14P3, RUB14P4 = @RUB14P4, RUB14P5 = @RUB14P5, RUB14P6 = @RUB14P6, " & _
        "RUB14P7 = @RUB14P7 " & _
        "WHERE BrojDokumenta = @BrojDokumenta"

    Public Function UcitajEURCN(ByVal BrojDokumenta As String) As DSEURCN
        Dim ds As New DSEURCN
        ' Filters on the exact number through a parameter; when no row carries it, the returned
        ' dataset holds an empty EURCN table, never Nothing.
        Napuni(ds.EURCN, "SELECT * FROM dbo.EURCN WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>
    ''' A document with no number gets the next free one and is inserted; a stored one is updated
    ''' once its Izmena (when given) matches the stored one. The number and the new Izmena are
    ''' written back to objEURCN.
    ''' </summary>
    Public Sub SnimiEURCN(ByVal objEURCN As clsEURCN)
        ' The connection lives only for this save; End Using closes it after a commit and after a
        ' rethrown error alike.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Every statement below runs on this transaction, so the drawn number, the written row
            ' and the stamp read back commit together or not at all.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Dim Broj As String = objEURCN.BrojDokumenta
                ' In VB a Nothing string also equals "", so a Nothing number draws a new one too;
                ' the draw runs on cn and tr like every later step.
                If Broj = "" Then Broj = NoviBrojDokumenta(cn, tr, "EURCN")

                ' The helper gets the object's own number, not Broj: for a new document that is
                ' still "" while Broj already holds the drawn number. A Nothing result picks
                ' SqlInsert and any other result SqlUpdate, so a fresh object with "" reaches the
                ' insert only through a Nothing result for that empty number. Any exception raised
                ' here lands in the Catch and rolls the save back.
                Dim cmd As New SqlCommand(If(IzmenaZaSnimanje(cn, tr, "EURCN", objEURCN.BrojDokumenta, objEURCN.Izmena) Is Nothing, SqlInsert, SqlUpdate), cn, tr)
                ' Broj, not objEURCN.BrojDokumenta, is bound to @BrojDokumenta, so an insert
                ' stores the drawn number and an update targets the stored one.
                DodajParametre(cmd, objEURCN, Broj)
                cmd.ExecuteNonQuery()

                ' Read after the write and before Commit, on the same transaction, so it reflects
                ' the row just written rather than the one the caller loaded.
                Dim Izmena As Byte() = IzmenaDokumenta(cn, tr, "EURCN", Broj)
                tr.Commit()

                ' The object changes only after Commit; if any step above throws, it keeps its old
                ' number and stamp, and a retry goes through the same path again.
                objEURCN.BrojDokumenta = Broj
                objEURCN.Izmena = Izmena
            Catch
                ' Rollback undoes every statement of this save; the bare Throw then passes the
                ' original exception, with its stack trace, to the caller.
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The number of the document made for the declaration (held in BrojOriginalDokumenta), or ""
    ''' when it has none.
    ''' </summary>
    Public Function UcitajBrojEURCNZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        Return BrojZaDeklaraciju("EURCN", BrojDeklaracije)
    End Function

    ''' <summary>
    ''' Binds one value per placeholder for both SQL texts. AddWithValue takes each parameter's SQL
    ''' type from the property's .NET type, so changing a property's type changes what the server
    ''' receives. SqlClient refuses a parameter whose value is Nothing, so each property must hold a
    ''' value or DBNull.Value.
    ''' </summary>
    Private Sub DodajParametre(ByVal cmd As SqlCommand, ByVal objEURCN As clsEURCN, ByVal Broj As String)
        cmd.Parameters.AddWithValue("@BrojDokumenta", Broj)
        cmd.Parameters.AddWithValue("@BrojOriginalDokumenta", objEURCN.BrojOriginalDokumenta)
        cmd.Parameters.AddWithValue("@OrgJedID", objEURCN.OrgJedID)
        cmd.Parameters.AddWithValue("@KorisnikID", objEURCN.KorisnikID)
        cmd.Parameters.AddWithValue("@Pozicija", objEURCN.Pozicija)
        cmd.Parameters.AddWithValue("@Opis", objEURCN.Opis)
        cmd.Parameters.AddWithValue("@VrstaDokumentaID", objEURCN.VrstaDokumentaID)
        ' CInt sends TipDokumenta as a plain Integer value rather than as its declared type.
        cmd.Parameters.AddWithValue("@TipDokumenta", CInt(objEURCN.TipDokumenta))
        cmd.Parameters.AddWithValue("@Datum", objEURCN.Datum)
        cmd.Parameters.AddWithValue("@Postupak", objEURCN.Postupak)
        cmd.Parameters.AddWithValue("@Napomena", objEURCN.Napomena)
        cmd.Parameters.AddWithValue("@RUB0P1", objEURCN.RUB0P1)
        cmd.Parameters.AddWithValue("@RUB1P1", objEURCN.RUB1P1)
        cmd.Parameters.AddWithValue("@RUB1P2", objEURCN.RUB1P2)
        cmd.Parameters.AddWithValue("@RUB1P3", objEURCN.RUB1P3)
        cmd.Parameters.AddWithValue("@RUB1P4", objEURCN.RUB1P4)
        cmd.Parameters.AddWithValue("@RUB2P1", objEURCN.RUB2P1)
        cmd.Parameters.AddWithValue("@RUB2P2", objEURCN.RUB2P2)
        cmd.Parameters.AddWithValue("@RUB2P3", objEURCN.RUB2P3)
        cmd.Parameters.AddWithValue("@RUB2P4", objEURCN.RUB2P4)
        cmd.Parameters.AddWithValue("@RUB3P1", objEURCN.RUB3P1)
        cmd.Parameters.AddWithValue("@RUB3P2", objEURCN.RUB3P2)
        cmd.Parameters.AddWithValue("@RUB3P3", objEURCN.RUB3P3)
        cmd.Parameters.AddWithValue("@RUB3P4", objEURCN.RUB3P4)
        cmd.Parameters.AddWithValue("@RUB3P5", objEURCN.RUB3P5)
        cmd.Parameters.AddWithValue("@RUB3P11", objEURCN.RUB3P11)
        cmd.Parameters.AddWithValue("@RUB3P12", objEURCN.RUB3P12)
        cmd.Parameters.AddWithValue("@RUB3P13", objEURCN.RUB3P13)
        cmd.Parameters.AddWithValue("@RUB3P14", objEURCN.RUB3P14)
        cmd.Parameters.AddWithValue("@RUB3P15", objEURCN.RUB3P15)
        cmd.Parameters.AddWithValue("@RUB4P1", objEURCN.RUB4P1)
        cmd.Parameters.AddWithValue("@RUB4P2", objEURCN.RUB4P2)
        cmd.Parameters.AddWithValue("@RUB4P3", objEURCN.RUB4P3)
        cmd.Parameters.AddWithValue("@RUB4P4", objEURCN.RUB4P4)
        cmd.Parameters.AddWithValue("@RUB4P5", objEURCN.RUB4P5)
        cmd.Parameters.AddWithValue("@RUB4P6", objEURCN.RUB4P6)
        cmd.Parameters.AddWithValue("@RUB5P1", objEURCN.RUB5P1)
        cmd.Parameters.AddWithValue("@RUB5P2", objEURCN.RUB5P2)
        cmd.Parameters.AddWithValue("@RUB5P3", objEURCN.RUB5P3)
        cmd.Parameters.AddWithValue("@RUB5P4", objEURCN.RUB5P4)
        cmd.Parameters.AddWithValue("@RUB5P5", objEURCN.RUB5P5)
        cmd.Parameters.AddWithValue("@RUB5P6", objEURCN.RUB5P6)
        cmd.Parameters.AddWithValue("@RUB6P1", objEURCN.RUB6P1)
        cmd.Parameters.AddWithValue("@RUB7P1", objEURCN.RUB7P1)
        cmd.Parameters.AddWithValue("@RUB8P1", objEURCN.RUB8P1)
        cmd.Parameters.AddWithValue("@RUB9P1", objEURCN.RUB9P1)
        cmd.Parameters.AddWithValue("@RUB10P1", objEURCN.RUB10P1)
        cmd.Parameters.AddWithValue("@RUB11P1", objEURCN.RUB11P1)
        cmd.Parameters.AddWithValue("@RUB12P1", objEURCN.RUB12P1)
        cmd.Parameters.AddWithValue("@RUB13P1", objEURCN.RUB13P1)
        cmd.Parameters.AddWithValue("@RUB13P2", objEURCN.RUB13P2)
        cmd.Parameters.AddWithValue("@RUB13P3", objEURCN.RUB13P3)
        cmd.Parameters.AddWithValue("@RUB13P4", objEURCN.RUB13P4)
        cmd.Parameters.AddWithValue("@RUB13P5", objEURCN.RUB13P5)
        cmd.Parameters.AddWithValue("@RUB14P1", objEURCN.RUB14P1)
        cmd.Parameters.AddWithValue("@RUB14P2", objEURCN.RUB14P2)
        cmd.Parameters.AddWithValue("@RUB14P3", objEURCN.RUB14P3)
        cmd.Parameters.AddWithValue("@RUB14P4", objEURCN.RUB14P4)
        cmd.Parameters.AddWithValue("@RUB14P5", objEURCN.RUB14P5)
        cmd.Parameters.AddWithValue("@RUB14P6", objEURCN.RUB14P6)
        cmd.Parameters.AddWithValue("@RUB14P7", objEURCN.RUB14P7)
    End Sub

End Class
