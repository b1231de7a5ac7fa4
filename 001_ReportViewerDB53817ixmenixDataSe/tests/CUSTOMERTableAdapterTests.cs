/*
 * Integration tests for a generated CUSTOMER table adapter, run against a live database. The
 * constructor runs a schema script and gives the adapter a closed connection. Each test inserts a
 * row keyed by its own account value, reads it back with a plain SELECT, and checks the stored
 * values, the NULLs and the optimistic-concurrency updates. The Insert and Update helpers pass
 * fixed values for every column except name and deposit, so only those two differ between calls.
 */
using MySqlConnector;
using ReportViewer.DB_53817_ixmenixDataSetCustomerTableAdapters;
using Xunit;

/// <summary>
/// Runs against the MariaDB that .ci/run starts; REPORTVIEWER_DB overrides the connection string.
/// Each test works on a row of its own, found by a new ACCT.
/// </summary>
public class CUSTOMERTableAdapterTests {
    static readonly string ConnectionString = Environment.GetEnvironmentVariable("REPORTVIEWER_DB")
        ?? "Server=127.0.0.1;Port=3306;Database=DB_53817_ixmenix;User ID=reportviewer;Password=reportviewer";
    static readonly DateTime Opened = new DateTime(2023, 6, 1, 8, 15, 0);
    readonly MySqlConnection connection = new MySqlConnection(ConnectionString);
    readonly CUSTOMERTableAdapter adapter = new CUSTOMERTableAdapter();
    /// <summary>
    /// The "N" format gives 32 hex digits with no dashes. xUnit builds a new instance for each
    /// test, so every test gets a different key.
    /// </summary>
    readonly string acct = Guid.NewGuid().ToString("N");

    public CUSTOMERTableAdapterTests() {
        connection.Open();
        // This script runs before every test, so it has to succeed when run again on an existing
        // database.
        new MySqlCommand(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "CUSTOMER.sql")), connection).ExecuteNonQuery();
        // The connection is closed again before the adapter gets it; the insert test relies on
        // this to check that the adapter restores the closed state.
        connection.Close();
        adapter.Connection = connection;
    }

    int Insert(string name, decimal? deposit) =>
        adapter.Insert(acct, 7.25, name, "9 Elm Rd", null, "Dayton", "OH", "45402", "937-555-0199", null, null, null, null, null, null, null,
            false, null, Opened, null, null, null, null, null, true, "note", null, null, null, null, null, null, null, null,
            true, null, null, false, null, null, null, 19.99, false, null, null, null, null, 4, null, true, null, 3, deposit);

    /// <summary>
    /// New values come first, then the originals that the stored row must still match. The id
    /// appears in the original list and again as the last argument. Passing null as the original
    /// deposit matches a row whose deposit is NULL.
    /// </summary>
    int Update(int id, string name, decimal? deposit, string originalName, decimal? originalDeposit) =>
        adapter.Update(acct, 7.25, name, "9 Elm Rd", null, "Dayton", "OH", "45402", "937-555-0199", null, null, null, null, null, null, null,
            false, null, Opened, null, null, null, null, null, true, "note", null, null, null, null, null, null, null, null,
            true, null, null, false, null, null, null, 19.99, false, null, null, null, null, 4, null, true, null, 3, deposit,
            acct, 7.25, originalName, "9 Elm Rd", null, "Dayton", "OH", "45402", "937-555-0199", null, null, null, null, null, null, null,
            false, null, Opened, null, null, null, null, null, true, "note", null, null, null, null, null, null, null, null,
            true, null, null, false, null, null, null, 19.99, false, null, null, null, null, 4, id, null, true, null, 3, originalDeposit, id);

    Dictionary<string, object> Row() {
        connection.Open();
        try {
            var select = new MySqlCommand("SELECT * FROM CUSTOMER WHERE ACCT = @acct", connection);
            select.Parameters.AddWithValue("@acct", acct);
            using var reader = select.ExecuteReader();
            Assert.True(reader.Read());
            // The result maps column name to value; NULL columns come back as DBNull.Value.
            return Enumerable.Range(0, reader.FieldCount).ToDictionary(reader.GetName, reader.GetValue);
        }
        finally {
            connection.Close();
        }
    }

    [Fact]
    public void Insert_StoresTheValuesAndTheNulls_AndClosesTheConnectionItOpened() {
        Assert.Equal(1, Insert("Cy Moss", 12.5m));
        Assert.Equal(System.Data.ConnectionState.Closed, connection.State);
        var row = Row();
        Assert.Equal("Cy Moss", row["NAME"]);
        Assert.Equal(7.25, row["ROUTE"]);
        Assert.Equal(Opened, row["OPENDATE"]);
        Assert.Equal(true, row["ACCOUNT"]);
        Assert.Equal(false, row["CASH"]);
        Assert.Equal(19.99, row["PAYAMT"]);
        Assert.Equal(4, row["STORE"]);
        Assert.Equal(true, row["LOYALTY"]);
        Assert.Equal(12.5m, row["DEPOSIT"]);
        Assert.Equal(DBNull.Value, row["ADDRESS2"]);
        Assert.Equal(DBNull.Value, row["BDATE"]);
        Assert.Equal(DBNull.Value, row["ISACTIVE"]);
        Assert.Equal(DBNull.Value, row["ITEMS"]);
    }

    [Fact]
    public void Update_WithTheOriginals_ChangesTheRowAndReturns1() {
        Insert("Di Fox", null);
        // ID is read back from the row, because Insert returns the affected-row count, not the new
        // key.
        var id = (int)Row()["ID"];
        Assert.Equal(1, Update(id, "Di Fox-Hale", 30m, "Di Fox", null));
        var row = Row();
        Assert.Equal("Di Fox-Hale", row["NAME"]);
        Assert.Equal(30m, row["DEPOSIT"]);
    }

    [Fact]
    public void Update_WithStaleOriginals_Returns0AndChangesNothing() {
        Insert("Ed Gray", 8m);
        var id = (int)Row()["ID"];
        Update(id, "Ed Grayson", 9m, "Ed Gray", 8m);
        // The first update changed the row to "Ed Grayson" and 9, so the originals "Ed Gray" and 8
        // no longer match any row. No row is updated and the count is 0.
        Assert.Equal(0, Update(id, "Ed G.", 10m, "Ed Gray", 8m));
        var row = Row();
        Assert.Equal("Ed Grayson", row["NAME"]);
        Assert.Equal(9m, row["DEPOSIT"]);
    }
}
