/*
 * Restores a SQL Server database from a backup file over an existing database of the same name,
 * keeping that database's physical file locations. RestoreDatabase first reads the target's data
 * and log paths from sys.master_files and the backup's logical file names with RESTORE
 * FILELISTONLY. It then ends all sessions on the target and restores with MOVE, so the backup's
 * files land on the target's paths. Finally it ends sessions again and renames the logical names
 * back to the target's. Every connection is opened against master through GetSqlConnection, and
 * each step logs its error to the console and rethrows it unchanged.
 */
using System;
using System.Threading.Tasks;
using DbProcesses.Models;
using System.Data.SqlClient;

namespace DbProcesses
{
    public static class BackupOperations
    {

        public static async Task RestoreDatabase(SqlConnectionStringBuilder connStringBuilder, string databaseName, string backupFilePath)
        {
            try
            {
                // Both lookups run before any session is killed, so a missing database or an
                // unreadable backup stops the restore while the existing database is still
                // untouched.
                DataFileInfo dataFileInfo = GetDataFileInfo(connStringBuilder, databaseName) ?? throw new Exception("Sunucuda " + databaseName + " isminde bir veritabanı bulunamadı!");
                DataFileInfo backupFileInfo = GetBackupFileInfo(connStringBuilder, backupFilePath) ?? throw new Exception("Yedək faylı oxunarkən xəta baş verdi!");

                await KillDbConnections(connStringBuilder, databaseName);

                using (SqlConnection conn = GetSqlConnection(connStringBuilder))
                {
                    await conn.OpenAsync();
                    // MOVE pairs each logical name stored in the backup with the physical path the
                    // current database already uses, and WITH REPLACE lets the restore overwrite
                    // that database; FILE = 1 takes the first backup set in the file and STATS = 5
                    // reports progress every five percent.
                    var cmd = @"USE [master];
                                 RESTORE DATABASE @DatabaseName 
                                 FROM DISK = @BackupFilePath WITH REPLACE,
                                 MOVE @MdfFileName TO @MdfFilePath,
                                 MOVE @LdfFileName TO @LdfFilePath,
                                 FILE = 1,
                                 NOUNLOAD,
                                 STATS = 5;";

                    using (SqlCommand command = new SqlCommand(cmd, conn))
                    {
                        command.Parameters.AddWithValue("@DatabaseName", databaseName);
                        command.Parameters.AddWithValue("@BackupFilePath", backupFilePath);
                        command.Parameters.AddWithValue("@MdfFileName", backupFileInfo.MdfFileName);
                        command.Parameters.AddWithValue("@MdfFilePath", dataFileInfo.MdfFilePath);
                        command.Parameters.AddWithValue("@LdfFileName", backupFileInfo.LdfFileName);
                        command.Parameters.AddWithValue("@LdfFilePath", dataFileInfo.LdfFilePath);
                        // A restore can run far longer than the 30-second default, so the command
                        // gets 180 seconds; past that the client raises a SqlException, which is
                        // logged with the command text and rethrown.
                        command.CommandTimeout = 180;

                        try
                        {
                            await command.ExecuteNonQueryAsync();
                        }
                        catch (SqlException sqlEx)
                        {
                            Console.WriteLine("SQL Hatası: " + sqlEx.Message + " - SQL Command: " + cmd);
                            throw;
                        }
                    }

                    conn.Close();
                }

                // Ends any sessions that reached the database during the restore before its
                // logical file names are altered.
                await KillDbConnections(connStringBuilder, databaseName);
                // The restored database still carries the backup's logical names; this step
                // renames them to the names the database had before the restore.
                await UpdateDatabaseFileLogicalNames(connStringBuilder, databaseName, backupFileInfo, dataFileInfo);
            }
            catch (Exception ex)
            {
                Console.WriteLine("RestoreDatabase hata verdi: " + ex.Message);
                throw;
            }
        }

