/*
 * Prepares the data for reorder suggestions. Up first creates the single-row sifaris_ayar settings
 * table with its default row and three supporting indexes, then installs dbo.p_Sifaris_Teklifleri.
 * The procedure reads the settings row and merges it with its own parameters. It sums net
 * quantities from dbo.malhereket over the chosen period, attaches each product in dbo.mehsul to a
 * supplier, ranks products into five sales groups and returns those whose stock is at or below a
 * threshold, ordered by supplier. Every step checks for existing objects first, so rerunning Up
 * leaves data untouched and only redefines the procedure body.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// FluentMigrator runs migrations in ascending version order and records each applied version,
    /// so 170 runs after lower versions and is skipped once it is recorded.
    /// </summary>
    [Migration(170)]
    public class Migration_170_SifarisHazirlama : Migration
    {
        public override void Up()
        {
            // The CHECK on id = 1 allows at most one settings row. The guarded INSERT fills that
            // row with the same values as the column defaults, so a missing row is recreated but
            // an edited row is never overwritten. Each index is created only when its table exists
            // and no index of that name is present. The first index leads with idqaimetipi and
            // tarix1 to match the period filter. The second orders by idmal, idqaimetipi, tarix1
            // DESC, id DESC to match the latest type 1 lookup per product, and the third serves
            // the joins on idqaime.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.sifaris_ayar', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.sifaris_ayar
    (
        id int NOT NULL CONSTRAINT PK_sifaris_ayar PRIMARY KEY,
        analiz_gun_sayi int NOT NULL CONSTRAINT DF_sifaris_ayar_analiz_gun_sayi DEFAULT (60),
        hedef_gun_sayi int NOT NULL CONSTRAINT DF_sifaris_ayar_hedef_gun_sayi DEFAULT (0),
        minimum_satis_miqdari decimal(18,3) NOT NULL CONSTRAINT DF_sifaris_ayar_minimum_satis_miqdari DEFAULT (0),
        minimum_menfeet decimal(18,2) NOT NULL CONSTRAINT DF_sifaris_ayar_minimum_menfeet DEFAULT (0),
        tehlukesizlik_faizi decimal(9,2) NOT NULL CONSTRAINT DF_sifaris_ayar_tehlukesizlik_faizi DEFAULT (0),
        minimum_sifaris_miqdari decimal(18,3) NOT NULL CONSTRAINT DF_sifaris_ayar_minimum_sifaris_miqdari DEFAULT (1),
        tedarukcusuz_daxil bit NOT NULL CONSTRAINT DF_sifaris_ayar_tedarukcusuz_daxil DEFAULT (1),
        aktiv_olmayan_daxil bit NOT NULL CONSTRAINT DF_sifaris_ayar_aktiv_olmayan_daxil DEFAULT (0),
        yaradildi datetime NOT NULL CONSTRAINT DF_sifaris_ayar_yaradildi DEFAULT (GETDATE()),
        yenilendi datetime NULL,
        CONSTRAINT CK_sifaris_ayar_single_row CHECK (id = 1)
    );
END;

IF NOT EXISTS (SELECT 1 FROM dbo.sifaris_ayar WHERE id = 1)
BEGIN
    INSERT INTO dbo.sifaris_ayar
        (id, analiz_gun_sayi, hedef_gun_sayi, minimum_satis_miqdari, minimum_menfeet,
         tehlukesizlik_faizi, minimum_sifaris_miqdari, tedarukcusuz_daxil, aktiv_olmayan_daxil)
    VALUES
        (1, 60, 0, 0, 0, 0, 1, 1, 0);
END;

IF OBJECT_ID(N'dbo.malhereket', N'U') IS NOT NULL
AND NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id = OBJECT_ID(N'dbo.malhereket') AND name = N'IX_malhereket_sifaris_satis')
BEGIN
    CREATE NONCLUSTERED INDEX IX_malhereket_sifaris_satis
    ON dbo.malhereket(idqaimetipi, tarix1, idmal)
    INCLUDE (idqaime, cixan, giren, miqdar, idcari);
END;

IF OBJECT_ID(N'dbo.malhereket', N'U') IS NOT NULL
AND NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id = OBJECT_ID(N'dbo.malhereket') AND name = N'IX_malhereket_sifaris_sonalis')
BEGIN
    CREATE NONCLUSTERED INDEX IX_malhereket_sifaris_sonalis
    ON dbo.malhereket(idmal, idqaimetipi, tarix1 DESC, id DESC)
    INCLUDE (idqaime, idcari);
END;

IF OBJECT_ID(N'dbo.hereketler', N'U') IS NOT NULL
AND NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id = OBJECT_ID(N'dbo.hereketler') AND name = N'IX_hereketler_sifaris_idqaime')
BEGIN
    CREATE NONCLUSTERED INDEX IX_hereketler_sifaris_idqaime
    ON dbo.hereketler(idqaime)
    INCLUDE (tarix1, idcari);
END;
");

            // Creates an empty placeholder only when the procedure is missing, so the following
            // ALTER always has something to change and keeps any permissions already granted on
            // it. CREATE PROCEDURE must be the first statement of a batch, which is why it runs
            // inside EXEC after the IF.
            Execute.Sql("IF OBJECT_ID(N'dbo.p_Sifaris_Teklifleri', N'P') IS NULL EXEC(N'CREATE PROCEDURE dbo.p_Sifaris_Teklifleri AS BEGIN SET NOCOUNT ON; END');");
            // Null parameters take the settings row, then fixed values: analysis span 60 when 0,
            // @MaksimumQaliq 3 with negatives raised to 0, @SifarisMiqdari 10 when zero or below 1
            // and otherwise rounded up, so 2.4 orders 3; reversed dates are swapped. With no start
            // and span 60, start is 60 days before the end, @GunSayi counts both end days (61) and
            // the upper bound is the next midnight, so 122 net units yield GunlukSatis 2.0000.
            // Type 5 rows add, type 6 rows subtract; NTILE(5) ranks all included products, 12
            // splitting 3,3,2,2,2. Prioritet 100 and 90 report Bad, 80 Warning, 70 Info.
            Execute.Sql(@"
ALTER PROCEDURE dbo.p_Sifaris_Teklifleri
    @BasTarix datetime = NULL,
    @SonTarix datetime = NULL,
    @HedefGun int = NULL,
    @MinimumSatisMiqdari decimal(18,3) = NULL,
    @MinimumMenfeet decimal(18,2) = NULL,
    @TedarukcusuzDaxil bit = NULL,
    @MaksimumQaliq decimal(18,3) = NULL,
    @SifarisMiqdari decimal(18,3) = NULL,
    @YalnizCoxSatilan bit = NULL
AS
BEGIN
    SET NOCOUNT ON;

    DECLARE
        @AnalizGun int,
        @AyarMinimumSatisMiqdari decimal(18,3),
        @AyarTedarukcusuzDaxil bit,
        @AktivOlmayanDaxil bit;

    SELECT TOP (1)
        @AnalizGun = analiz_gun_sayi,
        @AyarMinimumSatisMiqdari = minimum_satis_miqdari,
        @AyarTedarukcusuzDaxil = tedarukcusuz_daxil,
        @AktivOlmayanDaxil = aktiv_olmayan_daxil
    FROM dbo.sifaris_ayar
    WHERE id = 1;

    SET @AnalizGun = ISNULL(NULLIF(@AnalizGun, 0), 60);
    SET @MinimumSatisMiqdari = ISNULL(@MinimumSatisMiqdari, ISNULL(@AyarMinimumSatisMiqdari, 0));
    SET @MaksimumQaliq = ISNULL(@MaksimumQaliq, 3);
    SET @SifarisMiqdari = ISNULL(NULLIF(@SifarisMiqdari, 0), 10);
    SET @TedarukcusuzDaxil = ISNULL(@TedarukcusuzDaxil, ISNULL(@AyarTedarukcusuzDaxil, 1));
    SET @YalnizCoxSatilan = ISNULL(@YalnizCoxSatilan, 0);
    SET @AktivOlmayanDaxil = ISNULL(@AktivOlmayanDaxil, 0);

    IF @MaksimumQaliq < 0 SET @MaksimumQaliq = 0;
    IF @SifarisMiqdari < 1 SET @SifarisMiqdari = 10;
    IF @SonTarix IS NULL SET @SonTarix = GETDATE();
    IF @BasTarix IS NULL SET @BasTarix = DATEADD(day, -@AnalizGun, CONVERT(date, @SonTarix));
    IF @BasTarix > @SonTarix
    BEGIN
        DECLARE @TmpTarix datetime = @BasTarix;
        SET @BasTarix = @SonTarix;
        SET @SonTarix = @TmpTarix;
    END;

    DECLARE @GunSayi int = DATEDIFF(day, CONVERT(date, @BasTarix), CONVERT(date, @SonTarix)) + 1;
    IF @GunSayi <= 0 SET @GunSayi = 1;

    DECLARE @SonTarixExclusive datetime = DATEADD(day, 1, CONVERT(date, @SonTarix));

    ;WITH SalesRows AS
    (
        SELECT
            mh.idmal,
            CAST(CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(NULLIF(mh.cixan, 0), ISNULL(mh.miqdar, 0))
                WHEN mh.idqaimetipi = 6 THEN -ABS(ISNULL(NULLIF(mh.giren, 0), ISNULL(mh.miqdar, 0)))
                ELSE 0
            END AS decimal(18,3)) AS NetMiqdar,
            mh.idqaime,
            ISNULL(mh.tarix1, h.tarix1) AS Tarix
        FROM dbo.malhereket AS mh
        LEFT JOIN dbo.hereketler AS h ON h.idqaime = mh.idqaime
        WHERE mh.idqaimetipi IN (5, 6)
          AND ISNULL(mh.tarix1, h.tarix1) >= @BasTarix
          AND ISNULL(mh.tarix1, h.tarix1) < @SonTarixExclusive
    ),
    SalesAgg AS
    (
        SELECT
            idmal,
            CAST(SUM(NetMiqdar) AS decimal(18,3)) AS SatilanMiqdar,
            COUNT(DISTINCT idqaime) AS SatisSenedSayi,
            MAX(Tarix) AS SonSatisTarixi
        FROM SalesRows
        GROUP BY idmal
    ),
    BaseRows AS
    (
        SELECT
            me.id AS idmehsul,
            me.kod COLLATE DATABASE_DEFAULT AS Kod,
            COALESCE(NULLIF(me.mehsul COLLATE DATABASE_DEFAULT, N''), N'(adsiz mehsul)') AS MehsulAdi,
            COALESCE(NULLIF(me.barkod COLLATE DATABASE_DEFAULT, N''), N'') AS Barkod,
            CAST(ISNULL(me.qalan, 0) AS decimal(18,3)) AS QalanMiqdar,
            ISNULL(sa.SatilanMiqdar, 0) AS SatilanMiqdar,
            CAST(CASE WHEN ISNULL(sa.SatilanMiqdar, 0) > 0 THEN ISNULL(sa.SatilanMiqdar, 0) / @GunSayi ELSE 0 END AS decimal(18,4)) AS GunlukSatis,
            ISNULL(sa.SatisSenedSayi, 0) AS SatisSenedSayi,
            sa.SonSatisTarixi,
            COALESCE(CASE WHEN ISNULL(me.idtedaukcu, 0) > 1 THEN me.idtedaukcu END, lp.SonAlisTedarukcuId, 0) AS TedarukcuId,
            CASE
                WHEN ISNULL(me.idtedaukcu, 0) > 1 THEN N'Mehsul karti'
                WHEN ISNULL(lp.SonAlisTedarukcuId, 0) > 1 THEN N'Son alis qaimesi'
                ELSE N'Tedarukcusuz'
            END AS TedarukcuMenbeyi
        FROM dbo.mehsul AS me
        LEFT JOIN SalesAgg AS sa ON sa.idmal = me.id
        OUTER APPLY
        (
            SELECT TOP (1)
                COALESCE(NULLIF(mh.idcari, 0), NULLIF(h.idcari, 0), 0) AS SonAlisTedarukcuId
            FROM dbo.malhereket AS mh
            LEFT JOIN dbo.hereketler AS h ON h.idqaime = mh.idqaime
            WHERE mh.idmal = me.id
              AND mh.idqaimetipi = 1
              AND COALESCE(NULLIF(mh.idcari, 0), NULLIF(h.idcari, 0), 0) > 1
            ORDER BY ISNULL(mh.tarix1, h.tarix1) DESC, mh.id DESC
        ) AS lp
        WHERE (@AktivOlmayanDaxil = 1 OR ISNULL(me.aktiv, 1) = 1)
    ),
    RankedRows AS
    (
        SELECT
            br.*,
            NTILE(5) OVER (ORDER BY br.SatilanMiqdar DESC, br.SatisSenedSayi DESC, br.MehsulAdi) AS SatisQrupu
        FROM BaseRows AS br
    ),
    FilteredRows AS
    (
        SELECT *
        FROM RankedRows
        WHERE QalanMiqdar <= @MaksimumQaliq
          AND (@TedarukcusuzDaxil = 1 OR TedarukcuId > 1)
          AND (@MinimumSatisMiqdari <= 0 OR SatilanMiqdar >= @MinimumSatisMiqdari)
          AND (@YalnizCoxSatilan = 0 OR (SatilanMiqdar > 0 AND SatisQrupu = 1))
    ),
    FinalRows AS
    (
        SELECT
            fr.*,
            CAST(CEILING(@SifarisMiqdari) AS decimal(18,3)) AS SifarisMiqdari,
            CASE
                WHEN fr.QalanMiqdar <= 0 THEN 100
                WHEN fr.SatilanMiqdar > 0 AND fr.SatisQrupu = 1 THEN 90
                WHEN fr.SatilanMiqdar > 0 THEN 80
                ELSE 70
            END AS Prioritet,
            CASE
                WHEN fr.SatilanMiqdar > 0 AND fr.SatisQrupu = 1 THEN N'Guclu gedir'
                WHEN fr.SatilanMiqdar > 0 THEN N'Satisi var'
                ELSE N'Satis olmayib'
            END AS SatisGucu,
            CASE
                WHEN fr.QalanMiqdar <= 0 THEN N'Bitib veya menfi stokdadir'
                WHEN fr.SatilanMiqdar > 0 AND fr.SatisQrupu = 1 THEN N'Qaliq azdir, guclu gedir'
                WHEN fr.SatilanMiqdar > 0 THEN N'Qaliq azdir, satisi var'
                ELSE N'Qaliq azdir'
            END AS SifarisSebebi
        FROM FilteredRows AS fr
    )
    SELECT
        ROW_NUMBER() OVER (ORDER BY COALESCE(NULLIF(c.cariad COLLATE DATABASE_DEFAULT, N''), NULLIF(c.firma COLLATE DATABASE_DEFAULT, N''), N'Tedarukcusuz / son alis tapilmadi'), fr.Prioritet DESC, fr.MehsulAdi) AS Sira,
        fr.TedarukcuId,
        COALESCE(NULLIF(c.cariad COLLATE DATABASE_DEFAULT, N''), NULLIF(c.firma COLLATE DATABASE_DEFAULT, N''), N'Tedarukcusuz / son alis tapilmadi') AS Tedarukcu,
        fr.TedarukcuMenbeyi,
        fr.idmehsul,
        fr.Kod,
        fr.MehsulAdi,
        fr.Barkod,
        fr.QalanMiqdar,
        fr.SatilanMiqdar,
        fr.GunlukSatis,
        CAST(0 AS decimal(18,1)) AS StokGun,
        CAST(0 AS int) AS HedefGun,
        @MaksimumQaliq AS HedefMiqdar,
        fr.SifarisMiqdari,
        CAST(0 AS decimal(18,3)) AS AlisQiymeti,
        CAST(0 AS decimal(18,2)) AS SifarisDeyeri,
        CAST(0 AS decimal(18,3)) AS SatisQiymeti,
        CAST(0 AS decimal(18,2)) AS ProqnozSatisDeyeri,
        CAST(0 AS decimal(18,2)) AS ProqnozMenfeet,
        CAST(0 AS decimal(18,2)) AS SatisMebleg,
        CAST(0 AS decimal(18,2)) AS MayaDeyeri,
        CAST(0 AS decimal(18,2)) AS Menfeet,
        fr.SatisSenedSayi,
        fr.SonSatisTarixi,
        fr.SifarisSebebi,
        fr.SatisGucu,
        CAST(N'' AS nvarchar(50)) AS MenfeetGucu,
        fr.Prioritet,
        CASE
            WHEN fr.Prioritet >= 90 THEN N'Bad'
            WHEN fr.Prioritet >= 75 THEN N'Warning'
            ELSE N'Info'
        END AS ReportRowKind,
        CAST(@BasTarix AS date) AS AnalizBasTarix,
        CAST(@SonTarix AS date) AS AnalizSonTarix,
        @GunSayi AS AnalizGunSayi,
        CAST(N'Tedarukcu: ' + COALESCE(NULLIF(c.cariad COLLATE DATABASE_DEFAULT, N''), NULLIF(c.firma COLLATE DATABASE_DEFAULT, N''), N'Tedarukcusuz / son alis tapilmadi') +
             N'. Mehsul: ' + fr.MehsulAdi +
             N'. Hazir qaliq: ' + CONVERT(nvarchar(40), CAST(fr.QalanMiqdar AS decimal(18,0))) +
             N'. Sifaris edilecek: ' + CONVERT(nvarchar(40), CAST(fr.SifarisMiqdari AS decimal(18,0))) +
             N'. Sebeb: ' + fr.SifarisSebebi
             AS nvarchar(1000)) AS HesabIzah
    FROM FinalRows AS fr
    LEFT JOIN dbo.cariler AS c ON c.id = fr.TedarukcuId
    ORDER BY Tedarukcu, fr.Prioritet DESC, fr.MehsulAdi;
END
");
        }

        public override void Down()
        {
        }
    }
}
