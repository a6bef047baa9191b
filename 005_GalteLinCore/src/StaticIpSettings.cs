using System.Text.Json.Serialization;

namespace GalteLin.Core;

public sealed class StaticIpSettings
{
    public string AddressOrHost { get; set; } = string.Empty;

    [JsonIgnore]
    public string PublicUrl => string.IsNullOrWhiteSpace(AddressOrHost)
        ? string.Empty
        : AddressOrHost.StartsWith("http://", StringComparison.OrdinalIgnoreCase)
          || AddressOrHost.StartsWith("https://", StringComparison.OrdinalIgnoreCase)
            ? AddressOrHost
            : $"http://{AddressOrHost}";

    public bool TryValidateAddressOrHost(out string error)
    {
        error = string.Empty;
        var host = ExtractHost(AddressOrHost);
        if (string.IsNullOrWhiteSpace(host))
        {
            error = "Xarici unvan yazilmalidir.";
            return false;
        }

        if (LooksLikeIPv4(host))
        {
            if (!IsStrictIPv4(host))
            {
                error = "Xarici IP duzgun deyil. Numune: 203.0.113.10";
                return false;
            }

            return true;
        }

        if (host.Contains(' ') || Uri.CheckHostName(host) == UriHostNameType.Unknown)
        {
            error = "Xarici unvan duzgun deyil. Numune: 203.0.113.10 ve ya api.domain.com";
            return false;
        }

        return true;
    }

    private static string ExtractHost(string addressOrHost)
    {
        var value = addressOrHost.Trim();
        if (string.IsNullOrWhiteSpace(value))
        {
            return string.Empty;
        }

        if (Uri.TryCreate(value, UriKind.Absolute, out var uri)
            && (uri.Scheme.Equals(Uri.UriSchemeHttp, StringComparison.OrdinalIgnoreCase)
                || uri.Scheme.Equals(Uri.UriSchemeHttps, StringComparison.OrdinalIgnoreCase)))
        {
            return uri.Host;
        }

        return value.TrimEnd('/');
    }

    private static bool LooksLikeIPv4(string host)
    {
        return host.Length > 0 && host.All(character => char.IsDigit(character) || character == '.');
    }

    private static bool IsStrictIPv4(string host)
    {
        var parts = host.Split('.');
        if (parts.Length != 4)
        {
            return false;
        }

        // There must be exactly four parts, each non-empty digits from 0 to 255; leading zeros, as
        // in 010, parse as 10 and pass.
        return parts.All(part =>
            part.Length > 0
            && part.All(char.IsDigit)
            && int.TryParse(part, out var value)
            && value is >= 0 and <= 255);
    }
}
