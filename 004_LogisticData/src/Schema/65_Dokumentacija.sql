-- The documents of every kind in one list: declarations (kind 1), summary declarations (2), CMR (5),
-- EUR (6), CIM (7), AWB (8), FBL (9) and CT2 (10), with the dates the overview filters on (Datum,
-- Datum2, DatumCarinskeOznake) and the customs mark ("" for a document without one). It runs after
-- 60_Pregled.sql, which creates the CMR, CIM and AWB tables and the customs mark's columns.
CREATE VIEW dbo.vDokumentacija AS
SELECT d.BrojDokumenta, 1 AS VrstaDokumentaID, d.BrojOriginalDokumenta, d.OrgJedID, d.KorisnikID,
       d.TipDokumenta, d.EPDStatus, d.Datum, d.Pozicija, d.Opis, d.Napomena, d.BrojAgenta,
       d.Datum2, d.Postupak, ISNULL(d.CarinskaOznaka, '') AS CarinskaOznaka, d.DatumCarinskeOznake
FROM dbo.Deklaracija d
UNION ALL
SELECT s.BrojDokumenta, 2 AS VrstaDokumentaID, s.BrojOriginalDokumenta, s.OrgJedID, s.KorisnikID,
       s.TipDokumenta, s.EPDStatus, s.Datum, s.Pozicija, s.Opis, s.Napomena, NULL AS BrojAgenta,
       s.Datum2, s.Postupak, ISNULL(s.CarinskaOznaka, '') AS CarinskaOznaka, s.DatumCarinskeOznake
FROM dbo.SazetaDeklaracija s
UNION ALL
SELECT c.BrojDokumenta, 5 AS VrstaDokumentaID, c.BrojOriginalDokumenta, c.OrgJedID, c.KorisnikID,
       c.TipDokumenta, c.EPDStatus, c.Datum, c.Pozicija, c.Opis, c.Napomena, NULL AS BrojAgenta,
       c.Datum2, c.Postupak, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.CMR c
UNION ALL
SELECT e.BrojDokumenta, 6 AS VrstaDokumentaID, e.BrojOriginalDokumenta, e.OrgJedID, e.KorisnikID,
       e.TipDokumenta, NULL AS EPDStatus, e.Datum, e.Pozicija, e.Opis, e.Napomena, NULL AS BrojAgenta,
       NULL AS Datum2, e.Postupak, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.EUR e
UNION ALL
SELECT ci.BrojDokumenta, 7 AS VrstaDokumentaID, ci.BrojOriginalDokumenta, ci.OrgJedID, ci.KorisnikID,
       ci.TipDokumenta, ci.EPDStatus, ci.Datum, ci.Pozicija, ci.Opis, ci.Napomena, NULL AS BrojAgenta,
       ci.Datum2, ci.Postupak, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.CIM ci
UNION ALL
SELECT a.BrojDokumenta, 8 AS VrstaDokumentaID, a.BrojOriginalDokumenta, a.OrgJedID, a.KorisnikID,
       a.TipDokumenta, a.EPDStatus, a.Datum, a.Pozicija, a.Opis, a.Napomena, NULL AS BrojAgenta,
       a.Datum2, a.Postupak, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.AWB a
UNION ALL
SELECT f.BrojDokumenta, 9 AS VrstaDokumentaID, f.BrojOriginalDokumenta, f.OrgJedID, f.KorisnikID,
       f.TipDokumenta, f.EPDStatus, f.Datum, f.Pozicija, f.Opis, f.Napomena, NULL AS BrojAgenta,
       f.Datum2, f.Postupak, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.FBL f
UNION ALL
SELECT ct.BrojDokumenta, 10 AS VrstaDokumentaID, ct.BrojOriginalDokumenta, ct.OrgJedID, ct.KorisnikID,
       ct.TipDokumenta, ct.EPDStatus, ct.Datum, ct.Pozicija, ct.Opis, ct.Napomena, NULL AS BrojAgenta,
       ct.Datum2, ct.Postupak, '' AS CarinskaOznaka, NULL AS DatumCarinskeOznake
FROM dbo.CT2 ct
GO
