' Business layer for clsSazetaDeklaracija documents. Saving checks the user's right to edit and
' the demo limit before delegating. Loading turns the typed DSSazetaDeklaracija dataset into a
' document object with its item list. The remaining methods pass single operations on items and on
' the vehicle specification to a new Data.clsSazetaData on each call.
Imports Logistic.General.GeneralFunctions

Public Class clsSazetaUser

    ''' <summary>
    ''' Saves only after two checks, in this order. First, ProveriKorisnikaZaSnimanje must accept
    ''' Sazeta.KorisnikID. Second, in demo mode a document with an empty BrojDokumenta is refused
    ''' once VratiBrojDeklaracija reports more than 5. Either failure throws a plain Exception with
    ''' a user-facing message, and nothing is written.
    ''' </summary>
    Public Function SnimiSazetuDeklaraciju(ByVal Sazeta As Documents.clsSazetaDeklaracija)
        Dim DbK As New Data.clsKorisnikData()
        If Not DbK.ProveriKorisnikaZaSnimanje(Sazeta.KorisnikID) Then Throw New System.Exception("Korisnik nema pravo da menja dokument!")
        Dim DbS As New Data.clsSazetaData()
        If DemoVerzija() Then
            If Sazeta.BrojDokumenta = "" Then
                If DbS.VratiBrojDeklaracija > 5 Then
                    Throw New System.Exception("Koristite DEMO verziju programa!" & vbNewLine & "Broj novih dokumenata koji možete snimiti je ograničen na 5 (pet).")
                End If
            End If
        End If

        DbS.SnimiSazetuDeklaraciju(Sazeta)
    End Function

    ''' <summary>
    ''' Reads the dataset for BrojDeklaracije and copies the first SazetaDeklaracija row field by
    ''' field. It then appends one clsSazetaNaimenovanje per SazetaDeklaracijaNaimenovanje row, in
    ''' table order. If no header row exists, indexing row 0 throws, and like any other failure this
    ''' is rethrown as a plain Exception with the message and the original inner exception.
    ''' </summary>
    Public Function UcitajSazetuDeklaraciju(ByVal BrojDeklaracije As String) As Documents.clsSazetaDeklaracija
        Dim DbS As New Data.clsSazetaData()
        Try
            Dim Sazeta As New Documents.clsSazetaDeklaracija
            Dim dsDeklaracija As General.DSSazetaDeklaracija = DbS.UcitajSazetuDeklaraciju(BrojDeklaracije)
            Sazeta.BrojDokumenta = dsDeklaracija.SazetaDeklaracija(0).BrojDokumenta
            Sazeta.BrojOriginalDokumenta = dsDeklaracija.SazetaDeklaracija(0).BrojOriginalDokumenta
            Sazeta.OrgJedID = dsDeklaracija.SazetaDeklaracija(0).OrgJedID
            Sazeta.KorisnikID = dsDeklaracija.SazetaDeklaracija(0).KorisnikID
            Sazeta.Pozicija = dsDeklaracija.SazetaDeklaracija(0).Pozicija
            Sazeta.Opis = dsDeklaracija.SazetaDeklaracija(0).Opis
            Sazeta.VrstaDokumentaID = dsDeklaracija.SazetaDeklaracija(0).VrstaDokumentaID
            Sazeta.TipDokumenta = dsDeklaracija.SazetaDeklaracija(0).TipDokumenta
            Sazeta.Datum = dsDeklaracija.SazetaDeklaracija(0).Datum
            ' Ucitavanje is set to False here rather than read from the row.
            Sazeta.Ucitavanje = False
            Sazeta.Postupak = dsDeklaracija.SazetaDeklaracija(0).Postupak
            Sazeta.Napomena = dsDeklaracija.SazetaDeklaracija(0).Napomena
            Sazeta.Izmena = dsDeklaracija.SazetaDeklaracija(0).Izmena
            Sazeta.EPDStatus = dsDeklaracija.SazetaDeklaracija(0).EPDStatus
            Sazeta.SpecifikacijaVozila = dsDeklaracija.SazetaDeklaracija(0).SpecifikacijaVozila
            Sazeta.RUB1P1 = dsDeklaracija.SazetaDeklaracija(0).RUB1P1
            Sazeta.RUB1P2 = dsDeklaracija.SazetaDeklaracija(0).RUB1P2
            Sazeta.RUB1P3 = dsDeklaracija.SazetaDeklaracija(0).RUB1P3
            Sazeta.RUB2P1 = dsDeklaracija.SazetaDeklaracija(0).RUB2P1
            Sazeta.RUB2P2 = dsDeklaracija.SazetaDeklaracija(0).RUB2P2
            Sazeta.RUB2P3 = dsDeklaracija.SazetaDeklaracija(0).RUB2P3
            Sazeta.RUB2P4 = dsDeklaracija.SazetaDeklaracija(0).RUB2P4
            Sazeta.RUB2P5 = dsDeklaracija.SazetaDeklaracija(0).RUB2P5
            Sazeta.RUB2P6 = dsDeklaracija.SazetaDeklaracija(0).RUB2P6
            Sazeta.RUB3P1 = dsDeklaracija.SazetaDeklaracija(0).RUB3P1
            Sazeta.RUB3P2 = dsDeklaracija.SazetaDeklaracija(0).RUB3P2
            Sazeta.RUB3P3 = dsDeklaracija.SazetaDeklaracija(0).RUB3P3
            Sazeta.RUB4P1 = dsDeklaracija.SazetaDeklaracija(0).RUB4P1
            Sazeta.RUB4P2 = dsDeklaracija.SazetaDeklaracija(0).RUB4P2
            Sazeta.RUB5P1 = dsDeklaracija.SazetaDeklaracija(0).RUB5P1
            Sazeta.RUB5P2 = dsDeklaracija.SazetaDeklaracija(0).RUB5P2
            Sazeta.RUB6P1 = dsDeklaracija.SazetaDeklaracija(0).RUB6P1
            Sazeta.RUB6P2 = dsDeklaracija.SazetaDeklaracija(0).RUB6P2
            Sazeta.RUB6P3 = dsDeklaracija.SazetaDeklaracija(0).RUB6P3
            Sazeta.RUB6P4 = dsDeklaracija.SazetaDeklaracija(0).RUB6P4
            Sazeta.RUB6P5 = dsDeklaracija.SazetaDeklaracija(0).RUB6P5
            Sazeta.RUB12P1 = dsDeklaracija.SazetaDeklaracija(0).RUB12P1
            Sazeta.RUB12P2 = dsDeklaracija.SazetaDeklaracija(0).RUB12P2
            Sazeta.RUB12P3 = dsDeklaracija.SazetaDeklaracija(0).RUB12P3
            Sazeta.RUB12P4 = dsDeklaracija.SazetaDeklaracija(0).RUB12P4
            Sazeta.RUBAP1 = dsDeklaracija.SazetaDeklaracija(0).RUBAP1
            Sazeta.RUBAP2 = dsDeklaracija.SazetaDeklaracija(0).RUBAP2
            Sazeta.RUBCP1 = dsDeklaracija.SazetaDeklaracija(0).RUBCP1


            Dim ObjNaimenovanje As Documents.clsSazetaNaimenovanje
            ' Every field is read through typed-row properties, which throw on a database NULL.
            ' MRN alone is tested with IsMRNNull first and turned into an empty string.
            For Each NaimenovanjeRow As General.DSSazetaDeklaracija.SazetaDeklaracijaNaimenovanjeRow In dsDeklaracija.SazetaDeklaracijaNaimenovanje
                ObjNaimenovanje = New Documents.clsSazetaNaimenovanje

                ObjNaimenovanje.BrojDeklaracije = NaimenovanjeRow.BrojDeklaracije
                ObjNaimenovanje.RedniBroj = NaimenovanjeRow.RedniBroj
                ObjNaimenovanje.RUB8P1 = NaimenovanjeRow.RUB8P1
                ObjNaimenovanje.RUB8P2 = NaimenovanjeRow.RUB8P2
                ObjNaimenovanje.RUB9P1 = NaimenovanjeRow.RUB9P1
                ObjNaimenovanje.RUB9P2 = NaimenovanjeRow.RUB9P2
                ObjNaimenovanje.RUB9P3 = NaimenovanjeRow.RUB9P3
                ObjNaimenovanje.RUB10P1 = NaimenovanjeRow.RUB10P1
                ObjNaimenovanje.RUB11P1 = NaimenovanjeRow.RUB11P1
                ObjNaimenovanje.RUB11P2 = NaimenovanjeRow.RUB11P2
                ObjNaimenovanje.RUB11P3 = NaimenovanjeRow.RUB11P3
                ObjNaimenovanje.RUB11P4 = NaimenovanjeRow.RUB11P4
                ObjNaimenovanje.RUB11P5 = NaimenovanjeRow.RUB11P5
                ObjNaimenovanje.RUBBP1 = NaimenovanjeRow.RUBBP1
                ObjNaimenovanje.BrojRedova = NaimenovanjeRow.BrojRedova
                If NaimenovanjeRow.IsMRNNull Then
                    ObjNaimenovanje.MRN = ""
                Else
                    ObjNaimenovanje.MRN = NaimenovanjeRow.MRN
                End If
                Sazeta.Naimenovanja.Add(ObjNaimenovanje)
            Next


            Return Sazeta
        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        End Try
    End Function

    ''' <summary>
    ''' Passes the item and the izmena bytes straight to the data layer. No user or demo check runs
    ''' here, unlike in SnimiSazetuDeklaraciju.
    ''' </summary>
    Public Sub DodajNaimenovanje(ByVal Naimenovanje As Documents.clsSazetaNaimenovanje, ByVal izmena As Byte())
        Dim DbS As New Data.clsSazetaData
        DbS.DodajSazetaNaimenovanje(Naimenovanje, izmena)
    End Sub

    Public Sub ObrisiNaimenovanje(ByVal Naimenovanje As Documents.clsSazetaNaimenovanje, ByVal Izmena As Byte())
        Dim DbS As New Data.clsSazetaData
        DbS.ObrisiNaimenovanje(Naimenovanje, Izmena)
    End Sub

    ''' <summary>
    ''' The vehicle specification is loaded, saved and trimmed by declaration number, and single
    ''' rows are addressed by RedniBroj.
    ''' </summary>
    Public Function UcitajSpecifikacijuVozila(ByVal BrojDeklaracije As String) As General.DSSpecifikacijaVozila
        Dim DbS As New Data.clsSazetaData
        Return DbS.UcitajSpecifikacijuVozila(BrojDeklaracije)
    End Function

    Public Sub ObrisiStavkuSpecifikacijeVozila(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer)
        Dim DbS As New Data.clsSazetaData
        DbS.ObrisiStavkuSpecifikacijeVozila(BrojDeklaracije, RedniBroj)
    End Sub

    Public Sub SnimiSpecifikacijuVozila(ByVal BrojDeklaracije As String, ByVal objDSSepcifikacija As General.DSSpecifikacijaVozila)
        Dim DbS As New Data.clsSazetaData
        DbS.SnimiSpecifikacijuVozila(BrojDeklaracije, objDSSepcifikacija)
    End Sub

    ''' <summary>
    ''' Returns the data layer's Boolean for BrojDokumenta unchanged.
    ''' </summary>
    Public Function ProveriDeklaraciju(ByVal BrojDokumenta As String) As Boolean
        Dim DbS As New Data.clsSazetaData
        Return DbS.ProveriDeklaraciju(BrojDokumenta)
    End Function
End Class
