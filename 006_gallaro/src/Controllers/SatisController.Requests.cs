/*
 * Request bodies bound from JSON for creating a sale with its line items, changing sales settings
 * and recording refused items. Apart from default values, the only logic is the line item's
 * discount percent, which is kept between 0 and 100.
 */
using System.ComponentModel.DataAnnotations;
using System.Security.Cryptography;
using Dapper;
using Microsoft.AspNetCore.DataProtection;
using Microsoft.AspNetCore.Mvc;
using Microsoft.Data.SqlClient;
using gallaro.Services;

namespace gallaro.Controllers;

public class CreateSatisRequest
{
 [Required]
 public int IdCari { get; set; } = 1;
 public int? IdKassa { get; set; }
 public int? IdAmbar { get; set; }
 public int? IdIstifadeci { get; set; }
 public DateTime? Tarix { get; set; }
 public decimal? NagdOdeme { get; set; }
 public decimal? KartOdeme { get; set; }
 public decimal? BonusOdeme { get; set; }
 public string? Qeydler { get; set; }
 public int? IdQaimetip { get; set; } = 5;
 public string? ClientRequestId { get; set; }
    public bool CampaignsChecked { get; set; }
 public List<CreateSatisItemRequest> Items { get; set; } = new();
}

public class CreateSatisItemRequest
{
    public int IdMalHereket { get; set; }
    public int IdMal { get; set; }
    public int? IdSatici { get; set; }
    public decimal Miqdar { get; set; }
    public decimal Qiymet { get; set; }
    public decimal? SatisQiymeti { get; set; }
    public decimal EndirimFaiz { get; set; }
    public decimal? EndirimMebleg { get; set; }

    /// <summary>
    /// A positive EndirimMebleg with a positive Qiymet takes priority and becomes a percent of
    /// Qiymet: 5 off a price of 20 gives 25. An amount of 30 on 20 gives 150, clamped to 100.
    /// Otherwise EndirimFaiz is used as given, clamped to 0..100.
    /// </summary>
    public decimal ResolvedDiscountPercent()
    {
        var amount = EndirimMebleg.GetValueOrDefault();
        if (amount > 0 && Qiymet > 0)
            return Math.Min(100m, Math.Max(0m, amount / Qiymet * 100m));
        return Math.Min(100m, Math.Max(0m, EndirimFaiz));
    }
}

public sealed class UpdateSalesSettingsRequest
{
    public bool BlockOutOfStockSales { get; init; }
}

public sealed class RecordRefusalRequest
{
    public List<RecordRefusalItemRequest> Items { get; init; } = new();
    public int IdIstifadeci { get; init; }
    public int IdKassa { get; init; }
    public string? ClientRequestId { get; init; }
}

public sealed class RecordRefusalItemRequest
{
    public int IdMal { get; init; }
    public decimal Miqdar { get; init; }
    public decimal Qiymet { get; init; }
}
