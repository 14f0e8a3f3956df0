' Guards the marking of declarations for EPD and the reset of that marking, and otherwise forwards
' status, message and document queries straight to clsEPDNAPData. ObeleziZaEPD and
' ResetujStatusNAP first read the document's current NAP status text and its older numeric EPD
' status. They reject forbidden combinations with DataValidationException, and only then do they
' call the data layer. Every method builds a fresh clsEPDNAPData, so no state is shared between
' calls, and each status read reflects the data layer at that moment.
Imports Logistic.Data
Imports Logistic.General

Public Class clsEPDNAPUser
    Public Function UcitajDeklaracijeZaEPDCert(KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajDeklaracijeZaEPDCert(KorisnikID)
    End Function

    Public Function UcitajDeklaracijeZaProveruStatusa(KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajDeklaracijeZaProveruStatusa(KorisnikID)
    End Function

    ''' <summary>
    ''' The checks run in a fixed order: first the older status against an empty NAP status, then
    ''' the already-forwarded case, then any status containing POSLAT, and only after that the
    ''' requested EPDStatus. Example: older status 12 with NAP status PROS and a request for 11
    ''' passes the first three checks and is then rejected by the StartsWith("PROS") test, while the
    ''' same document requested with 12 passes and is stored with NAPStatus PROS.
    ''' </summary>
    Public Sub ObeleziZaEPD(BrojDokumenta As String, VrstaDokumentaID As Integer, EPDStatus As Integer, BrojAgenta As String)
        Dim objEPDNAPData As New clsEPDNAPData
        Dim brojSCENARIO As String = objEPDNAPData.UcitajScenarioZaDeklaraciju(BrojDokumenta)
        Dim idPackage As String = objEPDNAPData.UcitajPackageIDZaDeklaraciju(BrojDokumenta)
        Dim NAPStatus As String = ""
        Dim NAPEPDStatus As String = objEPDNAPData.DajTrenutniNAPEPDStatus(BrojDokumenta)
        Dim EPDStariStatus As Integer = objEPDNAPData.DajTrenutniEPDStariStatus(BrojDokumenta)

        ' An older status of 11, 12 or 13 with no NAP status is refused here, whatever EPDStatus
        ' was requested.
        If (EPDStariStatus = 11 Or EPDStariStatus = 12 Or EPDStariStatus = 13) And NAPEPDStatus = "" Then
            Throw New DataValidationException("Nije moguće označiti za NAP dokument koji je u procesu slanja kroz redovan EPD!", 1)
        End If

        If EPDStariStatus = 13 And NAPEPDStatus <> "" Then
            Throw New DataValidationException("Dokument je već prosleđen!", 1)
        End If

        If NAPEPDStatus.Contains("POSLAT") Then
            Throw New DataValidationException("Nije moguće označiti za NAP dokument koji je u procesu slanja! " & vbLf & "Status: " & NAPEPDStatus, 1)
        End If

        ' Requested status 11 maps to NAP status KONT and 12 maps to PROS; any other value leaves
        ' NAPStatus as an empty string when it is passed to the data layer.
        If EPDStatus = 11 Then
            If NAPEPDStatus = "GRESKA" Or NAPEPDStatus.StartsWith("PROS") Then
                Throw New DataValidationException("Nije moguće označiti za kontrolu dokument sa datim statusom! " & vbLf & "Status: " & NAPEPDStatus, 1)
            End If
            NAPStatus = "KONT"
        End If

        If EPDStatus = 12 Then
            NAPStatus = "PROS"
        End If

        ' An existing scenario or package identifier is reused, so marking the same document again
        ' keeps its IDs; a new GUID string is generated only when the stored value is Nothing or
        ' empty.
        If String.IsNullOrEmpty(brojSCENARIO) Then
            brojSCENARIO = System.Guid.NewGuid().ToString()
        End If

        If String.IsNullOrEmpty(idPackage) Then
            idPackage = System.Guid.NewGuid().ToString()
        End If

        objEPDNAPData.ObeleziZaEPD(BrojDokumenta, VrstaDokumentaID, EPDStatus, BrojAgenta, brojSCENARIO, idPackage, NAPStatus)
    End Sub

    ''' <summary>
    ''' Resetting applies the same first check and POSLAT check as ObeleziZaEPD, but older status 13
    ''' is refused whatever the NAP status. Older statuses 11 and 12 may only be reset from exactly
    ''' KONT and PROS respectively. Example: older status 11 with NAP status PROS is refused, while
    ''' 11 with KONT reaches the data layer.
    ''' </summary>
    Public Sub ResetujStatusNAP(BrojDokumenta As String, VrstaDokumentaID As Integer)
        Dim objEPDNAPData As New clsEPDNAPData
        Dim NAPEPDStatus As String = objEPDNAPData.DajTrenutniNAPEPDStatus(BrojDokumenta)
        Dim EPDStariStatus As Integer = objEPDNAPData.DajTrenutniEPDStariStatus(BrojDokumenta)

        If (EPDStariStatus = 11 Or EPDStariStatus = 12 Or EPDStariStatus = 13) And NAPEPDStatus = "" Then
            Throw New DataValidationException("Dokument je u procesu slanja kroz redovan EPD!", 1)
        End If

        If EPDStariStatus = 13 Then
            Throw New DataValidationException("Dokument je već prosleđen!", 1)
        End If

        If NAPEPDStatus.Contains("POSLAT") Then
            Throw New DataValidationException("Nije moguće resetovati status dokumenta koji je u procesu slanja! " & vbLf & "Status: " & NAPEPDStatus, 1)
        End If
        If EPDStariStatus = 11 Then
            If NAPEPDStatus <> "KONT" Then
                Throw New DataValidationException("Nije moguće resetovati NAP za dokument sa datim statusom! " & vbLf & "Status: " & NAPEPDStatus, 1)
            End If
        End If
        If EPDStariStatus = 12 Then
            If NAPEPDStatus <> "PROS" Then
                Throw New DataValidationException("Nije moguće resetovati NAP za dokument sa datim statusom! " & vbLf & "Status: " & NAPEPDStatus, 1)
            End If
        End If
        objEPDNAPData.ResetujStatusNAP(BrojDokumenta, VrstaDokumentaID)
    End Sub

    ''' <summary>
    ''' This and each later method only forwards its arguments to the clsEPDNAPData method of the
    ''' same or matching name and returns that result unchanged.
    ''' </summary>
    Public Function UcitajDeklaracijuZaEPD(BrojDokumenta As String) As DSDeklaracijaEPD
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajDeklaracijuZaEPD(BrojDokumenta)
    End Function

    Public Sub ObeleziJCIAutorizovan(BrojDokumenta As String)
        Dim objEPDNAPData As New clsEPDNAPData
        objEPDNAPData.ObeleziJCIAutorizovan(BrojDokumenta)
    End Sub

    Public Sub SnimiStatusnuPoruku(statusnaPoruka As EPDStatusnaPoruka)
        Dim objEPDNAPData As New clsEPDNAPData
        objEPDNAPData.SnimiStatusnuPoruku(statusnaPoruka)
    End Sub

    Public Sub PotvridStatusPoruke(messageID As String)
        Dim objEPDNAPData As New clsEPDNAPData
        objEPDNAPData.PotvridStatusPoruke(messageID)
    End Sub

    Public Sub SnimiStatusDeklaracije(brojDeklaraicje As String, napStatus As String, brojKontrolnik As String, napPoruka As String)
        Dim objEPDNAPData As New clsEPDNAPData
        objEPDNAPData.SnimiStatusDeklaracije(brojDeklaraicje, napStatus, brojKontrolnik, napPoruka)
    End Sub

    Public Sub SnimiNAPPorukuZaDeklaraciju(brojDeklaraicje As String, napPoruka As String)
        Dim objEPDNAPData As New clsEPDNAPData
        objEPDNAPData.SnimiNAPPorukuZaDeklaraciju(brojDeklaraicje, napPoruka)
    End Sub

    Public Function DajPoslednjuACKPorukuZaDeklaraciju(brojDokumenta As String) As String
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.DajPoslednjuACKPorukuZaDeklaraciju(brojDokumenta)
    End Function
    ''' <summary>
    ''' Returns the same NAP status text that ObeleziZaEPD and ResetujStatusNAP check, under a
    ''' shorter name.
    ''' </summary>
    Public Function DajTrenutniNAPStatus(brojDokumenta As String) As String
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.DajTrenutniNAPEPDStatus(brojDokumenta)
    End Function
    ''' <summary>
    ''' The data layer returns an Integer, and CStr turns it into its decimal text; for example, 12
    ''' becomes "12".
    ''' </summary>
    Public Function DajTrenutniEPDStariStatus(brojDokumenta As String) As String
        Dim objEPDNAPData As New clsEPDNAPData
        Return CStr(objEPDNAPData.DajTrenutniEPDStariStatus(brojDokumenta))
    End Function
    Public Function DajBrojDeklaracijeZaScenarioID(scenarioID As String) As String
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.DajBrojDeklaracijeZaScenarioID(scenarioID)
    End Function
    Public Function ProeriPorukuZaID(porukaID As String, scenarioID As String) As Boolean
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.ProeriPorukuZaID(porukaID, scenarioID)
    End Function

    Public Function UcitajNepotvrdjenePollingPoruke() As DSDeklaracijaEPD.NAPPorukaDataTable
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajNepotvrdjenePollingPoruke()
    End Function
    Public Sub OznaciPorukuNepotvrdjena(messageID As String)
        Dim objEPDNAPData As New clsEPDNAPData
        objEPDNAPData.OznaciPorukuNepotvrdjena(messageID)
    End Sub

    Public Function UcitajPorukeZaDeklaraciju(BrojDokumenta As String) As DSDeklaracijaEPD.NAPPorukaDataTable
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajPorukeZaDeklaraciju(BrojDokumenta)
    End Function

    Public Function UcitajCarinskiRacun(BrojDokumenta As String) As String
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajCarinskiRacun(BrojDokumenta)
    End Function

    Public Function UcitajJCI(BrojDokumenta As String) As String
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajJCI(BrojDokumenta)
    End Function

    Public Function UcitajNAPPoruku(IDPoruke As Integer) As DSDeklaracijaEPD.NAPPorukaDataTable
        Dim objEPDNAPData As New clsEPDNAPData
        Return objEPDNAPData.UcitajNAPPoruku(IDPoruke)

    End Function
End Class
