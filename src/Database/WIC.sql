-- WIC database schema: the tables the library reads and writes, and dbo.usp_RequestToSendDPandDPPG.

CREATE TABLE dbo.FoodCategory (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(60) NOT NULL,
    CategoryNr tinyint NOT NULL,
    FormulaIn bit NOT NULL,
    ExemptInfantFormulaIn bit NULL,
    MedicalFoodIn bit NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    CashValueVoucherIn bit NULL,
    EffectiveDt datetimeoffset NOT NULL,
    EndDt datetimeoffset NOT NULL,
    ShortName varchar(20) NOT NULL
);
GO

CREATE TABLE dbo.Product (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    FC_ID uniqueidentifier NOT NULL,
    Name varchar(50) NOT NULL,
    SubCategoryNr smallint NOT NULL,
    UOMCd char(4) NOT NULL,
    DecimalBasedIssuanceCd char(4) NOT NULL,
    FormulaTypeCd char(4) NULL,
    InfantFoodIn bit NOT NULL,
    AutoSplitAcrossFIIn bit NOT NULL,
    Man_ID uniqueidentifier NULL,
    MinimumIssuanceNr decimal(5, 2) NOT NULL,
    MultiplierIssuanceNr decimal(5, 2) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    EffectiveDt datetimeoffset NOT NULL,
    EndDt datetimeoffset NOT NULL,
    ShortName varchar(24) NOT NULL,
    BundlePreferenceNr int NULL
);
GO

CREATE TABLE dbo.ProdContainer (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Prod_ID uniqueidentifier NOT NULL,
    UnitsPerContainerNr decimal(9, 5) NOT NULL,
    ContainerSizeCd char(4) NULL,
    FIDc varchar(100) NOT NULL,
    PreparedSizeNr decimal(9, 5) NULL,
    OPCon_ID uniqueidentifier NULL,
    OPCon_OptEquivalentRt decimal(9, 5) NULL,
    MaxOverridePriceAmt decimal(9, 5) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    DirectShipCandidateIn bit NOT NULL,
    PriceResendIn bit NOT NULL,
    CombineAverageIn bit NOT NULL,
    ProrateToZeroIn bit NOT NULL,
    Prorate2Pct decimal(4, 3) NOT NULL,
    Prorate1Pct decimal(4, 3) NOT NULL,
    EffectiveDt datetimeoffset NOT NULL,
    EndDt datetimeoffset NOT NULL,
    MinOverridePriceAmt decimal(9, 5) NULL,
    AllowWithInfantIn bit NOT NULL
);
GO

