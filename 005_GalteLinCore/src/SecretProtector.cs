/*
 * Encrypts secrets with Windows DPAPI at machine scope and stores them as Base64, so any process
 * on the same machine can decrypt them but other machines cannot.
 */
using System.Security.Cryptography;
using System.Text;

namespace GalteLin.Core;

public static class SecretProtector
{
    /// <summary>
    /// Protect and Unprotect must pass the same fixed entropy, or decryption fails.
    /// </summary>
    private static readonly byte[] Entropy = Encoding.UTF8.GetBytes("GalteLinService");

    public static string Protect(string secret)
    {
        if (string.IsNullOrEmpty(secret))
        {
            return string.Empty;
        }

        var bytes = Encoding.UTF8.GetBytes(secret);
        var protectedBytes = ProtectedData.Protect(bytes, Entropy, DataProtectionScope.LocalMachine);
        return Convert.ToBase64String(protectedBytes);
    }

    public static string Unprotect(string protectedSecret)
    {
        if (string.IsNullOrWhiteSpace(protectedSecret))
        {
            return string.Empty;
        }

        // Bad Base64, or data protected on another machine or with other entropy, yields an empty
        // string instead of an exception.
        try
        {
            var bytes = Convert.FromBase64String(protectedSecret);
            var unprotected = ProtectedData.Unprotect(bytes, Entropy, DataProtectionScope.LocalMachine);
            return Encoding.UTF8.GetString(unprotected);
        }
        catch (CryptographicException)
        {
            return string.Empty;
        }
        catch (FormatException)
        {
            return string.Empty;
        }
    }
}
