/*
 * Builds, on first use, one MySqlDataAdapter with a parameterized INSERT and UPDATE for the
 * CUSTOMER table, and routes the caller's connection into both commands. Reading Adapter creates
 * the commands once. Setting Connection stores the connection and reads Adapter, so the first
 * assignment triggers construction, then points both commands at that connection. The UPDATE's
 * first 53 parameters are cloned from the INSERT's, so the new values sit at the same positions in
 * both commands, followed by the originals and flags that its WHERE clause compares. That WHERE
 * clause lets the UPDATE touch a row only while every listed column still equals its given
 * original.
 */
namespace ReportViewer.DB_53817_ixmenixDataSetCustomerTableAdapters {
    
    
    /// <summary>
    ///The adapter, the connection and the Insert and Update commands of CUSTOMERTableAdapter, on the
    ///MariaDB database that stands in for DB_53817_ixmenix (schema: CUSTOMER.sql), through MySqlConnector.
    ///</summary>
    public partial class CUSTOMERTableAdapter {
        
        /// <summary>
        /// Null until the Adapter getter first runs InitAdapter. After that, the same adapter and
        /// its two command objects are reused for every call, and nothing here sets the field back
        /// to null.
        /// </summary>
        private global::MySqlConnector.MySqlDataAdapter _adapter;
        
        /// <summary>
        /// Written only by the Connection setter. InitAdapter copies it into the commands only
        /// once, so a later change has to go through the setter to reach them.
        /// </summary>
        private global::MySqlConnector.MySqlConnection _connection;
        
        /// <summary>
        /// Lazily created adapter whose InsertCommand and UpdateCommand hold the SQL and
        /// parameters. It is protected internal, so it is reachable from this assembly and from
        /// subclasses only.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        protected internal global::MySqlConnector.MySqlDataAdapter Adapter {
            get {
                // A null field means the commands do not exist yet. The first read builds them,
                // and every later read returns the same adapter, whose parameters still hold the
                // values set by the previous call.
                if ((this._adapter == null)) {
                    this.InitAdapter();
                }
                return this._adapter;
            }
        }
        
