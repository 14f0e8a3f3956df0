' Business layer for user accounts. It checks a user before passing it to clsKorisnikData for
' saving, and it turns a login lookup into a single clsKorisnik. Each method creates its own
' clsKorisnikData, so no state is kept between calls.
Option Strict On
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

Public Class clsKorisnikUser

    Public Function UcitajKorisnike() As DSKorisnik
        Dim obj As New clsKorisnikData

        Return obj.UcitajKorisnike()
    End Function

    Public Sub SnimiKorisnika(objKorisnik As clsKorisnik)
        Dim obj As New clsKorisnikData

        ' The checks run in order, and the first failure throws with its own code from 6 to 9. The
        ' same four checks and codes appear again in
        ' clsPodesavanjeUser.SnimiInicijalnaPodesavanja.
        If objKorisnik.Ime.Trim = "" Then
            Throw New DataValidationException("Morate uneti ime korisnika!", 6)
        End If
        If objKorisnik.Prezime.Trim = "" Then
            Throw New DataValidationException("Morate uneti prezime korisnika!", 7)
        End If
        ' Length is counted after Trim, so thirteen characters with spaces around them pass, while
        ' twelve characters fail.
        If objKorisnik.KorisnikID.Trim.Length <> 13 Then
            Throw New DataValidationException("JMBG korisnika mora imati tačno 13 cifara!", 8)
        End If
        If objKorisnik.KorisnickoIme.Trim = "" Then
            Throw New DataValidationException("Morate uneti korisničko ime!", 9)
        End If

        obj.SnimiKorisnika(objKorisnik)
    End Sub

    Public Function UcitajKorisnickiNalog(KorisnickoIme As String, Lozinka As String) As clsKorisnik
        Dim obj As New clsKorisnikData

        Dim dsK As DSKorisnik
        Dim objK As New clsKorisnik

        dsK = obj.UcitajKorisnickiNalog(KorisnickoIme, Lozinka)

        ' Zero rows and more than one row raise the same error with code 1, so the caller gets no
        ' hint whether the name or the password did not match.
        If dsK.vKorisnik.Count <> 1 Then
            Throw New DataValidationException("Geška prilikom provere korisničkog naloga!" & vbNewLine & _
                "Proverite unete podatke i pokušajte ponovo.", 1)
        End If

        ' Every field, including Lozinka, is copied from the single row into a new clsKorisnik.
        objK.Ime = dsK.vKorisnik(0).Ime
        objK.Prezime = dsK.vKorisnik(0).Prezime
        objK.KorisnickoIme = dsK.vKorisnik(0).KorisnickoIme
        objK.Lozinka = dsK.vKorisnik(0).Lozinka
        objK.KorisnikID = dsK.vKorisnik(0).KorisnikID
        objK.OrgJedID = dsK.vKorisnik(0).OrgJedID
        objK.Uloga = dsK.vKorisnik(0).Uloga
        objK.BrojAgenta = dsK.vKorisnik(0).BrojAgenta
        objK.PristupniKod = dsK.vKorisnik(0).PristupniKod
        objK.SNSertifikat = dsK.vKorisnik(0).SNSertifikat

        Return objK
    End Function

End Class
