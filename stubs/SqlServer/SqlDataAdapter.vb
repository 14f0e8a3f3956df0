' Stand-in for SQL Server and its client: fills DataTables and DataSets from a SqlCommand. Into a typed table the
' values go as its columns' types; columns the table lacks are added with the types SqlDataReader gives.
Imports System.Data.Common

Namespace System.Data.SqlClient

    Public Class SqlDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As SqlCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As SqlCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

    End Class

End Namespace
