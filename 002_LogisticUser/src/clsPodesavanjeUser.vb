' Business layer for application settings, initial setup, the update log and client authorisation.
' Settings load as a clsOsnovnaPodesavanja built from the single settings row, and saves and
' initial setup are checked here before going to clsPodesavanjeData. ProveriRBKlijenta compares a
' client-supplied byte array with the stored one through CompareTimestamp, and only then calls
' AzurirajRBKlijent and returns its result. Option Strict is not set in this file, so the Object
' column values in UcitajUpdateLog are joined under late binding.
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

Public Class clsPodesavanjeUser

    Public Function UcitajOsnovnaPodesavanja() As clsOsnovnaPodesavanja
        Dim obj As New clsPodesavanjeData
        Dim dsOsnovnaPodesavanja As DSOsnovnaPodesavanja
        Dim objOsnovnaPodesavanja As New clsOsnovnaPodesavanja

        dsOsnovnaPodesavanja = obj.UcitajOsnovnaPodesavanja()

        ' The row count picks the case. Zero rows blanks the five company text fields and leaves
        ' every other property at its clsOsnovnaPodesavanja default. One row copies the stored
        ' values, and more than one row throws.
        Select Case dsOsnovnaPodesavanja.OsnovnaPodesavanja.Count
            Case 0
                objOsnovnaPodesavanja.NazivPreduzeca = ""
                objOsnovnaPodesavanja.AdresaPreduzeca = ""
                objOsnovnaPodesavanja.KontaktOsoba = ""
                objOsnovnaPodesavanja.KontaktBroj = ""
                objOsnovnaPodesavanja.PIBPreduzeca = ""
            Case 1
                objOsnovnaPodesavanja.NazivPreduzeca = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).NazivPreduzeca
                objOsnovnaPodesavanja.AdresaPreduzeca = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).AdresaPreduzeca
                objOsnovnaPodesavanja.KontaktOsoba = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).KontaktOsoba
                objOsnovnaPodesavanja.KontaktBroj = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).KontaktBroj
                objOsnovnaPodesavanja.PIBPreduzeca = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).PIBPreduzeca
                ' Both EPD addresses are copied only when non-blank, so an empty column keeps the
                ' object's initial value. The certificate URL is stored trimmed, while the EPD
                ' address is stored as read.
                If dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).AdresaEPD.Trim <> "" Then
                    objOsnovnaPodesavanja.EPDAdresa = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).AdresaEPD
                End If
                If dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).EPDCertURL.Trim() <> "" Then
                    objOsnovnaPodesavanja.EPDCertAdresa = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).EPDCertURL.Trim()
                End If
                objOsnovnaPodesavanja.EPDLogOUT = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).EPDLogOUT
                objOsnovnaPodesavanja.EPDTimeOUT = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).EPDTimeOUT
                objOsnovnaPodesavanja.ERPUkljuceno = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).ERPUkljuceno
                objOsnovnaPodesavanja.ERPAdresa = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).URLERP
                objOsnovnaPodesavanja.ERPLozinka = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).Lozinka
                objOsnovnaPodesavanja.Otvaranje = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).Otvaranje
                objOsnovnaPodesavanja.SnimanjeInterval = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).SnimanjeInterval
                objOsnovnaPodesavanja.PregledInterval = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).PregledInterval
                objOsnovnaPodesavanja.RokSazeta = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).RokSazeta
                objOsnovnaPodesavanja.BackupInterval = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).BackupInterval
                objOsnovnaPodesavanja.FormatPozicije = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).FormatPozicije
                ' Stored numeric flags become Booleans by comparing with zero: 0 gives False, and
                ' 1 or any other non-zero value, such as 2, gives True.
                objOsnovnaPodesavanja.StampajPoziciju = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).StampajPoziciju <> 0
                objOsnovnaPodesavanja.PotpisujKorisnika = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).PotpisujKorisnika <> 0
                objOsnovnaPodesavanja.PutanjaBackup = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).PutanjaBackup
                objOsnovnaPodesavanja.Rubrika3 = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).Rubrika3 <> 0
                objOsnovnaPodesavanja.SamoKorisnikPregled = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).SamoKorisnikPregled <> 0
                objOsnovnaPodesavanja.SamoKorisnikEPD = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).SamoKorisnikEPD <> 0
                objOsnovnaPodesavanja.CDExchangeURL = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).CDExchangeURL
                objOsnovnaPodesavanja.EPDTip = CInt(dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).EPDTip)
                objOsnovnaPodesavanja.NAPServiceURL = dsOsnovnaPodesavanja.OsnovnaPodesavanja(0).NAPServiceURL
                objOsnovnaPodesavanja.NAPApplicationID = "00000000-0000-0000-0000-000000000000"
            Case Else
                Throw New System.Exception("Problem sa učitavanjem osnovnih podešavanja!")
        End Select

        Return objOsnovnaPodesavanja
    End Function

    Public Sub SnimiOsnovnaPodesavanja(objOsnovnaPodesavanja As clsOsnovnaPodesavanja)
        Dim obj As New clsPodesavanjeData
        ' SnimanjeInterval below 10 is refused, so 9 fails and 10 passes. The untrimmed company
        ' name and address together may not exceed 60 characters, so 35 + 26 = 61 fails while 35 +
        ' 25 passes. Both failures use code 11.
        If objOsnovnaPodesavanja.SnimanjeInterval < 10 Then
            Throw New DataValidationException("Interval snimanja mora biti jednak ili veći od 10 sekundi!", 11)
        End If
        If (objOsnovnaPodesavanja.NazivPreduzeca + objOsnovnaPodesavanja.AdresaPreduzeca).Length > 60 Then
            Throw New DataValidationException("Dužina naziva i adrese firme prekoračuje ukupnu dozvoljenu dužinu od 60 karaktera", 11)
        End If
        obj.SnimiOsnovnaPodesavanja(objOsnovnaPodesavanja)
    End Sub

    Public Sub SnimiInicijalnaPodesavanja(objOsnovnaPodesavanja As clsOsnovnaPodesavanja, objOrgJed As clsOrgJed, objKorisnik As clsKorisnik)
        Dim obj As New clsPodesavanjeData

        ' The checks run in order and stop at the first failure. Codes 1 to 5 cover the company
        ' and the unit, with 4 shared by the blank and wrong-length unit code, and codes 6 to 9
        ' match clsKorisnikUser.SnimiKorisnika.
        If objOsnovnaPodesavanja.NazivPreduzeca.Trim = "" Then
            Throw New DataValidationException("Morate uneti naziv preuzeća!", 1)
        End If
        ' Only the trimmed length is tested, so nine characters with spaces around them pass and
        ' eight characters fail.
        If objOsnovnaPodesavanja.PIBPreduzeca.Trim.Length <> 9 Then
            Throw New DataValidationException("PIB preuzeća mora imati tačno 9 cifara!", 2)
        End If
        If objOrgJed.Naziv.Trim = "" Then
            Throw New DataValidationException("Morate uneti naziv organizacione jedinice!", 3)
        End If
        ' A blank code would also fail the length test below; checking it first gives the more
        ' specific message.
        If objOrgJed.OrgJedID.Trim = "" Then
            Throw New DataValidationException("Morate uneti šifru organizacione jedinice!", 4)
        End If
        If objOrgJed.OrgJedID.Trim.Length <> 3 Then
            Throw New DataValidationException("Šifra organizacione jedinice mora biti dužine tri karaktera!", 4)
        End If
        If objOrgJed.Mesto.Trim = "" Then
            Throw New DataValidationException("Morate uneti mesto organizacione jedinice!", 5)
        End If

        If objKorisnik.Ime.Trim = "" Then
            Throw New DataValidationException("Morate uneti ime korisnika!", 6)
        End If
        If objKorisnik.Prezime.Trim = "" Then
            Throw New DataValidationException("Morate uneti prezime korisnika!", 7)
        End If
        If objKorisnik.KorisnikID.Trim.Length <> 13 Then
            Throw New DataValidationException("JMBG korisnika mora imati tačno 13 cifara!", 8)
        End If
        If objKorisnik.KorisnickoIme.Trim = "" Then
            Throw New DataValidationException("Morate uneti korisničko ime!", 9)
        End If

        ' Settings, unit and user reach the data layer in one call, and only after all ten checks
        ' above have passed.
        obj.SnimiInicijalnaPodesavanja(objOsnovnaPodesavanja, objOrgJed, objKorisnik)
    End Sub

    Public Function UcitajUpdateLog() As String
        Dim sb As String
        Dim dt As DataTable
        Dim obj As New clsPodesavanjeData

        sb = ""
        dt = obj.UcitajUpdateLog()

        ' Each row becomes one line: four spaces, Oznaka, two tabs, Opis, then a newline. A table
        ' with no rows returns an empty string.
        For Each row As DataRow In dt.Rows
            sb += "    " + row("Oznaka") + vbTab + vbTab + row("Opis")
            sb += vbNewLine
        Next

        Return sb
    End Function

    Public Function UcitajVerzijuSQL() As String
        Dim obj As New clsPodesavanjeData

        Return obj.UcitajVerzijuSQL()

    End Function

    Public Function ProveriRBKlijenta(RB As String, dts As Byte()) As Byte()
        Dim obj As New clsPodesavanjeData
        Dim dts2 As Byte()

        ' The stored value for RB is fetched first and compared with the caller's dts.
        ' AzurirajRBKlijent runs only on a match, and its result is what the caller receives; a
        ' mismatch throws before anything is updated.
        dts2 = obj.ProveriRBKlijenta(RB)
        If CompareTimestamp(dts, dts2) = False Then
            Throw New System.Exception("Greska pri autorizaciji klijenta!")
        End If

        Return obj.AzurirajRBKlijent(RB)
    End Function

    ''' <summary>
    ''' Byte-by-byte equality. Arrays of different length are unequal at once; otherwise the first
    ''' differing position decides, so {1,2,3} against {1,2,4} fails at index 2. Both arrays must be
    ''' non-Nothing for Length to be read.
    ''' </summary>
    Private Function CompareTimestamp(t1 As Byte(), t2 As Byte()) As Boolean
        Dim i As Integer

        If t1.Length <> t2.Length Then
            Return False
        End If

        ' i starts at 0 by default and advances with each byte of t1, which keeps t2(i) aligned
        ' with B. The length check above keeps i within t2's range.
        For Each B As Byte In t1
            If B <> t2(i) Then
                Return False
            End If
            i = i + 1
        Next

        Return True
    End Function

    Public Sub ObrisiRedniBrojKlijenta(RB As String)
        Dim obj As New clsPodesavanjeData

        obj.ObrisiRedniBrojKlijenta(RB)
    End Sub
End Class
