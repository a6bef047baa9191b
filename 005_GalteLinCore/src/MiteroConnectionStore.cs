/*
 * Reads the database connection string from a text file, a fixed path by default, and passes it to
 * ConnectionStringEditor. Text that starts with the format prefix is an encrypted payload. Its
 * HMAC-SHA256 tag is verified before AES-CBC decryption, and both keys are derived by SHA-256 from
 * built-in secrets. The plain or decrypted text then has one server name replaced by another.
 */
using System.Security.Cryptography;
using System.Text;
using System.Text.RegularExpressions;

namespace GalteLin.Core;

public static class MiteroConnectionStore
{
    public const string DefaultConnectionStringPath = @"C:\Miterodb\miterodata.txt";
    private const string ConnectionStringFormatName = "AZMCS1";
    /// <summary>
    /// A stored string that starts with this prefix is decrypted, and anything else is used as
    /// plain text.
    /// </summary>
    private const string ConnectionStringPrefix = ConnectionStringFormatName + ":";
    private const string OldServerName = "legacy-db.example";
    private const string NewServerName = "203.0.113.10";

    private const string EncryptionSecret = "REPLACE_WITH_ENCRYPTION_SECRET";
    private const string AuthenticationSecret = "REPLACE_WITH_AUTHENTICATION_SECRET";

    public static DatabaseConnectionInfo ReadConnectionInfo(string? path = null)
    {
        var resolvedPath = ResolvePath(path);
        return ConnectionStringEditor.ExtractDatabaseConnectionInfo(ReadConnectionString(resolvedPath), resolvedPath);
    }

    public static string ReadConnectionString(string? path = null)
    {
        var resolvedPath = ResolvePath(path);
        if (!File.Exists(resolvedPath))
        {
            throw new FileNotFoundException("Veritabani baglanti fayli tapilmadi.", resolvedPath);
        }

        // Trimming first means a trailing newline cannot break the prefix check or the last base64
        // part.
        var stored = File.ReadAllText(resolvedPath, Encoding.UTF8).Trim();
        if (string.IsNullOrWhiteSpace(stored))
        {
            throw new InvalidOperationException("Veritabani baglanti fayli bosdur.");
        }

        var connectionString = stored.StartsWith(ConnectionStringPrefix, StringComparison.Ordinal)
            ? DecryptPayload(stored)
            : stored;

        return NormalizeConnectionString(connectionString);
    }

    private static string ResolvePath(string? path)
    {
        return string.IsNullOrWhiteSpace(path)
            ? DefaultConnectionStringPath
            : path!;
    }

    /// <summary>
    /// Escaping makes the old name match literally, so its dots are not regex wildcards. Every
    /// occurrence is replaced, in any letter case.
    /// </summary>
    private static string NormalizeConnectionString(string connectionString)
    {
        return Regex.Replace(
                connectionString,
                Regex.Escape(OldServerName),
                NewServerName,
                RegexOptions.IgnoreCase)
            .Trim();
    }

    private static string DecryptPayload(string encrypted)
    {
        // The expected layout is the format name, a base64 IV, base64 ciphertext and a base64 tag,
        // joined by colons. Base64 never contains a colon, so exactly four parts are required.
        // Invalid base64 throws FormatException.
        var parts = encrypted.Split(':');
        if (parts.Length != 4 || !string.Equals(parts[0], ConnectionStringFormatName, StringComparison.Ordinal))
        {
            throw new FormatException("Sifreli baglanti fayli formati duzgun deyil.");
        }

        var iv = Convert.FromBase64String(parts[1]);
        var cipherBytes = Convert.FromBase64String(parts[2]);
        var mac = Convert.FromBase64String(parts[3]);
        var expectedMac = CreateMac(iv, cipherBytes);
        // The tag is compared in constant time and before decryption. Tampered data or data under
        // another key therefore fails with CryptographicException and never reaches the padding
        // check.
        if (!CryptographicOperations.FixedTimeEquals(mac, expectedMac))
        {
            throw new CryptographicException("Baglanti faylinin imzasi duzgun deyil.");
        }

        using var aes = Aes.Create();
        aes.Key = DeriveKey(EncryptionSecret);
        aes.IV = iv;
        aes.Mode = CipherMode.CBC;
        aes.Padding = PaddingMode.PKCS7;
        using var decryptor = aes.CreateDecryptor();
        var inputBytes = decryptor.TransformFinalBlock(cipherBytes, 0, cipherBytes.Length);
        return Encoding.UTF8.GetString(inputBytes);
    }

    private static byte[] CreateMac(byte[] iv, byte[] cipherBytes)
    {
        using var hmac = new HMACSHA256(DeriveKey(AuthenticationSecret));
        return hmac.ComputeHash(BuildMacInput(iv, cipherBytes));
    }

    private static byte[] BuildMacInput(byte[] iv, byte[] cipherBytes)
    {
        // The tag covers the format name plus a bar, then the IV, then the ciphertext. Changing
        // the label, the IV or any ciphertext byte invalidates it.
        var versionBytes = Encoding.ASCII.GetBytes(ConnectionStringFormatName + "|");
        var result = new byte[versionBytes.Length + iv.Length + cipherBytes.Length];
        Buffer.BlockCopy(versionBytes, 0, result, 0, versionBytes.Length);
        Buffer.BlockCopy(iv, 0, result, versionBytes.Length, iv.Length);
        Buffer.BlockCopy(cipherBytes, 0, result, versionBytes.Length + iv.Length, cipherBytes.Length);
        return result;
    }

    private static byte[] DeriveKey(string secret)
    {
        // Each key is the 32-byte SHA-256 hash of its secret's UTF-8 bytes, which gives AES a
        // 256-bit key.
        return SHA256.HashData(Encoding.UTF8.GetBytes(secret));
    }
}
