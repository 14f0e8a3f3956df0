' Acts as a thin layer between callers and clsEURCNData for one kind of document, passing calls
' through and adding only object mapping and a permission check. Loading reads a DSEURCN dataset,
' then copies the first row field by field into a new clsEURCN object. Saving first asks
' clsKorisnikData whether the document's user may save, and only then hands the object to the data
' layer. The third method forwards a declaration number to the data layer and returns its string
' unchanged.
Imports Logistic.Data
Imports Logistic.Documents
Imports Logistic.General

Public Class clsEURCNUser

#Region "EURCN"

    ''' <summary>
    ''' Builds a fresh clsEURCN from the first EURCN row of the returned dataset. If that table has
    ''' no rows, indexing row 0 throws, and the Catch turns this into an exception. Any further rows
    ''' are ignored.
    ''' </summary>
    Public Function UcitajEURCN(ByVal BrojDokumenta As String) As clsEURCN
        Dim tblData As New clsEURCNData
        Dim dokEURCN As New clsEURCN
        Try
            Dim dsEURCN As DSEURCN = tblData.UcitajEURCN(BrojDokumenta)
            With dokEURCN
                .BrojDokumenta = dsEURCN.EURCN(0).BrojDokumenta
                .BrojOriginalDokumenta = dsEURCN.EURCN(0).BrojOriginalDokumenta
                .OrgJedID = dsEURCN.EURCN(0).OrgJedID
                .KorisnikID = dsEURCN.EURCN(0).KorisnikID
                .Pozicija = dsEURCN.EURCN(0).Pozicija
                .Opis = dsEURCN.EURCN(0).Opis
                .VrstaDokumentaID = dsEURCN.EURCN(0).VrstaDokumentaID
                ' The row value is converted to the TipDokumenta enum with CType.
                .TipDokumenta = CType(dsEURCN.EURCN(0).TipDokumenta, TipDokumenta)
                .Datum = dsEURCN.EURCN(0).Datum
                .Postupak = dsEURCN.EURCN(0).Postupak
                ' This is the only place in the shown code where Ucitavanje is set, and it is
                ' always True here.
                .Ucitavanje = True
                .Napomena = dsEURCN.EURCN(0).Napomena
                .Izmena = dsEURCN.EURCN(0).Izmena
                ' The RUB fields are copied one to one from the row under the same names, so a
                ' field added to the row needs a matching line here to reach the object.
                .RUB0P1 = dsEURCN.EURCN(0).RUB0P1
                .RUB1P1 = dsEURCN.EURCN(0).RUB1P1
                .RUB1P1 = dsEURCN.EURCN(0).RUB1P1
                .RUB1P2 = dsEURCN.EURCN(0).RUB1P2
                .RUB1P3 = dsEURCN.EURCN(0).RUB1P3
                .RUB1P4 = dsEURCN.EURCN(0).RUB1P4
                .RUB2P1 = dsEURCN.EURCN(0).RUB2P1
                .RUB2P2 = dsEURCN.EURCN(0).RUB2P2
                .RUB2P3 = dsEURCN.EURCN(0).RUB2P3
                .RUB2P4 = dsEURCN.EURCN(0).RUB2P4
                .RUB3P1 = dsEURCN.EURCN(0).RUB3P1
                .RUB3P2 = dsEURCN.EURCN(0).RUB3P2
                .RUB3P3 = dsEURCN.EURCN(0).RUB3P3
                .RUB3P4 = dsEURCN.EURCN(0).RUB3P4
                .RUB3P5 = dsEURCN.EURCN(0).RUB3P5
                .RUB3P11 = dsEURCN.EURCN(0).RUB3P11
                .RUB3P12 = dsEURCN.EURCN(0).RUB3P12
                .RUB3P13 = dsEURCN.EURCN(0).RUB3P13
                .RUB3P14 = dsEURCN.EURCN(0).RUB3P14
                .RUB3P15 = dsEURCN.EURCN(0).RUB3P15
                .RUB4P1 = dsEURCN.EURCN(0).RUB4P1
                .RUB4P2 = dsEURCN.EURCN(0).RUB4P2
                .RUB4P3 = dsEURCN.EURCN(0).RUB4P3
                .RUB4P4 = dsEURCN.EURCN(0).RUB4P4
                .RUB4P5 = dsEURCN.EURCN(0).RUB4P5
                .RUB4P6 = dsEURCN.EURCN(0).RUB4P6
                .RUB5P1 = dsEURCN.EURCN(0).RUB5P1
                .RUB5P2 = dsEURCN.EURCN(0).RUB5P2
                .RUB5P3 = dsEURCN.EURCN(0).RUB5P3
                .RUB5P4 = dsEURCN.EURCN(0).RUB5P4
                .RUB5P5 = dsEURCN.EURCN(0).RUB5P5
                .RUB5P6 = dsEURCN.EURCN(0).RUB5P6
                .RUB6P1 = dsEURCN.EURCN(0).RUB6P1
                .RUB7P1 = dsEURCN.EURCN(0).RUB7P1
                .RUB8P1 = dsEURCN.EURCN(0).RUB8P1
                .RUB9P1 = dsEURCN.EURCN(0).RUB9P1
                .RUB10P1 = dsEURCN.EURCN(0).RUB10P1
                .RUB11P1 = dsEURCN.EURCN(0).RUB11P1
                .RUB12P1 = dsEURCN.EURCN(0).RUB12P1
                .RUB13P1 = dsEURCN.EURCN(0).RUB13P1
                .RUB13P2 = dsEURCN.EURCN(0).RUB13P2
                .RUB13P3 = dsEURCN.EURCN(0).RUB13P3
                .RUB13P4 = dsEURCN.EURCN(0).RUB13P4
                .RUB13P5 = dsEURCN.EURCN(0).RUB13P5
                .RUB14P1 = dsEURCN.EURCN(0).RUB14P1
                .RUB14P2 = dsEURCN.EURCN(0).RUB14P2
                .RUB14P3 = dsEURCN.EURCN(0).RUB14P3
                .RUB14P4 = dsEURCN.EURCN(0).RUB14P4
                .RUB14P5 = dsEURCN.EURCN(0).RUB14P5
                .RUB14P6 = dsEURCN.EURCN(0).RUB14P6
                .RUB14P7 = dsEURCN.EURCN(0).RUB14P7
            End With
            Return dokEURCN
        Catch ex As System.Exception
            ' Callers get a plain System.Exception with only the original message, not the
            ' original exception type.
            Throw New System.Exception(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' The permission check runs before any data-layer save, so a refused user leaves stored data
    ''' as it was.
    ''' </summary>
    Public Sub SnimiEURCN(ByVal objEURCN As clsEURCN)

        Dim tblKorisnik As New clsKorisnikData
        ' The check uses the KorisnikID stored on the object being saved, not a separately passed
        ' user.
        If tblKorisnik.ProveriKorisnikaZaSnimanje(objEURCN.KorisnikID) = False Then
            Throw New System.Exception("Korisnik nema pravo da menja dokument!")
        End If

        Dim tblData As New clsEURCNData

        tblData.SnimiEURCN(objEURCN)

    End Sub

    ''' <summary>
    ''' Passes through without a Try block, so exceptions from the data layer reach the caller as
    ''' they are.
    ''' </summary>
    Public Function UcitajBrojEURCNZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        Dim tblData As New clsEURCNData
        Return (tblData.UcitajBrojEURCNZaDeklaraciju(BrojDeklaracije))
    End Function

#End Region
End Class
