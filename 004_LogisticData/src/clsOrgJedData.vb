Imports Logistic.General

''' <summary>
''' Organisational units. IsCurrent marks the local unit, the one this installation works for.
''' </summary>
Public Class clsOrgJedData

    Public Function UcitajOrgJedinice() As DSOrgJed
        Dim ds As New DSOrgJed
        Napuni(ds.OrgJed, "SELECT * FROM dbo.OrgJed ORDER BY OrgJedID")
        Return ds
    End Function

    ''' <summary>
    ''' Updates the unit with this OrgJedID, or inserts a new one when there is none. The local mark stays as it is stored
    ''' (a new unit comes in not local); only SnimiDefaultOrgJed moves it.
    ''' </summary>
    Public Sub SnimiOrgJed(objOrgJed As clsOrgJed)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            SnimiOrgJed(objOrgJed, False, cn, Nothing)
        End Using
    End Sub

    ''' <summary>
    ''' Saves the unit as the local one; every other unit stops being the local one.
    ''' </summary>
    Public Sub SnimiDefaultOrgJed(objOrgJed As clsOrgJed)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                SnimiDefaultOrgJed(objOrgJed, cn, tr)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    Friend Sub SnimiDefaultOrgJed(objOrgJed As clsOrgJed, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("UPDATE dbo.OrgJed SET IsCurrent = 0 WHERE OrgJedID <> @OrgJedID", cn, tr)
        cmd.Parameters.AddWithValue("@OrgJedID", objOrgJed.OrgJedID)
        cmd.ExecuteNonQuery()
        SnimiOrgJed(objOrgJed, True, cn, tr)
    End Sub

    Private Sub SnimiOrgJed(objOrgJed As clsOrgJed, IsCurrent As Boolean, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.OrgJed WHERE OrgJedID = @OrgJedID", cn, tr)
        cmd.Parameters.AddWithValue("@OrgJedID", objOrgJed.OrgJedID)
        If CInt(cmd.ExecuteScalar()) = 0 Then
            cmd = New SqlCommand("INSERT INTO dbo.OrgJed (OrgJedID, Naziv, Mesto, OJNAPID, IsCurrent) " &
                                 "VALUES (@OrgJedID, @Naziv, @Mesto, @OJNAPID, @IsCurrent)", cn, tr)
        Else
            cmd = New SqlCommand("UPDATE dbo.OrgJed SET Naziv = @Naziv, Mesto = @Mesto, OJNAPID = @OJNAPID" & If(IsCurrent, ", IsCurrent = @IsCurrent ", " ") &
                                 "WHERE OrgJedID = @OrgJedID", cn, tr)
        End If
        cmd.Parameters.AddWithValue("@OrgJedID", objOrgJed.OrgJedID)
        cmd.Parameters.AddWithValue("@Naziv", objOrgJed.Naziv)
        cmd.Parameters.AddWithValue("@Mesto", objOrgJed.Mesto)
        cmd.Parameters.AddWithValue("@OJNAPID", objOrgJed.OJNAPID)
        cmd.Parameters.AddWithValue("@IsCurrent", IsCurrent)
        cmd.ExecuteNonQuery()
    End Sub

    Public Function UcitajDefaultOrgJedinicu() As DSOrgJed
        Dim ds As New DSOrgJed
        Napuni(ds.OrgJed, "SELECT * FROM dbo.OrgJed WHERE IsCurrent = 1")
        Return ds
    End Function

End Class
