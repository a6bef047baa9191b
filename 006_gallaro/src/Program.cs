/*
 * Registers the services and builds the HTTP pipeline, then runs the app. Each request passes CORS
 * first. Only for /swagger paths in Development or Production, it then meets a gate: Development
 * lets it through, and otherwise the BasicAuth scheme must have authenticated it. After that come
 * HTTPS redirection, static files, authentication and authorization, controllers, and last an
 * index.html fallback. The order of middleware matters, because each step sees only the requests
 * that earlier steps pass on.
 */
using gallaro.Filters;
using gallaro.Helper;
using gallaro.Services;
using System.Security.Claims;
using System.Text.Encodings.Web;
using Microsoft.AspNetCore;
using Microsoft.AspNetCore.Authentication;
using Microsoft.AspNetCore.DataProtection;
using Microsoft.Extensions.Options;


var builder = WebApplication.CreateBuilder(args);

// SQL connection factory DI
builder.Services.AddTransient<IDbConnectionFactory, SqlDbConnectionFactory>();

builder.Services.AddMemoryCache();
builder.Services.AddScoped<CustomerPaymentService>();
// A singleton here is injected into the transient AccountingSummaryService. A singleton may not
// depend on scoped services such as CustomerPaymentService.
builder.Services.AddSingleton<ProfitReportDataService>();
builder.Services.AddSingleton<SystemCheckReportService>();
builder.Services.AddSingleton<StoreAssistantService>();
builder.Services.AddSingleton<StoreAssistantAnalyticsDataService>();
builder.Services.AddSingleton<StoreAssistantInsightsService>();
builder.Services.AddSingleton<StoreAssistantQuestionsService>();
builder.Services.AddSingleton<StoreAssistantCampaignSuggestionService>();
builder.Services.AddTransient<StockBreakdownReadService>();
builder.Services.AddTransient<OrderHistoryService>();
builder.Services.AddTransient<AccountingSummaryService>();
builder.Services.AddTransient<MobilePrintSettingsService>();
builder.Services.AddTransient<SellerManagementService>();
builder.Services.AddTransient<SalesCampaignService>();
builder.Services.AddTransient<DiscountedSalesReportService>();
builder.Services.AddScoped<SalesCampaignExceptionFilter>();
// Data protection keeps payloads apart by application name. Changing this name makes anything
// protected under the old name unreadable.
builder.Services
    .AddDataProtection()
    .SetApplicationName("SelviRo.Magaza.Api");
builder.Services.AddSingleton<AdminActionTokenService>();
builder.Services.AddTransient<MobileActionAuthorizationService>();

// Add services to the container.

builder.Services.AddControllers();
// Learn more about configuring Swagger/OpenAPI at https://aka.ms/aspnetcore/swashbuckle
builder.Services.AddEndpointsApiExplorer();
builder.Services.AddSwaggerGen();

// Passing only a scheme name makes BasicAuth the default scheme. So the global UseAuthentication
// below also runs SwaggerAuthHandler on every request.
builder.Services.AddAuthentication("BasicAuth")
    .AddScheme<AuthenticationSchemeOptions, SwaggerAuthHandler>("BasicAuth", null);

var app = builder.Build();

app.UseCors(b => b.AllowAnyHeader()
.AllowAnyMethod()
.AllowAnyOrigin());

// Configure the HTTP request pipeline.
if (app.Environment.IsDevelopment() || app.Environment.IsProduction())
{
    if (app.Environment.IsDevelopment())
        app.UseDeveloperExceptionPage();

    // UseWhen branches only for /swagger paths and then rejoins the main pipeline. Every other
    // request skips this gate.
    app.UseWhen(ctx => ctx.Request.Path.StartsWithSegments("/swagger"), appBuilder =>
    {
        appBuilder.UseAuthentication();
        appBuilder.UseAuthorization();
        // An unauthenticated request outside Development gets a 401 with a Basic challenge, which
        // makes browsers prompt for credentials. It never reaches UseSwagger.
        appBuilder.Use(async (ctx, next) =>
        {
            if (app.Environment.IsDevelopment() || ctx.User.Identity?.IsAuthenticated == true)
            {
                await next();
                return;
            }

            ctx.Response.Headers.WWWAuthenticate = "Basic";
            await ctx.ChallengeAsync("BasicAuth");
        });
    }
    );

    // This must come after the UseWhen gate, or the Swagger JSON and UI would be served before the
    // check.
    app.UseSwagger();

    app.UseSwaggerUI(c =>
        c.SwaggerEndpoint("/swagger/v1/swagger.json", "myapi v1"));


}

app.UseHttpsRedirection();

app.UseStaticFiles();

// This comes after UseStaticFiles, so static files are served without running authentication.
app.UseAuthentication();
app.UseAuthorization();

app.MapControllers();

// Only paths that match no controller route and have no file extension fall back to index.html. A
// missing file that has an extension still gets a 404.
app.MapFallbackToFile("index.html"); // .json .js .png .css... Run (files statick html) == index.html..
app.Run();
