CREATE TABLE dbo.Grupe (
    GrupaID int NOT NULL PRIMARY KEY,
    Pregled nvarchar(20) NOT NULL,
    Naziv nvarchar(100) NOT NULL,
    NadGrupaID int NULL,
    TipGrupe int NOT NULL,
    VrstaID int NULL,
    Redosled int NOT NULL
)
GO
CREATE TABLE dbo.NalogCarinjenje (
    NalogID nvarchar(50) NOT NULL PRIMARY KEY,
    DatumNaloga datetime NOT NULL,
    VrstaNalogaID int NOT NULL,
    KomitentPIB nvarchar(20) NULL,
    KomitentNaziv nvarchar(200) NULL,
    CarinskaIspostava nvarchar(20) NULL,
    Opis nvarchar(max) NULL,
    Napomena nvarchar(max) NULL,
    BrojJCI nvarchar(50) NULL
)
GO
CREATE TABLE dbo.NalogCarinjenjeStavka (
    NalogID nvarchar(50) NOT NULL,
    RedniBroj int NOT NULL,
    TarifnaOznaka nvarchar(20) NULL,
    NazivRobe nvarchar(max) NULL,
    Kolicina decimal(18,4) NULL,
    JM nvarchar(10) NULL,
    BrutoMasa decimal(18,4) NULL,
    NetoMasa decimal(18,4) NULL,
    Vrednost decimal(18,4) NULL,
    Valuta nvarchar(3) NULL,
    ZemljaPorekla nvarchar(3) NULL,
    PRIMARY KEY (NalogID, RedniBroj)
)
GO
CREATE TABLE dbo.NalogSS (
    BrojNaloga nvarchar(50) NOT NULL PRIMARY KEY,
    Pozicija nvarchar(50) NOT NULL,
    Opis nvarchar(max) NULL,
    OJKom nvarchar(20) NOT NULL,
    OJCar nvarchar(20) NOT NULL,
    OJIzvrs nvarchar(20) NULL,
    ReferentKomID nvarchar(13) NOT NULL,
    ReferentCarID nvarchar(13) NULL,
    Kontrolnik nvarchar(50) NULL,
    IzvrsilacID nvarchar(13) NULL,
    ReferentKomIme nvarchar(100) NULL,
    ReferentCarIme nvarchar(100) NULL,
    IzvrsilacIme nvarchar(100) NULL,
    UvoznikPIB nvarchar(20) NULL,
    UvoznikNaziv nvarchar(200) NULL,
    UvoznikAdresa nvarchar(200) NULL,
    UvoznikZemlja nvarchar(3) NULL,
    KorisnikPIB nvarchar(20) NULL,
    KorisnikNaziv nvarchar(200) NULL,
    KorisnikAdresa nvarchar(200) NULL,
    KorisnikZemlja nvarchar(3) NULL,
    ProdavacPIB nvarchar(20) NULL,
    ProdavacNaziv nvarchar(200) NULL,
    ProdavacAdresa nvarchar(200) NULL,
    ProdavacZemlja nvarchar(3) NULL,
    VrstaRobe nvarchar(max) NULL,
    PakovanjeBroj int NULL,
    PakovanjeVrsta nvarchar(20) NULL,
    BrutoTezina decimal(18,4) NULL,
    NetoTezina decimal(18,4) NULL,
    VrednostIznos decimal(18,4) NULL,
    VrednostValuta nvarchar(3) NULL,
    ParitetSifra nvarchar(10) NULL,
    ParitetMesto nvarchar(100) NULL,
    PSredstvo nvarchar(50) NULL,
    PSPrikolica nvarchar(50) NULL,
    PSVrsta nvarchar(10) NULL,
    PSZemlja nvarchar(3) NULL,
    ZemljaPorekla nvarchar(3) NULL,
    ZemljaOtpreme nvarchar(3) NULL,
    Napomena nvarchar(max) NULL,
    PrimedbaCR nvarchar(max) NULL,
    PrimedbaIzvrsilac nvarchar(max) NULL,
    CIRoba nvarchar(20) NULL,
    CIRobaNaziv nvarchar(200) NULL,
    DatumKreiranja datetime NOT NULL,
    ERPStatus tinyint NOT NULL,
    AzuriranERP tinyint NOT NULL,
    VrstaNalogaID int NOT NULL,
    Postupak int NULL,
    TarifnaOznaka nvarchar(20) NULL,
    PrethIsprava1 nvarchar(50) NULL,
    PrethIsprava2 nvarchar(50) NULL,
    PrethIsprava3 nvarchar(50) NULL,
    PrethIsprava4 nvarchar(50) NULL,
    PrethIsprava5 nvarchar(50) NULL,
    BrojSpecifikacije nvarchar(50) NULL,
    TipNaloga int NOT NULL,
    SifraGaran nvarchar(20) NULL,
    PIBGaran nvarchar(20) NULL,
    CIGaran nvarchar(20) NULL,
    BrojGaran nvarchar(50) NULL,
    GodinaGaran nvarchar(4) NULL,
    NamenaUvoza nvarchar(50) NULL,
    VrstaSTP nvarchar(50) NULL,
    JM nvarchar(10) NULL,
    Kolicina decimal(18,4) NULL,
    Skladiste1 nvarchar(50) NULL,
    Skladiste2 nvarchar(50) NULL,
    Skladiste3 nvarchar(50) NULL,
    Skladiste4 nvarchar(50) NULL,
    SpecVozila bit NULL,
    SpecIsprava bit NULL,
    StatusNaloga int NOT NULL,
    BrojJCI nvarchar(50) NULL,
    NaTockovima bit NULL,
    BrojPrijaveVozila nvarchar(50) NULL
)
GO
CREATE TABLE dbo.NalogSSIsprave (
    BrojNaloga nvarchar(50) NOT NULL,
    RedniBroj int NOT NULL,
    SifraIsprave nvarchar(10) NULL,
    BrojIsprave nvarchar(100) NULL,
    Napomena nvarchar(max) NULL,
    PRIMARY KEY (BrojNaloga, RedniBroj)
)
GO
CREATE TABLE dbo.SpecVozilaNalogSS (
    BrojNaloga nvarchar(50) NOT NULL,
    RedniBroj int NOT NULL,
    RegBroj nvarchar(50) NULL,
    RegBrojPrikolice nvarchar(50) NULL,
    Zemlja nvarchar(3) NULL,
    PRIMARY KEY (BrojNaloga, RedniBroj)
)
GO
CREATE TABLE dbo.SpecIspravaNalogSS (
    BrojNaloga nvarchar(50) NOT NULL,
    RedniBroj int NOT NULL,
    CarinskaIspostava nvarchar(20) NOT NULL,
    VrstaIsprave nvarchar(10) NOT NULL,
    BrojIsprave nvarchar(50) NOT NULL,
    Godina nvarchar(4) NOT NULL,
    Naimenovanje int NOT NULL,
    BrutoMasa decimal(18,4) NOT NULL,
    BrojKoleta int NOT NULL,
    PRIMARY KEY (BrojNaloga, RedniBroj)
)
GO
CREATE VIEW dbo.vNalogCarinjenje AS
SELECT N.NalogID, N.DatumNaloga, N.VrstaNalogaID, N.KomitentPIB, N.KomitentNaziv,
    N.CarinskaIspostava, N.Opis, N.Napomena, N.BrojJCI,
    (SELECT COUNT(*) FROM dbo.NalogCarinjenjeStavka S WHERE S.NalogID = N.NalogID) AS BrojStavki,
    (SELECT SUM(S.BrutoMasa) FROM dbo.NalogCarinjenjeStavka S WHERE S.NalogID = N.NalogID) AS BrutoMasa
FROM dbo.NalogCarinjenje N
GO
CREATE VIEW dbo.vNalogSS AS
SELECT BrojNaloga, Pozicija, Opis, OJKom, OJCar, OJIzvrs, ReferentKomIme, ReferentCarIme,
    IzvrsilacIme, UvoznikNaziv, KorisnikNaziv, VrstaRobe, BrutoTezina, DatumKreiranja,
    VrstaNalogaID, TipNaloga, StatusNaloga, ERPStatus, BrojSpecifikacije, BrojJCI
FROM dbo.NalogSS
GO
