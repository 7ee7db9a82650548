-- ============================================================================
-- dbTalsavik2.sql
-- Database schema of TalsaVik (housing and energy allowances), for SQL Server.
--
-- Creates every table and view that the program reads and writes through
-- System.Data.SqlClient (typed DataSet TableAdapters, plain SqlCommands) and
-- LINQ to SQL, and the few rows that no screen of the program can enter
-- (log descriptions, the first user, its permissions, area norms).
--
-- Run it once, batch by batch (batches end at the GO lines), in an empty
-- database named dbTalsavik2 (the Initial Catalog of the connection string).
-- Names and types follow the program's mappings exactly; the program reads
-- result columns by name. The file is UTF-8 (Polish text in the seed rows;
-- with sqlcmd use -f 65001).
-- ============================================================================


-- ----------------------------------------------------------------------------
-- Users, permissions and the login log
-- ----------------------------------------------------------------------------

-- Program users. fldPassword is String.GetHashCode() of ID & password & login
-- (see frmUserLogin); 0 means "no password set yet": the user cannot log in
-- until one is set in the user administration screen.
CREATE TABLE [dbo].[tabUser] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldLogin] nvarchar(32) NOT NULL,
    [fldPassword] int NOT NULL,
    [fldImie] nvarchar(50) NOT NULL,
    [fldNazwisko] nvarchar(50) NOT NULL,
    [fldDataHasla] smalldatetime NOT NULL
);
GO

-- Permission symbols checked by modUserControl.testUprawnien (e.g. ADM).
CREATE TABLE [dbo].[tabUprawnienia] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldSymbol] nvarchar(10) NOT NULL,
    [fldOpis] nvarchar(100) NULL
);
GO

-- Permissions granted to users (tabUser.ID, tabUprawnienia.ID).
CREATE TABLE [dbo].[tabUserUprawnienia] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldIDUser] int NOT NULL,
    [fldIDUprawnienie] int NOT NULL
);
GO

-- Descriptions of log events; ids 1, 2, 3 = login, loginOff, loginFail.
CREATE TABLE [dbo].[tabLogOpisy] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldOpis] nvarchar(50) NOT NULL
);
GO

-- Log of logins. IDUser is NULL for a failed login.
CREATE TABLE [dbo].[tabLog] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IDUser] int NULL,
    [fldIDOpis] int NOT NULL,
    [fldData] smalldatetime NOT NULL,
    [fldIDPracownik] int NULL,
    [fldIDDzial] int NULL,
    [fldIDUmowy] int NULL,
    [fldIDKompetencje] int NULL,
    [fldIDProdukt] int NULL,
    [fldIDProdukcja] int NULL,
    [fldIDSprzedaz] int NULL
);
GO


-- ----------------------------------------------------------------------------
-- Applicants, dwellings, transfer recipients
-- ----------------------------------------------------------------------------

CREATE TABLE [dbo].[tabWnioskodawcy] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldNazwisko] nvarchar(50) NOT NULL,
    [fldImie] nvarchar(50) NOT NULL,
    [fldPesel] nvarchar(11) NULL
);
GO

CREATE TABLE [dbo].[tabLokalizacje] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldMiejscowosc] nvarchar(50) NOT NULL,
    [fldUlica] nvarchar(50) NULL,
    [fldNrDom] nvarchar(10) NOT NULL,
    [fldNrMieszk] nvarchar(10) NULL
);
GO

-- Bank transfer recipients (name, three address lines, 26-digit account).
CREATE TABLE [dbo].[tabOdbiorcyPrzelewow] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldNazwa] nvarchar(35) NOT NULL,
    [fldAdres] nvarchar(35) NULL,
    [fldAdres1] nvarchar(35) NULL,
    [fldAdres2] nvarchar(35) NULL,
    [fldKonto] nvarchar(26) NOT NULL
);
GO


