Imports Logistic.General

''' <summary>
''' Electronic filing (EPD) in the regular flow: the lists of documents marked for it, marking,
''' marking as sent, and loading a declaration or summary declaration with its rows for filing.
''' EPDStatus 11 is marked for control, 12 marked for forwarding, 13 forwarded. A document marked
''' with an agent's number (BrojAgenta) is filed with the agent's certificate (the Cert list),
''' one without it in the standard way (the Standard list). Documents in the NAP flow (NAPStatus
''' set) are on neither list.
''' </summary>
Public Class clsEPDData

    Private Const SQL_LISTA As String = "SELECT v.* FROM dbo.vDokumentacija v " & _
        "LEFT JOIN dbo.Deklaracija d ON v.VrstaDokumentaID = 1 AND d.BrojDokumenta = v.BrojDokumenta " & _
        "WHERE v.KorisnikID = @KorisnikID AND v.EPDStatus IN (11, 12) AND ISNULL(d.NAPStatus, '') = '' "

    Public Function UcitajDeklaracijeZaEPDStandard(ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Return UcitajListu(SQL_LISTA & "AND ISNULL(v.BrojAgenta, '') = '' ORDER BY v.BrojDokumenta", KorisnikID)
    End Function

    Public Function UcitajDeklaracijeZaEPDCert(ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Return UcitajListu(SQL_LISTA & "AND ISNULL(v.BrojAgenta, '') <> '' ORDER BY v.BrojDokumenta", KorisnikID)
    End Function

    Private Function UcitajListu(ByVal SQL As String, ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Dim ds As New DSDokumentacija
        Napuni(ds.vDokumentacija, SQL, "@KorisnikID", KorisnikID)
        Return ds.vDokumentacija
    End Function

    ''' <summary>
    ''' Writes the EPD status of a declaration (kind 1, with the agent's number) or of a summary
    ''' declaration (kind 2).
    ''' </summary>
    Public Sub ObeleziZaEPD(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Int32, ByVal EPDStatus As Int32, ByVal BrojAgenta As String)
        Dim SQL As String
        Select Case VrstaDokumentaID
            Case 1
                SQL = "UPDATE dbo.Deklaracija SET EPDStatus = @EPDStatus, BrojAgenta = @BrojAgenta WHERE BrojDokumenta = @BrojDokumenta"
            Case 2
                SQL = "UPDATE dbo.SazetaDeklaracija SET EPDStatus = @EPDStatus WHERE BrojDokumenta = @BrojDokumenta"
            Case Else
                Return
        End Select
        Izvrsi(SQL, "@EPDStatus", EPDStatus, "@BrojAgenta", BrojAgenta, "@BrojDokumenta", BrojDokumenta)
    End Sub

    ''' <summary>
    ''' The document was sent: EPDStatus 13 (forwarded) and EPDUpdate as given.
    ''' </summary>
    Public Sub ObeleziEPDPoslat(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Int32, ByVal EPDUpdate As Int32)
        Dim SQL As String
        Select Case VrstaDokumentaID
            Case 1
                SQL = "UPDATE dbo.Deklaracija SET EPDStatus = 13, EPDUpdate = @EPDUpdate WHERE BrojDokumenta = @BrojDokumenta"
            Case 2
                SQL = "UPDATE dbo.SazetaDeklaracija SET EPDStatus = 13, EPDUpdate = @EPDUpdate WHERE BrojDokumenta = @BrojDokumenta"
            Case Else
                Return
        End Select
        Izvrsi(SQL, "@EPDUpdate", EPDUpdate, "@BrojDokumenta", BrojDokumenta)
    End Sub

    Public Function UcitajDeklaracijuZaEPD(ByVal BrojDokumenta As String) As DSDeklaracijaEPD
        Dim ds As New DSDeklaracijaEPD
        Napuni(ds.Deklaracija, "SELECT * FROM dbo.Deklaracija WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.DeklaracijaNaimenovanje, "SELECT * FROM dbo.DeklaracijaNaimenovanje WHERE BrojDeklaracije = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.DeklaracijaObracun, "SELECT * FROM dbo.DeklaracijaObracun WHERE BrojDeklaracije = @BrojDokumenta ORDER BY NaimRbr, RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.NaimPrilozeneIsprave, "SELECT * FROM dbo.NaimPrilozeneIsprave WHERE BrojDeklaracije = @BrojDokumenta ORDER BY NaimRBr, RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.SpecifikacijaVozila, "SELECT * FROM dbo.SpecifikacijaVozila WHERE BrojDeklaracije = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.SpecifikacijaIsprava, "SELECT * FROM dbo.SpecifikacijaIsprava WHERE BrojDeklaracije = @BrojDokumenta ORDER BY RBNaimenovanje, RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    Public Function UcitajSazetuZaEPD(ByVal BrojDokumenta As String) As DSSazetaEPD
        Dim ds As New DSSazetaEPD
        Napuni(ds.SazetaDeklaracija, "SELECT * FROM dbo.SazetaDeklaracija WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.SazetaDeklaracijaNaimenovanje, "SELECT * FROM dbo.SazetaDeklaracijaNaimenovanje WHERE BrojDeklaracije = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Napuni(ds.SpecifikacijaVozilaSD, "SELECT * FROM dbo.SpecifikacijaVozilaSD WHERE BrojDeklaracije = @BrojDokumenta ORDER BY RedniBroj", "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>
    ''' The customs system authorised the declaration (JCI).
    ''' </summary>
    Public Sub ObeleziJCIAutorizovan(ByVal BrojDokumenta As String)
        Izvrsi("UPDATE dbo.Deklaracija SET Autorizovan = 1 WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
    End Sub

End Class
