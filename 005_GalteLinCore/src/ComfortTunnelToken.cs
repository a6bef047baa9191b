using System.Text.RegularExpressions;

namespace GalteLin.Core;

/// <summary>
/// Extract returns the first run that starts with eyJ and holds letters, digits, underscores,
/// hyphens, equals signs or dots. Without a match it returns the trimmed input with its surrounding
/// quotes and backticks removed. LooksValid requires eyJ and more than 80 characters.
/// </summary>
public static class ComfortTunnelToken
{
    private static readonly Regex TokenRegex = new(@"eyJ[A-Za-z0-9_\-=\.]+", RegexOptions.Compiled);

    public static string Extract(string input)
    {
        if (string.IsNullOrWhiteSpace(input))
        {
            return string.Empty;
        }

        var trimmed = input.Trim();

        var match = TokenRegex.Match(trimmed);
        if (!match.Success)
        {
            return trimmed.Trim('"', '\'', '`');
        }

        return match.Value;
    }

    public static bool LooksValid(string token)
    {
        token = Extract(token);
        return token.StartsWith("eyJ", StringComparison.Ordinal) && token.Length > 80;
    }
}
