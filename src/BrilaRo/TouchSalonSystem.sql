-- The TouchSalonSystem database, as the TableAdapters' SQL and the typed tables use it.
-- SQL Server: sqlcmd -S SERVER -d TouchSalonSystem -i TouchSalonSystem.sql
CREATE TABLE [dbo].[tblCustomerInfo] (
    [MembersID] int IDENTITY(1,1) PRIMARY KEY,
    [FirstName] nvarchar(50) NULL,
    [LastName] nvarchar(50) NULL,
    [Initial] nvarchar(50) NULL,
    [Gender] nvarchar(50) NULL,
    [Birthday] nvarchar(50) NULL,
    [Age] nvarchar(50) NULL,
    [Address] nvarchar(50) NULL,
    [ContactNo] nvarchar(50) NULL,
    [EmailAddress] nvarchar(50) NULL,
    [DateT] nvarchar(50) NULL
);
CREATE TABLE [dbo].[tblServiceBilling] (
    [ID] int IDENTITY(1,1) PRIMARY KEY,
    [MembersID] nvarchar(50) NULL,
    [FullName] nvarchar(50) NULL,
    [Category1] nvarchar(50) NULL,
    [Category2] nvarchar(50) NULL,
    [Category3] nvarchar(50) NULL,
    [Category4] nvarchar(50) NULL,
    [Service1] nvarchar(50) NULL,
    [Service2] nvarchar(50) NULL,
    [Service3] nvarchar(50) NULL,
    [Service4] nvarchar(50) NULL,
    [Price1] nvarchar(50) NULL,
    [Price2] nvarchar(50) NULL,
    [Price3] nvarchar(50) NULL,
    [Price4] nvarchar(50) NULL,
    [Total] nvarchar(50) NULL,
    [Date] nvarchar(50) NULL
);
