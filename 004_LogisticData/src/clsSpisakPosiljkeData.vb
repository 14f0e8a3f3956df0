' Reads, saves and deletes shipment lists kept as rows of dbo.SpisakPosiljke grouped by
' BrojDokumenta. UcitajSpisakPosiljke reads one list through Napuni; SnimiSpisakPosiljke and
' ObrisiSpisakPosiljke each open one connection and one transaction, build their commands through
' Komanda on that connection and transaction, and on any failure roll back and rethrow the
' original exception. Saving replaces every list in the collection wholesale (delete, then insert)
' and gives unnumbered rows one new number, which is written to the objects only after the commit.
' Deleting first checks the caller's Izmena through ProveriIzmenu.
Imports Logistic.Documents
Imports Logistic.General

''' <summary>
''' Shipment lists: one row per shipment in dbo.SpisakPosiljke, all rows of one list under one
''' BrojDokumenta.
''' </summary>
Public Class clsSpisakPosiljkeData

    ''' <summary>
    ''' Datum2 is filled by the server's GETDATE() at the moment of saving, not from the object, and
    ''' Izmena is not among the columns written.
    ''' </summary>
    Private Const SqlInsert As String = "INSERT INTO dbo.SpisakPosiljke (BrojDokumenta, RedniBroj, BrojOriginalDokumenta, OrgJedID, " & _
        "KorisnikID, TipDokumenta, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, RUB1P1, " & _
        "RUB1P2, RUB1P3, RUB1P4, RUB1P5, RUB1P6, RUB1P7, RUB2P1, RUB3P1, RUB4P1, RUB5P1, RUB6P1, RUB7P1, " & _
        "RUB7P2, RUB7P3) " & _
        "VALUES (@BrojDokumenta, @RedniBroj, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, " & _
        "@TipDokumenta, @VrstaDokumentaID, @Datum, GETDATE(), @Pozicija, @Opis, @Postupak, @RUB1P1, " & _
        "@RUB1P2, @RUB1P3, @RUB1P4, @RUB1P5, @RUB1P6, @RUB1P7, @RUB2P1, @RUB3P1, @RUB4P1, @RUB5P1, " & _
        "@RUB6P1, @RUB7P1, @RUB7P2, @RUB7P3)"

    Public Function UcitajSpisakPosiljke(ByVal BrojDokumenta As String) As DSSpisakPosiljke
        Dim ds As New DSSpisakPosiljke
        ' Rows come back ordered by RedniBroj; an unknown number gives an empty table.
        Napuni(ds.SpisakPosiljke, "SELECT * FROM dbo.SpisakPosiljke WHERE BrojDokumenta = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>
    ''' Writes each list of the collection anew: its stored rows are deleted and the collection's
    ''' rows inserted. Rows with no number form one new list under the next free number, which is
    ''' written back to them.
    ''' </summary>
    Public Sub SnimiSpisakPosiljke(ByVal ListaSpisakPosiljke As SpisakPosiljkeCollection)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' NoviBroj is fetched lazily and only once, so all unnumbered rows of one call
                ' share a single new number, and a call with no unnumbered rows never asks for
                ' one.
                Dim NoviBroj As String = ""
                Dim Snimljeni As New List(Of String)
                For Each objSP As clsSpisakPosiljke In ListaSpisakPosiljke
                    Dim Broj As String = objSP.BrojDokumenta
                    If Broj = "" Then
                        ' The number is fetched on the same connection and transaction as the
                        ' writes that use it.
                        If NoviBroj = "" Then NoviBroj = NoviBrojDokumenta(cn, tr, "SpisakPosiljke")
                        Broj = NoviBroj
                    End If
                    Dim cmd As SqlCommand
                    ' Snimljeni makes each number's DELETE run once, before its first INSERT;
                    ' without it, each later row of the same list would delete the rows inserted
                    ' just before it. For rows 1 and 2 of list A the order is: delete A, insert 1,
                    ' insert 2. A stored list whose number does not occur in the collection is
                    ' left untouched.
                    If Not Snimljeni.Contains(Broj) Then
                        Komanda("DELETE FROM dbo.SpisakPosiljke WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", Broj).ExecuteNonQuery()
                        Snimljeni.Add(Broj)
                    End If
                    cmd = Komanda(SqlInsert, cn, tr, "@BrojDokumenta", Broj)
                    cmd.Parameters.AddWithValue("@RedniBroj", objSP.RedniBroj)
                    cmd.Parameters.AddWithValue("@BrojOriginalDokumenta", objSP.BrojOriginalDokumenta)
                    cmd.Parameters.AddWithValue("@OrgJedID", objSP.OrgJedID)
                    cmd.Parameters.AddWithValue("@KorisnikID", objSP.KorisnikID)
                    ' The enum is stored as its integer value.
                    cmd.Parameters.AddWithValue("@TipDokumenta", CInt(objSP.TipDokumenta))
                    cmd.Parameters.AddWithValue("@VrstaDokumentaID", objSP.VrstaDokumentaID)
                    cmd.Parameters.AddWithValue("@Datum", objSP.Datum)
                    cmd.Parameters.AddWithValue("@Pozicija", objSP.Pozicija)
                    cmd.Parameters.AddWithValue("@Opis", objSP.Opis)
                    cmd.Parameters.AddWithValue("@Postupak", objSP.Postupak)
                    cmd.Parameters.AddWithValue("@RUB1P1", objSP.RUB1P1)
                    cmd.Parameters.AddWithValue("@RUB1P2", objSP.RUB1P2)
                    cmd.Parameters.AddWithValue("@RUB1P3", objSP.RUB1P3)
                    cmd.Parameters.AddWithValue("@RUB1P4", objSP.RUB1P4)
                    cmd.Parameters.AddWithValue("@RUB1P5", objSP.RUB1P5)
                    cmd.Parameters.AddWithValue("@RUB1P6", objSP.RUB1P6)
                    cmd.Parameters.AddWithValue("@RUB1P7", objSP.RUB1P7)
                    cmd.Parameters.AddWithValue("@RUB2P1", objSP.RUB2P1)
                    cmd.Parameters.AddWithValue("@RUB3P1", objSP.RUB3P1)
                    cmd.Parameters.AddWithValue("@RUB4P1", objSP.RUB4P1)
                    cmd.Parameters.AddWithValue("@RUB5P1", objSP.RUB5P1)
                    cmd.Parameters.AddWithValue("@RUB6P1", objSP.RUB6P1)
                    cmd.Parameters.AddWithValue("@RUB7P1", objSP.RUB7P1)
                    cmd.Parameters.AddWithValue("@RUB7P2", objSP.RUB7P2)
                    cmd.Parameters.AddWithValue("@RUB7P3", objSP.RUB7P3)
                    cmd.ExecuteNonQuery()
                Next
                ' The commit comes before the number is written back, so after a rollback the
                ' objects still have an empty BrojDokumenta and a retry asks for a number again.
                tr.Commit()

                For Each objSP As clsSpisakPosiljke In ListaSpisakPosiljke
                    If objSP.BrojDokumenta = "" Then objSP.BrojDokumenta = NoviBroj
                Next
            Catch
                ' Throw without an argument rethrows the original exception with its stack trace
                ' after the transaction is undone.
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The number of the document made for the declaration (held in BrojOriginalDokumenta), or ""
    ''' when it has none.
    ''' </summary>
    Public Function UcitajBrojSPZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        ' Delegates to the shared BrojZaDeklaraciju, naming the table to search.
        Return BrojZaDeklaraciju("SpisakPosiljke", BrojDeklaracije)
    End Function

    ''' <summary>
    ''' Deletes the whole list. The list's Izmena is that of its first row; a given Izmena that no
    ''' longer matches it is refused. No row is left, so no new Izmena is returned (Nothing).
    ''' </summary>
    Public Function ObrisiSpisakPosiljke(ByVal BrojDokumenta As String, ByVal Izmena As Byte()) As Byte()
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' The Izmena compared is that of the list's lowest RedniBroj; the check runs
                ' inside the transaction and before the delete, so a refusal throws into the Catch
                ' and nothing is deleted.
                ProveriIzmenu(Komanda("SELECT TOP 1 Izmena FROM dbo.SpisakPosiljke WHERE BrojDokumenta = @BrojDokumenta ORDER BY RedniBroj", cn, tr, "@BrojDokumenta", BrojDokumenta), Izmena)

                ' Removes every row under the number in one statement; an unknown number deletes
                ' nothing.
                Komanda("DELETE FROM dbo.SpisakPosiljke WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", BrojDokumenta).ExecuteNonQuery()
                tr.Commit()
                Return Nothing
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Function

End Class
