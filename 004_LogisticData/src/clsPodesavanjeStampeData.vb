' Keeps the print layouts of each form in PodesavanjeStampa and the positioned fields of each
' layout in RubrikeStampa. Layout rows are loaded for every form or for one ObrazacID through a
' shared loader, and fields are loaded per layout. Every write made of several statements runs in
' its own transaction. The fields of a layout are never edited in place: a save deletes all of
' them and inserts the rows of the given DataSet again under the layout's PodesavanjeID.
Imports Logistic.General

''' <summary>
''' Print layouts of the forms (PodesavanjeStampa) and the fields of each layout (RubrikeStampa).
''' A form has at most one default layout (Podrazumevano = 1).
''' </summary>
Public Class clsPodesavanjeStampeData

    ''' <summary>
    ''' One column list serves both the SELECT of fields and the INSERT in UpisiRubrike, so its
    ''' order must match the VALUES list there; a column added here also needs a parameter there.
    ''' </summary>
    Private Const KoloneRubrika As String = "PodesavanjeID, Oznaka, Polja, PozicijaX, PozicijaY, Sirina, Visina, NazivFonta, VelicinaFonta, StilFonta, Uravnanje, ZnakSpajanje, indeks"

    ''' <summary>All layouts of all forms.</summary>
    Public Function UcitajPodesavanjeZaStampu() As DSPodesavanjeStampa
        ' Passing Nothing makes the shared loader add no @ObrazacID parameter, which this query
        ' does not use.
        Return UcitajPodesavanja("SELECT PodesavanjeID, ObrazacID, Naziv, Stampac, Korisnik, Podrazumevano FROM dbo.PodesavanjeStampa ORDER BY ObrazacID, Naziv", Nothing)
    End Function

    Public Function UcitajPodesavanjaStampe(ObrazacID As Integer) As DSPodesavanjeStampa
        Return UcitajPodesavanja("SELECT PodesavanjeID, ObrazacID, Naziv, Stampac, Korisnik, Podrazumevano FROM dbo.PodesavanjeStampa WHERE ObrazacID = @ObrazacID ORDER BY Naziv", ObrazacID)
    End Function

    ''' <summary>Stores the printer and user of the layout and replaces its fields with those of DSStampa.</summary>
    Public Sub SnimiPodesavanjaStampe(DSStampa As DSRubrikeStampa, PodesavanjeID As Integer, Stampac As String, Korisnik As String)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Only the printer and the user change here; the layout's name, form and default
                ' mark are left as they are.
                Dim cmd As New SqlCommand("UPDATE dbo.PodesavanjeStampa SET Stampac = @Stampac, Korisnik = @Korisnik WHERE PodesavanjeID = @PodesavanjeID", cn, tr)
                cmd.Parameters.AddWithValue("@Stampac", Stampac)
                cmd.Parameters.AddWithValue("@Korisnik", Korisnik)
                cmd.Parameters.AddWithValue("@PodesavanjeID", PodesavanjeID)
                cmd.ExecuteNonQuery()
                ' Deleting before inserting makes the stored fields exactly the DataSet's rows: a
                ' field removed from the DataSet disappears, and a field still in it is written
                ' once, not twice.
                ObrisiRubrike(PodesavanjeID, cn, tr)
                UpisiRubrike(DSStampa, PodesavanjeID, cn, tr)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>Adds a layout for the form with the fields of DSStampa.</summary>
    Public Sub DodajNovoPodesavanjeStampe(ObrazacID As Integer, Naziv As String, Stampac As String, Korisnik As String, DSStampa As DSRubrikeStampa)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' A new layout always starts as not default (Podrazumevano 0). SCOPE_IDENTITY
                ' returns the key just generated in this scope as a numeric value, which CInt
                ' turns into the Integer id used for the fields.
                Dim cmd As New SqlCommand("INSERT INTO dbo.PodesavanjeStampa (ObrazacID, Naziv, Stampac, Korisnik, Podrazumevano) VALUES (@ObrazacID, @Naziv, @Stampac, @Korisnik, 0); SELECT SCOPE_IDENTITY()", cn, tr)
                cmd.Parameters.AddWithValue("@ObrazacID", ObrazacID)
                cmd.Parameters.AddWithValue("@Naziv", Naziv)
                cmd.Parameters.AddWithValue("@Stampac", Stampac)
                cmd.Parameters.AddWithValue("@Korisnik", Korisnik)
                Dim PodesavanjeID As Integer = CInt(cmd.ExecuteScalar())
                UpisiRubrike(DSStampa, PodesavanjeID, cn, tr)
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>Makes the layout the form's default; the form's other layouts stop being default.</summary>
    Public Sub PodesiDefaultPodesavanjeID(ObrazacID As Integer, PodesavanjeID As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' Clearing the whole form first and then setting one row keeps at most one default
                ' per form. Because both updates share one transaction, a failure between them
                ' leaves the old default in place.
                Dim cmd As New SqlCommand("UPDATE dbo.PodesavanjeStampa SET Podrazumevano = 0 WHERE ObrazacID = @ObrazacID", cn, tr)
                cmd.Parameters.AddWithValue("@ObrazacID", ObrazacID)
                cmd.ExecuteNonQuery()
                cmd = New SqlCommand("UPDATE dbo.PodesavanjeStampa SET Podrazumevano = 1 WHERE PodesavanjeID = @PodesavanjeID", cn, tr)
                cmd.Parameters.AddWithValue("@PodesavanjeID", PodesavanjeID)
                cmd.ExecuteNonQuery()
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>Deletes the layout with its fields.</summary>
    Public Sub ObrisiPodesavanje(PodesavanjeID As Integer)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' The fields are deleted first, so no RubrikeStampa row is left pointing at a
                ' removed layout.
                ObrisiRubrike(PodesavanjeID, cn, tr)
                Dim cmd As New SqlCommand("DELETE FROM dbo.PodesavanjeStampa WHERE PodesavanjeID = @PodesavanjeID", cn, tr)
                cmd.Parameters.AddWithValue("@PodesavanjeID", PodesavanjeID)
                cmd.ExecuteNonQuery()
                tr.Commit()
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>The form's default layout; 0 when it has none.</summary>
    Public Function UcitajDefaultPodesavanjeID(ObrazacID As Integer) As Integer
        ' TOP 1 yields a single id even if more than one row is marked default.
        Dim Rezultat As Object = Vrednost("SELECT TOP 1 PodesavanjeID FROM dbo.PodesavanjeStampa WHERE ObrazacID = @ObrazacID AND Podrazumevano = 1", "@ObrazacID", ObrazacID)
        ' When the form has no default layout, the method returns 0 instead of Nothing, since its
        ' return type is Integer.
        If Rezultat Is Nothing OrElse IsDBNull(Rezultat) Then Return 0
        Return CInt(Rezultat)
    End Function

    Public Function UcitajRubrikeStampa(PodesavanjeID As Integer) As DSRubrikeStampa
        Dim ds As New DSRubrikeStampa
        ' Fields come sorted by Oznaka.
        Napuni(ds.RubrikeStampa, "SELECT " + KoloneRubrika + " FROM dbo.RubrikeStampa WHERE PodesavanjeID = @PodesavanjeID ORDER BY Oznaka", _
               "@PodesavanjeID", PodesavanjeID)
        Return ds
    End Function

    Private Function UcitajPodesavanja(Upit As String, ObrazacID As Object) As DSPodesavanjeStampa
        Dim ds As New DSPodesavanjeStampa
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(Upit, cn)
            ' ObrazacID is typed as Object so that Nothing can mean no filter; an Integer arrives
            ' boxed and becomes the parameter's value.
            If ObrazacID IsNot Nothing Then cmd.Parameters.AddWithValue("@ObrazacID", ObrazacID)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds.PodesavanjeStampa)
        End Using
        Return ds
    End Function

    Private Sub ObrisiRubrike(PodesavanjeID As Integer, cn As SqlConnection, tr As SqlTransaction)
        Dim cmd As New SqlCommand("DELETE FROM dbo.RubrikeStampa WHERE PodesavanjeID = @PodesavanjeID", cn, tr)
        cmd.Parameters.AddWithValue("@PodesavanjeID", PodesavanjeID)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>Inserts the fields of DSStampa (deleted rows left out) under the given layout.</summary>
    Private Sub UpisiRubrike(DSStampa As DSRubrikeStampa, PodesavanjeID As Integer, cn As SqlConnection, tr As SqlTransaction)
        For Each row As DSRubrikeStampa.RubrikeStampaRow In DSStampa.RubrikeStampa
            ' A deleted row's values cannot be read, and the old fields were already removed, so
            ' skipping the row is enough to drop that field.
            If row.RowState = DataRowState.Deleted Then Continue For
            Dim cmd As New SqlCommand("INSERT INTO dbo.RubrikeStampa (" + KoloneRubrika + ") VALUES (@PodesavanjeID, @Oznaka, @Polja, @PozicijaX, @PozicijaY, @Sirina, @Visina, @NazivFonta, @VelicinaFonta, @StilFonta, @Uravnanje, @ZnakSpajanje, @indeks)", cn, tr)
            ' PodesavanjeID comes from the argument, not from the row. Rows loaded for one layout
            ' can therefore be written under another, such as the new id in
            ' DodajNovoPodesavanjeStampe.
            cmd.Parameters.AddWithValue("@PodesavanjeID", PodesavanjeID)
            ' These names must be column names of RubrikeStampa and match the @ names in the
            ' VALUES list. Each field row binds 13 parameters: 12 from the row plus the layout id.
            For Each Kolona As String In New String() {"Oznaka", "Polja", "PozicijaX", "PozicijaY", "Sirina", "Visina", "NazivFonta", "VelicinaFonta", "StilFonta", "Uravnanje", "ZnakSpajanje", "indeks"}
                cmd.Parameters.AddWithValue("@" + Kolona, row(Kolona))
            Next
            cmd.ExecuteNonQuery()
        Next
    End Sub

End Class
