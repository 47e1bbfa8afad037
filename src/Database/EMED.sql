-- EMED: the tables that frmTariffGroup reads and writes.
CREATE TABLE [dbo].[tblValueList] (
    [tValue] nvarchar(50) NOT NULL,
    [tDescriptor] nvarchar(50) NOT NULL
)
GO
CREATE TABLE [dbo].[tblTariffGroup] (
    [tTariffCode] nvarchar(8) NOT NULL PRIMARY KEY,
    [Des] nvarchar(50) NULL,
    [Type_Procedure] nvarchar(50) NULL,
    [Type_Basic] nvarchar(50) NULL
)
GO
