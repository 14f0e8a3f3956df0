' Stand-in for SQL Server and its client: a T-SQL command, translated to SQLite and run on the database's file.
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlClient

    Public Class SqlCommand
        Inherits DbCommand

        Private _tekst As String = ""
        Private _veza As SqlConnection
        Private _transakcija As SqlTransaction
        Private ReadOnly _parametri As New SqlParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As SqlConnection)
            _tekst = cmdText : _veza = connection
        End Sub

        Public Sub New(cmdText As String, connection As SqlConnection, transaction As SqlTransaction)
            _tekst = cmdText : _veza = connection : _transakcija = transaction
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _tekst
            End Get
            Set(value As String)
                _tekst = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As SqlConnection
            Get
                Return _veza
            End Get
            Set(value As SqlConnection)
                _veza = value
            End Set
        End Property

        Public Shadows Property Transaction As SqlTransaction
            Get
                Return _transakcija
            End Get
            Set(value As SqlTransaction)
                _transakcija = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlParameterCollection
            Get
                Return _parametri
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _veza
            End Get
            Set(value As DbConnection)
                _veza = CType(value, SqlConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transakcija
            End Get
            Set(value As DbTransaction)
                _transakcija = CType(value, SqlTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parametri
            End Get
        End Property

        ''' <summary>
        ''' Does nothing here, unlike SqlClient, which asks the server to stop the running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here, unlike SqlClient, which prepares the statement on the server.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As SqlParameter
            Return New SqlParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        ''' <summary>
        ''' Runs the batch: CREATE FUNCTION and the server's DATABASE statements here, everything else translated
        ''' on SQLite. Nothing when the batch was handled here.
        ''' </summary>
        Private Function Pokreni(behavior As CommandBehavior) As SqliteDataReader
            If _veza Is Nothing OrElse _veza.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            If _veza.Transakcija IsNot Nothing AndAlso _transakcija Is Nothing Then
                Throw New InvalidOperationException("ExecuteReader requires the command to have a transaction when the connection assigned to the command is in a pending local transaction.")
            End If
            ' Only plain text runs here, while SqlClient also runs CommandType.StoredProcedure.
            If CommandType <> CommandType.Text Then Throw New NotSupportedException("The stand-in runs only CommandType.Text.")
            Dim l = TSql.Znacajni(TSql.Rastavi(_tekst))
            If l.Count >= 2 AndAlso l(0).Je("CREATE") AndAlso l(1).Je("FUNCTION") Then
                _veza.DodajFunkciju(_tekst)
                Return Nothing
            End If
            If Server.Administracija(_veza.Folder, _tekst, _parametri) Then Return Nothing
            Dim sqlite As String = TSql.Prevedi(_tekst, _veza.Database, If(_veza.JeMaster, Nothing, _veza.Funkcije()),
                                                _parametri.Lista().Select(Function(p) p.ParameterName))
            _veza.PripremiPoglede(sqlite)
            Dim cmd = _veza.Inner.CreateCommand()
            cmd.CommandText = sqlite
            cmd.CommandTimeout = CommandTimeout
            If _transakcija IsNot Nothing Then cmd.Transaction = _transakcija.Inner
            For Each p In _parametri.Lista()
                Dim ime As String = If(p.ParameterName.StartsWith("@"), p.ParameterName, "@" & p.ParameterName)
                cmd.Parameters.AddWithValue(ime, p.ZaSqlite())
            Next
            Try
                ' The behavior is not passed to SQLite, so SingleRow, SchemaOnly and the like
                ' change nothing here, unlike in SqlClient. Only CloseConnection takes effect,
                ' when SqlDataReader closes.
                Return cmd.ExecuteReader()
            Catch
                cmd.Dispose()
                Throw
            End Try
        End Function

        Public Shadows Function ExecuteReader() As SqlDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As SqlDataReader
            Return New SqlDataReader(Pokreni(behavior), Me, behavior)
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>Rows affected.</summary>
        Public Overrides Function ExecuteNonQuery() As Integer
            Using r = ExecuteReader()
                While r.NextResult() : End While
                Return r.RecordsAffected
            End Using
        End Function

        ''' <summary>The first column of the first row.</summary>
        Public Overrides Function ExecuteScalar() As Object
            Using r = ExecuteReader()
                If r.FieldCount = 0 OrElse Not r.Read() Then Return Nothing
                Return r.GetValue(0)
            End Using
        End Function

    End Class

End Namespace
