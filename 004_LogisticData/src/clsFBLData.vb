' Loads and saves FBL documents, each one row of dbo.FBL keyed by BrojDokumenta. UcitajFBL reads
' the row into a DSFBL. SnimiFBL writes a clsFBL in one transaction: it draws a number for a new
' document, chooses SqlInsert or SqlUpdate, binds values through DodajParametre and reads back the
' change stamp. Two status columns and the Datum2 timestamp are set by the SQL itself, not by the
' caller. The object gets its number and stamp only once the commit succeeds.
Imports Logistic.Documents
Imports Logistic.General

''' <summary>
''' FBL documents, one row each in dbo.FBL.
''' </summary>
Public Class clsFBLData

    ''' <summary>
    ''' EPDStatus and ERPStatus are fixed to 0 and Datum2 to the server's GETDATE() inside VALUES,
    ''' so no parameters exist for them. Columns and values still pair by position, so a new column
    ''' means editing both lists at the same place.
    ''' </summary>
    Private Const SqlInsert As String = "INSERT INTO dbo.FBL (BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, " & _
        "EPDStatus, ERPStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, Napomena, " & _
        "R1P1, R1P2, R1P3, R1P4, R1P5, R2P1, R2P2, R2P3, R2P4, R2P5, R3P1, R3P2, R3P3, R3P4, R3P5, R4P1, " & _
        "R4P2, R4P3, R4P4, R4P5, R4P6, R4P7, R4P8, R4P9, R4P10, R4P11, R4P12, R4P13, R5P1, R6P1, R7P1, " & _
        "R8P1, R10P1, R10P2, R10P3, R10P4, R10P5, R10P6, R10P7, R10P8, R10P9, R10P10, R10P11, R10P12, " & _
        "R10P13, R10P14, R10P15, R10P16, R10P17, R10P18, R10P19, R10P20, R11P1, R11P2, R12P1, R13P1, " & _
        "R14P1, R15P1, R15P2, R16P1, R17P1, R17P2, R17P3, R18P1, R18P2, R18P3, R18P4, R18P5) " & _
        "VALUES (@BrojDokumenta, @BrojOriginalDokumenta, @OrgJedID, @KorisnikID, @TipDokumenta, 0, 0, " & _
        "@VrstaDokumentaID, @Datum, GETDATE(), @Pozicija, @Opis, @Postupak, @Napomena, @R1P1, @R1P2, " & _
        "@R1P3, @R1P4, @R1P5, @R2P1, @R2P2, @R2P3, @R2P4, @R2P5, @R3P1, @R3P2, @R3P3, @R3P4, @R3P5, " & _
        "@R4P1, @R4P2, @R4P3, @R4P4, @R4P5, @R4P6, @R4P7, @R4P8, @R4P9, @R4P10, @R4P11, @R4P12, @R4P13, " & _
        "@R5P1, @R6P1, @R7P1, @R8P1, @R10P1, @R10P2, @R10P3, @R10P4, @R10P5, @R10P6, @R10P7, @R10P8, " & _
        "@R10P9, @R10P10, @R10P11, @R10P12, @R10P13, @R10P14, @R10P15, @R10P16, @R10P17, @R10P18, " & _
        "@R10P19, @R10P20, @R11P1, @R11P2, @R12P1, @R13P1, @R14P1, @R15P1, @R15P2, @R16P1, @R17P1, " & _
        "@R17P2, @R17P3, @R18P1, @R18P2, @R18P3, @R18P4, @R18P5)"

    ''' <summary>
    ''' Leaves EPDStatus and ERPStatus as they are, so a stored document keeps its status values
    ''' across saves, while Datum2 is reset to the server time on every update; BrojDokumenta only
    ''' locates the row.
    ''' </summary>
    Private Const SqlUpdate As String = "UPDATE dbo.FBL SET BrojOriginalDokumenta = @BrojOriginalDokumenta, OrgJedID = @OrgJedID, " & _
        "KorisnikID = @KorisnikID, TipDokumenta = @TipDokumenta, VrstaDokumentaID = @VrstaDokumentaID, " & _
        "Datum = @Datum, Datum2 = GETDATE(), Pozicija = @Pozicija, Opis = @Opis, Postupak = @Postupak, " & _
        "Napomena = @Napomena, R1P1 = @R1P1, R1P2 = @R1P2, R1P3 = @R1P3, R1P4 = @R1P4, R1P5 = @R1P5, " & _
        "R2P1 = @R2P1, R2P2 = @R2P2, R2P3 = @R2P3, R2P4 = @R2P4, R2P5 = @R2P5, R3P1 = @R3P1, " & _
        "R3P2 = @R3P2, R3P3 = @R3P3, R3P4 = @R3P4, R3P5 = @R3P5, R4P1 = @R4P1, R4P2 = @R4P2, " & _
        "R4P3 = @R4P3, R4P4 = @R4P4, R4P5 = @R4P5, R4P6 = @R4P6, R4P7 = @R4P7, R4P8 = @R4P8, " & _
        "R4P9 = @R4P9, R4P10 = @R4P10, R4P11 = @R4P11, R4P12 = @R4P12, R4P13 = @R4P13, R5P1 = @R5P1, " & _
        "R6P1 = @R6P1, R7P1 = @R7P1, R8P1 = @R8P1, R10P1 = @R10P1, R10P2 = @R10P2, R10P3 = @R10P3, " & _
        "R10P4 = @R10P4, R10P5 = @R10P5, R10P6 = @R10P6, R10P7 = @R10P7, R10P8 = @R10P8, R10P9 = @R10P9, " & _
        "R10P10 = @R10P10, R10P11 = @R10P11, R10P12 = @R10P12, R10P13 = @R10P13, R10P14 = @R10P14, " & _
        "R10P15 = @R10P15, R10P16 = @R10P16, R10P17 = @R10P17, R10P18 = @R10P18, R10P19 = @R10P19, " & _
        "R10P20 = @R10P20, R11P1 = @R11P1, R11P2 = @R11P2, R12P1 = @R12P1, R13P1 = @R13P1, " & _
        "R14P1 = @R14P1, R15P1 = @R15P1, R15P2 = @R15P2, R16P1 = @R16P1, R17P1 = @R17P1, R17P2 = @R17P2, " & _
        "R17P3 = @R17P3, R18P1 = @R18P1, R18P2 = @R18P2, R18P3 = @R18P3, R18P4 = @R18P4, R18P5 = @R18P5 " & _
        "WHERE BrojDokumenta = @BrojDokumenta"

    Public Function UcitajFBL(ByVal BrojDokumenta As String) As DSFBL
        Dim ds As New DSFBL
        ' When no row has the number, the returned dataset holds an empty FBL table, never
        ' Nothing.
        Napuni(ds.FBL, "SELECT * FROM dbo.FBL WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>
    ''' A document with no number gets the next free one and is inserted; a stored one is updated
    ''' once its Izmena (when given) matches the stored one. The number and the new Izmena are
    ''' written back to objFBL.
    ''' </summary>
    Public Sub SnimiFBL(ByVal objFBL As clsFBL)
        ' One connection per save, closed at End Using whether the save commits or throws.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' The number draw, the write and the stamp read share this transaction and commit
            ' together.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Dim Broj As String = objFBL.BrojDokumenta
                ' VB treats a Nothing string as equal to "", so both draw a new number.
                If Broj = "" Then Broj = NoviBrojDokumenta(cn, tr, "FBL")

                ' IzmenaZaSnimanje gets objFBL.BrojDokumenta, still "" for a new document, while
                ' Broj holds the drawn number; Nothing picks SqlInsert, anything else SqlUpdate.
                ' On the update path Datum2 moves to the server time of this save.
                Dim cmd As New SqlCommand(If(IzmenaZaSnimanje(cn, tr, "FBL", objFBL.BrojDokumenta, objFBL.Izmena) Is Nothing, SqlInsert, SqlUpdate), cn, tr)
                ' Broj, the possibly new number, feeds @BrojDokumenta for either statement.
                DodajParametre(cmd, objFBL, Broj)
                cmd.ExecuteNonQuery()

                ' Read inside the transaction after the write, so the stamp belongs to the row
                ' this save produced.
                Dim Izmena As Byte() = IzmenaDokumenta(cn, tr, "FBL", Broj)
                tr.Commit()

                ' Written back only after Commit; a failed save leaves the object unchanged so the
                ' caller can retry it.
                objFBL.BrojDokumenta = Broj
                objFBL.Izmena = Izmena
            Catch
                ' Rollback undoes the whole save; Throw rethrows with the original stack trace.
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Binds only caller-supplied values; the SQL sets EPDStatus, ERPStatus and Datum2 itself, so
    ''' none are added for them. Binding is by name: a name that differs from its placeholder leaves
    ''' that placeholder unbound, and SQL Server rejects the statement.
    ''' </summary>
    Private Sub DodajParametre(ByVal cmd As SqlCommand, ByVal objFBL As clsFBL, ByVal Broj As String)
        cmd.Parameters.AddWithValue("@BrojDokumenta", Broj)
        cmd.Parameters.AddWithValue("@BrojOriginalDokumenta", objFBL.BrojOriginalDokumenta)
        cmd.Parameters.AddWithValue("@OrgJedID", objFBL.OrgJedID)
        cmd.Parameters.AddWithValue("@KorisnikID", objFBL.KorisnikID)
        ' CInt sends TipDokumenta as a plain Integer value.
        cmd.Parameters.AddWithValue("@TipDokumenta", CInt(objFBL.TipDokumenta))
        cmd.Parameters.AddWithValue("@VrstaDokumentaID", objFBL.VrstaDokumentaID)
        cmd.Parameters.AddWithValue("@Datum", objFBL.Datum)
        cmd.Parameters.AddWithValue("@Pozicija", objFBL.Pozicija)
        cmd.Parameters.AddWithValue("@Opis", objFBL.Opis)
        cmd.Parameters.AddWithValue("@Postupak", objFBL.Postupak)
        cmd.Parameters.AddWithValue("@Napomena", objFBL.Napomena)
        cmd.Parameters.AddWithValue("@R1P1", objFBL.R1P1)
        cmd.Parameters.AddWithValue("@R1P2", objFBL.R1P2)
        cmd.Parameters.AddWithValue("@R1P3", objFBL.R1P3)
        cmd.Parameters.AddWithValue("@R1P4", objFBL.R1P4)
        cmd.Parameters.AddWithValue("@R1P5", objFBL.R1P5)
        cmd.Parameters.AddWithValue("@R2P1", objFBL.R2P1)
        cmd.Parameters.AddWithValue("@R2P2", objFBL.R2P2)
        cmd.Parameters.AddWithValue("@R2P3", objFBL.R2P3)
        cmd.Parameters.AddWithValue("@R2P4", objFBL.R2P4)
        cmd.Parameters.AddWithValue("@R2P5", objFBL.R2P5)
        cmd.Parameters.AddWithValue("@R3P1", objFBL.R3P1)
        cmd.Parameters.AddWithValue("@R3P2", objFBL.R3P2)
        cmd.Parameters.AddWithValue("@R3P3", objFBL.R3P3)
        cmd.Parameters.AddWithValue("@R3P4", objFBL.R3P4)
        cmd.Parameters.AddWithValue("@R3P5", objFBL.R3P5)
        cmd.Parameters.AddWithValue("@R4P1", objFBL.R4P1)
        cmd.Parameters.AddWithValue("@R4P2", objFBL.R4P2)
        cmd.Parameters.AddWithValue("@R4P3", objFBL.R4P3)
        cmd.Parameters.AddWithValue("@R4P4", objFBL.R4P4)
        cmd.Parameters.AddWithValue("@R4P5", objFBL.R4P5)
        cmd.Parameters.AddWithValue("@R4P6", objFBL.R4P6)
        cmd.Parameters.AddWithValue("@R4P7", objFBL.R4P7)
        cmd.Parameters.AddWithValue("@R4P8", objFBL.R4P8)
        cmd.Parameters.AddWithValue("@R4P9", objFBL.R4P9)
        cmd.Parameters.AddWithValue("@R4P10", objFBL.R4P10)
        cmd.Parameters.AddWithValue("@R4P11", objFBL.R4P11)
        cmd.Parameters.AddWithValue("@R4P12", objFBL.R4P12)
        cmd.Parameters.AddWithValue("@R4P13", objFBL.R4P13)
        cmd.Parameters.AddWithValue("@R5P1", objFBL.R5P1)
        cmd.Parameters.AddWithValue("@R6P1", objFBL.R6P1)
        cmd.Parameters.AddWithValue("@R7P1", objFBL.R7P1)
        cmd.Parameters.AddWithValue("@R8P1", objFBL.R8P1)
        cmd.Parameters.AddWithValue("@R10P1", objFBL.R10P1)
        cmd.Parameters.AddWithValue("@R10P2", objFBL.R10P2)
        cmd.Parameters.AddWithValue("@R10P3", objFBL.R10P3)
        cmd.Parameters.AddWithValue("@R10P4", objFBL.R10P4)
        cmd.Parameters.AddWithValue("@R10P5", objFBL.R10P5)
        cmd.Parameters.AddWithValue("@R10P6", objFBL.R10P6)
        cmd.Parameters.AddWithValue("@R10P7", objFBL.R10P7)
        cmd.Parameters.AddWithValue("@R10P8", objFBL.R10P8)
        cmd.Parameters.AddWithValue("@R10P9", objFBL.R10P9)
        cmd.Parameters.AddWithValue("@R10P10", objFBL.R10P10)
        cmd.Parameters.AddWithValue("@R10P11", objFBL.R10P11)
        cmd.Parameters.AddWithValue("@R10P12", objFBL.R10P12)
        cmd.Parameters.AddWithValue("@R10P13", objFBL.R10P13)
        cmd.Parameters.AddWithValue("@R10P14", objFBL.R10P14)
        cmd.Parameters.AddWithValue("@R10P15", objFBL.R10P15)
        cmd.Parameters.AddWithValue("@R10P16", objFBL.R10P16)
        cmd.Parameters.AddWithValue("@R10P17", objFBL.R10P17)
        cmd.Parameters.AddWithValue("@R10P18", objFBL.R10P18)
        cmd.Parameters.AddWithValue("@R10P19", objFBL.R10P19)
        cmd.Parameters.AddWithValue("@R10P20", objFBL.R10P20)
        cmd.Parameters.AddWithValue("@R11P1", objFBL.R11P1)
        cmd.Parameters.AddWithValue("@R11P2", objFBL.R11P2)
        cmd.Parameters.AddWithValue("@R12P1", objFBL.R12P1)
        cmd.Parameters.AddWithValue("@R13P1", objFBL.R13P1)
        cmd.Parameters.AddWithValue("@R14P1", objFBL.R14P1)
        cmd.Parameters.AddWithValue("@R15P1", objFBL.R15P1)
        cmd.Parameters.AddWithValue("@R15P2", objFBL.R15P2)
        cmd.Parameters.AddWithValue("@R16P1", objFBL.R16P1)
        cmd.Parameters.AddWithValue("@R17P1", objFBL.R17P1)
        cmd.Parameters.AddWithValue("@R17P2", objFBL.R17P2)
        cmd.Parameters.AddWithValue("@R17P3", objFBL.R17P3)
        cmd.Parameters.AddWithValue("@R18P1", objFBL.R18P1)
        cmd.Parameters.AddWithValue("@R18P2", objFBL.R18P2)
        cmd.Parameters.AddWithValue("@R18P3", objFBL.R18P3)
        cmd.Parameters.AddWithValue("@R18P4", objFBL.R18P4)
        cmd.Parameters.AddWithValue("@R18P5", objFBL.R18P5)
    End Sub

End Class
