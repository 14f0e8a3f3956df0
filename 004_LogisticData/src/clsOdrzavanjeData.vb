''' <summary>Maintenance: the backups of the database of clsKonekcija.ConnectionString.</summary>
Public Class clsOdrzavanjeData

    ''' <summary>When the last backup of this database finished (Nothing if it has none).</summary>
    Public Function VratiDatumPoslednjiBackup() As Date
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand("SELECT MAX(backup_finish_date) FROM msdb.dbo.backupset WHERE database_name = DB_NAME()", cn)
                Dim Datum As Object = cmd.ExecuteScalar()
                If Datum Is Nothing OrElse Datum Is DBNull.Value Then Return Nothing
                Return CDate(Datum)
            End Using
        End Using
    End Function

End Class
