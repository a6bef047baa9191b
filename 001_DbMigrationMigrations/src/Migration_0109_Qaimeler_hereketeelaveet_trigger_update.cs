/*
 * Re-creates the AFTER UPDATE trigger on Qaimeler so that edits to an invoice are copied onto the
 * hereketler rows that the insert trigger from migration 108 made for it. Each UPDATE joins
 * hereketler to the inserted pseudo-table on idqaime. It then picks target rows by invoice type
 * plus either the row's idherekettip code (main rows) or its idodeme code (payment rows), and
 * rewrites dates, parties, register, card and amount. The codes here must match the ones 108
 * writes, or edits reach no rows.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// FluentMigrator applies migrations in ascending number and records each one, so this runs
    /// once, after 108 has defined the insert trigger whose rows it edits.
    /// </summary>
    [Migration(109)]
    public class Migration_0109_Qaimeler_hereketeelaveet_trigger_update : Migration
    {
        /// <summary>
        /// Dropping the trigger first when OBJECT_ID finds it lets CREATE succeed on a database
        /// that already has a trigger of that name.
        /// </summary>
        public override void Up()
        {
            // Only ledger rows that already exist are changed; no statement here inserts or
            // deletes hereketler rows. Main rows for types 1 and 6 carry the total in medaxil, and
            // those for 2 and 5 carry it in mexaric; the opposite column is zeroed. For example, a
            // type 5 invoice edited to yekunmebleg 50, nagdodeme 30, kreditodeme 0, bonusodeme 20
            // sets the idherekettip 2 row to mexaric 50, the idodeme 1 row to medaxil 30 and the
            // idodeme 3 row to medaxil 20. The idodeme 2 row, if it exists, is set to
            // medaxil 0.
            var sql = @"
IF OBJECT_ID ('[dbo].[hereketupdate]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketupdate
END
GO
CREATE TRIGGER [dbo].[hereketupdate]
ON [dbo].[Qaimeler]
AFTER UPDATE
AS
BEGIN
    SET NOCOUNT ON;

    -- idqaimetip = 1 için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.medaxil = i.yekunmebleg,
        h.mexaric = 0,
        h.gorunenmebleg = i.yekunmebleg,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.idambar = i.idambar
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 1 AND h.idherekettip = 1;

    -- idqaimetip = 2 için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.medaxil = 0,
        h.mexaric = i.yekunmebleg,
        h.gorunenmebleg = i.yekunmebleg,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.idambar = i.idambar
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 2 AND h.idherekettip = 1015;

    -- idqaimetip = 5 için ana kayıt (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.medaxil = 0,
        h.mexaric = i.yekunmebleg,
        h.gorunenmebleg = i.yekunmebleg,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 5 AND h.idherekettip = 2;

    -- idqaimetip = 5 ve nagdodeme için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.medaxil = i.nagdodeme,
        h.gorunenmebleg = i.nagdodeme,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid,
        h.mexaric = 0
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 5 AND h.idodeme = 1;

    -- idqaimetip = 5 ve kreditodeme için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.medaxil = i.kreditodeme,
        h.gorunenmebleg = i.kreditodeme,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid,
        h.mexaric = 0
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 5 AND h.idodeme = 2;

    -- idqaimetip = 5 ve bonusodeme için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.medaxil = i.bonusodeme,
        h.gorunenmebleg = i.bonusodeme,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid,
        h.mexaric = 0
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 5 AND h.idodeme = 3;

    -- idqaimetip = 6 için ana kayıt (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.mexaric = 0,
        h.medaxil = i.yekunmebleg,
        h.gorunenmebleg = i.yekunmebleg,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 6 AND h.idherekettip = 1016;

    -- idqaimetip = 6 ve nagdodeme için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.mexaric = i.nagdodeme,
        h.gorunenmebleg = i.nagdodeme,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid,
        h.medaxil = 0
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 6 AND h.idodeme = 1;

    -- idqaimetip = 6 ve kreditodeme için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.mexaric = i.kreditodeme,
        h.gorunenmebleg = i.kreditodeme,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid,
        h.medaxil = 0
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 6 AND h.idodeme = 2;

    -- idqaimetip = 6 ve bonusodeme için (UPDATE)
    UPDATE h
    SET 
        h.tarix1 = i.tarix1,
        h.tarix2 = i.tarix2,
        h.saat = i.saat,
        h.mexaric = i.bonusodeme,
        h.gorunenmebleg = i.bonusodeme,
        h.idistifadeci = i.idistifadeci,
        h.idcari = i.idcari,
        h.nomre = i.nomre,
        h.idmenecer = i.idemekdas,
        h.idkassa = i.idkassa,
        h.idkart = i.idkart,
        h.Workperiodid = i.Workperiodid,
        h.medaxil = 0
    FROM hereketler h
    INNER JOIN inserted i ON h.idqaime = i.id
    WHERE i.idqaimetip = 6 AND h.idodeme = 3;

END


GO
";
            // CREATE TRIGGER must be the first statement in its batch, so the script relies on the
            // SQL Server processor splitting it at each GO and running the drop and the create
            // separately.
            Execute.Sql(sql);
        }

        /// <summary>
        /// Down makes no schema change, so migrating below 109 keeps whatever trigger Up created.
        /// </summary>
        public override void Down()
        {
        }
    }
}
