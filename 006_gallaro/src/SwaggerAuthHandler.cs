/*
 * Authenticates a request from its Basic Authorization header. It decodes the base64
 * "user:password" pair and compares it with a fixed username and password. On a match it returns a
 * ticket whose principal carries a Name claim. Every failure, including a malformed header, ends
 * as a Fail result rather than an exception.
 */
using System;
using Microsoft.AspNetCore.Authentication;
using Microsoft.Extensions.Options;
using System.Text.Encodings.Web;
using System.Security.Claims;
using Microsoft.AspNetCore.Http.Features;
using Microsoft.Extensions.Primitives;
using System.Threading.Tasks;


public class SwaggerAuthHandler : AuthenticationHandler<AuthenticationSchemeOptions>
{
    public SwaggerAuthHandler(
        IOptionsMonitor<AuthenticationSchemeOptions> options,
        Microsoft.Extensions.Logging.ILoggerFactory logger,
        UrlEncoder encoder)
        : base(options, logger, encoder)
    {
    }
    protected override Task<AuthenticateResult> HandleAuthenticateAsync()
    {

        if (!this.Request.Headers.ContainsKey("Authorization"))
        {
            // Program's swagger gate then sends the Basic challenge.
            return Task.FromResult(AuthenticateResult.Fail("Missing Authorization Header"));
        }

        try
        {
            string authorizationHeader = this.Request.Headers["Authorization"].ToString();
            // Replace removes "Basic " anywhere in the header, in any letter case, not only as a
            // prefix. Invalid base64 throws a FormatException, which the catch below handles.
            byte[] binary = Convert.FromBase64String(authorizationHeader.Replace("Basic ", "", StringComparison.OrdinalIgnoreCase));

            
            // Splitting into at most two parts lets the password contain colons, so "user:pa:ss"
            // gives "pa:ss". With no colon at all, index 1 throws and ends in the catch.
            string[] authenticationInfo = System.Text.Encoding.UTF8.GetString(binary).Split(':', 2, StringSplitOptions.None);
            string username = authenticationInfo[0];
            string password = authenticationInfo[1];

           

            // String equality here is ordinal and case-sensitive.
            if (username == "admin" && password == "SWAGGER_PASSWORD_PLACEHOLDER")
            {



                                var claims = new[]
                { new Claim(ClaimTypes.Name, username) };
                // Giving the identity a non-empty authentication type makes IsAuthenticated true,
                // which the swagger gate checks.
                var identity = new ClaimsIdentity(claims, Scheme.Name);
                var principal = new ClaimsPrincipal(identity);
                var ticket = new Microsoft.AspNetCore.Authentication.AuthenticationTicket(principal, Scheme.Name);
                              
                
                return Task.FromResult(AuthenticateResult.Success(ticket));
            }
            return Task.FromResult(AuthenticateResult.Fail("Invalid Username or Password"));
        }
        catch
        {
            return Task.FromResult(AuthenticateResult.Fail("Invalid Authorization Header"));
        }
    }
}
