-- WIC vendor-management database: the tables that this library's datasets read and write.
-- Plain T-SQL that SQL Server and the stand-in in stubs/SqlServer both load; a table comes after the tables it references.

-- FI (FIDataset's FI table); VendorManagementUtility.UpdateFIForComplianceBuy sets ComplianceBuyIn.
CREATE TABLE [FI] (
    [ID] uniqueidentifier NOT NULL,
    [FI_Nr] varchar(10) NOT NULL,
    [Cln_ID] uniqueidentifier NOT NULL,
    [SFI_ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier,
    [Part_ID] uniqueidentifier,
    [Stfp_ID] uniqueidentifier NOT NULL,
    [PRX_ID] uniqueidentifier,
    [CreateDt] datetimeoffset,
    [ExpirationDt] datetimeoffset,
    [FirstUseDt] datetimeoffset,
    [LastUseDt] datetimeoffset,
    [RedemptionDt] datetimeoffset,
    [RedemptionAmt] money,
    [NotToExceedAmt] money,
    [AvgPriceAmt] money,
    [VoidReasonCd] char(4),
    [VoidDt] datetimeoffset,
    [ReissuedFIIn] bit NOT NULL,
    [ComplianceBuyIn] bit NOT NULL,
    [BankExtractIn] bit NOT NULL,
    [BankExtractCtr] smallint NOT NULL,
    [BankExtractDt] datetimeoffset,
    [OriginalFINr] varchar(10),
    [MailedIn] bit NOT NULL,
    [BankRejectDt] datetimeoffset,
    [BankRejectCd] char(4),
    [BankRejectAmt] money,
    [BankPayRequestDt] datetimeoffset,
    [RebateProcDt] datetimeoffset,
    [DBSource] varchar(255),
    [ReissuedToVendorIn] bit NOT NULL,
    [CheckMailedRsnCd] char(4),
    [FISeqNr] tinyint NOT NULL,
    [ProrationOverrideCd] char(4),
    [ProrationCd] char(4),
    [DirectShipIn] bit NOT NULL,
    [CashValueVoucherIn] bit NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    PRIMARY KEY ([ID])
);

-- Shared tables: owners, chains and vendors, which several datasets read and write.

-- End of shared tables.

-- Read-only lists (issue 3).

-- End of read-only lists.

-- Peer groups and group training (issue 4).

-- End of peer groups and group training.

-- Owners (issue 5).

-- End of owners.

-- Price surveys (issue 6).

-- End of price surveys.

-- RSR data (issue 8).

-- End of RSR data.

-- Vendor records (issue 7).

-- End of vendor records.
