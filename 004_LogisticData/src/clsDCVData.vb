' Loads and saves DCV documents, each a header row in dbo.DCV plus item rows in dbo.DCVBIS that
' share its BrojDokumenta. UcitajDCV reads both tables into a DSDCV DataSet, with the items
' ordered by RedniBroj. SnimiDCV follows the same sequence as the CT2 save, in one transaction on
' one connection, with two differences. It decides between insert and update by counting dbo.DCV
' rows with the chosen number, and it neither reads nor writes back any Izmena. DodajParametre
' binds the header fields for either statement, while each item's parameters are added inline in
' the save loop, one fresh command per item.
Imports Logistic.Documents
Imports Logistic.General

''' <summary>
''' DCV documents: the header in dbo.DCV and its items in dbo.DCVBIS. A DCV carries no Izmena.
''' </summary>
Public Class clsDCVData

    ''' <summary>
    ''' No status columns are set on insert, and Datum2 comes from the server clock through
    ''' GETDATE(). Every other column, including RSBP1, takes the parameter of the same name that
    ''' DodajParametre binds.
    ''' </summary>
    Private Const SqlInsert As String = "INSERT INTO dbo.DCV (BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, " & _
        "VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, RUB1P1, RUB1P2, RUB1P3, RUB2P1, " & _
        "RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB2P6, RSBP1, RUB3P1, RUB4P1, RUB5P1, RUB5P2, RUB6P1, RUB7P1, " & _
        "RUB7A1, RUB7A2, RUB7B1, RUB7B2, RUB7C1, RUB7C2, RUB8P1, RUB8A1, RUB8A2, RUB8B1, RUB8B2, RUB9P1, " & _
        "RUB9A1, RUB9A2, RUB9B1, RUB9B2, RUB10P1, RUB10P2, RUB10P3, RUB10P4) " & _
        "VALUES (@BrojDokumenta, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, @TipDokumenta, " & _
        "@VrstaDokumentaID, @Datum, GETDATE(), @Pozicija, @Opis, @Postupak, @RUB1P1, @RUB1P2, @RUB1P3, " & _
        "@RUB2P1, @RUB2P2, @RUB2P3, @RUB2P4, @RUB2P5, @RUB2P6, @RSBP1, @RUB3P1, @RUB4P1, @RUB5P1, " & _
        "@RUB5P2, @RUB6P1, @RUB7P1, @RUB7A1, @RUB7A2, @RUB7B1, @RUB7B2, @RUB7C1, @RUB7C2, @RUB8P1, " & _
        "@RUB8A1, @RUB8A2, @RUB8B1, @RUB8B2, @RUB9P1, @RUB9A1, @RUB9A2, @RUB9B1, @RUB9B2, @RUB10P1, " & _
        "@RUB10P2, @RUB10P3, @RUB10P4)"

    ''' <summary>
    ''' BrojDokumenta is used only to find the row, so the number never changes on save. Datum2
    ''' moves to the server time on each update, and any columns not listed here keep their stored
    ''' values.
    ''' </summary>
    Private Const SqlUpdate As String = "UPDATE dbo.DCV SET BrojOriginalDokumenta = @BrojOriginalDokumenta, OrgJedID = @OrgJedID, " & _
        "KorisnikID = @KorisnikID, TipDokumenta = @TipDokumenta, VrstaDokumentaID = @VrstaDokumentaID, " & _
        "Datum = @Datum, Datum2 = GETDATE(), Pozicija = @Pozicija, Opis = @Opis, Postupak = @Postupak, " & _
        "RUB1P1 = @RUB1P1, RUB1P2 = @RUB1P2, RUB1P3 = @RUB1P3, RUB2P1 = @RUB2P1, RUB2P2 = @RUB2P2, " & _
        "RUB2P3 = @RUB2P3, RUB2P4 = @RUB2P4, RUB2P5 = @RUB2P5, RUB2P6 = @RUB2P6, RSBP1 = @RSBP1, " & _
        "RUB3P1 = @RUB3P1, RUB4P1 = @RUB4P1, RUB5P1 = @RUB5P1, RUB5P2 = @RUB5P2, RUB6P1 = @RUB6P1, " & _
        "RUB7P1 = @RUB7P1, RUB7A1 = @RUB7A1, RUB7A2 = @RUB7A2, RUB7B1 = @RUB7B1, RUB7B2 = @RUB7B2, " & _
        "RUB7C1 = @RUB7C1, RUB7C2 = @RUB7C2, RUB8P1 = @RUB8P1, RUB8A1 = @RUB8A1, RUB8A2 = @RUB8A2, " & _
        "RUB8B1 = @RUB8B1, RUB8B2 = @RUB8B2, RUB9P1 = @RUB9P1, RUB9A1 = @RUB9A1, RUB9A2 = @RUB9A2, " & _
        "RUB9B1 = @RUB9B1, RUB9B2 = @RUB9B2, RUB10P1 = @RUB10P1, RUB10P2 = @RUB10P2, RUB10P3 = @RUB10P3, " & _
        "RUB10P4 = @RUB10P4 " & _
        "WHERE BrojDokumenta = @BrojDokumenta"

    ''' <summary>
    ''' Each item row has its own RedniBroj alongside RUBRedniBroj, RUBIznosValuta and
    ''' RUBKursValuta. All values are bound by name in the save loop, so the column list, the VALUES
    ''' list and the AddWithValue calls must stay in step.
    ''' </summary>
    Private Const SqlInsertBIS As String = "INSERT INTO dbo.DCVBIS (BrojDokumenta, RedniBroj, RUBSB2, RUBNP1, RUBNP2, RUBNP3, RUB11A1, " & _
        "RUB11A2, RUB11A3, RUB11B1, RUB11B2, RUB11B3, RUB11C1, RUB11C2, RUB11C3, RUB12P1, RUB12P2, " & _
        "RUB12P3, RUB13A1, RUB13A2, RUB13A3, RUB13B1, RUB13B2, RUB13B3, RUB13C1, RUB13C2, RUB13C3, " & _
        "RUB14A1, RUB14A2, RUB14A3, RUB14B1, RUB14B2, RUB14B3, RUB14C1, RUB14C2, RUB14C3, RUB14D1, " & _
        "RUB14D2, RUB14D3, RUB15P1, RUB15P2, RUB15P3, RUB16P1, RUB16P2, RUB16P3, RUB17P1, RUB17A1, " & _
        "RUB17A2, RUB17A3, RUB17B1, RUB17B2, RUB17B3, RUB17C1, RUB17C2, RUB17C3, RUB18P1, RUB18P2, " & _
        "RUB18P3, RUB19P1, RUB19P2, RUB19P3, RUB20P1, RUB20P2, RUB20P3, RUB21N1, RUB21P1, RUB21P2, " & _
        "RUB21P3, RUB22P1, RUB22P2, RUB22P3, RUB23P1, RUB23P2, RUB23P3, RUB24P1, RUB24P2, RUB24P3, " & _
        "RUBRedniBroj, RUBIznosValuta, RUBKursValuta) " & _
        "VALUES (@BrojDokumenta, @RedniBroj, @RUBSB2, @RUBNP1, @RUBNP2, @RUBNP3, @RUB11A1, @RUB11A2, " & _
        "@RUB11A3, @RUB11B1, @RUB11B2, @RUB11B3, @RUB11C1, @RUB11C2, @RUB11C3, @RUB12P1, @RUB12P2, " & _
        "@RUB12P3, @RUB13A1, @RUB13A2, @RUB13A3, @RUB13B1, @RUB13B2, @RUB13B3, @RUB13C1, @RUB13C2, " & _
        "@RUB13C3, @RUB14A1, @RUB14A2, @RUB14A3, @RUB14B1, @RUB14B2, @RUB14B3, @RUB14C1, @RUB14C2, " & _
        "@RUB14C3, @RUB14D1, @RUB14D2, @RUB14D3, @RUB15P1, @RUB15P2, @RUB15P3, @RUB16P1, @RUB16P2, " & _
        "@RUB16P3, @RUB17P1, @RUB17A1, @RUB17A2, @RUB17A3, @RUB17B1, @RUB17B2, @RUB17B3, @RUB17C1, " & _
        "@RUB17C2, @RUB17C3, @RUB18P1, @RUB18P2, @RUB18P3, @RUB19P1, @RUB19P2, @RUB19P3, @RUB20P1, " & _
        "@RUB20P2, @RUB20P3, @RUB21N1, @RUB21P1, @RUB21P2, @RUB21P3, @RUB22P1, @RUB22P2, @RUB22P3, " & _
        "@RUB23P1, @RUB23P2, @RUB23P3, @RUB24P1, @RUB24P2, @RUB24P3, @RUBRedniBroj, @RUBIznosValuta, " & _
        "@RUBKursValuta)"

    ''' <summary>
    ''' Two Napuni calls with the same number fill the header and item tables, and ORDER BY
    ''' RedniBroj returns the items in their stored sequence.
    ''' </summary>
    Public Function UcitajDCV(ByVal BrojDokumenta As String) As DSDCV
        Dim ds As New DSDCV
        Napuni(ds.DCV, "SELECT * FROM dbo.DCV WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.DCVBIS, "SELECT * FROM dbo.DCVBIS WHERE BrojDokumenta = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>
    ''' A document with no number gets the next free one and is inserted; a stored one is updated,
    ''' and its DCVBIS rows are written anew. The number is written back to objDCV.
    ''' </summary>
    Public Sub SnimiDCV(ByVal objDCV As clsDCV)
        ' The connection is disposed when the Using block ends, including after the rethrow below.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Every statement in the save runs on this transaction, including the lookup of a new
            ' number, so the header and its items change together or not at all.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Dim Broj As String = objDCV.BrojDokumenta
                ' A blank number means a new document, and NoviBrojDokumenta draws one for "DCV"
                ' on the same connection and transaction.
                If Broj = "" Then Broj = NoviBrojDokumenta(cn, tr, "DCV")

                ' Existence is checked on Broj, the number actually being saved. A caller-supplied
                ' number with no stored row yet gives a count of 0 and is inserted under that
                ' number, while one already stored is updated.
                Dim cmd As SqlCommand = Komanda("SELECT COUNT(*) FROM dbo.DCV WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", Broj)
                ' Zero means no header exists yet; any other count takes the UPDATE path.
                If CInt(cmd.ExecuteScalar()) = 0 Then
                    ' A new SqlCommand replaces the count query, so its @BrojDokumenta parameter
                    ' is not carried over, and DodajParametre then adds every parameter afresh.
                    cmd = New SqlCommand(SqlInsert, cn, tr)
                Else
                    cmd = New SqlCommand(SqlUpdate, cn, tr)
                End If
                ' One parameter set fits both statements because the UPDATE binds @BrojDokumenta
                ' in its WHERE clause, just as the INSERT binds it as a value.
                DodajParametre(cmd, objDCV, Broj)
                cmd.ExecuteNonQuery()

                ' Items are replaced wholesale: the delete clears every stored item of this
                ' document, and the loop reinserts the object's current list, so an empty list
                ' leaves none.
                Komanda("DELETE FROM dbo.DCVBIS WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", Broj).ExecuteNonQuery()
                For Each objBIS As clsDCVBIS In objDCV.DCVBIS
                    ' Komanda builds each command with @BrojDokumenta already bound to Broj, and a
                    ' new command per item avoids adding the same parameter names twice.
                    cmd = Komanda(SqlInsertBIS, cn, tr, "@BrojDokumenta", Broj)
                    ' RedniBroj is written as the item object holds it; nothing here renumbers or
                    ' checks it.
                    cmd.Parameters.AddWithValue("@RedniBroj", objBIS.RedniBroj)
                    cmd.Parameters.AddWithValue("@RUBSB2", objBIS.RUBSB2)
                    cmd.Parameters.AddWithValue("@RUBNP1", objBIS.RUBNP1)
                    cmd.Parameters.AddWithValue("@RUBNP2", objBIS.RUBNP2)
                    cmd.Parameters.AddWithValue("@RUBNP3", objBIS.RUBNP3)
                    cmd.Parameters.AddWithValue("@RUB11A1", objBIS.RUB11A1)
                    cmd.Parameters.AddWithValue("@RUB11A2", objBIS.RUB11A2)
                    cmd.Parameters.AddWithValue("@RUB11A3", objBIS.RUB11A3)
                    cmd.Parameters.AddWithValue("@RUB11B1", objBIS.RUB11B1)
                    cmd.Parameters.AddWithValue("@RUB11B2", objBIS.RUB11B2)
                    cmd.Parameters.AddWithValue("@RUB11B3", objBIS.RUB11B3)
                    cmd.Parameters.AddWithValue("@RUB11C1", objBIS.RUB11C1)
                    cmd.Parameters.AddWithValue("@RUB11C2", objBIS.RUB11C2)
                    cmd.Parameters.AddWithValue("@RUB11C3", objBIS.RUB11C3)
                    cmd.Parameters.AddWithValue("@RUB12P1", objBIS.RUB12P1)
                    cmd.Parameters.AddWithValue("@RUB12P2", objBIS.RUB12P2)
                    cmd.Parameters.AddWithValue("@RUB12P3", objBIS.RUB12P3)
                    cmd.Parameters.AddWithValue("@RUB13A1", objBIS.RUB13A1)
                    cmd.Parameters.AddWithValue("@RUB13A2", objBIS.RUB13A2)
                    cmd.Parameters.AddWithValue("@RUB13A3", objBIS.RUB13A3)
                    cmd.Parameters.AddWithValue("@RUB13B1", objBIS.RUB13B1)
                    cmd.Parameters.AddWithValue("@RUB13B2", objBIS.RUB13B2)
                    cmd.Parameters.AddWithValue("@RUB13B3", objBIS.RUB13B3)
                    cmd.Parameters.AddWithValue("@RUB13C1", objBIS.RUB13C1)
                    cmd.Parameters.AddWithValue("@RUB13C2", objBIS.RUB13C2)
                    cmd.Parameters.AddWithValue("@RUB13C3", objBIS.RUB13C3)
                    cmd.Parameters.AddWithValue("@RUB14A1", objBIS.RUB14A1)
                    cmd.Parameters.AddWithValue("@RUB14A2", objBIS.RUB14A2)
                    cmd.Parameters.AddWithValue("@RUB14A3", objBIS.RUB14A3)
                    cmd.Parameters.AddWithValue("@RUB14B1", objBIS.RUB14B1)
                    cmd.Parameters.AddWithValue("@RUB14B2", objBIS.RUB14B2)
                    cmd.Parameters.AddWithValue("@RUB14B3", objBIS.RUB14B3)
                    cmd.Parameters.AddWithValue("@RUB14C1", objBIS.RUB14C1)
                    cmd.Parameters.AddWithValue("@RUB14C2", objBIS.RUB14C2)
                    cmd.Parameters.AddWithValue("@RUB14C3", objBIS.RUB14C3)
                    cmd.Parameters.AddWithValue("@RUB14D1", objBIS.RUB14D1)
                    cmd.Parameters.AddWithValue("@RUB14D2", objBIS.RUB14D2)
                    cmd.Parameters.AddWithValue("@RUB14D3", objBIS.RUB14D3)
                    cmd.Parameters.AddWithValue("@RUB15P1", objBIS.RUB15P1)
                    cmd.Parameters.AddWithValue("@RUB15P2", objBIS.RUB15P2)
                    cmd.Parameters.AddWithValue("@RUB15P3", objBIS.RUB15P3)
                    cmd.Parameters.AddWithValue("@RUB16P1", objBIS.RUB16P1)
                    cmd.Parameters.AddWithValue("@RUB16P2", objBIS.RUB16P2)
                    cmd.Parameters.AddWithValue("@RUB16P3", objBIS.RUB16P3)
                    cmd.Parameters.AddWithValue("@RUB17P1", objBIS.RUB17P1)
                    cmd.Parameters.AddWithValue("@RUB17A1", objBIS.RUB17A1)
                    cmd.Parameters.AddWithValue("@RUB17A2", objBIS.RUB17A2)
                    cmd.Parameters.AddWithValue("@RUB17A3", objBIS.RUB17A3)
                    cmd.Parameters.AddWithValue("@RUB17B1", objBIS.RUB17B1)
                    cmd.Parameters.AddWithValue("@RUB17B2", objBIS.RUB17B2)
                    cmd.Parameters.AddWithValue("@RUB17B3", objBIS.RUB17B3)
                    cmd.Parameters.AddWithValue("@RUB17C1", objBIS.RUB17C1)
                    cmd.Parameters.AddWithValue("@RUB17C2", objBIS.RUB17C2)
                    cmd.Parameters.AddWithValue("@RUB17C3", objBIS.RUB17C3)
                    cmd.Parameters.AddWithValue("@RUB18P1", objBIS.RUB18P1)
                    cmd.Parameters.AddWithValue("@RUB18P2", objBIS.RUB18P2)
                    cmd.Parameters.AddWithValue("@RUB18P3", objBIS.RUB18P3)
                    cmd.Parameters.AddWithValue("@RUB19P1", objBIS.RUB19P1)
                    cmd.Parameters.AddWithValue("@RUB19P2", objBIS.RUB19P2)
                    cmd.Parameters.AddWithValue("@RUB19P3", objBIS.RUB19P3)
                    cmd.Parameters.AddWithValue("@RUB20P1", objBIS.RUB20P1)
                    cmd.Parameters.AddWithValue("@RUB20P2", objBIS.RUB20P2)
                    cmd.Parameters.AddWithValue("@RUB20P3", objBIS.RUB20P3)
                    cmd.Parameters.AddWithValue("@RUB21N1", objBIS.RUB21N1)
                    cmd.Parameters.AddWithValue("@RUB21P1", objBIS.RUB21P1)
                    cmd.Parameters.AddWithValue("@RUB21P2", objBIS.RUB21P2)
                    cmd.Parameters.AddWithValue("@RUB21P3", objBIS.RUB21P3)
                    cmd.Parameters.AddWithValue("@RUB22P1", objBIS.RUB22P1)
                    cmd.Parameters.AddWithValue("@RUB22P2", objBIS.RUB22P2)
                    cmd.Parameters.AddWithValue("@RUB22P3", objBIS.RUB22P3)
                    cmd.Parameters.AddWithValue("@RUB23P1", objBIS.RUB23P1)
                    cmd.Parameters.AddWithValue("@RUB23P2", objBIS.RUB23P2)
                    cmd.Parameters.AddWithValue("@RUB23P3", objBIS.RUB23P3)
                    cmd.Parameters.AddWithValue("@RUB24P1", objBIS.RUB24P1)
                    cmd.Parameters.AddWithValue("@RUB24P2", objBIS.RUB24P2)
                    cmd.Parameters.AddWithValue("@RUB24P3", objBIS.RUB24P3)
                    ' RUBRedniBroj is a separate field from RedniBroj and is bound from its own
                    ' property.
                    cmd.Parameters.AddWithValue("@RUBRedniBroj", objBIS.RUBRedniBroj)
                    cmd.Parameters.AddWithValue("@RUBIznosValuta", objBIS.RUBIznosValuta)
                    cmd.Parameters.AddWithValue("@RUBKursValuta", objBIS.RUBKursValuta)
                    ' A failure on any one item jumps to the Catch, which rolls back the earlier
                    ' items, the delete and the header write.
                    cmd.ExecuteNonQuery()
                Next
                ' The commit comes before the object is touched, so the object only reflects state
                ' that was actually saved.
                tr.Commit()

                ' Only the number is copied back, since a DCV has no Izmena.
                objDCV.BrojDokumenta = Broj
                ' Each item object takes the document's number, matching the keys just written.
                For Each objBIS As clsDCVBIS In objDCV.DCVBIS
                    objBIS.BrojDokumenta = Broj
                Next
            Catch
                ' Rollback discards everything since BeginTransaction, including the header insert
                ' made under a newly drawn number.
                tr.Rollback()
                ' Rethrows the original exception to the caller after the rollback.
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The number of the document made for the declaration (held in BrojOriginalDokumenta), or ""
    ''' when it has none.
    ''' </summary>
    Public Function UcitajBrojDCVZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        ' This is the same helper as for CT2, called with the kind "DCV".
        Return BrojZaDeklaraciju("DCV", BrojDeklaracije)
    End Function

    ''' <summary>
    ''' Both DCV statements reference exactly these parameter names. SqlClient binds by name, so a
    ''' column added to either statement needs a matching AddWithValue here.
    ''' </summary>
    Private Sub DodajParametre(ByVal cmd As SqlCommand, ByVal objDCV As clsDCV, ByVal Broj As String)
        ' Broj carries the newly drawn number when objDCV.BrojDokumenta is still empty.
        cmd.Parameters.AddWithValue("@BrojDokumenta", Broj)
        cmd.Parameters.AddWithValue("@BrojOriginalDokumenta", objDCV.BrojOriginalDokumenta)
        cmd.Parameters.AddWithValue("@OrgJedID", objDCV.OrgJedID)
        cmd.Parameters.AddWithValue("@KorisnikID", objDCV.KorisnikID)
        ' CInt turns TipDokumenta into an integer before AddWithValue infers the parameter type.
        cmd.Parameters.AddWithValue("@TipDokumenta", CInt(objDCV.TipDokumenta))
        cmd.Parameters.AddWithValue("@VrstaDokumentaID", objDCV.VrstaDokumentaID)
        cmd.Parameters.AddWithValue("@Datum", objDCV.Datum)
        cmd.Parameters.AddWithValue("@Pozicija", objDCV.Pozicija)
        cmd.Parameters.AddWithValue("@Opis", objDCV.Opis)
        cmd.Parameters.AddWithValue("@Postupak", objDCV.Postupak)
        cmd.Parameters.AddWithValue("@RUB1P1", objDCV.RUB1P1)
        cmd.Parameters.AddWithValue("@RUB1P2", objDCV.RUB1P2)
        cmd.Parameters.AddWithValue("@RUB1P3", objDCV.RUB1P3)
        cmd.Parameters.AddWithValue("@RUB2P1", objDCV.RUB2P1)
        cmd.Parameters.AddWithValue("@RUB2P2", objDCV.RUB2P2)
        cmd.Parameters.AddWithValue("@RUB2P3", objDCV.RUB2P3)
        cmd.Parameters.AddWithValue("@RUB2P4", objDCV.RUB2P4)
        cmd.Parameters.AddWithValue("@RUB2P5", objDCV.RUB2P5)
        cmd.Parameters.AddWithValue("@RUB2P6", objDCV.RUB2P6)
        ' The column and parameter are named RSBP1, but the value comes from the property RUBSBP1.
        cmd.Parameters.AddWithValue("@RSBP1", objDCV.RUBSBP1)
        cmd.Parameters.AddWithValue("@RUB3P1", objDCV.RUB3P1)
        cmd.Parameters.AddWithValue("@RUB4P1", objDCV.RUB4P1)
        cmd.Parameters.AddWithValue("@RUB5P1", objDCV.RUB5P1)
        cmd.Parameters.AddWithValue("@RUB5P2", objDCV.RUB5P2)
        cmd.Parameters.AddWithValue("@RUB6P1", objDCV.RUB6P1)
        cmd.Parameters.AddWithValue("@RUB7P1", objDCV.RUB7P1)
        cmd.Parameters.AddWithValue("@RUB7A1", objDCV.RUB7A1)
        cmd.Parameters.AddWithValue("@RUB7A2", objDCV.RUB7A2)
        cmd.Parameters.AddWithValue("@RUB7B1", objDCV.RUB7B1)
        cmd.Parameters.AddWithValue("@RUB7B2", objDCV.RUB7B2)
        cmd.Parameters.AddWithValue("@RUB7C1", objDCV.RUB7C1)
        cmd.Parameters.AddWithValue("@RUB7C2", objDCV.RUB7C2)
        cmd.Parameters.AddWithValue("@RUB8P1", objDCV.RUB8P1)
        cmd.Parameters.AddWithValue("@RUB8A1", objDCV.RUB8A1)
        cmd.Parameters.AddWithValue("@RUB8A2", objDCV.RUB8A2)
        cmd.Parameters.AddWithValue("@RUB8B1", objDCV.RUB8B1)
        cmd.Parameters.AddWithValue("@RUB8B2", objDCV.RUB8B2)
        cmd.Parameters.AddWithValue("@RUB9P1", objDCV.RUB9P1)
        cmd.Parameters.AddWithValue("@RUB9A1", objDCV.RUB9A1)
        cmd.Parameters.AddWithValue("@RUB9A2", objDCV.RUB9A2)
        cmd.Parameters.AddWithValue("@RUB9B1", objDCV.RUB9B1)
        cmd.Parameters.AddWithValue("@RUB9B2", objDCV.RUB9B2)
        cmd.Parameters.AddWithValue("@RUB10P1", objDCV.RUB10P1)
        cmd.Parameters.AddWithValue("@RUB10P2", objDCV.RUB10P2)
        cmd.Parameters.AddWithValue("@RUB10P3", objDCV.RUB10P3)
        cmd.Parameters.AddWithValue("@RUB10P4", objDCV.RUB10P4)
    End Sub

End Class