        /// <summary>
        /// The connection that the Insert and Update commands share; set it before calling them.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public global::MySqlConnector.MySqlConnection Connection {
            get {
                // Returns the stored field without touching Adapter, so reading it never builds
                // the commands and yields null until the setter has run.
                return this._connection;
            }
            set {
                // The field is set first because the next line may run InitAdapter, which copies
                // this.Connection into each command; with this order those copies already receive
                // the new connection rather than null.
                this._connection = value;
                // Reading Adapter here builds both commands on the first assignment. These two
                // lines then point each command at the value, so assigning null leaves both
                // commands without a connection.
                this.Adapter.InsertCommand.Connection = value;
                this.Adapter.UpdateCommand.Connection = value;
            }
        }
        
        /// <summary>
        /// Builds the two commands with their parameters in the order in which Insert and Update
        /// fill them by index. Update's last parameter, @ID, is filled but not read by its SQL.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        private void InitAdapter() {
            // Only InsertCommand and UpdateCommand are assigned in this method; the adapter gets
            // no SelectCommand or DeleteCommand here.
            this._adapter = new global::MySqlConnector.MySqlDataAdapter();
            this._adapter.InsertCommand = new global::MySqlConnector.MySqlCommand();
            // Copies the current Connection, which is null when the first Adapter read comes
            // before any assignment; the setter overwrites it afterwards.
            this._adapter.InsertCommand.Connection = this.Connection;
            // Lists 53 columns with a same-named parameter for each. ID is not among them, so the
            // statement supplies no value for it. Adding a column means changing this text, adding
            // its parameter at the matching position below, and editing the UPDATE text too, since
            // the UPDATE copies these parameters but not this SQL.
            this._adapter.InsertCommand.CommandText = "INSERT INTO CUSTOMER (ACCT, ROUTE, NAME, ADDRESS1, ADDRESS2, CITY, STATE, ZIP, " +
                "PHONE, NAMEB, ADDRESS1B, ADDRESS2B, CITYB, STATEB, ZIPB, PHONEB, " +
                "CASH, MINIMUM, OPENDATE, STOP, LASTTRANS, CARD, DISCOUNT, CATAGORY, " +
                "ACCOUNT, COMMENT, GANDL, BACCT, LASTTRAN, SPENT, ITEMS, TICKETS, " +
                "LARGEST, TEST, CLHOTEL, DCLASS, BDATE, TAX, AROFF, DUE, " +
                "LASTPAY, PAYAMT, WHOLESALE, PRIMEKEY, Z, YTDTOTAL, YTDTICKETS, STORE, " +
                "ISACTIVE, LOYALTY, VIP, PRICELEVEL, DEPOSIT) " +
                "VALUES (@ACCT, @ROUTE, @NAME, @ADDRESS1, @ADDRESS2, @CITY, @STATE, @ZIP, " +
                "@PHONE, @NAMEB, @ADDRESS1B, @ADDRESS2B, @CITYB, @STATEB, @ZIPB, @PHONEB, " +
                "@CASH, @MINIMUM, @OPENDATE, @STOP, @LASTTRANS, @CARD, @DISCOUNT, @CATAGORY, " +
                "@ACCOUNT, @COMMENT, @GANDL, @BACCT, @LASTTRAN, @SPENT, @ITEMS, @TICKETS, " +
                "@LARGEST, @TEST, @CLHOTEL, @DCLASS, @BDATE, @TAX, @AROFF, @DUE, " +
                "@LASTPAY, @PAYAMT, @WHOLESALE, @PRIMEKEY, @Z, @YTDTOTAL, @YTDTICKETS, @STORE, " +
                "@ISACTIVE, @LOYALTY, @VIP, @PRICELEVEL, @DEPOSIT)";
            // Text makes MySqlConnector treat CommandText as an SQL statement whose @name
            // placeholders are bound to the parameters added below, not as a stored procedure
            // name.
            this._adapter.InsertCommand.CommandType = global::System.Data.CommandType.Text;
            // Parameters are added in the order of the VALUES list, each with a type and no value;
            // values are assigned later through the Parameters collection. Example: @ACCT is index
            // 0 and @DEPOSIT index 52, matching the example program's Insert arguments, with
            // account first and deposit last.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ACCT", global::MySqlConnector.MySqlDbType.VarChar));
            // ROUTE is index 1 and Double; the example passes 3.5 here in both Insert and Update.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ROUTE", global::MySqlConnector.MySqlDbType.Double));
            // @NAME is index 2, where the example's name argument lands in both commands, since
            // the UPDATE's first 53 parameters mirror this list.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@NAME", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ADDRESS1", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ADDRESS2", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@CITY", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@STATE", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ZIP", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@PHONE", global::MySqlConnector.MySqlDbType.VarChar));
            // The seven parameters @NAMEB to @PHONEB, indexes 9 to 15, repeat the fields of
            // indexes 2 to 8 with a B suffix; the example leaves all seven null.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@NAMEB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ADDRESS1B", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ADDRESS2B", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@CITYB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@STATEB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ZIPB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@PHONEB", global::MySqlConnector.MySqlDbType.VarChar));
            // The type set here decides how MySqlConnector sends each value. CASH is the first of
            // eight Bool parameters, along with ACCOUNT, CLHOTEL, TAX, WHOLESALE, ISACTIVE,
            // LOYALTY and VIP.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@CASH", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@MINIMUM", global::MySqlConnector.MySqlDbType.VarChar));
            // OPENDATE, LASTTRANS, LASTTRAN and BDATE are DateTime. The example gives OPENDATE one
            // fixed value with whole seconds, and the UPDATE later compares that same value for
            // equality.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@OPENDATE", global::MySqlConnector.MySqlDbType.DateTime));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@STOP", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@LASTTRANS", global::MySqlConnector.MySqlDbType.DateTime));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@CARD", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@DISCOUNT", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@CATAGORY", global::MySqlConnector.MySqlDbType.VarChar));
            // ACCOUNT is index 24 and Bool; the example passes false.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ACCOUNT", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@COMMENT", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@GANDL", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@BACCT", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@LASTTRAN", global::MySqlConnector.MySqlDbType.DateTime));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@SPENT", global::MySqlConnector.MySqlDbType.VarChar));
            // ITEMS, TICKETS, LARGEST, ROUTE, PAYAMT and YTDTOTAL are bound as Double. Because the
            // UPDATE compares their originals with =, a match needs exactly the stored value,
            // which holds for values such as 3.5 and 120.75 that binary floating point represents
            // exactly.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ITEMS", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@TICKETS", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@LARGEST", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@TEST", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@CLHOTEL", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@DCLASS", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@BDATE", global::MySqlConnector.MySqlDbType.DateTime));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@TAX", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@AROFF", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@DUE", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@LASTPAY", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@PAYAMT", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@WHOLESALE", global::MySqlConnector.MySqlDbType.Bool));
            // PRIMEKEY is only another VarChar column to these commands. The UPDATE compares it
            // like any other nullable column, and the row is picked by ID together with all the
            // other originals.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@PRIMEKEY", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Z", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@YTDTOTAL", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@YTDTICKETS", global::MySqlConnector.MySqlDbType.VarChar));
            // STORE and PRICELEVEL are the only Int32 parameters among the 53 new values; the
            // example passes 1 and 2.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@STORE", global::MySqlConnector.MySqlDbType.Int32));
            // ISACTIVE is index 48 and Bool; the example passes true.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ISACTIVE", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@LOYALTY", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@VIP", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@PRICELEVEL", global::MySqlConnector.MySqlDbType.Int32));
            // DEPOSIT is the 53rd and last INSERT parameter and the only Decimal, so amounts such
            // as 25 and 40 are sent without binary rounding.
            this._adapter.InsertCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@DEPOSIT", global::MySqlConnector.MySqlDbType.Decimal));
            // UpdateCommand is built after all INSERT parameters exist, because its new-value
            // parameters are copied from that list further down; built earlier, the copy loop
            // would find nothing.
            this._adapter.UpdateCommand = new global::MySqlConnector.MySqlCommand();
            // As with the INSERT, this copy is null on a first Adapter read that comes before any
            // connection is set.
            this._adapter.UpdateCommand.Connection = this.Connection;
            // SET writes all 53 columns, so each call replaces the whole row, not only the changed
            // fields; the WHERE clause has one condition per column plus ID. For a nullable
            // column, (@IsNull_X = 1 AND X IS NULL) OR (X = @Original_X) is needed because X =
            // NULL is never true in SQL. With IsNull_NAME = 1, a NULL name matches. With 0 and
            // Original_NAME 'Ann Lee', only NAME = 'Ann Lee' matches, so a row renamed 'Ann
            // Lee-Park' fails and nothing is updated.
            this._adapter.UpdateCommand.CommandText = "UPDATE CUSTOMER SET ACCT = @ACCT, ROUTE = @ROUTE, NAME = @NAME, ADDRESS1 = @ADDRESS1, ADDRESS2 = @ADDRESS2, CITY = @CITY, " +
                "STATE = @STATE, ZIP = @ZIP, PHONE = @PHONE, NAMEB = @NAMEB, ADDRESS1B = @ADDRESS1B, ADDRESS2B = @ADDRESS2B, " +
                "CITYB = @CITYB, STATEB = @STATEB, ZIPB = @ZIPB, PHONEB = @PHONEB, CASH = @CASH, MINIMUM = @MINIMUM, " +
                "OPENDATE = @OPENDATE, STOP = @STOP, LASTTRANS = @LASTTRANS, CARD = @CARD, DISCOUNT = @DISCOUNT, CATAGORY = @CATAGORY, " +
                "ACCOUNT = @ACCOUNT, COMMENT = @COMMENT, GANDL = @GANDL, BACCT = @BACCT, LASTTRAN = @LASTTRAN, SPENT = @SPENT, " +
                "ITEMS = @ITEMS, TICKETS = @TICKETS, LARGEST = @LARGEST, TEST = @TEST, CLHOTEL = @CLHOTEL, DCLASS = @DCLASS, " +
                "BDATE = @BDATE, TAX = @TAX, AROFF = @AROFF, DUE = @DUE, LASTPAY = @LASTPAY, PAYAMT = @PAYAMT, " +
                "WHOLESALE = @WHOLESALE, PRIMEKEY = @PRIMEKEY, Z = @Z, YTDTOTAL = @YTDTOTAL, YTDTICKETS = @YTDTICKETS, STORE = @STORE, " +
                "ISACTIVE = @ISACTIVE, LOYALTY = @LOYALTY, VIP = @VIP, PRICELEVEL = @PRICELEVEL, DEPOSIT = @DEPOSIT WHERE " +
                "((@IsNull_ACCT = 1 AND ACCT IS NULL) OR (ACCT = @Original_ACCT)) AND " +
                "((@IsNull_ROUTE = 1 AND ROUTE IS NULL) OR (ROUTE = @Original_ROUTE)) AND " +
                "((@IsNull_NAME = 1 AND NAME IS NULL) OR (NAME = @Original_NAME)) AND " +
                "((@IsNull_ADDRESS1 = 1 AND ADDRESS1 IS NULL) OR (ADDRESS1 = @Original_ADDRESS1)) AND " +
                "((@IsNull_ADDRESS2 = 1 AND ADDRESS2 IS NULL) OR (ADDRESS2 = @Original_ADDRESS2)) AND " +
                "((@IsNull_CITY = 1 AND CITY IS NULL) OR (CITY = @Original_CITY)) AND " +
                "((@IsNull_STATE = 1 AND STATE IS NULL) OR (STATE = @Original_STATE)) AND " +
                "((@IsNull_ZIP = 1 AND ZIP IS NULL) OR (ZIP = @Original_ZIP)) AND " +
                "((@IsNull_PHONE = 1 AND PHONE IS NULL) OR (PHONE = @Original_PHONE)) AND " +
                "((@IsNull_NAMEB = 1 AND NAMEB IS NULL) OR (NAMEB = @Original_NAMEB)) AND " +
                "((@IsNull_ADDRESS1B = 1 AND ADDRESS1B IS NULL) OR (ADDRESS1B = @Original_ADDRESS1B)) AND " +
                "((@IsNull_ADDRESS2B = 1 AND ADDRESS2B IS NULL) OR (ADDRESS2B = @Original_ADDRESS2B)) AND " +
                "((@IsNull_CITYB = 1 AND CITYB IS NULL) OR (CITYB = @Original_CITYB)) AND " +
                "((@IsNull_STATEB = 1 AND STATEB IS NULL) OR (STATEB = @Original_STATEB)) AND " +
                "((@IsNull_ZIPB = 1 AND ZIPB IS NULL) OR (ZIPB = @Original_ZIPB)) AND " +
                "((@IsNull_PHONEB = 1 AND PHONEB IS NULL) OR (PHONEB = @Original_PHONEB)) AND " +
                "(CASH = @Original_CASH) AND " +
                "((@IsNull_MINIMUM = 1 AND MINIMUM IS NULL) OR (MINIMUM = @Original_MINIMUM)) AND " +
                "((@IsNull_OPENDATE = 1 AND OPENDATE IS NULL) OR (OPENDATE = @Original_OPENDATE)) AND " +
                "((@IsNull_STOP = 1 AND STOP IS NULL) OR (STOP = @Original_STOP)) AND " +
                "((@IsNull_LASTTRANS = 1 AND LASTTRANS IS NULL) OR (LASTTRANS = @Original_LASTTRANS)) AND " +
                "((@IsNull_CARD = 1 AND CARD IS NULL) OR (CARD = @Original_CARD)) AND " +
                "((@IsNull_DISCOUNT = 1 AND DISCOUNT IS NULL) OR (DISCOUNT = @Original_DISCOUNT)) AND " +
                "((@IsNull_CATAGORY = 1 AND CATAGORY IS NULL) OR (CATAGORY = @Original_CATAGORY)) AND " +
                "(ACCOUNT = @Original_ACCOUNT) AND " +
                "((@IsNull_COMMENT = 1 AND COMMENT IS NULL) OR (COMMENT = @Original_COMMENT)) AND " +
                "((@IsNull_GANDL = 1 AND GANDL IS NULL) OR (GANDL = @Original_GANDL)) AND " +
                "((@IsNull_BACCT = 1 AND BACCT IS NULL) OR (BACCT = @Original_BACCT)) AND " +
                "((@IsNull_LASTTRAN = 1 AND LASTTRAN IS NULL) OR (LASTTRAN = @Original_LASTTRAN)) AND " +
                "((@IsNull_SPENT = 1 AND SPENT IS NULL) OR (SPENT = @Original_SPENT)) AND " +
                "((@IsNull_ITEMS = 1 AND ITEMS IS NULL) OR (ITEMS = @Original_ITEMS)) AND " +
                "((@IsNull_TICKETS = 1 AND TICKETS IS NULL) OR (TICKETS = @Original_TICKETS)) AND " +
                "((@IsNull_LARGEST = 1 AND LARGEST IS NULL) OR (LARGEST = @Original_LARGEST)) AND " +
                "((@IsNull_TEST = 1 AND TEST IS NULL) OR (TEST = @Original_TEST)) AND " +
                "(CLHOTEL = @Original_CLHOTEL) AND " +
                "((@IsNull_DCLASS = 1 AND DCLASS IS NULL) OR (DCLASS = @Original_DCLASS)) AND " +
                "((@IsNull_BDATE = 1 AND BDATE IS NULL) OR (BDATE = @Original_BDATE)) AND " +
                "(TAX = @Original_TAX) AND " +
                "((@IsNull_AROFF = 1 AND AROFF IS NULL) OR (AROFF = @Original_AROFF)) AND " +
                "((@IsNull_DUE = 1 AND DUE IS NULL) OR (DUE = @Original_DUE)) AND " +
                "((@IsNull_LASTPAY = 1 AND LASTPAY IS NULL) OR (LASTPAY = @Original_LASTPAY)) AND " +
                "((@IsNull_PAYAMT = 1 AND PAYAMT IS NULL) OR (PAYAMT = @Original_PAYAMT)) AND " +
                "(WHOLESALE = @Original_WHOLESALE) AND " +
                "((@IsNull_PRIMEKEY = 1 AND PRIMEKEY IS NULL) OR (PRIMEKEY = @Original_PRIMEKEY)) AND " +
                "((@IsNull_Z = 1 AND Z IS NULL) OR (Z = @Original_Z)) AND " +
                "((@IsNull_YTDTOTAL = 1 AND YTDTOTAL IS NULL) OR (YTDTOTAL = @Original_YTDTOTAL)) AND " +
                "((@IsNull_YTDTICKETS = 1 AND YTDTICKETS IS NULL) OR (YTDTICKETS = @Original_YTDTICKETS)) AND " +
                "((@IsNull_STORE = 1 AND STORE IS NULL) OR (STORE = @Original_STORE)) AND " +
                "(ID = @Original_ID) AND " +
                "((@IsNull_ISACTIVE = 1 AND ISACTIVE IS NULL) OR (ISACTIVE = @Original_ISACTIVE)) AND " +
                "((@IsNull_LOYALTY = 1 AND LOYALTY IS NULL) OR (LOYALTY = @Original_LOYALTY)) AND " +
                "((@IsNull_VIP = 1 AND VIP IS NULL) OR (VIP = @Original_VIP)) AND " +
                "((@IsNull_PRICELEVEL = 1 AND PRICELEVEL IS NULL) OR (PRICELEVEL = @Original_PRICELEVEL)) AND " +
                "((@IsNull_DEPOSIT = 1 AND DEPOSIT IS NULL) OR (DEPOSIT = @Original_DEPOSIT))";
            // As for the INSERT, the statement is sent as text with the parameters below bound to
            // its placeholders by name.
            this._adapter.UpdateCommand.CommandType = global::System.Data.CommandType.Text;
            // The new values take the same parameters as Insert's, in the same order.
            foreach (global::MySqlConnector.MySqlParameter parameter in this._adapter.InsertCommand.Parameters) {
                // Each copy is a new MySqlParameter that takes only the name and MySqlDbType, so
                // the two commands hold separate values. This makes the first 53 UPDATE parameters
                // line up with the INSERT's, index for index.
                this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter(parameter.ParameterName, parameter.MySqlDbType));
            }
            // The remaining parameters follow the WHERE clause from left to right. For most
            // columns an IsNull flag comes first, then the original value, typed like that
            // column's new-value parameter.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ACCT", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ACCT", global::MySqlConnector.MySqlDbType.VarChar));
            // The flags are Int32 and compared with 1 in the SQL, so any other value, 0 included,
            // turns the IS NULL branch off and leaves only the equality test.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ROUTE", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ROUTE", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_NAME", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_NAME", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ADDRESS1", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ADDRESS1", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ADDRESS2", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ADDRESS2", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_CITY", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_CITY", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_STATE", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_STATE", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ZIP", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ZIP", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_PHONE", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_PHONE", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_NAMEB", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_NAMEB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ADDRESS1B", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ADDRESS1B", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ADDRESS2B", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ADDRESS2B", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_CITYB", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_CITYB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_STATEB", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_STATEB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ZIPB", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ZIPB", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_PHONEB", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_PHONEB", global::MySqlConnector.MySqlDbType.VarChar));
            // CASH has no IsNull flag, matching the plain (CASH = @Original_CASH) in the SQL; the
            // same holds for ACCOUNT, CLHOTEL, TAX, WHOLESALE and ID. For these, a NULL in either
            // the column or the original makes the condition unknown, so the row is not matched.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_CASH", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_MINIMUM", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_MINIMUM", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_OPENDATE", global::MySqlConnector.MySqlDbType.Int32));
            // Original_OPENDATE is compared with =, so the DateTime given as the original has to
            // equal the stored value. The example uses the same whole-second value for the insert
            // and both updates.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_OPENDATE", global::MySqlConnector.MySqlDbType.DateTime));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_STOP", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_STOP", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_LASTTRANS", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_LASTTRANS", global::MySqlConnector.MySqlDbType.DateTime));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_CARD", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_CARD", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_DISCOUNT", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_DISCOUNT", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_CATAGORY", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_CATAGORY", global::MySqlConnector.MySqlDbType.VarChar));
            // ACCOUNT's original, without a flag, sits straight after the CATAGORY pair, as in the
            // WHERE text.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ACCOUNT", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_COMMENT", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_COMMENT", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_GANDL", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_GANDL", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_BACCT", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_BACCT", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_LASTTRAN", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_LASTTRAN", global::MySqlConnector.MySqlDbType.DateTime));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_SPENT", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_SPENT", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ITEMS", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ITEMS", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_TICKETS", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_TICKETS", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_LARGEST", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_LARGEST", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_TEST", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_TEST", global::MySqlConnector.MySqlDbType.VarChar));
            // CLHOTEL, like CASH, has a single original parameter and no IsNull flag.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_CLHOTEL", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_DCLASS", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_DCLASS", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_BDATE", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_BDATE", global::MySqlConnector.MySqlDbType.DateTime));
            // TAX also has only its original and no flag, between the BDATE and AROFF pairs.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_TAX", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_AROFF", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_AROFF", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_DUE", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_DUE", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_LASTPAY", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_LASTPAY", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_PAYAMT", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_PAYAMT", global::MySqlConnector.MySqlDbType.Double));
            // WHOLESALE also has no flag and sits between the PAYAMT and PRIMEKEY pairs, as in the
            // WHERE text.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_WHOLESALE", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_PRIMEKEY", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_PRIMEKEY", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_Z", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_Z", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_YTDTOTAL", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_YTDTOTAL", global::MySqlConnector.MySqlDbType.Double));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_YTDTICKETS", global::MySqlConnector.MySqlDbType.Int32));
            // Each original is bound with its own column's type, so YTDTICKETS stays VarChar while
            // YTDTOTAL above is Double, following the INSERT's choices.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_YTDTICKETS", global::MySqlConnector.MySqlDbType.VarChar));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_STORE", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_STORE", global::MySqlConnector.MySqlDbType.Int32));
            // Original_ID comes between the STORE and ISACTIVE pairs because that is where (ID =
            // @Original_ID) stands in the WHERE clause. It is index 144: 53 new values plus 91
            // originals and flags before it. The example passes its id here as the 49th of its 54
            // original arguments.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ID", global::MySqlConnector.MySqlDbType.Int32));
            // ISACTIVE and the three columns after it do have IsNull flags, unlike the Bool
            // columns CASH, ACCOUNT, CLHOTEL, TAX and WHOLESALE. A NULL LOYALTY, as the example
            // inserts, can therefore still match when IsNull_LOYALTY is 1.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_ISACTIVE", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_ISACTIVE", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_LOYALTY", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_LOYALTY", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_VIP", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_VIP", global::MySqlConnector.MySqlDbType.Bool));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_PRICELEVEL", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_PRICELEVEL", global::MySqlConnector.MySqlDbType.Int32));
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@IsNull_DEPOSIT", global::MySqlConnector.MySqlDbType.Int32));
            // DEPOSIT's original is Decimal, so the example's original of 25 is compared with the
            // stored deposit as an exact decimal, and a row already raised to 40 does not match.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@Original_DEPOSIT", global::MySqlConnector.MySqlDbType.Decimal));
            // @ID is index 155, the 156th parameter: 53 new values, then 102 originals and flags,
            // then this one.
            this._adapter.UpdateCommand.Parameters.Add(new global::MySqlConnector.MySqlParameter("@ID", global::MySqlConnector.MySqlDbType.Int32));
        }
    }
}
