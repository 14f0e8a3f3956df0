' Stand-in for SQL Server and its client: the Data Source folder plays the server. Its catalog (master.db,
' a SQLite file in the folder) records the databases, their files (sys.database_files) and backups
' (msdb.dbo.backupset); each database is a SQLite file at the path that created it.
Imports System.IO
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlClient

    Friend Module Server

        Public Function Katalog(folder As String) As String
            Return Path.Combine(folder, "master.db")
        End Function

        Public Function Otvori(datoteka As String, Optional kreiraj As Boolean = False) As SqliteConnection
            Dim b As New SqliteConnectionStringBuilder With {
                .DataSource = datoteka, .Pooling = False, .ForeignKeys = True,
                .Mode = If(kreiraj, SqliteOpenMode.ReadWriteCreate, SqliteOpenMode.ReadWrite)}
            Dim cn As New SqliteConnection(b.ToString())
            cn.Open()
            Return cn
        End Function

        Public Sub Osiguraj(folder As String)
            If Not Directory.Exists(folder) Then Throw New InvalidOperationException("A network-related error occurred: server '" & folder & "' was not found.")
            If File.Exists(Katalog(folder)) Then Return
            Using cn = Otvori(Katalog(folder), True)
                Izvrsi(cn, "CREATE TABLE IF NOT EXISTS database_files (database_name TEXT COLLATE NOCASE, file_id int, type tinyint, type_desc nvarchar, name nvarchar, physical_name nvarchar);" &
                           "CREATE TABLE IF NOT EXISTS backupset (backup_set_id INTEGER PRIMARY KEY AUTOINCREMENT, database_name nvarchar COLLATE NOCASE, type char, backup_start_date datetime, backup_finish_date datetime, physical_device_name nvarchar);")
            End Using
        End Sub

        Public Function Izvrsi(cn As SqliteConnection, sql As String, ParamArray vrednosti() As Object) As Object
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To vrednosti.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(vrednosti(i), DBNull.Value))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>The data file of a database, or Nothing.</summary>
        Public Function DatotekaBaze(folder As String, baza As String) As String
            Using cn = Otvori(Katalog(folder))
                Dim r = Izvrsi(cn, "SELECT physical_name FROM database_files WHERE database_name = @p0 AND type = 0", baza)
                Return If(r Is Nothing OrElse r Is DBNull.Value, Nothing, CStr(r))
            End Using
        End Function

        Private Sub Upisi(folder As String, baza As String, podaci As String, podaciFajl As String, log As String, logFajl As String)
            Using cn = Otvori(Katalog(folder))
                Izvrsi(cn, "DELETE FROM database_files WHERE database_name = @p0", baza)
                Izvrsi(cn, "INSERT INTO database_files VALUES (@p0, 1, 0, 'ROWS', @p1, @p2), (@p0, 2, 1, 'LOG', @p3, @p4)",
                       baza, podaci, Path.GetFullPath(podaciFajl), log, Path.GetFullPath(logFajl))
            End Using
        End Sub

        ''' <summary>CREATE DATABASE / BACKUP DATABASE / RESTORE DATABASE, or False if the batch is none of them.</summary>
        Public Function Administracija(folder As String, sql As String, parametri As SqlParameterCollection) As Boolean
            Dim l = Znacajni(Rastavi(sql))
            If l.Count < 3 OrElse Not l(1).Je("DATABASE") Then Return False
            Dim vrednost = Function(t As Token) As String
                               If t.Vrsta = Vrsta.Tekst Then Return t.Vrednost
                               If t.Vrsta = Vrsta.Parametar Then Return CStr(parametri(t.Tekst).Value)
                               Return t.Naziv
                           End Function
            Dim baza As String = vrednost(l(2))
            If l(0).Je("CREATE") Then
                ' groups (NAME = …, FILENAME = …): data first, then LOG ON
                Dim grupe As New List(Of String())
                Dim log As Boolean = False
                For i As Integer = 3 To l.Count - 1
                    If l(i).Je("LOG") Then log = True
                    If l(i).Je("(") Then grupe.Add(New String() {If(log, "L", "D"), Nothing, Nothing})
                    If l(i).Je("NAME") AndAlso grupe.Count > 0 Then grupe.Last()(1) = vrednost(l(i + 2))
                    If l(i).Je("FILENAME") AndAlso grupe.Count > 0 Then grupe.Last()(2) = vrednost(l(i + 2))
                Next
                Dim podaci = grupe.Where(Function(g) g(0) = "D" AndAlso g(2) IsNot Nothing).ToList()
                Dim logovi = grupe.Where(Function(g) g(0) = "L" AndAlso g(2) IsNot Nothing).ToList()
                If logovi.Count = 0 AndAlso podaci.Count > 1 Then logovi.Add(podaci(1))
                ' (FOR ATTACH names its two files without LOG ON and without logical names)
                Dim mdf As String = podaci(0)(2)
                Dim ldf As String = logovi(0)(2)
                Dim podaciIme As String = If(podaci(0)(1), baza)
                Dim logIme As String = If(logovi(0)(1), baza & "_log")
                If DatotekaBaze(folder, baza) IsNot Nothing Then Throw New InvalidOperationException("Database '" & baza & "' already exists. Choose a different database name.")
                If l(l.Count - 1).Je("ATTACH") Then
                    If Not File.Exists(mdf) Then Throw New InvalidOperationException("Unable to open the physical file """ & mdf & """.")
                Else
                    If File.Exists(mdf) Then Throw New InvalidOperationException("Cannot create file '" & mdf & "' because it already exists.")
                    Otvori(mdf, True).Dispose()
                End If
                ' The log file is made as an empty file in this stub and never read, unlike SQL
                ' Server, which creates and writes a real transaction log.
                If Not File.Exists(ldf) Then File.WriteAllBytes(ldf, New Byte() {})
                Upisi(folder, baza, podaciIme, mdf, logIme, ldf)
            ElseIf l(0).Je("BACKUP") Then
                Dim disk As Integer = l.FindIndex(Function(t) t.Je("DISK"))
                Dim cilj As String = Path.GetFullPath(vrednost(l(disk + 2)))
                Dim izvor As String = DatotekaBaze(folder, baza)
                If izvor Is Nothing Then Throw New InvalidOperationException("Database '" & baza & "' does not exist.")
                Dim pocetak As DateTime = DateTime.Now
                ' An existing backup file is deleted and replaced in this stub, unlike SQL Server,
                ' whose BACKUP DATABASE by default appends a new backup set to the device unless
                ' WITH INIT or FORMAT is given.
                If File.Exists(cilj) Then File.Delete(cilj)
                Using s = Otvori(izvor), d = Otvori(cilj, True)
                    s.BackupDatabase(d)
                End Using
                Using cn = Otvori(Katalog(folder))
                    Izvrsi(cn, "INSERT INTO backupset (database_name, type, backup_start_date, backup_finish_date, physical_device_name) VALUES (@p0, 'D', @p1, @p2, @p3)",
                           baza, pocetak.ToString(FormatDatuma), DateTime.Now.ToString(FormatDatuma), cilj)
                End Using
            ElseIf l(0).Je("RESTORE") Then
                Dim disk As Integer = l.FindIndex(Function(t) t.Je("DISK"))
                Dim izvor As String = Path.GetFullPath(vrednost(l(disk + 2)))
                If Not File.Exists(izvor) Then Throw New InvalidOperationException("Cannot open backup device '" & izvor & "'.")
                ' the backed-up database's logical and physical files, where this server made the backup
                Dim orig As New List(Of String())
                Using cn = Otvori(Katalog(folder)), cmd = cn.CreateCommand()
                    ' Without MOVE the restore takes its file names from this server's own record
                    ' of the last backup written to that device, unlike SQL Server, which reads
                    ' them from the backup itself; a backup file made by another server folder
                    ' therefore needs WITH MOVE here.
                    cmd.CommandText = "SELECT f.type, f.name, f.physical_name FROM database_files f WHERE f.database_name = (SELECT database_name FROM backupset WHERE physical_device_name = @p0 ORDER BY backup_set_id DESC LIMIT 1) ORDER BY f.type"
                    cmd.Parameters.AddWithValue("@p0", izvor)
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            orig.Add(New String() {r.GetInt32(0).ToString(), r.GetString(1), r.GetString(2)})
                        End While
                    End Using
                End Using
                Dim mdf As String = orig.Where(Function(o) o(0) = "0").Select(Function(o) o(2)).FirstOrDefault()
                Dim ldf As String = orig.Where(Function(o) o(0) = "1").Select(Function(o) o(2)).FirstOrDefault()
                Dim podaciIme As String = orig.Where(Function(o) o(0) = "0").Select(Function(o) o(1)).FirstOrDefault()
                Dim logIme As String = orig.Where(Function(o) o(0) = "1").Select(Function(o) o(1)).FirstOrDefault()
                For i As Integer = 3 To l.Count - 1
                    If l(i).Je("MOVE") Then
                        Dim ime As String = vrednost(l(i + 1))
                        Dim fajl As String = vrednost(l(i + 3))
                        ' by the backup's logical names, else by the file's extension
                        Dim jeLog As Boolean = fajl.EndsWith(".ldf", StringComparison.OrdinalIgnoreCase)
                        If ime.Equals(logIme, StringComparison.OrdinalIgnoreCase) Then jeLog = True
                        If ime.Equals(podaciIme, StringComparison.OrdinalIgnoreCase) Then jeLog = False
                        If jeLog Then
                            ldf = fajl : logIme = ime
                        Else
                            mdf = fajl : podaciIme = ime
                        End If
                    End If
                Next
                If mdf Is Nothing Then Throw New InvalidOperationException("RESTORE DATABASE: the files of the backup are unknown; use WITH MOVE.")
                If ldf Is Nothing Then ldf = Path.ChangeExtension(mdf, ".ldf")
                Dim postoji As String = DatotekaBaze(folder, baza)
                If postoji IsNot Nothing AndAlso Not l.Any(Function(t) t.Je("REPLACE")) Then
                    Throw New InvalidOperationException("Database '" & baza & "' already exists. Use WITH REPLACE to overwrite it.")
                End If
                File.Copy(izvor, mdf, True)
                If Not File.Exists(ldf) Then File.WriteAllBytes(ldf, New Byte() {})
                Upisi(folder, baza, If(podaciIme, baza), mdf, If(logIme, baza & "_log"), ldf)
            Else
                Return False
            End If
            Return True
        End Function

    End Module

End Namespace