        static async Task UpdateDatabaseFileLogicalNames(SqlConnectionStringBuilder connStringBuilder, string databaseName, DataFileInfo backupFileInfo, DataFileInfo dataFileInfo)
        {
            // When the backup's logical names already equal the old database's names for both
            // files, there is nothing to rename.
            if (backupFileInfo.MdfFileName == dataFileInfo.MdfFileName && backupFileInfo.LdfFileName == dataFileInfo.LdfFileName)
                return;
            try
            {
                using (SqlConnection conn = GetSqlConnection(connStringBuilder))
                {
                    await conn.OpenAsync();
                    // ALTER DATABASE takes identifiers, not variables, so the statement is built
                    // as text with each value wrapped by QUOTENAME and run through sp_executesql;
                    // for example database Sales, old data name Shop and new name Sales_Data give
                    // ALTER DATABASE [Sales] MODIFY FILE ( NAME = [Shop], NEWNAME = [Sales_Data]
                    // ); followed by the same for the log file.
                    var cmd = @"USE [master];
                                 DECLARE @sql nvarchar(max) =
                                     N'ALTER DATABASE ' + QUOTENAME(@DatabaseName) + N' MODIFY FILE ( NAME = ' + QUOTENAME(@OldMdfFileName) + N', NEWNAME = ' + QUOTENAME(@NewMdfFileName) + N' );' +
                                     N'ALTER DATABASE ' + QUOTENAME(@DatabaseName) + N' MODIFY FILE ( NAME = ' + QUOTENAME(@OldLdfFileName) + N', NEWNAME = ' + QUOTENAME(@NewLdfFileName) + N' );';
                                 EXEC sys.sp_executesql @sql;";
                    using (SqlCommand command = new SqlCommand(cmd, conn))
                    {
                        command.Parameters.AddWithValue("@DatabaseName", databaseName);
                        command.Parameters.AddWithValue("@OldMdfFileName", backupFileInfo.MdfFileName);
                        command.Parameters.AddWithValue("@NewMdfFileName", dataFileInfo.MdfFileName);
                        command.Parameters.AddWithValue("@OldLdfFileName", backupFileInfo.LdfFileName);
                        command.Parameters.AddWithValue("@NewLdfFileName", dataFileInfo.LdfFileName);

                        await command.ExecuteNonQueryAsync();
                    }

                    conn.Close();
                }
            }
            catch (Exception ex)
            {
                Console.WriteLine("UpdateDatabaseFileLogicalNames hata verdi: " + ex.Message);
                throw;
            }
        }

        static DataFileInfo GetBackupFileInfo(SqlConnectionStringBuilder connStringBuilder, string backupFilePath)
        {
            try
            {
                using (SqlConnection sqlConnection = GetSqlConnection(connStringBuilder))
                {
                    sqlConnection.Open();
                    // RESTORE FILELISTONLY returns one row per file in the backup, with the
                    // logical name in column 0 and the file type in column 2, where D marks a data
                    // file and L a log file.
                    var sqlCommand = new SqlCommand("RESTORE FILELISTONLY FROM DISK = @BackupFilePath", sqlConnection);
                    sqlCommand.Parameters.AddWithValue("@BackupFilePath", backupFilePath);

                    DataFileInfo backupFileInfo = null;
                    using (SqlDataReader rdr = sqlCommand.ExecuteReader())
                    {
                        // The result object exists before the first row is read, so the method
                        // returns a non-null DataFileInfo even for an empty list, with its names
                        // left unset.
                        backupFileInfo = new DataFileInfo();
                        while (rdr.Read())
                        {
                            string fileValue = rdr.GetString(2);
                            if (fileValue == "D")
                                backupFileInfo.MdfFileName = rdr.GetString(0);
                            else if (fileValue == "L")
                                backupFileInfo.LdfFileName = rdr.GetString(0);

                            // Reading stops as soon as both names are set; with rows D1, D2, L the
                            // second data row replaces the first, and the log row completes the
                            // pair and ends the loop.
                            if (!string.IsNullOrEmpty(backupFileInfo.MdfFileName) && !string.IsNullOrEmpty(backupFileInfo.LdfFileName))
                            {
                                break;
                            }
                        }
                    }

                    sqlConnection.Close();

                    return backupFileInfo;
                }
            }
            catch (Exception ex)
            {
                Console.WriteLine("GetBackupFileInfo hata verdi: " + ex.Message);
                throw;
            }
        }

