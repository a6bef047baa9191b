/*
 * Tunnel options: a public host name that PublicUrl turns into an https URL, and the token in two
 * forms, a plain TunnelToken that is never serialized and a ProtectedTunnelToken.
 */
using System.Text.Json.Serialization;

namespace GalteLin.Core;

public sealed class TokenTunnelSettings
{
    public bool Enabled { get; set; } = true;

    public string PublicHostname { get; set; } = string.Empty;

    public string ProtectedTunnelToken { get; set; } = string.Empty;

    [JsonIgnore]
    public string TunnelToken { get; set; } = string.Empty;

    [JsonIgnore]
    public bool HasTunnelToken => !string.IsNullOrWhiteSpace(TunnelToken)
        || !string.IsNullOrWhiteSpace(ProtectedTunnelToken);

    [JsonIgnore]
    public string PublicUrl => string.IsNullOrWhiteSpace(PublicHostname)
        ? string.Empty
        : PublicHostname.StartsWith("http://", StringComparison.OrdinalIgnoreCase)
          || PublicHostname.StartsWith("https://", StringComparison.OrdinalIgnoreCase)
            ? PublicHostname
            : $"https://{PublicHostname}";
}
