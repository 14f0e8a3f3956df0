-- The documents of every kind in one list: declarations (kind 1) and summary declarations (kind 2).
-- Part 6 adds the other kinds of documents to this view.
CREATE VIEW dbo.vDokumentacija AS
SELECT d.BrojDokumenta, 1 AS VrstaDokumentaID, d.BrojOriginalDokumenta, d.OrgJedID, d.KorisnikID,
       d.TipDokumenta, d.EPDStatus, d.Datum, d.Pozicija, d.Opis, d.Napomena, d.BrojAgenta
FROM dbo.Deklaracija d
UNION ALL
SELECT s.BrojDokumenta, 2 AS VrstaDokumentaID, s.BrojOriginalDokumenta, s.OrgJedID, s.KorisnikID,
       s.TipDokumenta, s.EPDStatus, s.Datum, s.Pozicija, s.Opis, s.Napomena, NULL AS BrojAgenta
FROM dbo.SazetaDeklaracija s
GO
