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

CREATE TABLE [VendorOwner] (
    [ID] uniqueidentifier NOT NULL,
    [Name] varchar(50) NOT NULL,
    [AliasName] varchar(50),
    [OwnershipTypeCd] char(4) NOT NULL,
    [BusinessAreaCode] char(3),
    [BusPhoneNr] char(7),
    [BusPhoneExt] char(5),
    [BusFaxNr] char(7),
    [BusFaxAreaCd] char(3),
    [EmailAddress] varchar(50),
    [TaxID] char(15),
    [ACHBankName] varchar(30),
    [ACHRoutingNumber] varchar(9),
    [ACHAccountNumber] varchar(17),
    [Comment] varchar(8000),
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [ACHAcctTypeCd] char(4),
    PRIMARY KEY ([ID])
);

CREATE TABLE [OwnerAddress] (
    [ID] uniqueidentifier NOT NULL,
    [VOwn_ID] uniqueidentifier NOT NULL,
    [AddressTypeCd] char(4),
    [StreetAddrLine1] varchar(30),
    [StreetAddrLine2] varchar(30),
    [Location] varchar(50),
    [Suite] char(5),
    [POBox] varchar(10),
    [City] varchar(30) NOT NULL,
    [State] char(2) NOT NULL,
    [ZipCode] char(5) NOT NULL,
    [ZipPlus4] char(4),
    [CountyNm] varchar(13),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VOwn_ID]) REFERENCES [VendorOwner] ([ID])
);

CREATE TABLE [OwnerContact] (
    [ID] uniqueidentifier NOT NULL,
    [VOwn_id] uniqueidentifier NOT NULL,
    [FirstName] varchar(30) NOT NULL,
    [LastName] varchar(30) NOT NULL,
    [ContactTypeCd] char(4),
    [ContactTitle] varchar(30),
    [BusPhoneNr] char(7),
    [BusPhoneAreaCd] char(3),
    [BusFaxNr] char(7),
    [BusFaxAreaCd] char(3),
    [EmailAddress] varchar(50),
    [AddressTypeCd] char(4),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VOwn_id]) REFERENCES [VendorOwner] ([ID])
);

CREATE TABLE [VendorChain] (
    [ID] uniqueidentifier NOT NULL,
    [Name] varchar(50) NOT NULL,
    [VOwn_ID] uniqueidentifier,
    [ChainTypeCd] char(4) NOT NULL,
    [BusinessAreaCode] char(3),
    [BusPhoneNr] char(7),
    [BusPhoneExt] char(5),
    [BusFaxNr] char(7),
    [BusFaxAreaCd] char(3),
    [EmailAddress] varchar(50),
    [TaxID] char(15),
    [FFChainID] tinyint,
    [ACHBankName] varchar(30),
    [ACHRoutingNumber] varchar(9),
    [ACHAccountNumber] varchar(17),
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [ACHAcctTypeCd] char(4),
    PRIMARY KEY ([ID])
);

