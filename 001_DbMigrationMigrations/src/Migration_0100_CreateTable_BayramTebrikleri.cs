/*
 * Creates the greeting-message table afresh and seeds it with five holiday messages, each paired
 * with the day it should be shown. Up first drops any existing table of that name, so running it
 * again discards every stored row and leaves only the five seeded ones. Each row's year comes from
 * the clock when the migration runs, while month and day are fixed in code. The rows keep that
 * run's year until someone changes them. Down removes the table entirely.
 */
using FluentMigrator;
using System;

namespace DbMigration.Migrations
{
    /// <summary>
    /// FluentMigrator records this number in its version table and applies the class once per
    /// database, ordered by the number among the other migrations.
    /// </summary>
    [Migration(100)]
    public class Migration_0100_CreateTable_BayramTebrikleri : Migration
    {
        /// <summary>
        /// Rows go in the order written, so on the freshly created table their identity ids 1 to 5
        /// follow that order rather than the calendar. For example, the fourth row's date falls
        /// earlier in the year than the third's.
        /// </summary>
        public override void Up()
        {
            // The existence check lets Up succeed whether or not the table is already there;
            // without it Create.Table would fail on a database that already has it.
            if (Schema.Table("bayram_tebrikleri").Exists())
            {
                // Dropping rebuilds the table with only id, message and date, so any column, index
                // or constraint added to it elsewhere is lost as well.
                Delete.Table("bayram_tebrikleri");
            }

            // Emin olun bütün mesajlar veritabanına nvarchar(MAX) kimi göndərilir
            Create.Table("bayram_tebrikleri")
                .WithColumn("id").AsInt32().PrimaryKey().Identity()
                .WithColumn("tebrikmesaji").AsCustom("nvarchar(MAX)").NotNullable()
                .WithColumn("gosterilecektarix").AsDate().NotNullable();

            // Yeni İl Təbriki (1 yanvar)
            Insert.IntoTable("bayram_tebrikleri")
                .Row(new
                {
                    tebrikmesaji = "Yeni iliniz mübarək! SelviRo şirkəti olaraq sizə sağlamlıq, uğur və xoşbəxtlik dolu bir il arzulayırıq. Ümid edirik ki, bu il də keçən illər kimi sevgi dolu və uğurlu olacaq. Pəhrizlərə başlasanız belə, şirniyyatı unutmamağı məsləhət görürük! Hər anınız gözəl olsun!", // Yeni il mesajı
                    gosterilecektarix = new DateTime(DateTime.Now.Year, 1, 1) // Yeni İl təbrik tarixi 1 yanvar
                });

            // Qadınlar Günü (8 Mart)
            Insert.IntoTable("bayram_tebrikleri")
                .Row(new
                {
                    tebrikmesaji = "Əziz xanımlar, 8 Mart Beynəlxalq Qadınlar Günü münasibətilə SelviRo şirkəti olaraq sizləri ürəkdən təbrik edirik! Bu gün yalnız sizin gününüzdür, arzu edirik ki, sevgi və xoşbəxtlik həyatınızın hər anında sizinlə olsun. Kişilər üçün isə bu mesajı oxuduqda xatırlatma: Bu gün xanımlarınızı xüsusi diqqətlə əzizləməyi unutmayın! SelviRo olaraq, qadınlarımızın dəyərini hər zaman bilməyinizi arzulayırıq!",  // 8 Mart mesajı
                    gosterilecektarix = new DateTime(DateTime.Now.Year, 3, 8) // 8 Mart təbrik tarixi
                });

            // Zəfər Günü (8 Noyabr)
            Insert.IntoTable("bayram_tebrikleri")
                .Row(new
                {
                    tebrikmesaji = "Zəfər Gününüz mübarək, əziz Azərbaycan xalqı! SelviRo şirkəti olaraq, 44 günlük Vətən Müharibəsində qazandığımız qələbəni qeyd edirik və şəhidlərimizi, qazilərimizi minnətlə yad edirik. Bu tarixi qələbə, xalqımızın iradəsi və cəsarəti ilə yazıldı. Şəhidlərimizin və qazilərimizin sayəsində bu gün azad torpaqlarımızda başıdik yaşayırıq. Qoy Azərbaycan bayrağı daim dalğalansın, azadlığımız əbədi olsun!",   // Zəfər Günü mesajı
                    gosterilecektarix = new DateTime(DateTime.Now.Year, 11, 8) // Zəfər Günü təbrik tarixi
                });

            // Novruz Bayramı (20 Mart)
            Insert.IntoTable("bayram_tebrikleri")
                .Row(new
                {
                    tebrikmesaji = "Novruz Bayramınız mübarək! SelviRo şirkəti olaraq sizə yeni ilin bərəkət, bolluq və xoşbəxtlik gətirməsini diləyirik. Baharın gəlişi ilə evinizə sevinc, ocağınıza bol ruzi gəlsin. Tonqallarınız hər zaman yansın, bayramınız mübarək olsun!",// Novruz Bayramı mesajı
                    gosterilecektarix = new DateTime(DateTime.Now.Year, 3, 20) // Novruz Bayramı təbrik tarixi
                });

            // Azərbaycan Xalqı Cümhuriyyəti Günü (28 May)
            Insert.IntoTable("bayram_tebrikleri")
                .Row(new
                {
                    tebrikmesaji = "Müstəqillik Günü münasibətilə SelviRo şirkəti olaraq bütün Azərbaycan xalqını təbrik edirik! Bu tarixi gün, bizim azadlığımızın və müstəqilliyimizin simvoludur. Gələcək nəsillərə bu dəyərli mirası qorumağı və daha da gücləndirməyi arzulayırıq. Vətənimizə sevgi və sədaqət hər zaman bizimlə olsun!", // 28 May mesajı
                    gosterilecektarix = new DateTime(DateTime.Now.Year, 5, 28) // 28 May təbrik tarixi
                });
        }

        public override void Down()
        {
            // The check keeps rollback from failing when the table has already been removed.
            if (Schema.Table("bayram_tebrikleri").Exists())
            {
                Delete.Table("bayram_tebrikleri");
            }
        }
    }
}
