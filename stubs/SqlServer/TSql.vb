' Stand-in for SQL Server and its client: translates the T-SQL that the project uses into SQLite's SQL.
Imports System.Text

Namespace System.Data.SqlClient

    ''' <summary>
    ''' Translates T-SQL into SQLite SQL. The text is split into tokens, and the token list is
    ''' rewritten in a fixed order of passes: parameter spelling and dbo. prefixes, inline
    ''' functions, FOR XML, TOP, then built-in functions and statement separators. Each statement is
    ''' then emitted, with CREATE TABLE and ALTER TABLE ADD rebuilt column by column.
    ''' </summary>
    Friend Enum Vrsta
        Razmak
        Tekst
        Ime
        Rec
        Broj
        Parametar
        Znak
    End Enum

    Friend Class Token
        Public Vrsta As Vrsta
        Public Tekst As String
        Public Sub New(v As Vrsta, t As String)
            Vrsta = v : Tekst = t
        End Sub
        Public Function Je(ParamArray reci() As String) As Boolean
            If Vrsta <> Vrsta.Rec AndAlso Vrsta <> Vrsta.Znak Then Return False
            For Each r In reci
                If String.Equals(Tekst, r, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function
        ''' <summary>The name of an identifier, word or bracketed/quoted name.</summary>
        Public ReadOnly Property Naziv As String
            Get
                If Vrsta = Vrsta.Ime Then Return Tekst.Substring(1, Tekst.Length - 2)
                Return Tekst
            End Get
        End Property
        ''' <summary>The value of a string literal.</summary>
        Public ReadOnly Property Vrednost As String
            Get
                Return Tekst.Substring(1, Tekst.Length - 2).Replace("''", "'")
            End Get
        End Property
    End Class

    Friend Module TSql

        Public Const Verzija As String = "15.0.2000.5"
        Public Const FormatDatuma As String = "yyyy-MM-dd HH:mm:ss.fff"
        Public Const SadaSql As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

        Public Function Rastavi(sql As String) As List(Of Token)
            Dim l As New List(Of Token)
            Dim i As Integer = 0
            Dim n As Integer = sql.Length
            While i < n
                Dim c As Char = sql(i)
                Dim j As Integer
                If Char.IsWhiteSpace(c) Then
                    j = i
                    While j < n AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                    l.Add(New Token(Vrsta.Razmak, " ")) : i = j
                ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                    j = sql.IndexOf(vbLf, i)
                    If j < 0 Then j = n
                    l.Add(New Token(Vrsta.Razmak, " ")) : i = j
                ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                    If c <> "'"c Then i += 1
                    j = i + 1
                    While j < n
                        If sql(j) = "'"c Then
                            If j + 1 < n AndAlso sql(j + 1) = "'"c Then
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        j += 1
                    End While
                    l.Add(New Token(Vrsta.Tekst, sql.Substring(i, Math.Min(j + 1, n) - i))) : i = j + 1
                ElseIf c = "["c Then
                    j = sql.IndexOf("]"c, i)
                    If j < 0 Then j = n - 1
                    l.Add(New Token(Vrsta.Ime, """" & sql.Substring(i + 1, j - i - 1) & """")) : i = j + 1
                ElseIf c = """"c Then
                    j = sql.IndexOf(""""c, i + 1)
                    If j < 0 Then j = n - 1
                    l.Add(New Token(Vrsta.Ime, sql.Substring(i, j - i + 1))) : i = j + 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                    j = i + 1
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
                        j += 1
                    End While
                    l.Add(New Token(If(c = "@"c, Vrsta.Parametar, Vrsta.Rec), sql.Substring(i, j - i))) : i = j
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    j = i + 1
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                    l.Add(New Token(Vrsta.Broj, sql.Substring(i, j - i))) : i = j
                Else
                    Dim dva As String = If(i + 1 < n, sql.Substring(i, 2), "")
                    If dva = "<>" OrElse dva = "<=" OrElse dva = ">=" OrElse dva = "!=" Then
                        l.Add(New Token(Vrsta.Znak, dva)) : i += 2
                    Else
                        l.Add(New Token(Vrsta.Znak, c.ToString())) : i += 1
                    End If
                End If
            End While
            Return l
        End Function

        Public Function Spoji(l As IEnumerable(Of Token)) As String
            Dim sb As New StringBuilder
            For Each t In l
                sb.Append(t.Tekst)
            Next
            Return sb.ToString().Trim()
        End Function

        ''' <summary>Index of the next token that is not whitespace, or -1.</summary>
        Public Function Sledeci(l As List(Of Token), i As Integer) As Integer
            Dim j As Integer = i + 1
            While j < l.Count AndAlso l(j).Vrsta = Vrsta.Razmak : j += 1 : End While
            Return If(j < l.Count, j, -1)
        End Function

        Public Function Prethodni(l As List(Of Token), i As Integer) As Integer
            Dim j As Integer = i - 1
            While j >= 0 AndAlso l(j).Vrsta = Vrsta.Razmak : j -= 1 : End While
            Return j
        End Function

        ''' <summary>Index of the parenthesis that closes the one at i.</summary>
        Public Function Zatvara(l As List(Of Token), i As Integer) As Integer
            Dim d As Integer = 0
            For j As Integer = i To l.Count - 1
                If l(j).Je("(") Then d += 1
                If l(j).Je(")") Then
                    d -= 1
                    If d = 0 Then Return j
                End If
            Next
            Return l.Count - 1
        End Function

        Public Function Znacajni(l As List(Of Token)) As List(Of Token)
            Return l.Where(Function(t) t.Vrsta <> Vrsta.Razmak).ToList()
        End Function

        ''' <summary>What stands between the parentheses at p and z, split on the commas at depth 1.</summary>
        Public Function Zarezi(l As List(Of Token), p As Integer, z As Integer) As List(Of List(Of Token))
            Dim r As New List(Of List(Of Token))
            Dim tek As New List(Of Token)
            Dim d As Integer = 0
            For k As Integer = p + 1 To z - 1
                If l(k).Je("(") Then d += 1
                If l(k).Je(")") Then d -= 1
                If d = 0 AndAlso l(k).Je(",") Then
                    r.Add(tek) : tek = New List(Of Token)
                Else
                    tek.Add(l(k))
                End If
            Next
            r.Add(tek)
            Return r
        End Function

        ''' <summary>Splits on ";" at depth 0.</summary>
        Public Function Naredbe(l As List(Of Token)) As List(Of List(Of Token))
            Dim r As New List(Of List(Of Token))
            Dim tek As New List(Of Token)
            Dim d As Integer = 0
            For Each t In l
                If t.Je("(") Then d += 1
                If t.Je(")") Then d -= 1
                If d = 0 AndAlso t.Je(";") Then
                    If Znacajni(tek).Count > 0 Then r.Add(tek)
                    tek = New List(Of Token)
                Else
                    tek.Add(t)
                End If
            Next
            If Znacajni(tek).Count > 0 Then r.Add(tek)
            Return r
        End Function

        ''' <summary>
        ''' Translates one batch of T-SQL for a database (its name for DB_NAME()), with the inline functions
        ''' of that database, and the command's parameter names (matched without regard to case).
        ''' </summary>
        Public Function Prevedi(sql As String, baza As String, funkcije As Dictionary(Of String, Funkcija),
                                parametri As IEnumerable(Of String)) As String
            Dim l As List(Of Token) = Rastavi(sql)
            ObradiImena(l, parametri)
            RazviFunkcije(l, funkcije, 0)
            ObradiForXml(l)
            ObradiTop(l)
            ObradiIzraze(l, baza)
            RazdvojiNaredbe(l)
            Dim sb As New StringBuilder
            For Each n In Naredbe(l)
                Dim z = Znacajni(n)
                If z.Count >= 2 AndAlso z(0).Je("CREATE") AndAlso z(1).Je("TABLE") Then
                    sb.Append(KreirajTabelu(n))
                ElseIf z.Count >= 4 AndAlso z(0).Je("ALTER") AndAlso z(1).Je("TABLE") AndAlso z(3).Je("ADD") Then
                    sb.Append(DodajKolonu(n))
                Else
                    sb.Append(Spoji(n) & ";" & vbLf)
                End If
            Next
            Return sb.ToString()
        End Function

        Private Sub ObradiImena(l As List(Of Token), parametri As IEnumerable(Of String))
            Dim imena As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each p In parametri
                Dim ime As String = If(p.StartsWith("@"), p, "@" & p)
                imena(ime) = ime
            Next
            For i As Integer = l.Count - 1 To 0 Step -1
                Dim t = l(i)
                If t.Vrsta = Vrsta.Parametar AndAlso imena.ContainsKey(t.Tekst) Then t.Tekst = imena(t.Tekst)
                ' dbo. prefixes
                If t.Vrsta = Vrsta.Znak AndAlso t.Tekst = "." AndAlso i > 0 AndAlso
                   (l(i - 1).Je("dbo") OrElse (l(i - 1).Vrsta = Vrsta.Ime AndAlso l(i - 1).Naziv.Equals("dbo", StringComparison.OrdinalIgnoreCase))) Then
                    ' Only the dbo schema is dropped, so a name qualified with any other schema
                    ' stays as is, and SQLite reads that prefix as an attached database name.
                    l.RemoveAt(i) : l.RemoveAt(i - 1)
                End If
            Next
        End Sub

        Private Sub RazviFunkcije(l As List(Of Token), funkcije As Dictionary(Of String, Funkcija), dubina As Integer)
            If funkcije Is Nothing OrElse funkcije.Count = 0 OrElse dubina > 10 Then Return
            Dim bilo As Boolean = False
            For i As Integer = l.Count - 1 To 0 Step -1
                Dim t = l(i)
                If (t.Vrsta = Vrsta.Rec OrElse t.Vrsta = Vrsta.Ime) AndAlso funkcije.ContainsKey(t.Naziv) Then
                    Dim p As Integer = Sledeci(l, i)
                    If p < 0 OrElse Not l(p).Je("(") Then Continue For
                    Dim pp As Integer = Prethodni(l, i)
                    If pp >= 0 AndAlso l(pp).Je("FUNCTION") Then Continue For
                    Dim z As Integer = Zatvara(l, p)
                    Dim argumenti As List(Of List(Of Token)) = Zarezi(l, p, z)
                    Dim f As Funkcija = funkcije(t.Naziv)
                    Dim telo As List(Of Token) = Rastavi(f.Telo)
                    ObradiImena(telo, New String() {})
                    Dim novo As New List(Of Token) From {New Token(Vrsta.Znak, "(")}
                    For Each bt In telo
                        Dim k As Integer = f.Parametri.FindIndex(Function(x) x.Equals(bt.Tekst, StringComparison.OrdinalIgnoreCase))
                        If bt.Vrsta = Vrsta.Parametar AndAlso k >= 0 AndAlso k < argumenti.Count Then
                            novo.Add(New Token(Vrsta.Znak, "("))
                            novo.AddRange(argumenti(k))
                            novo.Add(New Token(Vrsta.Znak, ")"))
                        Else
                            novo.Add(bt)
                        End If
                    Next
                    novo.Add(New Token(Vrsta.Znak, ")"))
                    l.RemoveRange(i, z - i + 1)
                    l.InsertRange(i, novo)
                    bilo = True
                End If
            Next
            If bilo Then RazviFunkcije(l, funkcije, dubina + 1)
        End Sub

        ''' <summary>(SELECT DISTINCT expr [AS [text()]] FROM ... FOR XML PATH('')) becomes a group_concat.</summary>
        Private Sub ObradiForXml(l As List(Of Token))
            For i As Integer = l.Count - 1 To 0 Step -1
                If Not l(i).Je("FOR") Then Continue For
                Dim x As Integer = Sledeci(l, i)
                If x < 0 OrElse Not l(x).Je("XML") Then Continue For
                Dim p As Integer = Sledeci(l, x)
                Dim po As Integer = Sledeci(l, p)
                Dim kraj As Integer = Zatvara(l, po)
                ' the start of the subquery: the parenthesis that encloses FOR
                Dim d As Integer = 0
                Dim pocetak As Integer = -1
                For k As Integer = i - 1 To 0 Step -1
                    If l(k).Je(")") Then d += 1
                    If l(k).Je("(") Then
                        If d = 0 Then pocetak = k : Exit For
                        d -= 1
                    End If
                Next
                Dim sel As Integer = Sledeci(l, pocetak)
                ' the FROM at depth 0 of the subquery
                Dim od As Integer = -1
                d = 0
                For k As Integer = sel + 1 To i - 1
                    If l(k).Je("(") Then d += 1
                    If l(k).Je(")") Then d -= 1
                    If d = 0 AndAlso l(k).Je("FROM") Then od = k : Exit For
                Next
                Dim lista As List(Of Token) = l.GetRange(sel + 1, od - sel - 1)
                ' drop AS [text()]
                Dim zl = Znacajni(lista)
                If zl.Count >= 2 AndAlso zl(zl.Count - 1).Vrsta = Vrsta.Ime AndAlso zl(zl.Count - 1).Naziv = "text()" Then
                    lista.Remove(zl(zl.Count - 1))
                    If zl(zl.Count - 2).Je("AS") Then lista.Remove(zl(zl.Count - 2))
                End If
                Dim ostatak As List(Of Token) = l.GetRange(od, i - od)
                ' Only this SELECT … FOR XML PATH('') shape is rewritten. group_concat joins the
                ' values in no set order and leaves &, < and > unescaped, whereas FOR XML PATH('')
                ' in SQL Server writes them as XML entities.
                Dim novo As List(Of Token) = Rastavi("SELECT group_concat(""§x"", '') FROM (SELECT ")
                novo.AddRange(lista)
                novo.AddRange(Rastavi(" AS ""§x"" "))
                novo.AddRange(ostatak)
                novo.Add(New Token(Vrsta.Znak, ")"))
                l.RemoveRange(sel, kraj - sel + 1)
                l.InsertRange(sel, novo)
                i = Math.Min(i, l.Count)
            Next
        End Sub

        ''' <summary>SELECT [DISTINCT] TOP n / TOP (expr) becomes LIMIT at the end of that SELECT.</summary>
        Private Sub ObradiTop(l As List(Of Token))
            For i As Integer = l.Count - 1 To 0 Step -1
                If Not l(i).Je("TOP") Then Continue For
                Dim pp As Integer = Prethodni(l, i)
                If pp < 0 OrElse Not l(pp).Je("SELECT", "DISTINCT") Then Continue For
                Dim a As Integer = Sledeci(l, i)
                Dim b As Integer = If(l(a).Je("("), Zatvara(l, a), a)
                Dim izraz As List(Of Token) = l.GetRange(a, b - a + 1)
                ' the end of this SELECT
                Dim d As Integer = 0
                Dim kraj As Integer = l.Count
                For k As Integer = b + 1 To l.Count - 1
                    If l(k).Je("(") Then d += 1
                    If l(k).Je(")") Then
                        d -= 1
                        If d < 0 Then kraj = k : Exit For
                    End If
                    If d = 0 AndAlso l(k).Je(";") Then kraj = k : Exit For
                Next
                Dim lim As New List(Of Token) From {New Token(Vrsta.Razmak, " "), New Token(Vrsta.Rec, "LIMIT"), New Token(Vrsta.Razmak, " ")}
                lim.AddRange(izraz)
                lim.Add(New Token(Vrsta.Razmak, " "))
                l.InsertRange(kraj, lim)
                l.RemoveRange(i, b - i + 1)
            Next
        End Sub

        Private Sub ObradiIzraze(l As List(Of Token), baza As String)
            For i As Integer = l.Count - 1 To 0 Step -1
                Dim t = l(i)
                Dim s As Integer = Sledeci(l, i)
                Dim poziv As Boolean = s > 0 AndAlso l(s).Je("(")
                If t.Vrsta = Vrsta.Znak AndAlso t.Tekst = "+" Then
                    ' Every + becomes SQLite's ||, so numeric addition turns into string
                    ' concatenation here, unlike SQL Server, which adds numbers and concatenates
                    ' only strings.
                    t.Tekst = "||"
                ElseIf t.Vrsta = Vrsta.Parametar AndAlso t.Tekst.Equals("@@VERSION", StringComparison.OrdinalIgnoreCase) Then
                    l(i) = New Token(Vrsta.Tekst, "'SQL Server stand-in " & Verzija & " on SQLite'")
                ElseIf t.Vrsta <> Vrsta.Rec Then
                    Continue For
                ElseIf poziv AndAlso t.Je("ISNULL") Then
                    t.Tekst = "IFNULL"
                ElseIf poziv AndAlso t.Je("GETDATE", "SCOPE_IDENTITY", "DB_NAME", "SERVERPROPERTY") Then
                    Dim z As Integer = Zatvara(l, s)
                    Dim zamena As String
                    If t.Je("GETDATE") Then
                        zamena = SadaSql
                    ElseIf t.Je("SCOPE_IDENTITY") Then
                        ' If the connection has made no insert, last_insert_rowid() gives 0, while
                        ' SQL Server's SCOPE_IDENTITY gives NULL.
                        zamena = "last_insert_rowid()"
                    ElseIf t.Je("DB_NAME") Then
                        zamena = "'" & baza.Replace("'", "''") & "'"
                    Else
                        ' SERVERPROPERTY('ProductVersion')
                        zamena = "'" & Verzija & "'"
                    End If
                    l.RemoveRange(i, z - i + 1)
                    l.InsertRange(i, Rastavi(zamena))
                ElseIf t.Je("sys") AndAlso s > 0 AndAlso l(s).Je(".") Then
                    Dim ime As Integer = Sledeci(l, s)
                    If ime > 0 AndAlso l(ime).Naziv.Equals("database_files", StringComparison.OrdinalIgnoreCase) Then
                        l.RemoveRange(i, ime - i + 1)
                        l.InsertRange(i, Rastavi("temp.database_files"))
                    End If
                End If
            Next
        End Sub

        ''' <summary>Puts ";" between statements that T-SQL lets follow each other without one.</summary>
        Private Sub RazdvojiNaredbe(l As List(Of Token))
            Dim d As Integer = 0
            Dim prva As Token = Nothing
            Dim values As Boolean = False
            Dim i As Integer = 0
            While i < l.Count
                Dim t = l(i)
                If t.Je("(") Then d += 1
                If t.Je(")") Then d -= 1
                If d = 0 AndAlso t.Vrsta <> Vrsta.Razmak Then
                    If t.Je(";") Then
                        prva = Nothing : values = False
                    ElseIf prva Is Nothing Then
                        prva = t
                    Else
                        Dim pp As Integer = Prethodni(l, i)
                        Dim nova As Boolean = False
                        If t.Je("INSERT", "UPDATE", "DELETE") Then
                            nova = True
                        ElseIf t.Je("SELECT") AndAlso Not l(pp).Je("UNION", "ALL", "EXCEPT", "INTERSECT", "AS", "(") Then
                            nova = prva.Je("UPDATE", "DELETE", "SELECT") OrElse (prva.Je("INSERT") AndAlso values)
                        End If
                        If t.Je("VALUES") Then values = True
                        If nova Then
                            l.Insert(i, New Token(Vrsta.Znak, ";"))
                            i += 1
                            prva = t : values = False
                        End If
                    End If
                End If
                i += 1
            End While
        End Sub

        ''' <summary>Column definitions and table constraints of CREATE TABLE, split at depth 1.</summary>
        Private Function KreirajTabelu(n As List(Of Token)) As String
            Dim z = Znacajni(n)
            Dim tabela As String = z(2).Tekst
            Dim p As Integer = n.FindIndex(Function(t) t.Je("("))
            Dim delovi As List(Of List(Of Token)) = Zarezi(n, p, Zatvara(n, p))
            Dim rowversion As New List(Of String)
            Dim kolone As New List(Of String)
            For Each deo In delovi
                Dim dz = Znacajni(deo)
                If dz.Count = 0 Then Continue For
                If dz(0).Je("CONSTRAINT", "PRIMARY") Then
                    kolone.Add(Spoji(deo))
                Else
                    kolone.Add(Kolona(deo, rowversion))
                End If
            Next
            Dim sb As New StringBuilder
            sb.Append(Spoji(n.Take(p)) & " (" & String.Join(", ", kolone) & ");" & vbLf)
            For Each rv In rowversion
                sb.Append(Okidaci(tabela, rv))
            Next
            Return sb.ToString()
        End Function

        Private Function DodajKolonu(n As List(Of Token)) As String
            Dim z = Znacajni(n)
            Dim def As List(Of Token) = n.Skip(n.IndexOf(z(3)) + 1).ToList()
            Return "ALTER TABLE " & z(2).Tekst & " ADD COLUMN " & Kolona(def, New List(Of String)) & ";" & vbLf
        End Function

        ''' <summary>One column definition: IDENTITY, rowversion, (max), case-insensitive text.</summary>
        Private Function Kolona(deo As List(Of Token), rowversion As List(Of String)) As String
            Dim dz = Znacajni(deo)
            Dim ime As String = dz(0).Naziv
            If dz.Count > 1 AndAlso dz(1).Je("rowversion") Then
                rowversion.Add(ime)
                Return """" & ime & """ rowversion"
            End If
            Dim l As New List(Of Token)(dz)
            ' (max)
            For j As Integer = l.Count - 3 To 0 Step -1
                If l(j).Je("(") AndAlso l(j + 1).Je("max") AndAlso l(j + 2).Je(")") Then l.RemoveRange(j, 3)
            Next
            Dim identity As Integer = l.FindIndex(Function(t) t.Je("IDENTITY"))
            If identity > 0 Then
                ' Seed and increment inside IDENTITY(…) are ignored. AUTOINCREMENT starts at 1 and
                ' steps by 1, so IDENTITY(1000,5) numbers rows 1, 2, 3 here, not 1000, 1005, 1010.
                Return """" & ime & """ INTEGER PRIMARY KEY AUTOINCREMENT"
            End If
            Dim tip As String = If(l.Count > 1, l(1).Tekst.ToLowerInvariant(), "")
            Dim s As String = String.Join(" ", l.Select(Function(t) t.Tekst))
            ' SQLite's NOCASE folds only ASCII letters, so text with non-ASCII letters still
            ' compares case-sensitively, unlike SQL Server's case-insensitive collations.
            If tip.Contains("char") OrElse tip.Contains("text") Then s &= " COLLATE NOCASE"
            Return s
        End Function

        Private Function Okidaci(tabela As String, kolona As String) As String
            Dim t As String = tabela.Trim(""""c)
            ' Each insert or update stores randomblob(8), so values are random rather than rising
            ' across the database as SQL Server's rowversion values do.
            Return "CREATE TRIGGER ""rv_ins_" & t & "_" & kolona & """ AFTER INSERT ON """ & t & """ BEGIN UPDATE """ & t & """ SET """ & kolona & """ = randomblob(8) WHERE rowid = NEW.rowid; END;" & vbLf &
                   "CREATE TRIGGER ""rv_upd_" & t & "_" & kolona & """ AFTER UPDATE ON """ & t & """ BEGIN UPDATE """ & t & """ SET """ & kolona & """ = randomblob(8) WHERE rowid = NEW.rowid; END;" & vbLf
        End Function

    End Module

    ''' <summary>An inline scalar function: CREATE FUNCTION name(@a …) RETURNS … AS BEGIN RETURN (expression) END.</summary>
    Friend Class Funkcija
        Public Ime As String
        Public Parametri As New List(Of String)
        Public Telo As String

        Public Shared Function Iz(sql As String) As Funkcija
            Dim tl = Rastavi(sql)
            Dim l = Znacajni(tl)
            Dim f As New Funkcija
            Dim i As Integer = 2
            If l(i + 1).Je(".") Then i += 2
            f.Ime = l(i).Naziv
            Dim kraj As Integer = l.FindIndex(Function(t) t.Je("RETURNS"))
            For j As Integer = i + 1 To kraj - 1
                If l(j).Vrsta = Vrsta.Parametar Then f.Parametri.Add(l(j).Tekst)
            Next
            Dim r As Integer = tl.FindIndex(Function(t) t.Je("RETURN"))
            Dim e As Integer = tl.FindLastIndex(Function(t) t.Je("END"))
            Dim telo = tl.GetRange(r + 1, e - r - 1)
            f.Telo = Spoji(telo).TrimEnd(";"c).Trim()
            Return f
        End Function
    End Class

End Namespace