-- Vendor: VendorReadOnlyDataset's VendorReadOnly columns (GroupTrainingDataset's TVendor is a subset).
CREATE TABLE [Vendor] (
    [ID] uniqueidentifier NOT NULL,
    [LA_ID] uniqueidentifier NOT NULL,
    [VOwn_ID] uniqueidentifier,
    [Chain_ID] uniqueidentifier,
    [FFVendorID] int NOT NULL,
    [StoreName] varchar(50) NOT NULL,
    [AliasName] varchar(50),
    [VendorStatusCd] char(4), [ACHDataCd] char(4),
    [RetailCoordinator] varchar(40),
    [RCPhoneAreaCd] char(4),
    [RCPhoneNr] char(7),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [VendorAddress] (
    [ID] uniqueidentifier NOT NULL,
    [AddressTypeCd] char(4) NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [AddressUseCd] char(4) NOT NULL,
    [StreetAddrLine1] varchar(30),
    [StreetAddrLine2] varchar(30),
    [Location] varchar(50),
    [Suite] char(5),
    [POBox] varchar(10),
    [City] varchar(30),
    [State] char(2),
    [ZipCode] char(5),
    [ZipPlus4] char(4),
    [CountyNm] varchar(13),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

-- VendorPGFactors: the peer-group records (VendorPeerGroupDataset's VendorPeerGroup, VendorDataset's VendorPGFactors).
CREATE TABLE [VendorPGFactors] (
    [ID] uniqueidentifier NOT NULL,
    [RecordedDt] datetime NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [PGStoreTypeCd] char(4),
    [PharmacyIn] bit NOT NULL,
    [StructureCd] char(4),
    [NumOfRegisters] tinyint,
    [SqFootage] int,
    [50PercentIn] bit NOT NULL,
    [GeographicCd] char(4),
    [PG_ID] uniqueidentifier,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

-- VendorTraining, TrainingContent, TrainingMethod: GroupTrainingDataset's Training, TrainingContent, TrainingMethod.
CREATE TABLE [VendorTraining] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [RecordedDt] datetime NOT NULL,
    [InteractiveIn] bit,
    [AnnualIn] bit,
    [PlannedDt] datetime,
    [TrainReasonCd] char(4) NOT NULL,
    [OtherReason] varchar(300),
    [CompletedDt] datetime,
    [TrainComment] varchar(max),
    [AttendNr] smallint,
    [TicklerIn] bit,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [TrainingContent] (
    [ID] uniqueidentifier NOT NULL,
    [VT_ID] uniqueidentifier NOT NULL,
    [ContentCd] char(4) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VT_ID]) REFERENCES [VendorTraining] ([ID])
);

CREATE TABLE [TrainingMethod] (
    [ID] uniqueidentifier NOT NULL,
    [VT_ID] uniqueidentifier NOT NULL,
    [DeliveryMethodCd] char(4) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VT_ID]) REFERENCES [VendorTraining] ([ID])
);

-- End of shared tables.

-- Read-only lists (issue 3).

CREATE TABLE [ChainAddress] (
    [ID] uniqueidentifier NOT NULL,
    [Chain_ID] uniqueidentifier NOT NULL,
    [AddressTypeCd] char(4),
    [StreetAddrLine1] varchar(30),
    [StreetAddrLine2] varchar(30),
    [Location] varchar(50),
    [Suite] char(5),
    [POBox] varchar(10),
    [City] varchar(30) NOT NULL,
    [State] char(2) NOT NULL,
    [ZipCode] char(5) NOT NULL,
    [ZipPlus4] char(4),
    [CountyNm] varchar(13),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Chain_ID]) REFERENCES [VendorChain] ([ID])
);

CREATE TABLE [ChainContact] (
    [ID] uniqueidentifier NOT NULL,
    [Chain_ID] uniqueidentifier NOT NULL,
    [FirstName] varchar(30) NOT NULL,
    [LastName] varchar(30) NOT NULL,
    [ContactTypeCd] char(4),
    [ContactTitle] varchar(30),
    [BusPhoneNr] char(7),
    [BusPhoneAreaCd] char(3),
    [BusFaxNr] char(7),
    [BusFaxAreaCd] char(3),
    [EmailAddress] varchar(50),
    [AddressTypeCd] char(4),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Chain_ID]) REFERENCES [VendorChain] ([ID])
);