-- ----------------------------------------------------------------------------
-- Decisions (allowances) and their calculation inputs
-- ----------------------------------------------------------------------------

-- Inputs of the housing allowance calculation (frmObliczanieDodatku);
-- tabDodatki.fldIDExtend points here (0 = none).
CREATE TABLE [dbo].[tabDodatkiExtend] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldPowierzchnia] decimal(18,2) NOT NULL,
    [fldDochod] decimal(18,2) NOT NULL,
    [fldKoszt] decimal(18,2) NOT NULL,
    [fldCenaKWH] decimal(18,4) NOT NULL,
    [fldBrakCO] bit NOT NULL,
    [fldBrakCW] bit NOT NULL,
    [fldBrakGAZ] bit NOT NULL
);
GO

-- One row per decision: housing allowance (fldKwotaDodatku), its lump sum
-- (fldKwotaDodatkuRyczalt) and energy allowance (fldKwotaEnergetyczny), each
-- paid in cash or by transfer (flag + tabOdbiorcyPrzelewow.ID; the program
-- stores -1 or 0 for "no account", so there are no foreign keys).
CREATE TABLE [dbo].[tabDodatki] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldIDWnioskodawca] int NOT NULL,
    [fldIDLokalizacja] int NOT NULL,
    [fldNumerMieszkaniowy] int NOT NULL,
    [fldNumerEnergetyczny] int NOT NULL,
    [fldNrDecyzji] nvarchar(20) NOT NULL,
    [fldNrDecyzjiEnergetyczny] nvarchar(20) NOT NULL,
    [fldDataStart] smalldatetime NOT NULL,
    [fldDataStop] smalldatetime NOT NULL,
    [fldIloscOsob] int NOT NULL,
    [fldKwotaDodatku] decimal(18,2) NOT NULL,
    [fldKwotaEnergetyczny] decimal(18,2) NOT NULL,
    [fldKwotaDodatkuRyczalt] decimal(18,2) NOT NULL,
    [fldIDUser] int NOT NULL,
    [fldDataWpisu] smalldatetime NOT NULL,
    [fldDodatekPrzelew] bit NOT NULL,
    [fldDodatekIDKonto] int NULL,
    [fldDodatekRyczaltPrzelew] bit NOT NULL,
    [fldDodatekRyczaltIDKonto] int NULL,
    [fldEnergetycznyPrzelew] bit NOT NULL,
    [fldEnergetycznyIDKonto] int NULL,
    [fldProcent] decimal(18,2) NOT NULL,
    [fldIDExtend] int NOT NULL,
    [fldDataZlozeniaWniosku] smalldatetime NOT NULL
);
GO


-- ----------------------------------------------------------------------------
-- Working lists rebuilt by frmDecyzje (emptied with DELETE, then refilled)
-- ----------------------------------------------------------------------------

-- Transfers of the chosen month, one row per decision part paid by transfer;
-- intIDOdbPrzel = tabOdbiorcyPrzelewow.ID.
CREATE TABLE [dbo].[tabListaPrzelewow] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [intIDOdbPrzel] int NOT NULL,
    [fldKwota] decimal(18,2) NOT NULL
);
GO

-- Cash payouts of the chosen month, one row per decision.
CREATE TABLE [dbo].[tabWyplatyGotowka] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldIDWnioskodawca] int NOT NULL,
    [fldKwotaDodatku] decimal(18,2) NOT NULL
);
GO


-- ----------------------------------------------------------------------------
-- Rates and norms
-- ----------------------------------------------------------------------------

-- Energy allowance per household size range. ID is entered on the screen.
CREATE TABLE [dbo].[tabStawkiEnergetyczny] (
    [ID] int NOT NULL PRIMARY KEY,
    [fldIlOsobOd] int NOT NULL,
    [fldIlOsobDo] int NOT NULL,
    [fldStawka] decimal(18,2) NOT NULL
);
GO

