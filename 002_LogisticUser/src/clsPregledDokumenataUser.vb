' Business layer for the document browser and its reports. Each public method either forwards to a
' new Data.clsPregledDokumenataData, or first builds SQL text and then hands it, with the date
' range and other values, to that data class. Free-text filters are screened by NeispravanFilter
' before any data call, and deletions are refused in demo mode. UcitajIzvestajOsnova and
' UcitajIzvestaj share conventions. TipDatuma 0, 1 or 2 picks the date column, a Boolean picks
' documents with or without a customs mark, and Kriterijum 1, 2 or 3 groups by user, Pozicija or
' RUBAP2. Nothing is kept between calls, since every method creates its own data object.
Imports Logistic.General.GeneralFunctions
Imports Logistic.General

Public Class clsPregledDokumenataUser
    ''' <summary>
    ''' Loads the document list for the given type ids, group type, date range, date kind and
    ''' filter. The filter is checked before the Try block, so a rejected filter reaches the caller
    ''' as DataValidationException and is not rewrapped.
    ''' </summary>
    Public Function UcitajDokumenta(ByVal GrupaID As ArrayList, ByVal VrstaDokumentaID As ArrayList, ByVal TipGrupe As Integer, _
                                                                                    ByVal DatumOD As Date, _
                                                                                    ByVal DatumDO As Date, _
                                                                                    ByVal VrstaDatuma As Integer, ByVal Filter As String) As DSDokumentacija.vDokumentacijaDataTable

        Dim tblDokumentacija As DSDokumentacija.vDokumentacijaDataTable

        Dim DbPD As New Data.clsPregledDokumenataData

        If NeispravanFilter(Filter) Then
            Throw New DataValidationException("Neispravan filter!", 1)
        End If

        Try
            ' Exit Try still runs Finally, but tblDokumentacija is never assigned. An empty type
            ' list therefore returns Nothing rather than an empty table, and no query is sent.
            If VrstaDokumentaID.Count = 0 Then
                Exit Try
            End If
            tblDokumentacija = DbPD.UcitajDokumenta(VrstaDokumentaID, TipGrupe, DatumOD, DatumDO, VrstaDatuma, Filter)
        Catch ex As Exception
            ' Rewrapping keeps only the message and the caught exception's InnerException. The
            ' original exception type and stack trace do not reach the caller, so callers can only
            ' catch a plain Exception here.
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            DbPD = Nothing
        End Try

        Return tblDokumentacija

    End Function

    ''' <summary>
    ''' Uses the same filter check and error wrapping as UcitajDokumenta, but for a single group id
    ''' and with no empty-input shortcut. Once the filter passes, the data layer is always called.
    ''' </summary>
    Public Function UcitajDeklaracijeNAP(ByVal grupaID As Integer, _
                                        ByVal DatumOD As Date, _
                                        ByVal DatumDO As Date, _
                                        ByVal VrstaDatuma As Integer, ByVal Filter As String) As General.DSDeklaracijaNAP.vDeklaracijaNAPDataTable

        Dim tblDokumentacija As General.DSDeklaracijaNAP.vDeklaracijaNAPDataTable

        Dim DbPD As New Data.clsPregledDokumenataData

        If NeispravanFilter(Filter) Then
            Throw New DataValidationException("Neispravan filter!", 1)
        End If

        Try

            tblDokumentacija = DbPD.UcitajDeklaracijeNAP(grupaID, DatumOD, DatumDO, VrstaDatuma, Filter)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            DbPD = Nothing
        End Try

        Return tblDokumentacija

    End Function

    ''' <summary>
    ''' Takes no parameters, and a failure is rewrapped as a plain Exception, as in UcitajDokumenta.
    ''' </summary>
    Public Function DajVrsteDokumenata() As DSVrsteDokumenata.VrstaDokumentaDataTable
        Dim tblVrste As DSVrsteDokumenata.VrstaDokumentaDataTable
        Dim DbPD As New Data.clsPregledDokumenataData
        Try
            tblVrste = DbPD.DajVrsteDokumenata()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            DbPD = Nothing
        End Try
        Return tblVrste
    End Function

    ''' <summary>
    ''' Builds the row skeleton of a summary report: one row per user, per distinct Pozicija or per
    ''' distinct RUBAP2, depending on Kriterijum, with every UK* column returned as a literal 0.
    ''' UcitajIzvestaj counts one such row when given the same Kriterijum, TipDatuma and customs
    ''' flag, plus KorisnikID for Kriterijum 1 or the Opis value for 2 and 3. A Kriterijum other
    ''' than 1, 2 or 3 leaves the query as an empty string.
    ''' </summary>
    Public Function UcitajIzvestajOsnova(ByVal Kriterijum As Integer,
                                         ByVal DatumOD As Date,
                                         ByVal DatumDO As Date,
                                         ByVal TipDatuma As Integer,
                                         ByVal CarinskaOznaka As Boolean) As DataTable
        Dim query As String = ""
        Dim Datum As String

        ' TipDatuma picks the column compared with the date range: 0 uses Datum, 1 uses Datum2 and
        ' 2 uses DatumCarinskeOznake. Any other value assigns nothing, so the WHERE clause gets no
        ' column name.
        Select Case TipDatuma
            Case 0
                Datum = "Datum"
            Case 1
                Datum = "Datum2"
            Case 2
                Datum = "DatumCarinskeOznake"
        End Select
        Dim brojevi As String = ""
        ' True keeps documents whose trimmed CarinskaOznaka is non-empty, and False keeps those
        ' where it is blank. Under SQL comparison rules a NULL CarinskaOznaka satisfies neither
        ' test, so such rows are left out in both cases.
        If CarinskaOznaka Then
            brojevi = "AND LTRIM(RTRIM(CarinskaOznaka)) != '' "
        Else
            brojevi = "AND LTRIM(RTRIM(CarinskaOznaka)) = '' "
        End If
        Select Case Kriterijum
            Case 1 'Korisnik
                ' This case alone lists users straight from vKorisnik with no date or customs
                ' filter, and it alone adds KorisnikID as an extra column.
                query = "SELECT ImePrezime as Opis," +
                                       "0 as UKC1,0 as UKC1N," +
                                       "0 as UKC2,0 as UKC2N," +
                                       "0 as UKC3,0 as UKC3N," +
                                       "0 as UKC4,0 as UKC4N, " +
                                       "0 as UKC5,0 as UKC5N," +
                                       "0 as UKC6,0 as UKC6N," +
                                       "0 as UKC7,0 as UKC7N," +
                                       "0 as UKC9,0 as UKC9N, " +
                                       "0 as UKTN,0 as UKTNN," +
                                       "0 as UKTP,0 as UKTPN," +
                                       "0 as UKTD,0 as UKTDN," +
                                       "0 as UKTS,0 as UKTSN," +
                                       "0 as UKSD,0 as UKSDN," +
                                       "0 as UKSve,0 as UKSveN," +
                                       "KorisnikID " +
                                       "FROM vKorisnik"
            Case 2 'Pozicija
                ' DISTINCT applies to the whole row, but every other column is a constant, so the
                ' result has one row per Pozicija. The fragments rely on the tab or space at their
                ' start or end; dropping one glues keywords together, for example AND and
                ' Postupak.
                query = "SELECT DISTINCT(Pozicija) as Opis," +
                                       "0 as UKC1,0 as UKC1N," +
                                       "0 as UKC2,0 as UKC2N," +
                                       "0 as UKC3,0 as UKC3N," +
                                       "0 as UKC4,0 as UKC4N, " +
                                       "0 as UKC5,0 as UKC5N," +
                                       "0 as UKC6,0 as UKC6N," +
                                       "0 as UKC7,0 as UKC7N," +
                                       "0 as UKC9,0 as UKC9N, " +
                                       "0 as UKTN,0 as UKTNN," +
                                       "0 as UKTP,0 as UKTPN," +
                                       "0 as UKTD,0 as UKTDN," +
                                       "0 as UKTS,0 as UKTSN," +
                                       "0 as UKSD,0 as UKSDN," +
                                       "0 as UKSve,0 as UKSveN " +
                                       "FROM vSvaDokumenta " +
                                       "WHERE " + Datum + " BETWEEN @DatumOD AND @DatumDO AND" +
                                       "	Postupak < 300 AND" +
                                       "	TipDokumenta = 1 " +
                                       brojevi
            Case 3 '6 i 7 pozicija
                ' Uses the same filters as case 2, but takes distinct RUBAP2 values instead of
                ' Pozicija.
                query = "SELECT DISTINCT(RUBAP2) as Opis," +
                                       "0 as UKC1,0 as UKC1N," +
                                       "0 as UKC2,0 as UKC2N," +
                                       "0 as UKC3,0 as UKC3N," +
                                       "0 as UKC4,0 as UKC4N, " +
                                       "0 as UKC5,0 as UKC5N," +
                                       "0 as UKC6,0 as UKC6N," +
                                       "0 as UKC7,0 as UKC7N," +
                                       "0 as UKC9,0 as UKC9N, " +
                                       "0 as UKTN,0 as UKTNN," +
                                       "0 as UKTP,0 as UKTPN," +
                                       "0 as UKTD,0 as UKTDN," +
                                       "0 as UKTS,0 as UKTSN," +
                                       "0 as UKSD,0 as UKSDN," +
                                       "0 as UKSve,0 as UKSveN " +
                                       "FROM vSvaDokumenta " +
                                       "WHERE " + Datum + " BETWEEN @DatumOD AND @DatumDO AND" +
                                       "	Postupak < 300 AND" +
                                       "	TipDokumenta = 1 " +
                                       brojevi
        End Select
        Dim DbPD As New Data.clsPregledDokumenataData
        ' The SQL text contains only the @DatumOD and @DatumDO placeholders, and exactly those two
        ' values travel with it.
        Return DbPD.UcitajIzvestajOsnova(query, DatumOD, DatumDO)

    End Function

    ''' <summary>
    ''' Ranks code values by how many declaration items use them within the date range, keeping only
    ''' procedures that belong to the job kind posao; top caps the number of rows. Each row has
    ''' Sifra, BrojNaimenovanja (item rows) and BrojDeklaracija (distinct declarations), sorted by
    ''' item count descending. Kriterijum 0, 1 or 2 picks the code, and any other value leaves the
    ''' query empty.
    ''' </summary>
    Public Function UcitajPregledPrometa(ByVal Kriterijum As Integer,
                                         ByVal DatumOD As Date,
                                         ByVal DatumDO As Date,
                                         ByVal posao As Integer,
                                         ByVal top As Integer) As DataTable
        Dim query As String = ""
        Select Case Kriterijum
            Case 0 '15
                ' Sifra comes from the declaration's RUB16P1 when that is non-empty, otherwise
                ' from the item's RUB34P1. It is computed in a derived table so the outer WHERE
                ' and GROUP BY can refer to it by name. Rows where both are empty are dropped by
                ' Sifra != ''.
                query = "SELECT " +
                                        " TOP (@TOP) Sifra, COUNT(*) as BrojNaimenovanja, " +
                                        " COUNT(DISTINCT BrojDeklaracije) as BrojDeklaracija " +
                                        " FROM" +
                                        "	(SELECT " +
                                        " CASE " +
                                        "  WHEN d.RUB16P1 != '' THEN RUB16P1 " +
                                        " ELSE dn.RUB34P1 " +
                                        " END AS Sifra, " +
                                        " d.Datum, " +
                                        " d.Postupak, " +
                                        " dn.BrojDeklaracije " +
                                        " FROM" +
                                        "	DeklaracijaNaimenovanje dn" +
                                        " JOIN" +
                                        "	Deklaracija d" +
                                        " ON dn.BrojDeklaracije = d.BrojDokumenta)" +
                                        " t " +
                                        " WHERE t.Datum BETWEEN @DatumOD AND @DatumDO  " +
                                        " AND " +
                                        " t.Postupak IN (SELECT PostupakID FROM PosaoPostupak WHERE PodvrstaID IN (SELECT PodvrstaID FROM PosaoPodvrsta WHERE PosaoVrstaID = @Posao))  " +
                                        " AND Sifra != '' " +
                                        " GROUP BY Sifra " +
                                        " ORDER BY BrojNaimenovanja DESC"
            Case 1 '16
                ' Here the code is the declaration-level RUB20P1, so every item of one declaration
                ' counts under the same Sifra. The Postupak condition, shared by all three cases,
                ' maps @Posao through PosaoPodvrsta to PodvrstaID values and through PosaoPostupak
                ' to the allowed PostupakID values.
                query = "SELECT " +
                                        " TOP (@TOP) RUB20P1 AS Sifra, COUNT(*) as BrojNaimenovanja, COUNT(DISTINCT BrojDeklaracije) as BrojDeklaracija" +
                                        " FROM" +
                                        "	DeklaracijaNaimenovanje dn" +
                                        " JOIN" +
                                        "	Deklaracija d" +
                                        " ON dn.BrojDeklaracije = d.BrojDokumenta" +
                                        " WHERE d.Datum BETWEEN @DatumOD AND @DatumDO" +
                                        " AND " +
                                        " d.Postupak IN (SELECT PostupakID FROM PosaoPostupak WHERE PodvrstaID IN (SELECT PodvrstaID FROM PosaoPodvrsta WHERE PosaoVrstaID = @Posao))" +
                                        " AND RUB20P1 != ''" +
                                        " GROUP BY RUB20P1" +
                                        " ORDER BY BrojNaimenovanja DESC"
            Case 2 '17
                ' Sifra is ufn_FormatTarifniBroj applied to RUB33P1 plus the first two characters
                ' of RUB33P2, then a space, then characters 3 and 4 of RUB33P2. In SQL Server,
                ' SUBSTRING with start 0 and length 3 returns only the first two characters, so
                ' RUB33P2 '1234' gives the parts '12' and '34'. Grouping uses the raw columns, not
                ' the formatted Sifra.
                query = "SELECT " +
                                        " TOP (@Top) dbo.ufn_FormatTarifniBroj(RUB33P1 + SUBSTRING(RUB33P2,0,3)) + ' ' + SUBSTRING(RUB33P2,3,2)  as Sifra, COUNT(*) as BrojNaimenovanja, COUNT(DISTINCT BrojDeklaracije) as BrojDeklaracija" +
                                        " FROM" +
                                        "	DeklaracijaNaimenovanje dn" +
                                        " JOIN" +
                                        "	Deklaracija d" +
                                        " ON dn.BrojDeklaracije = d.BrojDokumenta" +
                                        " WHERE d.Datum BETWEEN @DatumOD AND @DatumDO" +
                                        " AND" +
                                        " d.Postupak IN (SELECT PostupakID FROM PosaoPostupak WHERE PodvrstaID IN (SELECT PodvrstaID FROM PosaoPodvrsta WHERE PosaoVrstaID = @Posao))" +
                                        " AND" +
                                        " RUB33P1 + RUB33P2 != ''" +
                                        " GROUP BY RUB33P1,RUB33P2" +
                                        " ORDER BY BrojNaimenovanja DESC"
        End Select
        Dim DbPD As New Data.clsPregledDokumenataData
        Return DbPD.UcitajPregledPrometa(query, DatumOD, DatumDO, posao, top)

    End Function

    Public Function UcitajIzvestaj(ByVal Kriterijum As Integer, _
                                 ByVal KriterijumVrednost As String, _
                                 ByVal Postupak As String, _
                                 ByVal DatumOD As Date, _
                                 ByVal DatumDO As Date,
                                 ByVal TipDatuma As Integer,
                                 ByVal CarinskaOznaka As Boolean,
                                 ByVal Naimenovanja As Boolean) As Integer
        Dim query As String
        Dim Datum As String

        Select Case TipDatuma
            Case 0
                Datum = "Datum"
            Case 1
                Datum = "Datum2"
            Case 2
                Datum = "DatumCarinskeOznake"
        End Select
        Dim brojevi As String = ""
        If CarinskaOznaka Then
            brojevi = "AND LTRIM(RTRIM(CarinskaOznaka)) != '' "
        Else
            brojevi = "AND LTRIM(RTRIM(CarinskaOznaka)) = '' "
        End If
        Dim broji As String
        ' True sums dbo.ufn_VratiBrojNaimenovanja over the matching documents, so it counts items;
        ' False counts the matching documents. ISNULL matters for the SUM, which is NULL when
        ' nothing matches, so both forms return 0 for an empty range. broji ends with a closing
        ' parenthesis, which is what lets it run straight into FROM.
        If Naimenovanja Then
            broji = "ISNULL(SUM(dbo.ufn_VratiBrojNaimenovanja(vSvaDokumenta.BrojDokumenta,vSvaDokumenta.VrstaDokumentaID)),0)"
        Else
            broji = "ISNULL(COUNT(*),0)"
        End If
        Select Case Kriterijum
            Case 1 'Korisnik
                ' An empty Postupak keeps the default Postupak < 300. Otherwise Postupak is pasted
                ' verbatim after IN, so it must already be a parenthesised list such as (100,200).
                If Postupak = "" Then
                    query = "SELECT " + broji + _
                            "FROM " + _
                            "	vSvaDokumenta " + _
                            "WHERE" + _
                            "	" + Datum + " BETWEEN @DatumOD AND @DatumDO AND" + _
                            "	Postupak < 300 AND" + _
                            "	TipDokumenta = 1 " + brojevi + _
                            "AND" + _
                            " 	KorisnikID=@KriterijumVrednost"
                Else
                    query = "SELECT " + broji + _
                            "FROM " + _
                            "	vSvaDokumenta " + _
                            "WHERE" + _
                            "	" + Datum + " BETWEEN @DatumOD AND @DatumDO AND" + _
                            "	Postupak IN " + Postupak + " AND" + _
                            "	TipDokumenta = 1 " + brojevi + _
                            "AND" + _
                            " 	KorisnikID=@KriterijumVrednost"
                End If
            Case 2 'Pozicija
                ' Has the same two variants as case 1, matched on Pozicija.
                If Postupak = "" Then
                    query = "SELECT " + broji + _
                                        "FROM " + _
                                        "	vSvaDokumenta " + _
                                        "WHERE" + _
                                        "	" + Datum + " BETWEEN @DatumOD AND @DatumDO AND" + _
                                        "	Postupak < 300 AND" + _
                                        "	TipDokumenta = 1 " + brojevi + _
                                        "AND" + _
                                        " 	Pozicija=@KriterijumVrednost"
                Else
                    query = "SELECT " + broji + _
                                        "FROM " + _
                                        "	vSvaDokumenta " + _
                                        "WHERE" + _
                                        "	" + Datum + " BETWEEN @DatumOD AND @DatumDO AND" + _
                                        "	Postupak IN " + Postupak + " AND" + _
                                        "	TipDokumenta = 1 " + brojevi + _
                                        "AND" + _
                                        " 	Pozicija=@KriterijumVrednost"
                End If


            Case 3 '6 i 7 pozicija
                ' Has the same two variants as case 1, matched on RUBAP2.
                If Postupak = "" Then
                    query = "SELECT " + broji + _
                                        "FROM " + _
                                        "	vSvaDokumenta " + _
                                        "WHERE" + _
                                        "	" + Datum + " BETWEEN @DatumOD AND @DatumDO AND" + _
                                        "	Postupak < 300 AND" + _
                                        "	TipDokumenta = 1 " + brojevi + _
                                        "AND" + _
                                        " 	RUBAP2=@KriterijumVrednost"
                Else
                    query = "SELECT " + broji + _
                                       "FROM " + _
                                       "	vSvaDokumenta " + _
                                       "WHERE" + _
                                       "	" + Datum + " BETWEEN @DatumOD AND @DatumDO AND" + _
                                       "	Postupak IN " + Postupak + " AND" + _
                                       "	TipDokumenta = 1 " + brojevi + _
                                       "AND" + _
                                       " 	RUBAP2=@KriterijumVrednost"
                End If

        End Select
        Dim DbPD As New Data.clsPregledDokumenataData
        Return DbPD.UcitajIzvestaj(query, KriterijumVrednost, Postupak, DatumOD, DatumDO)
    End Function

    ''' <summary>
    ''' Builds an export specification with one row per declaration in brojeviDeklaracija. That text
    ''' is inserted verbatim inside IN ( ), so it must be a ready-made SQL list of document numbers.
    ''' RB numbers the rows by Datum ascending.
    ''' </summary>
    Public Function UcitajSpecifikacijuIzvoz(ByVal brojeviDeklaracija As String) As DataTable
        Dim query As String = ""
        ' For each declaration: BrojVozila joins RUB18P1 and RUB18P2 with a slash. DokumentSifra
        ' is 'C' plus a PodvrstaID mapped to the procedure, cast to one character. Bruto sums the
        ' items' RUB35P1, and OpisRobe takes RUB31P4 from one item. Fakture uses FOR XML PATH('')
        ' to join the distinct OriginalDok values of attached papers whose Sifra starts with F,
        ' each followed by ', ', so F1 and F2 give 'F1, F2, '.
        query = "SELECT ROW_NUMBER() OVER (ORDER BY Datum ASC) AS RB, BrojDokumenta,RUB18P1 + '/' + RUB18P2 AS BrojVozila,Postupak, " +
                "'C' + (SELECT TOP 1 CAST(PodvrstaID AS varchar(1)) FROM PosaoPostupak WHERE PostupakID = Postupak) AS DokumentSifra, CarinskaOznaka, " +
                "Datum, " +
                "RUB6P1, " +
                "(SELECT SUM(RUB35P1) FROM DeklaracijaNaimenovanje WHERE BrojDeklaracije = Deklaracija.BrojDokumenta) AS Bruto," +
                "(SELECT TOP 1 RUB31P4 FROM DeklaracijaNaimenovanje WHERE BrojDeklaracije = Deklaracija.BrojDokumenta) AS OpisRobe," +
                "RUB17P1, " +
                "(SELECT DISTINCT(OriginalDok) +', ' as [text()] FROM NaimPrilozeneIsprave " +
                "WHERE " +
                "BrojDeklaracije = Deklaracija.BrojDokumenta " +
                "AND SIfra like 'F%' " +
                "FOR XML PATH ('')) AS Fakture " +
                "FROM Deklaracija " +
                "WHERE  " +
                "BrojDokumenta IN (" + brojeviDeklaracija + ")"
        Dim DbPD As New Data.clsPregledDokumenataData
        Return DbPD.UcitajSpecifikacijuIzvoz(query)
    End Function

    ''' <summary>
    ''' Takes no parameters, and a failure is rewrapped as a plain Exception, as in UcitajDokumenta.
    ''' </summary>
    Public Function DajGrupeDokumenata() As General.DSGrupePregled.GrupeDataTable
        Dim dsGrupe As General.DSGrupePregled.GrupeDataTable
        Dim DbPD As New Data.clsPregledDokumenataData
        Try
            dsGrupe = DbPD.DajGrupeDokumenata()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            DbPD = Nothing
        End Try
        Return dsGrupe
    End Function

    ''' <summary>
    ''' Deletes a document by dispatching on its type id: 1 calls ObrisiDeklaraciju, 2
    ''' ObrisiSazetuDeklaraciju, 5 ObrisiCMR, 6 ObrisiEUR, 7 ObrisiCIM, 8 ObrisiAWB, 9 ObrisiFBL and
    ''' 10 ObrisiCT2. Any other id, such as 3 or 4, matches no case and returns without doing
    ''' anything.
    ''' </summary>
    Public Sub ObrisiDokument(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer)
        ' The demo check runs before any data object is created, so in demo mode nothing is
        ' deleted for any type id.
        If DemoVerzija() Then
            Throw New System.Exception("Koristite DEMO verziju programa!" & vbNewLine & "Brisanje dokumenata nije moguće.")
        End If
        Dim DbPD As New Data.clsPregledDokumenataData
        Select Case VrstaDokumentaID
            Case 1
                DbPD.ObrisiDeklaraciju(BrojDokumenta)
            Case 2
                DbPD.ObrisiSazetuDeklaraciju(BrojDokumenta)
            Case 5
                DbPD.ObrisiCMR(BrojDokumenta)
            Case 6
                DbPD.ObrisiEUR(BrojDokumenta)
            Case 7
                DbPD.ObrisiCIM(BrojDokumenta)
            Case 8
                DbPD.ObrisiAWB(BrojDokumenta)
            Case 9
                DbPD.ObrisiFBL(BrojDokumenta)
            Case 10
                DbPD.ObrisiCT2(BrojDokumenta)
        End Select


    End Sub

    ''' <summary>
    ''' Passes its arguments unchanged to a new data object. The note is keyed by document number
    ''' and type id.
    ''' </summary>
    Public Sub SnimiNapomenuZaDokument(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer, ByVal Napomena As String)
        Dim DbPD As New Data.clsPregledDokumenataData
        DbPD.SnimiNapomenuZaDokument(BrojDokumenta, VrstaDokumentaID, Napomena)
    End Sub

    Public Sub SnimiOpisZaDokument(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As Integer, ByVal Opis As String, ByVal Pozicija As String)
        Dim DbPD As New Data.clsPregledDokumenataData
        DbPD.SnimiOpisZaDokument(BrojDokumenta, VrstaDokumentaID, Opis, Pozicija)
    End Sub

    ''' <summary>
    ''' Unlike the note and description savers, this is keyed by the document number alone, with no
    ''' type id.
    ''' </summary>
    Public Sub SnimiDatumZaKC(ByVal BrojDokumenta As String, ByVal KCDatum As Date)
        Dim DbPD As New Data.clsPregledDokumenataData
        DbPD.SnimiDatumZaKC(BrojDokumenta, KCDatum)
    End Sub

    ''' <summary>
    ''' Keyed by BrojNaloga rather than by a document number and type id.
    ''' </summary>
    Public Sub SnimiOpisZaNalogSS(ByVal BrojNaloga As String, ByVal Opis As String, ByVal Pozicija As String)
        Dim DbPD As New Data.clsPregledDokumenataData
        DbPD.SnimiOpisZaNalogSS(BrojNaloga, Opis, Pozicija)
    End Sub


    ''' <summary>
    ''' Takes the type id as a String, while SnimiNapomenuZaDokument takes an Integer; each passes
    ''' it on as received.
    ''' </summary>
    Public Function UcitajNapomenuZaDokument(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As String) As String
        Dim DbPD As New Data.clsPregledDokumenataData
        Return DbPD.UcitajNapomenuZaDokument(BrojDokumenta, VrstaDokumentaID)
    End Function

    ''' <summary>
    ''' Passes the customs mark and its date together, keyed by document number and type id.
    ''' </summary>
    Public Sub UpisiCarinskuOznaku(ByVal BrojDokumenta As String, ByVal VrstaDokumentaID As String, ByVal CarinskaOznaka As String, ByVal Datum As Date)
        Dim DbPD As New Data.clsPregledDokumenataData
        DbPD.UpisiCarinskuOznaku(BrojDokumenta, VrstaDokumentaID, CarinskaOznaka, Datum)
    End Sub

    ''' <summary>
    ''' Returns True when Filter contains any of the listed SQL statement keywords as a whole word,
    ''' in any letter case. Because of the \b boundaries, 'drop table' matches, while names such as
    ''' DateCreated or Updated do not, since the keyword there touches other word characters. An
    ''' empty filter matches nothing. A Nothing filter makes Regex.IsMatch throw
    ''' ArgumentNullException.
    ''' </summary>
    Private Function NeispravanFilter(ByVal Filter As String) As Boolean
        Return Text.RegularExpressions.Regex.IsMatch(Filter, "\b(UPDATE|INSERT|DELETE|DROP|ALTER|CREATE|TRUNCATE|EXEC|EXECUTE|MERGE|GRANT|REVOKE)\b", Text.RegularExpressions.RegexOptions.IgnoreCase)
    End Function

End Class
