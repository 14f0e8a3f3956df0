Imports Logistic.General

''' <summary>
''' Contracts with clients, as the ERP sends them.
''' </summary>
Public Class clsUgovoriData

    Public Function UcitajUgovore() As DataTable
        Dim dt As New DataTable("Ugovor")
        Napuni(dt, "SELECT * FROM dbo.Ugovor ORDER BY BrojUgovora, RBAneks")
        Return dt
    End Function

    ''' <summary>
    ''' The contract with its org units, kinds of service, prices and agreed interest.
    ''' </summary>
    Public Function DajUgovor(UgovorID As Integer) As DSUgovor
        Dim ds As New DSUgovor
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            For Each Tabela As String In New String() {"Ugovor", "Ugovor_OrgJed", "Ugovor_VrstaUsluge", "UgovorCene", "UgovorenaKamata"}
                Dim cmd As New SqlCommand("SELECT * FROM dbo.[" & Tabela & "] WHERE UgovorID = @UgovorID", cn)
                cmd.Parameters.AddWithValue("@UgovorID", UgovorID)
                Dim da As New SqlDataAdapter(cmd)
                da.Fill(ds, Tabela)
            Next
        End Using
        Return ds
    End Function

End Class
