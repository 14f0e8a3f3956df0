' Keeps SS orders in dbo.NalogSS with their document list in dbo.NalogSSIsprave, plus two per-line
' specifications in dbo.SpecVozilaNalogSS and dbo.SpecIspravaNalogSS. The column arrays split an
' order's fields among units. SnimiNalogKomercijala creates the order or rewrites its commercial
' fields, while the customs and executor saves only update their own columns of an order that
' already exists. UpitIzmene builds statements from these arrays and DodajParametre fills them, so
' each DataRow passed in needs a column for every name in the array used. Each multi-row save or
' delete runs in one transaction that is rolled back and rethrown on any error.
Imports Logistic.General

''' <summary>
''' Shipping (SS) orders (NalogSS with NalogSSIsprave) and their vehicle and document
''' specifications. The commercial, the customs and the executing org unit each write their
''' own fields of the order.
''' </summary>
Public Class clsNalogSSData

    ''' <summary>
    ''' Only these columns are written by the commercial save. StatusNaloga, ERPStatus and
    ''' AzuriranERP are set to 0 on insert and left untouched by its update.
    ''' </summary>
    Private Shared ReadOnly KoloneKomercijala As String() = {"Pozicija", "Opis", "OJKom", "OJCar", "OJIzvrs", "ReferentKomID", "ReferentKomIme", _
        "UvoznikPIB", "UvoznikNaziv", "UvoznikAdresa", "UvoznikZemlja", "KorisnikPIB", "KorisnikNaziv", "KorisnikAdresa", "KorisnikZemlja", _
        "ProdavacPIB", "ProdavacNaziv", "ProdavacAdresa", "ProdavacZemlja", "VrstaRobe", "PakovanjeBroj", "PakovanjeVrsta", "BrutoTezina", _
        "NetoTezina", "VrednostIznos", "VrednostValuta", "ParitetSifra", "ParitetMesto", "PSredstvo", "PSPrikolica", "PSVrsta", "PSZemlja", _
        "ZemljaPorekla", "ZemljaOtpreme", "Napomena", "CIRoba", "CIRobaNaziv", "DatumKreiranja", "VrstaNalogaID", "BrojSpecifikacije", _
        "TipNaloga", "JM", "Kolicina", "SpecVozila", "SpecIsprava", "NaTockovima", "BrojPrijaveVozila"}

    ''' <summary>
    ''' No name here appears in KoloneKomercijala or KoloneIzvrsilac, so the three unit saves never
    ''' write the same column.
    ''' </summary>
    Private Shared ReadOnly KoloneCarinski As String() = {"ReferentCarID", "ReferentCarIme", "Kontrolnik", "PrimedbaCR", "Postupak", "TarifnaOznaka", _
        "PrethIsprava1", "PrethIsprava2", "PrethIsprava3", "PrethIsprava4", "PrethIsprava5", "SifraGaran", "PIBGaran", "CIGaran", "BrojGaran", _
        "GodinaGaran", "NamenaUvoza", "VrstaSTP", "Skladiste1", "Skladiste2", "Skladiste3", "Skladiste4"}

    Private Shared ReadOnly KoloneIzvrsilac As String() = {"IzvrsilacID", "IzvrsilacIme", "PrimedbaIzvrsilac"}

    ''' <summary>
    ''' Non-key columns of a NalogSSIsprave row. BrojNaloga and RedniBroj are passed to the insert
    ''' separately.
    ''' </summary>
    Private Shared ReadOnly KoloneIsprave As String() = {"SifraIsprave", "BrojIsprave", "Napomena"}

    ''' <summary>
    ''' This and KoloneSpecIsprava hold the non-key columns of the two specification tables;
    ''' SnimiStavke adds BrojNaloga and RedniBroj itself.
    ''' </summary>
    Private Shared ReadOnly KoloneSpecVozila As String() = {"RegBroj", "RegBrojPrikolice", "Zemlja"}

    Private Shared ReadOnly KoloneSpecIsprava As String() = {"CarinskaIspostava", "VrstaIsprave", "BrojIsprave", "Godina", "Naimenovanje", "BrutoMasa", "BrojKoleta"}

    Public Function UcitajNalog(BrojNaloga As String) As DSNalogSS
        Dim ds As New DSNalogSS
        ' SELECT * fills every NalogSS column the typed table defines, so the fields of all three
        ' units come back together.
        Napuni(ds.NalogSS, "SELECT * FROM dbo.NalogSS WHERE BrojNaloga = @BrojNaloga", "@BrojNaloga", BrojNaloga)
        Napuni(ds.NalogSSIsprave, "SELECT BrojNaloga, RedniBroj, SifraIsprave, BrojIsprave, Napomena FROM dbo.NalogSSIsprave " & _
                                  "WHERE BrojNaloga = @BrojNaloga ORDER BY RedniBroj", "@BrojNaloga", BrojNaloga)
        Return ds
    End Function

    ''' <summary>The order's status, 0 for an order not saved yet.</summary>
    Public Function VratiStatusNaloga(BrojNaloga As String) As Integer
        ' A stored NULL status also comes back as 0.
        Return Polje("StatusNaloga", BrojNaloga)
    End Function

    ''' <summary>
    ''' The commercial unit's save: inserts a new order (status 0, ERP status 0) or updates its
    ''' own fields of an existing one, and writes the order's list of documents anew.
    ''' </summary>
    Public Sub SnimiNalogKomercijala(objDSNalog As DSNalogSS)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each red As DSNalogSS.NalogSSRow In objDSNalog.NalogSS.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For

                    Dim cmd As SqlCommand
                    ' Komanda builds the count on cn and tr, so it also sees orders inserted
                    ' earlier in this same loop.
                    If CInt(Komanda("SELECT COUNT(*) FROM dbo.NalogSS WHERE BrojNaloga = @BrojNaloga", cn, tr, "@BrojNaloga", red.BrojNaloga).ExecuteScalar()) > 0 Then
                        cmd = New SqlCommand(UpitIzmene("NalogSS", KoloneKomercijala, "BrojNaloga = @BrojNaloga"), cn, tr)
                    Else
                        ' For a new order the status columns are literal 0s, not parameters. With
                        ' only Pozicija and Opis listed, the text would read VALUES (@BrojNaloga,
                        ' @Pozicija, @Opis, 0, 0, 0).
                        cmd = New SqlCommand("INSERT INTO dbo.NalogSS (BrojNaloga, " & String.Join(", ", KoloneKomercijala) & _
                                             ", StatusNaloga, ERPStatus, AzuriranERP) VALUES (@BrojNaloga, @" & _
                                             String.Join(", @", KoloneKomercijala) & ", 0, 0, 0)", cn, tr)
                    End If
                    ' BrojNaloga is the key and is not in KoloneKomercijala, so it is added here;
                    ' the UPDATE uses it only in its WHERE.
                    cmd.Parameters.AddWithValue("@BrojNaloga", red.BrojNaloga)
                    DodajParametre(cmd, red, KoloneKomercijala)
                    cmd.ExecuteNonQuery()

                    ' Every save clears the order's documents, and the loop below re-inserts them
                    ' from the dataset. The NalogSSIsprave rows passed in become the whole list,
                    ' and an order with no such rows ends with none.
                    Komanda("DELETE FROM dbo.NalogSSIsprave WHERE BrojNaloga = @BrojNaloga", cn, tr, "@BrojNaloga", red.BrojNaloga).ExecuteNonQuery()
                Next

                ' Documents are inserted after all orders are handled. A row whose BrojNaloga had
                ' no NalogSS row in the dataset is added to whatever list that order already has.
                For Each red As DSNalogSS.NalogSSIspraveRow In objDSNalog.NalogSSIsprave.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    Dim cmd As SqlCommand = Komanda("INSERT INTO dbo.NalogSSIsprave (BrojNaloga, RedniBroj, SifraIsprave, BrojIsprave, Napomena) " & _
                                                    "VALUES (@BrojNaloga, @RedniBroj, @SifraIsprave, @BrojIsprave, @Napomena)", cn, tr, _
                                                    "@BrojNaloga", red.BrojNaloga, "@RedniBroj", red.RedniBroj)
                    ' The key pair was already added through Komanda, so only the three
                    ' KoloneIsprave values are added here.
                    DodajParametre(cmd, red, KoloneIsprave)
                    cmd.ExecuteNonQuery()
                Next

                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>The customs unit's fields of an existing order.</summary>
    Public Sub AzurirajNalogCarinski(objDSNalog As DSNalogSS)
        ' Only UPDATE runs, so an order the commercial unit has not yet saved is neither created
        ' nor changed.
        Azuriraj(objDSNalog, KoloneCarinski)
    End Sub

    ''' <summary>The executing unit's fields of an existing order.</summary>
    Public Sub AzurirajNalogIzvrsilac(objDSNalog As DSNalogSS)
        Azuriraj(objDSNalog, KoloneIzvrsilac)
    End Sub

    Public Function TipZaNalogSS(BrojNaloga As String) As Integer
        Return Polje("TipNaloga", BrojNaloga)
    End Function

    Public Function ERPStatusZaNalogSS(BrojNaloga As String) As Integer
        Return Polje("ERPStatus", BrojNaloga)
    End Function

    ''' <summary>Deletes the order with its documents and both specifications.</summary>
    Public Sub ObrisiNalog(BrojNaloga As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' The three child tables come before NalogSS, so the order row is removed last,
                ' and all four deletes share tr.
                For Each Tabela As String In New String() {"SpecVozilaNalogSS", "SpecIspravaNalogSS", "NalogSSIsprave", "NalogSS"}
                    Komanda("DELETE FROM dbo." & Tabela & " WHERE BrojNaloga = @BrojNaloga", cn, tr, "@BrojNaloga", BrojNaloga).ExecuteNonQuery()
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Public Function UcitajSpecifikacijuVozila(BrojNaloga As String) As DSSpecVozilaNalogSS
        Dim ds As New DSSpecVozilaNalogSS

        Napuni(ds.SpecVozilaNalogSS, "SELECT BrojNaloga, RedniBroj, RegBroj, RegBrojPrikolice, Zemlja FROM dbo.SpecVozilaNalogSS " & _
                                     "WHERE BrojNaloga = @BrojNaloga ORDER BY RedniBroj", _
                                     "@BrojNaloga", BrojNaloga)

        Return ds
    End Function

    Public Sub SnimiSpecifikacijuVozila(objDS As DSSpecVozilaNalogSS)
        ' SnimiStavke uses the typed table's TableName as the target table, so that name must be
        ' SpecVozilaNalogSS.
        SnimiStavke(objDS.SpecVozilaNalogSS, KoloneSpecVozila)
    End Sub

    Public Sub ObrisiSpecifikacijuVozila(BrojNaloga As String, RedniBroj As Integer)
        ' Only that one line goes, and the remaining lines keep their RedniBroj.
        ObrisiStavku("SpecVozilaNalogSS", BrojNaloga, RedniBroj)
    End Sub

    Public Function UcitajSpecifikacijuIsprava(BrojNaloga As String) As DSSpecIspravaNalogSS
        Dim ds As New DSSpecIspravaNalogSS

        Napuni(ds.SpecIspravaNalogSS, "SELECT BrojNaloga, RedniBroj, CarinskaIspostava, VrstaIsprave, BrojIsprave, Godina, Naimenovanje, " & _
                                      "BrutoMasa, BrojKoleta FROM dbo.SpecIspravaNalogSS WHERE BrojNaloga = @BrojNaloga ORDER BY RedniBroj", _
                                      "@BrojNaloga", BrojNaloga)

        Return ds
    End Function

    Public Sub SnimiSpecifikacijuIsprava(objDS As DSSpecIspravaNalogSS)
        SnimiStavke(objDS.SpecIspravaNalogSS, KoloneSpecIsprava)
    End Sub

    Public Sub ObrisiSpecifikacijuIsprava(BrojNaloga As String, RedniBroj As Integer)
        ObrisiStavku("SpecIspravaNalogSS", BrojNaloga, RedniBroj)
    End Sub

    Public Function DajStatusERP(BrojNaloga As String) As Integer
        Return Polje("ERPStatus", BrojNaloga)
    End Function

    Public Sub SnimiBrojJCI(BrojNaloga As String, BrojJCI As String)
        ' Sets only BrojJCI; an order that is not there leaves no row changed.
        Izvrsi("UPDATE dbo.NalogSS SET BrojJCI = @BrojJCI WHERE BrojNaloga = @BrojNaloga", "@BrojJCI", BrojJCI, "@BrojNaloga", BrojNaloga)
    End Sub

    ''' <summary>One integer field of the order, 0 when the order is not there.</summary>
    Private Function Polje(Kolona As String, BrojNaloga As String) As Integer
        ' Kolona goes into the SQL text as is; the callers in this class pass StatusNaloga,
        ' TipNaloga or ERPStatus. CInt throws if the stored value is not a number.
        Dim Rezultat As Object = Vrednost("SELECT " & Kolona & " FROM dbo.NalogSS WHERE BrojNaloga = @BrojNaloga", "@BrojNaloga", BrojNaloga)
        If Rezultat Is Nothing OrElse IsDBNull(Rezultat) Then
            Return 0
        End If
        Return CInt(Rezultat)
    End Function

    Private Sub Azuriraj(objDSNalog As DSNalogSS, Kolone As String())
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each red As DSNalogSS.NalogSSRow In objDSNalog.NalogSS.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    ' One UPDATE per order row sets only the given columns. An order absent from
                    ' the table matches nothing and is skipped without error.
                    Dim cmd As New SqlCommand(UpitIzmene("NalogSS", Kolone, "BrojNaloga = @BrojNaloga"), cn, tr)
                    cmd.Parameters.AddWithValue("@BrojNaloga", red.BrojNaloga)
                    DodajParametre(cmd, red, Kolone)
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>Inserts or updates each line (BrojNaloga, RedniBroj) of a specification.</summary>
    Private Sub SnimiStavke(Tabela As DataTable, Kolone As String())
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each red As DataRow In Tabela.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For

                    ' The table named by Tabela.TableName is the one checked and written, so the
                    ' typed table's name chooses where the rows go.
                    Dim cmd As SqlCommand = Komanda("SELECT COUNT(*) FROM dbo." & Tabela.TableName & " WHERE BrojNaloga = @BrojNaloga AND RedniBroj = @RedniBroj", _
                                                    cn, tr, "@BrojNaloga", red("BrojNaloga"), "@RedniBroj", red("RedniBroj"))
                    If CInt(cmd.ExecuteScalar()) > 0 Then
                        cmd = New SqlCommand(UpitIzmene(Tabela.TableName, Kolone, "BrojNaloga = @BrojNaloga AND RedniBroj = @RedniBroj"), cn, tr)
                    Else
                        cmd = New SqlCommand("INSERT INTO dbo." & Tabela.TableName & " (BrojNaloga, RedniBroj, " & String.Join(", ", Kolone) & _
                                             ") VALUES (@BrojNaloga, @RedniBroj, @" & String.Join(", @", Kolone) & ")", cn, tr)
                    End If
                    ' The key parameters serve both branches: the UPDATE uses them in its WHERE,
                    ' the INSERT as values.
                    cmd.Parameters.AddWithValue("@BrojNaloga", red("BrojNaloga"))
                    cmd.Parameters.AddWithValue("@RedniBroj", red("RedniBroj"))
                    DodajParametre(cmd, red, Kolone)
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Private Sub ObrisiStavku(Tabela As String, BrojNaloga As String, RedniBroj As Integer)
        Izvrsi("DELETE FROM dbo." & Tabela & " WHERE BrojNaloga = @BrojNaloga AND RedniBroj = @RedniBroj", _
               "@BrojNaloga", BrojNaloga, "@RedniBroj", RedniBroj)
    End Sub

    ''' <summary>UPDATE dbo.Tabela SET Kolona = @Kolona, ... WHERE Uslov</summary>
    Private Shared Function UpitIzmene(Tabela As String, Kolone As String(), Uslov As String) As String
        ' One assignment per column. Kolone {IzvrsilacID, IzvrsilacIme} with Uslov "BrojNaloga =
        ' @BrojNaloga" gives UPDATE dbo.NalogSS SET IzvrsilacID = @IzvrsilacID, IzvrsilacIme =
        ' @IzvrsilacIme WHERE BrojNaloga = @BrojNaloga.
        Dim Dodele As New List(Of String)
        For Each Kolona As String In Kolone
            Dodele.Add(Kolona & " = @" & Kolona)
        Next
        Return "UPDATE dbo." & Tabela & " SET " & String.Join(", ", Dodele) & " WHERE " & Uslov
    End Function

    Private Sub DodajParametre(cmd As SqlCommand, red As DataRow, Kolone As String())
        For Each Kolona As String In Kolone
            ' Each listed column is read by name, so a row lacking one throws before the command
            ' runs. A DBNull value is sent as SQL NULL.
            cmd.Parameters.AddWithValue("@" & Kolona, red(Kolona))
        Next
    End Sub

End Class
