/*
 * Bodies and rows of CariController: the customer card sent to create or edit a customer (with
 * an optional opening debt or credit on create), the payment sent to create or edit a payment,
 * which ToCommand turns into the CustomerPaymentService command, and one row of the products a
 * customer bought or returned, with the totals every row repeats.
 */
using gallaro.Services;

namespace gallaro.Controllers;

public class CreateCariRequest
{
    public string Cariad { get; set; } = string.Empty;
    public string? Adsoyad { get; set; }
    public string? Firma { get; set; }
    public string? Kodu { get; set; }
    public string? Tel1 { get; set; }
    public string? Tel2 { get; set; }
    public string? Email1 { get; set; }
    public string? Email2 { get; set; }
    public string? Unvan { get; set; }
    public string? Qeydler { get; set; }
    public int? IdIstifadeci { get; set; }
    public decimal? IlkinBorc { get; set; }
    public decimal? IlkinAlacaq { get; set; }
}

public class CreateCariOdenisRequest
{
    /// <summary>
    /// "medaxil" (payment received) or "mexaric" (payment made).
    /// </summary>
    public string? Tip { get; set; }
    public int IdCari { get; set; }
    public int IdKassa { get; set; }
    public int IdOdeme { get; set; }
    public int? IdIstifadeci { get; set; }
    public decimal Mebleg { get; set; }
    public DateTime? Tarix { get; set; }
    public string? Qeydler { get; set; }
    public string? ClientRequestId { get; set; }

    public CustomerPaymentCommand ToCommand() => new()
    {
        Type = Tip,
        CustomerId = IdCari,
        CashRegisterId = IdKassa,
        PaymentTypeId = IdOdeme,
        UserId = IdIstifadeci,
        Amount = Mebleg,
        Date = Tarix,
        Note = Qeydler,
        ClientRequestId = ClientRequestId
    };
}

public sealed class CariProductMovementRow
{
    public int Id { get; init; }
    public int InvoiceId { get; init; }
    public int InvoiceType { get; init; }
    public DateTime? OperationDate { get; init; }
    public string InvoiceNo { get; init; } = string.Empty;
    public int ProductId { get; init; }
    public string ProductName { get; init; } = string.Empty;
    public string Barcode { get; init; } = string.Empty;
    public decimal Quantity { get; init; }
    public decimal Price { get; init; }
    public decimal Amount { get; init; }
    public bool IsReturn { get; init; }
    public long TotalCount { get; init; }
    public decimal TotalQuantity { get; init; }
    public decimal TotalAmount { get; init; }
    public decimal PrimaryQuantity { get; init; }
    public decimal PrimaryAmount { get; init; }
    public decimal ReturnQuantity { get; init; }
    public decimal ReturnAmount { get; init; }
}
