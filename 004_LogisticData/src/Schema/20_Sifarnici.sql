-- Part 2: code lists and customs tariff, client goods and KC code lists, field settings and
-- duties per procedure, print layouts.

-- Kinds of job, their sub-kinds and the procedures of each sub-kind.
CREATE TABLE dbo.PosaoVrsta (
    PosaoVrstaID int NOT NULL PRIMARY KEY,
    Naziv nvarchar(100) NULL
)
GO

CREATE TABLE dbo.PosaoPodvrsta (
    PodvrstaID int NOT NULL PRIMARY KEY,
    PosaoVrstaID int NOT NULL,
    Naziv nvarchar(100) NULL
)
GO

CREATE TABLE dbo.PosaoPostupak (
    PostupakID int NOT NULL,
    PodvrstaID int NOT NULL,
    Naziv nvarchar(200) NULL
)
GO

-- Dates of the loaded customs tariff and code lists (one row).
CREATE TABLE dbo.VerzijaSifarnika (
    DatumCarinskeTarife datetime NULL,
    DatumSifarnika datetime NULL
)
GO

-- Customs tariff: sections, chapters and tariff lines.
CREATE TABLE dbo.Odeljak (
    OdeljakID int NOT NULL PRIMARY KEY,
    OdeljakNaziv nvarchar(10) NULL,
    OdeljakOpis nvarchar(max) NULL
)
GO

CREATE TABLE dbo.Glava (
    GlavaID int NOT NULL PRIMARY KEY,
    OdeljakID int NOT NULL,
    GlavaNaziv nvarchar(10) NULL,
    GlavaOpis nvarchar(max) NULL
)
GO

CREATE TABLE dbo.CarinskaTarifa (
    TarifnaOznaka nvarchar(20) NOT NULL,
    Naimenovanje nvarchar(max) NULL,
    SifraAkciza nvarchar(10) NULL
)
GO

-- Code lists.
CREATE TABLE dbo.Zemlje (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL
)
GO

CREATE TABLE dbo.Valute (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL
)
GO

CREATE TABLE dbo.Carinarnice (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL
)
GO

CREATE TABLE dbo.JediniceMere (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL
)
GO

CREATE TABLE dbo.VrstePakovanja (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL
)
GO

CREATE TABLE dbo.Adresar (
    AdresarID int NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL,
    Adresa nvarchar(200) NULL,
    Mesto nvarchar(100) NULL,
    Zemlja nvarchar(3) NULL,
    PIB nvarchar(13) NULL
)
GO

CREATE TABLE dbo.KoletarnaTaksa (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL,
    Iznos decimal(18,4) NULL
)
GO

CREATE TABLE dbo.TroskoviR44 (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL,
    CarinaPorez int NULL,
    TipTroska int NULL
)
GO

CREATE TABLE dbo.Povlastice (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(300) NULL
)
GO

CREATE TABLE dbo.PovlasticeEU (
    Sifra nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(300) NULL
)
GO

CREATE TABLE dbo.Porezi (
    SifraPorez nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL,
    IznosPorez decimal(18,4) NULL
)
GO

CREATE TABLE dbo.Akcize (
    SifraAkciza nvarchar(10) NOT NULL PRIMARY KEY,
    Naziv nvarchar(200) NULL,
    AkcizaIznos decimal(18,4) NULL,
    AkcizaJM nvarchar(10) NULL,
    AkcizaProcenat decimal(18,4) NULL
)
GO

CREATE TABLE dbo.PPDazbine (
    TarifnaOznaka nvarchar(20) NOT NULL,
    PPDazbina decimal(18,4) NULL,
    PPJM nvarchar(10) NULL
)
GO

CREATE TABLE dbo.SezonskeStope (
    TarifnaOznaka nvarchar(20) NOT NULL,
    SezonskaStopa decimal(18,4) NULL,
    SStpDatumOD nvarchar(10) NULL,
    SStpDatumDO nvarchar(10) NULL
)
GO

CREATE TABLE dbo.PovlasticaStopa (
    TarifnaOznaka nvarchar(20) NOT NULL,
    Zemlja nvarchar(5) NOT NULL,
    Povlastica nvarchar(10) NULL,
    Stopa decimal(18,4) NULL
)
GO

CREATE TABLE dbo.Kvote (
    BrojKvote nvarchar(10) NOT NULL,
    TarifnaOznaka nvarchar(20) NULL,
    Opis nvarchar(500) NULL,
    DatumOD datetime NULL,
    DatumDO datetime NULL
)
GO

