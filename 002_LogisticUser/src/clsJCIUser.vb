' Stands between callers and clsJCIData for customs declarations. Before saving it enforces user
' rights, a non-empty item list and demo-mode limits. When opening a declaration it rebuilds a
' full clsDeklaracija object graph from the DSDeklaracija dataset: first the header row, then for
' each item row a clsNaimenovanje. Each item gets its duty calculations filled into existing slots
' by index and its attached documents appended, with child rows matched to the item through the
' item's RedniBroj. The remaining methods forward directly to a fresh clsJCIData instance.
Imports Logistic.Data
Imports Logistic.General
Imports Logistic.Documents

Public Class clsJCIUser

#Region "Interaktivni Deo"

    ''' <summary>
    ''' The checks run in a fixed order: save rights for the declaration's KorisnikID, at least one
    ''' item, the demo limit, then the save itself. Any failure throws before
    ''' clsJCIData.SnimiDeklaraciju is reached.
    ''' </summary>
    Public Function SnimiDeklaraciju(Deklaracija As clsDeklaracija) As Object
        Dim KorisnikData As New clsKorisnikData
        If Not KorisnikData.ProveriKorisnikaZaSnimanje(Deklaracija.KorisnikID) Then Throw New Exception("Korisnik nema pravo da menja dokument!")
        If Deklaracija.Naimenovanja.Count = 0 Then Throw New Exception("Deklaracija nema naimenovanja!")

        Dim JCIData As New clsJCIData
        ' The demo limit applies only when BrojDokumenta is blank. Declarations that already carry
        ' a number are saved without counting.
        If Logistic.General.GeneralFunctions.DemoVerzija Then
            If Deklaracija.BrojDokumenta = "" Then
                ' The comparison is strictly greater than 5. With 5 stored declarations, 5 > 5 is
                ' false and the save goes ahead; with 6 stored, the exception is thrown.
                If JCIData.VratiBrojDeklaracija > 5 Then Throw New Exception("Koristite DEMO verziju programa!" & vbCrLf & "Broj novih dokumenata koji možete snimiti je ograničen na 5 (pet).")
            End If
        End If
        JCIData.SnimiDeklaraciju(Deklaracija)
    End Function

    ''' <summary>
    ''' The parameter has no declared type and is passed unchanged to OtvoriJCI. If the dataset's
    ''' Deklaracija table has no rows, an empty clsDeklaracija is returned without Ucitavanje having
    ''' been set.
    ''' </summary>
    Public Function OtvoriDeklraciju(BrojDokumenta) As clsDeklaracija
        Dim JCIData As New clsJCIData
        Try
            Dim DSDekUser As DSDeklaracija = JCIData.OtvoriJCI(BrojDokumenta)

            Dim objDekUser As New clsDeklaracija
            Dim objNaimUser As clsNaimenovanje
            Dim objObracunDazbina As clsObracunDazbina
            Dim objPrilozeneIsprave As clsPrilozeneIsprave
            Dim dDekUserRow As DSDeklaracija.DeklaracijaRow
            Dim dNaimUserRow As DSDeklaracija.DeklaracijaNaimenovanjeRow
            Dim dObracunRow As DSDeklaracija.DeklaracijaObracunRow
            Dim dPrilozeneIsprave As DSDeklaracija.NaimPrilozeneIspraveRow

            ' The item, calculation and document loops are nested inside this header loop, so they
            ' run once for every header row. Each header row also writes into the same objDekUser.
            For Each dDekUserRow In DSDekUser.Deklaracija
                ' Ucitavanje is set before any field is assigned, so every header assignment below
                ' runs with the flag on.
                objDekUser.Ucitavanje = True
                objDekUser.BrojDokumenta = dDekUserRow.BrojDokumenta
                objDekUser.OrgJedID = dDekUserRow.OrgJedID
                objDekUser.KorisnikID = dDekUserRow.KorisnikID
                objDekUser.Pozicija = dDekUserRow.Pozicija
                objDekUser.Opis = dDekUserRow.Opis
                objDekUser.VrstaDokumentaID = dDekUserRow.VrstaDokumentaID
                objDekUser.TipDokumenta = dDekUserRow.TipDokumenta
                objDekUser.Datum = dDekUserRow.Datum
                objDekUser.Postupak = dDekUserRow.Postupak
                objDekUser.Posao = dDekUserRow.PosaoVrstaID
                ' The column is numeric: 0 maps to False and any other value to True.
                objDekUser.SpecifikacijaVozila = IIf(dDekUserRow.SpecifikacijaVozila = 0, False, True)
                objDekUser.SpisakPosiljke = dDekUserRow.SpisakPosiljke
                objDekUser.Napomena = dDekUserRow.Napomena

                objDekUser.EPDStatus = dDekUserRow.EPDStatus
                objDekUser.KCDatum = dDekUserRow.KCDatum
                objDekUser.KCStatus = dDekUserRow.KCStatus
                ' The column is checked by name for DBNull because the typed NAPBrojKontrolnik
                ' accessor throws on a null value. A null therefore becomes an empty
                ' BrojKontrolnik.
                If dDekUserRow("NAPBrojKontrolnik") Is DBNull.Value Then
                    objDekUser.BrojKontrolnik = ""
                Else : objDekUser.BrojKontrolnik = dDekUserRow.NAPBrojKontrolnik
                End If

                objDekUser.RUB1P1 = dDekUserRow.RUB1P1
                objDekUser.RUB1P2 = dDekUserRow.RUB1P2
                objDekUser.RUB1P3 = dDekUserRow.RUB1P3
                objDekUser.RUB1P4 = dDekUserRow.RUB1P4
                objDekUser.RUB2P1 = dDekUserRow.RUB2P1
                objDekUser.RUB2P2 = dDekUserRow.RUB2P2
                objDekUser.RUB2P3 = dDekUserRow.RUB2P3
                objDekUser.RUB2P4 = dDekUserRow.RUB2P4
                objDekUser.RUB2P5 = dDekUserRow.RUB2P5
                objDekUser.RUB3P1 = dDekUserRow.RUB3P1
                objDekUser.RUB3P2 = dDekUserRow.RUB3P2
                objDekUser.RUB4P1 = dDekUserRow.RUB4P1
                objDekUser.RUB5P1 = dDekUserRow.RUB5P1
                objDekUser.RUB6P1 = dDekUserRow.RUB6P1
                objDekUser.RUB7P1 = dDekUserRow.RUB7P1
                objDekUser.RUB7P2 = dDekUserRow.RUB7P2
                objDekUser.RUB8P1 = dDekUserRow.RUB8P1
                objDekUser.RUB8P2 = dDekUserRow.RUB8P2
                objDekUser.RUB8P3 = dDekUserRow.RUB8P3
                objDekUser.RUB8P4 = dDekUserRow.RUB8P4
                objDekUser.RUB8P5 = dDekUserRow.RUB8P5
                objDekUser.RUB9P1 = dDekUserRow.RUB9P1
                objDekUser.RUB9P2 = dDekUserRow.RUB9P2
                objDekUser.RUB9P3 = dDekUserRow.RUB9P3
                objDekUser.RUB10P1 = dDekUserRow.RUB10P1
                objDekUser.RUB10P2 = dDekUserRow.RUB10P2
                objDekUser.RUB11P1 = dDekUserRow.RUB11P1
                objDekUser.RUB12P1 = dDekUserRow.RUB12P1
                objDekUser.RUB13P1 = dDekUserRow.RUB13P1
                objDekUser.RUB14P1 = dDekUserRow.RUB14P1
                objDekUser.RUB14P2 = dDekUserRow.RUB14P2
                objDekUser.RUB14P3 = dDekUserRow.RUB14P3
                objDekUser.RUB14P4 = dDekUserRow.RUB14P4
                objDekUser.RUB14P5 = dDekUserRow.RUB14P5
                objDekUser.RUB14PP = dDekUserRow.RUB14PP
                objDekUser.RUB15P1 = dDekUserRow.RUB15P1
                objDekUser.RUB15P2 = dDekUserRow.RUB15P2
                objDekUser.RUB15P3 = dDekUserRow.RUB15P3
                objDekUser.RUB16P1 = dDekUserRow.RUB16P1
                objDekUser.RUB16P2 = dDekUserRow.RUB16P2
                objDekUser.RUB17P1 = dDekUserRow.RUB17P1
                objDekUser.RUB17P2 = dDekUserRow.RUB17P2
                objDekUser.RUB17P3 = dDekUserRow.RUB17P3
                objDekUser.RUB18P1 = dDekUserRow.RUB18P1
                objDekUser.RUB18P2 = dDekUserRow.RUB18P2
                objDekUser.RUB18P3 = dDekUserRow.RUB18P3
                objDekUser.RUB19P1 = dDekUserRow.RUB19P1
                objDekUser.RUB20P1 = dDekUserRow.RUB20P1
                objDekUser.RUB20P2 = dDekUserRow.RUB20P2
                objDekUser.RUB20P3 = dDekUserRow.RUB20P3
                objDekUser.RUB21P1 = dDekUserRow.RUB21P1
                objDekUser.RUB21P2 = dDekUserRow.RUB21P2
                objDekUser.RUB21P3 = dDekUserRow.RUB21P3
                objDekUser.RUB22P1 = dDekUserRow.RUB22P1
                objDekUser.RUB22P2 = dDekUserRow.RUB22P2
                objDekUser.RUB23P1 = dDekUserRow.RUB23P1
                objDekUser.RUB24P1 = dDekUserRow.RUB24P1
                objDekUser.RUB24P2 = dDekUserRow.RUB24P2
                objDekUser.RUB25P1 = dDekUserRow.RUB25P1
                objDekUser.RUB26P1 = dDekUserRow.RUB26P1
                objDekUser.RUB27P1 = dDekUserRow.RUB27P1
                objDekUser.RUB28P1 = dDekUserRow.RUB28P1
                objDekUser.RUB28P2 = dDekUserRow.RUB28P2
                objDekUser.RUB29P1 = dDekUserRow.RUB29P1
                objDekUser.RUB30P1 = dDekUserRow.RUB30P1
                objDekUser.RUB48P1 = dDekUserRow.RUB48P1
                objDekUser.RUB48P2 = dDekUserRow.RUB48P2
                objDekUser.RUB48P3 = dDekUserRow.RUB48P3
                objDekUser.RUB48P4 = dDekUserRow.RUB48P4
                objDekUser.RUB48P5 = dDekUserRow.RUB48P5
                objDekUser.RUB49P1 = dDekUserRow.RUB49P1
                objDekUser.RUB49P2 = dDekUserRow.RUB49P2
                objDekUser.RUB49P3 = dDekUserRow.RUB49P3
                objDekUser.RUB49P4 = dDekUserRow.RUB49P4
                objDekUser.RUB50P1 = dDekUserRow.RUB50P1
                objDekUser.RUB50P2 = dDekUserRow.RUB50P2
                objDekUser.RUB50P3 = dDekUserRow.RUB50P3
                objDekUser.RUB50P4 = dDekUserRow.RUB50P4
                objDekUser.RUB50P5 = dDekUserRow.RUB50P5
                objDekUser.RUB50P6 = dDekUserRow.RUB50P6
                objDekUser.RUB51P1 = dDekUserRow.RUB51P1
                objDekUser.RUB51P2 = dDekUserRow.RUB51P2
                objDekUser.RUB51P3 = dDekUserRow.RUB51P3
                objDekUser.RUB51P4 = dDekUserRow.RUB51P4
                objDekUser.RUB51P5 = dDekUserRow.RUB51P5
                objDekUser.RUB51P6 = dDekUserRow.RUB51P6
                objDekUser.RUB52P1 = dDekUserRow.RUB52P1
                objDekUser.RUB52P2 = dDekUserRow.RUB52P2
                objDekUser.RUB52P3 = dDekUserRow.RUB52P3
                objDekUser.RUB52P4 = dDekUserRow.RUB52P4
                objDekUser.RUB53P1 = dDekUserRow.RUB53P1
                objDekUser.RUB54P1 = dDekUserRow.RUB54P1
                objDekUser.RUB54P2 = dDekUserRow.RUB54P2
                objDekUser.RUB54P3 = dDekUserRow.RUB54P3
                objDekUser.RUB54P4 = dDekUserRow.RUB54P4
                objDekUser.RUB54P5 = dDekUserRow.RUB54P5
                objDekUser.RUB54P6 = dDekUserRow.RUB54P6
                objDekUser.RUBAP1 = dDekUserRow.RUBAP1
                objDekUser.RUBAP2 = dDekUserRow.RUBAP2
                objDekUser.RUBAP3 = dDekUserRow.RUBAP3
                objDekUser.RUBCP1 = dDekUserRow.RUBCP1
                objDekUser.RUBCP2 = dDekUserRow.RUBCP2
                objDekUser.RUBCP3 = dDekUserRow.RUBCP3
                objDekUser.RUBDJP1 = dDekUserRow.RUBDJP1
                objDekUser.RUBDJP2 = dDekUserRow.RUBDJP2
                objDekUser.RUBDJP3 = dDekUserRow.RUBDJP3
                objDekUser.RUBDJP4 = dDekUserRow.RUBDJP4
                objDekUser.RUBDJP5 = dDekUserRow.RUBDJP5
                objDekUser.RUBBP1 = dDekUserRow.RUBBP1

                objDekUser.Izmena = dDekUserRow.Izmena


                ' Every item row in the dataset is taken, with no filter on declaration number.
                ' This relies on OtvoriJCI returning rows for a single declaration only.
                For Each dNaimUserRow In DSDekUser.DeklaracijaNaimenovanje
                    objNaimUser = New clsNaimenovanje(True)
                    objNaimUser.BrojDeklaracije = dNaimUserRow.BrojDeklaracije
                    objNaimUser.RedniBroj = dNaimUserRow.RedniBroj
                    objNaimUser.StopaCarine = dNaimUserRow.StopaCarine
                    objNaimUser.SifraAkciza = dNaimUserRow.SifraAkciza
                    ' Both specification flags use the same mapping as SpecifikacijaVozila: 0
                    ' becomes False and anything else True.
                    objNaimUser.SpecifikacijaIsprava = IIf(dNaimUserRow.SpecifikacijaIsprava = 0, False, True)
                    objNaimUser.SpecifikacijaR44 = IIf(dNaimUserRow.SpecifikacijaR44 = 0, False, True)
                    objNaimUser.RUB31P1 = dNaimUserRow.RUB31P1
                    objNaimUser.RUB31P2 = dNaimUserRow.RUB31P2
                    objNaimUser.RUB31P3 = dNaimUserRow.RUB31P3
                    objNaimUser.RUB31P4 = dNaimUserRow.RUB31P4
                    objNaimUser.RUB33P1 = dNaimUserRow.RUB33P1
                    objNaimUser.RUB33P2 = dNaimUserRow.RUB33P2
                    objNaimUser.RUB33P3 = dNaimUserRow.RUB33P3
                    objNaimUser.RUB33P4I = dNaimUserRow.RUB33P4I
                    objNaimUser.RUB33P4II = dNaimUserRow.RUB33P4II
                    objNaimUser.RUB33P5I = dNaimUserRow.RUB33P5I
                    objNaimUser.RUB33P5II = dNaimUserRow.RUB33P5II
                    objNaimUser.RUB34P1 = dNaimUserRow.RUB34P1
                    objNaimUser.RUB35P1 = dNaimUserRow.RUB35P1
                    objNaimUser.RUB36P1 = dNaimUserRow.RUB36P1
                    objNaimUser.RUB37P1I = dNaimUserRow.RUB37P1I
                    objNaimUser.RUB37P1II = dNaimUserRow.RUB37P1II
                    objNaimUser.RUB37P2 = dNaimUserRow.RUB37P2
                    objNaimUser.RUB38P1 = dNaimUserRow.RUB38P1
                    objNaimUser.RUB39P1 = dNaimUserRow.RUB39P1
                    objNaimUser.RUB39P2 = dNaimUserRow.RUB39P2
                    objNaimUser.RUB40P1 = dNaimUserRow.RUB40P1
                    objNaimUser.RUB40P2 = dNaimUserRow.RUB40P2
                    objNaimUser.RUB40P3 = dNaimUserRow.RUB40P3
                    objNaimUser.RUB40P4 = dNaimUserRow.RUB40P4
                    objNaimUser.RUB40P5 = dNaimUserRow.RUB40P5
                    objNaimUser.RUB41P1 = dNaimUserRow.RUB41P1
                    objNaimUser.RUB42P1 = dNaimUserRow.RUB42P1
                    objNaimUser.RUB43P1 = dNaimUserRow.RUB43P1
                    objNaimUser.RUB44P1 = dNaimUserRow.RUB44P1
                    objNaimUser.RUB45P1 = dNaimUserRow.RUB45P1
                    objNaimUser.RUB46P1 = dNaimUserRow.RUB46P1
                    ' The object's RUB47Ukupno property is filled from the RUB47P1 column; the
                    ' names differ.
                    objNaimUser.RUB47Ukupno = dNaimUserRow.RUB47P1
                    ' MRN and SpecEUR may be null in the row. MRN falls back to an empty string
                    ' and SpecEUR to Nothing, so the typed accessors are never read on a null.
                    If dNaimUserRow.IsMRNNull Then
                        objNaimUser.MRN = ""
                    Else : objNaimUser.MRN = dNaimUserRow.MRN
                    End If
                    If dNaimUserRow.IsSpecEURNull Then
                        objNaimUser.SpecEUR = Nothing
                    Else : objNaimUser.SpecEUR = dNaimUserRow.SpecEUR
                    End If

                    ' The item is added to the declaration before its calculations and attached
                    ' documents are filled in.
                    objDekUser.Naimenovanja.Add(objNaimUser)

                    ' For each item, the whole calculation table is scanned, and only rows whose
                    ' NaimRbr equals the item's RedniBroj are used.
                    For Each dObracunRow In DSDekUser.DeklaracijaObracun
                        If dObracunRow.NaimRbr = dNaimUserRow.RedniBroj Then
                            ' Calculation rows are numbered from 1 and fill existing slots in
                            ' Obracuni; for example, row RedniBroj 3 fills Obracuni(2). A
                            ' RedniBroj of 0, or one larger than the Obracuni count, throws here,
                            ' and the whole open fails through the catch below.
                            objObracunDazbina = objNaimUser.Obracuni(dObracunRow.RedniBroj - 1)
                            objObracunDazbina.Vrsta = dObracunRow.Vrsta
                            objObracunDazbina.Osnovica = dObracunRow.Osnovica
                            objObracunDazbina.Stopa = dObracunRow.Stopa
                            objObracunDazbina.Iznos = dObracunRow.Iznos
                            objObracunDazbina.NacinPlacanja = dObracunRow.NacinPlacanja
                        End If
                    Next
                    'Prilozene Isprave
                    For Each dPrilozeneIsprave In DSDekUser.NaimPrilozeneIsprave
                        ' Attached documents are matched to the item in the same way. Unlike
                        ' calculations, each match creates a new object that is appended, in the
                        ' order the rows appear in the dataset.
                        If dPrilozeneIsprave.NaimRBr = dNaimUserRow.RedniBroj Then
                            objPrilozeneIsprave = New clsPrilozeneIsprave
                            objPrilozeneIsprave.BrojDeklaracije = dPrilozeneIsprave.BrojDeklaracije
                            objPrilozeneIsprave.NaimRBr = dPrilozeneIsprave.NaimRBr
                            objPrilozeneIsprave.RedniBroj = dPrilozeneIsprave.RedniBroj
                            objPrilozeneIsprave.Sifra = dPrilozeneIsprave.Sifra
                            objPrilozeneIsprave.Zbirni = dPrilozeneIsprave.Zbirni
                            objPrilozeneIsprave.OriginalDok = dPrilozeneIsprave.OriginalDok
                            objPrilozeneIsprave.Iznos = dPrilozeneIsprave.Iznos
                            objPrilozeneIsprave.CI = dPrilozeneIsprave.CI
                            objPrilozeneIsprave.VrstaIsprave = dPrilozeneIsprave.VrstaIsprave
                            objPrilozeneIsprave.BrojDok = dPrilozeneIsprave.BrojDok
                            objPrilozeneIsprave.Godina = dPrilozeneIsprave.Godina
                            objPrilozeneIsprave.Proizvod = dPrilozeneIsprave.Proizvod
                            objPrilozeneIsprave.Datum = dPrilozeneIsprave.Datum
                            objPrilozeneIsprave.PIB = dPrilozeneIsprave.PIB
                            objPrilozeneIsprave.Valuta = dPrilozeneIsprave.Valuta
                            objNaimUser.PrilozeneIsprave.Add(objPrilozeneIsprave)
                        End If
                    Next
                Next
            Next
            Return objDekUser
        Catch ex As Exception
            ' The new exception keeps the message and the original's inner exception. It does not
            ' keep the original exception itself or its stack trace.
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            ' Runs on both success and failure; it only clears the local reference.
            JCIData = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the data layer's Boolean answer for the given document number unchanged.
    ''' </summary>
    Public Function ProveriDeklaraciju(ByVal BrojDokumenta As String) As Boolean
        Dim JCIData As New clsJCIData
        Return JCIData.ProveriDeklaraciju(BrojDokumenta)
    End Function

    ''' <summary>
    ''' Returns the declaration's EPD status exactly as clsJCIData reports it.
    ''' </summary>
    Public Function DajEPDStatusDeklaracije(BrojDokumenta As String) As Integer
        Dim JCIData As New clsJCIData
        Return JCIData.DajEPDStatusDeklaracije(BrojDokumenta)
    End Function

    ''' <summary>
    ''' In demo mode an item's RedniBroj may go up to 10. An item with RedniBroj 11 is rejected
    ''' before the insert, and Izmena is passed through unchanged.
    ''' </summary>
    Public Sub InsertNaimenovanje(Naim As clsNaimenovanje, Izmena As Byte())
        If Logistic.General.GeneralFunctions.DemoVerzija Then
            If Naim.RedniBroj > 10 Then Throw New Exception("Koristite DEMO verziju programa!" & vbCrLf & "Broj naimenovanja je ograničen na 10 (deset).")
        End If
        Dim JCIData As New clsJCIData
        JCIData.InsertNaimenovanje(Naim, Izmena)
    End Sub

    ''' <summary>
    ''' No demo limit or rights check applies here. The item and its Izmena go straight to the data
    ''' layer.
    ''' </summary>
    Public Sub ObrisiNaimenovanje(Naim As clsNaimenovanje, Izmena As Byte())
        Dim JCIData As New clsJCIData
        JCIData.ObrisiNaimenovanje(Naim, Izmena)
    End Sub

    ''' <summary>
    ''' One attached document is identified by three values: its own RedniBroj, the declaration
    ''' number and the item number.
    ''' </summary>
    Public Sub ObrisiIspravu(RedniBroj As Integer, BrojDeklaracije As String, BrojNaimenovanja As Integer)
        Dim JCIData As New clsJCIData
        JCIData.ObrisiIspravu(RedniBroj, BrojDeklaracije, BrojNaimenovanja)
    End Sub

    ''' <summary>
    ''' The next four methods handle vehicle specifications by declaration number: load, save a
    ''' dataset, delete one row by RedniBroj, or delete all rows.
    ''' </summary>
    Public Function UcitajSpecifikacijuVozila(BrojDeklaracije As String) As DSSpecifikacijaVozila
        Dim JCIData As New clsJCIData
        Return JCIData.UcitajSpecifikacijuVozila(BrojDeklaracije)
    End Function

    Public Sub SnimiSpecifikacijuVozila(BrojDeklaracije As String, objDS As DSSpecifikacijaVozila)
        Dim JCIData As New clsJCIData
        JCIData.SnimiSpecifikacijuVozila(BrojDeklaracije, objDS)
    End Sub

    Public Sub ObrisiStavkuSpecifikacijeVozila(BrojDeklaracije As String, RedniBroj As Integer)
        Dim JCIData As New clsJCIData
        JCIData.ObrisiStavkuSpecifikacijeVozila(BrojDeklaracije, RedniBroj)
    End Sub

    Public Sub ObrisiSpecifikacijuVozila(BrojDeklaracije As String)
        Dim JCIData As New clsJCIData
        JCIData.ObrisiSpecifikacijuVozila(BrojDeklaracije)
    End Sub

    ''' <summary>
    ''' Document specifications are scoped to one item of a declaration. The deletes below remove
    ''' either one row, by item and RedniBroj, or every row of an item.
    ''' </summary>
    Public Function UcitajSpecifikacijuIsprava(BrojDeklaracije As String, BrojNaimenovanja As Integer) As DSSpecifikacijaIsprava
        Dim JCIData As New clsJCIData
        Return JCIData.UcitajSpecifikacijuIsprava(BrojDeklaracije, BrojNaimenovanja)
    End Function

    Public Sub SnimiSpecifikacijuIsprava(objDS As DSSpecifikacijaIsprava)
        Dim JCIData As New clsJCIData
        JCIData.SnimiSpecifikacijuIsprava(objDS)
    End Sub

    Public Sub ObrisiSpecifikacijuIsprava(BrojDeklaracije As String, RBNaimenovanje As Integer, RedniBroj As Integer)
        Dim JCIData As New clsJCIData
        JCIData.ObrisiSpecifikacijuIsprava(BrojDeklaracije, RBNaimenovanje, RedniBroj)
    End Sub

    Public Sub ObrisiSpecifikacijuIspravaZaNaimenovanje(BrojDeklaracije As String, RBNaimenovanje As Integer)
        Dim JCIData As New clsJCIData
        JCIData.ObrisiSpecifikacijuIspravaZaNaimenovanje(BrojDeklaracije, RBNaimenovanje)
    End Sub

    ''' <summary>
    ''' Returns only the header table for one declaration, without items, calculations or documents.
    ''' </summary>
    Public Function UsitajDeklaracijuZaglavlje(ByVal brojDeklaracije As String) As DSDeklaracija.DeklaracijaDataTable
        Dim JCIData As New clsJCIData

        Return JCIData.UsitajDeklaracijuZaglavlje(brojDeklaracije)
    End Function

    ''' <summary>
    ''' Multi-declaration form of the header load; the whole array of numbers goes to the data layer
    ''' in a single call.
    ''' </summary>
    Public Function UsitajListuDeklaracijaZaglavlje(ByVal brojeviDeklaracija As String()) As DSDeklaracija.DeklaracijaDataTable
        Dim JCIData As New clsJCIData

        Return JCIData.UsitajListuDeklaracijaZaglavlje(brojeviDeklaracija)
    End Function

    ''' <summary>
    ''' Returns the Byte() produced by clsJCIData. It has the same type as the Izmena value taken by
    ''' InsertNaimenovanje and ObrisiNaimenovanje.
    ''' </summary>
    Public Function SnimiBrojKontrolnikZaJCI(ByVal BrojDeklaracije As String, brojKontrolnik As String) As Byte()
        Dim JCIData As New clsJCIData

        Return JCIData.SnimiBrojKontrolnikZaJCI(BrojDeklaracije, brojKontrolnik)
    End Function

#End Region
End Class
