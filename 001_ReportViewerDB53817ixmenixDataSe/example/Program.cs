// Inserts two customers through CUSTOMERTableAdapter, updates one with its original values, then
// tries the same update again with the now stale originals, and prints what each call returned
// and the two rows as stored. Argument: a connection string (default: the local MariaDB).
using MySqlConnector;
using ReportViewer.DB_53817_ixmenixDataSetCustomerTableAdapters;

// Opens one connection, runs CUSTOMER.sql on it and gives the same connection to a
// CUSTOMERTableAdapter, so the script, the inserts, LAST_INSERT_ID, the updates and the final
// SELECT all share one session. The local functions fix every column except account, name and
// deposit.
var connectionString = args.Length > 0 ? args[0]
    : "Server=127.0.0.1;Port=3306;Database=DB_53817_ixmenix;User ID=reportviewer;Password=reportviewer";
using var connection = new MySqlConnection(connectionString);
connection.Open();
// The script is read from the executable's directory, so it must be copied to the build output. It
// runs before any adapter call.
new MySqlCommand(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "CUSTOMER.sql")), connection).ExecuteNonQuery();
// Setting Connection reads Adapter, which builds both commands and binds them to this open
// connection.
var adapter = new CUSTOMERTableAdapter { Connection = connection };
var opened = new DateTime(2024, 1, 15, 9, 30, 0);

int Insert(string acct, string name, decimal deposit) =>
    adapter.Insert(acct, 3.5, name, "1 Main St", null, "Springfield", "IL", "62701", "217-555-0101", null, null, null, null, null, null, null,
        true, "0", opened, null, null, null, "5", "A", false, null, null, null, null, null, 12, null, null, null,
        false, null, null, true, null, null, null, null, false, null, null, 120.75, null, 1, true, null, false, 2, deposit);

// LAST_INSERT_ID is kept per connection, so it must be read right after each Insert, before
// another insert replaces it.
int LastInsertId() => Convert.ToInt32(new MySqlCommand("SELECT LAST_INSERT_ID()", connection).ExecuteScalar());

// The originals follow the WHERE order: id sits between STORE (1) and ISACTIVE (true), and then
// comes once more at the end.
int Update(int id, string acct, string name, decimal deposit, string originalName, decimal originalDeposit) =>
    adapter.Update(acct, 3.5, name, "1 Main St", null, "Springfield", "IL", "62701", "217-555-0101", null, null, null, null, null, null, null,
        true, "0", opened, null, null, null, "5", "A", false, null, null, null, null, null, 12, null, null, null,
        false, null, null, true, null, null, null, null, false, null, null, 120.75, null, 1, true, null, false, 2, deposit,
        acct, 3.5, originalName, "1 Main St", null, "Springfield", "IL", "62701", "217-555-0101", null, null, null, null, null, null, null,
        true, "0", opened, null, null, null, "5", "A", false, null, null, null, null, null, 12, null, null, null,
        false, null, null, true, null, null, null, null, false, null, null, 120.75, null, 1, id, true, null, false, 2, originalDeposit, id);

Console.WriteLine("Insert: " + Insert("1001", "Ann Lee", 25m));
var first = LastInsertId();
Console.WriteLine("Insert: " + Insert("1002", "Bob Ray", 0m));
var second = LastInsertId();
Console.WriteLine("Update: " + Update(first, "1001", "Ann Lee-Park", 40m, "Ann Lee", 25m));
// The row now holds "Ann Lee-Park" and 40, so NAME = 'Ann Lee' fails in the WHERE clause and no
// row is changed.
Console.WriteLine("Update with stale originals: " + Update(first, "1001", "Ann Park", 55m, "Ann Lee", 25m));

var select = new MySqlCommand("SELECT * FROM CUSTOMER WHERE ID = @first OR ID = @second ORDER BY ID", connection);
select.Parameters.AddWithValue("@first", first);
select.Parameters.AddWithValue("@second", second);
using var rows = select.ExecuteReader();
while (rows.Read())
    Console.WriteLine(string.Join(", ", Enumerable.Range(0, rows.FieldCount).Select(i => rows.GetName(i) + "=" + (rows.IsDBNull(i) ? "NULL" : rows.GetValue(i)))));