CREATE TABLE dbo.CTPosebneOznake (
    TarifnaOznaka nvarchar(20) NOT NULL,
    Oznaka nvarchar(10) NOT NULL,
    Opis nvarchar(500) NULL
)
GO

CREATE TABLE dbo.NaknadaRezerve (
    TarifnaOznaka nvarchar(20) NOT NULL,
    Iznos decimal(18,4) NULL,
    JM nvarchar(10) NULL
)
GO

CREATE TABLE dbo.NaknadaEE (
    TarifnaOznaka nvarchar(20) NOT NULL,
    Iznos decimal(18,4) NULL,
    JM nvarchar(10) NULL
)
GO

CREATE TABLE dbo.NaknadaEkoTaksa (
    TarifnaOznaka nvarchar(20) NOT NULL,
    Iznos decimal(18,4) NULL,
    JM nvarchar(10) NULL
)
GO

CREATE TABLE dbo.KodeksSifara (
    Rubrika nvarchar(10) NOT NULL,
    Sifra nvarchar(10) NOT NULL,
    Naziv nvarchar(500) NULL
)
GO

CREATE TABLE dbo.Otrovi (
    Sifra nvarchar(20) NOT NULL,
    Naziv nvarchar(500) NULL,
    TarifnaOznaka nvarchar(20) NULL
)
GO

CREATE TABLE dbo.ZemljeEU (
    Sifra nvarchar(3) NOT NULL PRIMARY KEY,
    Naziv nvarchar(100) NULL
)
GO

CREATE TABLE dbo.ZemljeEAEU (
    Sifra nvarchar(3) NOT NULL PRIMARY KEY,
    Naziv nvarchar(100) NULL
)
GO

CREATE TABLE dbo.EUPovlastica (
    SifraPovlastice nvarchar(10) NOT NULL,
    TarifnaOznaka nvarchar(20) NOT NULL,
    EUStopa decimal(18,4) NULL,
    EUPovlasticaIznos decimal(18,4) NULL
)
GO

-- Goods code lists of clients (by PIB) and KC code lists (by PIB and procedure).
CREATE TABLE dbo.SifarnikRobe (
    RobaID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PIB nvarchar(13) NOT NULL,
    Sifra nvarchar(50) NULL,
    Naziv nvarchar(500) NULL,
    TarifnaOznaka nvarchar(20) NULL
)
GO

CREATE TABLE dbo.SifarnikKC (
    RobaID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PIB nvarchar(13) NOT NULL,
    Postupak nvarchar(10) NOT NULL,
    Sifra nvarchar(50) NULL,
    Naziv nvarchar(500) NULL,
    TarifnaOznaka nvarchar(20) NULL
)
GO

-- Field settings and duties per procedure.
CREATE TABLE dbo.PodesavanjeRubrika (
    PostupakID int NOT NULL,
    Rubrika nvarchar(20) NOT NULL,
    Obavezna bit NULL,
    Vidljiva bit NULL,
    PodrazumevanaVrednost nvarchar(200) NULL,
    CONSTRAINT PK_PodesavanjeRubrika PRIMARY KEY (PostupakID, Rubrika)
)
GO

CREATE TABLE dbo.PostupakDazbine (
    PostupakID int NOT NULL,
    Dazbina nvarchar(10) NOT NULL,
    NacinPlacanja nvarchar(2) NULL,
    CONSTRAINT PK_PostupakDazbine PRIMARY KEY (PostupakID, Dazbina)
)
GO

-- Print layouts of the forms and the fields of each layout.
CREATE TABLE dbo.PodesavanjeStampa (
    PodesavanjeID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ObrazacID int NOT NULL,
    Naziv nvarchar(100) NULL,
    Stampac nvarchar(200) NULL,
    Korisnik nvarchar(50) NULL,
    Podrazumevano bit NOT NULL
)
GO

CREATE TABLE dbo.RubrikeStampa (
    PodesavanjeID int NOT NULL,
    Oznaka nvarchar(50) NOT NULL,
    Polja nvarchar(max) NOT NULL,
    PozicijaX int NOT NULL,
    PozicijaY int NOT NULL,
    Sirina int NOT NULL,
    Visina int NOT NULL,
    NazivFonta nvarchar(100) NOT NULL,
    VelicinaFonta int NOT NULL,
    StilFonta int NOT NULL,
    Uravnanje int NOT NULL,
    ZnakSpajanje nvarchar(10) NOT NULL,
    indeks int NULL
)
GO
