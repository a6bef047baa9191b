/*
 * Exercises campaign pricing, sale recording and mobile stock counts by calling the migrated
 * schema's stored procedures on data each test inserts. The class fixture creates and migrates one
 * database once, and the tests share it, so each test makes its own products and campaigns with
 * unique barcodes instead of relying on fixed rows. Procedure is the route to every stored
 * procedure. Calculate and Save build the table-valued parameters, and Publish and the stop call
 * read the campaign's row version just before passing it. The round-trip test downgrades, so it
 * uses a database of its own.
 */
using System.Data;
using System.Data.SqlClient;

namespace DbProcesses.Tests;

// The SQL scripts of migrations 177, 178, 185 and 186 on the SQL Server stand-in: a new database migrates to 194 and
// back, the campaign procedures price a basket and record a sale on data the tests write, and a mobile count is
// completed through 181's pMobilSayimTamamla on 178's tables.
public class MigrationScriptTests : IClassFixture<MigrationScriptTests.MigratedDatabase>
{
    /// <summary>
    /// xUnit builds this once for the whole class. The constructor blocks on the async creation
    /// because a constructor can't be awaited. Version keeps the final version the update reported
    /// so a test can check it.
    /// </summary>
    public sealed class MigratedDatabase
    {
        public readonly string Name;
        public readonly long Version;
        public MigratedDatabase()
        {
            Name = StandInDatabase.CreateAsync("scripts").GetAwaiter().GetResult();
            Version = DatabaseMigrationRunner.UpdateWithResult(StandInDatabase.ConnectionString(Name)).FinalVersion;
        }
    }

    private readonly string _db;
    private readonly long _version;
    public MigrationScriptTests(MigratedDatabase db) { _db = db.Name; _version = db.Version; }

    [Fact]
    public async Task A_new_database_migrates_to_194_and_back_past_186_185_and_177()
    {
        // The shared database must itself have reached 194, or the procedures the other tests call
        // would not be there.
        Assert.Equal(194L, _version);
        var database = await StandInDatabase.CreateAsync("roundtrip");
        var connectionString = StandInDatabase.ConnectionString(database);
        Assert.Equal(194L, DatabaseMigrationRunner.UpdateWithResult(connectionString).FinalVersion);
        const string limitInView = "SELECT COL_LENGTH(N'dbo.v_SatisKampaniyaCariVeziyyet', N'MehsulUzreMiqdarLimiti')";
        Assert.NotEqual(DBNull.Value, StandInDatabase.Scalar(database, limitInView));

        // Downgrading to 185 undoes 186: the limit column leaves both the table and the view,
        // while the view itself must survive.
        DatabaseMigrationRunner.Downgrade(connectionString, 185);
        Assert.Equal(DBNull.Value, StandInDatabase.Scalar(database, "SELECT COL_LENGTH(N'dbo.SatisKampaniyasi', N'MehsulUzreMiqdarLimiti')"));
        Assert.Equal(DBNull.Value, StandInDatabase.Scalar(database, limitInView));
        Assert.Equal(1, Convert.ToInt32(StandInDatabase.Scalar(database, "SELECT CASE WHEN OBJECT_ID(N'dbo.v_SatisKampaniyaCariVeziyyet', N'V') IS NOT NULL THEN 1 ELSE 0 END")));

        DatabaseMigrationRunner.Downgrade(connectionString, 176);
        Assert.Equal(176L, Convert.ToInt64(StandInDatabase.Scalar(database, "SELECT MAX(Version) FROM dbo.VersionInfo")));
        // The CASE gives 0 only when the campaign table, its basket table type and both mobile
        // tables are all gone, so one query checks all four removals.
        Assert.Equal(0, Convert.ToInt32(StandInDatabase.Scalar(database,
            "SELECT CASE WHEN OBJECT_ID(N'dbo.SatisKampaniyasi') IS NULL AND TYPE_ID(N'dbo.SatisKampaniyaSebetSetriType') IS NULL " +
            "AND OBJECT_ID(N'dbo.MobilSayim') IS NULL AND OBJECT_ID(N'dbo.MobilSifaris') IS NULL THEN 0 ELSE 1 END")));

        // Going back up from 176 must replay every removed migration and end at 194 again.
        Assert.Equal(194L, DatabaseMigrationRunner.UpdateWithResult(connectionString).FinalVersion);
    }

