' Reads a document through clsDCVData and copies it from the returned typed data set into a clsDCV
' object. The first DCV row fills the header fields, and every DCVBIS row becomes a clsDCVBIS item
' appended to the object's DCVBIS list. Saving and the lookup by BrojDeklaracije go straight to
' clsDCVData with no mapping. Each method builds its own data object, so the class holds no state
' between calls.
Imports Logistic.Data
Imports Logistic.Documents
Imports Logistic.General

Public Class clsDCVUser

    ''' <summary>
    ''' Builds the object in two passes over one data set: the header from DCV(0), then child items
    ''' from DCVBIS in table order. The returned list therefore follows the order in which the data
    ''' layer put the rows.
    ''' </summary>
    Public Function UcitajDCV(ByVal BrojDokumenta As String) As clsDCV
        Dim DCVd As New clsDCVData()
        Dim DCV As New clsDCV
        ' Everything from the load to the last field copy sits in this Try, so a failure anywhere
        ' gives the caller no partially filled object.
        Try
            ' Only row 0 of the DCV table is read and any further rows are ignored. An empty table
            ' makes DCV(0) throw, which the Catch below turns into a plain exception.
            Dim DSDCV As DSDCV = DCVd.UcitajDCV(BrojDokumenta)
            With DCV
                .BrojDokumenta = DSDCV.DCV(0).BrojDokumenta
                .BrojOriginalDokumenta = DSDCV.DCV(0).BrojOriginalDokumenta
                .OrgJedID = DSDCV.DCV(0).OrgJedID
                .KorisnikID = DSDCV.DCV(0).KorisnikID
                .Pozicija = DSDCV.DCV(0).Pozicija
                .Opis = DSDCV.DCV(0).Opis
                .VrstaDokumentaID = DSDCV.DCV(0).VrstaDokumentaID
                .TipDokumenta = DSDCV.DCV(0).TipDokumenta
                .Datum = DSDCV.DCV(0).Datum
                .Postupak = DSDCV.DCV(0).Postupak
                .RUB1P1 = DSDCV.DCV(0).RUB1P1
                .RUB1P2 = DSDCV.DCV(0).RUB1P2
                .RUB1P3 = DSDCV.DCV(0).RUB1P3
                .RUB2P1 = DSDCV.DCV(0).RUB2P1
                .RUB2P2 = DSDCV.DCV(0).RUB2P2
                .RUB2P3 = DSDCV.DCV(0).RUB2P3
                .RUB2P4 = DSDCV.DCV(0).RUB2P4
                .RUB2P5 = DSDCV.DCV(0).RUB2P5
                .RUB2P6 = DSDCV.DCV(0).RUB2P6
                .RUBSBP1 = DSDCV.DCV(0).RSBP1
                .RUB3P1 = DSDCV.DCV(0).RUB3P1
                .RUB4P1 = DSDCV.DCV(0).RUB4P1
                .RUB5P1 = DSDCV.DCV(0).RUB5P1
                .RUB5P2 = DSDCV.DCV(0).RUB5P2
                .RUB6P1 = DSDCV.DCV(0).RUB6P1
                .RUB7P1 = DSDCV.DCV(0).RUB7P1
                .RUB7A1 = DSDCV.DCV(0).RUB7A1
                .RUB7A2 = DSDCV.DCV(0).RUB7A2
                .RUB7B1 = DSDCV.DCV(0).RUB7B1
                .RUB7B2 = DSDCV.DCV(0).RUB7B2
                .RUB7C1 = DSDCV.DCV(0).RUB7C1
                .RUB7C2 = DSDCV.DCV(0).RUB7C2
                .RUB8P1 = DSDCV.DCV(0).RUB8P1
                .RUB8A1 = DSDCV.DCV(0).RUB8A1
                .RUB8A2 = DSDCV.DCV(0).RUB8A2
                .RUB8B1 = DSDCV.DCV(0).RUB8B1
                .RUB8B2 = DSDCV.DCV(0).RUB8B2
                .RUB9P1 = DSDCV.DCV(0).RUB9P1
                .RUB9A1 = DSDCV.DCV(0).RUB9A1
                .RUB9A2 = DSDCV.DCV(0).RUB9A2
                .RUB9B1 = DSDCV.DCV(0).RUB9B1
                .RUB9B2 = DSDCV.DCV(0).RUB9B2
                .RUB10P1 = DSDCV.DCV(0).RUB10P1
                .RUB10P2 = DSDCV.DCV(0).RUB10P2
                .RUB10P3 = DSDCV.DCV(0).RUB10P3
                .RUB10P4 = DSDCV.DCV(0).RUB10P4
                ' Every row in the DCVBIS table is taken, with no check that its BrojDokumenta
                ' matches the header, so the rows attached are exactly what UcitajDCV returned. An
                ' empty table adds no items here.
                For Each R As DSDCV.DCVBISRow In DSDCV.DCVBIS
                    ' A new clsDCVBIS per row keeps the items independent; reusing one instance
                    ' would make every list entry the same object holding the last row's values.
                    Dim DCVBIS As New clsDCVBIS
                    DCVBIS.BrojDokumenta = R.BrojDokumenta
                    DCVBIS.RedniBroj = R.RedniBroj
                    DCVBIS.RUBSB2 = R.RUBSB2
                    DCVBIS.RUBNP1 = R.RUBNP1
                    DCVBIS.RUBNP2 = R.RUBNP2
                    DCVBIS.RUBNP3 = R.RUBNP3

                    DCVBIS.RUB11A1 = R.RUB11A1
                    DCVBIS.RUB11A2 = R.RUB11A2
                    DCVBIS.RUB11A3 = R.RUB11A3
                    DCVBIS.RUB11B1 = R.RUB11B1
                    DCVBIS.RUB11B2 = R.RUB11B2
                    DCVBIS.RUB11B3 = R.RUB11B3
                    DCVBIS.RUB11C1 = R.RUB11C1
                    DCVBIS.RUB11C2 = R.RUB11C2
                    DCVBIS.RUB11C3 = R.RUB11C3

                    DCVBIS.RUB12P1 = R.RUB12P1
                    DCVBIS.RUB12P2 = R.RUB12P2
                    DCVBIS.RUB12P3 = R.RUB12P3

                    DCVBIS.RUB13A1 = R.RUB13A1
                    DCVBIS.RUB13A2 = R.RUB13A2
                    DCVBIS.RUB13A3 = R.RUB13A3
                    DCVBIS.RUB13B1 = R.RUB13B1
                    DCVBIS.RUB13B2 = R.RUB13B2
                    DCVBIS.RUB13B3 = R.RUB13B3
                    DCVBIS.RUB13C1 = R.RUB13C1
                    DCVBIS.RUB13C2 = R.RUB13C2
                    DCVBIS.RUB13C3 = R.RUB13C3

                    DCVBIS.RUB14A1 = R.RUB14A1
                    DCVBIS.RUB14A2 = R.RUB14A2
                    DCVBIS.RUB14A3 = R.RUB14A3
                    DCVBIS.RUB14B1 = R.RUB14B1
                    DCVBIS.RUB14B2 = R.RUB14B2
                    DCVBIS.RUB14B3 = R.RUB14B3
                    DCVBIS.RUB14C1 = R.RUB14C1
                    DCVBIS.RUB14C2 = R.RUB14C2
                    DCVBIS.RUB14C3 = R.RUB14C3
                    DCVBIS.RUB14D1 = R.RUB14D1
                    DCVBIS.RUB14D2 = R.RUB14D2
                    DCVBIS.RUB14D3 = R.RUB14D3

                    DCVBIS.RUB15P1 = R.RUB15P1
                    DCVBIS.RUB15P2 = R.RUB15P2
                    DCVBIS.RUB15P3 = R.RUB15P3

                    DCVBIS.RUB16P1 = R.RUB16P1
                    DCVBIS.RUB16P2 = R.RUB16P2
                    DCVBIS.RUB16P3 = R.RUB16P3

                    DCVBIS.RUB17P1 = R.RUB17P1
                    DCVBIS.RUB17A1 = R.RUB17A1
                    DCVBIS.RUB17A2 = R.RUB17A2
                    DCVBIS.RUB17A3 = R.RUB17A3
                    DCVBIS.RUB17B1 = R.RUB17B1
                    DCVBIS.RUB17B2 = R.RUB17B2
                    DCVBIS.RUB17B3 = R.RUB17B3
                    DCVBIS.RUB17C1 = R.RUB17C1
                    DCVBIS.RUB17C2 = R.RUB17C2
                    DCVBIS.RUB17C3 = R.RUB17C3

                    DCVBIS.RUB18P1 = R.RUB18P1
                    DCVBIS.RUB18P2 = R.RUB18P2
                    DCVBIS.RUB18P3 = R.RUB18P3

                    DCVBIS.RUB19P1 = R.RUB19P1
                    DCVBIS.RUB19P2 = R.RUB19P2
                    DCVBIS.RUB19P3 = R.RUB19P3

                    DCVBIS.RUB20P1 = R.RUB20P1
                    DCVBIS.RUB20P2 = R.RUB20P2
                    DCVBIS.RUB20P3 = R.RUB20P3

                    DCVBIS.RUB21N1 = R.RUB21N1
                    DCVBIS.RUB21P1 = R.RUB21P1
                    DCVBIS.RUB21P2 = R.RUB21P2
                    DCVBIS.RUB21P3 = R.RUB21P3

                    DCVBIS.RUB22P1 = R.RUB22P1
                    DCVBIS.RUB22P2 = R.RUB22P2
                    DCVBIS.RUB22P3 = R.RUB22P3

                    DCVBIS.RUB23P1 = R.RUB23P1
                    DCVBIS.RUB23P2 = R.RUB23P2
                    DCVBIS.RUB23P3 = R.RUB23P3

                    DCVBIS.RUB24P1 = R.RUB24P1
                    DCVBIS.RUB24P2 = R.RUB24P2
                    DCVBIS.RUB24P3 = R.RUB24P3

                    DCVBIS.RUBRedniBroj = R.RUBRedniBroj
                    DCVBIS.RUBIznosValuta = R.RUBIznosValuta
                    DCVBIS.RUBKursValuta = R.RUBKursValuta

                    ' Appended through the With target, which is the DCV object this method
                    ' returns.
                    .DCVBIS.Add(DCVBIS)
                Next
            End With
            Return DCV
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Hands the whole object to clsDCVData unchanged; this layer performs no checks of its own
    ''' before the save.
    ''' </summary>
    Public Sub SnimiDCV(ByVal DCV As clsDCV)
        Dim DCVd As New clsDCVData()
        DCVd.SnimiDCV(DCV)
    End Sub

    ''' <summary>
    ''' Keyed by a BrojDeklaracije value rather than the BrojDokumenta used by UcitajDCV. Whatever
    ''' clsDCVData returns, including Nothing or an empty string, reaches the caller unchanged.
    ''' </summary>
    Public Function UcitajBrojDCVZaDeklaraciju(ByVal BrojDeklaracije As String) As String
        Dim DCVd As New clsDCVData()
        Return DCVd.UcitajBrojDCVZaDeklaraciju(BrojDeklaracije)
    End Function

End Class
