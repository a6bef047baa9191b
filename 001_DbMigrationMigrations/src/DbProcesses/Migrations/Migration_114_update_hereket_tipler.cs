/*
 * Renames herekettipler rows 1009 and 1010 to payment labels, and Down writes back their previous
 * labels.
 */
using System.Data;

namespace DbProcesses.Migrations
{
    [FluentMigrator.Migration(114)]
    public class Migration_114_update_hereket_tipler : FluentMigrator.Migration
    {
        public override void Up()
        {
            Update.Table("herekettipler").Set(new { herekettip = "Ödəniş Mədaxil" }).Where(new { id = 1009 });
            Update.Table("herekettipler").Set(new { herekettip = "Ödəniş Məxaric" }).Where(new { id = 1010 });
        }
        /// <summary>
        /// Each update matches a single id, so a missing row changes nothing and raises no error.
        /// </summary>
        public override void Down()
        {
            Update.Table("herekettipler").Set(new { herekettip = "Partnyordan Mədaxil" }).Where(new { id = 1009 });
            Update.Table("herekettipler").Set(new { herekettip = "Partnyora ödəniş" }).Where(new { id = 1010 });
        }
    }
}