-- Wholesaler: WholesalersDataset's Wholesaler columns (WholesalerDatasetReadOnly reads a subset).
CREATE TABLE [Wholesaler] (
    [ID] uniqueidentifier NOT NULL,
    [Name] varchar(50) NOT NULL,
    [GroceryIn] bit NOT NULL,
    [PharmacyIn] bit NOT NULL,
    [FormulaIn] bit NOT NULL,
    [BusinessAreaCode] char(3),
    [BusPhoneNr] char(7),
    [BusPhoneExt] char(5),
    [AltBusinessAreaCode] char(3),
    [AltBusPhoneNr] char(7),
    [AltBusPhoneExt] char(5),
    [BusFaxNr] char(7),
    [BusFaxAreaCd] char(3),
    [EmailAddress] varchar(50),
    [TaxID] char(15),
    [LicenseNr] varchar(30),
    [StateAbbreviation] char(2),
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [WholesalerAddress] (
    [ID] uniqueidentifier NOT NULL,
    [Wholesaler_ID] uniqueidentifier NOT NULL,
    [AddressTypeCd] char(4),
    [StreetAddrLine1] varchar(30),
    [StreetAddrLine2] varchar(30),
    [Location] varchar(50),
    [Suite] char(5),
    [POBox] varchar(10),
    [City] varchar(30) NOT NULL,
    [State] char(2) NOT NULL,
    [ZipCode] char(5) NOT NULL,
    [ZipPlus4] char(4),
    [CountyNm] varchar(13),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Wholesaler_ID]) REFERENCES [Wholesaler] ([ID])
);

-- End of read-only lists.

-- Peer groups and group training (issue 4).

-- End of peer groups and group training.

-- Owners (issue 5).

