' Reads and writes the company settings row, and saves a new installation's settings together with
' its local org unit and first user. It also reads the update log and the server's version string,
' and looks up, stamps and deletes client registrations in RBKlijent, whose Izmena column comes
' back as a byte array. The public save of settings opens its own connection and passes no
' transaction. SnimiInicijalnaPodesavanja runs the same private save inside one transaction that
' it shares with clsOrgJedData and clsKorisnikData, so both paths write the settings with the same
' statements.
Imports Logistic.General

''' <summary>
''' Company-wide settings (one row), the initial settings of a new installation, the update log,
''' the server's version and the registrations of client machines.
''' </summary>
Public Class clsPodesavanjeData

    Public Function UcitajOsnovnaPodesavanja() As DSOsnovnaPodesavanja
        Dim ds As New DSOsnovnaPodesavanja
        Napuni(ds.OsnovnaPodesavanja, "SELECT * FROM dbo.OsnovnaPodesavanja")
        Return ds
    End Function

    Public Sub SnimiOsnovnaPodesavanja(objOsnovnaPodesavanja As clsOsnovnaPodesavanja)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' Passing Nothing as the transaction leaves the count and the write as separate
            ' statements, each committed on its own.
            SnimiOsnovnaPodesavanja(objOsnovnaPodesavanja, cn, Nothing)
        End Using
    End Sub

    ''' <summary>
    ''' Updates the settings row, or inserts it when the table is empty.
    ''' </summary>
    Private Sub SnimiOsnovnaPodesavanja(objOP As clsOsnovnaPodesavanja, cn As SqlConnection, tr As SqlTransaction)
        ' The row count picks the statement: 0 gives the INSERT that creates the first row, and
        ' any other count gives the UPDATE.
        Dim cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.OsnovnaPodesavanja", cn, tr)
        If CInt(cmd.ExecuteScalar()) = 0 Then
            cmd = New SqlCommand("INSERT INTO dbo.OsnovnaPodesavanja (NazivPreduzeca, AdresaPreduzeca, KontaktOsoba, KontaktBroj, PIBPreduzeca, " &
                                 "AdresaEPD, EPDCertURL, EPDLogOUT, EPDTimeOUT, ERPUkljuceno, URLERP, Lozinka, Otvaranje, SnimanjeInterval, " &
                                 "PregledInterval, RokSazeta, BackupInterval, FormatPozicije, StampajPoziciju, PotpisujKorisnika, PutanjaBackup, " &
                                 "Rubrika3, SamoKorisnikPregled, SamoKorisnikEPD, CDExchangeURL, EPDTip, NAPServiceURL) " &
                                 "VALUES (@NazivPreduzeca, @AdresaPreduzeca, @KontaktOsoba, @KontaktBroj, @PIBPreduzeca, " &
                                 "@AdresaEPD, @EPDCertURL, @EPDLogOUT, @EPDTimeOUT, @ERPUkljuceno, @URLERP, @Lozinka, @Otvaranje, @SnimanjeInterval, " &
                                 "@PregledInterval, @RokSazeta, @BackupInterval, @FormatPozicije, @StampajPoziciju, @PotpisujKorisnika, @PutanjaBackup, " &
                                 "@Rubrika3, @SamoKorisnikPregled, @SamoKorisnikEPD, @CDExchangeURL, @EPDTip, @NAPServiceURL)", cn, tr)
        Else
            ' The UPDATE has no WHERE clause, so every row of the table gets these values; with
            ' the single row that the INSERT creates, that row is the settings.
            cmd = New SqlCommand("UPDATE dbo.OsnovnaPodesavanja SET NazivPreduzeca = @NazivPreduzeca, AdresaPreduzeca = @AdresaPreduzeca, " &
                                 "KontaktOsoba = @KontaktOsoba, KontaktBroj = @KontaktBroj, PIBPreduzeca = @PIBPreduzeca, AdresaEPD = @AdresaEPD, " &
                                 "EPDCertURL = @EPDCertURL, EPDLogOUT = @EPDLogOUT, EPDTimeOUT = @EPDTimeOUT, ERPUkljuceno = @ERPUkljuceno, " &
                                 "URLERP = @URLERP, Lozinka = @Lozinka, Otvaranje = @Otvaranje, SnimanjeInterval = @SnimanjeInterval, " &
                                 "PregledInterval = @PregledInterval, RokSazeta = @RokSazeta, BackupInterval = @BackupInterval, " &
                                 "FormatPozicije = @FormatPozicije, StampajPoziciju = @StampajPoziciju, PotpisujKorisnika = @PotpisujKorisnika, " &
                                 "PutanjaBackup = @PutanjaBackup, Rubrika3 = @Rubrika3, SamoKorisnikPregled = @SamoKorisnikPregled, " &
                                 "SamoKorisnikEPD = @SamoKorisnikEPD, CDExchangeURL = @CDExchangeURL, EPDTip = @EPDTip, NAPServiceURL = @NAPServiceURL", cn, tr)
        End If
        ' Both statements use the same 27 parameter names, so one list of bindings serves the
        ' INSERT and the UPDATE. Several names differ from the property they read; for example,
        ' @AdresaEPD takes EPDAdresa and @Lozinka takes ERPLozinka.
        cmd.Parameters.AddWithValue("@NazivPreduzeca", objOP.NazivPreduzeca)
        cmd.Parameters.AddWithValue("@AdresaPreduzeca", objOP.AdresaPreduzeca)
        cmd.Parameters.AddWithValue("@KontaktOsoba", objOP.KontaktOsoba)
        cmd.Parameters.AddWithValue("@KontaktBroj", objOP.KontaktBroj)
        cmd.Parameters.AddWithValue("@PIBPreduzeca", objOP.PIBPreduzeca)
        cmd.Parameters.AddWithValue("@AdresaEPD", objOP.EPDAdresa)
        cmd.Parameters.AddWithValue("@EPDCertURL", objOP.EPDCertAdresa)
        cmd.Parameters.AddWithValue("@EPDLogOUT", objOP.EPDLogOUT)
        cmd.Parameters.AddWithValue("@EPDTimeOUT", objOP.EPDTimeOUT)
        cmd.Parameters.AddWithValue("@ERPUkljuceno", objOP.ERPUkljuceno)
        cmd.Parameters.AddWithValue("@URLERP", objOP.ERPAdresa)
        cmd.Parameters.AddWithValue("@Lozinka", objOP.ERPLozinka)
        cmd.Parameters.AddWithValue("@Otvaranje", objOP.Otvaranje)
        cmd.Parameters.AddWithValue("@SnimanjeInterval", objOP.SnimanjeInterval)
        cmd.Parameters.AddWithValue("@PregledInterval", objOP.PregledInterval)
        cmd.Parameters.AddWithValue("@RokSazeta", objOP.RokSazeta)
        cmd.Parameters.AddWithValue("@BackupInterval", objOP.BackupInterval)
        cmd.Parameters.AddWithValue("@FormatPozicije", objOP.FormatPozicije)
        ' These five Boolean settings are sent as the integers 1 and 0 rather than as Boolean
        ' parameters: True becomes 1 and False becomes 0.
        cmd.Parameters.AddWithValue("@StampajPoziciju", If(objOP.StampajPoziciju, 1, 0))
        cmd.Parameters.AddWithValue("@PotpisujKorisnika", If(objOP.PotpisujKorisnika, 1, 0))
        cmd.Parameters.AddWithValue("@PutanjaBackup", objOP.PutanjaBackup)
        cmd.Parameters.AddWithValue("@Rubrika3", If(objOP.Rubrika3, 1, 0))
        cmd.Parameters.AddWithValue("@SamoKorisnikPregled", If(objOP.SamoKorisnikPregled, 1, 0))
        cmd.Parameters.AddWithValue("@SamoKorisnikEPD", If(objOP.SamoKorisnikEPD, 1, 0))
        cmd.Parameters.AddWithValue("@CDExchangeURL", objOP.CDExchangeURL)
        ' EPDTip is converted to a Byte before it is sent, so its value must lie from 0 to 255;
        ' outside that range CByte throws an OverflowException and nothing is written.
        cmd.Parameters.AddWithValue("@EPDTip", CByte(objOP.EPDTip))
        cmd.Parameters.AddWithValue("@NAPServiceURL", objOP.NAPServiceURL)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' A new installation's settings, its local org unit and its first user, in one transaction.
    ''' </summary>
    Public Sub SnimiInicijalnaPodesavanja(objOsnovnaPodesavanja As clsOsnovnaPodesavanja, objOrgJed As clsOrgJed, objKorisnik As clsKorisnik)
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' One transaction covers the settings, the org unit and the user. If any step throws,
            ' the rollback also undoes the earlier steps, so a half-finished setup is never
            ' committed.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                SnimiOsnovnaPodesavanja(objOsnovnaPodesavanja, cn, tr)
                Dim OrgJedData As New clsOrgJedData
                ' The Friend overload gets the shared connection and transaction; it clears
                ' IsCurrent on every other unit and saves this one as the local unit.
                OrgJedData.SnimiDefaultOrgJed(objOrgJed, cn, tr)
                Dim KorisnikData As New clsKorisnikData
                ' The user is saved last, on the same connection and transaction as the two steps
                ' before it.
                KorisnikData.SnimiKorisnika(objKorisnik, cn, tr)
                tr.Commit()
            Catch
                tr.Rollback()
                ' Throw rethrows the original exception after the rollback, so the caller still
                ' sees the failure.
                Throw
            End Try
        End Using
    End Sub

    Public Function UcitajUpdateLog() As DataTable
        Dim dt As New DataTable("UpdateLog")
        ' Rows come in ascending UpdateLogID, and only the Oznaka and Opis columns are returned.
        Napuni(dt, "SELECT Oznaka, Opis FROM dbo.UpdateLog ORDER BY UpdateLogID")
        Return dt
    End Function

    Public Function UcitajVerzijuSQL() As String
        ' @@VERSION is SQL Server's own text describing its build and edition, returned as a
        ' single string.
        Return CStr(Vrednost("SELECT @@VERSION"))
    End Function

    ''' <summary>
    ''' The stored rowversion of a client's registration; Nothing for a client number that is
    ''' not registered.
    ''' </summary>
    Public Function ProveriRBKlijenta(RB As String) As Byte()
        Return CType(Vrednost("SELECT Izmena FROM dbo.RBKlijent WHERE RB = @RB", "@RB", RB), Byte())
    End Function

    ''' <summary>
    ''' Records the registered client's access and returns the new rowversion of its
    ''' registration. Client numbers are registered outside this program.
    ''' </summary>
    Public Function AzurirajRBKlijent(RB As String) As Byte()
        Using cn As New SqlConnection(clsKonekcija.ConnectionString)
            cn.Open()
            ' The update and the read of Izmena share one transaction, so the rowversion that is
            ' returned is the one this update produced; the row stays locked until the commit.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                ' For an RB that is not registered, no row changes and the SELECT finds nothing.
                ' ExecuteScalar then returns Nothing, and the method commits and returns Nothing.
                Dim cmd As New SqlCommand("UPDATE dbo.RBKlijent SET DatumPristupa = GETDATE() WHERE RB = @RB", cn, tr)
                cmd.Parameters.AddWithValue("@RB", RB)
                cmd.ExecuteNonQuery()
                cmd = New SqlCommand("SELECT Izmena FROM dbo.RBKlijent WHERE RB = @RB", cn, tr)
                cmd.Parameters.AddWithValue("@RB", RB)
                Dim Izmena As Byte() = CType(cmd.ExecuteScalar(), Byte())
                tr.Commit()
                Return Izmena
            Catch
                tr.Rollback()
                Throw
            End Try
        End Using
    End Function

    Public Sub ObrisiRedniBrojKlijenta(RB As String)
        ' A client number with no registration deletes nothing and raises no error.
        Izvrsi("DELETE FROM dbo.RBKlijent WHERE RB = @RB", "@RB", RB)
    End Sub

End Class
