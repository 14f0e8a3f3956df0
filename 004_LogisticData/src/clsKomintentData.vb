' Reads and writes clients in dbo.Komintent and entries of dbo.CrnaLista, where a black-list entry
' is found by PIB rather than by KomintentID. Single statements go through the Logistic.General
' helpers Napuni, Vrednost and Izvrsi with parameter name/value pairs. The two saves that need
' more than one command open their own SqlConnection from clsKonekcija.ConnectionString, which
' must be set before any call.
Imports Logistic.General

''' <summary>
''' Clients and the black list of clients (keyed by PIB).
''' </summary>
Public Class clsKomintentData

    Public Function UcitajKomintente() As DataTable
        Dim dt As New DataTable("Komintent")
        Napuni(dt, "SELECT KomintentID, PIB, Naziv, Adresa, Mesto FROM dbo.Komintent ORDER BY Naziv")
        Return dt
    End Function

    ''' <summary>
    ''' KomintentID 0 inserts a new client and sets its new KomintentID; any other updates that
    ''' client.
    ''' </summary>
    Public Sub SnimiKomintenta(Komintent As clsKomintent)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As SqlCommand
            ' Any non-zero ID takes the UPDATE path, and an ID with no row there changes nothing
            ' and raises no error.
            If Komintent.KomintentID = 0 Then
                ' SCOPE_IDENTITY() gives the identity made by this INSERT's own scope, so
                ' ExecuteScalar below returns the new KomintentID as a decimal, hence the CInt.
                cmd = New SqlCommand("INSERT INTO dbo.Komintent (PIB, Naziv, Adresa, Mesto) VALUES (@PIB, @Naziv, @Adresa, @Mesto); " &
                                     "SELECT SCOPE_IDENTITY()", cn)
            Else
                cmd = New SqlCommand("UPDATE dbo.Komintent SET PIB = @PIB, Naziv = @Naziv, Adresa = @Adresa, Mesto = @Mesto " &
                                     "WHERE KomintentID = @KomintentID", cn)
                cmd.Parameters.AddWithValue("@KomintentID", Komintent.KomintentID)
            End If
            cmd.Parameters.AddWithValue("@PIB", Komintent.PIB)
            cmd.Parameters.AddWithValue("@Naziv", Komintent.Naziv)
            cmd.Parameters.AddWithValue("@Adresa", Komintent.Adresa)
            cmd.Parameters.AddWithValue("@Mesto", Komintent.Mesto)
            If Komintent.KomintentID = 0 Then
                ' The new ID is written back into the passed object, so saving the same object a
                ' second time updates the row instead of inserting another.
                Komintent.KomintentID = CInt(cmd.ExecuteScalar())
            Else
                cmd.ExecuteNonQuery()
            End If
        End Using
    End Sub

    Public Sub ObrisiKomintenta(KomintentID As Integer)
        Izvrsi("DELETE FROM dbo.Komintent WHERE KomintentID = @KomintentID", "@KomintentID", KomintentID)
    End Sub

    Public Function UcitajCrnuListu() As DSCrnaLista
        Dim ds As New DSCrnaLista
        Napuni(ds.CrnaLista, "SELECT * FROM dbo.CrnaLista ORDER BY Naziv")
        Return ds
    End Function

    ''' <summary>
    ''' Updates the entry of this PIB, or inserts one when there is none.
    ''' </summary>
    Public Sub SnimiKomintentaCrnaLista(PIB As String, Naziv As String, Napomena As String, Status As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' UPDATE runs first and ExecuteNonQuery returns the rows it matched. 0 means the PIB
            ' has no entry, and the same command with its four parameters already set is reused
            ' for the INSERT.
            Dim cmd As New SqlCommand("UPDATE dbo.CrnaLista SET Naziv = @Naziv, Napomena = @Napomena, Status = @Status WHERE PIB = @PIB", cn)
            cmd.Parameters.AddWithValue("@PIB", PIB)
            cmd.Parameters.AddWithValue("@Naziv", Naziv)
            cmd.Parameters.AddWithValue("@Napomena", Napomena)
            cmd.Parameters.AddWithValue("@Status", Status)
            If cmd.ExecuteNonQuery() = 0 Then
                cmd.CommandText = "INSERT INTO dbo.CrnaLista (PIB, Naziv, Napomena, Status) VALUES (@PIB, @Naziv, @Napomena, @Status)"
                cmd.ExecuteNonQuery()
            End If
        End Using
    End Sub

    Public Sub ObrisiKomintentaCrnaLista(PIB As String)
        Izvrsi("DELETE FROM dbo.CrnaLista WHERE PIB = @PIB", "@PIB", PIB)
    End Sub

    ''' <summary>
    ''' The Status of the PIB's entry on the black list; 0 for a PIB not on it.
    ''' </summary>
    Public Function VratiStatusKomintentCrnaLista(PIB As String) As Integer
        ' A missing row and a NULL Status both end as 0, the same as a stored status of 0.
        Dim Status As Object = Vrednost("SELECT Status FROM dbo.CrnaLista WHERE PIB = @PIB", "@PIB", PIB)
        If Status Is Nothing OrElse IsDBNull(Status) Then
            Return 0
        End If
        Return CInt(Status)
    End Function

End Class