-- CodeType, Code: the code lists; OwnerAddress.AddressTypeCd and Vendor.VendorStatusCd are Code.AssignedCd values.
CREATE TABLE [CodeType] (
    [ID] uniqueidentifier NOT NULL,
    [ShortDc] varchar(25) NOT NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [Code] (
    [ID] uniqueidentifier NOT NULL,
    [CT_ID] uniqueidentifier NOT NULL,
    [AssignedCd] char(4) NOT NULL,
    [ShortDc] varchar(50) NOT NULL,
    [DisplaySeqNr] smallint,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([CT_ID]) REFERENCES [CodeType] ([ID])
);

-- LocalAgency: OwnerVendorList's FFLocalAgencyID, by Vendor.LA_ID.
CREATE TABLE [LocalAgency] (
    [ID] uniqueidentifier NOT NULL,
    [FFLocalAgencyID] smallint NOT NULL,
    PRIMARY KEY ([ID])
);

-- End of owners.

-- Price surveys (issue 6).

-- PeerGroup, ProductContainer, DetailProduct: the look-ups PriceSurveyDataset's read-only columns join
-- (PeerGroupNumber; a container's Name, ContainerSizeCd, Quantity; a product's UPC, Description and cvv flag CVVIn).
CREATE TABLE [PeerGroup] (
    [ID] uniqueidentifier NOT NULL,
    [PeerGroupNumber] tinyint NOT NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [ProductContainer] (
    [ID] uniqueidentifier NOT NULL,
    [Name] varchar(50) NOT NULL,
    [ContainerSizeCd] char(4),
    [Quantity] decimal(9,2),
    PRIMARY KEY ([ID])
);

CREATE TABLE [DetailProduct] (
    [ID] uniqueidentifier NOT NULL,
    [PCon_ID] uniqueidentifier NOT NULL,
    [UPC] varchar(17),
    [Description] varchar(50) NOT NULL,
    [CVVIn] bit NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([PCon_ID]) REFERENCES [ProductContainer] ([ID])
);

CREATE TABLE [SurveyList] (
    [ID] uniqueidentifier NOT NULL,
    [Name] varchar(50) NOT NULL,
    [HasMultiplesIn] bit NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [SurveyListDetail] (
    [ID] uniqueidentifier NOT NULL,
    [SL_ID] uniqueidentifier NOT NULL,
    [DP_ID] uniqueidentifier NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([SL_ID]) REFERENCES [SurveyList] ([ID]),
    FOREIGN KEY ([DP_ID]) REFERENCES [DetailProduct] ([ID])
);

CREATE TABLE [PriceSurvey] (
    [ID] uniqueidentifier NOT NULL,
    [SL_ID] uniqueidentifier NOT NULL,
    [Name] varchar(50) NOT NULL,
    [DueDt] datetime NOT NULL,
    [TypeCd] char(4) NOT NULL,
    [PrintIn] bit NOT NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([SL_ID]) REFERENCES [SurveyList] ([ID])
);

CREATE TABLE [SurveyResult] (
    [ID] uniqueidentifier NOT NULL,
    [PS_ID] uniqueidentifier NOT NULL,
    [ProcessDt] datetime NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([PS_ID]) REFERENCES [PriceSurvey] ([ID])
);

CREATE TABLE [ContainerPeerGroup] (
    [ID] uniqueidentifier NOT NULL,
    [PCon_ID] uniqueidentifier NOT NULL,
    [PG_ID] uniqueidentifier NOT NULL,
    [PriceAmt] money NOT NULL,
    [StandardDeviation] decimal(19,4),
    [Factor] decimal(9,4) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [EffectiveDt] datetimeoffset NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([PCon_ID]) REFERENCES [ProductContainer] ([ID]),
    FOREIGN KEY ([PG_ID]) REFERENCES [PeerGroup] ([ID])
);

CREATE TABLE [SurveyResultsDetail] (
    [ID] uniqueidentifier NOT NULL,
    [SR_ID] uniqueidentifier NOT NULL,
    [CPG_ID] uniqueidentifier,
    [OLDCPG_ID] uniqueidentifier,
    [Sample] smallint,
    [AvgPriceAmt] money,
    [OverridePriceAmt] money,
    [OverrideStandardDeviation] decimal(19,4),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [StandardDeviation] decimal(19,4),
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([SR_ID]) REFERENCES [SurveyResult] ([ID]),
    FOREIGN KEY ([CPG_ID]) REFERENCES [ContainerPeerGroup] ([ID])
);

CREATE TABLE [SurveyVendor] (
    [ID] uniqueidentifier NOT NULL,
    [PS_ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [ReceivedDt] datetime,
    [Completeddt] datetime,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([PS_ID]) REFERENCES [PriceSurvey] ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [SurveyProduct] (
    [ID] uniqueidentifier NOT NULL,
    [SV_ID] uniqueidentifier NOT NULL,
    [DP_ID] uniqueidentifier NOT NULL,
    [PriceAmt] money,
    [ExternalIn] bit NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([SV_ID]) REFERENCES [SurveyVendor] ([ID]),
    FOREIGN KEY ([DP_ID]) REFERENCES [DetailProduct] ([ID])
);

CREATE TABLE [DetailProductPeerGroup] (
    [ID] uniqueidentifier NOT NULL,
    [DP_ID] uniqueidentifier NOT NULL,
    [PG_ID] uniqueidentifier NOT NULL,
    [SubCatLevelIn] bit,
    [PriceAmt] money NOT NULL,
    [StandardDeviation] decimal(19,4),
    [Factor] decimal(9,4) NOT NULL,
    [InsertDt] datetime NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [EffectiveDt] datetimeoffset NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([DP_ID]) REFERENCES [DetailProduct] ([ID]),
    FOREIGN KEY ([PG_ID]) REFERENCES [PeerGroup] ([ID])
);

-- End of price surveys.

-- RSR data (issue 8).
-- VendorAdjustment shows no date column: AdjustmentDt is the one its period bound needs.
CREATE TABLE [VendorAdjustment] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [AdjustmentDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [ClaimErrorFile] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorNoticeofChange] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

-- ARF: ARFName, ARFFileName and X993VersionCd are the look-ups ARFD4/ARFD5 show; it shows no date column:
-- FileDt is the one its period bound needs.
CREATE TABLE [ARF] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [VendorAdj_ID] uniqueidentifier,
    [ARFName] varchar(50),
    [ARFFileName] varchar(50),
    [X993VersionCd] char(4),
    [FileDt] datetime,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID]),
    FOREIGN KEY ([VendorAdj_ID]) REFERENCES [VendorAdjustment] ([ID])
);

CREATE TABLE [ARFD4] (
    [ID] uniqueidentifier NOT NULL,
    [ARF_ID] uniqueidentifier NOT NULL,
    [EBTC_ID] uniqueidentifier,
    [EBTCI_ID] uniqueidentifier,
    [ClaimedAmt] money NOT NULL,
    [DiscountAmt] money NOT NULL,
    [PaidAmt] money NOT NULL,
    [POSCC] varchar(12),
    [MRCCd] char(4) NOT NULL,
    [TraceNr] int,
    [RecSeqNr] int NOT NULL,
    [Terminal] varchar(8),
    [IncludeVenAdjIn] bit,
    [OutsideHoursCd] char(4),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [TransmissionDtTime] datetimeoffset NOT NULL,
    [LocalTxnDtTime] datetimeoffset NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([ARF_ID]) REFERENCES [ARF] ([ID])
);

CREATE TABLE [ARFE2] (
    [ID] uniqueidentifier NOT NULL,
    [ARFD4_ID] uniqueidentifier NOT NULL,
    [CategoryNr] tinyint NOT NULL,
    [SubCategoryNr] smallint NOT NULL,
    [PurchasedUnits] decimal(9,2) NOT NULL,
    [DP_ID] uniqueidentifier,
    [DPI_ID] uniqueidentifier,
    [ClaimedAmt] money NOT NULL,
    [PaidAmt] money NOT NULL,
    [MRCCd] char(4) NOT NULL,
    [OrigAddSeqNr] smallint NOT NULL,
    [ItemDiscountAmt] money,
    [UPCPLULength] tinyint,
    [IncludeVenAdjIn] bit,
    [HRVACd] char(4),
    [PriceAmt] money,
    [StandardDeviation] decimal(9,4),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [RequestedUnits] decimal(9,2),
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([ARFD4_ID]) REFERENCES [ARFD4] ([ID])
);

-- ARFD5: VendorDataset's ARFD5 columns; VendorRSRDataset's ARFD5Adjustment reads this table too.
CREATE TABLE [ARFD5] (
    [ID] uniqueidentifier NOT NULL,
    [ARF_ID] uniqueidentifier NOT NULL,
    [VendorAdj_ID] uniqueidentifier,
    [AdjustCd] char(4) NOT NULL,
    [AdjustAmt] money NOT NULL,
    [CardNr] decimal(19,0),
    [OrigMessageTypeCd] char(4),
    [OrigSysTraceAuditNr] int,
    [OrigAcqInstID] varchar(11),
    [AdjustMemo] varchar(44) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [OrigDtTime] datetime,
    [MessageTypeCd] char(4),
    [MRCCd] char(4),
    [TransmissionDtTime] datetimeoffset,
    [LocalTxnDtTime] datetimeoffset,
    [InitiatingUserID] varchar(50),
    [WorkstationID] varchar(20),
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([ARF_ID]) REFERENCES [ARF] ([ID]),
    FOREIGN KEY ([VendorAdj_ID]) REFERENCES [VendorAdjustment] ([ID])
);

CREATE TABLE [ScannedDocument] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

-- End of RSR data.

-- Vendor records (issue 7).
-- VendorDataset's own tables; most carry only ID and the keys that its relations name.
CREATE TABLE [VendorContact] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [FirstName] varchar(30) NOT NULL,
    [LastName] varchar(30) NOT NULL,
    [ContactTypeCd] char(4),
    [ContactTitle] varchar(30),
    [BusPhoneNr] char(7),
    [BusPhoneAreaCd] char(3),
    [BusFaxNr] char(7),
    [BusFaxAreaCd] char(3),
    [EmailAddress] varchar(50),
    [AddressTypeCd] char(4),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorWholesaler] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorEventLog] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorApplication] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorFeedback] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorFeedbackAction] (
    [ID] uniqueidentifier NOT NULL,
    [VFeed_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VFeed_ID]) REFERENCES [VendorFeedback] ([ID])
);

