/*
 * Pass or fail flag with messages; Success is one shared instance with no errors.
 */
namespace GalteLin.Core;

public sealed record HostingValidationResult(bool IsValid, IReadOnlyList<string> Errors)
{
    public static HostingValidationResult Success { get; } = new(true, Array.Empty<string>());
}