        static DataFileInfo GetDataFileInfo(SqlConnectionStringBuilder connStringBuilder, string databaseName)
        {
            try
            {
                using (SqlConnection sqlConnection = GetSqlConnection(connStringBuilder))
                {
                    sqlConnection.Open();

                    // Pairs each database's ROWS file with its LOG file on database_id and filters
                    // on the database id of databaseName, whatever the files' logical names are.
                    var sqlCommand = new SqlCommand(@"SELECT mdf.database_id, mdf.name as MdfLogicalName, ldf.name as LdfLogicalName,
                                                      mdf.physical_name as data_file, ldf.physical_name as log_file,
                                                      db_size = CAST((mdf.size * 8.0) / 1024 AS DECIMAL(8, 2)), 
                                                      log_size = CAST((ldf.size * 8.0 / 1024) AS DECIMAL(8, 2))
                                             FROM (SELECT * FROM sys.master_files WHERE type_desc = 'ROWS') mdf
                                                  JOIN (SELECT * FROM sys.master_files WHERE type_desc = 'LOG') ldf
                                                      ON mdf.database_id = ldf.database_id
                                             WHERE mdf.database_id = DB_ID(@DatabaseName)", sqlConnection);
                    sqlCommand.Parameters.AddWithValue("@DatabaseName", databaseName);
                    DataFileInfo dataFileInfo = null;
                    using (SqlDataReader rdr = sqlCommand.ExecuteReader())
                    {
                        while (rdr.Read())
                        {
                            // Only the first matching row is used; columns 1 to 4 are the logical
                            // names and physical paths in select-list order, and a null result
                            // makes RestoreDatabase throw.
                            dataFileInfo = new DataFileInfo
                            {
                                MdfFileName = rdr.GetString(1),
                                MdfFilePath = rdr.GetString(3),
                                LdfFileName = rdr.GetString(2),
                                LdfFilePath = rdr.GetString(4),
                            };
                            break;
                        }
                    }

                    sqlConnection.Close();

                    return dataFileInfo;
                }
            }
            catch (Exception ex)
            {
                Console.WriteLine("GetDataFileInfo hata verdi: " + ex.Message);
                throw;
            }
        }

        static SqlConnection GetSqlConnection(SqlConnectionStringBuilder connStringBuilder, string dbName = "master")
        {
            // Sets the catalog on the caller's builder itself, so after any call here the builder
            // passed to RestoreDatabase points at master.
            connStringBuilder.InitialCatalog = dbName;
            return new SqlConnection(connStringBuilder.ConnectionString);
        }

        static async Task KillDbConnections(SqlConnectionStringBuilder connStringBuilder, string databaseName)
        {
            try
            {
                using (SqlConnection conn = GetSqlConnection(connStringBuilder))
                {
                    await conn.OpenAsync();
                    // KILL accepts no variable, so each session id is built into a string and run
                    // with EXEC. The loop walks the database's sessions in ascending spid order,
                    // each time taking the smallest id above the one just killed; for sessions 53
                    // and 61 it kills 53, then 61, then MIN returns NULL and the loop ends. This
                    // session runs in master, so it is never among them.
                    var cmd = @"USE [master];
                                 DECLARE @dbname sysname;
                                 SET @dbname = @DatabaseName;
                                 DECLARE @spid int;
                                 DECLARE @killSql nvarchar(30);

                                 SELECT @spid = MIN(spid) FROM master.dbo.sysprocesses WHERE dbid = DB_ID(@dbname);
                                 
                                 WHILE @spid IS NOT NULL
                                 BEGIN
                                     SET @killSql = N'KILL ' + CAST(@spid AS nvarchar(10));
                                     EXEC (@killSql);
                                     SELECT @spid = MIN(spid) FROM master.dbo.sysprocesses WHERE dbid = DB_ID(@dbname) AND spid > @spid;
                                 END";
                    using (SqlCommand command = new SqlCommand(cmd, conn))
                    {
                        command.Parameters.AddWithValue("@DatabaseName", databaseName);

                        await command.ExecuteNonQueryAsync();
                    }

                    conn.Close();
                }
            }
            catch (Exception ex)
            {
                Console.WriteLine("KillDbConnections hata verdi: " + ex.Message);
                throw;
            }
        }
    }
}
