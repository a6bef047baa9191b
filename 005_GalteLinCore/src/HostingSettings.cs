/*
 * Describes what to serve and how to expose it: a content folder or an ASP.NET Core entry file, a
 * local port, and either a token tunnel or a static public address. The URL properties are
 * computed from the port and access mode and are kept out of JSON. Validate gathers every problem
 * into one HostingValidationResult instead of stopping at the first.
 */
using System.Text.Json.Serialization;

namespace GalteLin.Core;

public sealed class HostingSettings
{
    public HostingApplicationMode ApplicationMode { get; set; } = HostingApplicationMode.StaticWebsite;

    public string ContentRootPath { get; set; } = string.Empty;

    public string AspNetCoreEntryFile { get; set; } = string.Empty;

    public int LocalPort { get; set; } = HostingDefaults.DefaultLocalPort;

    public bool EnableLocalHosting { get; set; } = true;

    public PublicAccessMode AccessMode { get; set; } = PublicAccessMode.TokenTunnel;

    public TokenTunnelSettings TokenTunnel { get; set; } = new();

    public StaticIpSettings StaticIp { get; set; } = new();

    [JsonIgnore]
    public string LoopbackUrl => $"http://127.0.0.1:{LocalPort}";

    [JsonIgnore]
    public string BindingUrl => AccessMode == PublicAccessMode.StaticIp
        ? $"http://0.0.0.0:{LocalPort}"
        : LoopbackUrl;

    [JsonIgnore]
    public string PublicUrl => AccessMode == PublicAccessMode.StaticIp
        ? StaticIp.PublicUrl
        : TokenTunnel.PublicUrl;

    public HostingValidationResult Validate()
    {
        var errors = new List<string>();

        // An out-of-range port such as 0 or 70000 adds an error, but checking continues, so
        // several messages can come back together.
        if (LocalPort is < 1 or > 65535)
        {
            errors.Add("Local port 1-65535 araliginda olmalidir.");
        }

        if (EnableLocalHosting && string.IsNullOrWhiteSpace(ContentRootPath))
        {
            errors.Add("Web site ve ya API klasor yolu secilmelidir.");
        }

        if (EnableLocalHosting && !string.IsNullOrWhiteSpace(ContentRootPath) && !Directory.Exists(ContentRootPath))
        {
            errors.Add("Secilen klasor tapilmadi.");
        }

        // An empty entry file is not reported here; only a named file that is missing fails.
        if (ApplicationMode == HostingApplicationMode.AspNetCoreProcess
            && !string.IsNullOrWhiteSpace(AspNetCoreEntryFile)
            && !File.Exists(AspNetCoreEntryFile))
        {
            errors.Add("ASP.NET Core baslatma fayli tapilmadi.");
        }

        // A blank static address is skipped rather than reported, so TryValidateAddressOrHost runs
        // only on text that was actually entered.
        if (AccessMode == PublicAccessMode.StaticIp
            && !string.IsNullOrWhiteSpace(StaticIp.AddressOrHost)
            && !StaticIp.TryValidateAddressOrHost(out var ipError))
        {
            errors.Add(ipError);
        }

        return errors.Count == 0 ? HostingValidationResult.Success : new HostingValidationResult(false, errors);
    }
}

public static class HostingDefaults
{
    public const int DefaultLocalPort = 5080;
    public const int StaticIpHttpPort = 80;
}

public enum HostingApplicationMode
{
    StaticWebsite,
    AspNetCoreProcess
}

public enum PublicAccessMode
{
    TokenTunnel,
    StaticIp
}
