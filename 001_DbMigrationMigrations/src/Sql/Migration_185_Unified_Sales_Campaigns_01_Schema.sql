/*
 * Migration 185, script 01: the campaign schema.
 * - SatisKampaniyasi: one campaign. Veziyyet 0 draft, 1 published, 2 stopped. HedefNovu 1 all
 *   products, 2 products, 3 product groups, 4 categories, 5 suppliers, 6 supplier groups, 7 brands;
 *   types 2..7 keep their keys in the table of that type. EndirimNovu 1 percent, 2 fixed amount off
 *   each unit, 3 campaign unit price. HefteninGunleri is a day mask (1 Monday .. 64 Sunday); the
 *   daily hours are both NULL (all day) or both set (an end before the start runs past midnight).
 *   SetirVersiyasi is the row version the editors send back.
 * - SatisKampaniyaTetbiqi: what a sale (EmeliyyatNovu 1), a return (2) or a cancellation (3) applied,
 *   one row per line, written by p_SatisKampaniya_TetbiqiYaddaSaxla. Kanal 1 is the cash register,
 *   2 the mobile API. A return row points at the sale row it gives back (OriginalTetbiqId).
 * - The table types the basket calculation and the save take (columns in the callers' order).
 * - dbo.fn_SatisKampaniya_HedefSayi: how many keys a campaign's target type holds.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.SatisKampaniyasi', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.SatisKampaniyasi
    (
        Id int IDENTITY(1,1) NOT NULL CONSTRAINT PK_SatisKampaniyasi PRIMARY KEY,
        Ad nvarchar(150) NOT NULL,
        Aciqlama nvarchar(500) NULL,
        Veziyyet tinyint NOT NULL CONSTRAINT DF_SatisKampaniyasi_Veziyyet DEFAULT (0),
        HedefNovu tinyint NOT NULL,
        EndirimNovu tinyint NOT NULL,
        EndirimDeyeri decimal(18,4) NOT NULL,
        MinimumMiqdar decimal(18,3) NULL,
        MinimumSebetMeblegi decimal(18,4) NULL,
        BaslamaVaxti datetime2(0) NOT NULL,
        BitmeVaxti datetime2(0) NOT NULL,
        HefteninGunleri tinyint NOT NULL CONSTRAINT DF_SatisKampaniyasi_HefteninGunleri DEFAULT (127),
        GunBaslamaSaati time(0) NULL,
        GunBitmeSaati time(0) NULL,
        Prioritet int NOT NULL CONSTRAINT DF_SatisKampaniyasi_Prioritet DEFAULT (0),
        YaradanIstifadeciId int NULL,
        DeyisdirenIstifadeciId int NULL,
        Yaradildi datetime2(3) NOT NULL CONSTRAINT DF_SatisKampaniyasi_Yaradildi DEFAULT (SYSDATETIME()),
        Yenilendi datetime2(3) NOT NULL CONSTRAINT DF_SatisKampaniyasi_Yenilendi DEFAULT (SYSDATETIME()),
        SetirVersiyasi rowversion NOT NULL,
        CONSTRAINT CK_SatisKampaniyasi_Veziyyet CHECK (Veziyyet IN (0, 1, 2)),
        CONSTRAINT CK_SatisKampaniyasi_HedefNovu CHECK (HedefNovu BETWEEN 1 AND 7),
        CONSTRAINT CK_SatisKampaniyasi_EndirimNovu CHECK (EndirimNovu BETWEEN 1 AND 3)
    );

    CREATE INDEX IX_SatisKampaniyasi_Veziyyet_Vaxt ON dbo.SatisKampaniyasi (Veziyyet, BaslamaVaxti, BitmeVaxti);
END;

-- One key table per target type 2..7, each (KampaniyaId, key) and emptied with its campaign.
DECLARE @HedefCedvelleri TABLE (Cedvel sysname NOT NULL, Sutun sysname NOT NULL, Tip nvarchar(20) NOT NULL);
INSERT INTO @HedefCedvelleri (Cedvel, Sutun, Tip)
VALUES
    (N'SatisKampaniyaMehsul', N'MehsulId', N'int'),
    (N'SatisKampaniyaMehsulQrupu', N'MehsulQrupuId', N'int'),
    (N'SatisKampaniyaKateqoriya', N'KateqoriyaId', N'int'),
    (N'SatisKampaniyaTedarukcu', N'TedarukcuId', N'int'),
    (N'SatisKampaniyaTedarukcuQrupu', N'TedarukcuQrupuId', N'int'),
    (N'SatisKampaniyaMarka', N'Marka', N'nvarchar(50)');

DECLARE @HedefSql nvarchar(max) = N'';
SELECT @HedefSql = @HedefSql
    + N'CREATE TABLE dbo.' + QUOTENAME(Cedvel) + N' (KampaniyaId int NOT NULL CONSTRAINT ' + QUOTENAME(N'FK_' + Cedvel + N'_Kampaniya')
    + N' REFERENCES dbo.SatisKampaniyasi (Id) ON DELETE CASCADE, ' + QUOTENAME(Sutun) + N' ' + Tip + N' NOT NULL, CONSTRAINT '
    + QUOTENAME(N'PK_' + Cedvel) + N' PRIMARY KEY (KampaniyaId, ' + QUOTENAME(Sutun) + N'));'
FROM @HedefCedvelleri
WHERE OBJECT_ID(N'dbo.' + Cedvel, N'U') IS NULL;

IF @HedefSql <> N''
    EXEC(@HedefSql);

IF OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.SatisKampaniyaTetbiqi
    (
        Id bigint IDENTITY(1,1) NOT NULL CONSTRAINT PK_SatisKampaniyaTetbiqi PRIMARY KEY,
        IdempotencyKey uniqueidentifier NOT NULL,
        QaimeId int NOT NULL,
        Kanal tinyint NOT NULL,
        EmeliyyatNovu tinyint NOT NULL,
        IstifadeciId int NULL,
        SetirNo int NOT NULL,
        MalHereketId int NULL,
        KampaniyaId int NOT NULL CONSTRAINT FK_SatisKampaniyaTetbiqi_Kampaniya REFERENCES dbo.SatisKampaniyasi (Id),
        KampaniyaAdi nvarchar(150) NOT NULL,
        MehsulId int NOT NULL,
        MehsulAdi nvarchar(200) NULL,
        Barkod nvarchar(100) NULL,
        Miqdar decimal(18,3) NOT NULL,
        EsasVahidQiymet decimal(18,4) NOT NULL,
        KampaniyaliVahidQiymet decimal(18,4) NOT NULL,
        EndirimMeblegi decimal(18,4) NOT NULL,
        OriginalTetbiqId bigint NULL CONSTRAINT FK_SatisKampaniyaTetbiqi_Original REFERENCES dbo.SatisKampaniyaTetbiqi (Id),
        Yaradildi datetime2(3) NOT NULL CONSTRAINT DF_SatisKampaniyaTetbiqi_Yaradildi DEFAULT (SYSDATETIME()),
        CONSTRAINT CK_SatisKampaniyaTetbiqi_EmeliyyatNovu CHECK (EmeliyyatNovu IN (1, 2, 3)),
        CONSTRAINT CK_SatisKampaniyaTetbiqi_Miqdar CHECK (Miqdar > 0)
    );

    -- A repeated save of the same request finds its rows here instead of writing them twice.
    CREATE UNIQUE INDEX UX_SatisKampaniyaTetbiqi_Idempotency
        ON dbo.SatisKampaniyaTetbiqi (IdempotencyKey, QaimeId, EmeliyyatNovu, SetirNo);
    CREATE INDEX IX_SatisKampaniyaTetbiqi_Qaime ON dbo.SatisKampaniyaTetbiqi (QaimeId);
    CREATE INDEX IX_SatisKampaniyaTetbiqi_MalHereket ON dbo.SatisKampaniyaTetbiqi (MalHereketId);
    CREATE INDEX IX_SatisKampaniyaTetbiqi_Original ON dbo.SatisKampaniyaTetbiqi (OriginalTetbiqId);
    CREATE INDEX IX_SatisKampaniyaTetbiqi_Yaradildi ON dbo.SatisKampaniyaTetbiqi (Yaradildi);
END;

IF TYPE_ID(N'dbo.SatisKampaniyaSebetSetriType') IS NULL
    CREATE TYPE dbo.SatisKampaniyaSebetSetriType AS TABLE
    (
        SetirNo int NOT NULL PRIMARY KEY,
        MehsulId int NOT NULL,
        Miqdar decimal(18,3) NOT NULL,
        VahidQiymet decimal(18,4) NOT NULL
    );

IF TYPE_ID(N'dbo.SatisKampaniyaTetbiqSetriType') IS NULL
    CREATE TYPE dbo.SatisKampaniyaTetbiqSetriType AS TABLE
    (
        SetirNo int NOT NULL PRIMARY KEY,
        MalHereketId int NULL,
        KampaniyaId int NOT NULL,
        MehsulId int NOT NULL,
        MehsulAdi nvarchar(200) NULL,
        Barkod nvarchar(100) NULL,
        Miqdar decimal(18,3) NOT NULL,
        EsasVahidQiymet decimal(18,4) NOT NULL,
        KampaniyaliVahidQiymet decimal(18,4) NOT NULL,
        EndirimMeblegi decimal(18,4) NOT NULL,
        OriginalTetbiqId bigint NULL
    );

IF OBJECT_ID(N'dbo.fn_SatisKampaniya_HedefSayi') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_HedefSayi;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_HedefSayi (@KampaniyaId int, @HedefNovu int)
RETURNS int
AS
BEGIN
    RETURN
    (
        CASE @HedefNovu
            WHEN 2 THEN (SELECT COUNT(1) FROM dbo.SatisKampaniyaMehsul WHERE KampaniyaId = @KampaniyaId)
            WHEN 3 THEN (SELECT COUNT(1) FROM dbo.SatisKampaniyaMehsulQrupu WHERE KampaniyaId = @KampaniyaId)
            WHEN 4 THEN (SELECT COUNT(1) FROM dbo.SatisKampaniyaKateqoriya WHERE KampaniyaId = @KampaniyaId)
            WHEN 5 THEN (SELECT COUNT(1) FROM dbo.SatisKampaniyaTedarukcu WHERE KampaniyaId = @KampaniyaId)
            WHEN 6 THEN (SELECT COUNT(1) FROM dbo.SatisKampaniyaTedarukcuQrupu WHERE KampaniyaId = @KampaniyaId)
            WHEN 7 THEN (SELECT COUNT(1) FROM dbo.SatisKampaniyaMarka WHERE KampaniyaId = @KampaniyaId)
            ELSE 0
        END
    );
END;
-- </MIGRATION_BODY>
