/*
 * Tests how tunnel tokens are picked out of pasted text and checked for shape, and how
 * SecretProtector handles empty or unreadable input. The sample token keeps the "eyJ" prefix and
 * uses dot, dash, underscore and equals characters, so those must survive extraction.
 */
namespace GalteLin.Core.Tests;

// Tunnel token and secrets.
public class TokenTests
{
    /// <summary>
    /// 3 prefix characters, 80 letters and 7 tail characters make a 90-character token.
    /// </summary>
    private static readonly string Token = "eyJ" + new string('a', 80) + ".b-c_d=";

    [Fact]
    public void Token_is_taken_out_of_a_pasted_install_command()
    {
        // Only the token is taken out of a whole install command line; the program name and words
        // before it are dropped.
        Assert.Equal(Token, ComfortTunnelToken.Extract($"agent.exe service install {Token}"));
        Assert.True(ComfortTunnelToken.LooksValid($"\"{Token}\""));
    }

    [Theory]
    [InlineData("  'abc'  ", "abc")]
    [InlineData("`abc`", "abc")]
    [InlineData("", "")]
    public void Text_without_a_token_is_trimmed_of_quotes(string input, string expected)
    {
        // Text without a token is trimmed of surrounding spaces and single, double or back quotes;
        // empty input stays empty.
        Assert.Equal(expected, ComfortTunnelToken.Extract(input));
    }

    [Fact]
    public void Short_or_foreign_tokens_do_not_look_valid()
    {
        // The first value has the prefix but is too short, and the second is long enough but lacks
        // the prefix, so both checks are needed for a token to look valid.
        Assert.False(ComfortTunnelToken.LooksValid("eyJshort"));
        Assert.False(ComfortTunnelToken.LooksValid(new string('x', 100)));
    }

    [Fact]
    public void Empty_or_unreadable_secrets_give_an_empty_string()
    {
        Assert.Equal(string.Empty, SecretProtector.Protect(string.Empty));
        // Whitespace and text that is not Base64 both come back as an empty string rather than
        // throwing.
        Assert.Equal(string.Empty, SecretProtector.Unprotect(" "));
        Assert.Equal(string.Empty, SecretProtector.Unprotect("%%% not base64"));
    }
}
