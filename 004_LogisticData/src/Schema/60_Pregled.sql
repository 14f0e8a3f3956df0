-- Part 6: the customs mark of declarations and summary declarations; the CMR, CIM and AWB documents
-- (DSCMR, DSCIM, DSAWB); the kinds of documents; the regulations and forms libraries; the views of
-- all documents for the reports (vSvaDokumenta) and of the NAP overview (vDeklaracijaNAP); the
-- functions that the reports' SQL calls. Kinds of documents: 1 declaration, 2 summary declaration,
-- 5 CMR, 6 EUR, 7 CIM, 8 AWB, 9 FBL, 10 CT2.
ALTER TABLE dbo.Deklaracija ADD CarinskaOznaka nvarchar(max) NULL
GO
ALTER TABLE dbo.Deklaracija ADD DatumCarinskeOznake datetime NULL
GO
ALTER TABLE dbo.SazetaDeklaracija ADD CarinskaOznaka nvarchar(max) NULL
GO
ALTER TABLE dbo.SazetaDeklaracija ADD DatumCarinskeOznake datetime NULL
GO

CREATE TABLE dbo.CMR (
    BrojDokumenta nvarchar(50) NOT NULL,
    BrojOriginalDokumenta nvarchar(max),
    OrgJedID nvarchar(max),
    KorisnikID nvarchar(max),
    TipDokumenta tinyint,
    EPDStatus int,
    VrstaDokumentaID int,
    Datum datetime,
    Datum2 datetime,
    Pozicija nvarchar(max),
    Opis nvarchar(max),
    Postupak int,
    Napomena nvarchar(max),
    RUB1P1 nvarchar(max),
    RUB1P2 nvarchar(max),
    RUB1P3 nvarchar(max),
    RUB1P4 nvarchar(max),
    RUB1P5 nvarchar(max),
    RUB1P6 nvarchar(max),
    RUB1P7 nvarchar(max),
    RUB2P1 nvarchar(max),
    RUB2P2 nvarchar(max),
    RUB2P3 nvarchar(max),
    RUB2P4 nvarchar(max),
    RUB2P5 nvarchar(max),
    RUB3P1 nvarchar(max),
    RUB3P2 nvarchar(max),
    RUB3P3 nvarchar(max),
    RUB3P4 nvarchar(max),
    RUB3P5 nvarchar(max),
    RUB4P1 nvarchar(max),
    RUB4P2 nvarchar(max),
    RUB5P1 nvarchar(max),
    RUB6P1 nvarchar(max),
    RUB7P1 nvarchar(max),
    RUB8P1 nvarchar(max),
    RUB9P1 nvarchar(max),
    RUB10P1 nvarchar(max),
    RUB11P1 nvarchar(max),
    RUB12P1 nvarchar(max),
    RUBRAZP1 nvarchar(max),
    RUBRAZP2 nvarchar(max),
    RUBBRP1 nvarchar(max),
    RUBBRP2 nvarchar(max),
    RUBSLP1 nvarchar(max),
    RUBSLP2 nvarchar(max),
    RUBADRP1 nvarchar(max),
    RUBADRP2 nvarchar(max),
    RUB13P1 nvarchar(max),
    RUB14P1 nvarchar(max),
    RUB14P2 nvarchar(max),
    RUB15P1 nvarchar(max),
    RUB15P2 nvarchar(max),
    RUB16P1 nvarchar(max),
    RUB16P2 nvarchar(max),
    RUB16P3 nvarchar(max),
    RUB16P4 nvarchar(max),
    RUB16P5 nvarchar(max),
    RUB17P1 nvarchar(max),
    RUB17P2 nvarchar(max),
    RUB17P3 nvarchar(max),
    RUB17P4 nvarchar(max),
    RUB17P5 nvarchar(max),
    RUB18P1 nvarchar(max),
    RUB18P2 nvarchar(max),
    RUB18P3 nvarchar(max),
    RUB19P1 nvarchar(max),
    RUB20P1 nvarchar(max),
    RUB20P2 nvarchar(max),
    RUB20P3 nvarchar(max),
    RUB20P4 nvarchar(max),
    RUB20P5 nvarchar(max),
    RUB20P6 nvarchar(max),
    RUB20P7 nvarchar(max),
    RUB20P8 nvarchar(max),
    RUB20P9 nvarchar(max),
    RUB20P10 nvarchar(max),
    RUB20P11 nvarchar(max),
    RUB20P12 nvarchar(max),
    RUB20P13 nvarchar(max),
    RUB20P14 nvarchar(max),
    RUB20P15 nvarchar(max),
    RUB20P16 nvarchar(max),
    RUB20P17 nvarchar(max),
    RUB20P18 nvarchar(max),
    RUB20P19 nvarchar(max),
    RUB20P20 nvarchar(max),
    RUB20P21 nvarchar(max),
    RUB20P22 nvarchar(max),
    RUB20P23 nvarchar(max),
    RUB20P24 nvarchar(max),
    RUB21P1 nvarchar(max),
    RUB21P2 nvarchar(max),
    RUB22P1 nvarchar(max),
    RUB23P1 nvarchar(max),
    RUB24P1 nvarchar(max),
    RUB24P2 nvarchar(max),
    RUBCMRP1 nvarchar(max),
    RUB24P3 nvarchar(max),
    Izmena rowversion,
    CONSTRAINT PK_CMR PRIMARY KEY (BrojDokumenta)
)
GO

