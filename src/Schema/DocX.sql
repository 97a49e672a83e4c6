-- DocX database schema: the tables, views and first rows the typed DataSet DocXDataSet works on.
-- Run once, when the database DocX does not exist yet: the SQL Server stand-in (stubs/SqlServer)
-- runs it on its own (--init DocX=src/Schema/DocX.sql); on a real server create the database and
-- run it there with sqlcmd (sqlcmd -S server -d DocX -i DocX.sql).
-- Tables are created parents first, so each foreign key finds the table it refers to.

CREATE TABLE [dbo].[Country] (
    [CountryID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(250) NOT NULL,
    [Description] nvarchar(max) NULL
)
GO

CREATE TABLE [dbo].[States] (
    [StateID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CountryID] int NOT NULL,
    [StatName] nvarchar(250) NOT NULL,
    [Description] nvarchar(max) NULL,
    CONSTRAINT [FK_States_Country] FOREIGN KEY ([CountryID]) REFERENCES [dbo].[Country] ([CountryID])
)
GO

CREATE TABLE [dbo].[City] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [StateID] int NOT NULL,
    [Name] nvarchar(250) NOT NULL,
    [PIN] nvarchar(50) NULL,
    [Description] nvarchar(max) NULL,
    CONSTRAINT [FK_City_States] FOREIGN KEY ([StateID]) REFERENCES [dbo].[States] ([StateID])
)
GO

CREATE TABLE [dbo].[Ministry] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(250) NOT NULL,
    [Description] nvarchar(max) NULL
)
GO

CREATE TABLE [dbo].[Office] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MinistryID] int NOT NULL,
    [Name] nvarchar(250) NOT NULL,
    [Address] nvarchar(max) NULL,
    [CityID] int NOT NULL,
    [Officer] nvarchar(250) NULL,
    [Email] nvarchar(250) NULL,
    [Web] nvarchar(250) NULL,
    [Phone] nvarchar(50) NULL,
    CONSTRAINT [FK_Office_Ministry] FOREIGN KEY ([MinistryID]) REFERENCES [dbo].[Ministry] ([ID]),
    CONSTRAINT [FK_Office_City] FOREIGN KEY ([CityID]) REFERENCES [dbo].[City] ([ID])
)
GO

CREATE TABLE [dbo].[PostMedium] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PostMedium] nvarchar(250) NOT NULL,
    [Description] nvarchar(max) NULL
)
GO

CREATE TABLE [dbo].[PostType] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PostType] nvarchar(250) NOT NULL,
    [Description] nvarchar(max) NULL
)
GO

CREATE TABLE [dbo].[InwardRegister] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EntryDate] datetime NULL,
    [InwardNo] nvarchar(50) NOT NULL,
    [PostMedium] int NULL,
    [PostDate] datetime NULL,
    [PostType] int NULL,
    [Subject] nvarchar(max) NOT NULL,
    [OutwardNo] nvarchar(50) NOT NULL,
    [DepartmentID] int NULL,
    [PersonName] nvarchar(250) NOT NULL,
    [Address] nvarchar(max) NULL,
    [CityID] int NOT NULL,
    [Phone] nvarchar(50) NULL,
    [Attachment] varbinary(max) NULL,
    [LetterType] int NOT NULL,
    CONSTRAINT [FK_InwardRegister_Office] FOREIGN KEY ([DepartmentID]) REFERENCES [dbo].[Office] ([ID]),
    CONSTRAINT [FK_InwardRegister_PostType] FOREIGN KEY ([PostType]) REFERENCES [dbo].[PostType] ([ID]),
    CONSTRAINT [FK_InwardRegister_City1] FOREIGN KEY ([CityID]) REFERENCES [dbo].[City] ([ID])
)
GO

CREATE TABLE [dbo].[OutwardRegister] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EntryDate] datetime NULL,
    [OutwardNo] nvarchar(50) NOT NULL,
    [PostMedium] int NULL,
    [PostDate] datetime NULL,
    [DocNo] nvarchar(50) NULL,
    [PostType] int NULL,
    [Subject] nvarchar(max) NOT NULL,
    [DepartmentID] int NULL,
    [PersonName] nvarchar(250) NOT NULL,
    [Address] nvarchar(max) NULL,
    [CityID] int NOT NULL,
    [Phone] nvarchar(50) NULL,
    [Attachment] varbinary(max) NULL,
    [LetterType] int NOT NULL,
    CONSTRAINT [FK_OutwardRegister_Office] FOREIGN KEY ([DepartmentID]) REFERENCES [dbo].[Office] ([ID]),
    CONSTRAINT [FK_OutwardRegister_City] FOREIGN KEY ([CityID]) REFERENCES [dbo].[City] ([ID])
)
GO

CREATE TABLE [dbo].[HeadGroup] (
    [HID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Head] nvarchar(250) NOT NULL,
    [Remark] nvarchar(max) NULL
)
GO

