/*
 * Tests the static permission catalog: finding entries and groups, building entries for unknown
 * columns, mapping permission codes to resource keys, and normalizing mobile permission values so
 * that parents, children and masters agree.
 */
namespace gallaro.Services.Tests;

// Permission catalog lookups, as 006 and 007 call them.
public class PermissionCatalogTests
{
    [Fact]
    public void Lookups_find_entries_groups_and_unknown_columns()
    {
        var sayim = PermissionCatalog.Find("MOBILSAYIM");
        Assert.NotNull(sayim);
        // Lookup ignores case and returns the very same entry object.
        Assert.Same(sayim, PermissionCatalog.Find("mobilsayim"));
        Assert.Contains(sayim, PermissionCatalog.Mobile);
        Assert.DoesNotContain(PermissionCatalog.Find("psatis"), PermissionCatalog.Mobile);
        Assert.Null(PermissionCatalog.Find("yoxdur"));

        Assert.Equal("Mobil hesabatlar", PermissionCatalog.GroupFor("MOBILE_REPORTS").Title);
        // An unknown group code falls back to the catalog's Other group instead of failing.
        Assert.Equal(PermissionCatalog.OtherGroupCode, PermissionCatalog.GroupFor("typo").Code);

        var extra = PermissionCatalog.FromUnknownColumn("yenisutun", 999);
        // An entry made from an unknown column keeps the column name, goes under the Other group
        // and is never marked mobile.
        Assert.Equal(("yenisutun", PermissionCatalog.OtherGroupCode, false), (extra.DatabaseColumn, extra.GroupCode, extra.IsMobile));
    }

    [Fact]
    public void Resource_values_map_every_key_of_a_type_and_missing_codes_read_false()
    {
        // Input is keyed by permission code, while the output is keyed by resource key:
        // "MobilHesabatMenfeet" comes out as "PROFIT".
        var values = PermissionCatalog.ResourceValues(new Dictionary<string, bool> { ["MobilHesabatMenfeet"] = true }, "REPORT");

        // Every key of the REPORT type is present, 24 in all; keys whose codes are missing from
        // the input read false, so only one value is true.
        Assert.Equal(24, values.Count);
        Assert.True(values["PROFIT"]);
        Assert.Equal(1, values.Count(item => item.Value));
        // An unknown resource type yields an empty map.
        Assert.Empty(PermissionCatalog.ResourceValues(new Dictionary<string, bool>(), "unknown"));
    }

    [Fact]
    public void A_child_turns_on_its_parent_and_its_master()
    {
        // The child code is given in lower case, so normalization matches codes case-insensitively
        // and writes them back in catalog spelling.
        var values = PermissionCatalog.NormalizeMobilePermissionValues(new Dictionary<string, bool>
        {
            ["mobilemeliyyatsatisendirim"] = true,
            ["custom"] = false
        });

        Assert.True(values["MobilEmeliyyatSatis"]);
        Assert.True(values[PermissionCatalog.MakeSalePermissionCode]);
        // Only the child's own chain is turned on: its parent and the master. A sibling such as
        // the purchase branch is not added at all, and the unrelated "custom" key passes through
        // unchanged.
        Assert.False(values.ContainsKey("MobilEmeliyyatAlis"));
        Assert.False(values["custom"]);
    }

    [Fact]
    public void A_master_with_no_child_on_turns_on_every_child()
    {
        var values = PermissionCatalog.NormalizeMobilePermissionValues(new Dictionary<string, bool>
        {
            [PermissionCatalog.ViewReportsPermissionCode] = true,
            ["MobilSatisSenediSil"] = false
        });

        // A master that is on while none of its children are on turns on every REPORT child. A
        // code outside that type that was sent as false stays false.
        Assert.All(PermissionCatalog.ResourceValues(values, PermissionCatalog.ReportResourceType), item => Assert.True(item.Value));
        Assert.False(values["MobilSatisSenediSil"]);
        // Empty input gives empty output; no defaults are added.
        Assert.Empty(PermissionCatalog.NormalizeMobilePermissionValues(new Dictionary<string, bool>()));

        var sale = PermissionCatalog.NormalizeMobilePermissionValues(new Dictionary<string, bool> { [PermissionCatalog.MakeSalePermissionCode] = true });
        // Turning on the sale master alone also turns on operation children across the branch and
        // the view-operations permission.
        Assert.True(sale["MobilEmeliyyatSenetRedakte"]);
        Assert.True(sale["MobilEmeliyyatAlisSiyahisi"]);
        Assert.True(sale[PermissionCatalog.ViewOperationsPermissionCode]);
    }
}