CREATE TABLE dbo.CIM (
    BrojDokumenta nvarchar(50) NOT NULL,
    BrojOriginalDokumenta nvarchar(max),
    OrgJedID nvarchar(max),
    KorisnikID nvarchar(max),
    TipDokumenta tinyint,
    EPDStatus int,
    VrstaDokumentaID int,
    Datum datetime,
    Datum2 datetime,
    Pozicija nvarchar(max),
    Opis nvarchar(max),
    Postupak int,
    Napomena nvarchar(max),
    RUB1P1 nvarchar(max),
    RUB1P2 nvarchar(max),
    RUB1P3 nvarchar(max),
    RUB1P4 nvarchar(max),
    RUB1P5 nvarchar(max),
    RUB1P6 nvarchar(max),
    RUB1P7 nvarchar(max),
    RUB1P8 nvarchar(max),
    RUB1P9 nvarchar(max),
    RUB2P1 nvarchar(max),
    RUB3P1 nvarchar(max),
    RUB4P1 nvarchar(max),
    RUB4P2 nvarchar(max),
    RUB4P3 nvarchar(max),
    RUB4P4 nvarchar(max),
    RUB4P5 nvarchar(max),
    RUB4P6 nvarchar(max),
    RUB4P7 nvarchar(max),
    RUB4P8 nvarchar(max),
    RUB4P9 nvarchar(max),
    RUB5P1 nvarchar(max),
    RUB6P1 nvarchar(max),
    RUB7P1 nvarchar(max),
    RUB8P1 nvarchar(max),
    RUB9P1 nvarchar(max),
    RUB10P1 nvarchar(max),
    RUB10P2 nvarchar(max),
    RUB10P3 nvarchar(max),
    RUB11P1 nvarchar(max),
    RUB12P1 nvarchar(max),
    RUB12P2 nvarchar(max),
    RUB12P3 nvarchar(max),
    RUB12P4 nvarchar(max),
    RUB12P5 nvarchar(max),
    RUB12P6 nvarchar(max),
    RUB12P7 nvarchar(max),
    RUB12P8 nvarchar(max),
    RUB13P1 nvarchar(max),
    RUB14P1 nvarchar(max),
    RUB14P2 nvarchar(max),
    RUB15P1 nvarchar(max),
    RUB16P1 nvarchar(max),
    RUB16P2 nvarchar(max),
    RUB16P3 nvarchar(max),
    RUB16P4 nvarchar(max),
    RUB16P5 nvarchar(max),
    RUB16P6 nvarchar(max),
    RUB16P7 nvarchar(max),
    RUB17P1 nvarchar(max),
    RUB18P1 nvarchar(max),
    RUB20P1 nvarchar(max),
    RUB20P2 nvarchar(max),
    RUB20P3 nvarchar(max),
    RUB20P4 nvarchar(max),
    RUB20P5 nvarchar(max),
    RUB20P6 nvarchar(max),
    RUB20P7 nvarchar(max),
    RUB20P8 nvarchar(max),
    RUB21P1 nvarchar(max),
    RUB22P1 nvarchar(max),
    RUB23P1 nvarchar(max),
    RUB24P1 nvarchar(max),
    RUB24P2 nvarchar(max),
    RUB24P3 nvarchar(max),
    RUB24P4 nvarchar(max),
    RUB24P5 nvarchar(max),
    RUB24P6 nvarchar(max),
    RUB25P1 nvarchar(max),
    RUB26P1 nvarchar(max),
    RUB26P2 nvarchar(max),
    RUB26P3 nvarchar(max),
    RUB26P4 nvarchar(max),
    RUB27P1 nvarchar(max),
    RUB27P2 nvarchar(max),
    RUB27P3 nvarchar(max),
    RUB27P4 nvarchar(max),
    RUB28P1 nvarchar(max),
    RUB28P2 nvarchar(max),
    RUB28P3 nvarchar(max),
    RUB28P4 nvarchar(max),
    RUB29P1 nvarchar(max),
    RUB30P1 nvarchar(max),
    RUB30P2 nvarchar(max),
    RUB50P1 nvarchar(max),
    RUB51P1 nvarchar(max),
    RUB51P2 nvarchar(max),
    RUB51P3 nvarchar(max),
    RUB51P4 nvarchar(max),
    RUB51P5 nvarchar(max),
    RUB51P6 nvarchar(max),
    RUB51P7 nvarchar(max),
    RUB51P8 nvarchar(max),
    RUB51P9 nvarchar(max),
    RUB56P1 nvarchar(max),
    RUB57P1 nvarchar(max),
    RUB57P2 nvarchar(max),
    RUB57P3 nvarchar(max),
    RUB58P1 nvarchar(max),
    RUB59P1 nvarchar(max),
    Izmena rowversion,
    CONSTRAINT PK_CIM PRIMARY KEY (BrojDokumenta)
)
GO

