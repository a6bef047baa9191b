/*
 * Immutable result of checking one required dependency, with its download address.
 */
namespace GalteLin.Core;

public sealed record DependencyCheckResult(
    string Name,
    bool IsInstalled,
    string Version,
    string Message,
    string DownloadUrl);
