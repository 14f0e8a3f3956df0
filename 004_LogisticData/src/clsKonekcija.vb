''' <summary>
''' The one connection-string setting of the data layer. The program sets it at its start:
''' "Data Source=server;Initial Catalog=database". Database administration connects to master
''' on the same Data Source.
''' </summary>
Public Class clsKonekcija

    Public Shared Property ConnectionString As String

    ''' <summary>The same server, database master.</summary>
    Public Shared Function MasterConnectionString() As String
        Dim b As New System.Data.Common.DbConnectionStringBuilder()
        b.ConnectionString = ConnectionString
        b("Initial Catalog") = "master"
        Return b.ConnectionString
    End Function

End Class
