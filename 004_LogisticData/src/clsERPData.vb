' Moves documents, clearance orders, SS orders and reference data between the database and the
' ERP. Outgoing data is listed by status, read into the matching ERP DataSet with only the columns
' that both the DataSet table and the database table have (Ucitaj through ZajednickeKolone), and
' returned as XML. After the handover, the ERP status or the recipient rows are confirmed.
' Incoming DataSets are written in one transaction per call: the child rows of each received
' parent are deleted first, then every table goes through Upisi, which updates rows found under
' their key and inserts the rest. A recipient Status of 0 means not yet handed over and 1 means
' handed over; that value and ERPStatus 1 decide what the lists return.
Imports Logistic.General

''' <summary>
''' The exchange with the ERP: documents and orders marked for the ERP are listed, handed over as
''' the XML of their ERP DataSet and confirmed; declarations, summaries, orders, SS orders,
''' contracts, org units, users and the black list received from the ERP are saved. A received
''' table is written with the columns that both its DataTable and the database table have and its
''' row holds a value for. Recipients of documents are kept per number, kind and org unit.
''' </summary>
Public Class clsERPData

    ''' <summary>
    ''' ERPStatus values of Deklaracija, SazetaDeklaracija and NalogSS. The lists return only 1
    ''' (marked); the handover confirmations set 2; a new SS order from the ERP starts at 0; 3 and 4
    ''' are set only on SS orders.
    ''' </summary>
    Private Const ERPNijeZaERP As Integer = 0
    Private Const ERPObelezen As Integer = 1
    Private Const ERPPoslat As Integer = 2
    Private Const ERPPotvrdjen As Integer = 3
    Private Const ERPStorniran As Integer = 4

    ''' <summary>
    ''' StatusNaloga values of NalogSS. The open state is 0, which SnimiNalogKomercijala gives a
    ''' newly inserted order.
    ''' </summary>
    Private Const NalogPotvrdjen As Integer = 1
    Private Const NalogStorniran As Integer = 2

    ''' <summary>
    ''' What a new declaration or item gets, as the program's own save writes it, for the columns
    ''' that the ERP DataSets do not carry.
    ''' </summary>
    Private Shared ReadOnly NovaDeklaracija As New Dictionary(Of String, Object) From {
        {"PosaoVrstaID", 0}, {"KCStatus", 0}, {"RUB9P2", ""}, {"RUB9P3", ""}, {"RUB54P5", ""}, {"RUB54P6", ""}}
    ''' <summary>
    ''' Like NovaDeklaracija, these values are used only when Upisi inserts a row, and only for keys
    ''' that the received row leaves null. For example, an item received with SpecifikacijaR44 = 3
    ''' is inserted with 3, and one received with null is inserted with 0.
    ''' </summary>
    Private Shared ReadOnly NovoNaimenovanje As New Dictionary(Of String, Object) From {{"SpecifikacijaR44", 0}}
    Private Shared ReadOnly NovaSazeta As New Dictionary(Of String, Object) From {{"RUB12P4", ""}}

    ''' <summary>
    ''' These child tables of Ugovor are keyed by UgovorID. SnimiUgovor clears them before it
    ''' rewrites a contract, and ObrisiUgovor clears them before it deletes the header.
    ''' </summary>
    Private Shared ReadOnly StavkeUgovora As String() = {"Ugovor_OrgJed", "Ugovor_VrstaUsluge", "UgovorCene", "UgovorenaKamata"}

    Private Const SqlListaDokumenata As String = _
        "SELECT BrojDokumenta, 1 AS VrstaDokumentaID, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, " & _
        "Datum, Pozicija, Opis, Napomena FROM dbo.Deklaracija WHERE ERPStatus = @ERPStatus " & _
        "UNION ALL " & _
        "SELECT BrojDokumenta, 2 AS VrstaDokumentaID, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, " & _
        "Datum, Pozicija, Opis, Napomena FROM dbo.SazetaDeklaracija WHERE ERPStatus = @ERPStatus"

    ''' <summary>
    ''' VrstaDokumentaID is not selected: the caller's parameter fixes the kind, and UpisiPrimaoce
    ''' adds it back when the ERP sends the recipients in.
    ''' </summary>
    Private Const SqlPrimaoci As String = "SELECT OrgJedID, BrojDokumenta, Status FROM dbo.ERPPrimalac " & _
        "WHERE BrojDokumenta = @BrojDokumenta AND VrstaDokumentaID = @VrstaDokumentaID ORDER BY OrgJedID"

#Region "Documents"

    ''' <summary>
    ''' Only documents with ERPStatus 1 (marked and not yet handed over) are listed. PotvrdiSlanje
    ''' moves them to 2, which drops them from this list.
    ''' </summary>
    Public Function DajListuDokumenataERP() As DSDokumentacija
        Dim ds As New DSDokumentacija
        Napuni(ds.vDokumentacija, SqlListaDokumenata, "@ERPStatus", ERPObelezen)
        Return ds
    End Function

    ''' <summary>
    ''' Writes a declaration from the ERP with all its parts. Any failure rolls back every table
    ''' touched in the call and rethrows the exception to the caller.
    ''' </summary>
    Public Sub SnimiDeklaraciju(ByVal Deklaracija As DSDeklaracijaERP)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Upisi never deletes, so the child rows and kind-1 recipients of each received
                ' declaration are removed first; otherwise an item that the ERP dropped would
                ' stay. Rows that refer to an item number (NaimRbr, RBNaimenovanje) are removed
                ' before the items themselves.
                For Each red As DataRow In Deklaracija.Deklaracija.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    For Each Tabela As String In New String() {"DeklaracijaObracun", "NaimPrilozeneIsprave", "SpecifikacijaIsprava", _
                                                               "DeklaracijaNaimenovanje", "SpecifikacijaVozila"}
                        Obrisi(cn, tr, Tabela, "BrojDeklaracije", red("BrojDokumenta"))
                    Next
                    ObrisiPrimaoce(cn, tr, red("BrojDokumenta"), 1)
                Next
                ' DCVBIS rows are keyed by the BrojDokumenta of their DCV, so they are cleared for
                ' each received DCV row. The DCV row itself is updated or inserted further down.
                For Each red As DataRow In Deklaracija.DCV.Rows
                    If red.RowState <> DataRowState.Deleted Then Obrisi(cn, tr, "DCVBIS", "BrojDokumenta", red("BrojDokumenta"))
                Next
                For Each red As DataRow In Deklaracija.SpisakPosiljke.Rows
                    If red.RowState <> DataRowState.Deleted Then Obrisi(cn, tr, "SpisakPosiljke", "BrojDokumenta", red("BrojDokumenta"))
                Next
                ' Headers are written before their children. NovaDeklaracija supplies the columns
                ' that a newly inserted declaration needs and that the ERP DataSet does not carry.
                Upisi(cn, tr, Deklaracija.Deklaracija, "Deklaracija", NovaDeklaracija, "BrojDokumenta")
                Upisi(cn, tr, Deklaracija.DeklaracijaNaimenovanje, "DeklaracijaNaimenovanje", NovoNaimenovanje, "BrojDeklaracije", "RedniBroj")
                Upisi(cn, tr, Deklaracija.DeklaracijaObracun, "DeklaracijaObracun", "BrojDeklaracije", "NaimRbr", "RedniBroj")
                Upisi(cn, tr, Deklaracija.NaimPrilozeneIsprave, "NaimPrilozeneIsprave", "BrojDeklaracije", "NaimRBr", "RedniBroj")
                Upisi(cn, tr, Deklaracija.SpecifikacijaIsprava, "SpecifikacijaIsprava", "BrojDeklaracije", "RBNaimenovanje", "RedniBroj")
                Upisi(cn, tr, Deklaracija.SpecifikacijaVozila, "SpecifikacijaVozila", "BrojDeklaracije", "RedniBroj")
                Upisi(cn, tr, Deklaracija.DCV, "DCV", "BrojDokumenta")
                Upisi(cn, tr, Deklaracija.DCVBIS, "DCVBIS", "BrojDokumenta", "RedniBroj")
                Upisi(cn, tr, Deklaracija.SpisakPosiljke, "SpisakPosiljke", "BrojDokumenta", "RedniBroj")
                ' The recipients were deleted above for kind 1, so the received list replaces the
                ' stored one, with the Status values it brings.
                UpisiPrimaoce(cn, tr, Deklaracija.ERPPrimalac, 1)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Follows the same pattern as SnimiDeklaraciju for summary declarations. The items, vehicles
    ''' and kind-2 recipients of each received header are deleted, then all tables are written in
    ''' one transaction.
    ''' </summary>
    Public Sub SnimiSazetuDeklaraciju(ByVal Sazeta As DSSazetaERP)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each red As DataRow In Sazeta.SazetaDeklaracija.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    Obrisi(cn, tr, "SazetaDeklaracijaNaimenovanje", "BrojDeklaracije", red("BrojDokumenta"))
                    Obrisi(cn, tr, "SpecifikacijaVozilaSD", "BrojDeklaracije", red("BrojDokumenta"))
                    ObrisiPrimaoce(cn, tr, red("BrojDokumenta"), 2)
                Next
                Upisi(cn, tr, Sazeta.SazetaDeklaracija, "SazetaDeklaracija", NovaSazeta, "BrojDokumenta")
                Upisi(cn, tr, Sazeta.SazetaDeklaracijaNaimenovanje, "SazetaDeklaracijaNaimenovanje", "BrojDeklaracije", "RedniBroj")
                Upisi(cn, tr, Sazeta.SpecifikacijaVozilaSD, "SpecifikacijaVozilaSD", "BrojDeklaracije", "RedniBroj")
                UpisiPrimaoce(cn, tr, Sazeta.ERPPrimalac, 2)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>The summary declaration with its items, vehicles and recipients, as the XML of DSSazetaERP.</summary>
    Public Function DajSazetuDeklaraciju(ByVal BrojDokumenta As String) As String
        Dim ds As New DSSazetaERP
        ' The tables are filled one at a time with only their shared columns, so the DataSet's
        ' keys and relations are not enforced while it loads.
        ds.EnforceConstraints = False
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Ucitaj(cn, ds.SazetaDeklaracija, "SazetaDeklaracija", "BrojDokumenta", BrojDokumenta)
            Ucitaj(cn, ds.SazetaDeklaracijaNaimenovanje, "SazetaDeklaracijaNaimenovanje", "BrojDeklaracije", BrojDokumenta)
            Ucitaj(cn, ds.SpecifikacijaVozilaSD, "SpecifikacijaVozilaSD", "BrojDeklaracije", BrojDokumenta)
        End Using
        ' Recipients are read through Napuni, outside the connection above, filtered on kind 2 so
        ' that a declaration with the same number contributes none.
        Napuni(ds.ERPPrimalac, SqlPrimaoci, "@BrojDokumenta", BrojDokumenta, "@VrstaDokumentaID", 2)
        Return ds.GetXml()
    End Function

    ''' <summary>The declaration with its items, duties, attached documents, specifications, DCV, shipment list and recipients, as the XML of DSDeklaracijaERP.</summary>
    Public Function DajDeklaraciju(ByVal BrojDokumenta As String) As String
        Dim ds As New DSDeklaracijaERP
        ds.EnforceConstraints = False
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Ucitaj(cn, ds.Deklaracija, "Deklaracija", "BrojDokumenta", BrojDokumenta)
            Ucitaj(cn, ds.DeklaracijaNaimenovanje, "DeklaracijaNaimenovanje", "BrojDeklaracije", BrojDokumenta)
            Ucitaj(cn, ds.DeklaracijaObracun, "DeklaracijaObracun", "BrojDeklaracije", BrojDokumenta)
            Ucitaj(cn, ds.NaimPrilozeneIsprave, "NaimPrilozeneIsprave", "BrojDeklaracije", BrojDokumenta)
            Ucitaj(cn, ds.SpecifikacijaIsprava, "SpecifikacijaIsprava", "BrojDeklaracije", BrojDokumenta)
            Ucitaj(cn, ds.SpecifikacijaVozila, "SpecifikacijaVozila", "BrojDeklaracije", BrojDokumenta)
            ' DCV and the shipment list are found through their BrojOriginalDokumenta, which holds
            ' the declaration number. DCVBIS is matched on its own BrojDokumenta, using the value
            ' that BrojZaDeklaraciju returns. This is the same link that SnimiDeklaraciju uses
            ' when it clears DCVBIS by the BrojDokumenta of the DCV row.
            Ucitaj(cn, ds.DCV, "DCV", "BrojOriginalDokumenta", BrojDokumenta)
            Ucitaj(cn, ds.DCVBIS, "DCVBIS", "BrojDokumenta", BrojZaDeklaraciju("DCV", BrojDokumenta))
            Ucitaj(cn, ds.SpisakPosiljke, "SpisakPosiljke", "BrojOriginalDokumenta", BrojDokumenta)
        End Using
        Napuni(ds.ERPPrimalac, SqlPrimaoci, "@BrojDokumenta", BrojDokumenta, "@VrstaDokumentaID", 1)
        Return ds.GetXml()
    End Function

    Public Sub PotvrdiSlanjeDeklaracije(ByVal BrojDokumenta As String)
        PotvrdiSlanje(1, BrojDokumenta)
    End Sub

    Public Sub PotvrdiSlanjeSazete(ByVal BrojDokumenta As String)
        PotvrdiSlanje(2, BrojDokumenta)
    End Sub

    ''' <summary>
    ''' Marks a declaration (kind 1) or a summary declaration (kind 2) for the ERP after checking
    ''' the caller's Izmena, and returns the new Izmena.
    ''' </summary>
    Public Function ObeleziDokumentZaERP(ByVal BrojDokumenta As String, VrstaDokumentaID As Int32, ByVal Izmena As Byte()) As Byte()
        ' For an unknown kind, the caller's Izmena is returned unchanged and the database is not
        ' touched.
        Dim Tabela As String = TabelaDokumenta(VrstaDokumentaID)
        If Tabela Is Nothing Then Return Izmena
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Optimistic check: the stored Izmena must equal the caller's byte for byte. A
                ' null from IzmenaDokumenta is reported as a missing document, and a null from the
                ' caller always fails the check.
                Dim Sacuvana As Byte() = IzmenaDokumenta(cn, tr, Tabela, BrojDokumenta)
                If Sacuvana Is Nothing Then Throw New Exception("Dokument " & BrojDokumenta & " ne postoji!")
                If Izmena Is Nothing OrElse Not Sacuvana.SequenceEqual(Izmena) Then
                    Throw New Exception("Dokument je u međuvremenu izmenio drugi korisnik!" & vbCrLf & "Otvorite ga ponovo.")
                End If
                PostaviERPStatus(cn, tr, Tabela, BrojDokumenta)
                ' The value is read again inside the transaction, after the update, so the caller
                ' gets the Izmena to send with its next change of the same document.
                Dim Nova As Byte() = IzmenaDokumenta(cn, tr, Tabela, BrojDokumenta)
                tr.Commit()
                Return Nova
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Marks the document without the Izmena check and without a transaction. An unknown kind does
    ''' nothing.
    ''' </summary>
    Public Sub ObeleziDokumentZaERP(ByVal BrojDokumenta As String, VrstaDokumentaID As Int32)
        Dim Tabela As String = TabelaDokumenta(VrstaDokumentaID)
        If Tabela Is Nothing Then Return
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            PostaviERPStatus(cn, Nothing, Tabela, BrojDokumenta)
        End Using
    End Sub

    ''' <summary>
    ''' Returns the recipients of every kind under the number. VrstaDokumentaID tells a
    ''' declaration's recipients from a summary's.
    ''' </summary>
    Public Function UcitajPrimaoceZaDokument(ByVal BrojDokumenta As String) As DSERPPrimalac
        Dim ds As New DSERPPrimalac
        Napuni(ds.ERPPrimalac, "SELECT OrgJedID, BrojDokumenta, VrstaDokumentaID, Status FROM dbo.ERPPrimalac " & _
                               "WHERE BrojDokumenta = @BrojDokumenta ORDER BY OrgJedID", _
                               "@BrojDokumenta", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>Adds the org unit as a recipient of the document of the kind, or sets it to be handed over again.</summary>
    Public Sub SnimiPrimaocaZaDokument(ByVal BrojDokumenta As String, ByVal OrgJedID As String, VrstaDokumentaID As Int32)
        ' Status 0 means not yet handed over. An existing recipient is reset to 0 so the document
        ' goes out to it again, and a new recipient starts at 0.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim Uslov As String = " WHERE BrojDokumenta = @BrojDokumenta AND VrstaDokumentaID = @VrstaDokumentaID AND OrgJedID = @OrgJedID"
            Dim cmd As SqlCommand = Komanda("SELECT COUNT(*) FROM dbo.ERPPrimalac" & Uslov, cn, Nothing, _
                                            "@BrojDokumenta", BrojDokumenta, "@VrstaDokumentaID", VrstaDokumentaID, "@OrgJedID", OrgJedID)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                ' The same command object is reused, so its three parameters serve both the UPDATE
                ' and the INSERT text.
                cmd.CommandText = "UPDATE dbo.ERPPrimalac SET Status = 0" & Uslov
            Else
                cmd.CommandText = "INSERT INTO dbo.ERPPrimalac (BrojDokumenta, OrgJedID, VrstaDokumentaID, Status) " & _
                                  "VALUES (@BrojDokumenta, @OrgJedID, @VrstaDokumentaID, 0)"
            End If
            cmd.ExecuteNonQuery()
        End Using
    End Sub

#End Region

#Region "Clearance orders"

    ''' <summary>The clearance orders that have a recipient they were not handed over to yet.</summary>
    Public Function DajListuNalogaERP() As DSNalozi
        Dim ds As New DSNalozi
        ' ISNULL counts a recipient with no Status as pending. Because of IN, each order is listed
        ' once, however many of its recipients still wait.
        Napuni(ds.vNalogCarinjenje, "SELECT * FROM dbo.vNalogCarinjenje WHERE NalogID IN " & _
                                    "(SELECT NalogID FROM dbo.ERPPrimalacNalog WHERE ISNULL(Status, 0) = 0) ORDER BY NalogID")
        Return ds
    End Function

    Public Sub PotvrdiSlanjeNaloga(ByVal NalogID As String)
        ' Confirms the order for all its recipients at once, which takes it off DajListuNalogaERP.
        Izvrsi("UPDATE dbo.ERPPrimalacNalog SET Status = 1 WHERE NalogID = @NalogID", "@NalogID", NalogID)
    End Sub

    ''' <summary>The clearance order with its items, as the XML of DSNalogCarinjenjeERP.</summary>
    Public Function DajNalog(ByVal NalogID As String) As String
        Dim ds As New DSNalogCarinjenjeERP
        ds.EnforceConstraints = False
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Ucitaj(cn, ds.NalogCarinjenje, "NalogCarinjenje", "NalogID", NalogID)
            Ucitaj(cn, ds.NalogCarinjenjeStavka, "NalogCarinjenjeStavka", "NalogID", NalogID)
        End Using
        Return ds.GetXml()
    End Function

    Public Sub SnimiNalog(ByVal objDSNalog As DSNalogCarinjenjeERP)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each red As DataRow In objDSNalog.NalogCarinjenje.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    Obrisi(cn, tr, "NalogCarinjenjeStavka", "NalogID", red("NalogID"))
                Next
                Upisi(cn, tr, objDSNalog.NalogCarinjenje, "NalogCarinjenje", "NalogID")
                Upisi(cn, tr, objDSNalog.NalogCarinjenjeStavka, "NalogCarinjenjeStavka", "NalogID", "RedniBroj")
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Public Function UcitajPrimaoceZaNalog(ByVal BrojDokumenta As String) As DSERPPrimalac
        Dim ds As New DSERPPrimalac
        ' NalogID is returned as BrojDokumenta so that order recipients fit the same DSERPPrimalac
        ' table as document recipients. No kind is selected.
        Napuni(ds.ERPPrimalac, "SELECT OrgJedID, NalogID AS BrojDokumenta, Status FROM dbo.ERPPrimalacNalog " & _
                               "WHERE NalogID = @NalogID ORDER BY OrgJedID", _
                               "@NalogID", BrojDokumenta)
        Return ds
    End Function

    ''' <summary>Adds the org unit as a recipient of the order, or sets it to be handed over again.</summary>
    Public Sub SnimiPrimaocaZaNalog(ByVal NalogID As String, ByVal OrgJedID As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As SqlCommand = Komanda("SELECT COUNT(*) FROM dbo.ERPPrimalacNalog WHERE NalogID = @NalogID AND OrgJedID = @OrgJedID", cn, Nothing, _
                                            "@NalogID", NalogID, "@OrgJedID", OrgJedID)
            ' Works like SnimiPrimaocaZaDokument but without a kind: the recipient is reset to, or
            ' inserted with, Status 0.
            If CInt(cmd.ExecuteScalar()) > 0 Then
                cmd.CommandText = "UPDATE dbo.ERPPrimalacNalog SET Status = 0 WHERE NalogID = @NalogID AND OrgJedID = @OrgJedID"
            Else
                cmd.CommandText = "INSERT INTO dbo.ERPPrimalacNalog (NalogID, OrgJedID, Status) VALUES (@NalogID, @OrgJedID, 0)"
            End If
            cmd.ExecuteNonQuery()
        End Using
    End Sub

#End Region

#Region "SS orders"

    ''' <summary>
    ''' ERPStatus 1 puts the SS order on the lists below for each org unit named in it.
    ''' </summary>
    Public Sub ObeleziNalogSSZaERP(ByVal BrojNaloga As String)
        PostaviNalogSS("ERPStatus", ERPObelezen, BrojNaloga)
    End Sub

    ''' <summary>
    ''' OJKom, OJCar and OJIzvrs each hold the org unit in one role on the order, and ListaNalogaSS
    ''' filters on the one given.
    ''' </summary>
    Public Function DajListuNalogaSSKomERP(OrgJedID As String) As DSNaloziSS
        Return ListaNalogaSS("OJKom", OrgJedID)
    End Function

    Public Function DajListuNalogaSSCarERP(OrgJedID As String) As DSNaloziSS
        Return ListaNalogaSS("OJCar", OrgJedID)
    End Function

    Public Function DajListuNalogaSSIzvrsERP(OrgJedID As String) As DSNaloziSS
        Return ListaNalogaSS("OJIzvrs", OrgJedID)
    End Function

    Public Sub PotvrdiSlanjeNalogaSS(ByVal BrojNaloga As String)
        PostaviNalogSS("ERPStatus", ERPPoslat, BrojNaloga)
    End Sub

    ''' <summary>The SS order with its documents and specifications, as the XML of DSNalogSSKomERP.</summary>
    Public Function DajNalogSSKom(ByVal BrojNaloga As String) As String
        ' Ucitaj reads only the NalogSS columns that each ERP DataSet declares. As a result,
        ' DajNalogSSKom, DajNalogSSCar and DajNalogSSIzvrs hand over different fields of the same
        ' row.
        Dim ds As New DSNalogSSKomERP
        ds.EnforceConstraints = False
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Ucitaj(cn, ds.NalogSS, "NalogSS", "BrojNaloga", BrojNaloga)
            Ucitaj(cn, ds.NalogSSIsprave, "NalogSSIsprave", "BrojNaloga", BrojNaloga)
            Ucitaj(cn, ds.SpecIspravaNalogSS, "SpecIspravaNalogSS", "BrojNaloga", BrojNaloga)
            Ucitaj(cn, ds.SpecVozilaNalogSS, "SpecVozilaNalogSS", "BrojNaloga", BrojNaloga)
        End Using
        Return ds.GetXml()
    End Function

    ''' <summary>The customs unit's fields of the SS order, as the XML of DSNalogSSCarERP.</summary>
    Public Function DajNalogSSCar(ByVal BrojNaloga As String) As String
        Dim ds As New DSNalogSSCarERP
        ds.EnforceConstraints = False
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Ucitaj(cn, ds.NalogSS, "NalogSS", "BrojNaloga", BrojNaloga)
        End Using
        Return ds.GetXml()
    End Function

    ''' <summary>The executing unit's fields of the SS order, as the XML of DSNalogSSIzvrsERP.</summary>
    Public Function DajNalogSSIzvrs(ByVal BrojNaloga As String) As String
        Dim ds As New DSNalogSSIzvrsERP
        ds.EnforceConstraints = False
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Ucitaj(cn, ds.NalogSS, "NalogSS", "BrojNaloga", BrojNaloga)
        End Using
        Return ds.GetXml()
    End Function

    ''' <summary>The highest numeric SS order number, 0 when there is none.</summary>
    Public Function DajNalogSSMaxBroj() As Int32
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Return NajveciBroj(cn, Nothing, "NalogSS", "BrojNaloga")
        End Using
    End Function

    ''' <summary>
    ''' The SS order from the ERP with its documents and specifications: a new one is inserted
    ''' with ERP status 0 and order status 0 (open), and the order is marked as changed by the ERP.
    ''' </summary>
    Public Sub SnimiNalogKomercijala(ByVal objDSNalog As DSNalogSSKomERP)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' The existing documents and specifications of each received order are removed
                ' first, so the received set replaces them completely.
                For Each red As DataRow In objDSNalog.NalogSS.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    For Each Tabela As String In New String() {"NalogSSIsprave", "SpecIspravaNalogSS", "SpecVozilaNalogSS"}
                        Obrisi(cn, tr, Tabela, "BrojNaloga", red("BrojNaloga"))
                    Next
                Next
                ' These values are used only for orders inserted here. An existing order keeps its
                ' ERPStatus and StatusNaloga unless the received row carries values for them.
                Dim NoviNalog As New Dictionary(Of String, Object)
                NoviNalog.Add("ERPStatus", ERPNijeZaERP)
                NoviNalog.Add("AzuriranERP", 0)
                NoviNalog.Add("StatusNaloga", 0)
                Upisi(cn, tr, objDSNalog.NalogSS, "NalogSS", NoviNalog, "BrojNaloga")
                Upisi(cn, tr, objDSNalog.NalogSSIsprave, "NalogSSIsprave", "BrojNaloga", "RedniBroj")
                Upisi(cn, tr, objDSNalog.SpecIspravaNalogSS, "SpecIspravaNalogSS", "BrojNaloga", "RedniBroj")
                Upisi(cn, tr, objDSNalog.SpecVozilaNalogSS, "SpecVozilaNalogSS", "BrojNaloga", "RedniBroj")
                ' This runs after the inserts, so every received order ends with AzuriranERP = 1,
                ' a new one included, overriding the 0 given above.
                OznaciAzuriranERP(cn, tr, objDSNalog.NalogSS)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>The customs unit's fields of an existing SS order, from the ERP.</summary>
    Public Sub AzurirajNalogCarinski(ByVal objDSNalog As DSNalogSSCarERP)
        ' Only the NalogSS columns present in the DSNalogSSCarERP table are written, so fields
        ' belonging to the other roles stay as they are.
        AzurirajNalogSS(objDSNalog.NalogSS)
    End Sub

    ''' <summary>The executing unit's fields of an existing SS order, from the ERP.</summary>
    Public Sub AzurirajNalogIzvrsilac(ByVal objDSNalog As DSNalogSSIzvrsERP)
        AzurirajNalogSS(objDSNalog.NalogSS)
    End Sub

    Public Sub StornirajNalogSS(ByVal BrojNaloga As String)
        PostaviNalogSS("StatusNaloga", NalogStorniran, BrojNaloga)
    End Sub

    Public Sub PotvrdiNalogSS(ByVal BrojNaloga As String)
        PostaviNalogSS("StatusNaloga", NalogPotvrdjen, BrojNaloga)
    End Sub

    ''' <summary>The change from the ERP has been reviewed.</summary>
    Public Sub OznaciPregledanNalogSS(ByVal BrojNaloga As String)
        ' Clears the AzuriranERP flag that OznaciAzuriranERP sets when the ERP writes to the
        ' order.
        PostaviNalogSS("AzuriranERP", 0, BrojNaloga)
    End Sub

    Public Sub StornirajNalogSSERP(ByVal BrojNaloga As String)
        PostaviNalogSS("ERPStatus", ERPStorniran, BrojNaloga)
    End Sub

    Public Sub PotvrdiNalogSSERP(ByVal BrojNaloga As String)
        PostaviNalogSS("ERPStatus", ERPPotvrdjen, BrojNaloga)
    End Sub

#End Region

#Region "Org units, users, black list, contracts"

    ''' <summary>The highest version of the org units that came from the ERP, 0 when there is none.</summary>
    Public Function DajOrgJedMaxVerziju() As Int32
        ' ISNULL turns MAX over an empty table into 0.
        Return CInt(Vrednost("SELECT ISNULL(MAX(Verzija), 0) FROM dbo.OrgJed"))
    End Function

    Public Function UcitajOrgJedinice() As DSOrgJed
        Dim ds As New DSOrgJed
        Napuni(ds.OrgJed, "SELECT * FROM dbo.OrgJed ORDER BY OrgJedID")
        Return ds
    End Function

    ''' <summary>
    ''' The org units from the ERP, with their Verzija. Which unit is
    ''' the local one (IsCurrent) is this installation's own setting and is not taken over.
    ''' </summary>
    Public Sub SnimiOrgJed(ByVal objDSOrgJed As DSOrgJed)
        ' The table is copied so the caller's DataSet keeps IsCurrent. With the column gone,
        ' ZajednickeKolone leaves it out, so neither the UPDATE nor the INSERT touches the stored
        ' value.
        Dim Tabela As DataTable = objDSOrgJed.OrgJed.Copy()
        Tabela.Columns.Remove("IsCurrent")
        Snimi(Tabela, "OrgJed", "OrgJedID")
    End Sub

    Public Sub SnimiKorisnike(ByVal objDSKorisnik As DSKorisnik)
        ' The vKorisnik rows are written into Korisnik with only the columns that both have,
        ' matched on KorisnikID.
        Snimi(objDSKorisnik.vKorisnik, "Korisnik", "KorisnikID")
    End Sub

    Public Sub SnimiCrnuListu(ByVal objDSCrnaLista As DSCrnaLista)
        ' Black-list entries are matched on PIB alone, so one row exists per PIB.
        Snimi(objDSCrnaLista.CrnaLista, "CrnaLista", "PIB")
    End Sub

    Public Sub SnimiUgovor(ByVal objDSUgovor As DSUgovorERP)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each red As DataRow In objDSUgovor.Ugovor.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    For Each Tabela As String In StavkeUgovora
                        Obrisi(cn, tr, Tabela, "UgovorID", red("UgovorID"))
                    Next
                Next
                ' The header goes first; its child tables were emptied above for every received
                ' contract.
                Upisi(cn, tr, objDSUgovor.Ugovor, "Ugovor", "UgovorID")
                Upisi(cn, tr, objDSUgovor.Ugovor_OrgJed, "Ugovor_OrgJed", "UgovorID", "OrgJedID")
                Upisi(cn, tr, objDSUgovor.Ugovor_VrstaUsluge, "Ugovor_VrstaUsluge", "UgovorID", "VrstaUslugeID")
                Upisi(cn, tr, objDSUgovor.UgovorCene, "UgovorCene", "UgovorID", "SifraUsluge")
                Upisi(cn, tr, objDSUgovor.UgovorenaKamata, "UgovorenaKamata", "UgovorID", "RedniBroj")
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Public Sub ObrisiUgovor(ByVal UgovorID As Int32)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Child rows are deleted before the header, so no contract row is left behind
                ' without its Ugovor.
                For Each Tabela As String In StavkeUgovora
                    Obrisi(cn, tr, Tabela, "UgovorID", UgovorID)
                Next
                Obrisi(cn, tr, "Ugovor", "UgovorID", UgovorID)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

#End Region

#Region "Helpers"

    ''' <summary>
    ''' Maps kind 1 and kind 2 to their tables, and returns Nothing for any other kind.
    ''' </summary>
    Private Shared Function TabelaDokumenta(VrstaDokumentaID As Int32) As String
        Select Case VrstaDokumentaID
            Case 1
                Return "Deklaracija"
            Case 2
                Return "SazetaDeklaracija"
        End Select
        Return Nothing
    End Function

    ''' <summary>Saves the rows of one table in one transaction.</summary>
    Private Shared Sub Snimi(Tabela As DataTable, NazivUBazi As String, ByVal ParamArray Kljuc As String())
        ' Used for whole reference tables: if any row fails, the rows already written in the same
        ' call are rolled back too.
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Upisi(cn, tr, Tabela, NazivUBazi, Kljuc)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' tr is Nothing when the caller runs without a transaction. The value written is always 1
    ''' (marked).
    ''' </summary>
    Private Shared Sub PostaviERPStatus(cn As SqlConnection, tr As SqlTransaction, Tabela As String, BrojDokumenta As String)
        Komanda("UPDATE dbo." & Tabela & " SET ERPStatus = @ERPStatus WHERE BrojDokumenta = @BrojDokumenta", cn, tr, _
                "@ERPStatus", ERPObelezen, "@BrojDokumenta", BrojDokumenta).ExecuteNonQuery()
    End Sub

    ''' <summary>The document of the kind is handed over: ERP status 2, and every recipient of it has it.</summary>
    Private Shared Sub PotvrdiSlanje(VrstaDokumentaID As Int32, BrojDokumenta As String)
        Dim Tabela As String = TabelaDokumenta(VrstaDokumentaID)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Both updates share one transaction, so the ERP status and the recipients change
                ' together or not at all.
                Komanda("UPDATE dbo." & Tabela & " SET ERPStatus = @ERPStatus WHERE BrojDokumenta = @BrojDokumenta", cn, tr, _
                        "@ERPStatus", ERPPoslat, "@BrojDokumenta", BrojDokumenta).ExecuteNonQuery()
                Komanda("UPDATE dbo.ERPPrimalac SET Status = 1 WHERE BrojDokumenta = @BrojDokumenta AND VrstaDokumentaID = @VrstaDokumentaID", cn, tr, _
                        "@BrojDokumenta", BrojDokumenta, "@VrstaDokumentaID", VrstaDokumentaID).ExecuteNonQuery()
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>The SS orders of the org unit in the given role that are marked for the ERP.</summary>
    Private Shared Function ListaNalogaSS(Kolona As String, OrgJedID As String) As DSNaloziSS
        Dim ds As New DSNaloziSS
        ' Kolona is placed into the SQL text and comes only from the three fixed callers above.
        ' The org unit and the status go in as parameters.
        Napuni(ds.vNalogSS, "SELECT * FROM dbo.vNalogSS WHERE " & Kolona & " = @OrgJedID AND ERPStatus = @ERPStatus ORDER BY BrojNaloga", _
               "@OrgJedID", OrgJedID, "@ERPStatus", ERPObelezen)
        Return ds
    End Function

    Private Shared Sub PostaviNalogSS(Kolona As String, Vrednost As Integer, BrojNaloga As String)
        ' Kolona is likewise one of this class's fixed column names. The value and the order
        ' number are parameters.
        Izvrsi("UPDATE dbo.NalogSS SET " & Kolona & " = @Vrednost WHERE BrojNaloga = @BrojNaloga", "@Vrednost", Vrednost, "@BrojNaloga", BrojNaloga)
    End Sub

    Private Shared Sub AzurirajNalogSS(Tabela As DataTable)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' This path only updates: an order number missing from NalogSS matches no row, and
                ' nothing is inserted.
                Dim Kolone As List(Of String) = ZajednickeKolone(cn, tr, Tabela, "NalogSS")
                For Each red As DataRow In Tabela.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    ' Izmeni skips the key and null values, so a received null leaves the stored
                    ' field unchanged.
                    Izmeni(cn, tr, red, "NalogSS", Kolone, "BrojNaloga")
                Next
                ' The flag is set even for a row that had no column to write besides its key.
                OznaciAzuriranERP(cn, tr, Tabela)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Private Shared Sub OznaciAzuriranERP(cn As SqlConnection, tr As SqlTransaction, Tabela As DataTable)
        For Each red As DataRow In Tabela.Rows
            If red.RowState = DataRowState.Deleted Then Continue For
            Komanda("UPDATE dbo.NalogSS SET AzuriranERP = 1 WHERE BrojNaloga = @BrojNaloga", cn, tr, "@BrojNaloga", red("BrojNaloga")).ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>The columns of the database table that the DataTable has too, without Izmena.</summary>
    Private Shared Function ZajednickeKolone(cn As SqlConnection, tr As SqlTransaction, Tabela As DataTable, NazivUBazi As String) As List(Of String)
        Dim Kolone As New List(Of String)
        ' WHERE 1 = 0 returns the table's column list with no rows.
        Dim cmd As New SqlCommand("SELECT * FROM dbo." & NazivUBazi & " WHERE 1 = 0", cn, tr)
        Using r As SqlDataReader = cmd.ExecuteReader()
            For i As Integer = 0 To r.FieldCount - 1
                Dim Kolona As String = r.GetName(i)
                ' The DataTable's own spelling of the column name is kept, so later red(k) lookups
                ' use it. Izmena is never read into or written from the DataTables through these
                ' helpers.
                If Tabela.Columns.Contains(Kolona) AndAlso Not String.Equals(Kolona, "Izmena", StringComparison.OrdinalIgnoreCase) Then
                    Kolone.Add(Tabela.Columns(Kolona).ColumnName)
                End If
            Next
        End Using
        Return Kolone
    End Function

    ''' <summary>Fills the DataTable with the rows of the database table whose key column has the value.</summary>
    Private Shared Sub Ucitaj(cn As SqlConnection, Tabela As DataTable, NazivUBazi As String, Kljuc As String, Vrednost As Object)
        ' Only the shared columns are selected, each wrapped in brackets, and the key value is
        ' passed as @Kljuc.
        Dim Kolone As List(Of String) = ZajednickeKolone(cn, Nothing, Tabela, NazivUBazi)
        Dim da As New SqlDataAdapter(Komanda("SELECT " & String.Join(", ", Kolone.Select(Function(k) "[" & k & "]")) & " FROM dbo." & NazivUBazi & _
                                             " WHERE [" & Kljuc & "] = @Kljuc", cn, Nothing, "@Kljuc", Vrednost))
        da.Fill(Tabela)
    End Sub

    Private Shared Sub Obrisi(cn As SqlConnection, tr As SqlTransaction, NazivUBazi As String, Kljuc As String, Vrednost As Object)
        ' Removes every row under the key value, for example all items of one declaration.
        Komanda("DELETE FROM dbo." & NazivUBazi & " WHERE [" & Kljuc & "] = @Kljuc", cn, tr, "@Kljuc", Vrednost).ExecuteNonQuery()
    End Sub

    Private Shared Sub ObrisiPrimaoce(cn As SqlConnection, tr As SqlTransaction, BrojDokumenta As Object, VrstaDokumentaID As Int32)
        ' Only recipients of the given kind are removed, so a document of the other kind with the
        ' same number keeps its own.
        Komanda("DELETE FROM dbo.ERPPrimalac WHERE BrojDokumenta = @BrojDokumenta AND VrstaDokumentaID = @VrstaDokumentaID", cn, tr, _
                "@BrojDokumenta", BrojDokumenta, "@VrstaDokumentaID", VrstaDokumentaID).ExecuteNonQuery()
    End Sub

    ''' <summary>The recipients received with documents of the kind, written under that kind.</summary>
    Private Shared Sub UpisiPrimaoce(cn As SqlConnection, tr As SqlTransaction, Tabela As DataTable, VrstaDokumentaID As Int32)
        ' The table is copied so the caller's table is left as it is. The added column is an
        ' expression column whose expression is the kind number, so every row reads, for example,
        ' 1 for a declaration.
        Dim Primaoci As DataTable = Tabela.Copy()
        Primaoci.Columns.Add("VrstaDokumentaID", GetType(Int32), VrstaDokumentaID.ToString())
        ' The kind is part of the key, so a recipient is matched by number, kind and org unit.
        Upisi(cn, tr, Primaoci, "ERPPrimalac", "BrojDokumenta", "VrstaDokumentaID", "OrgJedID")
    End Sub

    Private Shared Sub Upisi(cn As SqlConnection, tr As SqlTransaction, Tabela As DataTable, NazivUBazi As String, ByVal ParamArray Kljuc As String())
        ' An empty NoviRed adds nothing extra when a row is inserted.
        Upisi(cn, tr, Tabela, NazivUBazi, New Dictionary(Of String, Object), Kljuc)
    End Sub

    ''' <summary>
    ''' Updates each row that the database table has under its key and inserts the others, with
    ''' the columns both tables have and the row holds a value for; NoviRed gives values of
    ''' columns a new row needs besides.
    ''' </summary>
    Private Shared Sub Upisi(cn As SqlConnection, tr As SqlTransaction, Tabela As DataTable, NazivUBazi As String, _
                             NoviRed As Dictionary(Of String, Object), ByVal ParamArray Kljuc As String())
        ' The column list is read once per table, not once per row.
        Dim Kolone As List(Of String) = ZajednickeKolone(cn, tr, Tabela, NazivUBazi)
        For Each red As DataRow In Tabela.Rows
            If red.RowState = DataRowState.Deleted Then Continue For
            ' Existence is checked per row on the key columns. A null key value never compares
            ' equal in SQL, so such a row always goes to the INSERT.
            Dim cmdProvera As New SqlCommand("SELECT COUNT(*) FROM dbo." & NazivUBazi & " WHERE " & Uslov(Kljuc), cn, tr)
            DodajParametre(cmdProvera, red, Kljuc)
            If CInt(cmdProvera.ExecuteScalar()) > 0 Then
                Izmeni(cn, tr, red, NazivUBazi, Kolone, Kljuc)
                Continue For
            End If
            ' Null values are left out of the INSERT, so the database's default or NULL applies to
            ' those columns.
            Dim Pune As List(Of String) = Kolone.Where(Function(k) Not IsDBNull(red(k))).ToList()
            ' Dodate holds the NoviRed keys that the row did not fill, compared without regard to
            ' case. For example, a declaration with KCStatus 5 is inserted with 5, and one with
            ' KCStatus null is inserted with the 0 from NovaDeklaracija.
            Dim Dodate As List(Of String) = NoviRed.Keys.Where(Function(k) Not Pune.Contains(k, StringComparer.OrdinalIgnoreCase)).ToList()
            Dim Nove As IEnumerable(Of String) = Pune.Concat(Dodate)
            ' Parameters are named after their columns, for example [RedniBroj] takes @RedniBroj.
            ' DodajParametre and the loop below fill them.
            Dim cmd As New SqlCommand("INSERT INTO dbo." & NazivUBazi & " (" & String.Join(", ", Nove.Select(Function(k) "[" & k & "]")) & _
                                      ") VALUES (" & String.Join(", ", Nove.Select(Function(k) "@" & k)) & ")", cn, tr)
            DodajParametre(cmd, red, Pune)
            For Each Kolona As String In Dodate
                cmd.Parameters.AddWithValue("@" & Kolona, NoviRed(Kolona))
            Next
            cmd.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>Updates the row that the table has under its key with the columns (the key aside) that the row holds a value for.</summary>
    Private Shared Sub Izmeni(cn As SqlConnection, tr As SqlTransaction, red As DataRow, NazivUBazi As String, Kolone As IEnumerable(Of String), _
                              ByVal ParamArray Kljuc As String())
        ' Key columns are kept out of SET, which also stops the parameter names of Pune and Kljuc
        ' from clashing. Null values are kept out, so a received null never clears a stored value.
        Dim Pune As List(Of String) = Kolone.Where(Function(k) Not IsDBNull(red(k)) AndAlso Not Kljuc.Contains(k, StringComparer.OrdinalIgnoreCase)).ToList()
        ' A row with nothing to write but its key sends no statement.
        If Pune.Count = 0 Then Return
        Dim cmd As New SqlCommand(UpitIzmene(NazivUBazi, Pune, Kljuc), cn, tr)
        DodajParametre(cmd, red, Pune)
        DodajParametre(cmd, red, Kljuc)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>[Kljuc] = @Kljuc AND ...</summary>
    Private Shared Function Uslov(Kljuc As IEnumerable(Of String)) As String
        ' For example, the keys BrojDeklaracije and RedniBroj give [BrojDeklaracije] =
        ' @BrojDeklaracije AND [RedniBroj] = @RedniBroj.
        Return String.Join(" AND ", Kljuc.Select(Function(k) "[" & k & "] = @" & k))
    End Function

    ''' <summary>UPDATE dbo.Tabela SET [Kolona] = @Kolona, ... WHERE [Kljuc] = @Kljuc AND ...</summary>
    Private Shared Function UpitIzmene(NazivUBazi As String, Kolone As IEnumerable(Of String), Kljuc As IEnumerable(Of String)) As String
        Return "UPDATE dbo." & NazivUBazi & " SET " & String.Join(", ", Kolone.Select(Function(k) "[" & k & "] = @" & k)) & _
               " WHERE " & Uslov(Kljuc)
    End Function

    ''' <summary>
    ''' Each parameter name is the column name with @ in front, as Uslov, UpitIzmene and the INSERT
    ''' expect. A DBNull value reaches SQL as NULL.
    ''' </summary>
    Private Shared Sub DodajParametre(cmd As SqlCommand, red As DataRow, Kolone As IEnumerable(Of String))
        For Each Kolona As String In Kolone
            cmd.Parameters.AddWithValue("@" & Kolona, red(Kolona))
        Next
    End Sub

#End Region

End Class