CREATE TABLE dbo.PeerGroup (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    PeerGroupNumber tinyint NOT NULL,
    Status char(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL
);
GO

CREATE TABLE dbo.ContainerPeerGroup (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    PCon_ID uniqueidentifier NOT NULL,
    PG_ID uniqueidentifier NOT NULL,
    PriceAmt decimal(9, 5) NOT NULL,
    StandardDeviation decimal(5, 3) NULL,
    Factor decimal(5, 3) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    EffectiveDt datetimeoffset NOT NULL
);
GO

CREATE TABLE dbo.DetailProduct (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    PCon_ID uniqueidentifier NOT NULL,
    Description varchar(50) NOT NULL,
    UPC varchar(17) NULL,
    StoredUPC varchar(17) NULL,
    TypeCd char(4) NULL,
    UnitofMeasureCd char(4) NULL,
    PackageSize decimal(5, 2) NULL,
    BenefitQty decimal(5, 2) NULL,
    BenefitDescription varchar(50) NULL,
    Quantity decimal(5, 2) NULL,
    ExcludeIn bit NULL,
    GenericIn bit NOT NULL,
    Man_ID uniqueidentifier NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    HidePricesFromVendorIn bit NOT NULL,
    EffectiveDt datetimeoffset NOT NULL,
    EndDt datetimeoffset NOT NULL,
    SentIn bit NOT NULL,
    SentDtTm datetimeoffset NULL
);
GO

CREATE TABLE dbo.DetailProductPeerGroup (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    DP_ID uniqueidentifier NOT NULL,
    PG_ID uniqueidentifier NOT NULL,
    SubCatLevelIn bit NULL,
    PriceAmt decimal(9, 5) NOT NULL,
    StandardDeviation decimal(5, 3) NULL,
    Factor decimal(5, 3) NOT NULL,
    InsertDt datetime NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    EffectiveDt datetimeoffset NOT NULL,
    SentIn bit NOT NULL,
    SentDtTm datetimeoffset NULL
);
GO

CREATE TABLE dbo.DetailProductAPLType (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    DP_ID uniqueidentifier NOT NULL,
    APLTypeCd char(4) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL
);
GO

CREATE TABLE dbo.Manufacturer (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    ContactTitle varchar(30) NULL,
    Name varchar(50) NOT NULL,
    BusinessAreaCode char(3) NULL,
    BusinessPhoneNr char(7) NULL,
    BusinessPhoneExt char(5) NULL,
    FaxAreaCode char(3) NULL,
    FaxPhoneNr char(7) NULL,
    EmailAddress varchar(50) NULL,
    ContactNm varchar(40) NULL,
    AttentionNm varchar(40) NULL,
    StreetAddrLine1 varchar(30) NULL,
    StreetAddrLine2 varchar(30) NULL,
    Suite char(5) NULL,
    POBox varchar(10) NULL,
    City varchar(30) NULL,
    State char(2) NULL,
    ZipCode char(5) NULL,
    ZipPlus4 char(4) NULL,
    CountyNm varchar(13) NULL,
    Comment varchar(900) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    Status char(1) NOT NULL
);
GO

CREATE TABLE dbo.FIRebateRate (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    PCon_ID uniqueidentifier NOT NULL,
    RebateRt decimal(9, 5) NULL,
    RebateInvoiceDc varchar(50) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    EffectiveDt datetimeoffset NULL,
    EndDt datetimeoffset NULL
);
GO

CREATE TABLE dbo.UPCRebateRate (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    DP_ID uniqueidentifier NOT NULL,
    RebateRt decimal(9, 5) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    EffectiveDt datetimeoffset NULL,
    EndDt datetimeoffset NULL
);
GO

CREATE TABLE dbo.ModelRx (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(50) NOT NULL,
    FullChecksNr tinyint NULL,
    Partial2ChecksNr tinyint NULL,
    Partial1ChecksNr tinyint NULL,
    DisplaySeqNr tinyint NOT NULL,
    EffectiveDt datetimeoffset NOT NULL,
    EndDt datetimeoffset NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    FullFormulaChecksNr tinyint NULL,
    Partial2FormulaChecksNr tinyint NULL,
    Partial1FormulaChecksNr tinyint NULL
);
GO

CREATE TABLE dbo.ModProdContainer (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    MRx_ID uniqueidentifier NOT NULL,
    PCon_ID uniqueidentifier NOT NULL,
    OddEvenCd char(4) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    StartFINr tinyint NULL,
    FullItemQt decimal(5, 2) NOT NULL,
    Partial2ItemQt decimal(5, 2) NOT NULL,
    Partial1ItemQt decimal(5, 2) NOT NULL
);
GO

CREATE TABLE dbo.ParticipantProfile (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    ParticipantTypeCd char(4) NOT NULL,
    SpecialDietIn bit NOT NULL,
    MultiplesIn bit NOT NULL,
    MinAgeMoNr tinyint NULL,
    MaxAgeMoNr tinyint NULL,
    Status char(1) NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    FoodPackageSwitchIn bit NOT NULL,
    BFLevelCd char(4) NULL,
    CombineAverageIn bit NOT NULL
);
GO

CREATE TABLE dbo.ModRXPartProfile (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    MRx_ID uniqueidentifier NOT NULL,
    PPro_ID uniqueidentifier NOT NULL,
    DefaultModelIn bit NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL
);
GO

CREATE TABLE dbo.ChangeFoodRule (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(50) NOT NULL,
    PPro_ID uniqueidentifier NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL
);
GO

CREATE TABLE dbo.ChangeFoodRuleProdContainer (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    CFR_ID uniqueidentifier NOT NULL,
    PCon_ID uniqueidentifier NOT NULL,
    ChangeTypeCd char(4) NOT NULL,
    ChangeQt decimal(5, 2) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL
);
GO

CREATE TABLE dbo.ProfileFallback (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    MinAge tinyint NOT NULL,
    MaxAge tinyint NOT NULL,
    [Order] tinyint NOT NULL,
    Fallback tinyint NOT NULL
);
GO

CREATE TABLE dbo.FileTrace (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    BatchCd char(4) NOT NULL,
    FileNm varchar(100) NOT NULL,
    SentDtTime datetimeoffset NOT NULL,
    CalcLateDtTime datetimeoffset NOT NULL,
    ProcessDtTime datetimeoffset NULL,
    ProcessRtnCd char(4) NULL,
    ProcessRtnDesc varchar(100) NULL,
    ProcessRtnAlertDtTime datetimeoffset NULL,
    LateAlertDtTime datetimeoffset NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL
);
GO

CREATE TABLE dbo.WICFormulaLevel (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    MinAgeMoNr tinyint NOT NULL,
    MaxAgeMoNr tinyint NOT NULL,
    WICFormulaFormsCd char(4) NOT NULL,
    MinOunceNr smallint NOT NULL,
    MaxOunceNr smallint NOT NULL,
    WICFormulaLevelCd char(4) NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL
);
GO

CREATE TABLE dbo.SystemParameter (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(100) NOT NULL,
    CharacterValue varchar(255) NULL,
    IntegerValue int NULL
);
GO

CREATE TABLE dbo.CodeType (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    ShortDc varchar(50) NOT NULL
);
GO

CREATE TABLE dbo.Code (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    CT_ID uniqueidentifier NOT NULL,
    AssignedCd varchar(10) NOT NULL,
    LongDC varchar(100) NULL
);
GO

CREATE TABLE dbo.Error (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    PublicErrorCd int NOT NULL,
    PublicErrorDC varchar(255) NULL
);
GO

CREATE PROCEDURE dbo.usp_RequestToSendDPandDPPG @includePricing bit AS
UPDATE DetailProduct SET SentIn = 0;
UPDATE DetailProductPeerGroup SET SentIn = 0 WHERE @includePricing = 1;
GO
