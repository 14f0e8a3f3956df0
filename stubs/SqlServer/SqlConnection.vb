' Stand-in for SQL Server and its client: a connection to a database of the folder that plays the server.
' "Data Source=<folder>;Initial Catalog=<database>"; Initial Catalog master (or none) administers the server.
Imports System.Data.Common
Imports System.IO
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlClient

    Public Class SqlConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _folder As String = ""
        Private _baza As String = "master"
        Private _stanje As ConnectionState = ConnectionState.Closed
        Friend Inner As SqliteConnection
        Friend Transakcija As SqlTransaction
        Private _funkcije As Dictionary(Of String, Funkcija)
        Private _pogled As Boolean

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
                Dim b As New DbConnectionStringBuilder With {.ConnectionString = _connectionString}
                ' Only the Data Source and Initial Catalog keys are read. SqlClient's synonyms,
                ' such as Server and Database, and all its other keywords have no effect here.
                _folder = If(b.ContainsKey("Data Source"), CStr(b("Data Source")), "")
                _baza = "master"
                If b.ContainsKey("Initial Catalog") AndAlso CStr(b("Initial Catalog")) <> "" Then _baza = CStr(b("Initial Catalog"))
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return _baza
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _folder
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return TSql.Verzija
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _stanje
            End Get
        End Property

        Friend ReadOnly Property Folder As String
            Get
                Return Path.GetFullPath(_folder)
            End Get
        End Property

        Friend ReadOnly Property JeMaster As Boolean
            Get
                Return _baza.Equals("master", StringComparison.OrdinalIgnoreCase)
            End Get
        End Property

        Public Overrides Sub Open()
            If _stanje = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Server.Osiguraj(Folder)
            If JeMaster Then
                Inner = Server.Otvori(":memory:", True)
            Else
                Dim datoteka As String = Server.DatotekaBaze(Folder, _baza)
                If datoteka Is Nothing OrElse Not File.Exists(datoteka) Then
                    ' SqlClient reports a database that cannot be opened with a SqlException, not
                    ' with an InvalidOperationException as here.
                    Throw New InvalidOperationException("Cannot open database """ & _baza & """ requested by the login. The login failed.")
                End If
                Inner = Server.Otvori(datoteka)
            End If
            Server.Izvrsi(Inner, "ATTACH DATABASE @p0 AS msdb", Server.Katalog(Folder))
            _funkcije = Nothing
            _pogled = False
            _stanje = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If Transakcija IsNot Nothing Then Transakcija.Dispose()
            Transakcija = Nothing
            If Inner IsNot Nothing Then Inner.Dispose()
            Inner = Nothing
            _stanje = ConnectionState.Closed
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            ' On a closed connection this only records the name, where SqlClient throws
            ' InvalidOperationException. On an open one it closes and reopens, so a pending
            ' transaction is disposed.
            Dim otvorena As Boolean = _stanje = ConnectionState.Open
            Close()
            _baza = databaseName
            If otvorena Then Open()
        End Sub

        Public Shadows Function BeginTransaction() As SqlTransaction
            Return BeginTransaction(IsolationLevel.Unspecified)
        End Function

        Public Shadows Function BeginTransaction(iso As IsolationLevel) As SqlTransaction
            Return CType(BeginDbTransaction(iso), SqlTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If _stanje <> ConnectionState.Open Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection.")
            ' The isolation level is not passed to SQLite's BeginTransaction, so it has no effect
            ' here, unlike SqlClient, which sets it on the server.
            Transakcija = New SqlTransaction(Me, Inner.BeginTransaction(), isolationLevel)
            Return Transakcija
        End Function

        Public Shadows Function CreateCommand() As SqlCommand
            Return New SqlCommand With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The inline functions (CREATE FUNCTION) of this database, kept in its table sys_functions.</summary>
        Friend Function Funkcije() As Dictionary(Of String, Funkcija)
            If _funkcije Is Nothing Then
                _funkcije = New Dictionary(Of String, Funkcija)(StringComparer.OrdinalIgnoreCase)
                Using cmd = Inner.CreateCommand()
                    cmd.CommandText = "SELECT sql FROM main.sys_functions"
                    If Transakcija IsNot Nothing Then cmd.Transaction = Transakcija.Inner
                    Try
                        Using r = cmd.ExecuteReader()
                            While r.Read()
                                Dim f = Funkcija.Iz(r.GetString(0))
                                _funkcije(f.Ime) = f
                            End While
                        End Using
                    Catch ex As SqliteException
                        ' no function yet
                    End Try
                End Using
            End If
            Return _funkcije
        End Function

        Friend Sub DodajFunkciju(sql As String)
            Dim f = Funkcija.Iz(sql)
            Using cmd = Inner.CreateCommand()
                If Transakcija IsNot Nothing Then cmd.Transaction = Transakcija.Inner
                cmd.CommandText = "CREATE TABLE IF NOT EXISTS main.sys_functions (name TEXT PRIMARY KEY COLLATE NOCASE, sql TEXT); INSERT OR REPLACE INTO main.sys_functions VALUES (@n, @s)"
                cmd.Parameters.AddWithValue("@n", f.Ime)
                cmd.Parameters.AddWithValue("@s", sql)
                cmd.ExecuteNonQuery()
            End Using
            _funkcije = Nothing
        End Sub

        ''' <summary>sys.database_files: a temporary view on the server's catalog for this database.</summary>
        Friend Sub PripremiPoglede(sqlite As String)
            If _pogled OrElse Not sqlite.Contains("temp.database_files") Then Return
            Using cmd = Inner.CreateCommand()
                If Transakcija IsNot Nothing Then cmd.Transaction = Transakcija.Inner
                cmd.CommandText = "CREATE TEMP VIEW database_files AS SELECT file_id, type, type_desc, name, physical_name FROM msdb.database_files WHERE database_name = '" & _baza.Replace("'", "''") & "'"
                cmd.ExecuteNonQuery()
            End Using
            _pogled = True
        End Sub

    End Class

End Namespace
