/*
 * Upgrades the schema and data of the invoice, cash movement and stock movement tables through a
 * series of FluentMigrator migrations, each run without a wrapping transaction. Two triggers on
 * Qaimeler keep rows in hereketler in step with each invoice, linked by idqaime: one creates the
 * rows when an invoice is inserted and the other rewrites them when it is updated. A trigger on
 * malhereket fills the in and out quantity columns from idqaimetipi. Two stored procedures report
 * sales and returns per seller over a date range, and version 99 replaces the procedure created in
 * version 98. The runner applies versions in ascending order, so the cleanup in version 110 works
 * on rows the triggers have already written.
 */
using FluentMigrator;
using System;
using System.Runtime.CompilerServices;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Up replaces the after-insert trigger on Qaimeler. Because TransactionBehavior.None leaves
    /// the migration unwrapped, a failure after the DROP batch leaves the table with no insert
    /// trigger until Up runs again.
    /// </summary>
    [Migration(93, TransactionBehavior.None)]
    public class Migration_0093_Qaimeler_hereketeelaveet_trigger_update : Migration
    {
        public override void Up()
        {
            // The GO before create TRIGGER is required because SQL Server accepts CREATE TRIGGER
            // only as the first statement of a batch. The trigger reads each row of inserted
            // into scalars and branches on idqaimetip, and types other than 1, 2, 5 and 6 write
            // nothing. For type 5 with yekunmebleg 100, nagdodeme 60, kreditodeme 40 and
            // bonusodeme 0, it writes three rows: 100 as mexaric with idherekettip 2, then 60 and
            // 40 as medaxil with idherekettip 3 and idodeme 1 and 2. A NULL payment compares as
            // unknown and is skipped, just like zero.
            var sql = $@"
IF OBJECT_ID ('[dbo].[hereketeelaveet]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketeelaveet
END
GO
	create TRIGGER [dbo].[hereketeelaveet]
ON [dbo].[Qaimeler]
AFTER INSERT
AS
DECLARE @id INT
DECLARE @idqaimetip INT
DECLARE @nagdodeme NUMERIC(16,3)
DECLARE @kreditodeme NUMERIC(16,3)
DECLARE @bonusodeme NUMERIC(16,3)
DECLARE @kredit DECIMAL(16,3)
DECLARE @endiimmebleg NUMERIC(16,3)
DECLARE @idcari INT
DECLARE @idistifadeci INT = 0
DECLARE @idemekdas INT
DECLARE @idherekettip INT
DECLARE @gorunenmebleg INT
DECLARE @idkart INT = 0
DECLARE @idambar INT = 0
DECLARE @idodenistip INT = 0
DECLARE @idkassa INT = 0
DECLARE @tarix1 DATETIME
DECLARE @tarix2 DATETIME
DECLARE @saat DATETIME
DECLARE @nomre NVARCHAR(50)
DECLARE @Workperiodid INT
DECLARE @yekunmebleg NUMERIC(16,3)

DECLARE qaime_cursor CURSOR LOCAL FAST_FORWARD FOR
    SELECT id, idcari, idistifadeci, idkart, tarix1, tarix2, saat, nomre, idambar, yekunmebleg, endirim, nagdodeme, bonusodeme, kreditodeme, idemekdas, idkassa, idqaimetip, idodenistip, Workperiodid FROM inserted
OPEN qaime_cursor
FETCH NEXT FROM qaime_cursor INTO @id, @idcari, @idistifadeci, @idkart, @tarix1, @tarix2, @saat, @nomre, @idambar, @yekunmebleg, @endiimmebleg, @nagdodeme, @bonusodeme, @kreditodeme, @idemekdas, @idkassa, @idqaimetip, @idodenistip, @Workperiodid
WHILE @@FETCH_STATUS = 0
BEGIN

IF @idqaimetip = 1
BEGIN
    INSERT INTO hereketler (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
    VALUES (@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci, 1, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)
END

IF @idqaimetip = 2
BEGIN
    INSERT INTO hereketler (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
    VALUES (@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci, 1015, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)
END

IF @idqaimetip = 5
BEGIN
    INSERT INTO hereketler (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
    VALUES (@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci, 2, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)

    IF @nagdodeme > 0
        INSERT INTO hereketler (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
        VALUES (@id, 1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci, 3, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)

    IF @kreditodeme > 0
        INSERT INTO hereketler (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
        VALUES (@id, 2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci, 3, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)

    IF @kredit > 0
        INSERT INTO hereketler (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
        VALUES (@id, 5, @tarix1, @tarix2, @saat, @kredit, @kredit, @idistifadeci, 3, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)

    IF @bonusodeme > 0
        INSERT INTO hereketler (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
        VALUES (@id, 3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci, 3, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)
END

IF @idqaimetip = 6
BEGIN
    INSERT INTO hereketler (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
    VALUES (@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci, 1016, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)

    IF @nagdodeme > 0
        INSERT INTO hereketler (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
        VALUES (@id, 1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci, 4, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)

    IF @kreditodeme > 0
        INSERT INTO hereketler (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
        VALUES (@id, 2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci, 4, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)

    IF @bonusodeme > 0
        INSERT INTO hereketler (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, Workperiodid)
        VALUES (@id, 3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci, 4, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @Workperiodid)
END

    FETCH NEXT FROM qaime_cursor INTO @id, @idcari, @idistifadeci, @idkart, @tarix1, @tarix2, @saat, @nomre, @idambar, @yekunmebleg, @endiimmebleg, @nagdodeme, @bonusodeme, @kreditodeme, @idemekdas, @idkassa, @idqaimetip, @idodenistip, @Workperiodid
END
CLOSE qaime_cursor
DEALLOCATE qaime_cursor
			

GO
";

            // The SQL Server processor splits the script at GO lines and sends each batch on its
            // own, so the DROP and the CREATE run as separate statements.
            Execute.Sql(sql);
        }

        /// <summary>
        /// Down is empty, so rolling back past this version leaves the trigger as Up created it.
        /// </summary>
        public override void Down()
        {
            
        }

    }



    [Migration(94, TransactionBehavior.None)]
    public class Migration_0094_Qaimeler_hereketupdate_trigger_update : Migration
    {
        public override void Up()
        {
            // Rewrites only the hereketler rows whose idqaime matches an updated invoice id and
            // never inserts or deletes rows, so an invoice gets movement rows only through the
            // insert trigger. Types 1 and 2 keep the stored idherekettip and also set idambar,
            // while types 5 and 6 set idherekettip to 2 and 1016 on the invoice row and keep the
            // type and amounts of payment rows (types 3 and 4).
            // Workperiodid and idodeme are never changed here. The same GO rule as the insert
            // trigger applies.
            var sql = $@"
IF OBJECT_ID ('[dbo].[hereketupdate]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketupdate
END
GO
create TRIGGER [dbo].[hereketupdate]
ON [dbo].[Qaimeler]
AFTER UPDATE
AS
DECLARE @id INT
DECLARE @idqaimetip INT
DECLARE @nagdodeme NUMERIC(16,3)
DECLARE @kreditodeme NUMERIC(16,3)
DECLARE @bonusodeme NUMERIC(16,3)
DECLARE @kredit DECIMAL(16,3)
DECLARE @endiimmebleg NUMERIC(16,3)
DECLARE @idcari INT
DECLARE @idistifadeci INT = 0
DECLARE @idemekdas INT
DECLARE @idherekettip INT
DECLARE @gorunenmebleg INT
DECLARE @idkart INT = 0
DECLARE @idambar INT = 0
DECLARE @idodenistip INT = 0
DECLARE @idkassa INT = 0
DECLARE @tarix1 DATETIME
DECLARE @tarix2 DATETIME
DECLARE @saat DATETIME
DECLARE @nomre NVARCHAR(50)
DECLARE @yekunmebleg NUMERIC(16,3)

DECLARE qaime_cursor CURSOR LOCAL FAST_FORWARD FOR
    SELECT id, idcari, idistifadeci, idkart, tarix1, tarix2, saat, nomre, idambar, yekunmebleg, endirim, nagdodeme, bonusodeme, kreditodeme, idemekdas, idkassa, idqaimetip, idodenistip FROM inserted
OPEN qaime_cursor
FETCH NEXT FROM qaime_cursor INTO @id, @idcari, @idistifadeci, @idkart, @tarix1, @tarix2, @saat, @nomre, @idambar, @yekunmebleg, @endiimmebleg, @nagdodeme, @bonusodeme, @kreditodeme, @idemekdas, @idkassa, @idqaimetip, @idodenistip
WHILE @@FETCH_STATUS = 0
BEGIN

IF @idqaimetip = 1
BEGIN
    UPDATE hereketler
    SET
        idqaime = @id,
        tarix1 = @tarix1,
        tarix2 = @tarix2,
        saat = @saat,
        medaxil = @yekunmebleg,
        gorunenmebleg = @yekunmebleg,
        idistifadeci = @idistifadeci,
        idcari = @idcari,
        nomre = @nomre,
        idmenecer = @idemekdas,
        idkassa = @idkassa,
        idkart = @idkart,
        idambar = @idambar
    WHERE idqaime = @id
END

IF @idqaimetip = 2
BEGIN
    UPDATE hereketler
    SET
        idqaime = @id,
        tarix1 = @tarix1,
        tarix2 = @tarix2,
        saat = @saat,
        mexaric = @yekunmebleg,
        gorunenmebleg = @yekunmebleg,
        idistifadeci = @idistifadeci,
        idcari = @idcari,
        nomre = @nomre,
        idmenecer = @idemekdas,
        idkassa = @idkassa,
        idkart = @idkart,
        idambar = @idambar
    WHERE idqaime = @id
END

IF @idqaimetip = 5
BEGIN
    UPDATE hereketler
    SET
        idqaime = @id,
        tarix1 = @tarix1,
        tarix2 = @tarix2,
        saat = @saat,
        mexaric = CASE WHEN idherekettip = 3 THEN mexaric ELSE @yekunmebleg END,
        gorunenmebleg = CASE WHEN idherekettip = 3 THEN gorunenmebleg ELSE @yekunmebleg END,
        idistifadeci = @idistifadeci,
        idherekettip = CASE WHEN idherekettip = 3 THEN 3 ELSE 2 END,
        idcari = @idcari,
        nomre = @nomre,
        idmenecer = @idemekdas,
        idkassa = @idkassa,
        idkart = @idkart
    WHERE idqaime = @id
END

IF @idqaimetip = 6
BEGIN
    UPDATE hereketler
    SET
        idqaime = @id,
        tarix1 = @tarix1,
        tarix2 = @tarix2,
        saat = @saat,
        medaxil = CASE WHEN idherekettip = 4 THEN medaxil ELSE @yekunmebleg END,
        gorunenmebleg = CASE WHEN idherekettip = 4 THEN gorunenmebleg ELSE @yekunmebleg END,
        idistifadeci = @idistifadeci,
        idherekettip = CASE WHEN idherekettip = 4 THEN 4 ELSE 1016 END,
        idcari = @idcari,
        nomre = @nomre,
        idmenecer = @idemekdas,
        idkassa = @idkassa,
        idkart = @idkart
    WHERE idqaime = @id
END

    FETCH NEXT FROM qaime_cursor INTO @id, @idcari, @idistifadeci, @idkart, @tarix1, @tarix2, @saat, @nomre, @idambar, @yekunmebleg, @endiimmebleg, @nagdodeme, @bonusodeme, @kreditodeme, @idemekdas, @idkassa, @idqaimetip, @idodenistip
END
CLOSE qaime_cursor
DEALLOCATE qaime_cursor

GO
";

            Execute.Sql(sql);
        }

        public override void Down()
        {

        }

    }


    [Migration(95, TransactionBehavior.None)]
    public class Migration_0095_malhereket_gir_cix_trigger : Migration
    {
        public override void Up()
        {
            // Both updates are set-based: each joins malhereket to inserted by id, so every
            // affected row is handled even when one statement touches many rows. For a type 5 row
            // with miqdar 3 and endrimsonracixanqiymet 9, the result is cixan 3, cixanqiymet 9,
            // giren 0 and girenqiymet 0, and type 6 mirrors this into giren and girenqiymet. Rows
            // of other types keep their values. The update of its own table fires the trigger
            // again only if the database's RECURSIVE_TRIGGERS option is on, and SET NOCOUNT ON
            // keeps these updates from adding row-count messages.
            var sql = @"
IF OBJECT_ID ('[dbo].[trg_malhereket_update]') IS NOT NULL  
BEGIN
	DROP TRIGGER trg_malhereket_update
END
GO
CREATE TRIGGER trg_malhereket_update
ON malhereket
AFTER INSERT, UPDATE
AS
BEGIN
    SET NOCOUNT ON;

    -- idqaimetipi 5 ise
    UPDATE mh
    SET
        giren = 0,
        girenqiymet = 0,
        cixan = i.miqdar,
        cixanqiymet = i.endrimsonracixanqiymet
    FROM
        malhereket mh
        INNER JOIN inserted i ON mh.id = i.id
    WHERE
        i.idqaimetipi = 5;

    -- idqaimetipi 6 ise
    UPDATE mh
    SET
        cixan = 0,
        cixanqiymet = 0,
        giren = i.miqdar,
        girenqiymet = i.endrimsonracixanqiymet
    FROM
        malhereket mh
        INNER JOIN inserted i ON mh.id = i.id
    WHERE
        i.idqaimetipi = 6;
END;


GO
";

            Execute.Sql(sql);
        }

        /// <summary>
        /// Down leaves the trigger in place, so it keeps running on every insert or update of
        /// malhereket.
        /// </summary>
        public override void Down()
        {

        }

    }



    [Migration(96, TransactionBehavior.None)]
    public class Migration_0096_CreateProcedure_psaticisatilanmehsullar : Migration
    {
        public override void Up()
        {
            // Lists each sale or return line that has a nonzero idsatici, ordered by saat. Prices
            // are net of endirimfaiz: qiymet 20 with endirimfaiz 10 gives 20 * 0.9 = 18, and
            // miqdar 3 then gives toplam_tutar 54. The 100.0 literal stops the percentage from
            // being cut to zero by integer division when endirimfaiz is an integer. Returns keep a
            // positive miqdar here and are told apart only by hareket_tipi, which is never NULL
            // because the WHERE admits only types 5 and 6. BETWEEN includes both dates, each
            // whole, as tarix1 is cast to DATE.
            var sql = @"
IF OBJECT_ID('dbo.psaticisatilanmehsullar', 'P') IS NOT NULL
BEGIN
    DROP PROCEDURE dbo.psaticisatilanmehsullar
END
GO

CREATE PROCEDURE psaticisatilanmehsullar
    @StartDate DATE,
    @EndDate DATE
AS
BEGIN
    SELECT 
        mehsul.mehsul,
        mehsul.barkod,
        malhereket.idmal,
        malhereket.satici,
        malhereket.idsatici,
        malhereket.idqaimetipi,
        malhereket.miqdar AS miqdar,
        malhereket.qiymet * (1 - malhereket.endirimfaiz / 100.0) AS qiymet,
        malhereket.saat,
        CASE 
            WHEN malhereket.idqaimetipi = 5 THEN N'Satış'
            WHEN malhereket.idqaimetipi = 6 THEN 'Qaytarma'
        END AS hareket_tipi,
        malhereket.miqdar * malhereket.qiymet * (1 - malhereket.endirimfaiz / 100.0) AS toplam_tutar
    FROM 
        malhereket
    INNER JOIN 
        mehsul ON malhereket.idmal = mehsul.id
    WHERE 
        malhereket.idqaimetipi IN (5, 6)
        AND CAST(malhereket.tarix1 AS DATE) BETWEEN @StartDate AND @EndDate
        AND malhereket.idsatici IS NOT NULL
        AND malhereket.idsatici <> 0
    ORDER BY 
        malhereket.saat;
END
";
            Execute.Sql(sql);

        }

        public override void Down()
        {
            var sql = @"
IF OBJECT_ID('dbo.psaticisatilanmehsullar', 'P') IS NOT NULL
BEGIN
    DROP PROCEDURE dbo.psaticisatilanmehsullar
END
";
            Execute.Sql(sql);

        }
    }



    [Migration(97, TransactionBehavior.None)]
    public class Migration_0097_CreateTable_Months_Aze : Migration
    {
        public override void Up()
        {

            // Dropping an existing table first makes Up rerunnable, so the table always ends with
            // exactly the twelve rows below and never with duplicates.
            if (Schema.Table("Months_Aze").Exists())
            {
                Delete.Table("Months_Aze");
            }

            // Both columns allow NULL and there is no key, so nothing stops a later insert from
            // adding a second row for the same code.
            Create.Table("Months_Aze")
                .WithColumn("code").AsInt32().Nullable()
                .WithColumn("name").AsString(50).Nullable();

            Insert.IntoTable("Months_Aze")
                .Row(new { code = 1, name = "YANVAR" })
                .Row(new { code = 2, name = "FEVRAL" })
                .Row(new { code = 3, name = "MART" })
                .Row(new { code = 4, name = "APREL" })
                .Row(new { code = 5, name = "MAY" })
                .Row(new { code = 6, name = "IYUN" })
                .Row(new { code = 7, name = "IYUL" })
                .Row(new { code = 8, name = "AVQUST" })
                .Row(new { code = 9, name = "SENTYABR" })
                .Row(new { code = 10, name = "OKTYABR" })
                .Row(new { code = 11, name = "NOYABR" })
                .Row(new { code = 12, name = "DEKABR" });

        }

        public override void Down()
        {
            Delete.Table("Months_Aze");
        }


    }


    [Migration(98, TransactionBehavior.None)]
    public class Migration_0098_CreateProcedure_satici_satilan_toplamli : Migration
    {
        public override void Up()
        {
            // Nets the quantity per product and seller: within a group, sales add miqdar and
            // returns subtract it, so 5 sold and 2 returned gives toplam_miqdar 3. A group made
            // only of returns comes out negative. Rows are ordered by product name, not by seller.
            Execute.Sql(Sql);
        }

        /// <summary>The version 98 definition; migration 99's Down restores it too.</summary>
        internal const string Sql = @"
IF OBJECT_ID('dbo.satici_satilan_toplamli', 'P') IS NOT NULL
BEGIN
    DROP PROCEDURE dbo.satici_satilan_toplamli
END
GO

CREATE PROCEDURE satici_satilan_toplamli
    @StartDate DATE,
    @EndDate DATE
AS
BEGIN
    SELECT 
        mehsul.id,
        mehsul.mehsul,
        malhereket.idsatici,
        SUM(CASE 
            WHEN malhereket.idqaimetipi = 5 THEN malhereket.miqdar
            WHEN malhereket.idqaimetipi = 6 THEN -malhereket.miqdar
        END) AS toplam_miqdar
    FROM 
        malhereket
    INNER JOIN 
        mehsul ON malhereket.idmal = mehsul.id
    WHERE 
        malhereket.idqaimetipi IN (5, 6)
        AND malhereket.tarix1 BETWEEN @StartDate AND @EndDate
        AND malhereket.idsatici IS NOT NULL
        AND malhereket.idsatici <> 0
    GROUP BY 
        mehsul.id, mehsul.mehsul, malhereket.idsatici
    ORDER BY 
        mehsul.mehsul;
END
";

        public override void Down()
        {
            var sql = @"
IF OBJECT_ID('dbo.satici_satilan_toplamli', 'P') IS NOT NULL
BEGIN
    DROP PROCEDURE dbo.satici_satilan_toplamli
END
";
            Execute.Sql(sql);
        }
    }
    [Migration(99, TransactionBehavior.None)]
    public class Migration_0099_CreateProcedure_satici_satilan_toplamli : Migration
    {
        public override void Up()
        {
            // Redefines the version 98 procedure under the same name and adds the seller name and
            // a signed net revenue. Because the query also groups by satici, one idsatici splits
            // into several rows if its name differs between lines. For example, 4 sold at qiymet
            // 10 with endirimfaiz 25 add 4 * 7.5 = 30, and one returned subtracts 7.5, so
            // toplam_miqdar is 3 and toplam_qiymet is 22.5.
            var sql = @"
IF OBJECT_ID('dbo.satici_satilan_toplamli', 'P') IS NOT NULL
BEGIN
    DROP PROCEDURE dbo.satici_satilan_toplamli
END
GO

CREATE PROCEDURE satici_satilan_toplamli
    @StartDate DATE,
    @EndDate DATE
AS
BEGIN
    SELECT 
        mehsul.id,
        mehsul.mehsul,
        malhereket.idsatici,
        malhereket.satici,  -- Satıcı ismi
        SUM(CASE 
            WHEN malhereket.idqaimetipi = 5 THEN malhereket.miqdar
            WHEN malhereket.idqaimetipi = 6 THEN -malhereket.miqdar
        END) AS toplam_miqdar,
        SUM(CASE 
            WHEN malhereket.idqaimetipi = 5 THEN malhereket.miqdar * (malhereket.qiymet * (1 - malhereket.endirimfaiz / 100.0))
            WHEN malhereket.idqaimetipi = 6 THEN -malhereket.miqdar * (malhereket.qiymet * (1 - malhereket.endirimfaiz / 100.0))
        END) AS toplam_qiymet
    FROM 
        malhereket
    INNER JOIN 
        mehsul ON malhereket.idmal = mehsul.id
    WHERE 
        malhereket.idqaimetipi IN (5, 6)
        AND CAST(malhereket.tarix1 AS DATE) BETWEEN @StartDate AND @EndDate
        AND malhereket.idsatici IS NOT NULL
        AND malhereket.idsatici <> 0
    GROUP BY 
        mehsul.id, mehsul.mehsul, malhereket.idsatici, malhereket.satici
    ORDER BY 
        mehsul.mehsul;
END
";
            Execute.Sql(sql);
        }

        /// <summary>
        /// Restores the version 98 definition, so rolling back to version 98 leaves that
        /// satici_satilan_toplamli procedure in place.
        /// </summary>
        public override void Down()
        {
            Execute.Sql(Migration_0098_CreateProcedure_satici_satilan_toplamli.Sql);
        }
    }
    [Migration(101, TransactionBehavior.None)]
    public class Migration_0101_CreateTable_LS : Migration
    {
        public override void Up()
        {

            // act must be non-null and has no explicit length, so the provider's default string
            // size limits it.
            Create.Table("ls")
               .WithColumn("Id").AsInt32().PrimaryKey().Identity()  // Primary key və autoincrement
               .WithColumn("act").AsString().NotNullable();

        }

        public override void Down()
        {
            Delete.Table("ls");
        }


    }

    [Migration(110, TransactionBehavior.None)]
    public class Migration_0110_Update_Mexaric_And_Medaxil_To_Zero : Migration
    {
        public override void Up()
        {
            // Clears the amount on the side opposite to the one the insert trigger writes for each
            // movement type: type 3 rows carry medaxil, types 2 and 4 carry mexaric, and type 1016
            // carries medaxil. The nonzero test leaves NULL and zero values untouched, so running
            // it again changes nothing.
            Execute.Sql(@"
                UPDATE hereketler
                SET mexaric = 0
                WHERE idherekettip = 3
                  AND (mexaric > 0 OR mexaric < 0);
            ");

            Execute.Sql(@"
                UPDATE hereketler
                SET medaxil = 0
                WHERE idherekettip = 2
                  AND (medaxil > 0 OR medaxil < 0);
            ");

            Execute.Sql(@"
                UPDATE hereketler
                SET medaxil = 0
                WHERE idherekettip = 4
                  AND (medaxil > 0 OR medaxil < 0);
            ");

            Execute.Sql(@"
                UPDATE hereketler
                SET mexaric = 0
                WHERE idherekettip = 1016
                  AND (mexaric > 0 OR mexaric < 0);
            ");
        }

        /// <summary>
        /// Down is empty: the zeroed amounts are not saved anywhere, so they cannot be put back.
        /// </summary>
        public override void Down()
        {
        }
    }

}
