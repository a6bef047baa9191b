/*
 * Re-creates the AFTER INSERT trigger on Qaimeler that writes ledger rows into hereketler for each
 * new invoice. Each INSERT…SELECT reads the inserted pseudo-table filtered on idqaimetip, so a
 * multi-row insert yields one ledger row per matching invoice for every statement. Types 1 and 2
 * get a single row. Types 5 and 6 get a main row holding the total plus one row for each payment
 * amount above zero, tagged with an idodeme code. The update trigger from migration 109 finds
 * these rows again by idqaime together with the same idherekettip and idodeme codes, so a code
 * changed here must be changed there too.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Numbered 108 so it runs before 109, which updates the rows this trigger inserts.
    /// </summary>
    [Migration(108)]
    public class Migration_0108_Qaimeler_hereketeelaveet_trigger_update : Migration
    {
        /// <summary>
        /// The drop guarded by OBJECT_ID makes the CREATE work whether or not a trigger with this
        /// name already exists.
        /// </summary>
        public override void Up()
        {
            // The SELECT lists are positional against each column list, and the lists differ
            // between blocks. For example, in the type 6 payment blocks the sixth value goes to
            // mexaric and the last to medaxil, so reorder both lists together. For example, a type
            // 6 invoice with yekunmebleg 100, nagdodeme 60, kreditodeme 0 and bonusodeme 40
            // produces three rows: idherekettip 1016 with medaxil 100, idodeme 1 with mexaric 60,
            // and idodeme 3 with mexaric 40, the last two with idherekettip 4. Type 5 payment rows
            // use idherekettip 3, and types 5 and 6 also get an idodeme 5 row when kredit is above
            // zero. Types 1 and 2 store idambar, while 5 and 6 store Workperiodid instead.
            var sql = @"
IF OBJECT_ID ('[dbo].[hereketeelaveet]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketeelaveet
END
GO
	CREATE TRIGGER [dbo].[hereketeelaveet]
ON [dbo].[Qaimeler]
AFTER INSERT
AS
BEGIN
    SET NOCOUNT ON;

    -- idqaimetip = 1 için
    -- Qaimə tipi 1 olan qeydlər üçün 'hereketler' cədvəlinə yeni qeyd əlavə edilir
    -- Ayrıca, mexaric alanına 0 eklenir
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, medaxil, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, idambar
    )
    SELECT
        i.id, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.yekunmebleg,          -- medaxil değeri orijinal şekilde bırakılır
        0 AS mexaric,           -- mexaric her zaman 0
        i.yekunmebleg,
        i.idistifadeci, 
        1, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.idambar
    FROM inserted i
    WHERE i.idqaimetip = 1;

    -- idqaimetip = 2 için
    -- Qaimə tipi 2 olan qeydlər üçün 'hereketler' cədvəlinə yeni qeyd əlavə edilir
    -- Ayrıca, medaxil alanına 0 eklenir
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, medaxil, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, idambar
    )
    SELECT
        i.id, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        0 AS medaxil,           -- medaxil her zaman 0
        i.yekunmebleg,           -- mexaric değeri orijinal şekilde bırakılır
        i.yekunmebleg,
        i.idistifadeci, 
        1015, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.idambar
    FROM inserted i
    WHERE i.idqaimetip = 2;

    -- idqaimetip = 5 için ana kayıt (medaxil = 0, mexaric = yekunmebleg)
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, medaxil, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        0 AS medaxil, 
        i.yekunmebleg, 
        i.yekunmebleg,
        i.idistifadeci, 
        2, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 5;

    -- idqaimetip = 5 ve nagdodeme > 0 için (mexaric = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, mexaric
    )
    SELECT
        i.id, 
        1, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.nagdodeme, 
        i.nagdodeme,
        i.idistifadeci, 
        3, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS mexaric           -- mexaric her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.nagdodeme > 0;

    -- idqaimetip = 5 ve kreditodeme > 0 için (mexaric = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, mexaric
    )
    SELECT
        i.id, 
        2, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.kreditodeme, 
        i.kreditodeme,
        i.idistifadeci, 
        3, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS mexaric           -- mexaric her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.kreditodeme > 0;

    -- idqaimetip = 5 ve kredit > 0 için (mexaric = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, mexaric
    )
    SELECT
        i.id, 
        5, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.kredit, 
        i.kredit,
        i.idistifadeci, 
        3, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS mexaric           -- mexaric her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.kredit > 0;

    -- idqaimetip = 5 ve bonusodeme > 0 için (mexaric = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, mexaric
    )
    SELECT
        i.id, 
        3, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.bonusodeme, 
        i.bonusodeme,
        i.idistifadeci, 
        3, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS mexaric           -- mexaric her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.bonusodeme > 0;

    -- idqaimetip = 6 için ana kayıt (mexaric = 0, medaxil = yekunmebleg)
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, medaxil, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.yekunmebleg AS medaxil,  -- medaxil = yekunmebleg
        0 AS mexaric,               -- mexaric = 0
        i.yekunmebleg,
        i.idistifadeci, 
        1016, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 6;


    -- idqaimetip = 6 ve nagdodeme > 0 için (medaxil = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, medaxil
    )
    SELECT
        i.id, 
        1, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.nagdodeme, 
        i.nagdodeme,
        i.idistifadeci, 
        4, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS medaxil           -- medaxil her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 6 AND i.nagdodeme > 0;

    -- idqaimetip = 6 ve kreditodeme > 0 için (medaxil = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, medaxil
    )
    SELECT
        i.id, 
        2, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.kreditodeme, 
        i.kreditodeme,
        i.idistifadeci, 
        4, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS medaxil           -- medaxil her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 6 AND i.kreditodeme > 0;

    -- idqaimetip = 6 ve kredit > 0 için (medaxil = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, medaxil
    )
    SELECT
        i.id, 
        5, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.kredit, 
        i.kredit,
        i.idistifadeci, 
        4, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS medaxil           -- medaxil her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 6 AND i.kredit > 0;

    -- idqaimetip = 6 ve bonusodeme > 0 için (medaxil = 0)
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid, medaxil
    )
    SELECT
        i.id, 
        3, 
        i.tarix1, 
        i.tarix2, 
        i.saat, 
        i.bonusodeme, 
        i.bonusodeme,
        i.idistifadeci, 
        4, 
        i.idcari, 
        i.nomre, 
        i.idemekdas,
        i.idkassa, 
        i.idkart, 
        i.Workperiodid, 
        0 AS medaxil           -- medaxil her zaman 0
    FROM inserted i
    WHERE i.idqaimetip = 6 AND i.bonusodeme > 0;

END

			

GO
";
            // Each GO ends a batch, which puts CREATE TRIGGER at the start of its own batch as SQL
            // Server requires.
            Execute.Sql(sql);
        }
        /// <summary>
        /// Down makes no schema change, so rolling back past 108 leaves the trigger in place.
        /// </summary>
        public override void Down()
        {
        }
    }
}
