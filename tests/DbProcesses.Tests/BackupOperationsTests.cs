using System.Data.SqlClient;

namespace DbProcesses.Tests;

// BackupOperations.RestoreDatabase from a backup that the SQL Server stand-in made (BACKUP DATABASE as 007 sends it).
public class BackupOperationsTests
{
    [Fact]
    public async Task RestoreDatabase_brings_back_the_rows_of_the_backup()
    {
        var database = await StandInDatabase.CreateAsync("restore");
        var file = Path.Combine(Path.GetTempPath(), database + ".bak");
        using (var connection = new SqlConnection(StandInDatabase.ConnectionString("master")))
        {
            connection.Open();
            using var backup = new SqlCommand("BACKUP DATABASE @databaseName TO DISK = @backupFilePath WITH INIT", connection);
            backup.Parameters.AddWithValue("@databaseName", database);
            backup.Parameters.AddWithValue("@backupFilePath", file);
            backup.ExecuteNonQuery();
        }
        StandInDatabase.Scalar(database, "DELETE FROM odemetipler");
        Assert.Equal(0, Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT COUNT(*) FROM odemetipler")));

        await BackupOperations.RestoreDatabase(new SqlConnectionStringBuilder(StandInDatabase.Server), database, file);
        SqlConnection.ClearAllPools(); // the restore ended the sessions this test had open on the database

        Assert.Equal("Nağd Ödəmə", StandInDatabase.Scalar(database, "SELECT odemetip FROM odemetipler WHERE id = @id", ("@id", 1)));
        File.Delete(file);
    }
}
