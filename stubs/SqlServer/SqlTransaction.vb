' Stand-in for SQL Server and its client: a local transaction on the connection's SQLite database.
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlClient

    ''' <summary>
    ''' Wraps a SQLite transaction; Commit, Rollback or disposal ends it, unsets it as the
    ''' connection's Transakcija and drops the connection, so a later Commit or Rollback throws.
    ''' </summary>
    Public Class SqlTransaction
        Inherits DbTransaction

        Private _veza As SqlConnection
        Private ReadOnly _nivo As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(veza As SqlConnection, inner As SqliteTransaction, nivo As IsolationLevel)
            _veza = veza : Me.Inner = inner : _nivo = nivo
        End Sub

        Public Shadows ReadOnly Property Connection As SqlConnection
            Get
                Return _veza
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _veza
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _nivo
            End Get
        End Property

        Public Overrides Sub Commit()
            If Inner Is Nothing Then Throw New InvalidOperationException("This SqlTransaction has completed; it is no longer usable.")
            Inner.Commit()
            Zavrsi()
        End Sub

        Public Overrides Sub Rollback()
            If Inner Is Nothing Then Throw New InvalidOperationException("This SqlTransaction has completed; it is no longer usable.")
            Inner.Rollback()
            Zavrsi()
        End Sub

        Private Sub Zavrsi()
            Inner.Dispose()
            Inner = Nothing
            If _veza IsNot Nothing AndAlso _veza.Transakcija Is Me Then _veza.Transakcija = Nothing
            _veza = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            ' an open transaction rolls back when it is disposed
            If disposing AndAlso Inner IsNot Nothing Then Zavrsi()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
