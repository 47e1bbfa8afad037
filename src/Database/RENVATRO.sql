-- RENVATRO: the tables that the tariff screens and the table adapters read and write.
CREATE TABLE [dbo].[tblTariff] (
    [id] bigint IDENTITY(1,1) PRIMARY KEY,
    [tTariffCode] nvarchar(8) NOT NULL,
    [tTariffDesc] nvarchar(130) NOT NULL,
    [nTariffUnit] decimal(18,2) NULL,
    [dActiveDate] datetime NOT NULL,
    [dInActiveDate] datetime NULL,
    [tTariffFeeStructure] nvarchar(3) NULL,
    [tTafiffPriceStructure] nvarchar(3) NULL,
    [FK_id_Dicipline] nvarchar(3) NULL,
    [nTariffNHRPLAmt] decimal(18,2) NULL,
    [nSADAAmt] decimal(18,2) NULL,
    [nCOIIDamt] decimal(18,2) NULL,
    [nNVAamt] decimal(18,2) NULL,
    [fUnits] char(1) NULL,
    [fMOD] char(1) NULL,
    [fHOSP] char(1) NULL,
    [fTooth] char(1) NULL,
    [fGender] char(1) NULL,
    [fAge] char(1) NULL,
    [fPAY] char(1) NULL,
    [fSensitive] char(1) NULL,
    [fCharge] char(1) NULL,
    [fk_id_Rule] bigint NULL,
    [fk_itteration] bigint NULL,
    [fk_id_Drule] bigint NULL,
    [fk_Ditteration] bigint NULL,
    [fk_id_Hrule] bigint NULL,
    [fk_hitteration] bigint NULL,
    [fMeds] char(1) NULL,
    [tSchemeCode] nvarchar(3) NOT NULL
)
GO
CREATE TABLE [dbo].[lstHCPTypes] (
    [id] bigint IDENTITY(1,1) PRIMARY KEY,
    [Des1] nvarchar(3) NULL,
    [tDes2] nvarchar(15) NULL,
    [tValue] nvarchar(max) NULL,
    [tDescriptor] nvarchar(15) NOT NULL,
    [tPickList] nvarchar(max) NULL
)
GO
CREATE TABLE [dbo].[tblSchemeTable] (
    [id] bigint IDENTITY(1,1) PRIMARY KEY,
    [tSchemeCode] nvarchar(50) NOT NULL,
    [tXrefCode] nvarchar(2) NULL,
    [tSchemeName] nvarchar(50) NOT NULL,
    [tOption] nvarchar(8) NULL,
    [tOtionName] nvarchar(50) NULL,
    [tStatus] nvarchar(10) NULL,
    [dDateFrom] smalldatetime NULL,
    [dDateTo] smalldatetime NULL,
    [tMainMemberCode] char(1) NULL,
    [FK_AddressID] bigint NULL,
    [tUser] nvarchar(50) NULL,
    [tLogDate] smalldatetime NULL,
    [tLogMachine] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[tblUnit] (
    [id] bigint NOT NULL PRIMARY KEY,
    [tLevelInd] smallint NULL,
    [tTariffCode] nvarchar(8) NULL,
    [dActiveDate] datetime NULL,
    [dInactiveDate] datetime NULL,
    [nNHRPLamt] decimal(18,2) NULL,
    [nNHRPLMax] decimal(18,2) NULL,
    [nNHRPLMin] decimal(18,2) NULL,
    [nSADAAmt] decimal(18,2) NULL,
    [nSADAMax] decimal(18,2) NULL,
    [nSADAMin] decimal(18,2) NULL,
    [nTimeInd] decimal(18,2) NULL,
    [nUnitInd] decimal(18,2) NULL
)
GO