-- Own-share percentage per household size range (normal and raised).
-- ID is entered on the screen.
CREATE TABLE [dbo].[tabStawkiMieszkaniowy] (
    [ID] int NOT NULL PRIMARY KEY,
    [fldIlOsobOd] int NOT NULL,
    [fldIlOsobDo] int NOT NULL,
    [fldStawka] decimal(18,2) NOT NULL,
    [fldStawkaPodw] decimal(18,2) NULL
);
GO

-- Lowest pension, valid from fldDataOd on.
CREATE TABLE [dbo].[tabNajnEmerytura] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fldDataOd] smalldatetime NOT NULL,
    [fldKwota] decimal(18,2) NOT NULL
);
GO

-- Normative floor area per household size. The program looks the row up by
-- ID = number of persons, so there is one row per person count (ID = fldIlOsob).
CREATE TABLE [dbo].[tabPowiezchnie] (
    [ID] int NOT NULL PRIMARY KEY,
    [fldIlOsob] int NOT NULL,
    [fldPowNorm] decimal(18,2) NOT NULL
);
GO


-- ----------------------------------------------------------------------------
-- Views
-- ----------------------------------------------------------------------------

-- Permission symbols of each user (modUserControl.testUprawnien).
CREATE VIEW [dbo].[ViewUserUprawnienia] AS
SELECT
    UU.[fldIDUser] AS [fldIDUser],
    U.[fldSymbol] AS [fldSymbol]
FROM [dbo].[tabUserUprawnienia] AS UU
    INNER JOIN [dbo].[tabUprawnienia] AS U ON U.[ID] = UU.[fldIDUprawnienie];
GO

-- Decisions with applicant and dwelling. The adapters filter it by date
-- (fldDataStart <= @Data AND fldDataStop >= @Data), by energy amount and by ID;
-- the DataSet's ViewDodatkiEnergetyczny and ViewDodatkiDecyzja tables are
-- filled from it.
CREATE VIEW [dbo].[ViewDodatkiLista] AS
SELECT
    D.[ID] AS [ID],
    W.[fldNazwisko] AS [fldNazwisko],
    W.[fldImie] AS [fldImie],
    W.[fldPesel] AS [fldPesel],
    L.[fldMiejscowosc] AS [fldMiejscowosc],
    L.[fldUlica] AS [fldUlica],
    L.[fldNrDom] AS [fldNrDom],
    L.[fldNrMieszk] AS [fldNrMieszk],
    D.[fldNrDecyzji] AS [fldNrDecyzji],
    D.[fldDataStart] AS [fldDataStart],
    D.[fldDataStop] AS [fldDataStop],
    D.[fldKwotaDodatku] AS [fldKwotaDodatku],
    D.[fldKwotaEnergetyczny] AS [fldKwotaEnergetyczny],
    D.[fldIloscOsob] AS [fldIloscOsob],
    D.[fldNumerMieszkaniowy] AS [fldNumerMieszkaniowy],
    D.[fldKwotaDodatkuRyczalt] AS [fldKwotaDodatkuRyczalt],
    D.[fldNumerEnergetyczny] AS [fldNumerEnergetyczny],
    D.[fldNrDecyzjiEnergetyczny] AS [fldNrDecyzjiEnergetyczny]
FROM [dbo].[tabDodatki] AS D
    INNER JOIN [dbo].[tabWnioskodawcy] AS W ON W.[ID] = D.[fldIDWnioskodawca]
    INNER JOIN [dbo].[tabLokalizacje] AS L ON L.[ID] = D.[fldIDLokalizacja];
GO

-- Transfer list (tabListaPrzelewow) summed per recipient, for the screen and
-- the Elixir export of frmPrzelewy.
CREATE VIEW [dbo].[ViewPrzelewy] AS
SELECT
    O.[ID] AS [ID],
    O.[fldNazwa] AS [fldNazwa],
    O.[fldAdres] AS [fldAdres],
    O.[fldAdres1] AS [fldAdres1],
    O.[fldAdres2] AS [fldAdres2],
    O.[fldKonto] AS [fldKonto],
    SUM(P.[fldKwota]) AS [fldSumaPrzelewow]