CREATE TABLE dbo.AWB (
    BrojDokumenta nvarchar(50) NOT NULL,
    BrojOriginalDokumenta nvarchar(max),
    OrgJedID nvarchar(max),
    KorisnikID nvarchar(max),
    TipDokumenta tinyint,
    EPDStatus int,
    ERPStatus int,
    VrstaDokumentaID int,
    Datum datetime,
    Datum2 datetime,
    Pozicija nvarchar(max),
    Opis nvarchar(max),
    Postupak int,
    Napomena nvarchar(max),
    ShipperR1 nvarchar(max),
    ShipperR2 nvarchar(max),
    ShipperR3 nvarchar(max),
    ShipperR4 nvarchar(max),
    ShipperR5 nvarchar(max),
    ShipperR6 nvarchar(max),
    ConsigneeR1 nvarchar(max),
    ConsigneeR2 nvarchar(max),
    ConsigneeR3 nvarchar(max),
    ConsigneeR4 nvarchar(max),
    ConsigneeR5 nvarchar(max),
    ConsigneeR6 nvarchar(max),
    IssuingAgentR1 nvarchar(max),
    IssuingAgentR2 nvarchar(max),
    IATAR1 nvarchar(max),
    AccountNoR1 nvarchar(max),
    AccountInfoR1 nvarchar(max),
    AirportR1 nvarchar(max),
    ToR1 nvarchar(max),
    FirstCarrierR1 nvarchar(max),
    ToR2 nvarchar(max),
    ByR2 nvarchar(max),
    ToR3 nvarchar(max),
    ByR3 nvarchar(max),
    CurrencyR1 nvarchar(max),
    CHGSR1 nvarchar(max),
    PPDR1 nvarchar(max),
    COLLR1 nvarchar(max),
    PPDR2 nvarchar(max),
    COLLR2 nvarchar(max),
    ValCarriageR1 nvarchar(max),
    ValCustomsR1 nvarchar(max),
    AirportDestR1 nvarchar(max),
    ReqFlightR1 nvarchar(max),
    AmountInsurR1 nvarchar(max),
    HandInfoR1 nvarchar(max),
    RCPR1 nvarchar(max),
    GrossR1 nvarchar(max),
    KgLbR1 nvarchar(max),
    RateClassR1 nvarchar(max),
    CommodityR1 nvarchar(max),
    ChWeightR1 nvarchar(max),
    RateR1 nvarchar(max),
    TotalR1 nvarchar(max),
    TotalR2 nvarchar(max),
    NatQuanGoodsR1 nvarchar(max),
    PrepaidR1 nvarchar(max),
    CollectR1 nvarchar(max),
    OthChrAgentR1 nvarchar(max),
    OthChrAgentR2 nvarchar(max),
    OuthChrCarrierR1 nvarchar(max),
    OuthChrCarrierR2 nvarchar(max),
    TotalPrepaidR1 nvarchar(max),
    TotalCollectR1 nvarchar(max),
    OtherChrR1 nvarchar(max),
    SngShipperR1 nvarchar(max),
    ExecDateR1 nvarchar(max),
    ExecPlcR1 nvarchar(max),
    SignatureR1 nvarchar(max),
    Izmena rowversion,
    ReqFlightR2 nvarchar(max),
    AWBNum1 nvarchar(max),
    AWBNum2 nvarchar(max),
    AWBNum3 nvarchar(max),
    IssuedBy nvarchar(max),
    GrossR2 nvarchar(max),
    RCPR2 nvarchar(max),
    DodatniTekst nvarchar(max),
    CONSTRAINT PK_AWB PRIMARY KEY (BrojDokumenta)
)
GO

