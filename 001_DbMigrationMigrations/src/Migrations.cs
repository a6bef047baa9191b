/*
 * Adds a sale-price column to malhereket and installs triggers that copy price, VAT and supplier
 * edits from type 1 malhereket rows onto mehsul. Further triggers log mehsul price changes into
 * mehsulhistory. The triggers chain: a mehsul update made by the malhereket trigger fires the
 * mehsul update trigger, which records the change, provided nested triggers are on, as they are by
 * default in SQL Server. Helper classes hold reusable SQL: version guards and a supplier summary
 * procedure that is dropped and recreated as a whole.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{

    internal static class SqlServerCompatibilityMigrationSql
    {
        /// <summary>
        /// Changes nothing. It fails the migration with a severity 16 error when the server major
        /// version is below 12 or the current database's compatibility level is below 120.
        /// </summary>
        public static void EnsureAtLeastSqlServer2014(Migration migration)
        {
            // PARSENAME with part 4 takes the leftmost of four dot-separated parts, so a
            // ProductVersion of 12.0.2000.8 gives 12. With fewer than four parts it returns NULL,
            // the comparison is unknown, and the check passes.
            migration.Execute.Sql(@"
DECLARE @serverMajor int;
DECLARE @productVersion nvarchar(128);
DECLARE @compatibilityLevel int;

SET @productVersion = CONVERT(nvarchar(128), SERVERPROPERTY('ProductVersion'));
SET @serverMajor = CONVERT(int, PARSENAME(@productVersion, 4));

IF @serverMajor < 12
BEGIN
    RAISERROR(
        N'This migration requires SQL Server 2014 (12.x) or newer. Detected version: %s.',
        16,
        1,
        @productVersion
    );
    RETURN;
END;

SELECT @compatibilityLevel = compatibility_level
FROM sys.databases
WHERE database_id = DB_ID();

IF @compatibilityLevel < 120
BEGIN
    RAISERROR(
        N'This migration requires database compatibility level 120 (SQL Server 2014) or newer. Current level: %d.',
        16,
        1,
        @compatibilityLevel
    );
    RETURN;
END;
");
        }

        /// <summary>
        /// Never raises an error. On servers below major version 10 it does nothing. On newer
        /// servers it raises the database compatibility level to 100 when it is lower and leaves
        /// higher levels alone.
        /// </summary>
        public static void EnsureAtLeastSqlServer2008(Migration migration)
        {
            // Dynamic SQL lets QUOTENAME wrap the current database name. The new level applies to
            // the whole database, not only to objects made by this migration.
            migration.Execute.Sql(@"
DECLARE @serverMajor int;
DECLARE @productVersion nvarchar(128);

SET @productVersion = CONVERT(nvarchar(128), SERVERPROPERTY('ProductVersion'));
SET @serverMajor = CONVERT(int, PARSENAME(@productVersion, 4));

IF @serverMajor >= 10
BEGIN
    DECLARE @compatibilityLevel int;

    SELECT @compatibilityLevel = compatibility_level
    FROM sys.databases
    WHERE database_id = DB_ID();

    IF @compatibilityLevel < 100
    BEGIN
        DECLARE @sql nvarchar(max);
        SET @sql = N'ALTER DATABASE ' + QUOTENAME(DB_NAME()) + N' SET COMPATIBILITY_LEVEL = 100';
        EXEC(@sql);
    END
END
");
        }
    }






    internal static class TedarukcuAlimSatisOzetMigrationSql
    {
        private const string DropProcedureSql = @"
IF OBJECT_ID('dbo.p_Tedarukcu_AlimSatisOzet_All', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All;
";

        /// <summary>
        /// A missing start becomes 1900-01-01 and a missing end becomes 9999-12-31. The end date
        /// counts in full because the exclusive bound moves to the next midnight. Unit cost is the
        /// first non-zero of girenqiymet, menfetqiymet and the product's aqiymet, else 0, so 0,
        /// 4.5, 3 gives 4.5. Types 1 and 2 net into AlinanMal, and 5 and 6 into
        /// SatilanMalMayaDeyeri, with the even type subtracted: 10 units of type 1 and 2 of type 2
        /// at cost 3 give 24. QalanMalDeyeri ignores date and type, using giren minus cixan.
        /// </summary>
        private const string CreateProcedureSql = @"
CREATE PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All
    @BasTarix date = NULL,
    @SonTarix date = NULL,
    @IdTedarukcu int = 0
AS
BEGIN
    SET NOCOUNT ON;

    DECLARE @StartDate datetime = ISNULL(CAST(@BasTarix AS datetime), '19000101');
    DECLARE @EndDate datetime = CASE
                                    WHEN @SonTarix IS NULL THEN '99991231'
                                    ELSE DATEADD(day, 1, CAST(@SonTarix AS datetime))
                                END;

    ;WITH ProductSupplier AS
    (
        SELECT
            me.id AS idmal,
            me.idtedaukcu,
            ISNULL(me.aqiymet, 0) AS MehsulAlisQiymeti
        FROM dbo.mehsul AS me
        WHERE ISNULL(me.idtedaukcu, 0) > 0
          AND (@IdTedarukcu = 0 OR me.idtedaukcu = @IdTedarukcu)
    ),
    Suppliers AS
    (
        SELECT DISTINCT
            ps.idtedaukcu,
            ISNULL(NULLIF(cr.cariad, ''), '(Ted. adi yox)') AS Tedarukcu
        FROM ProductSupplier AS ps
        LEFT JOIN dbo.cariler AS cr
               ON cr.id = ps.idtedaukcu
    ),
    PeriodMovements AS
    (
        SELECT
            ps.idtedaukcu,
            mh.idqaimetipi,
            ISNULL(mh.miqdar, 0) AS miqdar,
            COALESCE(NULLIF(mh.girenqiymet, 0),
                     NULLIF(mh.menfetqiymet, 0),
                     NULLIF(ps.MehsulAlisQiymeti, 0),
                     0) AS MayaQiymeti
        FROM dbo.malhereket AS mh
        INNER JOIN ProductSupplier AS ps
                ON ps.idmal = mh.idmal
        WHERE mh.idqaimetipi IN (1, 2, 5, 6)
          AND mh.tarix1 >= @StartDate
          AND mh.tarix1 < @EndDate
    ),
    PeriodSummary AS
    (
        SELECT
            pm.idtedaukcu,
            SUM(CASE
                    WHEN pm.idqaimetipi = 1 THEN pm.miqdar * pm.MayaQiymeti
                    WHEN pm.idqaimetipi = 2 THEN -pm.miqdar * pm.MayaQiymeti
                    ELSE 0
                END) AS AlinanMal,
            SUM(CASE
                    WHEN pm.idqaimetipi = 5 THEN pm.miqdar * pm.MayaQiymeti
                    WHEN pm.idqaimetipi = 6 THEN -pm.miqdar * pm.MayaQiymeti
                    ELSE 0
                END) AS SatilanMalMayaDeyeri
        FROM PeriodMovements AS pm
        GROUP BY pm.idtedaukcu
    ),
    CurrentStockValue AS
    (
        SELECT
            ps.idtedaukcu,
            SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) *
                COALESCE(NULLIF(mh.girenqiymet, 0),
                         NULLIF(mh.menfetqiymet, 0),
                         NULLIF(ps.MehsulAlisQiymeti, 0),
                         0)) AS QalanMalDeyeri
        FROM dbo.malhereket AS mh
        INNER JOIN ProductSupplier AS ps
                ON ps.idmal = mh.idmal
        GROUP BY ps.idtedaukcu
    ),
    PeriodPayments AS
    (
        SELECT
            h.idcari AS idtedaukcu,
            SUM(ISNULL(h.mexaric, 0)) AS OdenilenMebleg
        FROM dbo.hereketler AS h
        INNER JOIN Suppliers AS s
                ON s.idtedaukcu = h.idcari
        WHERE ISNULL(h.mexaric, 0) > 0
          AND h.idherekettip = 1010
          AND h.tarix1 >= @StartDate
          AND h.tarix1 < @EndDate
        GROUP BY h.idcari
    ),
    LastPayment AS
    (
        SELECT
            h.idcari AS idtedaukcu,
            ISNULL(h.mexaric, 0) AS SonOdenis,
            h.tarix1 AS SonOdenisTarixi,
            ROW_NUMBER() OVER
            (
                PARTITION BY h.idcari
                ORDER BY h.tarix1 DESC, h.saat DESC, h.id DESC
            ) AS rn
        FROM dbo.hereketler AS h
        INNER JOIN Suppliers AS s
                ON s.idtedaukcu = h.idcari
        WHERE ISNULL(h.mexaric, 0) > 0
          AND h.idherekettip = 1010
          AND h.tarix1 >= @StartDate
          AND h.tarix1 < @EndDate
    )
    SELECT
        ROW_NUMBER() OVER (ORDER BY ISNULL(ps.SatilanMalMayaDeyeri, 0) DESC, s.Tedarukcu) AS Sira,
        s.idtedaukcu,
        s.Tedarukcu,
        CAST(ISNULL(ps.AlinanMal, 0) AS decimal(18, 2)) AS AlinanMal,
        CAST(ISNULL(ps.SatilanMalMayaDeyeri, 0) AS decimal(18, 2)) AS SatilanMalMayaDeyeri,
        CAST(ISNULL(csv.QalanMalDeyeri, 0) AS decimal(18, 2)) AS QalanMalDeyeri,
        CAST(ISNULL(lp.SonOdenis, 0) AS decimal(18, 2)) AS SonOdenis,
        CAST(ISNULL(ps.SatilanMalMayaDeyeri, 0) - ISNULL(pp.OdenilenMebleg, 0) AS decimal(18, 2)) AS OdenilecekMebleg,
        lp.SonOdenisTarixi,
        CAST(ISNULL(pp.OdenilenMebleg, 0) AS decimal(18, 2)) AS OdenilenMebleg
    FROM Suppliers AS s
    LEFT JOIN PeriodSummary AS ps
           ON ps.idtedaukcu = s.idtedaukcu
    LEFT JOIN CurrentStockValue AS csv
           ON csv.idtedaukcu = s.idtedaukcu
    LEFT JOIN PeriodPayments AS pp
           ON pp.idtedaukcu = s.idtedaukcu
    LEFT JOIN LastPayment AS lp
           ON lp.idtedaukcu = s.idtedaukcu
          AND lp.rn = 1
    WHERE ISNULL(ps.AlinanMal, 0) <> 0
       OR ISNULL(ps.SatilanMalMayaDeyeri, 0) <> 0
       OR ISNULL(csv.QalanMalDeyeri, 0) <> 0
       OR ISNULL(pp.OdenilenMebleg, 0) <> 0
       OR ISNULL(lp.SonOdenis, 0) <> 0;
END
";

        /// <summary>
        /// Runs the compatibility guard first, then drops and recreates the procedure. Applying it
        /// again therefore replaces the body instead of failing on CREATE.
        /// </summary>
        public static void Apply(Migration migration)
        {
            SqlServerCompatibilityMigrationSql.EnsureAtLeastSqlServer2008(migration);
            migration.Execute.Sql(DropProcedureSql);
            migration.Execute.Sql(CreateProcedureSql);
        }

        public static void Drop(Migration migration)
        {
            migration.Execute.Sql(DropProcedureSql);
        }
    }

    /// <summary>
    /// The database default of 0 fills sqiymet2 for malhereket rows inserted without it.
    /// </summary>
    [Migration(1)]
    public class sqiymet2 : Migration
    {
        public override void Up()        {
            Create.Column("sqiymet2").OnTable("malhereket").AsDecimal(16,3).WithDefaultValue(0);
        }

        public override void Down()
        {
        }
    }









    /// <summary>
    /// Updates to malhereket rows whose idqaimetipi is 1 are pushed onto the mehsul row named by
    /// idmal. Any other type leaves mehsul untouched.
    /// </summary>
    [Migration(2)]
    public class Migration_0002_malhereket_guncel__qiymet_guncelleme_ON_malhereket : Migration
        {
        public override void Up()
        {
            // UPDATE(col) is true whenever the column is in the SET list, even if its value did
            // not change. So idcari, satisqiymeti and edv are copied on any such update. aqiymet
            // receives qiymet only when girenqiymet is set and differs from its old value in
            // deleted. For example, setting girenqiymet to 5 and satisqiymeti to 7 where
            // girenqiymet was already 5 updates only sqiymet. A NULL old or new girenqiymet keeps
            // aqiymet. CREATE TRIGGER must open its own batch, hence the GO lines.
            string trigSql = @"
IF OBJECT_ID ('[dbo].[malhereket_guncel__qiymet_guncelleme]') IS NOT NULL  
BEGIN
	DROP TRIGGER malhereket_guncel__qiymet_guncelleme
END
GO
CREATE TRIGGER [dbo].[malhereket_guncel__qiymet_guncelleme] ON [dbo].[malhereket]
	AFTER UPDATE
AS 

	declare @id int
	declare @idqaimetipi int
	declare @idmal int
	declare @idcari int
	declare @qiymet decimal (16,2)
	declare @edv numeric (16,2)
	declare @satisqiymeti decimal (16,2)
	declare @cixanqiymet decimal
	
	declare @girenqiymet decimal (16,2)
	
	select @id = min(id) from inserted
	while @id is not null
	begin
	select @idmal=idmal from inserted where id = @id
	select @qiymet=qiymet from inserted where id = @id
	select @satisqiymeti=satisqiymeti from inserted where id = @id
	select @cixanqiymet=cixanqiymet from inserted where id = @id
	select @idqaimetipi=idqaimetipi from inserted where id = @id
	select @idcari=idcari from inserted where id = @id
	select @edv=edv from inserted where id = @id
	select @girenqiymet=girenqiymet from inserted where id = @id

	IF @idqaimetipi=1
	BEGIN
		
		IF UPDATE(idcari)
		BEGIN
			UPDATE mehsul
			SET idtedaukcu = @idcari
			WHERE (id = @idmal)
		END


		DECLARE @girenqiymet_mevcut NUMERIC(16,3);
		SELECT @girenqiymet_mevcut = girenqiymet from deleted where id = @id

		IF UPDATE(girenqiymet) AND UPDATE(satisqiymeti)
		BEGIN
			IF @girenqiymet_mevcut <> @girenqiymet
				UPDATE mehsul SET aqiymet = @qiymet, sqiymet = @satisqiymeti  WHERE (id = @idmal)
			ELSE
				UPDATE mehsul SET sqiymet = @satisqiymeti  WHERE (id = @idmal)
		END
		
		ELSE IF UPDATE(girenqiymet) AND (@girenqiymet_mevcut <> @girenqiymet)
		BEGIN
			UPDATE mehsul SET aqiymet = @qiymet WHERE (id = @idmal)
		END
		
		ELSE IF UPDATE(satisqiymeti)
			UPDATE mehsul SET sqiymet = @satisqiymeti  WHERE (id = @idmal)



		IF UPDATE(edv)
		BEGIN
			UPDATE mehsul
			SET edv = @edv
			WHERE (id = @idmal)
		END
	END
	select @id = min(id) from inserted where id > @id
	end
GO
";

            // Once migration 3 has run, each mehsul update made here also fires degistirildiyinde,
            // so a price copied from a movement is logged in mehsulhistory.
            Execute.Sql(trigSql);
		}

		public override void Down()
		{
		}

	}

    [Migration(3)]
    public class Migration_0003_mehsulhistory_ekle : Migration
    {
        public override void Up()
        {
            // The existence check lets Up run where the table already exists. The triggers below
            // are dropped and recreated either way.
            if (!Schema.Table("mehsulhistory").Exists())
            {
                // notlar is a 50-character fixed-length ANSI column, so notes are space-padded.
                // The longest note the update trigger builds is both messages joined by a space,
                // which is 44 characters.
                Create.Table("mehsulhistory")
                .WithColumn("id").AsInt32().PrimaryKey().Identity()
                .WithColumn("idmehsul").AsInt32().Nullable()
                .WithColumn("evvelaqiymet").AsDecimal(16, 2).Nullable()
                .WithColumn("evvelsqiymet").AsDecimal(16, 2).Nullable()
                .WithColumn("alisqiymet").AsDecimal(16, 2).Nullable()
                .WithColumn("satisqiymet").AsDecimal(16, 2).Nullable()
                .WithColumn("tarix").AsDateTime().Nullable()
                .WithColumn("notlar").AsFixedLengthAnsiString(50).Nullable();

            }

            // A new product is logged with previous prices of 0, its current aqiymet and sqiymet,
            // the current time and the note 'Yeni Mehsul'.
            string trigSql = @"
IF OBJECT_ID ('[dbo].[yenieklendiyinde]') IS NOT NULL  
BEGIN
	DROP TRIGGER yenieklendiyinde
END
GO
CREATE TRIGGER [dbo].[yenieklendiyinde] ON [dbo].[mehsul]
AFTER INSERT 
AS
	INSERT INTO mehsulhistory(idmehsul, evvelaqiymet, evvelsqiymet, alisqiymet, satisqiymet, tarix, notlar)
	SELECT id, 0, 0, aqiymet, sqiymet, CURRENT_TIMESTAMP, 'Yeni Mehsul' FROM inserted
GO
";

            Execute.Sql(trigSql);

            // The note names which of aqiymet and sqiymet changed, and a row is written only if at
            // least one did. Updates to other mehsul columns leave no history. LTRIM and RTRIM
            // remove the trailing space left when only the cost changed. A NULL on either side
            // counts as no change, so a first price set over NULL is not logged.
            string trigSql1 = @"
IF OBJECT_ID ('[dbo].[degistirildiyinde]') IS NOT NULL  
BEGIN
	DROP TRIGGER degistirildiyinde
END
GO
CREATE TRIGGER [dbo].[degistirildiyinde] ON [dbo].[mehsul]
AFTER UPDATE 
AS
	DECLARE @id INT,
			@aqiymet NUMERIC(16,2),
			@sqiymet NUMERIC(16,2);

	DECLARE @evvelaqiymet NUMERIC(16,2),
			@evvelsqiymet NUMERIC(16,2);

	DECLARE @not NVARCHAR(50) = '';

	SELECT @id = MIN(id) FROM inserted
	WHILE @id IS NOT NULL
	BEGIN
	SET @not = ''
	-- Evvela eski ve yeni bilgileri alıyoruz.
	SELECT @evvelaqiymet = aqiymet, @evvelsqiymet = sqiymet from deleted WHERE id = @id

	SELECT @aqiymet = aqiymet, @sqiymet = sqiymet FROM inserted WHERE id = @id
	


	IF(@evvelaqiymet <> @aqiymet)
	BEGIN
		SET @not += 'Alis Qıymet Deyisildi' + ' '
	END
	
	IF(@evvelsqiymet <> @sqiymet)
	BEGIN
		SET @not += 'Satis Qıymet Deyisildi'
	END

	-- Notun sonundaki gereksiz boşluğu siliyoruz
	SET @not = LTRIM(RTRIM(@not))

	IF (@not <> '')
		INSERT INTO mehsulhistory(idmehsul, evvelaqiymet, evvelsqiymet, alisqiymet, satisqiymet, tarix, notlar)
		VALUES(@id, @evvelaqiymet, @evvelsqiymet, @aqiymet, @sqiymet, CURRENT_TIMESTAMP, @not)

	SELECT @id = MIN(id) FROM inserted WHERE id > @id
	END
GO
";

            Execute.Sql(trigSql1);

        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID ('[dbo].[yenieklendiyinde]') IS NOT NULL DROP TRIGGER yenieklendiyinde
GO
IF OBJECT_ID ('[dbo].[degistirildiyinde]') IS NOT NULL DROP TRIGGER degistirildiyinde
GO
");
            Delete.Table("mehsulhistory");
        }
    }
}
