-- Part 8: the exchange with the ERP.
-- ERPStatus of a declaration or summary declaration: 0 or NULL not for the ERP, 1 marked for the
-- ERP, 2 handed over. ERPStatus of an SS order (column of part 5): 0 in preparation, 1 marked for
-- the ERP, 2 handed over, 3 confirmed by the ERP, 4 cancelled by the ERP; its StatusNaloga:
-- 0 open, 1 confirmed, 2 cancelled; its AzuriranERP: 1 while a change from the ERP is not reviewed.
-- The customs mark (CarinskaOznaka) of both comes with 60_Pregled.sql.
ALTER TABLE dbo.Deklaracija ADD ERPStatus int
GO
ALTER TABLE dbo.SazetaDeklaracija ADD ERPStatus int
GO

-- The org units a document goes to through the ERP, per kind (1 declaration, 2 summary declaration,
-- numbered apart); Status 1 once it is handed over.
CREATE TABLE dbo.ERPPrimalac (
    BrojDokumenta nvarchar(50) NOT NULL,
    OrgJedID nvarchar(50) NOT NULL,
    VrstaDokumentaID int NOT NULL,
    Status bit,
    CONSTRAINT PK_ERPPrimalac PRIMARY KEY (BrojDokumenta, VrstaDokumentaID, OrgJedID)
)
GO

-- The org units a clearance order goes to through the ERP; Status 1 once it is handed over.
CREATE TABLE dbo.ERPPrimalacNalog (
    NalogID nvarchar(50) NOT NULL,
    OrgJedID nvarchar(50) NOT NULL,
    Status bit,
    CONSTRAINT PK_ERPPrimalacNalog PRIMARY KEY (NalogID, OrgJedID)
)
GO

-- The version of an org unit as the ERP sends it.
ALTER TABLE dbo.OrgJed ADD Verzija int
GO
