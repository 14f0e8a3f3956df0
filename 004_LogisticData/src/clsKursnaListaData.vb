''' <summary>
''' Exchange rates: one list a day, one rate a currency, with the version of the list it came in.
''' The rows of a list handed in carry the columns Valuta and Kurs, and Datum.
''' </summary>
Public Class clsKursnaListaData

    Public Function UcitajKursnuListu(Datum As Date) As DataTable
        Dim dt As New DataTable("KursnaLista")
        Napuni(dt, "SELECT Datum, Valuta, Kurs, Verzija FROM dbo.KursnaLista WHERE Datum = @Datum ORDER BY Valuta", "@Datum", Datum.Date)
        Return dt
    End Function

    ''' <summary>
    ''' Saves each rate under its day, replacing the rate of that currency on that day.
    ''' </summary>
    Public Sub SnimiKursnuListu(KursnaLista As DataTable, Verzija As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                For Each Red As DataRow In KursnaLista.Rows
                    Dim cmd As New SqlCommand("DELETE FROM dbo.KursnaLista WHERE Datum = @Datum AND Valuta = @Valuta", cn, tr)
                    cmd.Parameters.AddWithValue("@Datum", CDate(Red("Datum")).Date)
                    cmd.Parameters.AddWithValue("@Valuta", CStr(Red("Valuta")))
                    cmd.ExecuteNonQuery()
                    cmd = New SqlCommand("INSERT INTO dbo.KursnaLista (Datum, Valuta, Kurs, Verzija) VALUES (@Datum, @Valuta, @Kurs, @Verzija)", cn, tr)
                    cmd.Parameters.AddWithValue("@Datum", CDate(Red("Datum")).Date)
                    cmd.Parameters.AddWithValue("@Valuta", CStr(Red("Valuta")))
                    cmd.Parameters.AddWithValue("@Kurs", CDec(Red("Kurs")))
                    cmd.Parameters.AddWithValue("@Verzija", Verzija)
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>The latest rate of the currency; 0 when there is none.</summary>
    Public Function UcitajKursZaValutu(Valuta As String) As Decimal
        Return UKurs(Vrednost("SELECT TOP 1 Kurs FROM dbo.KursnaLista WHERE Valuta = @Valuta ORDER BY Datum DESC", "@Valuta", Valuta))
    End Function

    ''' <summary>The rate of the currency valid on the day: that of the latest list up to it; 0 when there is none.</summary>
    Public Function UcitajKursZaValutuNaDan(Valuta As String, Datum As Date) As Decimal
        Return UKurs(Vrednost("SELECT TOP 1 Kurs FROM dbo.KursnaLista WHERE Valuta = @Valuta AND Datum <= @Datum ORDER BY Datum DESC", _
                              "@Valuta", Valuta, "@Datum", Datum.Date))
    End Function

    Private Function UKurs(Vrednost As Object) As Decimal
        If Vrednost Is Nothing OrElse IsDBNull(Vrednost) Then
            Return 0
        End If
        Return CDec(Vrednost)
    End Function

    Public Function DajMaxVerzijuKursnaLista() As Integer
        Return CInt(Vrednost("SELECT ISNULL(MAX(Verzija), 0) FROM dbo.KursnaLista"))
    End Function

    ''' <summary>The day of the latest list; Date's default value when there is none.</summary>
    Public Function DajMaxDatumKursnaLista() As Date
        Dim Datum As Object = Vrednost("SELECT MAX(Datum) FROM dbo.KursnaLista")
        If Datum Is Nothing OrElse IsDBNull(Datum) Then
            Return Nothing
        End If
        Return CDate(Datum)
    End Function

End Class
