' Turns the stored SpisakPosiljke rows of a document into a SpisakPosiljkeCollection, and passes
' saves, deletes and declaration lookups to clsSpisakPosiljkeData. Loading copies each
' SpisakPosiljke row into its own clsSpisakPosiljke in dataset order, so a document stored as
' several numbered rows comes back as several objects. There is no Try block here, so data-layer
' exceptions reach the caller unchanged.
Imports Logistic.Data
Imports Logistic.Documents
Imports Logistic.General

Public Class clsSpisakPosiljkeUser

    Public Function UcitajSpisakPosiljke(BrojDokumenta As String) As SpisakPosiljkeCollection
        Dim objSPData As New clsSpisakPosiljkeData
        Dim objDSSP As DSSpisakPosiljke
        Dim objSpisakPosiljkeCollection As New SpisakPosiljkeCollection
        Dim objSPDoc As clsSpisakPosiljke

        ' An empty SpisakPosiljke table yields an empty collection rather than an error.
        objDSSP = objSPData.UcitajSpisakPosiljke(BrojDokumenta)

        For Each rowDeklaracijaSP As DSSpisakPosiljke.SpisakPosiljkeRow In objDSSP.SpisakPosiljke

            objSPDoc = New clsSpisakPosiljke

            With objSPDoc
                .BrojDokumenta = rowDeklaracijaSP.BrojDokumenta
                .RedniBroj = rowDeklaracijaSP.RedniBroj
                .BrojOriginalDokumenta = rowDeklaracijaSP.BrojOriginalDokumenta
                .OrgJedID = rowDeklaracijaSP.OrgJedID
                .KorisnikID = rowDeklaracijaSP.KorisnikID
                .Pozicija = rowDeklaracijaSP.Pozicija
                .Opis = rowDeklaracijaSP.Opis
                .VrstaDokumentaID = rowDeklaracijaSP.VrstaDokumentaID
                .TipDokumenta = CType(rowDeklaracijaSP.TipDokumenta, TipDokumenta)
                .Datum = rowDeklaracijaSP.Datum
                .Postupak = rowDeklaracijaSP.Postupak

                .RUB1P1 = rowDeklaracijaSP.RUB1P1
                .RUB1P2 = rowDeklaracijaSP.RUB1P2
                .RUB1P3 = rowDeklaracijaSP.RUB1P3
                .RUB1P4 = rowDeklaracijaSP.RUB1P4
                .RUB1P5 = rowDeklaracijaSP.RUB1P5
                .RUB1P6 = rowDeklaracijaSP.RUB1P6
                .RUB1P7 = rowDeklaracijaSP.RUB1P7

                .RUB2P1 = rowDeklaracijaSP.RUB2P1
                .RUB3P1 = rowDeklaracijaSP.RUB3P1

                .RUB4P1 = rowDeklaracijaSP.RUB4P1

                .RUB5P1 = rowDeklaracijaSP.RUB5P1

                .RUB6P1 = rowDeklaracijaSP.RUB6P1

                .RUB7P1 = rowDeklaracijaSP.RUB7P1
                .RUB7P2 = rowDeklaracijaSP.RUB7P2
                .RUB7P3 = rowDeklaracijaSP.RUB7P3
            End With

            objSpisakPosiljkeCollection.Add(objSPDoc)

        Next

        Return objSpisakPosiljkeCollection
    End Function

    ''' <summary>
    ''' The whole collection is saved in one call, and this layer adds no permission check, unlike
    ''' SnimiCT2.
    ''' </summary>
    Public Sub SnimiSpisakPosiljke(ListaSpisakPosiljke As SpisakPosiljkeCollection)
        Dim objSPData As New clsSpisakPosiljkeData
        objSPData.SnimiSpisakPosiljke(ListaSpisakPosiljke)

    End Sub

    ''' <summary>
    ''' Returns, as text, the data layer's SpisakPosiljke number linked to the given declaration
    ''' number.
    ''' </summary>
    Public Function UcitajBrojSPZaDeklaraciju(BrojDeklaracije As String) As String
        Dim objSPData As New clsSpisakPosiljkeData
        Return objSPData.UcitajBrojSPZaDeklaraciju(BrojDeklaracije)
    End Function

    ''' <summary>
    ''' The caller supplies the Izmena bytes it holds for the document and gets back the byte array
    ''' produced by the data layer.
    ''' </summary>
    Public Function ObrisiSpisakPosiljke(BrojDokumenta As String, Izmena As Byte()) As Byte()
        Dim objSPData As New clsSpisakPosiljkeData
        Return objSPData.ObrisiSpisakPosiljke(BrojDokumenta, Izmena)
    End Function

End Class
