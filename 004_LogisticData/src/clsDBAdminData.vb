Imports System.IO
Imports System.Reflection

''' <summary>
''' Database administration on the server of clsKonekcija.ConnectionString: create (with the schema), locate,
''' back up, restore and attach. Server statements run on master.
''' </summary>
Public Class clsDBAdminData

    ' The logical names of the files that KreirajBazuPodataka gives every database; a restore moves them.
    Private Const LogickoImePodataka As String = "Logistic_Data"
    Private Const LogickoImeLoga As String = "Logistic_Log"

    Private Shared Function Tekst(ByVal Vrednost As String) As String
        Return "N'" & Vrednost.Replace("'", "''") & "'"
    End Function

    Private Sub IzvrsiNaMasteru(ByVal Sql As String, ByVal ParamArray Parametri() As Object)
        Using cn As New SqlConnection(clsKonekcija.MasterConnectionString())
            cn.Open()
            Komanda(Sql, cn, Nothing, Parametri).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Creates the database at the given data and log files, then its schema: every embedded
    ''' Schema/*.sql script in name order, split on GO lines.</summary>
    Public Sub KreirajBazuPodataka(ByVal NazivBaze As String, ByVal DBFajl As String, ByVal LogFajl As String)
        IzvrsiNaMasteru("CREATE DATABASE [" & NazivBaze & "] ON PRIMARY " &
                        "(NAME = " & Tekst(LogickoImePodataka) & ", FILENAME = " & Tekst(DBFajl) & ") " &
                        "LOG ON (NAME = " & Tekst(LogickoImeLoga) & ", FILENAME = " & Tekst(LogFajl) & ")")

        Dim b As New System.Data.Common.DbConnectionStringBuilder()
        b.ConnectionString = clsKonekcija.ConnectionString
        b("Initial Catalog") = NazivBaze
        Dim asm As Assembly = GetType(clsDBAdminData).Assembly
        Dim Skripte = asm.GetManifestResourceNames().Where(Function(n) n.StartsWith("Schema.") AndAlso n.EndsWith(".sql")).OrderBy(Function(n) n, StringComparer.Ordinal)
        Using cn As New SqlConnection(b.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            For Each Skripta As String In Skripte
                Dim Sadrzaj As String
                Using r As New StreamReader(asm.GetManifestResourceStream(Skripta))
                    Sadrzaj = r.ReadToEnd()
                End Using
                Dim Batch As New System.Text.StringBuilder
                For Each Linija As String In (Sadrzaj & vbLf & "GO").Split(ControlChars.Lf)
                    If Linija.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                        If Batch.ToString().Trim() <> "" Then
                            Using cmd As New SqlCommand(Batch.ToString(), cn, tr)
                                cmd.ExecuteNonQuery()
                            End Using
                        End If
                        Batch.Clear()
                    Else
                        Batch.AppendLine(Linija.TrimEnd(ControlChars.Cr))
                    End If
                Next
            Next
            tr.Commit()
        End Using
    End Sub

    ''' <summary>The database's files: logical name, kind (ROWS/LOG) and path.</summary>
    Public Function UcitajLokacijuBaze() As DataTable
        Dim dt As New DataTable("Fajlovi")
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            Using cmd As New SqlCommand("SELECT name, type_desc, physical_name FROM sys.database_files ORDER BY file_id", cn)
                Dim da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>Restores a backup as NazivBaze, moving its files to DataFajl and LogFajl.</summary>
    Public Sub RestoreBazePodataka(ByVal NazivBaze As String, ByVal PutanjaBakFajla As String, ByVal DataFajl As String, ByVal LogFajl As String)
        IzvrsiNaMasteru("RESTORE DATABASE @NazivBaze FROM DISK = @PutanjaBakFajla " &
                        "WITH MOVE @LogickoImePodataka TO @DataFajl, MOVE @LogickoImeLoga TO @LogFajl, REPLACE",
                        "@NazivBaze", NazivBaze, "@PutanjaBakFajla", PutanjaBakFajla,
                        "@LogickoImePodataka", LogickoImePodataka, "@DataFajl", DataFajl,
                        "@LogickoImeLoga", LogickoImeLoga, "@LogFajl", LogFajl)
    End Sub

    ''' <summary>Full backup for servers before version 10.</summary>
    Public Sub BackUpBazePodataka(ByVal NazivBaze As String, ByVal NazivFajla As String)
        IzvrsiNaMasteru("BACKUP DATABASE @NazivBaze TO DISK = @NazivFajla WITH INIT, NOUNLOAD, NAME = @NazivBaze, NOSKIP, NOFORMAT",
                        "@NazivBaze", NazivBaze, "@NazivFajla", NazivFajla)
    End Sub

    ''' <summary>Full backup for servers of version 10 and above.</summary>
    Public Sub BackUpBazePodataka2008(ByVal NazivBaze As String, ByVal NazivFajla As String)
        IzvrsiNaMasteru("BACKUP DATABASE @NazivBaze TO DISK = @NazivFajla WITH NOFORMAT, INIT, NAME = @NazivBaze, SKIP, NOREWIND, NOUNLOAD",
                        "@NazivBaze", NazivBaze, "@NazivFajla", NazivFajla)
    End Sub

    ''' <summary>Attaches existing data and log files as database NazivBaze.</summary>
    Public Sub AttachBazePodataka(ByVal NazivBaze As String, ByVal MDFFajl As String, ByVal LDFFajl As String)
        IzvrsiNaMasteru("CREATE DATABASE [" & NazivBaze & "] ON (FILENAME = " & Tekst(MDFFajl) & "), (FILENAME = " & Tekst(LDFFajl) & ") FOR ATTACH")
    End Sub

    ''' <summary>The server's major version (SERVERPROPERTY('ProductVersion'), e.g. 15 of "15.0.2000.5").</summary>
    Public Function GetSQLVersion() As Integer
        Using cn As New SqlConnection(clsKonekcija.MasterConnectionString())
            cn.Open()
            Using cmd As New SqlCommand("SELECT CAST(SERVERPROPERTY('ProductVersion') AS nvarchar(128))", cn)
                Return CInt(CStr(cmd.ExecuteScalar()).Split("."c)(0))
            End Using
        End Using
    End Function

End Class
