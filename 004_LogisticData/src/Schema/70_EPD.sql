-- Electronic filing (EPD) and NAP: the declaration's NAP columns and the NAP messages.
-- EPDStatus of Deklaracija and SazetaDeklaracija is the regular EPD status: 11 marked for control,
-- 12 marked for forwarding, 13 forwarded.
ALTER TABLE dbo.Deklaracija ADD ScenarioID nvarchar(36) NULL
GO
ALTER TABLE dbo.Deklaracija ADD PackageID nvarchar(36) NULL
GO
-- NAP status: KONT (for control), PROS (for forwarding), a status containing POSLAT while it is sent,
-- GRESKA, or what the customs system answered.
ALTER TABLE dbo.Deklaracija ADD NAPStatus nvarchar(50) NULL
GO
-- The last NAP message text for the declaration.
ALTER TABLE dbo.Deklaracija ADD NAP nvarchar(max) NULL
GO
ALTER TABLE dbo.Deklaracija ADD Autorizovan int NULL
GO
-- Status messages of NAP. Potvrdjena: 0 as saved or when the confirmation failed (to be confirmed
-- again), 1 when its receipt was confirmed.
CREATE TABLE dbo.NAPPoruka (
    PorukaID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Operacija nvarchar(50) NOT NULL,
    MessageID nvarchar(100) NOT NULL,
    TipPoruke nvarchar(50) NOT NULL,
    Rezultat nvarchar(50) NOT NULL,
    SifraPoruke nvarchar(50) NOT NULL,
    Opis nvarchar(max) NOT NULL,
    Datum datetime NOT NULL,
    DatumNAP datetime NOT NULL,
    PackageID nvarchar(36) NULL,
    ScenarioID nvarchar(36) NULL,
    BrojDokumenta nvarchar(50) NULL,
    KorisnikID nvarchar(50) NULL,
    ErrCode nvarchar(50) NULL,
    ErrType nvarchar(50) NULL,
    ErrDescr nvarchar(max) NULL,
    Prilog nvarchar(max) NULL,
    BrojKontrolnik nvarchar(24) NULL,
    LG nvarchar(50) NULL,
    Potvrdjena bit NULL
)
GO
