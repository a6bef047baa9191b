/*
 * Runs triggers and report procedures of the built schema against rows each test inserts, then
 * reads the resulting movements, totals or report rows back. Tests of the base schema or of an
 * early migration version create a database of their own. The rest share one database that the
 * class fixture creates and migrates to the latest version once. Because that database is shared,
 * tests make their own products and customers and pick their own ids out of report output instead
 * of counting every row. Procedure, Ids and ColumnNames open a new connection per call, while
 * Product and Movement write to the shared database.
 */
using System.Data;
using System.Data.SqlClient;

namespace DbProcesses.Tests;

// Run-time procedures and triggers of the schema that 001 builds, on data the tests write: the base script's trigger
// chain on a new database, the report procedures on a database migrated by DatabaseMigrationRunner.
public class StandInProcedureTests : IClassFixture<StandInProcedureTests.MigratedDatabase>
{
    /// <summary>
    /// Built once for the class. UpdateWithResult with no target version migrates to the latest,
    /// and the blocking wait is there because a constructor can't be awaited.
    /// </summary>
    public sealed class MigratedDatabase
    {
        public readonly string Name;
        public MigratedDatabase()
        {
            Name = StandInDatabase.CreateAsync("procs").GetAwaiter().GetResult();
            DatabaseMigrationRunner.UpdateWithResult(StandInDatabase.ConnectionString(Name));
        }
    }

    private readonly string _migrated;
    public StandInProcedureTests(MigratedDatabase db) { _migrated = db.Name; }