    [Fact]
    public void A_published_campaign_gives_its_discount_until_it_is_stopped_and_a_draft_none()
    {
        var discounted = Product("KMP-A", 20m);
        var other = Product("KMP-B", 5m);
        // "On faiz" uses discount type 1 with value 10 and no limit. The draft gets a larger value
        // on another product but is never published.
        var published = Campaign("On faiz", 1, 10m, null, discounted);
        Campaign("Qaralama", 1, 50m, null, other);
        Publish(published);

        var lines = Calculate((1, discounted, 3m, 20m), (2, other, 1m, 5m));

        Assert.Equal(published, lines.Rows[0]["KampaniyaId"]);
        Assert.Equal(3m, lines.Rows[0]["KampaniyaliMiqdar"]);
        Assert.Equal(18m, lines.Rows[0]["KampaniyaliVahidQiymet"]);
        Assert.Equal(6m, lines.Rows[0]["EndirimMeblegi"]);
        Assert.Equal(DBNull.Value, lines.Rows[0]["MehsulUzreMiqdarLimiti"]);
        Assert.Equal(DBNull.Value, lines.Rows[1]["KampaniyaId"]);
        Assert.Equal(1m, lines.Rows[1]["AdiQiymetleMiqdar"]);
        Assert.Equal(0m, lines.Rows[1]["EndirimMeblegi"]);

        // The stop call takes the version read now, after publishing, not one read earlier.
        Procedure("dbo.p_SatisKampaniya_Dayandir", ("@KampaniyaId", published), ("@SetirVersiyasi", Version(published)));
        // Once the campaign is stopped, the same basket line gets no campaign at all.
        Assert.Equal(DBNull.Value, Calculate((1, discounted, 3m, 20m)).Rows[0]["KampaniyaId"]);
    }

    [Fact]
    public void A_sale_is_recorded_once_and_the_per_product_limit_caps_what_later_baskets_get()
    {
        var product = Product("KMP-L", 10m);
        // Discount type 3 with value 8 and a per-product limit of 5 units.
        var campaign = Campaign("Limitli", 3, 8m, 5m, product);
        Publish(campaign);
        var key = Guid.NewGuid();

        // The same idempotency key is sent twice, so the second call must leave the single
        // recorded application unchanged.
        Save(key, 901, (1, campaign, product, 3m, 10m, 8m, 6m));
        Save(key, 901, (1, campaign, product, 3m, 10m, 8m, 6m));

        // The expected text reads count|quantity|name|channel: one row, 3 units, the campaign name
        // copied in, and channel 2 as Save sends it.
        Assert.Equal("1|3.000|Limitli|2", StandInDatabase.Scalar(_db,
            "SELECT CONCAT(COUNT(*), '|', SUM(Miqdar), '|', MAX(KampaniyaAdi), '|', MAX(Kanal)) FROM dbo.SatisKampaniyaTetbiqi WHERE KampaniyaId = @k",
            ("@k", campaign)));

        var lines = Calculate((1, product, 1m, 10m), (2, product, 4m, 10m));
        Assert.Equal(new object[] { 1m, 0m, 5m, 3m, 1m }, Row(lines.Rows[0], "KampaniyaliMiqdar", "AdiQiymetleMiqdar", "MehsulUzreMiqdarLimiti", "EvvelIstifadeEdilmisMiqdar", "KampaniyadanSonraQalanMiqdar"));
        Assert.Equal(new object[] { 1m, 3m, 0m, 2m }, Row(lines.Rows[1], "KampaniyaliMiqdar", "AdiQiymetleMiqdar", "KampaniyadanSonraQalanMiqdar", "EndirimMeblegi"));

        // A new key and invoice asking for 3 more units would bring use to 6, over the limit of 5,
        // so the save must fail with the limit message.
        var error = Assert.Throws<SqlException>(() => Save(Guid.NewGuid(), 902, (1, campaign, product, 3m, 10m, 8m, 6m)));
        Assert.Contains("Mehsul uzre kampaniya miqdar limiti", error.Message);
    }