CREATE TABLE dbo.VrstaDokumenta (
    VrstaDokumentaID int NOT NULL,
    Naziv nvarchar(100) NOT NULL,
    CONSTRAINT PK_VrstaDokumenta PRIMARY KEY (VrstaDokumentaID)
)
GO

-- Regulations and forms: the file's bytes with its name and kind (the group's VrstaID of Grupe).
CREATE TABLE dbo.Propisi (
    PropisID nvarchar(50) NOT NULL,
    Naziv nvarchar(max),
    VrstaPropisaID int,
    TipPropisa int,
    PropisDATA varbinary(max),
    CONSTRAINT PK_Propisi PRIMARY KEY (PropisID)
)
GO

CREATE TABLE dbo.Formulari (
    FormularID nvarchar(50) NOT NULL,
    Putanja nvarchar(max),
    Naziv nvarchar(max),
    VrstaFormularaID int,
    TipFormulara int,
    FormularDATA varbinary(max),
    CONSTRAINT PK_Formulari PRIMARY KEY (FormularID)
)
GO

-- A tariff number of ten digits as 4-2-2-2 digits: 8471300000 gives 8471 30 00 00.
CREATE FUNCTION dbo.ufn_FormatTarifniBroj(@TarifniBroj nvarchar(20)) RETURNS nvarchar(30) AS
BEGIN
    RETURN (RTRIM(SUBSTRING(@TarifniBroj, 1, 4) + ' ' + SUBSTRING(@TarifniBroj, 5, 2) + ' ' + SUBSTRING(@TarifniBroj, 7, 2) + ' ' + SUBSTRING(@TarifniBroj, 9, 2)))
END
GO

-- The number of items of a declaration (kind 1) or summary declaration (kind 2); 0 for other kinds.
CREATE FUNCTION dbo.ufn_VratiBrojNaimenovanja(@BrojDokumenta nvarchar(50), @VrstaDokumentaID int) RETURNS int AS
BEGIN
    RETURN (CASE @VrstaDokumentaID
                WHEN 1 THEN (SELECT COUNT(*) FROM dbo.DeklaracijaNaimenovanje WHERE BrojDeklaracije = @BrojDokumenta)
                WHEN 2 THEN (SELECT COUNT(*) FROM dbo.SazetaDeklaracijaNaimenovanje WHERE BrojDeklaracije = @BrojDokumenta)
                ELSE 0
            END)
END
GO

