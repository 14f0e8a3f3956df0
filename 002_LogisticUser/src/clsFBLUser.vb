' Loads an FBL document from the data layer into a clsFBL object, and saves one back after a
' permission check. UcitajFBL asks clsFBLData for a DSFBL dataset, reads only the first row of its
' FBL table and copies each column onto a new clsFBL. SnimiFBL asks clsKorisnikData whether the
' document's KorisnikID may save, and only then hands the object to clsFBLData. Nothing is kept
' between calls: each method creates its own data-layer object.
Imports Logistic.Documents
Imports Logistic.Data
Imports Logistic.General

Public Class clsFBLUser

    ''' <summary>
    ''' Only row 0 of the FBL table is used, so any further rows are ignored. If the dataset has no
    ''' rows, indexing row 0 throws, and the catch below turns that into a plain Exception.
    ''' </summary>
    Public Function UcitajFBL(ByVal BrojDokumenta As String) As clsFBL
        Dim FBLData As New Logistic.Data.clsFBLData
        Dim objFBL As New clsFBL
        Try
            Dim DSFBL As Logistic.General.DSFBL
            DSFBL = FBLData.UcitajFBL(BrojDokumenta)

            With objFBL
                .BrojDokumenta = DSFBL.FBL(0).BrojDokumenta
                .BrojOriginalDokumenta = DSFBL.FBL(0).BrojOriginalDokumenta
                .OrgJedID = DSFBL.FBL(0).OrgJedID
                .KorisnikID = DSFBL.FBL(0).KorisnikID
                .Pozicija = DSFBL.FBL(0).Pozicija
                .Opis = DSFBL.FBL(0).Opis
                .VrstaDokumentaID = DSFBL.FBL(0).VrstaDokumentaID
                .TipDokumenta = DSFBL.FBL(0).TipDokumenta
                .Datum = DSFBL.FBL(0).Datum
                .Postupak = DSFBL.FBL(0).Postupak

                ' Ucitavanje is switched on partway through the copy. The header fields are
                ' assigned before it, and Napomena, Izmena and all the numbered R fields after it.
                ' Moving this line changes which assignments run with the flag set.
                .Ucitavanje = True

                .Napomena = DSFBL.FBL(0).Napomena
                .Izmena = DSFBL.FBL(0).Izmena

                .R1P1 = DSFBL.FBL(0).R1P1
                .R1P2 = DSFBL.FBL(0).R1P2
                .R1P3 = DSFBL.FBL(0).R1P3
                .R1P4 = DSFBL.FBL(0).R1P4
                .R1P5 = DSFBL.FBL(0).R1P5
                .R2P1 = DSFBL.FBL(0).R2P1
                .R2P2 = DSFBL.FBL(0).R2P2
                .R2P3 = DSFBL.FBL(0).R2P3
                .R2P4 = DSFBL.FBL(0).R2P4
                .R2P5 = DSFBL.FBL(0).R2P5
                .R3P1 = DSFBL.FBL(0).R3P1
                .R3P2 = DSFBL.FBL(0).R3P2
                .R3P3 = DSFBL.FBL(0).R3P3
                .R3P4 = DSFBL.FBL(0).R3P4
                .R3P5 = DSFBL.FBL(0).R3P5
                .R4P1 = DSFBL.FBL(0).R4P1
                .R4P2 = DSFBL.FBL(0).R4P2
                .R4P3 = DSFBL.FBL(0).R4P3
                .R4P4 = DSFBL.FBL(0).R4P4
                .R4P5 = DSFBL.FBL(0).R4P5
                .R4P6 = DSFBL.FBL(0).R4P6
                .R4P7 = DSFBL.FBL(0).R4P7
                .R4P8 = DSFBL.FBL(0).R4P8
                .R4P9 = DSFBL.FBL(0).R4P9
                .R4P10 = DSFBL.FBL(0).R4P10
                .R4P11 = DSFBL.FBL(0).R4P11
                .R4P12 = DSFBL.FBL(0).R4P12
                .R4P13 = DSFBL.FBL(0).R4P13
                .R5P1 = DSFBL.FBL(0).R5P1
                .R6P1 = DSFBL.FBL(0).R6P1
                .R7P1 = DSFBL.FBL(0).R7P1
                .R8P1 = DSFBL.FBL(0).R8P1
                .R10P1 = DSFBL.FBL(0).R10P1
                .R10P2 = DSFBL.FBL(0).R10P2
                .R10P3 = DSFBL.FBL(0).R10P3
                .R10P4 = DSFBL.FBL(0).R10P4
                .R10P5 = DSFBL.FBL(0).R10P5
                .R10P6 = DSFBL.FBL(0).R10P6
                .R10P7 = DSFBL.FBL(0).R10P7
                .R10P8 = DSFBL.FBL(0).R10P8
                .R10P9 = DSFBL.FBL(0).R10P9
                .R10P10 = DSFBL.FBL(0).R10P10
                .R10P11 = DSFBL.FBL(0).R10P11
                .R10P12 = DSFBL.FBL(0).R10P12
                .R10P13 = DSFBL.FBL(0).R10P13
                .R10P14 = DSFBL.FBL(0).R10P14
                .R10P15 = DSFBL.FBL(0).R10P15
                .R10P16 = DSFBL.FBL(0).R10P16
                .R10P17 = DSFBL.FBL(0).R10P17
                .R10P18 = DSFBL.FBL(0).R10P18
                .R10P19 = DSFBL.FBL(0).R10P19
                .R10P20 = DSFBL.FBL(0).R10P20
                .R11P1 = DSFBL.FBL(0).R11P1
                .R11P2 = DSFBL.FBL(0).R11P2
                .R12P1 = DSFBL.FBL(0).R12P1
                .R13P1 = DSFBL.FBL(0).R13P1
                .R14P1 = DSFBL.FBL(0).R14P1
                .R15P1 = DSFBL.FBL(0).R15P1
                .R15P2 = DSFBL.FBL(0).R15P2
                .R16P1 = DSFBL.FBL(0).R16P1
                .R17P1 = DSFBL.FBL(0).R17P1
                .R17P2 = DSFBL.FBL(0).R17P2
                .R17P3 = DSFBL.FBL(0).R17P3
                .R18P1 = DSFBL.FBL(0).R18P1
                .R18P2 = DSFBL.FBL(0).R18P2
                .R18P3 = DSFBL.FBL(0).R18P3
                .R18P4 = DSFBL.FBL(0).R18P4
                .R18P5 = DSFBL.FBL(0).R18P5

            End With
            Return objFBL
        Catch ex As Exception
            ' Only the message is carried over. The original exception type, its stack trace and
            ' its inner exception are dropped, so callers can only catch a general Exception.
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' The permission check uses the KorisnikID stored on the document itself and runs before the
    ''' save object is created. If the check fails, the method throws and nothing is written.
    ''' </summary>
    Public Sub SnimiFBL(objFBL As clsFBL)
        Dim KorisnikData As New clsKorisnikData
        If Not KorisnikData.ProveriKorisnikaZaSnimanje(objFBL.KorisnikID) Then Throw New Exception("Korisnik nema pravo da menja dokument!")
        Dim FBLData As New clsFBLData
        FBLData.SnimiFBL(objFBL)
    End Sub
End Class
