/*
 * Tests the hosting settings model and its file store: default values, the URLs derived from port
 * and access mode, validation, and saving and loading settings and status. Each test works in its
 * own temporary root, which AppPaths points the store at. Dispose deletes that root recursively.
 */
namespace GalteLin.Core.Tests;

// Hosting settings (defaults, validation, load and save, URLs).
public class HostingSettingsTests : IDisposable
{
    private readonly string _root = Directory.CreateTempSubdirectory("galtelin").FullName;

    public void Dispose() => Directory.Delete(_root, true);

    [Fact]
    public void Store_saves_and_loads_settings_and_status()
    {
        // On a fresh root, Load has nothing saved and hands back defaults: the default port and
        // token-tunnel access.
        var store = new HostingSettingsStore(new AppPaths(_root));
        var defaults = store.Load();
        Assert.Equal(HostingDefaults.DefaultLocalPort, defaults.LocalPort);
        Assert.Equal(PublicAccessMode.TokenTunnel, defaults.AccessMode);

        var settings = new HostingSettings
        {
            ContentRootPath = _root,
            LocalPort = 5090,
            AccessMode = PublicAccessMode.StaticIp,
            StaticIp = { AddressOrHost = "203.0.113.10" },
            TokenTunnel = { PublicHostname = "api.example.com", TunnelToken = "eyJabc", ProtectedTunnelToken = "xyz" }
        };
        store.Save(settings);
        // Saving twice checks that a repeated save overwrites the file in place; the file count at
        // the end of the test relies on it.
        store.Save(settings);
        var loaded = store.Load();

        Assert.Equal(5090, loaded.LocalPort);
        Assert.Equal("http://127.0.0.1:5090", loaded.LoopbackUrl);
        Assert.Equal("http://0.0.0.0:5090", loaded.BindingUrl);
        // In StaticIp mode the public URL is the bare address with an http scheme, while the
        // tunnel's public URL is its hostname over https.
        Assert.Equal("http://203.0.113.10", loaded.PublicUrl);
        Assert.Equal("https://api.example.com", loaded.TokenTunnel.PublicUrl);
        // The protected token field comes back as saved, so the store round-trips it unchanged.
        Assert.Equal("xyz", loaded.TokenTunnel.ProtectedTunnelToken);
        Assert.True(loaded.Validate().IsValid);

        store.SaveStatus(new HostingStatus { ServiceRunning = true, Message = "ok" });
        var status = store.LoadStatus();
        Assert.True(status.ServiceRunning);
        Assert.Equal("ok", status.Message);
        // Exactly two files remain in the root after two settings saves and one status save, so
        // repeated saves leave nothing extra behind.
        Assert.Equal(2, Directory.GetFiles(_root).Length);
    }

    [Fact]
    public void Validate_collects_every_error()
    {
        var settings = new HostingSettings
        {
            LocalPort = 70000,
            ContentRootPath = Path.Combine(_root, "missing"),
            ApplicationMode = HostingApplicationMode.AspNetCoreProcess,
            AspNetCoreEntryFile = Path.Combine(_root, "Api.dll"),
            AccessMode = PublicAccessMode.StaticIp,
            StaticIp = { AddressOrHost = "300.1.1.1" }
        };

        var result = settings.Validate();

        Assert.False(result.IsValid);
        Assert.Equal(4, result.Errors.Count);
    }

    [Fact]
    public void Validate_asks_for_a_folder_only_when_hosting_locally()
    {
        var settings = new HostingSettings();
        // Default settings fail with exactly one message, the one asking for a folder to be
        // chosen.
        Assert.Equal(["Web site ve ya API klasor yolu secilmelidir."], settings.Validate().Errors);

        settings.EnableLocalHosting = false;
        // With local hosting off, the missing folder no longer matters, and Validate returns the
        // shared Success instance itself, not just an equal result.
        Assert.Same(HostingValidationResult.Success, settings.Validate());
    }

    [Theory]
    [InlineData("203.0.113.10", true)]
    [InlineData("http://api.domain.com/", true)]
    [InlineData("1.2.3", false)]
    [InlineData("256.1.1.1", false)]
    [InlineData("bad host", false)]
    [InlineData("   ", false)]
    public void Static_address_must_be_a_strict_ipv4_or_a_host_name(string address, bool valid)
    {
        var settings = new StaticIpSettings { AddressOrHost = address };
        Assert.Equal(valid, settings.TryValidateAddressOrHost(out var error));
        Assert.Equal(valid, error.Length == 0);
    }
}
