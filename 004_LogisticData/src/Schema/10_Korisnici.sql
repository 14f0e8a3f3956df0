-- Part 1: org units, users, company settings, client registrations, update log, clients and
-- black list, exchange rates, guarantees, internal code list, contracts.

CREATE TABLE dbo.OrgJed (
    OrgJedID nvarchar(3) NOT NULL PRIMARY KEY,
    Naziv nvarchar(100) NOT NULL DEFAULT '',
    Mesto nvarchar(50) NOT NULL DEFAULT '',
    OJNAPID nvarchar(20) NOT NULL DEFAULT '',
    IsCurrent bit NOT NULL DEFAULT 0
)
GO

CREATE TABLE dbo.Korisnik (
    KorisnikID nvarchar(13) NOT NULL PRIMARY KEY,
    Ime nvarchar(50) NOT NULL,
    Prezime nvarchar(50) NOT NULL,
    KorisnickoIme nvarchar(50) NOT NULL,
    Lozinka nvarchar(50) NOT NULL DEFAULT '',
    OrgJedID nvarchar(3) NOT NULL DEFAULT '',
    Uloga int NOT NULL DEFAULT 0,
    BrojAgenta nvarchar(20) NOT NULL DEFAULT '',
    PristupniKod nvarchar(50) NOT NULL DEFAULT '',
    SNSertifikat nvarchar(100) NOT NULL DEFAULT ''
)
GO

CREATE VIEW dbo.vKorisnik AS
SELECT KorisnikID, Ime, Prezime, Ime + ' ' + Prezime AS ImePrezime, KorisnickoIme, Lozinka,
       OrgJedID, Uloga, BrojAgenta, PristupniKod, SNSertifikat
FROM dbo.Korisnik
GO

