using System;
using System.IO;

public class ConnectionStringService
{
    public static string GetConnectionStringFromFile(string filePath)
    {
        try
        {
            // fayldan məlumatları oxuyur
            string connectionString = System.IO.File.ReadAllText(filePath).Trim();

            return connectionString;
        }
        catch (Exception ex)
        {
            // Xəta idarəetməsi
            throw new Exception("Məlumat Bazası İlə Əlaqə Yoxdur.", ex);
        }
    }
}
