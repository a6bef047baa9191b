/*
 * Handles mobile admin deletes of invoices, payments, customers and products in a branch database
 * chosen by the route. Each action first checks the route values, then asks
 * MobileActionAuthorizationService, passing the X-Admin-Action-Token header and a permission code,
 * and answers 403 when it refuses. Invoice, customer and product deletes run in one transaction
 * that locks the target row, checks linked records, deletes and commits. Every early exit rolls
 * back through the helper methods, and any exception rolls back and is rethrown. Payment delete
 * runs without a transaction and repeats its type filter in the DELETE instead.
 */
using System.Data;
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

[ApiController]
[Route("{database}/AdminSilme")]
public sealed class AdminSilmeController : ControllerBase
{
    /// <summary>
    /// Only invoices whose idqaimetip is in this list may be deleted here; the same list also
    /// filters the final DELETE.
    /// </summary>
    private static readonly int[] InvoiceTypes = [1, 2, 5, 6];
    /// <summary>
    /// Payment rows are hereketler rows with one of these idherekettip values, and both lookup and
    /// delete filter on them.
    /// </summary>
    private static readonly int[] PaymentTypes = [1009, 1010, 1011, 1012];

    /// <summary>
    /// Dapper maps the three aliased COUNT_BIG columns onto these properties by name; Total is
    /// nonzero when any linked row exists.
    /// </summary>
    private sealed class ActivityCounts
    {
        public long Invoices { get; set; }
        public long Movements { get; set; }
        public long StockMovements { get; set; }

        public long Total => Invoices + Movements + StockMovements;
    }

    private readonly IDbConnectionFactory _connectionFactory;
    private readonly MobileActionAuthorizationService _authorization;

    public AdminSilmeController(
        IDbConnectionFactory connectionFactory,
        MobileActionAuthorizationService authorization)
    {
        _connectionFactory = connectionFactory;
        _authorization = authorization;
    }

    [HttpDelete("qaimeler/{id:int}")]
    public async Task<IActionResult> DeleteInvoice(
        [FromRoute] string database,
        [FromRoute] int id)
    {
        var targetError = ValidateTarget(database, id);
        if (targetError is not null) return targetError;

        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();

        try
        {
            // UPDLOCK with HOLDLOCK keeps the invoice row locked until commit or rollback, so no
            // other transaction can change or delete it while the checks and deletes below run.
            var type = await connection.ExecuteScalarAsync<int?>(@"
SELECT idqaimetip
FROM dbo.Qaimeler WITH (UPDLOCK, HOLDLOCK)
WHERE id = @Id;",
                new { Id = id },
                transaction);

            if (type is null)
                return RollbackNotFound(transaction, "Qaimə tapılmadı.");

            if (!InvoiceTypes.Contains(type.Value))
                return RollbackBadRequest(transaction, "Bu sənəd mobil tətbiqdən silinə bilməz.");

            // Types 1 and 2 need one permission code, and 5 and 6 need the other. Authorization
            // runs after the lock is taken, so the row stays locked during that call.
            var permission = type is 1 or 2
                ? "MobilAlisSenediSil"
                : "MobilSatisSenediSil";
            var authorization = await AuthorizeAsync(database, permission);
            if (!authorization.Allowed)
            {
                transaction.Rollback();
                return Forbidden(authorization.Message);
            }
            // Linked hereketler and malhereket rows go first, inside the same transaction, so a
            // failure at any step leaves the invoice and all its rows in place.
            var movementCount = await connection.ExecuteAsync(
                "DELETE FROM dbo.hereketler WHERE idqaime = @Id;",
                new { Id = id },
                transaction);
            var stockMovementCount = await connection.ExecuteAsync(
                "DELETE FROM dbo.malhereket WHERE idqaime = @Id;",
                new { Id = id },
                transaction);
            // The type filter is repeated here. Anything other than exactly one removed row rolls
            // back the whole set, including the linked rows deleted above.
            var deleted = await connection.ExecuteAsync(
                "DELETE FROM dbo.Qaimeler WHERE id = @Id AND idqaimetip IN @Types;",
                new { Id = id, Types = InvoiceTypes },
                transaction);

            if (deleted != 1)
                return RollbackBadRequest(transaction, "Qaimə silinmədi. Məlumatı yeniləyib təkrar yoxlayın.");

            transaction.Commit();
            // The counts report how many linked rows were removed; zero is normal for an invoice
            // with no movements.
            return Ok(new
            {
                deleted = true,
                id,
                invoiceType = type,
                movementCount,
                stockMovementCount,
                message = "Qaimə və əlaqəli hərəkətlər silindi."
            });
        }
        catch
        {
            // Rolls back on any exception, then rethrows so the framework's error handling still
            // sees it.
            transaction.Rollback();
            throw;
        }
    }

