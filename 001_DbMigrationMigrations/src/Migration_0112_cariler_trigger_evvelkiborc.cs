/*
 * Installs trg_UpdateEvvelkiBorc on hereketler, which keeps cariler.evvelkiborc at each customer's
 * balance before the movements just inserted. On insert it recomputes the value for every customer
 * touched by the statement whose idcari is above 1. On delete it only resets the value to 0 for
 * such customers who have no movements left. Up drops any existing trigger, creates the new one
 * and then turns stored -1 values into 0. Down drops the trigger and leaves the column and its
 * values as they are.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// 0112 is the decimal literal 112 in C#, so this runs after migration 111, which creates the
    /// evvelkiborc column that the trigger writes.
    /// </summary>
    [Migration(0112)]
    public class migration_0112_cariler_trigger_evvelkiborc : Migration
    {
        /// <summary>
        /// An AFTER trigger sees hereketler already holding the new rows, so the total mexaric
        /// minus medaxil, less the same difference over inserted, gives the balance before this
        /// statement. Example: customer 7 has rows totalling mexaric 100 and medaxil 30, and a row
        /// with mexaric 50 is inserted. TotalSums gives 150 − 30 = 120 and InsertedSums gives 50 −
        /// 0 = 50, so evvelkiborc becomes 70. SUM skips NULLs, and ISNULL counts an all-NULL sum
        /// as 0. On delete, customers who still have movements keep their
        /// evvelkiborc.
        /// </summary>
        public override void Up()
        {
            // Trigger'ı önce varsa sil
            Execute.Sql(@"
                IF OBJECT_ID('dbo.trg_UpdateEvvelkiBorc', 'TR') IS NOT NULL
                BEGIN
                    DROP TRIGGER dbo.trg_UpdateEvvelkiBorc;
                END;
            ");

            // Yeni trigger'ı oluştur
            Execute.Sql(@"
                CREATE TRIGGER [dbo].[trg_UpdateEvvelkiBorc]
                ON [dbo].[hereketler]
                AFTER INSERT, DELETE
                AS
                BEGIN
                    SET NOCOUNT ON;

                    /* 
                       1. INSERT İşlemlerini İşleme
                    */

                    IF EXISTS (SELECT 1 FROM inserted)
                    BEGIN
                        -- Etkilenen cariler'ı belirlemek için geçici tablo oluştur
                        DECLARE @InsertedCariler TABLE (idcari INT PRIMARY KEY);

                        INSERT INTO @InsertedCariler(idcari)
                        SELECT DISTINCT idcari 
                        FROM inserted
                        WHERE idcari > 1;

                        /* 
                           Önceki bakiye (evvelkiborc) hesaplama:
                           Mevcut toplam bakiye (qaliq) - eklenen işlemlerin toplamı = önceki bakiye
                        */

                        ;WITH InsertedSums AS (
                            SELECT 
                                idcari,
                                SUM(mexaric) AS sum_mexaric,
                                SUM(medaxil) AS sum_medaxil
                            FROM inserted
                            GROUP BY idcari
                        ),
                        TotalSums AS (
                            SELECT
                                h.idcari,
                                SUM(h.mexaric) AS total_mexaric,
                                SUM(h.medaxil) AS total_medaxil
                            FROM hereketler h
                            INNER JOIN @InsertedCariler ic ON h.idcari = ic.idcari
                            GROUP BY h.idcari
                        ),
                        PreviousBalances AS (
                            SELECT
                                ts.idcari,
                                (ISNULL(ts.total_mexaric, 0) - ISNULL(ts.total_medaxil, 0)) - 
                                (ISNULL(isum.sum_mexaric, 0) - ISNULL(isum.sum_medaxil, 0)) AS prev_qaliq
                            FROM TotalSums ts
                            INNER JOIN InsertedSums isum ON ts.idcari = isum.idcari
                        )
                        -- evvelkiborc'u güncelle
                        UPDATE c
                        SET c.evvelkiborc = ISNULL(pb.prev_qaliq, 0)
                        FROM cariler c
                        INNER JOIN PreviousBalances pb ON c.id = pb.idcari
                        WHERE c.id > 1;
                    END

                    /* 
                       2. DELETE İşlemlerini İşleme
                    */

                    IF EXISTS (SELECT 1 FROM deleted)
                    BEGIN
                        -- Etkilenen cariler'ı belirlemek için geçici tablo oluştur
                        DECLARE @DeletedCariler TABLE (idcari INT PRIMARY KEY);

                        INSERT INTO @DeletedCariler(idcari)
                        SELECT DISTINCT idcari 
                        FROM deleted
                        WHERE idcari > 1;

                        /* 
                           Hiç işlem kalmadıysa evvelkiborc'u 0 olarak ayarla
                           Eğer cariye ait herhangi bir hareket varsa, evvelkiborc'u güncelleme
                        */

                        UPDATE c
                        SET c.evvelkiborc = 0
                        FROM cariler c
                        INNER JOIN @DeletedCariler dc ON c.id = dc.idcari
                        WHERE c.id > 1
                          AND NOT EXISTS (
                              SELECT 1 FROM hereketler h WHERE h.idcari = c.id
                          );
                    END
                END;
            ");

            // evvelkiborc kolonundaki -1 değerlerini 0 olarak güncelle
            Execute.Sql(@"
                UPDATE cariler
                SET evvelkiborc = 0
                WHERE evvelkiborc = -1 AND id > 1;
            ");
        }

        /// <summary>
        /// The drop only runs when the trigger exists, so running Down when it is already gone does
        /// not fail.
        /// </summary>
        public override void Down()
        {
            // Trigger'ı sil
            Execute.Sql(@"
                IF OBJECT_ID('dbo.trg_UpdateEvvelkiBorc', 'TR') IS NOT NULL
                BEGIN
                    DROP TRIGGER dbo.trg_UpdateEvvelkiBorc;
                END;
            ");
        }
    }
}