CREATE TABLE [VendorEducationalBuy] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorRoutineMonitoring] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [RoutineMonitoringViolation] (
    [ID] uniqueidentifier NOT NULL,
    [VRM_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VRM_ID]) REFERENCES [VendorRoutineMonitoring] ([ID])
);

CREATE TABLE [RoutineMonitoringChecklist] (
    [ID] uniqueidentifier NOT NULL,
    [VRM_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VRM_ID]) REFERENCES [VendorRoutineMonitoring] ([ID])
);

CREATE TABLE [RoutineMonitoringAction] (
    [ID] uniqueidentifier NOT NULL,
    [VRM_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VRM_ID]) REFERENCES [VendorRoutineMonitoring] ([ID])
);

CREATE TABLE [FoodWaiver] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorInvestigation] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorInvestActivity] (
    [ID] uniqueidentifier NOT NULL,
    [VInv_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VInv_ID]) REFERENCES [VendorInvestigation] ([ID])
);

CREATE TABLE [VendorRisk] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [VInv_ID] uniqueidentifier,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID]),
    FOREIGN KEY ([VInv_ID]) REFERENCES [VendorInvestigation] ([ID])
);

CREATE TABLE [VendorInvestAction] (
    [ID] uniqueidentifier NOT NULL,
    [VIAct_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VIAct_ID]) REFERENCES [VendorInvestActivity] ([ID])
);