    [HttpDelete("odenisler/{id:int}")]
    public async Task<IActionResult> DeletePayment(
        [FromRoute] string database,
        [FromRoute] int id)
    {
        var targetError = ValidateTarget(database, id);
        if (targetError is not null) return targetError;

        using var connection = _connectionFactory.CreateConnection(database);
        // No transaction is used: the type is read, authorization runs, then a separate DELETE
        // runs. Because that DELETE repeats the type filter, a row whose type changed in between
        // is not removed, and zero rows gives 404.
        var type = await connection.ExecuteScalarAsync<int?>(@"
SELECT idherekettip
FROM dbo.hereketler
WHERE id = @Id
  AND idherekettip IN @Types;
",
            new { Id = id, Types = PaymentTypes });

        if (type is null)
            return NotFound("Ödəniş tapılmadı.");

        // Types 1011 and 1012 need one permission code, and 1009 and 1010 need the other.
        var permission = type is 1011 or 1012
            ? "MobilKassaEmeliyyatiSil"
            : "MobilOdenisSil";
        var authorization = await AuthorizeAsync(database, permission);
        if (!authorization.Allowed) return Forbidden(authorization.Message);

        var deleted = await connection.ExecuteAsync(@"
DELETE FROM dbo.hereketler
WHERE id = @Id AND idherekettip IN @Types;", new { Id = id, Types = PaymentTypes });

        return deleted != 0
            ? Ok(new { deleted = true, id, message = "Ödəniş silindi." })
            : NotFound("Ödəniş tapılmadı.");
    }

    [HttpDelete("cariler/{id:int}")]
    public async Task<IActionResult> DeleteCustomer(
        [FromRoute] string database,
        [FromRoute] int id)
    {
        var targetError = ValidateTarget(database, id);
        if (targetError is not null) return targetError;

        // Ids 1 and below are refused before authorization or any database work; the DELETE below
        // repeats id > 1 as a second guard.
        if (id <= 1)
            return BadRequest("Pərakəndə cari hesab silinə bilməz.");

        // Unlike invoice delete, authorization here runs before a connection is opened, so a
        // refused request never touches the database.
        var authorization = await AuthorizeAsync(database, "MobilCariSil");
        if (!authorization.Allowed) return Forbidden(authorization.Message);

        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();

        try
        {
            var exists = await connection.ExecuteScalarAsync<int>(
                "SELECT COUNT(1) FROM dbo.cariler WITH (UPDLOCK, HOLDLOCK) WHERE id = @Id;",
                new { Id = id },
                transaction);
            if (exists == 0)
                return RollbackNotFound(transaction, "Cari hesab tapılmadı.");

            // Any invoice, movement or stock movement that names this customer blocks the delete;
            // for example, counts of 0, 3 and 0 give a Total of 3 and a 400.
            var activity = await connection.QuerySingleAsync<ActivityCounts>(@"
SELECT
    (SELECT COUNT_BIG(1) FROM dbo.Qaimeler WHERE idcari = @Id) AS Invoices,
    (SELECT COUNT_BIG(1) FROM dbo.hereketler WHERE idcari = @Id) AS Movements,
    (SELECT COUNT_BIG(1) FROM dbo.malhereket WHERE idcari = @Id) AS StockMovements;",
                new { Id = id },
                transaction);
            if (activity.Total > 0)
                return RollbackBadRequest(transaction, "Cari hesabın hərəkəti var, silinə bilməz.");

            // The row has been locked since the existence check, so it is still present here, and
            // the affected count is not read.
            await connection.ExecuteAsync(
                "DELETE FROM dbo.cariler WHERE id = @Id AND id > 1;",
                new { Id = id },
                transaction);
            transaction.Commit();
            return Ok(new { deleted = true, id, message = "Cari hesab silindi." });
        }
        catch
        {
            transaction.Rollback();
            throw;
        }
    }

    [HttpDelete("mehsullar/{id:int}")]
    public async Task<IActionResult> DeleteProduct(
        [FromRoute] string database,
        [FromRoute] int id)
    {
        var targetError = ValidateTarget(database, id);
        if (targetError is not null) return targetError;

        var authorization = await AuthorizeAsync(database, "MobilMehsulSil");
        if (!authorization.Allowed) return Forbidden(authorization.Message);

        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();

        try
        {
            var exists = await connection.ExecuteScalarAsync<int>(
                "SELECT COUNT(1) FROM dbo.mehsul WITH (UPDLOCK, HOLDLOCK) WHERE id = @Id;",
                new { Id = id }, transaction);
            if (exists == 0)
                return RollbackNotFound(transaction, "Məhsul tapılmadı.");

            // Only malhereket rows that name this product block deletion; no other table is
            // checked.
            var stockMovementCount = await connection.ExecuteScalarAsync<long>(@"
SELECT COUNT_BIG(1)
FROM dbo.malhereket
WHERE idmal = @Id;",
                new { Id = id },
                transaction);
            if (stockMovementCount > 0)
                return RollbackBadRequest(transaction, "Məhsulun stok və ya satış fəaliyyəti var, silinə bilməz.");

            await connection.ExecuteAsync(
                "DELETE FROM dbo.mehsul WHERE id = @Id;",
                new { Id = id }, transaction);
            transaction.Commit();
            return Ok(new { deleted = true, id, message = "Məhsul silindi." });
        }
        catch
        {
            transaction.Rollback(); throw;
        }
    }

    /// <summary>
    /// Returns a 400 result for a blank database name or a non-positive id, and null when the
    /// action may continue.
    /// </summary>
    private IActionResult? ValidateTarget(string database, int id)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        return id <= 0 ? BadRequest("Silinəcək məlumat tapılmadı.") : null;
    }

    private Task<MobileActionAuthorizationResult> AuthorizeAsync(
        string database,
        string permissionCode)
    {
        // Only the first header value is used; a missing header passes null on to the
        // authorization service.
        var session = Request.Headers["X-Admin-Action-Token"].FirstOrDefault();
        return _authorization.AuthorizeAsync(database, session, permissionCode);
    }

    /// <summary>
    /// Returns 403 with a JSON body that holds only message.
    /// </summary>
    private ObjectResult Forbidden(string message) => StatusCode(
        StatusCodes.Status403Forbidden,
        new { message });

    /// <summary>
    /// Rolls back before returning, so an early exit from a transaction block never leaves the
    /// transaction open until disposal.
    /// </summary>
    private NotFoundObjectResult RollbackNotFound(
        IDbTransaction transaction,
        string message)
    {
        transaction.Rollback();
        return NotFound(message);
    }

    /// <summary>
    /// Works like RollbackNotFound but answers 400.
    /// </summary>
    private BadRequestObjectResult RollbackBadRequest(
        IDbTransaction transaction,
        string message)
    {
        transaction.Rollback();
        return BadRequest(message);
    }
}
