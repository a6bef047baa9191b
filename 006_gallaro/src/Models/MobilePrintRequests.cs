/*
 * Immutable records carry printer routes outward and carry the bodies of mobile requests inward:
 * saving a template, choosing the default template, updating the business profile and saving a
 * printer route. Each request property fixes its JSON name with JsonPropertyName, so the names on
 * the wire stay exactly as written whatever naming policy the serializer uses. When a field is
 * missing from the JSON, System.Text.Json fills in the constructor parameter's default value.
 */
using System;
using System.Text.Json;
using System.Text.Json.Serialization;

namespace gallaro.Models
{
    /// <summary>
    /// Only Purpose is non-nullable, so a route can exist with no agent or printer set.
    /// </summary>
    public sealed record MobilePrinterRoute(
        string Purpose,
        string? AgentId,
        string? AgentName,
        string? PrinterId,
        string? PrinterName,
        int Version,
        DateTime UpdatedAt);

    /// <summary>
    /// Configuration stays a raw JsonElement, so any template shape passes through without being
    /// parsed; an omitted SortOrder becomes 500, Version becomes 0 and UserId becomes null.
    /// </summary>
    public sealed record SaveMobilePrintTemplateRequest(
        [property: JsonPropertyName("TemplateType")] string TemplateType,
        [property: JsonPropertyName("Name")] string Name,
        [property: JsonPropertyName("Configuration")] JsonElement Configuration,
        [property: JsonPropertyName("MakeDefault")] bool MakeDefault = false,
        [property: JsonPropertyName("SortOrder")] int SortOrder = 500,
        [property: JsonPropertyName("Version")] int Version = 0,
        [property: JsonPropertyName("UserId")] int? UserId = null);

    public sealed record SetDefaultMobilePrintTemplateRequest(
        [property: JsonPropertyName("Version")] int Version = 0,
        [property: JsonPropertyName("UserId")] int? UserId = null);

    /// <summary>
    /// The text fields default to empty strings, so an omitted field arrives as an empty string
    /// rather than null.
    /// </summary>
    public sealed record UpdateMobilePrintBusinessProfileRequest(
        [property: JsonPropertyName("StoreName")] string StoreName = "",
        [property: JsonPropertyName("Address")] string Address = "",
        [property: JsonPropertyName("Phone1")] string Phone1 = "",
        [property: JsonPropertyName("Phone2")] string Phone2 = "",
        [property: JsonPropertyName("TaxId")] string TaxId = "",
        [property: JsonPropertyName("Footer")] string Footer = "",
        [property: JsonPropertyName("Version")] int Version = 0,
        [property: JsonPropertyName("UserId")] int? UserId = null);

    public sealed record SaveMobilePrinterRouteRequest(
        [property: JsonPropertyName("AgentId")] string AgentId = "",
        [property: JsonPropertyName("AgentName")] string AgentName = "",
        [property: JsonPropertyName("PrinterId")] string PrinterId = "",
        [property: JsonPropertyName("PrinterName")] string PrinterName = "",
        [property: JsonPropertyName("Version")] int Version = 0,
        [property: JsonPropertyName("UserId")] int? UserId = null);
}