CREATE TABLE [VendorInvestFI] (
    [ID] uniqueidentifier NOT NULL,
    [VIAct_ID] uniqueidentifier NOT NULL,
    [ARFD4_ID] uniqueidentifier,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VIAct_ID]) REFERENCES [VendorInvestActivity] ([ID]),
    FOREIGN KEY ([ARFD4_ID]) REFERENCES [ARFD4] ([ID])
);

CREATE TABLE [VendorInvestFood] (
    [ID] uniqueidentifier NOT NULL,
    [VIAct_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VIAct_ID]) REFERENCES [VendorInvestActivity] ([ID])
);

CREATE TABLE [CivilMoneyPenalty] (
    [ID] uniqueidentifier NOT NULL,
    [VInv_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VInv_ID]) REFERENCES [VendorInvestigation] ([ID])
);

CREATE TABLE [LimitingCriteriaChecklist] (
    [ID] uniqueidentifier NOT NULL,
    [VApp_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VApp_ID]) REFERENCES [VendorApplication] ([ID])
);

CREATE TABLE [SelectionCriteriaChecklist] (
    [ID] uniqueidentifier NOT NULL,
    [VApp_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VApp_ID]) REFERENCES [VendorApplication] ([ID])
);

CREATE TABLE [VendorIneligibleReason] (
    [ID] uniqueidentifier NOT NULL,
    [VApp_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VApp_ID]) REFERENCES [VendorApplication] ([ID])
);

CREATE TABLE [ApplicationMilestone] (
    [ID] uniqueidentifier NOT NULL,
    [VApp_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VApp_ID]) REFERENCES [VendorApplication] ([ID])
);

CREATE TABLE [VendorFeedbackViolation] (
    [ID] uniqueidentifier NOT NULL,
    [VFeed_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VFeed_ID]) REFERENCES [VendorFeedback] ([ID])
);

CREATE TABLE [VendorMonthlySales] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [EducationalBuyTransaction] (
    [ID] uniqueidentifier NOT NULL,
    [EdBuy_ID] uniqueidentifier NOT NULL,
    [ARFD4_ID] uniqueidentifier,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([EdBuy_ID]) REFERENCES [VendorEducationalBuy] ([ID]),
    FOREIGN KEY ([ARFD4_ID]) REFERENCES [ARFD4] ([ID])
);

CREATE TABLE [EducationalBuyChecklist] (
    [ID] uniqueidentifier NOT NULL,
    [EdBuy_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([EdBuy_ID]) REFERENCES [VendorEducationalBuy] ([ID])
);

CREATE TABLE [VendorSales] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [ComplianceBuyChecklist] (
    [ID] uniqueidentifier NOT NULL,
    [VIAct_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VIAct_ID]) REFERENCES [VendorInvestActivity] ([ID])
);

CREATE TABLE [VendorInvActViolation] (
    [ID] uniqueidentifier NOT NULL,
    [VIAct_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VIAct_ID]) REFERENCES [VendorInvestActivity] ([ID])
);

