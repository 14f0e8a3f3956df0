' Walks the library's user-facing classes in the order they depend on each other: pointing the
' connection string at a folder, creating the database there, saving the company, org unit and
' first user, logging in as that user, saving a declaration and opening it again, and finally
' listing documents. Each step needs the previous one: the settings need the database, the login
' needs the saved user, and opening the declaration uses the BrojDokumenta that the saved
' Deklaracija holds after SnimiDeklaraciju.
Imports System.IO
Imports Logistic.Data

''' <summary>
''' The library's one short example: it does the host program's part. The folder given as the
''' argument plays the database server.
''' </summary>
Module Primer

    Sub Main(ByVal args() As String)
        ' With no argument the folder is "primer-server" under the current working directory, made
        ' absolute so the database file paths below are absolute too.
        Dim Folder As String = Path.GetFullPath(If(args.Length > 0, args(0), "primer-server"))
        ' CreateDirectory does nothing when the folder exists; the server in stubs/SqlServer
        ' refuses a Data Source folder that does not exist.
        Directory.CreateDirectory(Folder)
        ' Must be set before any data class is used, since each one reads
        ' clsKonekcija.ConnectionString when it opens a connection.
        clsKonekcija.ConnectionString = "Data Source=" & Folder & ";Initial Catalog=Logistic"

        Dim Admin As New clsDBAdminUser
        ' A second run on the same folder fails here, because the database is already recorded and
        ' CREATE DATABASE refuses an existing name.
        Admin.KreirajBazuPodataka("Logistic", Path.Combine(Folder, "Logistic.mdf"), Path.Combine(Folder, "Logistic_log.ldf"))
        Console.WriteLine("Baza podataka je kreirana:")
        For Each Red As DataRow In Admin.UcitajLokacijuBaze().Rows
            Console.WriteLine("  " & String.Join(" | ", Red.ItemArray))
        Next
        Dim Podesavanje As New clsPodesavanjeUser
        Console.WriteLine("Verzija servera: " & Podesavanje.UcitajVerzijuSQL())

        ' The initial settings: the company, the local org unit and the first user.
        Dim Preduzece As New clsOsnovnaPodesavanja
        Preduzece.NazivPreduzeca = "Špedicija d.o.o."
        Preduzece.AdresaPreduzeca = "Bulevar 1, Beograd"
        Preduzece.PIBPreduzeca = "100200300"
        Preduzece.SnimanjeInterval = 30
        Dim OrgJed As New clsOrgJed
        OrgJed.OrgJedID = "BG1"
        OrgJed.Naziv = "Centrala"
        OrgJed.Mesto = "Beograd"
        Dim Korisnik As New clsKorisnik
        Korisnik.Ime = "Petar"
        Korisnik.Prezime = "Petrović"
        Korisnik.KorisnikID = "0101990710001"
        Korisnik.KorisnickoIme = "petar"
        Korisnik.Lozinka = "lozinka"
        Korisnik.OrgJedID = OrgJed.OrgJedID
        Podesavanje.SnimiInicijalnaPodesavanja(Preduzece, OrgJed, Korisnik)

        ' Logs in with the user name and password saved just above; any other pair would not match
        ' the stored account.
        Dim Prijavljen As clsKorisnik = New clsKorisnikUser().UcitajKorisnickiNalog("petar", "lozinka")
        Console.WriteLine("Prijavljen: " & Prijavljen.Ime & " " & Prijavljen.Prezime & " (" & Prijavljen.OrgJedID & ")")

        ' A declaration with one item, saved and opened again.
        Dim JCI As New clsJCIUser
        Dim Deklaracija As New clsDeklaracija(40, True)
        Deklaracija.KorisnikID = Prijavljen.KorisnikID
        Deklaracija.OrgJedID = Prijavljen.OrgJedID
        Deklaracija.Datum = Date.Today
        Deklaracija.TipDokumenta = TipDokumenta.Lokalni
        Deklaracija.RUB1P1 = "IM"
        Deklaracija.RUB8P1 = "Primalac d.o.o."
        Deklaracija.Naimenovanja(0).RUB31P4 = "Vijci"
        Deklaracija.Naimenovanja(0).RUB33P1 = "73181595"
        Deklaracija.Naimenovanja(0).RUB35P1 = 120.25D
        JCI.SnimiDeklaraciju(Deklaracija)
        Dim Otvorena As clsDeklaracija = JCI.OtvoriDeklraciju(Deklaracija.BrojDokumenta)
        Console.WriteLine("Deklaracija " & Otvorena.BrojDokumenta & ": " & Otvorena.RUB1P1 & ", " & Otvorena.RUB8P1 & ", " &
                          Otvorena.Naimenovanja.Count & " naimenovanje: " & Otvorena.Naimenovanja(0).RUB31P4 & " " & Otvorena.Naimenovanja(0).RUB35P1 & " kg")

        ' The documents of every kind, all dates.
        Dim Vrste As New ArrayList({1, 2, 5, 6, 7, 8, 9, 10})
        Console.WriteLine("Dokumenta:")
        For Each Dokument As DataRow In New clsPregledDokumenataUser().UcitajDokumenta(New ArrayList, Vrste, 0, Nothing, Nothing, 0, "").Rows
            ' CDate assumes every listed document has a Datum; a NULL there would raise an
            ' InvalidCastException.
            Console.WriteLine("  vrsta " & Dokument("VrstaDokumentaID").ToString() & ", broj " & Dokument("BrojDokumenta").ToString() & ", " & CDate(Dokument("Datum")).ToShortDateString())
        Next
    End Sub

End Module