    [Fact]
    public void Completing_a_count_posts_its_differences_to_stock_once()
    {
        var extra = Product("SAY-1", 2m);
        var shortProduct = Product("SAY-2", 3m);
        // Both products start with 10 units in.
        StandInDatabase.Scalar(_db, "UPDATE dbo.mehsul SET giren = 10 WHERE id IN (@a, @b)", ("@a", extra), ("@b", shortProduct));
        var count = Convert.ToInt64(StandInDatabase.Scalar(_db,
            "INSERT INTO dbo.MobilSayim (Ad, Status, IdAmbar, CreatedAt, UpdatedAt) OUTPUT INSERTED.Id VALUES (N'Test', 0, 1, SYSDATETIME(), SYSDATETIME())"));
        // The counts are 12 against 10 for one product at price 2, and 7 against 10 for the other
        // at price 3.
        StandInDatabase.Scalar(_db,
            "INSERT INTO dbo.MobilSayimSetir (SayimId, IdMal, EvvelkiMiqdar, SayilanMiqdar, Qiymet) VALUES (@s, @a, 10, 12, 2), (@s, @b, 10, 7, 3)",
            ("@s", count), ("@a", extra), ("@b", shortProduct));

        var first = Procedure("dbo.pMobilSayimTamamla", ("@SayimId", count));
        // A second call on the same count must report AlreadyCompleted instead of posting again.
        var again = Procedure("dbo.pMobilSayimTamamla", ("@SayimId", count));

        // Worked example: 2 products, 1 over and 1 under. The surplus is (12 − 10) × 2 = 4 and the
        // shortage is (10 − 7) × 3 = 9.
        Assert.Equal(new object[] { false, 2m, 1m, 1m, 4m, 9m }, Row(first.Rows[0], "AlreadyCompleted", "ProductCount", "ExtraCount", "ShortCount", "ExtraAmount", "ShortAmount"));
        Assert.Equal(true, again.Rows[0]["AlreadyCompleted"]);
        Assert.Equal("12.000|7.000", StandInDatabase.Scalar(_db,
            "SELECT CONCAT((SELECT qalan FROM dbo.mehsul WHERE id = @a), '|', (SELECT qalan FROM dbo.mehsul WHERE id = @b))", ("@a", extra), ("@b", shortProduct)));
        // Two movement rows in all across types 13 and 14 means one posting per product, despite
        // the second call.
        Assert.Equal(2, Convert.ToInt32(StandInDatabase.Scalar(_db, "SELECT COUNT(*) FROM dbo.malhereket WHERE idmal IN (@a, @b) AND idqaimetipi IN (13, 14)", ("@a", extra), ("@b", shortProduct))));
        Assert.Equal(1, Convert.ToInt32(StandInDatabase.Scalar(_db, "SELECT Status FROM dbo.MobilSayim WHERE Id = @s", ("@s", count))));
    }

    /// <summary>
    /// SCOPE_IDENTITY returns a numeric value, hence Convert.ToInt32. The six hex characters added
    /// to the barcode let the shared database take the same prefix more than once.
    /// </summary>
    private int Product(string barcode, decimal price) => Convert.ToInt32(StandInDatabase.Scalar(_db,
        "INSERT INTO dbo.mehsul (mehsul, barkod, sqiymet) VALUES (@ad, @barkod, @qiymet); SELECT SCOPE_IDENTITY()",
        ("@ad", barcode), ("@barkod", barcode + Guid.NewGuid().ToString("N")[..6]), ("@qiymet", price)));

    // A campaign on one product, running from yesterday to tomorrow on every day, as the desktop wizard saves it.
    private int Campaign(string name, byte discountType, decimal value, decimal? limit, int product)
    {
        // The campaign is inserted with Veziyyet 0; the draft test shows such a campaign gives no
        // discount until Publish. A missing limit is sent as DBNull.Value so the column gets SQL
        // NULL.
        var id = Convert.ToInt32(StandInDatabase.Scalar(_db,
            "INSERT INTO dbo.SatisKampaniyasi (Ad, Veziyyet, HedefNovu, EndirimNovu, EndirimDeyeri, MehsulUzreMiqdarLimiti, BaslamaVaxti, BitmeVaxti, HefteninGunleri, Prioritet) " +
            "VALUES (@ad, 0, 2, @novu, @deyer, @limit, DATEADD(day, -1, SYSDATETIME()), DATEADD(day, 1, SYSDATETIME()), 127, 0); SELECT CAST(SCOPE_IDENTITY() AS int)",
            ("@ad", name), ("@novu", discountType), ("@deyer", value), ("@limit", (object)limit ?? DBNull.Value)));
        StandInDatabase.Scalar(_db, "INSERT INTO dbo.SatisKampaniyaMehsul (KampaniyaId, MehsulId) VALUES (@k, @m)", ("@k", id), ("@m", product));
        return id;
    }

    // The desktop sends the row version as @GozlenilenSetirVersiyasi, the mobile API as @SetirVersiyasi.
    private void Publish(int campaign) =>
        Procedure("dbo.p_SatisKampaniya_Yayinla", ("@KampaniyaId", campaign), ("@GozlenilenSetirVersiyasi", Version(campaign)));