-- All documents, one row a document, with the columns of the reports: the dates, the procedure, field A
-- (RUBAP2) and the customs mark ("" for a document without one).
CREATE VIEW dbo.vSvaDokumenta AS
SELECT d.BrojDokumenta, 1 AS VrstaDokumentaID, d.BrojOriginalDokumenta, d.OrgJedID, d.KorisnikID,
       d.TipDokumenta, d.EPDStatus, d.Datum, d.Datum2, d.Pozicija, d.Opis, d.Napomena, d.Postupak,
       d.RUBAP2, ISNULL(d.CarinskaOznaka, '') AS CarinskaOznaka, d.DatumCarinskeOznake
FROM dbo.Deklaracija d
UNION ALL
SELECT s.BrojDokumenta, 2 AS VrstaDokumentaID, s.BrojOriginalDokumenta, s.OrgJedID, s.KorisnikID,
       s.TipDokumenta, s.EPDStatus, s.Datum, s.Datum2, s.Pozicija, s.Opis, s.Napomena, s.Postupak,
       s.RUBAP2, ISNULL(s.CarinskaOznaka, '') AS CarinskaOznaka, s.DatumCarinskeOznake
FROM dbo.SazetaDeklaracija s
UNION ALL
SELECT c.BrojDokumenta, 5 AS VrstaDokumentaID, c.BrojOriginalDokumenta, c.OrgJedID, c.KorisnikID,
       c.TipDokumenta, c.EPDStatus, c.Datum, c.Datum2, c.Pozicija, c.Opis, c.Napomena, c.Postupak,
       NULL AS RUBAP2, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.CMR c
UNION ALL
SELECT e.BrojDokumenta, 6 AS VrstaDokumentaID, e.BrojOriginalDokumenta, e.OrgJedID, e.KorisnikID,
       e.TipDokumenta, NULL AS EPDStatus, e.Datum, NULL AS Datum2, e.Pozicija, e.Opis, e.Napomena, e.Postupak,
       NULL AS RUBAP2, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.EUR e
UNION ALL
SELECT ci.BrojDokumenta, 7 AS VrstaDokumentaID, ci.BrojOriginalDokumenta, ci.OrgJedID, ci.KorisnikID,
       ci.TipDokumenta, ci.EPDStatus, ci.Datum, ci.Datum2, ci.Pozicija, ci.Opis, ci.Napomena, ci.Postupak,
       NULL AS RUBAP2, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.CIM ci
UNION ALL
SELECT a.BrojDokumenta, 8 AS VrstaDokumentaID, a.BrojOriginalDokumenta, a.OrgJedID, a.KorisnikID,
       a.TipDokumenta, a.EPDStatus, a.Datum, a.Datum2, a.Pozicija, a.Opis, a.Napomena, a.Postupak,
       NULL AS RUBAP2, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.AWB a
UNION ALL
SELECT f.BrojDokumenta, 9 AS VrstaDokumentaID, f.BrojOriginalDokumenta, f.OrgJedID, f.KorisnikID,
       f.TipDokumenta, f.EPDStatus, f.Datum, f.Datum2, f.Pozicija, f.Opis, f.Napomena, f.Postupak,
       NULL AS RUBAP2, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.FBL f
UNION ALL
SELECT ct.BrojDokumenta, 10 AS VrstaDokumentaID, ct.BrojOriginalDokumenta, ct.OrgJedID, ct.KorisnikID,
       ct.TipDokumenta, ct.EPDStatus, ct.Datum, ct.Datum2, ct.Pozicija, ct.Opis, ct.Napomena, ct.Postupak,
       NULL AS RUBAP2, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.CT2 ct
GO

-- The declarations of the NAP overview with their EPD status, control number and KC date.
CREATE VIEW dbo.vDeklaracijaNAP AS
SELECT BrojDokumenta, 1 AS VrstaDokumentaID, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus,
       Datum, Datum2, Pozicija, Opis, Napomena, Postupak, BrojAgenta, NAPBrojKontrolnik, KCDatum, KCStatus,
       ISNULL(CarinskaOznaka, '') AS CarinskaOznaka, DatumCarinskeOznake
FROM dbo.Deklaracija
GO
