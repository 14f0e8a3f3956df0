' Forwards each call unchanged to a new clsEPDData instance and returns its result as is; the
' class keeps no state between calls.
Imports Logistic.Data
Imports Logistic.General

Public Class clsEPDUser

    Public Function UcitajDeklaracijeZaEPDStandard(ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Dim EPDd As New clsEPDData()
        Return EPDd.UcitajDeklaracijeZaEPDStandard(KorisnikID)
    End Function

    Public Function UcitajDeklaracijeZaEPDCert(ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Dim EPDd As New clsEPDData()
        Return EPDd.UcitajDeklaracijeZaEPDCert(KorisnikID)
    End Function

    ''' <summary>
    ''' This three-argument overload reaches the same clsEPDData.ObeleziZaEPD as the four-argument
    ''' one, supplying an empty string for BrojAgenta, so both overloads end in one data call.
    ''' </summary>
    Public Sub ObeleziZaEPD(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Int32, ByVal EPDStatus As Int32)
        Dim EPDd As New clsEPDData()
        EPDd.ObeleziZaEPD(BrojDokumenta, VrstaDokumentaID, EPDStatus, "")
    End Sub

    ''' <summary>
    ''' BrojAgenta is passed through without checks, so Nothing reaches clsEPDData as Nothing,
    ''' unlike the empty string the other overload sends.
    ''' </summary>
    Public Sub ObeleziZaEPD(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Int32, ByVal EPDStatus As Int32, BrojAgenta As String)
        Dim EPDd As New clsEPDData()
        EPDd.ObeleziZaEPD(BrojDokumenta, VrstaDokumentaID, EPDStatus, BrojAgenta)
    End Sub

    Public Sub ObeleziEPDPoslat(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Int32, ByVal EPDUpdate As Int32)
        Dim EPDd As New clsEPDData()
        EPDd.ObeleziEPDPoslat(BrojDokumenta, VrstaDokumentaID, EPDUpdate)
    End Sub

    Public Function UcitajDeklaracijuZaEPD(ByVal BrojDokumenta As String) As General.DSDeklaracijaEPD
        Dim EPDd As New clsEPDData()
        Return EPDd.UcitajDeklaracijuZaEPD(BrojDokumenta)
    End Function

    Public Function UcitajSazetuZaEPD(ByVal BrojDokumenta As String) As General.DSSazetaEPD
        Dim EPDd As New clsEPDData()
        Return EPDd.UcitajSazetuZaEPD(BrojDokumenta)
    End Function

    Public Sub ObeleziJCIAutorizovan(ByVal BrojDokumenta As String)
        Dim EPDd As New clsEPDData()
        EPDd.ObeleziJCIAutorizovan(BrojDokumenta)
    End Sub

End Class