    /// <summary>
    /// Reads the campaign's current row version as a byte array. Callers fetch it right before each
    /// procedure call that needs it.
    /// </summary>
    private byte[] Version(int campaign) => (byte[])StandInDatabase.Scalar(_db, "SELECT SetirVersiyasi FROM dbo.SatisKampaniyasi WHERE Id = @k", ("@k", campaign));

    /// <summary>
    /// Sends the basket as the structured parameter dbo.SatisKampaniyaSebetSetriType. A DataTable's
    /// columns reach a table type by position, so the order they are added in must follow the
    /// type's. The returned table has one row per basket line, as the assertions read it.
    /// </summary>
    private DataTable Calculate(params (int line, int product, decimal quantity, decimal price)[] basket)
    {
        var table = new DataTable();
        table.Columns.Add("SetirNo", typeof(int));
        table.Columns.Add("MehsulId", typeof(int));
        table.Columns.Add("Miqdar", typeof(decimal));
        table.Columns.Add("VahidQiymet", typeof(decimal));
        foreach (var l in basket) table.Rows.Add(l.line, l.product, l.quantity, l.price);
        return Procedure("dbo.p_SatisKampaniya_SebetiHesabla", ("@Setirler", new SqlParameter { SqlDbType = SqlDbType.Structured, TypeName = "dbo.SatisKampaniyaSebetSetriType", Value = table }));
    }

    /// <summary>
    /// Builds the dbo.SatisKampaniyaTetbiqSetriType table with eleven columns in the type's order.
    /// Each line gets NULL for the movement id, barcode and original application id, plus a fixed
    /// product name. Every save sends channel 2 and operation type 1.
    /// </summary>
    private void Save(Guid key, int invoice, params (int line, int campaign, int product, decimal quantity, decimal price, decimal campaignPrice, decimal discount)[] lines)
    {
        var table = new DataTable();
        foreach (var (name, type) in new[] { ("SetirNo", typeof(int)), ("MalHereketId", typeof(int)), ("KampaniyaId", typeof(int)), ("MehsulId", typeof(int)),
                     ("MehsulAdi", typeof(string)), ("Barkod", typeof(string)), ("Miqdar", typeof(decimal)), ("EsasVahidQiymet", typeof(decimal)),
                     ("KampaniyaliVahidQiymet", typeof(decimal)), ("EndirimMeblegi", typeof(decimal)), ("OriginalTetbiqId", typeof(long)) })
            table.Columns.Add(name, type);
        foreach (var l in lines) table.Rows.Add(l.line, DBNull.Value, l.campaign, l.product, "Mehsul", DBNull.Value, l.quantity, l.price, l.campaignPrice, l.discount, DBNull.Value);
        Procedure("dbo.p_SatisKampaniya_TetbiqiYaddaSaxla", ("@IdempotencyKey", key), ("@QaimeId", invoice), ("@Kanal", (byte)2), ("@EmeliyyatNovu", (byte)1),
            ("@Setirler", new SqlParameter { SqlDbType = SqlDbType.Structured, TypeName = "dbo.SatisKampaniyaTetbiqSetriType", Value = table }));
    }

    /// <summary>
    /// Opens a new connection per call. A value that is already a SqlParameter keeps its structured
    /// type and type name and only gets its name here; any other value goes through AddWithValue,
    /// which infers the SQL type from the value. The first result set is loaded into the returned
    /// table, and callers that need only the side effects ignore it.
    /// </summary>
    private DataTable Procedure(string name, params (string name, object value)[] parameters)
    {
        using var connection = new SqlConnection(StandInDatabase.ConnectionString(_db));
        connection.Open();
        using var command = new SqlCommand(name, connection) { CommandType = CommandType.StoredProcedure };
        foreach (var (parameterName, value) in parameters)
        {
            if (value is SqlParameter p) { p.ParameterName = parameterName; command.Parameters.Add(p); }
            else command.Parameters.AddWithValue(parameterName, value);
        }
        var result = new DataTable();
        using (var reader = command.ExecuteReader()) result.Load(reader);
        return result;
    }

    /// <summary>
    /// Every value except bool and DBNull is turned into decimal. Expected arrays written as
    /// decimals then compare equal whether the column is int or decimal, and whatever its scale
    /// (3.000 equals 3).
    /// </summary>
    private static object[] Row(DataRow row, params string[] columns) => columns.Select(c => row[c] is bool or DBNull ? row[c] : Convert.ToDecimal(row[c])).ToArray();
}
