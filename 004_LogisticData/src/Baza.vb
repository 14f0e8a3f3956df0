''' <summary>
''' Pieces the data classes share: a command with its parameters, filling a typed table, one
''' statement or one value on a connection of its own, the Izmena (rowversion) check and the
''' next free document number.
''' </summary>
Friend Module Baza

    ''' <summary>
    ''' A command on cn (in tr, when given) with its parameters given in pairs: name, value.
    ''' </summary>
    Friend Function Komanda(ByVal Upit As String, ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal ParamArray Parametri() As Object) As SqlCommand
        Dim cmd As New SqlCommand(Upit, cn, tr)
        For i As Integer = 0 To Parametri.Length - 2 Step 2
            cmd.Parameters.AddWithValue(CStr(Parametri(i)), Parametri(i + 1))
        Next
        Return cmd
    End Function

    ''' <summary>Fills the table from a SELECT with parameters (name, value pairs).</summary>
    Friend Sub Napuni(ByVal Tabela As DataTable, ByVal Upit As String, ByVal ParamArray Parametri() As Object)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim da As New SqlDataAdapter(Komanda(Upit, cn, Nothing, Parametri))
            da.Fill(Tabela)
        End Using
    End Sub

    ''' <summary>Runs one statement with parameters (name, value pairs).</summary>
    Friend Sub Izvrsi(ByVal Upit As String, ByVal ParamArray Parametri() As Object)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Komanda(Upit, cn, Nothing, Parametri).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first value a SELECT with parameters returns (Nothing or DBNull when none).</summary>
    Friend Function Vrednost(ByVal Upit As String, ByVal ParamArray Parametri() As Object) As Object
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Return Komanda(Upit, cn, Nothing, Parametri).ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' The Izmena of the row the command selects, Nothing when there is none. A given Izmena
    ''' that differs from the stored one is refused.
    ''' </summary>
    Friend Function ProveriIzmenu(ByVal cmd As SqlCommand, ByVal Izmena As Byte()) As Byte()
        Dim Stara As Object = cmd.ExecuteScalar()
        If Stara Is Nothing OrElse IsDBNull(Stara) Then Return Nothing
        If Izmena IsNot Nothing AndAlso Not CType(Stara, Byte()).SequenceEqual(Izmena) Then
            Throw New DBConcurrencyException("Dokument je u međuvremenu izmenjen! Učitajte ga ponovo.")
        End If
        Return CType(Stara, Byte())
    End Function

    ''' <summary>
    ''' The Izmena of the document numbered Broj in the table, Nothing when there is none; a given
    ''' Izmena that differs from the stored one is refused.
    ''' </summary>
    Friend Function IzmenaDokumenta(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String, ByVal Broj As String, Optional ByVal Izmena As Byte() = Nothing) As Byte()
        Return ProveriIzmenu(Komanda("SELECT Izmena FROM dbo." & Tabela & " WHERE BrojDokumenta = @BrojDokumenta", cn, tr, "@BrojDokumenta", Broj), Izmena)
    End Function

    ''' <summary>
    ''' The next number: one past the highest numeric BrojDokumenta in the table.
    ''' </summary>
    Friend Function NoviBrojDokumenta(ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal Tabela As String) As String
        Dim tbl As New DataTable
        Dim da As New SqlDataAdapter(New SqlCommand("SELECT BrojDokumenta FROM dbo." & Tabela, cn, tr))
        da.Fill(tbl)
        Dim Najveci As Integer = 0
        For Each Red As DataRow In tbl.Rows
            Dim Broj As Integer
            If Integer.TryParse(CStr(Red("BrojDokumenta")), Broj) AndAlso Broj > Najveci Then Najveci = Broj
        Next
        Return (Najveci + 1).ToString()
    End Function

    ''' <summary>
    ''' The number of the document in the table made for the declaration (held in
    ''' BrojOriginalDokumenta), or "" when it has none.
    ''' </summary>
    Friend Function BrojZaDeklaraciju(ByVal Tabela As String, ByVal BrojDeklaracije As String) As String
        Dim Broj As Object = Vrednost("SELECT TOP 1 BrojDokumenta FROM dbo." & Tabela & " WHERE BrojOriginalDokumenta = @BrojDeklaracije", "@BrojDeklaracije", BrojDeklaracije)
        If Broj Is Nothing OrElse IsDBNull(Broj) Then Return ""
        Return CStr(Broj)
    End Function

End Module
