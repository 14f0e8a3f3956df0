' Loads and saves a clearance order in dbo.NalogCarinjenje with its items in
' dbo.NalogCarinjenjeStavka, carried in a typed DSNalogCarinjenje. An order is keyed by NalogID
' and an item by NalogID plus RedniBroj. The save picks UPDATE or INSERT per row by counting
' existing rows, all in one transaction. DodajParametre turns every column of a row into a
' same-named parameter, so the typed tables' column names must match the names the statements use.
Imports Logistic.General

''' <summary>
''' Clearance orders (NalogCarinjenje) and their items (NalogCarinjenjeStavka).
''' </summary>
Public Class clsNalogData

    ''' <summary>
    ''' The column order here is also the VALUES order of the INSERT in SnimiNalog, so a new column
    ''' must be added in both places.
    ''' </summary>
    Private Const KoloneNaloga As String = "NalogID, DatumNaloga, VrstaNalogaID, KomitentPIB, KomitentNaziv, CarinskaIspostava, Opis, Napomena, BrojJCI"
    Private Const KoloneStavke As String = "NalogID, RedniBroj, TarifnaOznaka, NazivRobe, Kolicina, JM, BrutoMasa, NetoMasa, Vrednost, Valuta, ZemljaPorekla"

    ''' <summary>
    ''' The order with its items; sortiraj orders the items by tariff code, else by number.
    ''' </summary>
    Public Function UcitajNalog(NalogID As String, sortiraj As Boolean) As DSNalogCarinjenje
        Dim ds As New DSNalogCarinjenje

        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()

            ' A NalogID that matches nothing leaves both tables empty and returns an empty
            ' dataset, not an error.
            Dim cmd As New SqlCommand("SELECT " & KoloneNaloga & " FROM dbo.NalogCarinjenje WHERE NalogID = @NalogID", cn)
            cmd.Parameters.AddWithValue("@NalogID", NalogID)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.NalogCarinjenje)

            ' Items are ordered by RedniBroj. With sortiraj they are grouped by TarifnaOznaka
            ' first, so items 1 and 3 with code A come before item 2 with code B.
            Dim Redosled As String = "RedniBroj"
            If sortiraj Then
                Redosled = "TarifnaOznaka, RedniBroj"
            End If
            ' Redosled is put into the SQL text directly and can only be one of the two literals
            ' above.
            Dim cmdStavke As New SqlCommand("SELECT " & KoloneStavke & " FROM dbo.NalogCarinjenjeStavka WHERE NalogID = @NalogID ORDER BY " & Redosled, cn)
            cmdStavke.Parameters.AddWithValue("@NalogID", NalogID)
            Dim daStavke As New SqlDataAdapter(cmdStavke)
            daStavke.Fill(ds.NalogCarinjenjeStavka)
        End Using

        Return ds
    End Function

    ''' <summary>
    ''' Inserts or updates the order and each of its items, in one transaction.
    ''' </summary>
    Public Sub SnimiNalog(objDSNalog As DSNalogCarinjenje)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Orders are written before items. Rows marked Deleted in the dataset are skipped,
                ' not deleted from the database; ObrisiStavkuNaloga and ObrisiNalog do that.
                For Each red As DSNalogCarinjenje.NalogCarinjenjeRow In objDSNalog.NalogCarinjenje.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    ' The count runs inside tr, so it sees rows this same save has already
                    ' inserted.
                    Dim cmdProvera As New SqlCommand("SELECT COUNT(*) FROM dbo.NalogCarinjenje WHERE NalogID = @NalogID", cn, tr)
                    cmdProvera.Parameters.AddWithValue("@NalogID", red.NalogID)
                    Dim Postoji As Boolean = CInt(cmdProvera.ExecuteScalar()) > 0
                    Dim cmd As SqlCommand
                    If Postoji Then
                        cmd = New SqlCommand("UPDATE dbo.NalogCarinjenje SET DatumNaloga = @DatumNaloga, VrstaNalogaID = @VrstaNalogaID, " & _
                                             "KomitentPIB = @KomitentPIB, KomitentNaziv = @KomitentNaziv, CarinskaIspostava = @CarinskaIspostava, " & _
                                             "Opis = @Opis, Napomena = @Napomena, BrojJCI = @BrojJCI WHERE NalogID = @NalogID", cn, tr)
                    Else
                        cmd = New SqlCommand("INSERT INTO dbo.NalogCarinjenje (" & KoloneNaloga & ") VALUES (@NalogID, @DatumNaloga, @VrstaNalogaID, " & _
                                             "@KomitentPIB, @KomitentNaziv, @CarinskaIspostava, @Opis, @Napomena, @BrojJCI)", cn, tr)
                    End If
                    ' Adds one parameter per column of the row's table, whether or not the
                    ' statement uses it.
                    DodajParametre(cmd, red)
                    cmd.ExecuteNonQuery()
                Next

                ' Items are matched by NalogID and RedniBroj: an existing number is overwritten
                ' and a new number is inserted. Renumbering items in the dataset therefore leaves
                ' rows with the old numbers in the table.
                For Each red As DSNalogCarinjenje.NalogCarinjenjeStavkaRow In objDSNalog.NalogCarinjenjeStavka.Rows
                    If red.RowState = DataRowState.Deleted Then Continue For
                    Dim cmdProvera As New SqlCommand("SELECT COUNT(*) FROM dbo.NalogCarinjenjeStavka WHERE NalogID = @NalogID AND RedniBroj = @RedniBroj", cn, tr)
                    cmdProvera.Parameters.AddWithValue("@NalogID", red.NalogID)
                    cmdProvera.Parameters.AddWithValue("@RedniBroj", red.RedniBroj)
                    Dim Postoji As Boolean = CInt(cmdProvera.ExecuteScalar()) > 0
                    Dim cmd As SqlCommand
                    If Postoji Then
                        cmd = New SqlCommand("UPDATE dbo.NalogCarinjenjeStavka SET TarifnaOznaka = @TarifnaOznaka, NazivRobe = @NazivRobe, " & _
                                             "Kolicina = @Kolicina, JM = @JM, BrutoMasa = @BrutoMasa, NetoMasa = @NetoMasa, Vrednost = @Vrednost, " & _
                                             "Valuta = @Valuta, ZemljaPorekla = @ZemljaPorekla WHERE NalogID = @NalogID AND RedniBroj = @RedniBroj", cn, tr)
                    Else
                        cmd = New SqlCommand("INSERT INTO dbo.NalogCarinjenjeStavka (" & KoloneStavke & ") VALUES (@NalogID, @RedniBroj, " & _
                                             "@TarifnaOznaka, @NazivRobe, @Kolicina, @JM, @BrutoMasa, @NetoMasa, @Vrednost, @Valuta, @ZemljaPorekla)", cn, tr)
                    End If
                    DodajParametre(cmd, red)
                    cmd.ExecuteNonQuery()
                Next

                ' Commits only after every order and item is written; any failure rolls all of
                ' them back and rethrows.
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Public Sub ObrisiNalog(NalogID As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Items are deleted before the order, and both deletes commit or roll back
                ' together.
                Dim cmdStavke As New SqlCommand("DELETE FROM dbo.NalogCarinjenjeStavka WHERE NalogID = @NalogID", cn, tr)
                cmdStavke.Parameters.AddWithValue("@NalogID", NalogID)
                cmdStavke.ExecuteNonQuery()

                Dim cmd As New SqlCommand("DELETE FROM dbo.NalogCarinjenje WHERE NalogID = @NalogID", cn, tr)
                cmd.Parameters.AddWithValue("@NalogID", NalogID)
                cmd.ExecuteNonQuery()

                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Public Sub ObrisiStavkuNaloga(NalogID As String, RedniBroj As Integer)
        Izvrsi("DELETE FROM dbo.NalogCarinjenjeStavka WHERE NalogID = @NalogID AND RedniBroj = @RedniBroj", _
               "@NalogID", NalogID, "@RedniBroj", RedniBroj)
    End Sub

    ''' <summary>
    ''' The number of the SS order made for the given specification, or "" when there is none.
    ''' </summary>
    Public Function DajBrojNalogaSS(BrojSpecifikacije As String) As String
        ' When several SS orders share the specification, TOP 1 with ORDER BY picks the first
        ' BrojNaloga in the column's sort order. No row and a NULL number both give "".
        Dim Rezultat As Object = Vrednost("SELECT TOP 1 BrojNaloga FROM dbo.NalogSS WHERE BrojSpecifikacije = @BrojSpecifikacije ORDER BY BrojNaloga", _
                                          "@BrojSpecifikacije", BrojSpecifikacije)
        If Rezultat Is Nothing OrElse IsDBNull(Rezultat) Then
            Return ""
        End If
        Return CStr(Rezultat)
    End Function

    Public Sub SnimiBrojJCI(NalogID As String, BrojJCI As String)
        Izvrsi("UPDATE dbo.NalogCarinjenje SET BrojJCI = @BrojJCI WHERE NalogID = @NalogID", "@BrojJCI", BrojJCI, "@NalogID", NalogID)
    End Sub

    ''' <summary>One parameter per column of the row, named as the column.</summary>
    Private Sub DodajParametre(cmd As SqlCommand, red As DataRow)
        ' For an item row this adds @NalogID, @RedniBroj and a parameter for every other column,
        ' and passes DBNull values as SQL NULL.
        For Each kolona As DataColumn In red.Table.Columns
            cmd.Parameters.AddWithValue("@" & kolona.ColumnName, red(kolona))
        Next
    End Sub

End Class
