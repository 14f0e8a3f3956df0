Imports Logistic.General

''' <summary>
''' The overview of all documents, the NAP overview, the reports (whose SQL the User layer gives),
''' notes, descriptions, the KC date and the customs mark of a document, and the deletion of a
''' document with its items. Kinds of documents: 1 declaration, 2 summary declaration, 5 CMR, 6 EUR,
''' 7 CIM, 8 AWB, 9 FBL, 10 CT2.
''' </summary>
Public Class clsPregledDokumenataData

    ''' <summary>The table that holds documents of the kind; Nothing for another kind.</summary>
    Private Function Tabela(ByVal VrstaDokumentaID As Integer) As String
        Select Case VrstaDokumentaID
            Case 1
                Return "Deklaracija"
            Case 2
                Return "SazetaDeklaracija"
            Case 5
                Return "CMR"
            Case 6
                Return "EUR"
            Case 7
                Return "CIM"
            Case 8
                Return "AWB"
            Case 9
                Return "FBL"
            Case 10
                Return "CT2"
        End Select
        Return Nothing
    End Function

    ''' <summary>The date column that VrstaDatuma names: 0 Datum, 1 Datum2, 2 DatumCarinskeOznake.</summary>
    Private Function KolonaDatuma(ByVal VrstaDatuma As Integer) As String
        Select Case VrstaDatuma
            Case 1
                Return "Datum2"
            Case 2
                Return "DatumCarinskeOznake"
        End Select
        Return "Datum"
    End Function

    ''' <summary>
    ''' Documents of the given kinds. TipGrupe 0 takes all dates; any other group type takes the
    ''' documents whose date (VrstaDatuma: 0 Datum, 1 Datum2, 2 DatumCarinskeOznake) is from DatumOD
    ''' to DatumDO (both days included). Filter, when given, is a condition added to the WHERE clause.
    ''' </summary>
    Public Function UcitajDokumenta(ByVal VrstaDokumentaID As ArrayList, _
                                    ByVal TipGrupe As Integer, _
                                    ByVal DatumOD As Date, _
                                    ByVal DatumDO As Date, _
                                    ByVal VrstaDatuma As Integer, _
                                    ByVal Filter As String) As DSDokumentacija.vDokumentacijaDataTable
        Dim ds As New DSDokumentacija
        NapuniPregled(ds.vDokumentacija, "vDokumentacija", "VrstaDokumentaID", VrstaDokumentaID, TipGrupe, KolonaDatuma(VrstaDatuma), DatumOD, DatumDO, Filter, "Datum DESC, BrojDokumenta")
        Return ds.vDokumentacija
    End Function

    ''' <summary>
    ''' Declarations of the NAP overview whose date (VrstaDatuma as in UcitajDokumenta) is from DatumOD
    ''' to DatumDO (both days included). grupaID is the EPD status that the group shows; 0 shows every
    ''' status. Filter, when given, is a condition added to the WHERE clause.
    ''' </summary>
    Public Function UcitajDeklaracijeNAP(ByVal grupaID As Integer, _
                                         ByVal DatumOD As Date, _
                                         ByVal DatumDO As Date, _
                                         ByVal VrstaDatuma As Integer, _
                                         ByVal Filter As String) As DSDeklaracijaNAP.vDeklaracijaNAPDataTable
        Dim ds As New DSDeklaracijaNAP
        Dim Parametri As New List(Of Object)(New Object() {"@DatumOD", DatumOD.Date, "@DatumDO", DatumDO.Date.AddDays(1)})
        Dim Upit As String = "SELECT * FROM dbo.vDeklaracijaNAP WHERE " & KolonaDatuma(VrstaDatuma) & " >= @DatumOD AND " & KolonaDatuma(VrstaDatuma) & " < @DatumDO"
        If grupaID <> 0 Then
            Upit &= " AND EPDStatus = @EPDStatus"
            Parametri.AddRange(New Object() {"@EPDStatus", grupaID})
        End If
        Napuni(ds.vDeklaracijaNAP, Upit & UslovFiltera(Filter) & " ORDER BY Datum DESC, BrojDokumenta", Parametri.ToArray())
        Return ds.vDeklaracijaNAP
    End Function

    Public Function DajVrsteDokumenata() As DSVrsteDokumenata.VrstaDokumentaDataTable
        Dim ds As New DSVrsteDokumenata
        Napuni(ds.VrstaDokumenta, "SELECT VrstaDokumentaID, Naziv FROM dbo.VrstaDokumenta ORDER BY VrstaDokumentaID")
        Return ds.VrstaDokumenta
    End Function

    Public Function DajGrupeDokumenata() As DSGrupePregled.GrupeDataTable
        Return Grupe("Dokumenta")
    End Function

    ''' <summary>The report's basis: the rows (users, positions, …) that the given query lists.</summary>
    Public Function UcitajIzvestajOsnova(ByVal Upit As String, ByVal DatumOD As Date, ByVal DatumDO As Date) As DataTable
        Dim tbl As New DataTable("Izvestaj")
        Napuni(tbl, Upit, "@DatumOD", DatumOD, "@DatumDO", DatumDO)
        Return tbl
    End Function

    Public Function UcitajPregledPrometa(ByVal Upit As String, ByVal DatumOD As Date, ByVal DatumDO As Date, ByVal Posao As Integer, ByVal Top As Integer) As DataTable
        Dim tbl As New DataTable("PregledPrometa")
        Napuni(tbl, Upit, "@DatumOD", DatumOD, "@DatumDO", DatumDO, "@Posao", Posao, "@TOP", Top)
        Return tbl
    End Function

    ''' <summary>The count that the given query gives; its procedures (Postupak) are already in the query.</summary>
    Public Function UcitajIzvestaj(ByVal Upit As String, ByVal KriterijumVrednost As String, ByVal Postupak As String, ByVal DatumOD As Date, ByVal DatumDO As Date) As Integer
        Return CInt(Vrednost(Upit, "@KriterijumVrednost", KriterijumVrednost, "@DatumOD", DatumOD, "@DatumDO", DatumDO))
    End Function

    Public Function UcitajSpecifikacijuIzvoz(ByVal Upit As String) As DataTable
        Dim tbl As New DataTable("SpecifikacijaIzvoz")
        Napuni(tbl, Upit)
        Return tbl
    End Function

    ''' <summary>Deletes, in one transaction, the rows of the tables (in this order) whose column holds the number (a column may come after a further condition: "… AND Kolona").</summary>
    Private Sub Obrisi(ByVal BrojDokumenta As String, ByVal ParamArray TabeleIKolone() As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For i As Integer = 0 To TabeleIKolone.Length - 1 Step 2
                    Komanda("DELETE FROM dbo." & TabeleIKolone(i) & " WHERE " & TabeleIKolone(i + 1) & " = @BrojDokumenta", cn, tr, "@BrojDokumenta", BrojDokumenta).ExecuteNonQuery()
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Public Sub ObrisiDeklaraciju(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "DeklaracijaObracun", "BrojDeklaracije", _
                              "NaimPrilozeneIsprave", "BrojDeklaracije", _
                              "SpecifikacijaIsprava", "BrojDeklaracije", _
                              "SpecifikacijaVozila", "BrojDeklaracije", _
                              "DeklaracijaNaimenovanje", "BrojDeklaracije", _
                              "ERPPrimalac", "VrstaDokumentaID = 1 AND BrojDokumenta", _
                              "Deklaracija", "BrojDokumenta")
    End Sub

    Public Sub ObrisiSazetuDeklaraciju(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "SpecifikacijaVozilaSD", "BrojDeklaracije", _
                              "SazetaDeklaracijaNaimenovanje", "BrojDeklaracije", _
                              "ERPPrimalac", "VrstaDokumentaID = 2 AND BrojDokumenta", _
                              "SazetaDeklaracija", "BrojDokumenta")
    End Sub

    Public Sub ObrisiCMR(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "CMR", "BrojDokumenta")
    End Sub

    Public Sub ObrisiEUR(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "EURBIS", "BrojDokumenta", _
                              "EUR", "BrojDokumenta")
    End Sub

    Public Sub ObrisiCIM(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "CIM", "BrojDokumenta")
    End Sub

    Public Sub ObrisiAWB(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "AWB", "BrojDokumenta")
    End Sub

    Public Sub ObrisiFBL(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "FBL", "BrojDokumenta")
    End Sub

    Public Sub ObrisiCT2(ByVal BrojDokumenta As String)
        Obrisi(BrojDokumenta, "CT2BIS", "BrojDokumenta", _
                              "CT2", "BrojDokumenta")
    End Sub

    ''' <summary>Sets a column of the document's row; nothing for a kind that has no table here.</summary>
    Private Sub Postavi(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer, ByVal Kolone() As String, ByVal Vrednosti() As Object)
        Dim Tbl As String = Tabela(VrstaDokumentaID)
        If Tbl Is Nothing Then
            Return
        End If
        Dim Dodele As New List(Of String)
        Dim Parametri As New List(Of Object)
        For i As Integer = 0 To Kolone.Length - 1
            Dodele.Add(Kolone(i) & " = @" & Kolone(i))
            Parametri.AddRange(New Object() {"@" & Kolone(i), If(Vrednosti(i), DBNull.Value)})
        Next
        Parametri.AddRange(New Object() {"@BrojDokumenta", BrojDokumenta})
        Izvrsi("UPDATE dbo." & Tbl & " SET " & String.Join(", ", Dodele) & " WHERE BrojDokumenta = @BrojDokumenta", Parametri.ToArray())
    End Sub

    Public Sub SnimiNapomenuZaDokument(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer, ByVal Napomena As String)
        Postavi(BrojDokumenta, VrstaDokumentaID, New String() {"Napomena"}, New Object() {Napomena})
    End Sub

    Public Sub SnimiOpisZaDokument(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer, ByVal Opis As String, ByVal Pozicija As String)
        Postavi(BrojDokumenta, VrstaDokumentaID, New String() {"Opis", "Pozicija"}, New Object() {Opis, Pozicija})
    End Sub

    Public Sub SnimiDatumZaKC(ByVal BrojDokumenta As String, ByVal KCDatum As Date)
        Postavi(BrojDokumenta, 1, New String() {"KCDatum"}, New Object() {KCDatum})
    End Sub

    Public Sub SnimiOpisZaNalogSS(ByVal BrojNaloga As String, ByVal Opis As String, ByVal Pozicija As String)
        Izvrsi("UPDATE dbo.NalogSS SET Opis = @Opis, Pozicija = @Pozicija WHERE BrojNaloga = @BrojNaloga", _
               "@Opis", If(Opis, DBNull.Value), "@Pozicija", If(Pozicija, DBNull.Value), "@BrojNaloga", BrojNaloga)
    End Sub

    ''' <summary>The document's note; "" when it has none.</summary>
    Public Function UcitajNapomenuZaDokument(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As String) As String
        Dim Tbl As String = Tabela(CInt(VrstaDokumentaID))
        If Tbl Is Nothing Then
            Return ""
        End If
        Return Tekst(Vrednost("SELECT Napomena FROM dbo." & Tbl & " WHERE BrojDokumenta = @BrojDokumenta", "@BrojDokumenta", BrojDokumenta))
    End Function

    ''' <summary>The customs mark and its date, held by declarations (1) and summary declarations (2).</summary>
    Public Sub UpisiCarinskuOznaku(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As String, ByVal CarinskaOznaka As String, ByVal Datum As Date)
        Select Case CInt(VrstaDokumentaID)
            Case 1, 2
                Postavi(BrojDokumenta, CInt(VrstaDokumentaID), New String() {"CarinskaOznaka", "DatumCarinskeOznake"}, New Object() {CarinskaOznaka, Datum})
        End Select
    End Sub

End Class