CREATE TABLE [Vendor798IncomeTracking] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorStatus] (
    [ID] uniqueidentifier NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [VendorStatusCd] char(4) NOT NULL,
    [StatusChgReasonCd] char(4),
    [RecordedDt] datetime NOT NULL,
    [AppealedIneligIn] bit NOT NULL,
    [DisqualificationEndDt] datetime,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [VendorTermination] (
    [ID] uniqueidentifier NOT NULL,
    [VStat_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VStat_ID]) REFERENCES [VendorStatus] ([ID])
);

CREATE TABLE [VendorInvestAppeal] (
    [ID] uniqueidentifier NOT NULL,
    [VInv_ID] uniqueidentifier NOT NULL,
    [VStat_ID] uniqueidentifier,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VInv_ID]) REFERENCES [VendorInvestigation] ([ID]),
    FOREIGN KEY ([VStat_ID]) REFERENCES [VendorStatus] ([ID])
);

CREATE TABLE [VendorStatusAppeal] (
    [ID] uniqueidentifier NOT NULL,
    [VStat_ID] uniqueidentifier NOT NULL,
    [VInv_ID] uniqueidentifier,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VStat_ID]) REFERENCES [VendorStatus] ([ID]),
    FOREIGN KEY ([VInv_ID]) REFERENCES [VendorInvestigation] ([ID])
);

CREATE TABLE [VendorOperations] (
    [ID] uniqueidentifier NOT NULL,
    [RecordedDt] datetime NOT NULL,
    [Vend_ID] uniqueidentifier NOT NULL,
    [BusinessYearStartDt] datetime,
    [BusinessYearEndDt] datetime,
    [LicenseNr] varchar(30),
    [StateAbbreviation] char(2),
    [TipStoreTypeCd] char(4),
    [FoodStampID] char(7),
    [PriceSurveyPrintIn] bit,
    [ScannersCd] char(4),
    [ScansWICFoodsCd] char(4),
    [EBTLanesNr] tinyint,
    [SundayIn] bit NOT NULL,
    [MondayIn] bit NOT NULL,
    [TuesdayIn] bit NOT NULL,
    [WednesdayIn] bit NOT NULL,
    [ThursdayIn] bit NOT NULL,
    [FridayIn] bit NOT NULL,
    [SaturdayIn] bit NOT NULL,
    [AllDayIn] bit NOT NULL,
    [SundayBeginTime] datetime,
    [SundayEndTime] datetime,
    [MondayBeginTime] datetime,
    [MondayEndTime] datetime,
    [TuesdayBeginTime] datetime,
    [TuesdayEndTime] datetime,
    [WednesdayBeginTime] datetime,
    [WednesdayEndTime] datetime,
    [ThursdayBeginTime] datetime,
    [ThursdayEndTime] datetime,
    [FridayBeginTime] datetime,
    [FridayEndTime] datetime,
    [SaturdayBeginTime] datetime,
    [SaturdayEndTime] datetime,
    [ACHIn] bit NOT NULL,
    [ACHDataCd] char(4),
    [ACHBankName] varchar(30),
    [ACHRoutingNumber] varchar(9),
    [ACHAccountNumber] varchar(17),
    [ForwardInstitutionID] uniqueidentifier,
    [AcquiringInstitutionID] uniqueidentifier,
    [ECRSystemCd] char(4),
    [Version4In] bit,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [TimeZone] varchar(50),
    [ACHAcctTypeCd] char(4),
    [APLTypeCd] char(4),
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([Vend_ID]) REFERENCES [Vendor] ([ID])
);

CREATE TABLE [RoutineMonitoringBuyTransaction] (
    [ID] uniqueidentifier NOT NULL,
    [VRM_ID] uniqueidentifier NOT NULL,
    PRIMARY KEY ([ID]),
    FOREIGN KEY ([VRM_ID]) REFERENCES [VendorRoutineMonitoring] ([ID])
);

-- End of vendor records.
