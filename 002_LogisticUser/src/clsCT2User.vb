' Turns a stored CT2 document into a clsCT2 object with its continuation rows, and passes saves
' and declaration lookups back to clsCT2Data. UcitajCT2 takes the typed DSCT2 dataset from the
' data layer and copies the first CT2 row field by field onto a new clsCT2. It then builds one
' clsCT2BIS per CT2BIS row and appends each to the document's CT2BIS collection. SnimiCT2 asks
' clsKorisnikData whether the document's user may save before it hands the object to the data
' layer. No state is kept between calls, and each method creates its own data objects.
Imports Logistic.Data
Imports Logistic.Documents
Imports Logistic.General

Public Class clsCT2User
    ''' <summary>
    ''' Only Item(0) of the CT2 table is read, so if the query returns no header row the Item(0)
    ''' access throws and the caller gets the wrapped exception from the Catch block; any extra
    ''' header rows are ignored.
    ''' </summary>
    Public Function UcitajCT2(BrojDokumenta As String) As clsCT2
        Dim objCT2Data As New clsCT2Data
        Dim objDSCT As DSCT2
        Dim objCT2 As New clsCT2
        Dim objCT2BIS As clsCT2BIS
        Try
            objDSCT = objCT2Data.UcitajCT2(BrojDokumenta)

            With objCT2
                .BrojDokumenta = objDSCT.CT2.Item(0).BrojDokumenta
                .BrojOriginalDokumenta = objDSCT.CT2.Item(0).BrojOriginalDokumenta
                .OrgJedID = objDSCT.CT2.Item(0).OrgJedID
                .KorisnikID = objDSCT.CT2.Item(0).KorisnikID
                .Pozicija = objDSCT.CT2.Item(0).Pozicija
                .Opis = objDSCT.CT2.Item(0).Opis
                .VrstaDokumentaID = objDSCT.CT2.Item(0).VrstaDokumentaID
                .TipDokumenta = CType(objDSCT.CT2.Item(0).TipDokumenta, TipDokumenta)
                .Datum = objDSCT.CT2.Item(0).Datum
                .Postupak = objDSCT.CT2.Item(0).Postupak

                ' Ucitavanje is switched on partway through the copy, so any clsCT2 property logic
                ' that reads it sees False for the fields assigned above and True for Napomena,
                ' Izmena and the RUB fields below; moving this line changes that split.
                .Ucitavanje = True

                .Napomena = objDSCT.CT2.Item(0).Napomena

                .Izmena = objDSCT.CT2.Item(0).Izmena

                .RUB1P1 = objDSCT.CT2.Item(0).RUB1P1
                .RUB1P2 = objDSCT.CT2.Item(0).RUB1P2
                .RUB1P3 = objDSCT.CT2.Item(0).RUB1P3
                .RUB1P4 = objDSCT.CT2.Item(0).RUB1P4

                .RUB2P1 = objDSCT.CT2.Item(0).RUB2P1
                .RUB2P2 = objDSCT.CT2.Item(0).RUB2P2
                .RUB2P3 = objDSCT.CT2.Item(0).RUB2P3
                .RUB2P4 = objDSCT.CT2.Item(0).RUB2P4

                .RUB3P1 = objDSCT.CT2.Item(0).RUB3P1
                .RUB3P2 = objDSCT.CT2.Item(0).RUB3P2
                .RUB3P3 = objDSCT.CT2.Item(0).RUB3P3
                .RUB3P4 = objDSCT.CT2.Item(0).RUB3P4
                .RUB3P5 = objDSCT.CT2.Item(0).RUB3P5
                .RUB3P6 = objDSCT.CT2.Item(0).RUB3P6

                .RUB4P1 = objDSCT.CT2.Item(0).RUB4P1
                .RUB4P2 = objDSCT.CT2.Item(0).RUB4P2

                .RUB5P1 = objDSCT.CT2.Item(0).RUB5P1
                .RUB5P2 = objDSCT.CT2.Item(0).RUB5P2
                .RUB5P3 = objDSCT.CT2.Item(0).RUB5P3
                .RUB5P4 = objDSCT.CT2.Item(0).RUB5P4
                .RUB5P5 = objDSCT.CT2.Item(0).RUB5P5
                .RUB5P6 = objDSCT.CT2.Item(0).RUB5P6

                .RUB6P1 = objDSCT.CT2.Item(0).RUB6P1

                .RUB7P1 = objDSCT.CT2.Item(0).RUB7P1

                .RUB8P1 = objDSCT.CT2.Item(0).RUB8P1

                .RUB9P1 = objDSCT.CT2.Item(0).RUB9P1

                .RUB10P1 = objDSCT.CT2.Item(0).RUB10P1

                .RUB11P1 = objDSCT.CT2.Item(0).RUB11P1

                .RUB12P1 = objDSCT.CT2.Item(0).RUB12P1
                .RUB12P2 = objDSCT.CT2.Item(0).RUB12P2
                .RUB12P3 = objDSCT.CT2.Item(0).RUB12P3
                .RUB12P4 = objDSCT.CT2.Item(0).RUB12P4
                .RUB12P5 = objDSCT.CT2.Item(0).RUB12P5
                .RUB12P6 = objDSCT.CT2.Item(0).RUB12P6
                .RUB12P7 = objDSCT.CT2.Item(0).RUB12P7

                .RUB13P1 = objDSCT.CT2.Item(0).RUB13P1
                .RUB13P2 = objDSCT.CT2.Item(0).RUB13P2
                .RUB13P3 = objDSCT.CT2.Item(0).RUB13P3
                .RUB13P4 = objDSCT.CT2.Item(0).RUB13P4
                .RUB13P5 = objDSCT.CT2.Item(0).RUB13P5

            End With

            ' Continuation rows carry only rubrics 6 to 13 plus their own RedniBroj, and they are
            ' appended in the order the dataset returns them; a document with no CT2BIS rows gets
            ' nothing appended.
            For Each rowCT2BIS As DSCT2.CT2BISRow In objDSCT.CT2BIS
                objCT2BIS = New clsCT2BIS

                With objCT2BIS
                    .BrojDokumenta = rowCT2BIS.BrojDokumenta
                    .RedniBroj = rowCT2BIS.RedniBroj

                    .RUB6P1 = rowCT2BIS.RUB6P1

                    .RUB7P1 = rowCT2BIS.RUB7P1

                    .RUB8P1 = rowCT2BIS.RUB8P1

                    .RUB9P1 = rowCT2BIS.RUB9P1

                    .RUB10P1 = rowCT2BIS.RUB10P1

                    .RUB11P1 = rowCT2BIS.RUB11P1

                    .RUB12P1 = rowCT2BIS.RUB12P1
                    .RUB12P2 = rowCT2BIS.RUB12P2
                    .RUB12P3 = rowCT2BIS.RUB12P3
                    .RUB12P4 = rowCT2BIS.RUB12P4
                    .RUB12P5 = rowCT2BIS.RUB12P5
                    .RUB12P6 = rowCT2BIS.RUB12P6
                    .RUB12P7 = rowCT2BIS.RUB12P7

                    .RUB13P1 = rowCT2BIS.RUB13P1
                    .RUB13P2 = rowCT2BIS.RUB13P2
                    .RUB13P3 = rowCT2BIS.RUB13P3
                    .RUB13P4 = rowCT2BIS.RUB13P4
                    .RUB13P5 = rowCT2BIS.RUB13P5

                End With
                objCT2.CT2BIS.Add(objCT2BIS)
            Next

            Return objCT2

        Catch ex As Exception
            ' Rethrowing as a new Exception keeps only the message, so callers receive a plain
            ' Exception without the original type, inner exception or stack trace.
            Throw New Exception(ex.Message)
        End Try


    End Function
    Public Sub SnimiCT2(objCT2 As clsCT2)
        Dim objKorisnikData As New clsKorisnikData

        ' The permission check uses the KorisnikID stored in the document itself, and a refusal
        ' throws before clsCT2Data is created, so nothing is written.
        If Not objKorisnikData.ProveriKorisnikaZaSnimanje(objCT2.KorisnikID) Then
            Throw New Exception("Korisnik nema pravo da menja dokument!")
        End If
        Dim objCT2Data As New clsCT2Data
        objCT2Data.SnimiCT2(objCT2)
    End Sub

    Public Function UcitajBrojCT2ZaDeklaraciju(BrojDeklaracije As String) As String
        Dim objCT2Data As New clsCT2Data
        Return objCT2Data.UcitajBrojCT2ZaDeklaraciju(BrojDeklaracije)
    End Function
End Class
