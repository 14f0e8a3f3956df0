' Loads a document through clsEURData, copies the first EUR row of the returned data set into a
' clsEUR, then adds one clsEURBIS per EURBIS row. Saving first asks clsKorisnikData whether the
' object's KorisnikID may save, and only then hands the object to clsEURData. Each method creates
' its own data objects, so no state is kept between calls.
Imports Logistic.Data
Imports Logistic.Documents
Imports Logistic.General

Public Class clsEURUser

    Public Function UcitajEUR(ByVal BrojDokumenta As String) As clsEUR
        Dim EURd As New clsEURData()
        Dim EUR As New clsEUR
        Try
            ' Only EUR(0) is read and extra rows are ignored. An empty table makes EUR(0) throw,
            ' which ends up in the Catch below.
            Dim DSEUR As DSEUR = EURd.UcitajEUR(BrojDokumenta)
            With EUR
                .BrojDokumenta = DSEUR.EUR(0).BrojDokumenta
                .BrojOriginalDokumenta = DSEUR.EUR(0).BrojOriginalDokumenta
                .OrgJedID = DSEUR.EUR(0).OrgJedID
                .KorisnikID = DSEUR.EUR(0).KorisnikID
                .Pozicija = DSEUR.EUR(0).Pozicija
                .Opis = DSEUR.EUR(0).Opis
                .VrstaDokumentaID = DSEUR.EUR(0).VrstaDokumentaID
                .TipDokumenta = DSEUR.EUR(0).TipDokumenta
                .Datum = DSEUR.EUR(0).Datum
                .Postupak = DSEUR.EUR(0).Postupak
                ' Set to True on every object this method returns; unlike the neighbouring fields,
                ' it is not taken from the data set.
                .Ucitavanje = True
                .Napomena = DSEUR.EUR(0).Napomena
                .Izmena = DSEUR.EUR(0).Izmena

                .RUB1P1 = DSEUR.EUR(0).RUB1P1
                .RUB1P2 = DSEUR.EUR(0).RUB1P2
                .RUB1P3 = DSEUR.EUR(0).RUB1P3
                .RUB1P4 = DSEUR.EUR(0).RUB1P4

                .RUB2P1 = DSEUR.EUR(0).RUB2P1
                .RUB2P2 = DSEUR.EUR(0).RUB2P2
                .RUB2P3 = DSEUR.EUR(0).RUB2P3
                .RUB2P4 = DSEUR.EUR(0).RUB2P4
                .RUB2P5 = DSEUR.EUR(0).RUB2P5

                .RUB3P1 = DSEUR.EUR(0).RUB3P1
                .RUB3P2 = DSEUR.EUR(0).RUB3P2

                .RUB4P1 = DSEUR.EUR(0).RUB4P1
                .RUB5P1 = DSEUR.EUR(0).RUB5P1

                .RUB6P1 = DSEUR.EUR(0).RUB6P1
                .RUB6P2 = DSEUR.EUR(0).RUB6P2
                .RUB6P3 = DSEUR.EUR(0).RUB6P3
                .RUB6P4 = DSEUR.EUR(0).RUB6P4
                .RUB6P6 = DSEUR.EUR(0).RUB6P6
                .RUB6P5 = DSEUR.EUR(0).RUB6P5

                .RUB7P1 = DSEUR.EUR(0).RUB7P1
                .RUB7P2 = DSEUR.EUR(0).RUB7P2
                .RUB7P3 = DSEUR.EUR(0).RUB7P3
                .RUB7P4 = DSEUR.EUR(0).RUB7P4
                .RUB7P5 = DSEUR.EUR(0).RUB7P5
                .RUB7P6 = DSEUR.EUR(0).RUB7P6

                .RUB8P1 = DSEUR.EUR(0).RUB8P1
                .RUB9P1 = DSEUR.EUR(0).RUB9P1
                .RUB10P1 = DSEUR.EUR(0).RUB10P1

                .RUB11P1 = DSEUR.EUR(0).RUB11P1
                .RUB11P2 = DSEUR.EUR(0).RUB11P2
                .RUB11P3 = DSEUR.EUR(0).RUB11P3
                .RUB11P4 = DSEUR.EUR(0).RUB11P4
                .RUB11P5 = DSEUR.EUR(0).RUB11P5
                .RUB11P6 = DSEUR.EUR(0).RUB11P6
                .RUB11P7 = DSEUR.EUR(0).RUB11P7

                .RUB12P1 = DSEUR.EUR(0).RUB12P1
                .RUB12P2 = DSEUR.EUR(0).RUB12P2
                .RUB12P3 = DSEUR.EUR(0).RUB12P3
                .RUB12P4 = DSEUR.EUR(0).RUB12P4
            End With
            ' Runs after the With block has filled the header, over every EURBIS row in table
            ' order with no filter on BrojDokumenta. An empty table leaves the list as the clsEUR
            ' constructor created it.
            For Each R As DSEUR.EURBISRow In DSEUR.EURBIS
                Dim EURBIS As New clsEURBIS
                With EURBIS
                    .BrojDokumenta = R.BrojDokumenta
                    .RedniBroj = R.RedniBroj
                    .RUB1P1 = R.RUB1P1
                    .RUB1P2 = R.RUB1P2
                    .RUB1P3 = R.RUB1P3
                    .RUB1P4 = R.RUB1P4
                    .RUB1P5 = R.RUB1P5

                    .RUB2P1 = R.RUB2P1
                    .RUB2P2 = R.RUB2P2
                    .RUB2P3 = R.RUB2P3
                    .RUB2P4 = R.RUB2P4
                    .RUB2P5 = R.RUB2P5
                    .RUB2P6 = R.RUB2P6

                    .RUBSIG1 = R.RUBSIG1
                    .RUBSIG2 = R.RUBSIG2

                End With
                ' The item is added only after its With block, so the list receives fully copied
                ' items; a new clsEURBIS per row keeps the entries distinct.
                EUR.EURBIS.Add(EURBIS)
            Next
            Return EUR
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message)
        End Try
    End Function

    Public Sub SnimiEUR(ByVal objEUR As clsEUR)
        Dim KorisnikData As New clsKorisnikData
        ' The check runs before clsEURData is created. When ProveriKorisnikaZaSnimanje returns
        ' False for objEUR.KorisnikID, the exception stops the method and clsEURData.SnimiEUR is
        ' never called.
        If Not KorisnikData.ProveriKorisnikaZaSnimanje(objEUR.KorisnikID) Then
            Throw New System.Exception("Korisnik nema pravo da menja dokument!")
        End If
        Dim EURd As New clsEURData()
        EURd.SnimiEUR(objEUR)
    End Sub

    Public Function UcitajBrojEURZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        Dim EURd As New clsEURData()
        Return EURd.UcitajBrojEURZaDeklaraciju(BrojDeklaracije)
    End Function

End Class
