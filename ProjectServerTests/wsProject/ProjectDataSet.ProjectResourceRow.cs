#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class ProjectResourceRow : global::System.Data.DataRow {

            /// <summary>
            /// DebuggerNonUserCode marks each accessor below as non-user code, so a debugger with
            /// Just My Code enabled steps over them instead of into them.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACT_COST {
                // The column is looked up through the row's tableProjectResource member as a
                // DataColumn object, so the row must use that table's schema, and no column-name
                // lookup happens on each call.
                get {
                    try {
                        // The indexer returns the current cell as object and the cast unboxes it.
                        // Unboxing to double works only on a boxed double: a cell holding 42.5
                        // returns 42.5, while a DBNull cell throws InvalidCastException. On a
                        // Deleted row the indexer throws DeletedRowInaccessibleException, which
                        // the catch below does not intercept.
                        return ((double)(this[this.tableProjectResource.RES_ACT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Rethrows the cast failure as StrongTypingException and keeps the
                        // original as its inner exception. The column and table names in the
                        // message are literal text and do not follow any later change to the
                        // column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACT_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                // The setter takes a non-nullable double, so this property can never put DBNull
                // into the cell; a cleared cell can come only from a direct DBNull assignment
                // through the row indexer.
                set {
                    // The indexer boxes the double and hands it to the column, raises the table's
                    // ColumnChanging and ColumnChanged events, and moves an Unchanged row to
                    // Modified when no edit is in progress.
                    this[this.tableProjectResource.RES_ACT_COSTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACT_OVT_COST {
                get {
                    try {
                        // Same unbox-or-wrap path as RES_ACT_COST; the two cells are stored
                        // separately and nothing here adds one into the other.
                        return ((double)(this[this.tableProjectResource.RES_ACT_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACT_OVT_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ACT_OVT_COSTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REM_COST {
                get {
                    try {
                        // No value is derived on read: RES_REM_COST returns whatever was last
                        // stored, even if RES_ACT_COST was changed afterwards.
                        return ((double)(this[this.tableProjectResource.RES_REM_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_REM_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_REM_COSTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REM_OVT_COST {
                get {
                    try {
                        // Reads only its own cell; writing RES_REM_COST or RES_ACT_OVT_COST does
                        // not alter what this getter returns.
                        return ((double)(this[this.tableProjectResource.RES_REM_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_REM_OVT_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_REM_OVT_COSTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_WORK {
                get {
                    try {
                        // Each work cell stands alone. Setting RES_ACT_WORK to 8 and RES_REM_WORK
                        // to 32 leaves RES_WORK at its earlier value rather than 40, because no
                        // accessor in this class sums them.
                        return ((double)(this[this.tableProjectResource.RES_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // This setter passes any double to the row indexer, negative numbers, NaN and
                    // infinities included; it applies no range check of its own.
                    this[this.tableProjectResource.RES_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_ACT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACT_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ACT_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACT_OVT_WORK {
                get {
                    try {
                        // Like the other double getters, a value that was never assigned and is
                        // still DBNull makes this read throw rather than return 0.
                        return ((double)(this[this.tableProjectResource.RES_ACT_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACT_OVT_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ACT_OVT_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_OVT_WORK {
                get {
                    try {
                        // Reads the stored double as is; it is not recomputed from
                        // RES_ACT_OVT_WORK or RES_REM_OVT_WORK.
                        return ((double)(this[this.tableProjectResource.RES_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_OVT_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_OVT_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REM_WORK {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_REM_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_REM_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_REM_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REM_OVT_WORK {
                get {
                    try {
                        // Same pattern; the message literal repeats this exact column name, so an
                        // exception here tells which of the many work cells held DBNull.
                        return ((double)(this[this.tableProjectResource.RES_REM_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_REM_OVT_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_REM_OVT_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REG_WORK {
                get {
                    try {
                        // RES_REG_WORK is kept as its own cell; nothing here derives it from
                        // RES_WORK minus the overtime cells.
                        return ((double)(this[this.tableProjectResource.RES_REG_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_REG_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_REG_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short RES_ACCRUE_AT {
                get {
                    try {
                        // The cast unboxes to short, so the read succeeds only when the stored
                        // object is a boxed Int16. The catch treats every InvalidCastException
                        // from this cast alike and reports it with the DBNull message.
                        return ((short)(this[this.tableProjectResource.RES_ACCRUE_ATColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACCRUE_AT\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // The short argument is boxed as Int16 before the row indexer stores it.
                    this[this.tableProjectResource.RES_ACCRUE_ATColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_AVAIL_FROM {
                get {
                    try {
                        // Returns the stored DateTime unchanged; this accessor performs no
                        // time-zone conversion of its own.
                        return ((global::System.DateTime)(this[this.tableProjectResource.RES_AVAIL_FROMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_AVAIL_FROM\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // Nothing here ties RES_AVAIL_FROM to RES_AVAIL_TO. Each setter writes only
                    // its own cell, so these accessors store a from-date later than the to-date as
                    // given.
                    this[this.tableProjectResource.RES_AVAIL_FROMColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_AVAIL_TO {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProjectResource.RES_AVAIL_TOColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_AVAIL_TO\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_AVAIL_TOColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_MAX_UNITS {
                get {
                    try {
                        // Any double is passed through, for example 0.5 or 3; the getter returns
                        // the stored number and does not compare it with the work cells.
                        return ((double)(this[this.tableProjectResource.RES_MAX_UNITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_MAX_UNITS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_MAX_UNITSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_HAS_NOTES {
                get {
                    try {
                        // A DBNull cell throws here instead of reading as false. A caller that
                        // wants unset to count as false must catch StrongTypingException or test
                        // the cell for DBNull first.
                        return ((bool)(this[this.tableProjectResource.RES_HAS_NOTESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_HAS_NOTES\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HAS_NOTESColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WRES_ACCOUNT {
                get {
                    try {
                        // An empty string is a stored value and returns normally. Only a
                        // non-string object such as DBNull fails, because casting it to string
                        // throws InvalidCastException.
                        return ((string)(this[this.tableProjectResource.WRES_ACCOUNTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WRES_ACCOUNT\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // The text is handed to the row indexer as passed; this setter does not trim
                    // it or check its format.
                    this[this.tableProjectResource.WRES_ACCOUNTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WRES_EMAIL {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.WRES_EMAILColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WRES_EMAIL\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.WRES_EMAILColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_ASSN_START {
                get {
                    try {
                        // Reading RES_ASSN_START does not consult RES_AVAIL_FROM or RES_AVAIL_TO;
                        // assignment dates and availability dates are separate cells with no check
                        // between them.
                        return ((global::System.DateTime)(this[this.tableProjectResource.RES_ASSN_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ASSN_START\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ASSN_STARTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_ASSN_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProjectResource.RES_ASSN_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ASSN_FINISH\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // Like RES_ASSN_START, this stores any DateTime, including one earlier than
                    // the start date.
                    this[this.tableProjectResource.RES_ASSN_FINISHColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACWP {
                get {
                    try {
                        // RES_ACWP, RES_BCWP and RES_BCWS are each read straight from their own
                        // cells; none is calculated from the cost or work values in this class.
                        return ((double)(this[this.tableProjectResource.RES_ACWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACWP\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ACWPColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_BCWP {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_BCWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_BCWP\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_BCWPColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_BCWS {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_BCWSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_BCWS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_BCWSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_PCT_WORK_COMPLETE {
                get {
                    try {
                        // Unboxes to int. The setter has no range check, so 150 or -5 is passed to
                        // the row indexer unchanged.
                        return ((int)(this[this.tableProjectResource.RES_PCT_WORK_COMPLETEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_PCT_WORK_COMPLETE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_PCT_WORK_COMPLETEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_CAN_LEVEL {
                get {
                    try {
                        // Same bool pattern as RES_HAS_NOTES: an unset cell throws rather than
                        // reading as false.
                        return ((bool)(this[this.tableProjectResource.RES_CAN_LEVELColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_CAN_LEVEL\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_CAN_LEVELColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_HAS_LINKED_FIELDS {
                get {
                    try {
                        return ((bool)(this[this.tableProjectResource.RES_HAS_LINKED_FIELDSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_HAS_LINKED_FIELDS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HAS_LINKED_FIELDSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_IS_OVERALLOCATED {
                get {
                    try {
                        // The flag is a stored cell, not worked out from RES_MAX_UNITS or the work
                        // cells, so it changes only when this setter or other code writes it.
                        return ((bool)(this[this.tableProjectResource.RES_IS_OVERALLOCATEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_IS_OVERALLOCATED\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_IS_OVERALLOCATEDColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_IS_ENTERPRISE_RESOURCE {
                get {
                    try {
                        return ((bool)(this[this.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_IS_ENTERPRISE_RESOURCE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_DEF_ASSN_OWNER {
                get {
                    try {
                        // A Guid cell unboxes directly. Like the other value-type properties, the
                        // getter has no way to return a no-value marker, so DBNull surfaces only
                        // as StrongTypingException.
                        return ((global::System.Guid)(this[this.tableProjectResource.RES_DEF_ASSN_OWNERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_DEF_ASSN_OWNER\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_DEF_ASSN_OWNERColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ResourceIsBudget {
                get {
                    try {
                        // The mixed-case name is kept both in the column lookup and in the message
                        // literal, so errors name the column exactly as declared.
                        return ((bool)(this[this.tableProjectResource.ResourceIsBudgetColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ResourceIsBudget\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.ResourceIsBudgetColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_BUDGET_COST {
                get {
                    try {
                        // Budget cost and budget work are separate cells. Writing RES_BUDGET_COST
                        // leaves RES_BUDGET_WORK and ResourceIsBudget as they were.
                        return ((double)(this[this.tableProjectResource.RES_BUDGET_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_BUDGET_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_BUDGET_COSTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_BUDGET_WORK {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_BUDGET_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_BUDGET_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_BUDGET_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_COST_CENTER {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_COST_CENTERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_COST_CENTER\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_COST_CENTERColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_NAME {
                get {
                    try {
                        // Project-level values such as PROJ_NAME and the currency options are
                        // cells of this resource row. Setting them here changes only this row, not
                        // other rows that carry the same project name.
                        return ((string)(this[this.tableProjectResource.PROJ_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_NAME\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.PROJ_NAMEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_DIGITS {
                get {
                    try {
                        // Stored as a plain int with no range check, for example 2 reads back as
                        // 2. Nothing in this class formats any cost with it.
                        return ((int)(this[this.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_DIGITS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_POSITION {
                get {
                    try {
                        // The int is returned as stored; this class gives its values no meaning
                        // and does not check them.
                        return ((int)(this[this.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_POSITION\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_OPT_CURRENCY_SYMBOL {
                get {
                    try {
                        // Returned as stored, with no link to PROJ_OPT_CURRENCY_POSITION or
                        // PROJ_OPT_CURRENCY_DIGITS in this code.
                        return ((string)(this[this.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_SYMBOL\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_NOTES {
                get {
                    try {
                        // RES_NOTES and RES_HAS_NOTES are independent cells: writing text here
                        // does not set RES_HAS_NOTES to true, and clearing one leaves the other.
                        return ((string)(this[this.tableProjectResource.RES_NOTESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_NOTES\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_NOTESColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_COST_VAR {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_COST_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_COST_VAR\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_COST_VARColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_CV {
                get {
                    try {
                        // A stored value, not a computed one. After RES_BCWP is set to 100 and
                        // RES_ACWP to 80, RES_CV still reads whatever was last written to it.
                        return ((double)(this[this.tableProjectResource.RES_CVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_CV\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_CVColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ResourceIsGeneric {
                get {
                    try {
                        return ((bool)(this[this.tableProjectResource.ResourceIsGenericColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ResourceIsGeneric\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.ResourceIsGenericColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_SV {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_SVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_SV\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_SVColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_VAC {
                get {
                    try {
                        // Like RES_CV and RES_SV, RES_VAC is read from its own cell and is not
                        // refreshed when the budget or cost cells change.
                        return ((double)(this[this.tableProjectResource.RES_VACColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_VAC\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_VACColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_WORK_VAR {
                get {
                    try {
                        // RES_WORK_VAR is not recomputed when RES_WORK or RB_BASE_WORK change;
                        // reading it returns the last stored double.
                        return ((double)(this[this.tableProjectResource.RES_WORK_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_WORK_VAR\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_WORK_VARColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RB_BASE_WORK {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RB_BASE_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RB_BASE_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RB_BASE_WORKColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RB_BASE_COST {
                get {
                    try {
                        // Uses the same unbox-or-wrap path. The message names the table
                        // ProjectResource even though the column name starts with RB_, because
                        // every message literal in this class uses that table name.
                        return ((double)(this[this.tableProjectResource.RB_BASE_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RB_BASE_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RB_BASE_COSTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime MOD_DATE {
                get {
                    try {
                        // MOD_DATE is an ordinary cell. The other setters in this class never
                        // touch it, so changing RES_WORK leaves MOD_DATE as it was until it is
                        // written here.
                        return ((global::System.DateTime)(this[this.tableProjectResource.MOD_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MOD_DATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.MOD_DATEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime CREATED_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProjectResource.CREATED_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CREATED_DATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // Stores any DateTime. Nothing here keeps CREATED_DATE earlier than MOD_DATE,
                    // or fixed once written.
                    this[this.tableProjectResource.CREATED_DATEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_AD_GUIDNull() {
                // IsNull with a DataColumn checks whether the current value is DBNull and returns
                // the answer without throwing, which the typed getters do not offer. A new row
                // whose column default was left as DBNull returns true.
                return this.IsNull(this.tableProjectResource.RES_AD_GUIDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_AD_GUIDNull() {
                // Convert.DBNull is the same object as DBNull.Value. The assignment goes through
                // the same indexer as the setters, so it raises ColumnChanging and ColumnChanged
                // and marks an Unchanged row Modified.
                this[this.tableProjectResource.RES_AD_GUIDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_NAMENull() {
                return this.IsNull(this.tableProjectResource.RES_NAMEColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_NAMENull() {
                // Clears only RES_NAME; every other cell of the row keeps its value.
                this[this.tableProjectResource.RES_NAMEColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_IDNull() {
                return this.IsNull(this.tableProjectResource.RES_IDColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_IDNull() {
                // After this call succeeds, IsRES_IDNull returns true until a non-null value is
                // written to RES_ID again.
                this[this.tableProjectResource.RES_IDColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_INITIALSNull() {
                return this.IsNull(this.tableProjectResource.RES_INITIALSColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_INITIALSNull() {
                this[this.tableProjectResource.RES_INITIALSColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_PHONETICSNull() {
                return this.IsNull(this.tableProjectResource.RES_PHONETICSColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_PHONETICSNull() {
                this[this.tableProjectResource.RES_PHONETICSColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_CODENull() {
                // Returns true only for DBNull. An empty string or zero stored in RES_CODE counts
                // as a value and gives false.
                return this.IsNull(this.tableProjectResource.RES_CODEColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_CODENull() {
                this[this.tableProjectResource.RES_CODEColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_GROUPNull() {
                return this.IsNull(this.tableProjectResource.RES_GROUPColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_GROUPNull() {
                this[this.tableProjectResource.RES_GROUPColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HYPERLINK_ADDRESSNull() {
                // Tests RES_HYPERLINK_ADDRESS alone. RES_HYPERLINK_FRIENDLY_NAME and
                // RES_HYPERLINK_SUB_ADDRESS each have their own pair below and can be null while
                // this one is set.
                return this.IsNull(this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HYPERLINK_ADDRESSNull() {
                this[this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HYPERLINK_FRIENDLY_NAMENull() {
                return this.IsNull(this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HYPERLINK_FRIENDLY_NAMENull() {
                // Resets only the friendly-name cell; the address and sub-address cells are left
                // untouched.
                this[this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HYPERLINK_SUB_ADDRESSNull() {
                return this.IsNull(this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HYPERLINK_SUB_ADDRESSNull() {
                this[this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_TYPENull() {
                // Checks the RES_TYPE cell through the same table column object as the other
                // checks, so it reads the row's current version, not the original one.
                return this.IsNull(this.tableProjectResource.RES_TYPEColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_TYPENull() {
                this[this.tableProjectResource.RES_TYPEColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BOOKING_TYPENull() {
                return this.IsNull(this.tableProjectResource.RES_BOOKING_TYPEColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BOOKING_TYPENull() {
                // Sets RES_BOOKING_TYPE to DBNull; a later IsRES_BOOKING_TYPENull call then
                // returns true.
                this[this.tableProjectResource.RES_BOOKING_TYPEColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_MATERIAL_LABELNull() {
                return this.IsNull(this.tableProjectResource.RES_MATERIAL_LABELColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_MATERIAL_LABELNull() {
                this[this.tableProjectResource.RES_MATERIAL_LABELColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_STD_RATENull() {
                // RES_STD_RATE and RES_STD_RATE_FMT are tested and cleared separately, so a row
                // can hold a format cell with a DBNull rate, or the reverse.
                return this.IsNull(this.tableProjectResource.RES_STD_RATEColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_STD_RATENull() {
                this[this.tableProjectResource.RES_STD_RATEColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_STD_RATE_FMTNull() {
                return this.IsNull(this.tableProjectResource.RES_STD_RATE_FMTColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_STD_RATE_FMTNull() {
                // Last of the reset methods. Like the others it writes one cell and leaves the
                // rest of the row as it was.
                this[this.tableProjectResource.RES_STD_RATE_FMTColumn] = global::System.Convert.DBNull;
            }
        }
    }
}

#pragma warning restore 1591
