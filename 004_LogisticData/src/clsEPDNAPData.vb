Imports Logistic.General

''' <summary>
''' Electronic filing through NAP: the declaration's NAP status, scenario and package, and the
''' status messages (NAPPoruka) that the customs system sends. NAP covers declarations (kind 1).
''' Messages of type ACK acknowledge a submission; the customs account arrives as the attachment
''' (Prilog) of a message of type CR, the authorised JCI as the attachment of a message of type JCI.
''' A message is saved unconfirmed (Potvrdjena = 0); a polling message (Operacija POLLING) is marked
''' confirmed once its receipt is confirmed to the customs system, or unconfirmed again when that failed.
''' </summary>
Public Class clsEPDNAPData

    Private Const TIP_ACK As String = "ACK"
    Private Const TIP_CARINSKI_RACUN As String = "CR"
    Private Const TIP_JCI As String = "JCI"
    Private Const OPERACIJA_POLLING As String = "POLLING"

    ''' <summary>The user's declarations marked for NAP (KONT or PROS), waiting to be sent.</summary>
    Public Function UcitajDeklaracijeZaEPDCert(ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Return UcitajListu("SELECT v.* FROM dbo.vDokumentacija v INNER JOIN dbo.Deklaracija d ON d.BrojDokumenta = v.BrojDokumenta " & _
            "WHERE v.VrstaDokumentaID = 1 AND v.KorisnikID = @KorisnikID AND d.NAPStatus IN ('KONT', 'PROS') ORDER BY v.BrojDokumenta", KorisnikID)
    End Function

    ''' <summary>The user's declarations sent through NAP (a status with POSLAT), whose status is to be checked.</summary>
    Public Function UcitajDeklaracijeZaProveruStatusa(ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Return UcitajListu("SELECT v.* FROM dbo.vDokumentacija v INNER JOIN dbo.Deklaracija d ON d.BrojDokumenta = v.BrojDokumenta " & _
            "WHERE v.VrstaDokumentaID = 1 AND v.KorisnikID = @KorisnikID AND d.NAPStatus LIKE '%POSLAT%' ORDER BY v.BrojDokumenta", KorisnikID)
    End Function

    Private Function UcitajListu(ByVal SQL As String, ByVal KorisnikID As String) As DSDokumentacija.vDokumentacijaDataTable
        Dim ds As New DSDokumentacija
        Napuni(ds.vDokumentacija, SQL, "@KorisnikID", KorisnikID)
        Return ds.vDokumentacija
    End Function

    Private Function ParametarIliNull(ByVal Vred As Object) As Object
        If Vred Is Nothing Then
            Return DBNull.Value
        End If
        Return Vred
    End Function

    Public Function UcitajScenarioZaDeklaraciju(ByVal BrojDokumenta As String) As String
        Return Tekst(Vrednost("SELECT ScenarioID FROM dbo.Deklaracija WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta))
    End Function

    Public Function UcitajPackageIDZaDeklaraciju(ByVal BrojDokumenta As String) As String
        Return Tekst(Vrednost("SELECT PackageID FROM dbo.Deklaracija WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta))
    End Function

    ''' <summary>The NAP status, "" when none is set.</summary>
    Public Function DajTrenutniNAPEPDStatus(ByVal BrojDokumenta As String) As String
        Return Tekst(Vrednost("SELECT NAPStatus FROM dbo.Deklaracija WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta))
    End Function

    ''' <summary>The regular EPD status (EPDStatus), 0 for a declaration that is not there.</summary>
    Public Function DajTrenutniEPDStariStatus(ByVal BrojDokumenta As String) As Integer
        Dim Rezultat As Object = Vrednost("SELECT EPDStatus FROM dbo.Deklaracija WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta)
        If Rezultat Is Nothing OrElse Rezultat Is DBNull.Value Then
            Return 0
        End If
        Return CInt(Rezultat)
    End Function

    Public Sub ObeleziZaEPD(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer, ByVal EPDStatus As Integer, ByVal BrojAgenta As String, _
                            ByVal ScenarioID As String, ByVal PackageID As String, ByVal NAPStatus As String)
        Izvrsi("UPDATE dbo.Deklaracija SET EPDStatus = @EPDStatus, BrojAgenta = @BrojAgenta, ScenarioID = @ScenarioID, " & _
               "PackageID = @PackageID, NAPStatus = @NAPStatus WHERE BrojDokumenta = @BrojDokumenta AND VrstaDokumentaID = @VrstaDokumentaID", _
               "@EPDStatus", EPDStatus, "@BrojAgenta", ParametarIliNull(BrojAgenta), "@ScenarioID", ScenarioID, "@PackageID", PackageID, "@NAPStatus", NAPStatus, "@BrojDokumenta", BrojDokumenta, _
               "@VrstaDokumentaID", VrstaDokumentaID)
    End Sub

    ''' <summary>Takes the declaration out of NAP: no EPD status and no NAP status. Its scenario and package stay.</summary>
    Public Sub ResetujStatusNAP(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer)
        Izvrsi("UPDATE dbo.Deklaracija SET EPDStatus = 0, NAPStatus = NULL WHERE BrojDokumenta = @BrojDokumenta AND VrstaDokumentaID = @VrstaDokumentaID", _
               "@BrojDokumenta", BrojDokumenta, "@VrstaDokumentaID", VrstaDokumentaID)
    End Sub

    Public Function UcitajDeklaracijuZaEPD(ByVal BrojDokumenta As String) As DSDeklaracijaEPD
        Dim EPDd As New clsEPDData()
        Return EPDd.UcitajDeklaracijuZaEPD(BrojDokumenta)
    End Function

    Public Sub ObeleziJCIAutorizovan(ByVal BrojDokumenta As String)
        Dim EPDd As New clsEPDData()
        EPDd.ObeleziJCIAutorizovan(BrojDokumenta)
    End Sub

    Public Sub SnimiStatusnuPoruku(ByVal statusnaPoruka As EPDStatusnaPoruka)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("INSERT INTO dbo.NAPPoruka (Operacija, MessageID, TipPoruke, Rezultat, SifraPoruke, Opis, Datum, DatumNAP, " & _
                "PackageID, ScenarioID, BrojDokumenta, KorisnikID, ErrCode, ErrType, ErrDescr, Prilog, BrojKontrolnik, LG, Potvrdjena) " & _
                "VALUES (@Operacija, @MessageID, @TipPoruke, @Rezultat, @SifraPoruke, @Opis, GETDATE(), @DatumNAP, " & _
                "@PackageID, @ScenarioID, @BrojDokumenta, @KorisnikID, @ErrCode, @ErrType, @ErrDescr, @Prilog, @BrojKontrolnik, @LG, 0)", cn)
            With statusnaPoruka
                cmd.Parameters.AddWithValue("@Operacija", ParametarIliNull(.Operacija))
                cmd.Parameters.AddWithValue("@MessageID", ParametarIliNull(.MessageID))
                cmd.Parameters.AddWithValue("@TipPoruke", ParametarIliNull(.TipPoruke))
                cmd.Parameters.AddWithValue("@Rezultat", ParametarIliNull(.Rezultat))
                cmd.Parameters.AddWithValue("@SifraPoruke", ParametarIliNull(.SifraPoruke))
                cmd.Parameters.AddWithValue("@Opis", ParametarIliNull(.Opis))
                cmd.Parameters.AddWithValue("@DatumNAP", .DatumNAP)
                cmd.Parameters.AddWithValue("@PackageID", ParametarIliNull(.PackageID))
                cmd.Parameters.AddWithValue("@ScenarioID", ParametarIliNull(.ScenarioID))
                cmd.Parameters.AddWithValue("@BrojDokumenta", ParametarIliNull(.BrojDokumenta))
                cmd.Parameters.AddWithValue("@KorisnikID", ParametarIliNull(.KorisnikID))
                cmd.Parameters.AddWithValue("@ErrCode", ParametarIliNull(.ErrCode))
                cmd.Parameters.AddWithValue("@ErrType", ParametarIliNull(.ErrType))
                cmd.Parameters.AddWithValue("@ErrDescr", ParametarIliNull(.ErrDescr))
                cmd.Parameters.AddWithValue("@Prilog", ParametarIliNull(.Prilog))
                cmd.Parameters.AddWithValue("@BrojKontrolnik", ParametarIliNull(.BrojKontrolnik))
                cmd.Parameters.AddWithValue("@LG", ParametarIliNull(.LG))
            End With
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The receipt of the message was confirmed to the customs system.</summary>
    Public Sub PotvridStatusPoruke(ByVal messageID As String)
        OznaciPotvrdu(messageID, True)
    End Sub

    ''' <summary>Confirming the receipt of the message failed; it is to be confirmed again.</summary>
    Public Sub OznaciPorukuNepotvrdjena(ByVal messageID As String)
        OznaciPotvrdu(messageID, False)
    End Sub

    Private Sub OznaciPotvrdu(ByVal messageID As String, ByVal Potvrdjena As Boolean)
        Izvrsi("UPDATE dbo.NAPPoruka SET Potvrdjena = @Potvrdjena WHERE MessageID = @MessageID", "@Potvrdjena", Potvrdjena, "@MessageID", messageID)
    End Sub

    Public Sub SnimiStatusDeklaracije(ByVal brojDeklaraicje As String, ByVal napStatus As String, ByVal brojKontrolnik As String, ByVal napPoruka As String)
        Izvrsi("UPDATE dbo.Deklaracija SET NAPStatus = @NAPStatus, NAPBrojKontrolnik = @NAPBrojKontrolnik, NAP = @NAP " & _
               "WHERE BrojDokumenta = @BrojDokumenta", _
               "@NAPStatus", ParametarIliNull(napStatus), "@NAPBrojKontrolnik", ParametarIliNull(brojKontrolnik), "@NAP", ParametarIliNull(napPoruka), "@BrojDokumenta", brojDeklaraicje)
    End Sub

    Public Sub SnimiNAPPorukuZaDeklaraciju(ByVal brojDeklaraicje As String, ByVal napPoruka As String)
        Izvrsi("UPDATE dbo.Deklaracija SET NAP = @NAP WHERE BrojDokumenta = @BrojDokumenta", _
               "@NAP", ParametarIliNull(napPoruka), "@BrojDokumenta", brojDeklaraicje)
    End Sub

    ''' <summary>The text (Opis) of the declaration's last ACK message, "" when there is none.</summary>
    Public Function DajPoslednjuACKPorukuZaDeklaraciju(ByVal brojDokumenta As String) As String
        Return PoslednjaPoruka("Opis", TIP_ACK, brojDokumenta)
    End Function

    ''' <summary>The customs account: the attachment of the declaration's last CR message.</summary>
    Public Function UcitajCarinskiRacun(ByVal BrojDokumenta As String) As String
        Return PoslednjaPoruka("Prilog", TIP_CARINSKI_RACUN, BrojDokumenta)
    End Function

    ''' <summary>The authorised JCI: the attachment of the declaration's last JCI message.</summary>
    Public Function UcitajJCI(ByVal BrojDokumenta As String) As String
        Return PoslednjaPoruka("Prilog", TIP_JCI, BrojDokumenta)
    End Function

    Private Function PoslednjaPoruka(ByVal Kolona As String, ByVal TipPoruke As String, ByVal BrojDokumenta As String) As String
        Return Tekst(Vrednost("SELECT TOP 1 " & Kolona & " FROM dbo.NAPPoruka WHERE BrojDokumenta = @BrojDokumenta AND TipPoruke = @TipPoruke " & _
                              "ORDER BY PorukaID DESC", "@BrojDokumenta", BrojDokumenta, "@TipPoruke", TipPoruke))
    End Function

    ''' <summary>The declaration that NAP knows under the scenario, "" when none.</summary>
    Public Function DajBrojDeklaracijeZaScenarioID(ByVal scenarioID As String) As String
        Return Tekst(Vrednost("SELECT TOP 1 BrojDokumenta FROM dbo.Deklaracija WHERE ScenarioID = @ScenarioID", "@ScenarioID", scenarioID))
    End Function

    ''' <summary>True when the message of the scenario is already saved.</summary>
    Public Function ProeriPorukuZaID(ByVal porukaID As String, ByVal scenarioID As String) As Boolean
        Return CInt(Vrednost("SELECT COUNT(*) FROM dbo.NAPPoruka WHERE MessageID = @MessageID AND ScenarioID = @ScenarioID", _
                             "@MessageID", porukaID, "@ScenarioID", scenarioID)) > 0
    End Function

    Public Function UcitajNepotvrdjenePollingPoruke() As DSDeklaracijaEPD.NAPPorukaDataTable
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT * FROM dbo.NAPPoruka WHERE Operacija = @Operacija AND Potvrdjena = 0 ORDER BY PorukaID", cn)
            cmd.Parameters.AddWithValue("@Operacija", OPERACIJA_POLLING)
            Return UcitajPoruke(cmd)
        End Using
    End Function

    Public Function UcitajPorukeZaDeklaraciju(ByVal BrojDokumenta As String) As DSDeklaracijaEPD.NAPPorukaDataTable
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT * FROM dbo.NAPPoruka WHERE BrojDokumenta = @BrojDokumenta ORDER BY PorukaID", cn)
            cmd.Parameters.AddWithValue("@BrojDokumenta", BrojDokumenta)
            Return UcitajPoruke(cmd)
        End Using
    End Function

    Public Function UcitajNAPPoruku(ByVal IDPoruke As Integer) As DSDeklaracijaEPD.NAPPorukaDataTable
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("SELECT * FROM dbo.NAPPoruka WHERE PorukaID = @PorukaID", cn)
            cmd.Parameters.AddWithValue("@PorukaID", IDPoruke)
            Return UcitajPoruke(cmd)
        End Using
    End Function

    Private Function UcitajPoruke(ByVal cmd As SqlCommand) As DSDeklaracijaEPD.NAPPorukaDataTable
        Dim ds As New DSDeklaracijaEPD
        Dim da As New SqlDataAdapter(cmd)
        da.Fill(ds.NAPPoruka)
        Return ds.NAPPoruka
    End Function

End Class
