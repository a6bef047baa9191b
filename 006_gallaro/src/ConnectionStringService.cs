/*
 * Returns a file's full text, trimmed, as a connection string; any read failure is rethrown as a
 * general exception that wraps the original.
 */
using System;
using System.IO;

public class ConnectionStringService
{
    public static string GetConnectionStringFromFile(string filePath)
    {
        try
        {
            // fayldan məlumatları oxuyur
            return System.IO.File.ReadAllText(filePath).Trim();
        }
        catch (Exception ex)
        {
            // Xəta idarəetməsi
            throw new Exception("Məlumat Bazası İlə Əlaqə Yoxdur.", ex);
        }
    }
}