CREATE TABLE [dbo].[Contacts] (
    [CID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [HID] int NOT NULL,
    [Salutation] nvarchar(50) NOT NULL,
    [PName] nvarchar(250) NOT NULL,
    [Address] nvarchar(max) NULL,
    [City] nvarchar(250) NULL,
    [Pin] nvarchar(250) NULL,
    [State] nvarchar(250) NULL,
    [Cland] nvarchar(250) NULL,
    [CMob] nvarchar(250) NOT NULL,
    [Email] nvarchar(250) NULL,
    [Web] nvarchar(250) NULL,
    [SpeOther] nvarchar(250) NULL,
    [Image] varbinary(max) NULL,
    [Department] nvarchar(250) NULL,
    [Job] nvarchar(250) NULL,
    [Company] nvarchar(250) NULL,
    [CityC] nvarchar(250) NULL,
    [StateC] nvarchar(250) NULL,
    [ZipC] nvarchar(250) NULL,
    [Country] nvarchar(250) NULL,
    [CAdd] nvarchar(max) NULL,
    [CPphone] nvarchar(250) NULL,
    [CAphone] nvarchar(250) NULL,
    [CWeb] nvarchar(250) NULL,
    [CMail] nvarchar(250) NULL,
    [Note] nvarchar(max) NULL,
    CONSTRAINT [FK_Contacts_HeadGroup] FOREIGN KEY ([HID]) REFERENCES [dbo].[HeadGroup] ([HID])
)
GO

CREATE TABLE [dbo].[Enquiry] (
    [EID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Edate] datetime NOT NULL,
    [Time] nvarchar(50) NOT NULL,
    [Ename] nvarchar(250) NOT NULL,
    [Subject] nvarchar(max) NULL,
    [ContactNo] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[visitbook] (
    [VID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Pnum] nvarchar(50) NOT NULL,
    [OfficerName] nvarchar(250) NOT NULL,
    [Post] nvarchar(250) NOT NULL,
    [Edate] datetime NOT NULL,
    [info] nvarchar(max) NULL,
    [attachment] varbinary(max) NULL
)
GO

CREATE TABLE [dbo].[Login] (
    [LID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserName] nvarchar(50) NOT NULL,
    [Password] nvarchar(250) NOT NULL
)
GO

CREATE TABLE [dbo].[SettingA] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CountryID] int NOT NULL,
    [StateID] int NOT NULL,
    [CityID] int NOT NULL,
    [MinistryID] int NOT NULL
)
GO

CREATE TABLE [dbo].[BusinessInformation] (
    [BusinessID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BusinessName] nvarchar(250) NOT NULL,
    [Address] nvarchar(max) NULL,
    [City] nvarchar(250) NULL,
    [PIN] nvarchar(50) NULL,
    [State] nvarchar(250) NULL,
    [Country] nvarchar(250) NULL,
    [Phone] nvarchar(50) NULL,
    [EmailID] nvarchar(250) NULL,
    [Web] nvarchar(250) NULL,
    [RegNo] nvarchar(250) NULL,
    [RegDate] datetime NULL,
    [RegOffice] nvarchar(250) NULL,
    [PANTAN] nvarchar(250) NULL,
    [Picture] varbinary(max) NULL,
    [BusinessStartDate] datetime NULL,
    [LastModifiedDate] datetime NULL
)
GO

-- A city with its state and country (locationTableAdapter).
CREATE VIEW [dbo].[location] AS
SELECT City.ID, City.StateID, States.CountryID, City.PIN
FROM [dbo].[City] INNER JOIN [dbo].[States] ON City.StateID = States.StateID
GO

-- An office (ID) with its ministry's ID (Expr1) and name (OfficeMinistryviewTableAdapter).
CREATE VIEW [dbo].[OfficeMinistryview] AS
SELECT Office.ID, Ministry.ID AS Expr1, Ministry.Name
FROM [dbo].[Office] INNER JOIN [dbo].[Ministry] ON Office.MinistryID = Ministry.ID
GO

-- Register reports: OPName is the office for an official letter, the person for a personal one;
-- Name is the office's ministry.
CREATE VIEW [dbo].[InwardReportview] AS
SELECT InwardRegister.ID, InwardRegister.EntryDate, InwardRegister.InwardNo, InwardRegister.Subject,
    InwardRegister.DepartmentID, COALESCE(Office.Name, InwardRegister.PersonName) AS OPName, Ministry.Name
FROM [dbo].[InwardRegister]
    LEFT OUTER JOIN [dbo].[Office] ON InwardRegister.DepartmentID = Office.ID
    LEFT OUTER JOIN [dbo].[Ministry] ON Office.MinistryID = Ministry.ID
GO

CREATE VIEW [dbo].[OutwardReport] AS
SELECT OutwardRegister.ID, OutwardRegister.EntryDate, OutwardRegister.OutwardNo, OutwardRegister.DepartmentID,
    Ministry.Name, OutwardRegister.Subject, COALESCE(Office.Name, OutwardRegister.PersonName) AS OPName
FROM [dbo].[OutwardRegister]
    LEFT OUTER JOIN [dbo].[Office] ON OutwardRegister.DepartmentID = Office.ID
    LEFT OUTER JOIN [dbo].[Ministry] ON Office.MinistryID = Ministry.ID
GO

-- Login row 1 holds the password Login and SetLogin read; SettingA row 1 holds the default
-- country, state, city and ministry, 0 while none is chosen.
INSERT INTO [dbo].[Login] ([UserName], [Password]) VALUES ('admin', 'docx')
GO

INSERT INTO [dbo].[SettingA] ([CountryID], [StateID], [CityID], [MinistryID]) VALUES (0, 0, 0, 0)
GO
