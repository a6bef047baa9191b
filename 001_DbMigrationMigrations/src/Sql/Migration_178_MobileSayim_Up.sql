/*
 * Migration 178: tables of the mobile stock count (006 SayimController, 007 MobilSayimRepository).
 * MobilSayim is one count document (Status 0 = in progress, 1 = completed); MobilSayimSetir holds
 * one line per product of a count, with the stock on record when the product was first counted
 * (EvvelkiMiqdar) and the counted quantity (SayilanMiqdar). Migration 179 adds the line price and
 * 181 the completion procedure, which fills TetbiqFerqi with the difference it posted. Deleting a
 * count deletes its lines. Only the text between the body markers runs.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.MobilSayim', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilSayim
    (
        Id bigint IDENTITY(1,1) NOT NULL CONSTRAINT PK_MobilSayim PRIMARY KEY,
        Ad nvarchar(150) NOT NULL,
        Status tinyint NOT NULL CONSTRAINT DF_MobilSayim_Status DEFAULT (0),
        IdAmbar int NOT NULL,
        IdIstifadeci int NULL,
        CreatedAt datetime2(3) NOT NULL CONSTRAINT DF_MobilSayim_CreatedAt DEFAULT (SYSDATETIME()),
        UpdatedAt datetime2(3) NOT NULL CONSTRAINT DF_MobilSayim_UpdatedAt DEFAULT (SYSDATETIME()),
        CompletedAt datetime2(3) NULL,
        Qeyd nvarchar(250) NULL,
        CONSTRAINT CK_MobilSayim_Status CHECK (Status IN (0, 1))
    );

    CREATE INDEX IX_MobilSayim_Status_UpdatedAt ON dbo.MobilSayim (Status, UpdatedAt);
    CREATE INDEX IX_MobilSayim_Status_CompletedAt ON dbo.MobilSayim (Status, CompletedAt);
END;

IF OBJECT_ID(N'dbo.MobilSayimSetir', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilSayimSetir
    (
        Id bigint IDENTITY(1,1) NOT NULL CONSTRAINT PK_MobilSayimSetir PRIMARY KEY,
        SayimId bigint NOT NULL CONSTRAINT FK_MobilSayimSetir_MobilSayim REFERENCES dbo.MobilSayim (Id) ON DELETE CASCADE,
        IdMal int NOT NULL,
        EvvelkiMiqdar decimal(18,3) NOT NULL CONSTRAINT DF_MobilSayimSetir_EvvelkiMiqdar DEFAULT (0),
        SayilanMiqdar decimal(18,3) NOT NULL CONSTRAINT DF_MobilSayimSetir_SayilanMiqdar DEFAULT (0),
        TetbiqFerqi decimal(18,3) NULL,
        CreatedAt datetime2(3) NOT NULL CONSTRAINT DF_MobilSayimSetir_CreatedAt DEFAULT (SYSDATETIME()),
        UpdatedAt datetime2(3) NOT NULL CONSTRAINT DF_MobilSayimSetir_UpdatedAt DEFAULT (SYSDATETIME()),
        CONSTRAINT CK_MobilSayimSetir_SayilanMiqdar CHECK (SayilanMiqdar >= 0)
    );

    -- One line per product and count: a second device counting the same product updates that line.
    CREATE UNIQUE INDEX UX_MobilSayimSetir_Sayim_Mal ON dbo.MobilSayimSetir (SayimId, IdMal);
    CREATE INDEX IX_MobilSayimSetir_IdMal ON dbo.MobilSayimSetir (IdMal, UpdatedAt);
END;
-- </MIGRATION_BODY>
