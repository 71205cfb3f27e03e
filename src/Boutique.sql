-- The database Boutique that SolleRio's TableAdapters use: a pool of licence accounts, the collaborators
-- who use them, their usage sessions and their reservations.

CREATE TABLE [dbo].[Fenririo_login] (
    [Id]                INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Type]              BIT            NULL,
    [User]              NVARCHAR (50)  NULL,
    [Mdp]               NVARCHAR (MAX) NULL,
    [StatutUtilisation] BIT            NULL,
    [Active]            BIT            NULL,
    [Reserve]           NVARCHAR (50)  NULL,
    [Collabutilsiation] NVARCHAR (50)  NULL
);

CREATE TABLE [dbo].[Fenririo_User] (
    [Id]          INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Connecte]    BIT           NOT NULL,
    [Collab]      NVARCHAR (50) NULL,
    [Cabinet]     NVARCHAR (50) NULL,
    [DerniereCo]  DATETIME      NULL,
    [Admin]       BIT           NOT NULL DEFAULT 0,
    [Prioritaire] BIT           NOT NULL DEFAULT 0
);

CREATE TABLE [dbo].[Fenririo_Sessions] (
    [Id]                    INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Date]                  DATE           NULL,
    [Heure]                 TIME (7)       NULL,
    [TempsUtilis]           TIME (7)       NULL,
    [User]                  NVARCHAR (MAX) NULL,
    [LicenceUtilis]         INT            NULL,
    [Decoforce]             BIT            NULL,
    [ConnexionsSimultanees] INT            NULL,
    [NblicencesLibres]      INT            NULL,
    [TpsAttente]            NVARCHAR (50)  NULL
);

CREATE TABLE [dbo].[Fenririo_Reservation] (
    [DateDebut]         DATETIME2 (7)  NOT NULL,
    [DateFin]           DATETIME2 (7)  NULL,
    [Date]              DATE           NULL,
    [User]              NVARCHAR (MAX) NULL,
    [Licence]           NVARCHAR (50)  NOT NULL,
    [StatutReservation] BIT            NOT NULL,
    [DateReservation ]  DATETIME2 (7)  NULL,
    [TempsUtilisation]  TIME (7)       NULL,
    [Archive]           BIT            NOT NULL,
    PRIMARY KEY ([DateDebut], [Licence])
);
