/*
 * Migration 177: tables of the mobile order history (006 OrderHistoryService). A save writes one
 * preparation header (MobilSifarisHazirlama), one order per supplier group (MobilSifaris, KayitTipi
 * 0 = order, 1 = template) and that order's numbered lines (MobilSifarisSetir). Nothing is deleted:
 * templates are marked with Silinib = 1. Only the text between the body markers runs.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.MobilSifarisHazirlama', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilSifarisHazirlama
    (
        Id bigint IDENTITY(1,1) NOT NULL CONSTRAINT PK_MobilSifarisHazirlama PRIMARY KEY,
        YaradilanTarix datetime2(3) NOT NULL CONSTRAINT DF_MobilSifarisHazirlama_YaradilanTarix DEFAULT (SYSDATETIME()),
        IdIstifadeci int NULL,
        IstifadeciAdi nvarchar(100) NULL,
        IdAnbar int NULL,
        QaliqLimiti decimal(18,4) NOT NULL CONSTRAINT DF_MobilSifarisHazirlama_QaliqLimiti DEFAULT (0),
        StandartSifarisMiqdari decimal(18,4) NOT NULL CONSTRAINT DF_MobilSifarisHazirlama_StandartSifarisMiqdari DEFAULT (1),
        YalnizAktivSatilanlar bit NOT NULL CONSTRAINT DF_MobilSifarisHazirlama_YalnizAktivSatilanlar DEFAULT (0),
        Qeyd nvarchar(500) NULL,
        Silinib bit NOT NULL CONSTRAINT DF_MobilSifarisHazirlama_Silinib DEFAULT (0)
    );
END;

IF OBJECT_ID(N'dbo.MobilSifaris', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilSifaris
    (
        Id bigint IDENTITY(1,1) NOT NULL CONSTRAINT PK_MobilSifaris PRIMARY KEY,
        IdHazirlama bigint NOT NULL CONSTRAINT FK_MobilSifaris_Hazirlama REFERENCES dbo.MobilSifarisHazirlama (Id),
        IdTedarukcu int NULL,
        TedarukcuAdi nvarchar(250) NULL,
        KayitTipi int NOT NULL CONSTRAINT DF_MobilSifaris_KayitTipi DEFAULT (0),
        SablonAdi nvarchar(150) NULL,
        Veziyyet int NOT NULL CONSTRAINT DF_MobilSifaris_Veziyyet DEFAULT (0),
        YaradilanTarix datetime2(3) NOT NULL CONSTRAINT DF_MobilSifaris_YaradilanTarix DEFAULT (SYSDATETIME()),
        IdIstifadeci int NULL,
        IstifadeciAdi nvarchar(100) NULL,
        Qeyd nvarchar(500) NULL,
        Silinib bit NOT NULL CONSTRAINT DF_MobilSifaris_Silinib DEFAULT (0),
        SonDeyisiklikTarixi datetime2(3) NULL,
        CONSTRAINT CK_MobilSifaris_KayitTipi CHECK (KayitTipi IN (0, 1))
    );

    CREATE INDEX IX_MobilSifaris_Tedarukcu ON dbo.MobilSifaris (IdTedarukcu, KayitTipi, Silinib, YaradilanTarix);
    CREATE INDEX IX_MobilSifaris_Hazirlama ON dbo.MobilSifaris (IdHazirlama);
END;

IF OBJECT_ID(N'dbo.MobilSifarisSetir', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilSifarisSetir
    (
        Id bigint IDENTITY(1,1) NOT NULL CONSTRAINT PK_MobilSifarisSetir PRIMARY KEY,
        IdSifaris bigint NOT NULL CONSTRAINT FK_MobilSifarisSetir_Sifaris REFERENCES dbo.MobilSifaris (Id),
        IdMehsul int NOT NULL,
        MehsulAdi nvarchar(300) NOT NULL,
        Barkod nvarchar(100) NULL,
        OlcuVahidi nvarchar(50) NULL,
        HazirlanandaQaliq decimal(18,4) NOT NULL CONSTRAINT DF_MobilSifarisSetir_HazirlanandaQaliq DEFAULT (0),
        TeklifMiqdari decimal(18,4) NOT NULL CONSTRAINT DF_MobilSifarisSetir_TeklifMiqdari DEFAULT (0),
        SifarisMiqdari decimal(18,4) NOT NULL,
        AlisQiymeti decimal(18,4) NULL,
        SiraNo int NOT NULL,
        Silinib bit NOT NULL CONSTRAINT DF_MobilSifarisSetir_Silinib DEFAULT (0)
    );

    CREATE INDEX IX_MobilSifarisSetir_Sifaris ON dbo.MobilSifarisSetir (IdSifaris, Silinib);
END;
-- </MIGRATION_BODY>
