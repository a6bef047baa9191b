// Calls the public calls of GalteLin.Core on a scratch folder and prints what they return.
// Usage: dotnet run --project examples/GalteLinCore.Example [work folder]
using GalteLin.Core;

// Settings are loaded, given a content root and public hostname, validated and saved, then changed
// to a zero port and an out-of-range address before their errors are printed. After that a tunnel
// token, a connection file, a runtime check, folder lookups and log cleanup are tried in turn.
// GetFullPath makes a relative folder argument absolute.
var root = Path.GetFullPath(args.Length > 0 ? args[0] : Path.Combine(Path.GetTempPath(), "galtelin-example"));
var paths = new AppPaths(root);
var store = new HostingSettingsStore(paths);

var settings = store.Load();
settings.ContentRootPath = root;
settings.TokenTunnel.PublicHostname = "api.example.com";
Console.WriteLine($"valid: {settings.Validate().IsValid}, loopback: {settings.LoopbackUrl}, binding: {settings.BindingUrl}, public: {settings.PublicUrl}");
store.Save(settings);
Console.WriteLine($"saved: {paths.ConfigFile}");

// The save above came first, so the file on disk keeps the earlier settings.
settings.LocalPort = 0;
settings.AccessMode = PublicAccessMode.StaticIp;
settings.StaticIp.AddressOrHost = "300.1.1.1";
Console.WriteLine("errors: " + string.Join(" | ", settings.Validate().Errors));

// Extract gets command words followed by a long token-shaped string; only the first 12 characters
// are printed.
var token = ComfortTunnelToken.Extract("agent service install eyJ" + new string('x', 90));
Console.WriteLine($"token: {token[..12]}..., looks valid: {ComfortTunnelToken.LooksValid(token)}");

var connectionFile = Path.Combine(root, "miterodata.txt");
// Rewritten on each run, so the read below sees this string.
File.WriteAllText(connectionFile, "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;Initial Catalog=magaza");
var info = MiteroConnectionStore.ReadConnectionInfo(connectionFile);
Console.WriteLine($"connection: server {info.DataSource}, user {info.UserId}, password set: {info.HasPassword}");
Console.WriteLine("api connection: " + ConnectionStringEditor.UpdateServerUserPassword("Initial Catalog=magaza;Connect Timeout=5", info));

var runtime = DependencyChecker.CheckAspNetCoreRuntime8();
Console.WriteLine($"{runtime.Name}: {runtime.IsInstalled} {runtime.Message}");
Console.WriteLine("hosted api folder: " + BundledApiLocator.Resolve(AppContext.BaseDirectory));
Console.WriteLine($"{ProductInfo.DisplayName} logs: {paths.LogsDirectory}");

LogRetentionPolicy.Cleanup(paths.LogsDirectory, DateTimeOffset.Now, paths.ServiceLogFile);
Console.WriteLine($"log retention: {LogRetentionPolicy.Retention.TotalDays} days, cleaned {paths.LogsDirectory}");