FROM [dbo].[tabListaPrzelewow] AS P
    INNER JOIN [dbo].[tabOdbiorcyPrzelewow] AS O ON O.[ID] = P.[intIDOdbPrzel]
GROUP BY O.[ID], O.[fldNazwa], O.[fldAdres], O.[fldAdres1], O.[fldAdres2], O.[fldKonto];
GO

-- Cash payout list (tabWyplatyGotowka) with the applicants' names.
CREATE VIEW [dbo].[ViewWyplatyGotowka] AS
SELECT
    G.[ID] AS [ID],
    W.[fldNazwisko] AS [fldNazwisko],
    W.[fldImie] AS [fldImie],
    W.[fldPesel] AS [fldPesel],
    G.[fldKwotaDodatku] AS [fldKwotaDodatku]
FROM [dbo].[tabWyplatyGotowka] AS G
    INNER JOIN [dbo].[tabWnioskodawcy] AS W ON W.[ID] = G.[fldIDWnioskodawca];
GO


-- ----------------------------------------------------------------------------
-- Seed rows (only what no screen can enter)
-- ----------------------------------------------------------------------------

-- Log descriptions: 1 = login, 2 = loginOff, 3 = loginFail (enumOpisyLog).
INSERT INTO [dbo].[tabLogOpisy] ([fldOpis]) VALUES (N'Zalogowanie użytkownika');
GO
INSERT INTO [dbo].[tabLogOpisy] ([fldOpis]) VALUES (N'Wylogowanie użytkownika');
GO
INSERT INTO [dbo].[tabLogOpisy] ([fldOpis]) VALUES (N'Nieudane logowanie');
GO

-- First user (ID 1): login admin, password admin.
-- fldPassword = "1adminadmin".GetHashCode() (ID & password & login) as the
-- program computes it under Mono: 4153995. Under .NET Framework the same
-- string hashes to -79548467 (64-bit) or -1167625354 (32-bit); set
-- fldPassword to the matching value when running there.
INSERT INTO [dbo].[tabUser] ([fldLogin], [fldPassword], [fldImie], [fldNazwisko], [fldDataHasla])
VALUES (N'admin', 4153995, N'Administrator', N'Systemu', '2024-01-01T00:00:00');
GO

-- Permissions: ADM = user administration (the only symbol the code checks).
INSERT INTO [dbo].[tabUprawnienia] ([fldSymbol], [fldOpis]) VALUES (N'ADM', N'Administrator: zarządzanie użytkownikami');
GO

-- ADM granted to the first user.
INSERT INTO [dbo].[tabUserUprawnienia] ([fldIDUser], [fldIDUprawnienie]) VALUES (1, 1);
GO

-- Area norms: 35, 40, 45, 55, 65, 70 m2 for 1-6 persons, then 5 m2 more for
-- each further person (one row per person count, up to 20 persons).
INSERT INTO [dbo].[tabPowiezchnie] ([ID], [fldIlOsob], [fldPowNorm]) VALUES
    (1, 1, 35.00),
    (2, 2, 40.00),
    (3, 3, 45.00),
    (4, 4, 55.00),
    (5, 5, 65.00),
    (6, 6, 70.00),
    (7, 7, 75.00),
    (8, 8, 80.00),
    (9, 9, 85.00),
    (10, 10, 90.00),
    (11, 11, 95.00),
    (12, 12, 100.00),
    (13, 13, 105.00),
    (14, 14, 110.00),
    (15, 15, 115.00),
    (16, 16, 120.00),
    (17, 17, 125.00),
    (18, 18, 130.00),
    (19, 19, 135.00),
    (20, 20, 140.00);
GO
