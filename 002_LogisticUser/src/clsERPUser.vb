' Forwards every call to a freshly created clsERPData and returns its result unchanged. The class
' has no fields, so calls share no state and this layer imposes no call order. The methods either
' return data-set, string or Int32 results from clsERPData, pass typed data sets in, or pass
' number and ID arguments in. The only branching logic is the dispatch on VrstaDokumentaID in
' PotvrdiSlanjeDokumenta.
Imports Logistic.Data
Imports Logistic.General

Public Class clsERPUser

    ''' <summary>
    ''' Returns the DSDokumentacija that clsERPData built, the same reference, with no filtering or
    ''' copying here.
    ''' </summary>
    Public Function DajListuDokumenataERP() As DSDokumentacija
        Dim ERPd As New clsERPData()
        Return ERPd.DajListuDokumenataERP
    End Function

    ''' <summary>
    ''' The Int32 comes straight from clsERPData and nothing here caches it, so each call goes to a
    ''' new data object and may return a different value as the data changes.
    ''' </summary>
    Public Function DajOrgJedMaxVerziju() As Int32
        Dim ERPd As New clsERPData()
        Return ERPd.DajOrgJedMaxVerziju()
    End Function

    Public Sub SnimiOrgJed(ByVal objDSOrgJed As DSOrgJed)
        Dim ERPd As New clsERPData()
        ERPd.SnimiOrgJed(objDSOrgJed)
    End Sub

    Public Sub SnimiKorisnike(ByVal objDSKorisnik As DSKorisnik)
        Dim ERPd As New clsERPData()
        ERPd.SnimiKorisnike(objDSKorisnik)
    End Sub

    Public Sub SnimiCrnuListu(ByVal objDSCrnaLista As DSCrnaLista)
        Dim ERPd As New clsERPData()
        ERPd.SnimiCrnuListu(objDSCrnaLista)
    End Sub

    Public Sub SnimiDeklaraciju(ByVal Deklaracija As DSDeklaracijaERP)
        Dim ERPd As New clsERPData()
        ERPd.SnimiDeklaraciju(Deklaracija)
    End Sub

    Public Sub SnimiSazetuDeklaraciju(ByVal Sazeta As DSSazetaERP)
        Dim ERPd As New clsERPData()
        ERPd.SnimiSazetuDeklaraciju(Sazeta)
    End Sub

    ''' <summary>
    ''' The string result is passed through untouched and not parsed or checked, so Nothing or an
    ''' empty string reaches the caller as returned.
    ''' </summary>
    Public Function DajSazetuDeklaraciju(ByVal BrojDokumenta As String) As String
        Dim ERPd As New clsERPData()
        Return ERPd.DajSazetuDeklaraciju(BrojDokumenta)
    End Function

    Public Function DajDeklaraciju(ByVal BrojDokumenta As String) As String
        Dim ERPd As New clsERPData()
        Return ERPd.DajDeklaraciju(BrojDokumenta)
    End Function

    ''' <summary>
    ''' Dispatches on VrstaDokumentaID: 1 calls PotvrdiSlanjeDeklaracije and 2 calls
    ''' PotvrdiSlanjeSazete. Any other value, for example 0 or 3, matches no Case and returns
    ''' without an error and without calling the data layer, though a clsERPData is still created.
    ''' </summary>
    Public Sub PotvrdiSlanjeDokumenta(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Int32)
        Dim ERPd As New clsERPData()
        Select Case VrstaDokumentaID
            Case 1
                ERPd.PotvrdiSlanjeDeklaracije(BrojDokumenta)
            Case 2
                ERPd.PotvrdiSlanjeSazete(BrojDokumenta)
        End Select
    End Sub

    ''' <summary>
    ''' In this byte-array overload, Izmena goes to clsERPData as given and the byte array that call
    ''' returns is handed back. Callers that need that returned value must use this overload rather
    ''' than the Sub below.
    ''' </summary>
    Public Function ObeleziDokumentZaERP(ByVal BrojDokumenta As String, VrstaDokumentaID As Int32, ByVal Izmena As Byte()) As Byte()
        Dim ERPd As New clsERPData()
        Return ERPd.ObeleziDokumentZaERP(BrojDokumenta, VrstaDokumentaID, Izmena)
    End Function
    ''' <summary>
    ''' This overload takes no Izmena and returns no result; it calls the two-argument
    ''' clsERPData.ObeleziDokumentZaERP, not the byte-array one.
    ''' </summary>
    Public Sub ObeleziDokumentZaERP(ByVal BrojDokumenta As String, VrstaDokumentaID As Int32)
        Dim ERPd As New clsERPData()
        ERPd.ObeleziDokumentZaERP(BrojDokumenta, VrstaDokumentaID)
    End Sub

    Public Sub ObeleziNalogSSZaERP(ByVal BrojNaloga As String)
        Dim ERPd As New clsERPData()
        ERPd.ObeleziNalogSSZaERP(BrojNaloga)
    End Sub

    Public Function UcitajOrgJedinice() As DSOrgJed
        Dim ERPd As New clsERPData()
        Return ERPd.UcitajOrgJedinice()
    End Function

    Public Function UcitajPrimaoceZaDokument(ByVal BrojDokumenta As String) As DSERPPrimalac
        Dim ERPd As New clsERPData()
        Return ERPd.UcitajPrimaoceZaDokument(BrojDokumenta)
    End Function

    ''' <summary>
    ''' OrgJedID and VrstaDokumentaID are passed through unvalidated; VrstaDokumentaID is not
    ''' dispatched on here as it is in PotvrdiSlanjeDokumenta.
    ''' </summary>
    Public Sub SnimiPrimaocaZaDokument(ByVal BrojDokumenta As String, ByVal OrgJedID As String, VrstaDokumentaID As Int32)
        Dim ERPd As New clsERPData()
        ERPd.SnimiPrimaocaZaDokument(BrojDokumenta, OrgJedID, VrstaDokumentaID)
    End Sub

    Public Function UcitajPrimaoceZaNalog(ByVal BrojDokumenta As String) As DSERPPrimalac
        Dim ERPd As New clsERPData()
        Return ERPd.UcitajPrimaoceZaNalog(BrojDokumenta)
    End Function

    Public Sub SnimiPrimaocaZaNalog(ByVal NalogID As String, ByVal OrgJedID As String)
        Dim ERPd As New clsERPData()
        ERPd.SnimiPrimaocaZaNalog(NalogID, OrgJedID)
    End Sub

    Public Function DajListuNalogaERP() As DSNalozi
        Dim ERPd As New clsERPData()
        Return ERPd.DajListuNalogaERP()
    End Function

    Public Sub PotvrdiSlanjeNaloga(ByVal NalogID As String)
        Dim ERPd As New clsERPData()
        ERPd.PotvrdiSlanjeNaloga(NalogID)
    End Sub

    Public Function DajNalog(ByVal NalogID As String) As String
        Dim ERPd As New clsERPData()
        Return ERPd.DajNalog(NalogID)
    End Function

    Public Sub SnimiNalog(ByVal objDSNalog As DSNalogCarinjenjeERP)
        Dim ERPd As New clsERPData()
        ERPd.SnimiNalog(objDSNalog)
    End Sub

    Public Sub SnimiUgovor(ByVal objDSUgovor As DSUgovorERP)
        Dim ERPd As New clsERPData()
        ERPd.SnimiUgovor(objDSUgovor)
    End Sub

    ''' <summary>
    ''' Takes an Int32 UgovorID, unlike the string numbers used elsewhere in this class, and
    ''' forwards it as is.
    ''' </summary>
    Public Sub ObrisiUgovor(ByVal UgovorID As Int32)
        Dim ERPd As New clsERPData()
        ERPd.ObrisiUgovor(UgovorID)
    End Sub

    Public Function DajListuNalogaSSKomERP(OrgJedID As String) As DSNaloziSS
        Dim ERPd As New clsERPData()
        Return ERPd.DajListuNalogaSSKomERP(OrgJedID)
    End Function

    Public Function DajListuNalogaSSCarERP(OrgJedID As String) As DSNaloziSS
        Dim ERPd As New clsERPData()
        Return ERPd.DajListuNalogaSSCarERP(OrgJedID)
    End Function

    Public Function DajListuNalogaSSIzvrsERP(OrgJedID As String) As DSNaloziSS
        Dim ERPd As New clsERPData()
        Return ERPd.DajListuNalogaSSIzvrsERP(OrgJedID)
    End Function

    Public Sub PotvrdiSlanjeNalogaSS(ByVal BrojNaloga As String)
        Dim ERPd As New clsERPData()
        ERPd.PotvrdiSlanjeNalogaSS(BrojNaloga)
    End Sub

    ''' <summary>
    ''' DajNalogSSKom, DajNalogSSCar and DajNalogSSIzvrs each call a separate clsERPData method with
    ''' the same BrojNaloga argument and return its string unchanged.
    ''' </summary>
    Public Function DajNalogSSKom(ByVal BrojNaloga As String) As String
        Dim ERPd As New clsERPData()
        Return ERPd.DajNalogSSKom(BrojNaloga)
    End Function

    Public Function DajNalogSSCar(ByVal BrojNaloga As String) As String
        Dim ERPd As New clsERPData()
        Return ERPd.DajNalogSSCar(BrojNaloga)
    End Function

    Public Function DajNalogSSIzvrs(ByVal BrojNaloga As String) As String
        Dim ERPd As New clsERPData()
        Return ERPd.DajNalogSSIzvrs(BrojNaloga)
    End Function

    Public Function DajNalogSSMaxBroj() As Int32
        Dim ERPd As New clsERPData()
        Return ERPd.DajNalogSSMaxBroj()
    End Function

    Public Sub SnimiNalogKomercijala(ByVal objDSNalog As DSNalogSSKomERP)
        Dim ERPd As New clsERPData()
        ERPd.SnimiNalogKomercijala(objDSNalog)
    End Sub

    Public Sub AzurirajNalogCarinski(ByVal objDSNalog As DSNalogSSCarERP)
        Dim ERPd As New clsERPData()
        ERPd.AzurirajNalogCarinski(objDSNalog)
    End Sub

    Public Sub AzurirajNalogIzvrsilac(ByVal objDSNalog As DSNalogSSIzvrsERP)
        Dim ERPd As New clsERPData()
        ERPd.AzurirajNalogIzvrsilac(objDSNalog)
    End Sub

    ''' <summary>
    ''' StornirajNalogSS and StornirajNalogSSERP reach different clsERPData methods, as do
    ''' PotvrdiNalogSS and PotvrdiNalogSSERP; calling one member of a pair does not call the other.
    ''' </summary>
    Public Sub StornirajNalogSS(ByVal BrojNaloga As String)
        Dim ERPd As New clsERPData()
        ERPd.StornirajNalogSS(BrojNaloga)
    End Sub

    Public Sub PotvrdiNalogSS(ByVal BrojNaloga As String)
        Dim ERPd As New clsERPData()
        ERPd.PotvrdiNalogSS(BrojNaloga)
    End Sub

    Public Sub OznaciPregledanNalogSS(ByVal BrojNaloga As String)
        Dim ERPd As New clsERPData()
        ERPd.OznaciPregledanNalogSS(BrojNaloga)
    End Sub

    Public Sub StornirajNalogSSERP(ByVal BrojNaloga As String)
        Dim ERPd As New clsERPData()
        ERPd.StornirajNalogSSERP(BrojNaloga)
    End Sub

    Public Sub PotvrdiNalogSSERP(ByVal BrojNaloga As String)
        Dim ERPd As New clsERPData()
        ERPd.PotvrdiNalogSSERP(BrojNaloga)
    End Sub

End Class
