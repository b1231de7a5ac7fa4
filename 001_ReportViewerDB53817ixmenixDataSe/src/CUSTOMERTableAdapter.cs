#pragma warning disable 1591

namespace ReportViewer.DB_53817_ixmenixDataSetCustomerTableAdapters {
    
    
    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.ComponentModel.DataObjectAttribute(true)]
    [global::System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" +
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
    public partial class CUSTOMERTableAdapter : global::System.ComponentModel.Component {
        
        /// <summary>
        /// DataObjectMethodAttribute with Insert and true marks Insert as the default insert
        /// method, which data-binding designers and data source controls look for through
        /// reflection. The method returns the count from ExecuteNonQuery, and every exception from
        /// opening the connection or running the command reaches the caller. Every path through the
        /// body assigns all 53 parameters, so values from an earlier call on the same shared
        /// InsertCommand never carry over into the next insert.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Insert, true)]
        public virtual int Insert(string ACCT, double? ROUTE, string NAME, string ADDRESS1, string ADDRESS2, string CITY, string STATE, string ZIP, string PHONE, string NAMEB, string ADDRESS1B, string ADDRESS2B, string CITYB, string STATEB, string ZIPB, string PHONEB, bool CASH, string MINIMUM, System.DateTime? OPENDATE, string STOP, System.DateTime? LASTTRANS, string CARD, string DISCOUNT, string CATAGORY, bool ACCOUNT, string COMMENT, string GANDL, string BACCT, System.DateTime? LASTTRAN, string SPENT, double? ITEMS, double? TICKETS, double? LARGEST, string TEST, bool CLHOTEL, string DCLASS, System.DateTime? BDATE, bool TAX, string AROFF, string DUE, string LASTPAY, double? PAYAMT, bool WHOLESALE, string PRIMEKEY, string Z, double? YTDTOTAL, string YTDTICKETS, int? STORE, bool? ISACTIVE, bool? LOYALTY, bool? VIP, int? PRICELEVEL, decimal? DEPOSIT) {
            // Parameters are set by index, not by name, so index 0 must stay bound to the first
            // placeholder of the insert command text, index 1 to the second, and so on. Reordering
            // the arguments or the command's parameter list without the other would write values
            // into the wrong columns. A null string is written as DBNull.Value, so the column gets
            // SQL NULL. An empty string is not null and is stored as an empty string.
            if ((ACCT == null)) {
                this.Adapter.InsertCommand.Parameters[0].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[0].Value = ((string)(ACCT));
            }
            // Nullable value types are tested with HasValue rather than compared to null. For
            // example, ROUTE = 3.5 stores the boxed double 3.5 in parameter 1, while ROUTE = null
            // stores DBNull.Value. The same pattern repeats for every double?, DateTime?, int?,
            // bool? and decimal? argument below.
            if ((ROUTE.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[1].Value = ((double)(ROUTE.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[1].Value = global::System.DBNull.Value;
            }
            if ((NAME == null)) {
                this.Adapter.InsertCommand.Parameters[2].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[2].Value = ((string)(NAME));
            }
            if ((ADDRESS1 == null)) {
                this.Adapter.InsertCommand.Parameters[3].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[3].Value = ((string)(ADDRESS1));
            }
            if ((ADDRESS2 == null)) {
                this.Adapter.InsertCommand.Parameters[4].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[4].Value = ((string)(ADDRESS2));
            }
            if ((CITY == null)) {
                this.Adapter.InsertCommand.Parameters[5].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[5].Value = ((string)(CITY));
            }
            if ((STATE == null)) {
                this.Adapter.InsertCommand.Parameters[6].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[6].Value = ((string)(STATE));
            }
            if ((ZIP == null)) {
                this.Adapter.InsertCommand.Parameters[7].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[7].Value = ((string)(ZIP));
            }
            if ((PHONE == null)) {
                this.Adapter.InsertCommand.Parameters[8].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[8].Value = ((string)(PHONE));
            }
            if ((NAMEB == null)) {
                this.Adapter.InsertCommand.Parameters[9].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[9].Value = ((string)(NAMEB));
            }
            if ((ADDRESS1B == null)) {
                this.Adapter.InsertCommand.Parameters[10].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[10].Value = ((string)(ADDRESS1B));
            }
            if ((ADDRESS2B == null)) {
                this.Adapter.InsertCommand.Parameters[11].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[11].Value = ((string)(ADDRESS2B));
            }
            if ((CITYB == null)) {
                this.Adapter.InsertCommand.Parameters[12].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[12].Value = ((string)(CITYB));
            }
            if ((STATEB == null)) {
                this.Adapter.InsertCommand.Parameters[13].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[13].Value = ((string)(STATEB));
            }
            if ((ZIPB == null)) {
                this.Adapter.InsertCommand.Parameters[14].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[14].Value = ((string)(ZIPB));
            }
            if ((PHONEB == null)) {
                this.Adapter.InsertCommand.Parameters[15].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[15].Value = ((string)(PHONEB));
            }
            // CASH is a plain bool, so it has no null branch and is always written. Passing false
            // stores false, never NULL, so this method cannot put NULL in the column bound to
            // parameter 16.
            this.Adapter.InsertCommand.Parameters[16].Value = ((bool)(CASH));
            if ((MINIMUM == null)) {
                this.Adapter.InsertCommand.Parameters[17].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[17].Value = ((string)(MINIMUM));
            }
            // An OPENDATE without a value becomes NULL. It is not replaced by DateTime.MinValue or
            // any other default date.
            if ((OPENDATE.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[18].Value = ((System.DateTime)(OPENDATE.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[18].Value = global::System.DBNull.Value;
            }
            if ((STOP == null)) {
                this.Adapter.InsertCommand.Parameters[19].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[19].Value = ((string)(STOP));
            }
            if ((LASTTRANS.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[20].Value = ((System.DateTime)(LASTTRANS.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[20].Value = global::System.DBNull.Value;
            }
            if ((CARD == null)) {
                this.Adapter.InsertCommand.Parameters[21].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[21].Value = ((string)(CARD));
            }
            if ((DISCOUNT == null)) {
                this.Adapter.InsertCommand.Parameters[22].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[22].Value = ((string)(DISCOUNT));
            }
            if ((CATAGORY == null)) {
                this.Adapter.InsertCommand.Parameters[23].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[23].Value = ((string)(CATAGORY));
            }
            // ACCOUNT, like CASH, is a non-nullable bool and is written directly to parameter 24
            // on every call.
            this.Adapter.InsertCommand.Parameters[24].Value = ((bool)(ACCOUNT));
            if ((COMMENT == null)) {
                this.Adapter.InsertCommand.Parameters[25].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[25].Value = ((string)(COMMENT));
            }
            if ((GANDL == null)) {
                this.Adapter.InsertCommand.Parameters[26].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[26].Value = ((string)(GANDL));
            }
            if ((BACCT == null)) {
                this.Adapter.InsertCommand.Parameters[27].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[27].Value = ((string)(BACCT));
            }
            // LASTTRAN and LASTTRANS are separate arguments bound to parameters 28 and 20. Mixing
            // them up changes which column receives the date.
            if ((LASTTRAN.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[28].Value = ((System.DateTime)(LASTTRAN.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[28].Value = global::System.DBNull.Value;
            }
            if ((SPENT == null)) {
                this.Adapter.InsertCommand.Parameters[29].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[29].Value = ((string)(SPENT));
            }
            // ITEMS, TICKETS and LARGEST are double? and go into parameters 30 to 32. The name
            // SPENT just above is a string argument, so whatever text it holds is passed unchanged
            // to parameter 29.
            if ((ITEMS.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[30].Value = ((double)(ITEMS.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[30].Value = global::System.DBNull.Value;
            }
            if ((TICKETS.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[31].Value = ((double)(TICKETS.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[31].Value = global::System.DBNull.Value;
            }
            if ((LARGEST.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[32].Value = ((double)(LARGEST.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[32].Value = global::System.DBNull.Value;
            }
            if ((TEST == null)) {
                this.Adapter.InsertCommand.Parameters[33].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[33].Value = ((string)(TEST));
            }
            // CLHOTEL is another non-nullable bool, always written to parameter 34.
            this.Adapter.InsertCommand.Parameters[34].Value = ((bool)(CLHOTEL));
            if ((DCLASS == null)) {
                this.Adapter.InsertCommand.Parameters[35].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[35].Value = ((string)(DCLASS));
            }
            if ((BDATE.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[36].Value = ((System.DateTime)(BDATE.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[36].Value = global::System.DBNull.Value;
            }
            // TAX is a non-nullable bool and always fills parameter 37.
            this.Adapter.InsertCommand.Parameters[37].Value = ((bool)(TAX));
            if ((AROFF == null)) {
                this.Adapter.InsertCommand.Parameters[38].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[38].Value = ((string)(AROFF));
            }
            if ((DUE == null)) {
                this.Adapter.InsertCommand.Parameters[39].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[39].Value = ((string)(DUE));
            }
            if ((LASTPAY == null)) {
                this.Adapter.InsertCommand.Parameters[40].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[40].Value = ((string)(LASTPAY));
            }
            // PAYAMT is a double? while the neighbouring DUE and LASTPAY are strings. Only PAYAMT
            // is passed as a number, and DUE and LASTPAY are handed to the provider as text.
            if ((PAYAMT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[41].Value = ((double)(PAYAMT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[41].Value = global::System.DBNull.Value;
            }
            // WHOLESALE is the last plain bool argument. It is written to parameter 42 without a
            // null check.
            this.Adapter.InsertCommand.Parameters[42].Value = ((bool)(WHOLESALE));
            if ((PRIMEKEY == null)) {
                this.Adapter.InsertCommand.Parameters[43].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[43].Value = ((string)(PRIMEKEY));
            }
            // Z is a string argument bound to parameter 44 and follows the same null-to-DBNull
            // rule as the other strings.
            if ((Z == null)) {
                this.Adapter.InsertCommand.Parameters[44].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[44].Value = ((string)(Z));
            }
            if ((YTDTOTAL.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[45].Value = ((double)(YTDTOTAL.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[45].Value = global::System.DBNull.Value;
            }
            if ((YTDTICKETS == null)) {
                this.Adapter.InsertCommand.Parameters[46].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[46].Value = ((string)(YTDTICKETS));
            }
            // STORE is int?, so an absent store number becomes NULL in parameter 47 rather than 0.
            if ((STORE.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[47].Value = ((int)(STORE.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[47].Value = global::System.DBNull.Value;
            }
            // ISACTIVE, LOYALTY and VIP are bool?, unlike CASH, ACCOUNT, CLHOTEL, TAX and
            // WHOLESALE. These three can be stored as NULL, true or false.
            if ((ISACTIVE.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[48].Value = ((bool)(ISACTIVE.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[48].Value = global::System.DBNull.Value;
            }
            if ((LOYALTY.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[49].Value = ((bool)(LOYALTY.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[49].Value = global::System.DBNull.Value;
            }
            if ((VIP.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[50].Value = ((bool)(VIP.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[50].Value = global::System.DBNull.Value;
            }
            // PRICELEVEL is int?, so an absent price level becomes NULL in parameter 51 rather
            // than 0.
            if ((PRICELEVEL.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[51].Value = ((int)(PRICELEVEL.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[51].Value = global::System.DBNull.Value;
            }
            // DEPOSIT stays a decimal, so its exact decimal value reaches parameter 52 without the
            // rounding a conversion to double could bring.
            if ((DEPOSIT.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[52].Value = ((decimal)(DEPOSIT.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[52].Value = global::System.DBNull.Value;
            }
            // The state is saved before anything is opened. The finally block uses it to tell a
            // connection this method opened apart from one the caller already had open.
            global::System.Data.ConnectionState previousConnectionState = this.Adapter.InsertCommand.Connection.State;
            // ConnectionState is a flags enum, so the test masks out the Open bit. A connection
            // whose state is Open combined with Executing or Fetching still counts as open and is
            // not opened a second time.
            if (((this.Adapter.InsertCommand.Connection.State & global::System.Data.ConnectionState.Open) 
                        != global::System.Data.ConnectionState.Open)) {
                // Calling Open on an already open connection would throw. The check above is what
                // keeps repeated inserts on a caller-opened connection working.
                this.Adapter.InsertCommand.Connection.Open();
            }
            int returnValue;
            try {
                // ExecuteNonQuery returns the number of rows affected as the provider reports it.
                // That number is what Insert returns. If the statement fails, the exception skips
                // the assignment and propagates after the finally block runs.
                returnValue = this.Adapter.InsertCommand.ExecuteNonQuery();
            }
            finally {
                // The connection is closed only if it was Closed before the call. A caller that
                // opened the connection itself, for example to run several inserts in a row, finds
                // it still open afterwards. A call that found it closed leaves it closed, even
                // when the insert throws.
                if ((previousConnectionState == global::System.Data.ConnectionState.Closed)) {
                    this.Adapter.InsertCommand.Connection.Close();
                }
            }
            // Reaching this line means ExecuteNonQuery completed, so returnValue always holds the
            // affected-row count here.
            return returnValue;
        }
    }
}

#pragma warning restore 1591