    [Fact]
    public async Task A_sale_files_its_movements_and_cash_totals_through_the_base_triggers()
    {
        // This database is fresh from the base schema and not migrated, so the base triggers do
        // the work.
        var database = await StandInDatabase.CreateAsync("chain");
        // A sale of 100, paid 60 in cash and 40 through kreditodeme, which is sent as @kart.
        var id = Convert.ToInt32(StandInDatabase.Scalar(database,
            "INSERT INTO Qaimeler (idqaimetip, mebleg, yekunmebleg, nagdodeme, kreditodeme, bonusodeme, tarix1, tarix2, saat, idcari, idistifadeci, idkassa) " +
            "VALUES (5, @m, @m, @nagd, @kart, 0, @t, @t, @t, 1, 1, 1); SELECT SCOPE_IDENTITY()",
            ("@m", 100m), ("@nagd", 60m), ("@kart", 40m), ("@t", new DateTime(2024, 1, 5, 10, 0, 0))));

        // The one invoice gives three movements. The one of type 2 carries the full 100 as
        // mexaric.
        Assert.Equal(3, Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT COUNT(*) FROM hereketler WHERE idqaime = @id", ("@id", id))));
        Assert.Equal(100m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT mexaric FROM hereketler WHERE idqaime = @id AND idherekettip = 2", ("@id", id))));
        // A column name can't be a parameter, so string.Format puts it in: {0} becomes nagdmedaxil
        // or kartmedaxil, and the sums must match the 60/40 split.
        const string totals = "SELECT SUM({0}) FROM herekettoplam WHERE idhereket IN (SELECT id FROM hereketler WHERE idqaime = @id)";
        Assert.Equal(60m, Convert.ToDecimal(StandInDatabase.Scalar(database, string.Format(totals, "nagdmedaxil"), ("@id", id))));
        Assert.Equal(40m, Convert.ToDecimal(StandInDatabase.Scalar(database, string.Format(totals, "kartmedaxil"), ("@id", id))));
    }

    [Fact]
    public async Task The_base_triggers_keep_a_negative_initial_stock_and_a_purchase_lines_vat()
    {
        var database = await StandInDatabase.CreateAsync("basetrg");
        // An opening stock of −5 with VAT 18, on a database fresh from the base schema.
        var product = Convert.ToInt32(StandInDatabase.Scalar(database, "INSERT INTO mehsul (mehsul, barkod, ilkqaliq, edv) VALUES (@ad, @barkod, -5, 18); SELECT SCOPE_IDENTITY()", ("@ad", "Menfi"), ("@barkod", "NEG-1")));

        // The opening movement has to keep the sign: giren − cixan gives −5, not 5.
        Assert.Equal(-5m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT SUM(giren) - SUM(cixan) FROM malhereket WHERE idmal = @id", ("@id", product))));

        var line = Convert.ToInt32(StandInDatabase.Scalar(database, "INSERT INTO malhereket (idmal, idqaimetipi, tarix1, miqdar, edv) VALUES (@m, 1, @d, 1, 18); SELECT SCOPE_IDENTITY()", ("@m", product), ("@d", new DateTime(2024, 1, 5))));
        // Changing the purchase line's VAT to 0 must carry over onto the product.
        StandInDatabase.Scalar(database, "UPDATE malhereket SET edv = 0 WHERE id = @id", ("@id", line));
        Assert.Equal(0m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT edv FROM mehsul WHERE id = @id", ("@id", product))));
    }

    [Fact]
    public async Task An_update_of_several_purchase_lines_carries_each_ones_price_onto_its_product()
    {
        var database = await StandInDatabase.CreateAsync("pricetrg");
        // Both products go in with one statement. Ordering by barcode makes products[0] the A
        // product and products[1] the B product.
        var products = Ids(database, "INSERT INTO mehsul (mehsul, barkod) VALUES (N'Qiymet A', N'QYM-A'), (N'Qiymet B', N'QYM-B'); SELECT id FROM mehsul WHERE barkod LIKE N'QYM-%' ORDER BY barkod");
        StandInDatabase.Scalar(database, "INSERT INTO malhereket (idmal, idqaimetipi, tarix1, miqdar) VALUES (@a, 1, @d, 1), (@b, 1, @d, 1)", ("@a", products[0]), ("@b", products[1]), ("@d", new DateTime(2024, 7, 1)));
        const string repriced = "SELECT COUNT(*) FROM mehsul WHERE barkod LIKE N'QYM-%' AND sqiymet = @q";

        // One UPDATE touches both purchase lines, so each line's price has to reach its own
        // product. The count of 2 checks both.
        StandInDatabase.Scalar(database, "UPDATE malhereket SET satisqiymeti = 9 WHERE idqaimetipi = 1 AND idmal IN (@a, @b)", ("@a", products[0]), ("@b", products[1]));
        Assert.Equal(2, Convert.ToInt32(StandInDatabase.Scalar(database, repriced, ("@q", 9m))));

        // After migration 2 is applied, the same multi-row update is repeated with 11 to check
        // that the rule still holds at that version.
        DatabaseMigrationRunner.UpdateWithResult(StandInDatabase.ConnectionString(database), 2);
        StandInDatabase.Scalar(database, "UPDATE malhereket SET satisqiymeti = 11 WHERE idqaimetipi = 1 AND idmal IN (@a, @b)", ("@a", products[0]), ("@b", products[1]));
        Assert.Equal(2, Convert.ToInt32(StandInDatabase.Scalar(database, repriced, ("@q", 11m))));
    }

    [Fact]
    public async Task Migration_3_logs_the_prices_of_each_product_one_statement_adds_or_changes()
    {
        var database = await StandInDatabase.CreateAsync("history");
        DatabaseMigrationRunner.UpdateWithResult(StandInDatabase.ConnectionString(database), 3);
        var products = Ids(database, "INSERT INTO mehsul (mehsul, barkod, sqiymet) VALUES (N'Tarix A', N'TRX-A', 5), (N'Tarix B', N'TRX-B', 7); SELECT id FROM mehsul WHERE barkod LIKE N'TRX-%' ORDER BY barkod");

        // One statement changes both products.
        StandInDatabase.Scalar(database, "UPDATE mehsul SET sqiymet = sqiymet + 1 WHERE barkod LIKE N'TRX-%'");

        // The result reads, per product, count|sum of previous prices|sum of new prices. For A, 2
        // rows with a new-price sum of 11 = 5 + 6 means one row for the insert and one for the
        // update. The insert adds nothing to the previous-price sum and the update adds 5. B gives
        // 7 and 7 + 8 = 15.
        const string history = "SELECT CONCAT(COUNT(*), '|', SUM(evvelsqiymet), '|', SUM(satisqiymet)) FROM mehsulhistory WHERE idmehsul = @id";
        Assert.Equal("2|5.00|11.00", StandInDatabase.Scalar(database, history, ("@id", products[0])));
        Assert.Equal("2|7.00|15.00", StandInDatabase.Scalar(database, history, ("@id", products[1])));
    }

    [Fact]
    public async Task Products_can_be_added_and_repriced_after_migration_3_is_rolled_back()
    {
        var database = await StandInDatabase.CreateAsync("historydown");
        DatabaseMigrationRunner.UpdateWithResult(StandInDatabase.ConnectionString(database), 3);
        // After stepping down from 3 to 2, plain inserts and updates of mehsul must still succeed.
        DatabaseMigrationRunner.Downgrade(StandInDatabase.ConnectionString(database), 2);

        var product = Convert.ToInt32(StandInDatabase.Scalar(database, "INSERT INTO mehsul (mehsul, barkod, sqiymet) VALUES (@ad, @barkod, 5); SELECT SCOPE_IDENTITY()", ("@ad", "Geri"), ("@barkod", "GERI-1")));
        StandInDatabase.Scalar(database, "UPDATE mehsul SET sqiymet = 6 WHERE id = @id", ("@id", product));

        Assert.Equal(6m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT sqiymet FROM mehsul WHERE id = @id", ("@id", product))));
    }

    [Fact]
    public void A_cards_bonus_balance_is_the_bonus_its_sales_earned()
    {
        var card = Convert.ToInt32(StandInDatabase.Scalar(_migrated, "INSERT INTO Kartlar (kartno, faiz) VALUES (@no, 5); SELECT SCOPE_IDENTITY()", ("@no", "BON-1")));
        // A sale of 100 with bonusfaiz 5 on that card.
        StandInDatabase.Scalar(_migrated,
            "INSERT INTO Qaimeler (idqaimetip, mebleg, yekunmebleg, nagdodeme, kreditodeme, bonusodeme, bonusfaiz, idkart, tarix1, tarix2, saat, idcari, idistifadeci, idkassa) " +
            "VALUES (5, 100, 100, 100, 0, 0, 5, @kart, @t, @t, @t, 1, 1, 1)", ("@kart", card), ("@t", new DateTime(2024, 7, 1, 10, 0, 0)));

        // The balance is looked up by card id, and 100 × 5 % = 5.
        Assert.Equal(5m, Convert.ToDecimal(StandInDatabase.Scalar(_migrated, "SELECT qaliq FROM Kartbonusqaliq WHERE id = @id", ("@id", card))));
    }

    [Fact]
    public void YuruyenBakiye_gives_the_running_balance_of_a_customer()
    {
        var cari = Convert.ToInt32(StandInDatabase.Scalar(_migrated, "INSERT INTO cariler (cariad) VALUES (@ad); SELECT SCOPE_IDENTITY()", ("@ad", "Balans")));
        // A receipt of 100, then a payment of 30 the next day.
        StandInDatabase.Scalar(_migrated, "INSERT INTO hereketler (idcari, tarix1, medaxil, mexaric) VALUES (@c, @d1, 100, 0), (@c, @d2, 0, 30)",
            ("@c", cari), ("@d1", new DateTime(2024, 2, 1)), ("@d2", new DateTime(2024, 2, 2)));

        var rows = Procedure(_migrated, "YuruyenBakiye", ("@cariId", cari));

        // The running balance in date order: 100, then 100 − 30 = 70.
        Assert.Equal(new[] { 100m, 70m }, rows.Rows.Cast<DataRow>().Select(r => Convert.ToDecimal(r["bakiye"])));
        Assert.Equal("Balans", rows.Rows[0]["cariad"]);
    }

    [Fact]
    public void Pmenfeet_lifo_reports_the_profit_of_a_sale_line()
    {
        var product = Convert.ToInt32(StandInDatabase.Scalar(_migrated, "INSERT INTO mehsul (mehsul, barkod) VALUES (@ad, @barkod); SELECT SCOPE_IDENTITY()", ("@ad", "Menfeet"), ("@barkod", "MNF-1")));
        // A sale line of 2 units at 15 (30 in total) with menfetqiymet 10.
        StandInDatabase.Scalar(_migrated, "INSERT INTO malhereket (idmal, idqaimetipi, tarix1, miqdar, qiymet, setirtoplam, menfetqiymet) VALUES (@m, 5, @d, 2, 15, 30, 10)",
            ("@m", product), ("@d", new DateTime(2024, 3, 1)));

        var rows = Procedure(_migrated, "dbo.pmenfeet_lifo", ("@ilktarix", new DateTime(2024, 3, 1)), ("@sontarix", new DateTime(2024, 3, 1)));

        var line = rows.Rows.Cast<DataRow>().Single(r => Convert.ToInt32(r["idmal"]) == product);
        Assert.Equal(15m, Convert.ToDecimal(line["Net Qiymet"]));
        // Profit is checked as a relation, Cixan × (15 − the purchase price the report shows
        // before the sale), because both of those figures come from the procedure itself.
        Assert.Equal(Convert.ToDecimal(line["Cixan"]) * (15m - Convert.ToDecimal(line["Satis Oncesi Alis Qiymet"])), Convert.ToDecimal(line["Kar-Zarar"]));
    }

    [Fact]
    public void Products_and_customers_inserted_together_each_get_their_opening_movement()
    {
        // Each kind goes in with one multi-row insert. Ordering makes [0] the positive opening and
        // [1] the negative one.
        var products = Ids(_migrated, "INSERT INTO mehsul (mehsul, barkod, ilkqaliq) VALUES (N'Ilk A', N'ILK-A', 5), (N'Ilk B', N'ILK-B', -3); SELECT id FROM mehsul WHERE barkod LIKE N'ILK-%' ORDER BY barkod");
        var customers = Ids(_migrated, "INSERT INTO cariler (cariad, ilkqaliq) VALUES (N'Ilk X', 200), (N'Ilk Y', -50); SELECT id FROM cariler WHERE cariad LIKE N'Ilk %' ORDER BY cariad");

        // The sign picks the movement. A positive opening stock becomes giren on type 13 and a
        // negative one becomes cixan on type 14, both as the absolute value (5 and 3).
        Assert.Equal(5m, Convert.ToDecimal(StandInDatabase.Scalar(_migrated, "SELECT giren FROM malhereket WHERE idmal = @id AND idqaimetipi = 13", ("@id", products[0]))));
        Assert.Equal(3m, Convert.ToDecimal(StandInDatabase.Scalar(_migrated, "SELECT cixan FROM malhereket WHERE idmal = @id AND idqaimetipi = 14", ("@id", products[1]))));
        // Customers work the same way: 200 goes to mexaric on type 1013, and −50 becomes medaxil
        // 50 on type 1014. Each row of a multi-row insert must get its own movement.
        Assert.Equal(200m, Convert.ToDecimal(StandInDatabase.Scalar(_migrated, "SELECT mexaric FROM hereketler WHERE idcari = @id AND idherekettip = 1013", ("@id", customers[0]))));
        Assert.Equal(50m, Convert.ToDecimal(StandInDatabase.Scalar(_migrated, "SELECT medaxil FROM hereketler WHERE idcari = @id AND idherekettip = 1014", ("@id", customers[1]))));
    }

    [Fact]
    public void A_sale_edited_to_cash_only_leaves_no_credit_in_its_ledger()
    {
        // A sale of 100 split 60 cash and 40 credit, then edited to all cash.
        var id = Convert.ToInt32(StandInDatabase.Scalar(_migrated,
            "INSERT INTO Qaimeler (idqaimetip, mebleg, yekunmebleg, nagdodeme, kreditodeme, bonusodeme, tarix1, tarix2, saat, idcari, idistifadeci, idkassa) " +
            "VALUES (5, 100, 100, 60, 40, 0, @t, @t, @t, 1, 1, 1); SELECT SCOPE_IDENTITY()", ("@t", new DateTime(2024, 4, 10, 10, 0, 0))));
        StandInDatabase.Scalar(_migrated, "UPDATE Qaimeler SET nagdodeme = 100, kreditodeme = 0 WHERE id = @id", ("@id", id));

        // After the edit, the type 3 receipts add up to the full 100.
        Assert.Equal(100m, Convert.ToDecimal(StandInDatabase.Scalar(_migrated, "SELECT SUM(medaxil) FROM hereketler WHERE idqaime = @id AND idherekettip = 3", ("@id", id))));
        // Convert.ToDecimal turns a null scalar into 0, so this passes whether the credit row is
        // gone or kept with 0.
        Assert.Equal(0m, Convert.ToDecimal(StandInDatabase.Scalar(_migrated, "SELECT medaxil FROM hereketler WHERE idqaime = @id AND idodeme = 2", ("@id", id))));
    }

    [Fact]
    public async Task A_return_books_its_credit_part_back_so_its_movements_balance()
    {
        var database = await StandInDatabase.CreateAsync("creditreturn");
        // The same database is checked first at version 74 and then after updating to the latest
        // (null). Each pass inserts a new return of type 6: 100 split into 60 cash and 40 kredit.
        foreach (var version in new long?[] { 74, null })
        {
            DatabaseMigrationRunner.UpdateWithResult(StandInDatabase.ConnectionString(database), version);
            var id = Convert.ToInt32(StandInDatabase.Scalar(database,
                "INSERT INTO Qaimeler (idqaimetip, mebleg, yekunmebleg, nagdodeme, kreditodeme, bonusodeme, kredit, tarix1, tarix2, saat, idcari, idistifadeci, idkassa) " +
                "VALUES (6, 100, 100, 60, 0, 0, 40, @t, @t, @t, 1, 1, 1); SELECT SCOPE_IDENTITY()", ("@t", new DateTime(2024, 4, 11, 10, 0, 0))));

            // The 40 credit part must appear as mexaric on payment 5 and type 4, and the invoice's
            // medaxil − mexaric must come to 0.
            Assert.Equal(40m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT mexaric FROM hereketler WHERE idqaime = @id AND idodeme = 5 AND idherekettip = 4", ("@id", id))));
            Assert.Equal(0m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT SUM(medaxil) - SUM(mexaric) FROM hereketler WHERE idqaime = @id", ("@id", id))));
        }
    }

    [Fact]
    public void Sales_reports_rank_a_product_once_by_its_net_sales_up_to_the_end_day()
    {
        var twoCosts = Product("Iki maya");
        var bought = Product("Alinan");
        var sold = Product("Satilan");
        // This product sells 1 and then 2 units on one day, at cost 6 and then 7. Movement fixes
        // the price at 10 with no discount.
        Movement(twoCosts, 5, 1, 6, new DateTime(2024, 5, 1, 9, 0, 0));
        Movement(twoCosts, 5, 2, 7, new DateTime(2024, 5, 1, 11, 0, 0));
        // bought has a purchase of 100 and a sale of 1, and sold sells 5 at 15:00 on the next day.
        Movement(bought, 1, 100, 0, new DateTime(2024, 6, 1, 9, 0, 0));
        Movement(bought, 5, 1, 6, new DateTime(2024, 6, 1, 10, 0, 0));
        Movement(sold, 5, 5, 6, new DateTime(2024, 6, 2, 15, 0, 0));

        // The end time of 23:59:59 takes in the 11:00 sale.
        var best = Procedure(_migrated, "dbo.pSatisRapor_en_cok_satan", ("@ilktarix", new DateTime(2024, 5, 1)), ("@sontarix", new DateTime(2024, 5, 1, 23, 59, 59)));
        // The two costs must not split the product into two rows: one row is expected, with 3
        // units and 3 × 10 = 30 in net sales.
        var line = Assert.Single(best.Rows.Cast<DataRow>(), r => Convert.ToInt32(r["idmal"]) == twoCosts);
        Assert.Equal(3m, Convert.ToDecimal(line["miqdar"]));
        Assert.Equal(30m, Convert.ToDecimal(line["Toplam Net Satış Tutarı"]));

        // @sontarix is midnight of the second day, so sold's 15:00 sale counts only if the whole
        // end day is included.
        var ranked = Procedure(_migrated, "dbo.p_tedarukcu_Satilanmehsullar", ("@ilktarix", new DateTime(2024, 6, 1)), ("@sontarix", new DateTime(2024, 6, 2)), ("@idtedaukcu", 0));
        // Rank 1 is expected for sold's 5 units over bought's 1, and Single requires exactly one
        // row at rank 1.
        Assert.Equal(sold, Convert.ToInt32(ranked.Rows.Cast<DataRow>().Single(r => Convert.ToInt64(r["Sıra"]) == 1)["idmal"]));
    }

    [Fact]
    public void P_MehsulAuditLog_lists_the_changes_the_audit_trigger_recorded()
    {
        var product = Convert.ToInt32(StandInDatabase.Scalar(_migrated, "INSERT INTO mehsul (mehsul, barkod, sqiymet) VALUES (@ad, @barkod, 5); SELECT SCOPE_IDENTITY()", ("@ad", "Audit"), ("@barkod", "AUD-1")));
        StandInDatabase.Scalar(_migrated, "UPDATE mehsul SET sqiymet = 7 WHERE id = @id", ("@id", product));

        var rows = Procedure(_migrated, "dbo.p_MehsulAuditLog", ("@IdMehsul", product)).Rows.Cast<DataRow>().ToList();

        // The insert shows up as the stock-creation row. The single sqiymet change carries 5 and 7
        // as text, and parsing with the invariant culture reads the decimal point whatever the
        // machine's culture is.
        Assert.Contains(rows, r => (string)r["Emeliyyat"] == "Yeni stok yaradıldı");
        var change = Assert.Single(rows, r => (string)r["Sahe"] == "sqiymet");
        Assert.Equal(5m, decimal.Parse((string)change["EvvelkiDeyer"], System.Globalization.CultureInfo.InvariantCulture));
        Assert.Equal(7m, decimal.Parse((string)change["YeniDeyer"], System.Globalization.CultureInfo.InvariantCulture));
    }

    [Fact]
    public void Select_star_names_each_column_as_its_own_table_declares_it()
    {
        // the base script declares kassalar.[id], migration 177 MobilSifaris.Id (the Azerbaijani culture tells "id" from "Id")
        Assert.Contains("id", ColumnNames(_migrated, "SELECT kassalar.* FROM kassalar"));
        Assert.Contains("Id", ColumnNames(_migrated, "SELECT * FROM MobilSifaris"));
    }

    [Fact]
    public void Api_Toplammehsulqaliq_counts_a_product_sold_out_in_another_movement_as_out_of_stock()
    {
        const string count = "Cesid say";
        // The count is read before and after so that rows other tests added to the shared database
        // cancel out.
        var before = Convert.ToInt32(Procedure(_migrated, "dbo.api_Toplammehsulqaliq").Rows[0][count]);
        var soldOut = Product("Bitmis");
        var left = Product("Qalan");
        // soldOut buys 5 and sells 5 in separate rows, so nothing is left; left buys 5 and sells
        // 2, so 3 remain.
        Movement(soldOut, 1, 5, 6, new DateTime(2024, 7, 1, 9, 0, 0));
        Movement(soldOut, 5, 5, 6, new DateTime(2024, 7, 2, 9, 0, 0));
        Movement(left, 1, 5, 6, new DateTime(2024, 7, 1, 9, 0, 0));
        Movement(left, 5, 2, 6, new DateTime(2024, 7, 2, 9, 0, 0));

        // Exactly one of the two new products moves the count. That requires stock to be summed
        // across a product's movements rather than taken row by row.
        Assert.Equal(before + 1, Convert.ToInt32(Procedure(_migrated, "dbo.api_Toplammehsulqaliq").Rows[0][count]));
    }

    [Fact]
    public void Api_tarixce_lists_the_movements_of_its_end_day()
    {
        var id = Convert.ToInt32(StandInDatabase.Scalar(_migrated,
            "INSERT INTO hereketler (idherekettip, saat, tarix1, medaxil, gorunenmebleg) VALUES (1, @saat, @saat, 25, 25); SELECT SCOPE_IDENTITY()",
            ("@saat", new DateTime(2024, 4, 10, 15, 30, 0))));

        // Start and end are the same date at midnight, and the 15:30 row is still expected, so the
        // end date counts as the whole day.
        var rows = Procedure(_migrated, "dbo.api_tarixce", ("@StartDate", new DateTime(2024, 4, 10)), ("@EndDate", new DateTime(2024, 4, 10)));

        Assert.Single(rows.Rows.Cast<DataRow>(), r => Convert.ToInt32(r["İd"]) == id);
    }

    [Fact]
    public void Usp_MehsulQaliq_Listele_gives_the_latest_purchase_and_sale_prices()
    {
        var product = Product("SonQiymet");
        // Purchases carry only girenqiymet and sales only endrimsonracixanqiymet; the other column
        // gets NULL.
        const string line = "INSERT INTO malhereket (idmal, idqaimetipi, tarix1, miqdar, girenqiymet, endrimsonracixanqiymet) VALUES (@m, @tip, @d, 1, @alis, @satis)";
        // Worked example: purchases at 10 then 6 and sales at 9 then 7, on four days in a row. The
        // expected 6 and 7 are the latest of each, not the first or the largest.
        StandInDatabase.Scalar(_migrated, line, ("@m", product), ("@tip", 1), ("@d", new DateTime(2024, 5, 1)), ("@alis", 10m), ("@satis", DBNull.Value));
        StandInDatabase.Scalar(_migrated, line, ("@m", product), ("@tip", 5), ("@d", new DateTime(2024, 5, 2)), ("@alis", DBNull.Value), ("@satis", 9m));
        StandInDatabase.Scalar(_migrated, line, ("@m", product), ("@tip", 1), ("@d", new DateTime(2024, 5, 3)), ("@alis", 6m), ("@satis", DBNull.Value));
        StandInDatabase.Scalar(_migrated, line, ("@m", product), ("@tip", 5), ("@d", new DateTime(2024, 5, 4)), ("@alis", DBNull.Value), ("@satis", 7m));

        var rows = Procedure(_migrated, "dbo.usp_MehsulQaliq_Listele", ("@BasTarix", new DateTime(2024, 5, 1)), ("@SonTarix", new DateTime(2024, 5, 31)));

        var row = rows.Rows.Cast<DataRow>().Single(r => Convert.ToInt32(r["id"]) == product);
        Assert.Equal(6m, Convert.ToDecimal(row["SonAlisQiymeti"]));
        Assert.Equal(7m, Convert.ToDecimal(row["SonSatisQiymeti"]));
    }

    [Fact]
    public async Task The_seeded_task_for_vat_rate_zero_sets_rate_code_zero_and_vat_eighteen()
    {
        var database = await StandInDatabase.CreateAsync("tasks");
        // This database is migrated to the latest on its own so that the seeded task list is
        // present.
        DatabaseMigrationRunner.UpdateWithResult(StandInDatabase.ConnectionString(database));
        var product = Convert.ToInt32(StandInDatabase.Scalar(database, "INSERT INTO mehsul (mehsul, barkod, edv, edvderece) VALUES (@ad, @barkod, 0, 1); SELECT SCOPE_IDENTITY()", ("@ad", "Edv"), ("@barkod", "EDV-1")));

        // The task's SQL text is stored in dbo.SqlTapsiriqlari under its code and is run here as
        // it stands.
        var task = (string)StandInDatabase.Scalar(database, "SELECT SqlMetni FROM dbo.SqlTapsiriqlari WHERE Kod = @kod", ("@kod", "standard-vat-rate-zero-to-eighteen"));
        StandInDatabase.Scalar(database, task);

        Assert.Equal(0m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT edvderece FROM mehsul WHERE id = @id", ("@id", product))));
        Assert.Equal(18m, Convert.ToDecimal(StandInDatabase.Scalar(database, "SELECT edv FROM mehsul WHERE id = @id", ("@id", product))));
    }

    [Fact]
    public void P_Sifaris_Teklifleri_without_a_start_counts_the_whole_first_day()
    {
        var product = Product("Sifaris");
        var end = new DateTime(2024, 6, 30, 14, 0, 0);
        // The analysis length comes from the settings; NULL or 0 falls back to 60.
        var days = Convert.ToInt32(StandInDatabase.Scalar(_migrated, "SELECT ISNULL(NULLIF(MAX(analiz_gun_sayi), 0), 60) FROM dbo.sifaris_ayar WHERE id = 1"));
        // Worked example with 60 days: the sale sits at 10:00 on the day 60 days before the end
        // date. A window running from the end's 14:00 minus 60 days would miss it, so the expected
        // 2 units show that the first day counts from midnight.
        StandInDatabase.Scalar(_migrated, "INSERT INTO malhereket (idmal, idqaimetipi, tarix1, miqdar, idqaime) VALUES (@m, 5, @d, 2, NULL)",
            ("@m", product), ("@d", end.Date.AddDays(-days).AddHours(10)));

        var rows = Procedure(_migrated, "dbo.p_Sifaris_Teklifleri", ("@SonTarix", end), ("@TedarukcusuzDaxil", true), ("@YalnizCoxSatilan", false));

        var row = rows.Rows.Cast<DataRow>().Single(r => Convert.ToInt32(r["idmehsul"]) == product);
        Assert.Equal(2m, Convert.ToDecimal(row["SatilanMiqdar"]));
    }

    /// <summary>
    /// SqlDataAdapter.Fill opens and closes the connection itself, and only the first result set
    /// goes into the table. Parameters go through AddWithValue.
    /// </summary>
    private static DataTable Procedure(string database, string name, params (string name, object value)[] parameters)
    {
        using var connection = new SqlConnection(StandInDatabase.ConnectionString(database));
        using var command = new SqlCommand(name, connection) { CommandType = CommandType.StoredProcedure };
        foreach (var (p, v) in parameters) command.Parameters.AddWithValue(p, v);
        var table = new DataTable();
        new SqlDataAdapter(command).Fill(table);
        return table;
    }

    /// <summary>
    /// The name is also used as the barcode.
    /// </summary>
    private int Product(string name) =>
        Convert.ToInt32(StandInDatabase.Scalar(_migrated, "INSERT INTO mehsul (mehsul, barkod) VALUES (@ad, @ad); SELECT SCOPE_IDENTITY()", ("@ad", name)));

    /// <summary>
    /// Every movement has price 10, no discount and the given cost. Type 1 puts the quantity in
    /// giren and type 5 in cixan; any other type leaves both at 0. saat and tarix1 both take the
    /// given time.
    /// </summary>
    private void Movement(int product, int type, decimal quantity, decimal cost, DateTime at) =>
        StandInDatabase.Scalar(_migrated, "INSERT INTO malhereket (idmal, idqaimetipi, tarix1, saat, miqdar, qiymet, endirimmebleg, menfetqiymet, giren, cixan) " +
            "VALUES (@m, @tip, @t, @t, @q, 10, 0, @maya, CASE WHEN @tip = 1 THEN @q ELSE 0 END, CASE WHEN @tip = 5 THEN @q ELSE 0 END)",
            ("@m", product), ("@tip", type), ("@t", at), ("@q", quantity), ("@maya", cost));

    /// <summary>
    /// Reads the first column of each row as an int, in the order the SELECT returns. An INSERT
    /// earlier in the batch returns no rows, so the reader starts at the SELECT.
    /// </summary>
    private static List<int> Ids(string database, string sql)
    {
        using var connection = new SqlConnection(StandInDatabase.ConnectionString(database));
        using var command = new SqlCommand(sql, connection);
        connection.Open();
        using var reader = command.ExecuteReader();
        var ids = new List<int>();
        while (reader.Read()) ids.Add(reader.GetInt32(0));
        return ids;
    }

    /// <summary>
    /// Returns the column names exactly as the server reports them, so their case can be compared.
    /// </summary>
    private static string[] ColumnNames(string database, string sql)
    {
        using var connection = new SqlConnection(StandInDatabase.ConnectionString(database));
        using var command = new SqlCommand(sql, connection);
        connection.Open();
        using var reader = command.ExecuteReader();
        return Enumerable.Range(0, reader.FieldCount).Select(reader.GetName).ToArray();
    }
}
