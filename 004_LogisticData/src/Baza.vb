Imports Logistic.General

''' <summary>
''' Pieces the data classes share: a command with its parameters, filling a typed table, one
''' statement or one value on a connection of its own, the Izmena (rowversion) check and the
''' next free document number.
''' </summary>
Friend Module Baza

    ''' <summary>
    ''' A command on cn (in tr, when given) with its parameters given in pairs: name, value.
    ''' </summary>
    Friend Function Komanda(ByVal Upit As String, ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal ParamArray Parametri() As Object) As SqlCommand
        Dim cmd As New SqlCommand(Upit, cn, tr)
        For i As Integer = 0 To Parametri.Length - 2 Step 2
            cmd.Parameters.AddWithValue(CStr(Parametri(i)), Parametri(i + 1))
        Next
        Return cmd
    End Function

    ''' <summary>Fills the table from a SELECT with parameters (name, value pairs).</summary>
    Friend Sub Napuni(ByVal Tabela As DataTable, ByVal Upit As String, ByVal ParamArray Parametri() As Object)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim da As New SqlDataAdapter(Komanda(Upit, cn, Nothing, Parametri))
            da.Fill(Tabela)
        End Using
    End Sub

    ''' <summary>Runs one statement with parameters (name, value pairs).</summary>
    Friend Sub Izvrsi(ByVal Upit As String, ByVal ParamArray Parametri() As Object)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Komanda(Upit, cn, Nothing, Parametri).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first value a SELECT with parameters returns (Nothing or DBNull when none).</summary>
    Friend Function Vrednost(ByVal Upit As String, ByVal ParamArray Parametri() As Object) As Object
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Return Komanda(Upit, cn, Nothing, Parametri).ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' The Izmena of the row the command selects, Nothing when there is none. A given Izmena
    ''' that differs from the stored one is refused.
    ''' </summary>
    Friend Function ProveriIzmenu(ByVal cmd As SqlCommand, ByVal Izmena As Byte()) As Byte()
        Dim Stara As Object = cmd.ExecuteScalar()
        If Stara Is Nothing OrElse IsDBNull(Stara) Then Return Nothing
        If Izmena IsNot Nothing AndAlso Not CType(Stara, Byte()).SequenceEqual(Izmena) Then
            Throw New DBConcurrencyException("Dokument je u međuvremenu izmenjen! Učitajte ga ponovo.")
        End If
        Return CType(Stara, Byte())
    End Function

    ''' <summary>
    ''' The Izmena of the document numbered Broj in the table, Nothing when there is none; a given
    ''' Izmena that differs from the stored one is refused.
    ''' </summary>
    Friend Function IzmenaDokumenta(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String, ByVal Broj As String, Optional ByVal Izmena As Byte() = Nothing) As Byte()
        Return ProveriIzmenu(Komanda("SELECT Izmena FROM dbo." & Tabela & " WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", Broj), Izmena)
    End Function

    ''' <summary>
    ''' The Izmena of the document that is saved again, Nothing for a new one (no number yet). A number that is
    ''' not stored, like a given Izmena that differs from the stored one, is refused.
    ''' </summary>
    Friend Function IzmenaZaSnimanje(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String, ByVal Broj As String, ByVal Izmena As Byte()) As Byte()
        If Broj = "" Then Return Nothing
        Dim Sacuvana As Byte() = IzmenaDokumenta(cn, tr, Tabela, Broj, Izmena)
        If Sacuvana Is Nothing Then Throw New DBConcurrencyException("Dokument je u međuvremenu izmenjen! Učitajte ga ponovo.")
        Return Sacuvana
    End Function

    ''' <summary>
    ''' The next number: one past the highest numeric BrojDokumenta in the table.
    ''' </summary>
    Friend Function NoviBrojDokumenta(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String) As String
        Return (NajveciBroj(cn, tr, Tabela, "BrojDokumenta") + 1).ToString()
    End Function

    ''' <summary>The highest numeric value of the column in the table, 0 when there is none.</summary>
    Friend Function NajveciBroj(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String, ByVal Kolona As String) As Integer
        Dim tbl As New DataTable
        Dim da As New SqlDataAdapter(New SqlCommand("SELECT " & Kolona & " FROM dbo." & Tabela, cn, tr))
        da.Fill(tbl)
        Dim Najveci As Integer = 0
        For Each Red As DataRow In tbl.Rows
            Dim Broj As Integer
            If Integer.TryParse(CStr(Red(Kolona)), Broj) AndAlso Broj > Najveci Then Najveci = Broj
        Next
        Return Najveci
    End Function

    ''' <summary>
    ''' The number of the document in the table made for the declaration (held in
    ''' BrojOriginalDokumenta), or "" when it has none.
    ''' </summary>
    Friend Function BrojZaDeklaraciju(ByVal Tabela As String, ByVal BrojDeklaracije As String) As String
        Return Tekst(Vrednost("SELECT TOP 1 BrojDokumenta FROM dbo." & Tabela & " WHERE BrojOriginalDokumenta = @BrojDeklaracije", "@BrojDeklaracije", BrojDeklaracije))
    End Function

    ''' <summary>The groups of the overview named Pregled.</summary>
    Friend Function Grupe(ByVal Pregled As String) As DSGrupePregled.GrupeDataTable
        Dim ds As New DSGrupePregled
        Napuni(ds.Grupe, "SELECT GrupaID, Naziv, NadGrupaID, TipGrupe, VrstaID, Redosled FROM dbo.Grupe " & _
                         "WHERE Pregled = @Pregled ORDER BY Redosled, GrupaID", "@Pregled", Pregled)
        Return ds.Grupe
    End Function

    ''' <summary>
    ''' The list "@Vrsta0, @Vrsta1, …" of an IN (…) for the given kinds; their pairs (name, value)
    ''' are added to Parametri.
    ''' </summary>
    Friend Function ListaVrsta(ByVal VrsteID As ArrayList, ByVal Parametri As List(Of Object)) As String
        Dim Vrste As New List(Of String)
        For i As Integer = 0 To VrsteID.Count - 1
            Vrste.Add("@Vrsta" & i)
            Parametri.Add("@Vrsta" & i)
            Parametri.Add(VrsteID(i))
        Next
        Return String.Join(", ", Vrste)
    End Function

    ''' <summary>The Filter, when given, as a condition to add to a WHERE clause; else "".</summary>
    Friend Function UslovFiltera(ByVal Filter As String) As String
        If Filter IsNot Nothing AndAlso Filter.Trim() <> "" Then Return " AND (" & Filter & ")"
        Return ""
    End Function

    ''' <summary>
    ''' Fills the table with the view's rows whose KolonaVrste is one of the given kinds. TipGrupe 0
    ''' takes all dates; any other group type takes the rows whose KolonaDatuma is from DatumOD to
    ''' DatumDO (both days included). Filter, when given, is a condition added to the WHERE clause.
    ''' </summary>
    Friend Sub NapuniPregled(ByVal Tabela As DataTable, ByVal Pogled As String, ByVal KolonaVrste As String, ByVal VrsteID As ArrayList, _
                             ByVal TipGrupe As Integer, ByVal KolonaDatuma As String, ByVal DatumOD As Date, ByVal DatumDO As Date, _
                             ByVal Filter As String, ByVal Redosled As String)
        Dim Parametri As New List(Of Object)
        Dim Upit As String = "SELECT * FROM dbo." & Pogled & " WHERE " & KolonaVrste & " IN (" & ListaVrsta(VrsteID, Parametri) & ")"
        If TipGrupe <> 0 Then
            Upit &= " AND " & KolonaDatuma & " >= @DatumOD AND " & KolonaDatuma & " < @DatumDO"
            Parametri.AddRange(New Object() {"@DatumOD", DatumOD.Date, "@DatumDO", DatumDO.Date.AddDays(1)})
        End If
        Napuni(Tabela, Upit & UslovFiltera(Filter) & " ORDER BY " & Redosled, Parametri.ToArray())
    End Sub

    ''' <summary>
    ''' Inserts the row of a goods code list (table Tabela, the given columns) and writes the new
    ''' RobaID back into it.
    ''' </summary>
    Friend Sub UbaciRobu(ByVal row As DataRow, ByVal Tabela As String, ByVal Kolone() As String, ByVal cn As SqlConnection, ByVal tr As SqlTransaction)
        Dim cmd As New SqlCommand("INSERT INTO dbo." & Tabela & " (" & String.Join(", ", Kolone) & ") VALUES (@" & String.Join(", @", Kolone) & "); SELECT SCOPE_IDENTITY()", cn, tr)
        For Each Kolona As String In Kolone
            cmd.Parameters.AddWithValue("@" & Kolona, row(Kolona))
        Next
        row("RobaID") = CInt(cmd.ExecuteScalar())
    End Sub

    ''' <summary>
    ''' Writes the added, changed and deleted rows of a goods code list (table Tabela, the given
    ''' columns, key RobaID) in one transaction.
    ''' </summary>
    Friend Sub SnimiRobu(ByVal Redovi As DataTable, ByVal Tabela As String, ByVal Kolone() As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each row As DataRow In Redovi.Rows
                    Select Case row.RowState
                        Case DataRowState.Added
                            UbaciRobu(row, Tabela, Kolone, cn, tr)
                        Case DataRowState.Modified
                            Dim Postavi As New List(Of String)
                            Dim cmd As New SqlCommand("", cn, tr)
                            For Each Kolona As String In Kolone
                                Postavi.Add(Kolona & " = @" & Kolona)
                                cmd.Parameters.AddWithValue("@" & Kolona, row(Kolona))
                            Next
                            cmd.CommandText = "UPDATE dbo." & Tabela & " SET " & String.Join(", ", Postavi) & " WHERE RobaID = @RobaID"
                            cmd.Parameters.AddWithValue("@RobaID", row("RobaID"))
                            cmd.ExecuteNonQuery()
                        Case DataRowState.Deleted
                            Komanda("DELETE FROM dbo." & Tabela & " WHERE RobaID = @RobaID", cn, tr, "@RobaID", CInt(row("RobaID", DataRowVersion.Original))).ExecuteNonQuery()
                    End Select
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>The bytes a SELECT returned; Nothing for no row or NULL.</summary>
    Friend Function Bajtovi(ByVal Rezultat As Object) As Byte()
        If Rezultat Is Nothing OrElse Rezultat Is DBNull.Value Then Return Nothing
        Return CType(Rezultat, Byte())
    End Function

    ''' <summary>The text a SELECT returned; "" for no row or NULL.</summary>
    Friend Function Tekst(ByVal Rezultat As Object) As String
        If Rezultat Is Nothing OrElse Rezultat Is DBNull.Value Then Return ""
        Return CStr(Rezultat)
    End Function

    ''' <summary>Adds a parameter; Nothing goes in as DBNull.</summary>
    Friend Sub Parametar(ByVal cmd As SqlCommand, ByVal Naziv As String, ByVal Vrednost As Object)
        cmd.Parameters.AddWithValue(Naziv, If(Vrednost Is Nothing, DBNull.Value, Vrednost))
    End Sub

    ''' <summary>The ordinal number of the next new declaration in the table: those saved so far plus one.</summary>
    Friend Function VratiBroj(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String) As Integer
        Return CInt(New SqlCommand("SELECT COUNT(*) FROM dbo." & Tabela, cn, tr).ExecuteScalar()) + 1
    End Function

    ''' <summary>The next free declaration number in the table: the next ordinal, moved on while that number is taken.</summary>
    Friend Function NoviRedniBroj(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String) As String
        Dim Redni As Integer = VratiBroj(cn, tr, Tabela)
        Do While Postoji(cn, tr, Tabela, Redni.ToString("000000"))
            Redni += 1
        Loop
        Return Redni.ToString("000000")
    End Function

    ''' <summary>True when the table holds a document with this number.</summary>
    Friend Function Postoji(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String, ByVal BrojDokumenta As String) As Boolean
        Return CInt(Komanda("SELECT COUNT(*) FROM dbo." & Tabela & " WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", BrojDokumenta).ExecuteScalar()) > 0
    End Function

    ''' <summary>Refuses a declaration (of the table) that is not saved or whose stored Izmena differs from the one handed in.</summary>
    Friend Sub ProveriIzmenuDeklaracije(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String, ByVal BrojDokumenta As String, ByVal Izmena As Byte())
        Dim Sacuvana As Byte() = IzmenaDokumenta(cn, tr, Tabela, BrojDokumenta)
        If Sacuvana Is Nothing OrElse Izmena Is Nothing OrElse Not Sacuvana.SequenceEqual(Izmena) Then Throw New Exception("Deklaraciju je u međuvremenu izmenio drugi korisnik!" & vbCrLf & "Otvorite je ponovo.")
    End Sub

    ''' <summary>
    ''' Writes every row of the data set into the table under this declaration: a row whose
    ''' RedniBroj is saved is updated, any other is inserted. Rows deleted in the data set are skipped.
    ''' </summary>
    Friend Sub SnimiVozila(ByVal Tabela As String, ByVal BrojDeklaracije As String, ByVal objDS As DSSpecifikacijaVozila)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                For Each Red As DSSpecifikacijaVozila.SpecifikacijaVozilaRow In objDS.SpecifikacijaVozila
                    If Red.RowState = DataRowState.Deleted Then Continue For
                    Dim Uslov As String = " WHERE BrojDeklaracije = @BrojDeklaracije AND RedniBroj = @RedniBroj"
                    Dim cmd As SqlCommand = Komanda("SELECT COUNT(*) FROM dbo." & Tabela & Uslov, cn, tr, "@BrojDeklaracije", BrojDeklaracije, "@RedniBroj", Red.RedniBroj)
                    If CInt(cmd.ExecuteScalar()) > 0 Then
                        cmd.CommandText = "UPDATE dbo." & Tabela & " SET RegBroj = @RegBroj, RegBrojPrikolice = @RegBrojPrikolice, Zemlja = @Zemlja" & Uslov
                    Else
                        cmd.CommandText = "INSERT INTO dbo." & Tabela & " (BrojDeklaracije, RedniBroj, RegBroj, RegBrojPrikolice, Zemlja) VALUES (@BrojDeklaracije, @RedniBroj, @RegBroj, @RegBrojPrikolice, @Zemlja)"
                    End If
                    Parametar(cmd, "@RegBroj", Red("RegBroj"))
                    Parametar(cmd, "@RegBrojPrikolice", Red("RegBrojPrikolice"))
                    Parametar(cmd, "@Zemlja", Red("Zemlja"))
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            End Using
        End Using
    End Sub

End Module
