/*
 * Rows of TedarukcuHesabatController: a supplier option of the picker, one supplier row of the
 * purchase/sale report (the ReportSql columns plus the texts and checks the controller adds), and
 * the totals the controller sums over those rows.
 */
using gallaro.Services;

namespace gallaro.Controllers;

/// <summary>
/// Carries supplier data from the report queries to the responses: a picker entry of id and name,
/// one row per supplier, and one object of totals over those rows. Every string starts empty and
/// every list starts as an empty collection, so a row or summary that never has them set still
/// holds empty values rather than null.
/// </summary>
public sealed class TedarukcuOption
{
    public int Id { get; init; }
    public string Name { get; init; } = string.Empty;
}

/// <summary>
/// The numeric columns are init-only, so they are fixed once the row is created; the texts and
/// check results from HesabIzah down have setters and can be assigned afterwards.
/// </summary>
public sealed class TedarukcuAlimSatisRow
{
    public long Sira { get; init; }
    public int IdTedarukcu { get; init; }
    public string Tedarukcu { get; init; } = string.Empty;
    public decimal AlinanMal { get; init; }
    public decimal SatilanMalMayaDeyeri { get; init; }
    public decimal SatisQaytarmaMayaDeyeri { get; init; }
    public decimal XalisSatilanMalMayaDeyeri { get; init; }
    public decimal QalanMalDeyeri { get; init; }
    public int MenfiStokMehsulSayi { get; init; }
    public decimal MenfiStokMayaDeyeri { get; init; }
    public int TedarukcuFerqliMehsulSayi { get; init; }
    public decimal TedarukcuFerqliAlisMeblegi { get; init; }
    public decimal SonOdenis { get; init; }
    public decimal OdenilenMebleg { get; init; }
    public DateTime? SonOdenisTarixi { get; init; }
    public decimal OdenilecekMebleg { get; init; }
    public string HesabIzah { get; set; } = string.Empty;
    public List<string> YoxlamaQeydleri { get; set; } = new();
    public string ReportStatus { get; set; } = string.Empty;
    public bool HesabaTesirYoxlanildi { get; set; }
    /// <summary>
    /// Starts as a shared empty array; as a read-only list it is replaced whole rather than added
    /// to.
    /// </summary>
    public IReadOnlyList<SystemCheckResult> HesabaTesirEdenProblemler { get; set; } = Array.Empty<SystemCheckResult>();
}

/// <summary>
/// Holds one Total for each summed row amount plus a supplier count; SonOdenis and SonOdenisTarixi
/// have no total here.
/// </summary>
public sealed class TedarukcuAlimSatisSummary
{
    public int SupplierCount { get; init; }
    public decimal AlinanMalTotal { get; init; }
    public decimal SatilanMalMayaDeyeriTotal { get; init; }
    public decimal SatisQaytarmaMayaDeyeriTotal { get; init; }
    public decimal XalisSatilanMalMayaDeyeriTotal { get; init; }
    public decimal QalanMalDeyeriTotal { get; init; }
    public int MenfiStokMehsulSayiTotal { get; init; }
    public decimal MenfiStokMayaDeyeriTotal { get; init; }
    public int TedarukcuFerqliMehsulSayiTotal { get; init; }
    public decimal TedarukcuFerqliAlisMeblegiTotal { get; init; }
    public decimal OdenilenMeblegTotal { get; init; }
    public decimal OdenilecekMeblegTotal { get; init; }
    public string StatusText { get; set; } = string.Empty;
    public List<string> YoxlamaQeydleri { get; set; } = new();
}
