/*
 * Fixed names for the product, its Windows service and its ProgramData folder, plus download
 * addresses for the .NET 8 bundle and the Windows x64 tunnel agent.
 */
namespace GalteLin.Core;

public static class ProductInfo
{
    public const string DisplayName = "GalteLin";
    public const string ServiceName = "GalteLinService";
    public const string ServiceDisplayName = "GalteLin Service";
    public const string ProgramDataFolderName = "GalteLin";
    public const string DotNetHostingBundleDownloadUrl = "https://dotnet.microsoft.com/en-us/download/dotnet/8.0";
    public static string TokenAgentWindowsAmd64DownloadUrl => "https://github.com/cloudflare/cloudflared/releases/latest/download/cloudflared-windows-amd64.exe";
}