CREATE TABLE dbo.OsnovnaPodesavanja (
    NazivPreduzeca nvarchar(60) NOT NULL DEFAULT '',
    AdresaPreduzeca nvarchar(60) NOT NULL DEFAULT '',
    KontaktOsoba nvarchar(50) NOT NULL DEFAULT '',
    KontaktBroj nvarchar(50) NOT NULL DEFAULT '',
    PIBPreduzeca nvarchar(9) NOT NULL DEFAULT '',
    AdresaEPD nvarchar(200) NOT NULL DEFAULT '',
    EPDCertURL nvarchar(200) NOT NULL DEFAULT '',
    EPDLogOUT int NOT NULL DEFAULT 0,
    EPDTimeOUT int NOT NULL DEFAULT 0,
    ERPUkljuceno bit NOT NULL DEFAULT 0,
    URLERP nvarchar(200) NOT NULL DEFAULT '',
    Lozinka nvarchar(50) NOT NULL DEFAULT '',
    Otvaranje int NOT NULL DEFAULT 0,
    SnimanjeInterval int NOT NULL DEFAULT 0,
    PregledInterval int NOT NULL DEFAULT 0,
    RokSazeta int NOT NULL DEFAULT 0,
    BackupInterval int NOT NULL DEFAULT 0,
    FormatPozicije nvarchar(50) NOT NULL DEFAULT '',
    StampajPoziciju int NOT NULL DEFAULT 0,
    PotpisujKorisnika int NOT NULL DEFAULT 0,
    PutanjaBackup nvarchar(260) NOT NULL DEFAULT '',
    Rubrika3 int NOT NULL DEFAULT 0,
    SamoKorisnikPregled int NOT NULL DEFAULT 0,
    SamoKorisnikEPD int NOT NULL DEFAULT 0,
    CDExchangeURL nvarchar(200) NOT NULL DEFAULT '',
    EPDTip tinyint NOT NULL DEFAULT 0,
    NAPServiceURL nvarchar(200) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.RBKlijent (
    RB nvarchar(50) NOT NULL PRIMARY KEY,
    DatumPristupa datetime NULL,
    Izmena rowversion
)
GO

CREATE TABLE dbo.UpdateLog (
    UpdateLogID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Oznaka nvarchar(20) NOT NULL DEFAULT '',
    Opis nvarchar(max) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.Komintent (
    KomintentID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PIB nvarchar(13) NOT NULL DEFAULT '',
    Naziv nvarchar(100) NOT NULL,
    Adresa nvarchar(100) NOT NULL DEFAULT '',
    Mesto nvarchar(50) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.CrnaLista (
    PIB nvarchar(13) NOT NULL PRIMARY KEY,
    Naziv nvarchar(100) NOT NULL DEFAULT '',
    Napomena nvarchar(max) NOT NULL DEFAULT '',
    Status int NOT NULL DEFAULT 0
)
GO

CREATE TABLE dbo.KursnaLista (
    Datum datetime NOT NULL,
    Valuta nvarchar(3) NOT NULL,
    Kurs decimal(18,4) NOT NULL,
    Verzija int NOT NULL DEFAULT 0,
    PRIMARY KEY (Datum, Valuta)
)
GO

CREATE TABLE dbo.Garancija (
    GarancijaID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Sifra nvarchar(10) NOT NULL DEFAULT '',
    PIB nvarchar(13) NOT NULL DEFAULT '',
    CI nvarchar(10) NOT NULL DEFAULT '',
    Broj nvarchar(20) NOT NULL DEFAULT '',
    Godina nvarchar(4) NOT NULL DEFAULT '',
    Naziv nvarchar(100) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.InterniSifarnik (
    ISID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TarifnaOznaka nvarchar(20) NOT NULL DEFAULT '',
    Naimenovanje nvarchar(max) NOT NULL DEFAULT '',
    TrgNaziv nvarchar(max) NOT NULL DEFAULT '',
    Grupa nvarchar(50) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.Ugovor (
    UgovorID bigint NOT NULL PRIMARY KEY,
    BrojUgovora nvarchar(50) NOT NULL DEFAULT '',
    PIB nvarchar(13) NOT NULL DEFAULT '',
    KomintentNaziv nvarchar(100) NOT NULL DEFAULT '',
    TipUgovoraID int NOT NULL DEFAULT 0,
    TipNaziv nvarchar(50) NOT NULL DEFAULT '',
    DatumPotpisivanja datetime NULL,
    RokUsluga int NOT NULL DEFAULT 0,
    RokCarina int NOT NULL DEFAULT 0,
    StatusID tinyint NOT NULL DEFAULT 0,
    RokFinansiranja int NOT NULL DEFAULT 0,
    IznosFinansiranja decimal(18,4) NOT NULL DEFAULT 0,
    NacinPlacanjaID nvarchar(10) NOT NULL DEFAULT '',
    NacinPlacanjaNaziv nvarchar(50) NOT NULL DEFAULT '',
    DepSredstva bit NOT NULL DEFAULT 0,
    RBAneks int NOT NULL DEFAULT 0,
    DatumVazenja datetime NULL,
    AneksUgovoraID bigint NOT NULL DEFAULT 0,
    OrgJedID nvarchar(3) NOT NULL DEFAULT '',
    OrgJedNaziv nvarchar(100) NOT NULL DEFAULT '',
    Granicni nvarchar(50) NOT NULL DEFAULT '',
    DelvBr nvarchar(50) NOT NULL DEFAULT '',
    KomintentAdresa nvarchar(100) NOT NULL DEFAULT '',
    KomintentMesto nvarchar(50) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.Ugovor_OrgJed (
    UgovorID bigint NOT NULL,
    OrgJedID nvarchar(3) NOT NULL,
    NazivOrgJed nvarchar(100) NOT NULL DEFAULT '',
    MestoOrgJed nvarchar(50) NOT NULL DEFAULT '',
    NosilacPosla bit NOT NULL DEFAULT 0
)
GO

CREATE TABLE dbo.Ugovor_VrstaUsluge (
    UgovorID bigint NOT NULL,
    VrstaUslugeID nvarchar(10) NOT NULL,
    VrstaUslugeNaziv nvarchar(100) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.UgovorCene (
    UgovorID bigint NOT NULL,
    SifraUsluge nvarchar(10) NOT NULL,
    NazivUsluge nvarchar(100) NOT NULL DEFAULT '',
    Iznos decimal(18,4) NOT NULL DEFAULT 0
)
GO

CREATE TABLE dbo.UgovorenaKamata (
    UgovorID bigint NOT NULL,
    RedniBroj int NOT NULL,
    [OD] int NOT NULL DEFAULT 0,
    [DO] int NOT NULL DEFAULT 0,
    Iznos decimal(18,4) NOT NULL DEFAULT 0
)
GO
