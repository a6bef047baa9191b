// Calls the public calls of the permission catalog (gallaro.Services) and prints what they return.
// Usage: dotnet run --project examples/PermissionCatalog.Example
using gallaro.Services;

// Prints the catalog's list sizes, looks up one code and an unknown column, then normalises a map
// of two enabled permissions and counts, per resource type, how many come out on.
Console.WriteLine($"known: {PermissionCatalog.Known.Count}, mobile: {PermissionCatalog.Mobile.Count}, mobile resources: {PermissionCatalog.MobileResources.Count}");

var found = PermissionCatalog.Find("mobilsayim");
// Requires Find to return a match: found! only silences the compiler, and a null would throw at
// GroupCode.
Console.WriteLine($"Find(\"mobilsayim\"): {found?.Code} \"{found?.Title}\" in {PermissionCatalog.GroupFor(found!.GroupCode).Title}");
Console.WriteLine($"FromUnknownColumn(\"yenisutun\"): group {PermissionCatalog.FromUnknownColumn("yenisutun", 999).GroupCode}");

var values = PermissionCatalog.NormalizeMobilePermissionValues(new Dictionary<string, bool>
{
    ["MobilEmeliyyatSatisEndirim"] = true,
    [PermissionCatalog.ViewReportsPermissionCode] = true
});
Console.WriteLine("normalized: " + string.Join(", ", values.Where(item => item.Value).Select(item => item.Key).Take(8)) + ", ...");

foreach (var type in new[] { "home", "operation", "report", "action" })
{
    var resources = PermissionCatalog.ResourceValues(values, type);
    Console.WriteLine($"{type}: {resources.Count(item => item.Value)} of {resources.Count} on");
}
