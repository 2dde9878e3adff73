/*
 * Wraps the cells of one row of the Project table in typed properties, so callers read and write
 * project fields as string, bool, int, short, double, DateTime or Guid instead of object. Every
 * property follows one path: the getter passes the column object held by tableProject to the
 * DataRow indexer and casts the boxed result, and the setter hands the value back through the same
 * indexer. A cell holding DBNull cannot be cast to these types, so each getter turns the resulting
 * InvalidCastException into a StrongTypingException that names the column. Writes go through
 * DataRow, so its validation, change events and row-state tracking apply to every assignment made
 * here.
 */
namespace ProjectServerTests.projectWS {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        public partial class ProjectRow : global::System.Data.DataRow {

            /// <summary>
            /// Getter and setter both use the same column object from tableProject, so they always
            /// address the same cell. DebuggerNonUserCode marks the member as non-user code, so the
            /// debugger steps over it when Just My Code is on.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string CAL_NAME {
                get {
                    try {
                        // The indexer returns the row's default version. That is the proposed
                        // value while the row is in edit mode and the current value otherwise. The
                        // cast to string fails when the stored object is not a string, as with
                        // DBNull.Value.
                        return ((string)(this[this.tableProject.CAL_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The original InvalidCastException is kept as the inner exception, so the
                        // failed cast stays visible. A caller that expects missing values can test
                        // the row's IsNull for the column before reading, instead of catching this
                        // exception.
                        throw new global::System.Data.StrongTypingException("The value for column \'CAL_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Assigning through the indexer raises the table's ColumnChanging and
                    // ColumnChanged events and moves an Unchanged row to Modified. On a deleted
                    // row the assignment throws DeletedRowInaccessibleException and stores
                    // nothing.
                    this[this.tableProject.CAL_NAMEColumn] = value;
                }
            }

            /// <summary>
            /// Same string pattern as CAL_NAME. Example: a row whose PROJ_PROP_CATEGORY cell holds
            /// DBNull.Value throws StrongTypingException here rather than returning null, because
            /// the reference cast of DBNull.Value to string is invalid.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_PROP_CATEGORY {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_PROP_CATEGORYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Only InvalidCastException is caught. Other failures from the indexer,
                        // such as DeletedRowInaccessibleException when reading a deleted row, pass
                        // through to the caller unchanged.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_CATEGORY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // If the column has a MaxLength, a longer string is rejected with an
                    // ArgumentException during this assignment.
                    this[this.tableProject.PROJ_PROP_CATEGORYColumn] = value;
                }
            }

            /// <summary>
            /// Reads and writes PROJ_PROP_COMPANY as text. Like the other string properties it has
            /// no path that returns null, so optional text must be tested with IsNull before it is
            /// read.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_PROP_COMPANY {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_PROP_COMPANYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_COMPANY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Between BeginEdit and EndEdit this assignment changes only the proposed
                    // version. CancelEdit discards it, and the getter then returns the earlier
                    // value again.
                    this[this.tableProject.PROJ_PROP_COMPANYColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_PROP_KEYWORDS {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_PROP_KEYWORDSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The exception type is the same for every property, so this fixed
                        // message, which names the column and table Project, is what tells a log
                        // reader which field was empty.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_KEYWORDS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // If the column is marked ReadOnly, this assignment can throw
                    // ReadOnlyException instead of storing the value.
                    this[this.tableProject.PROJ_PROP_KEYWORDSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_PROP_MANAGER {
                get {
                    try {
                        // Reading never changes RowState or raises events; only the setter side
                        // affects the row's change tracking.
                        return ((string)(this[this.tableProject.PROJ_PROP_MANAGERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_MANAGER\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The setter takes a string, so the value reaches the indexer already typed
                    // and the column has nothing to convert.
                    this[this.tableProject.PROJ_PROP_MANAGERColumn] = value;
                }
            }

            /// <summary>
            /// PROJ_PROP_SUBJECT follows the same path. Code that reads many string fields from one
            /// row should test each one with IsNull, because a single DBNull cell stops the whole
            /// sequence with an exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_PROP_SUBJECT {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_PROP_SUBJECTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_SUBJECT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_PROP_SUBJECTColumn] = value;
                }
            }

            /// <summary>
            /// For PROJ_PROP_TITLE the catch block changes only the exception type and message. The
            /// row is not modified and the stored DBNull stays in place.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_PROP_TITLE {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_PROP_TITLEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_TITLE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // While the DataSet's EnforceConstraints is false, unique and foreign-key
                    // checks for this assignment wait until it is set back to true.
                    this[this.tableProject.PROJ_PROP_TITLEColumn] = value;
                }
            }

            /// <summary>
            /// The cell stores a boxed Boolean. Unboxing DBNull fails, so a missing flag is
            /// reported as an exception and is never read as false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_CALC_ACT_COSTS {
                get {
                    try {
                        // The bool unboxing needs the stored object to be exactly a Boolean. For a
                        // filled cell to read successfully, the column's DataType must be Boolean.
                        return ((bool)(this[this.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CALC_ACT_COSTS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn] = value;
                }
            }

            /// <summary>
            /// Example: after PROJ_OPT_CRITICAL_SLACK_LIMIT = 0, the cell holds a boxed 0 and the
            /// getter returns 0. Only a DBNull cell makes the getter throw, so zero and missing
            /// stay distinguishable.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CRITICAL_SLACK_LIMIT {
                get {
                    try {
                        // Unboxing to int succeeds only for a boxed Int32. A boxed Int16 or Int64
                        // in the cell would also raise InvalidCastException and would surface with
                        // the same DBNull message.
                        return ((int)(this[this.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CRITICAL_SLACK_LIMIT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn] = value;
                }
            }

            /// <summary>
            /// PROJ_OPT_CURRENCY_DIGITS returns the stored int exactly as held. No default such as
            /// 0 is substituted for an empty cell; the StrongTypingException reaches the caller
            /// instead.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_DIGITS {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_DIGITS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // ColumnChanging is raised before the value is stored. A handler there sees
                    // the value in ProposedValue and may replace it, or throw to stop the
                    // assignment.
                    this[this.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn] = value;
                }
            }

            /// <summary>
            /// No range check is applied here; any int assigned to PROJ_OPT_CURRENCY_POSITION is
            /// stored as given.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_POSITION {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_POSITION\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Each setter writes one column only. Changing PROJ_OPT_CURRENCY_POSITION
                    // leaves the currency symbol and code cells untouched.
                    this[this.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_OPT_CURRENCY_SYMBOL {
                get {
                    try {
                        // A filled string cell is returned unchanged, with no trimming, padding or
                        // formatting.
                        return ((string)(this[this.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_SYMBOL\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_OPT_CURRENCY_CODE {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_OPT_CURRENCY_CODEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // StrongTypingException derives from System.Data.DataException, so a
                        // handler that catches DataException also catches this failure.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_CODE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_CURRENCY_CODEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message literal is split with + across two lines. The pieces are
                        // constants, so the resulting text has the same form as the single-literal
                        // messages.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN\' in table \'Project\' is DB" +
                                "Null.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn] = value;
                }
            }

            /// <summary>
            /// The cell is unboxed as System.DateTime. A DBNull cell throws instead of yielding
            /// DateTime.MinValue, so callers cannot mistake a missing date for the earliest date.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_INFO_CURRENT_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_CURRENT_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_CURRENT_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // This setter does no time-zone conversion of its own; the DateTime is handed
                    // to the indexer as received.
                    this[this.tableProject.PROJ_INFO_CURRENT_DATEColumn] = value;
                }
            }

            /// <summary>
            /// Example: assigning new DateTime(0) stores DateTime.MinValue. The getter returns that
            /// as a real value, not as missing, because only DBNull triggers the exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_OPT_DEF_FINISH_TIME {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_FINISH_TIME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_DEF_FIX_COST_ACCRUAL {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // This is another split literal that joins into the usual message text.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_FIX_COST_ACCRUAL\' in table \'Project\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    // Example: storing 3 boxes it as Int32 3, and a later read unboxes it back to
                    // 3. Within BeginEdit the read already sees 3 before EndEdit, because the
                    // default version is the proposed one.
                    this[this.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn] = value;
                }
            }

            /// <summary>
            /// A stored NaN or infinity is a real double and is returned; only DBNull is reported
            /// as missing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double PROJ_OPT_DEF_OVT_RATE {
                get {
                    try {
                        return ((double)(this[this.tableProject.PROJ_OPT_DEF_OVT_RATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_OVT_RATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The double is stored without rounding; a value such as 0.1 reads back as the
                    // same binary double.
                    this[this.tableProject.PROJ_OPT_DEF_OVT_RATEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double PROJ_OPT_DEF_STD_RATE {
                get {
                    try {
                        // Unboxing to double requires a boxed Double. A decimal or float object in
                        // the cell would fail the cast.
                        return ((double)(this[this.tableProject.PROJ_OPT_DEF_STD_RATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_STD_RATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_DEF_STD_RATEColumn] = value;
                }
            }

            /// <summary>
            /// PROJ_OPT_DEF_START_TIME uses the same DateTime path as PROJ_OPT_DEF_FINISH_TIME. The
            /// setters do not compare the two, so a start later than the finish is stored without
            /// complaint.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_OPT_DEF_START_TIME {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_OPT_DEF_START_TIMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_START_TIME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_DEF_START_TIMEColumn] = value;
                }
            }

            /// <summary>
            /// This property gives the number no meaning of its own and applies no check; any int
            /// is stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_DEF_TASK_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_TASK_TYPE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn] = value;
                }
            }

            /// <summary>
            /// A DBNull cell throws on read, but assigning an int through this setter works
            /// normally and makes later reads succeed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int WPROJ_TRACKING_METHOD {
                get {
                    try {
                        return ((int)(this[this.tableProject.WPROJ_TRACKING_METHODColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_TRACKING_METHOD\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.WPROJ_TRACKING_METHODColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_DUR_ENTRY_FMT {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DUR_ENTRY_FMT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writing this column never touches PROJ_OPT_WORK_ENTRY_FMT; the two int cells
                    // are independent.
                    this[this.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn] = value;
                }
            }

            /// <summary>
            /// PROJ_INFO_FINISH_DATE and PROJ_INFO_START_DATE are separate cells with no ordering
            /// check here, so a finish date before the start date is accepted.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_INFO_FINISH_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_FINISH_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_FINISH_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_INFO_FINISH_DATEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_HONOR_CONSTRAINTS {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Catching InvalidCastException instead of testing IsNull first keeps the
                        // filled-cell path to one indexer lookup and one unboxing.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_HONOR_CONSTRAINTS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_MULT_CRITICAL_PATHS {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The trailing empty literal adds no characters, so the message ends with
                        // "DBNull." as in the other properties.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MULT_CRITICAL_PATHS\' in table \'Project\' is DBNull." +
                                "", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_INFO_SCHED_FROM {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_INFO_SCHED_FROMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_SCHED_FROM\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // After this flag is set on a row that belongs to a DataSet, HasChanges
                    // reports true until AcceptChanges or RejectChanges.
                    this[this.tableProject.PROJ_INFO_SCHED_FROMColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_SPLIT_IN_PROGRESS {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SPLIT_IN_PROGRESS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_SPREAD_ACT_COSTS {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SPREAD_ACT_COSTS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn] = value;
                }
            }

            /// <summary>
            /// PROJ_OPT_SPREAD_ACT_COSTS and PROJ_OPT_SPREAD_PCT_COMP are independent cells;
            /// setting one does not set the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_SPREAD_PCT_COMP {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SPREAD_PCT_COMP\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn] = value;
                }
            }

            /// <summary>
            /// After an assignment here, RejectChanges on the row restores the original
            /// PROJ_INFO_START_DATE, because the row keeps its original version until
            /// AcceptChanges.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_INFO_START_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_START_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_START_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_INFO_START_DATEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_INFO_STATUS_DATE {
                get {
                    try {
                        // The returned DateTime is a copy of the stored struct, so changing the
                        // caller's variable does not change the cell.
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_STATUS_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_STATUS_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_INFO_STATUS_DATEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_TASK_UPDATES_RES {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_TASK_UPDATES_RES\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // ColumnChanged is raised after the value is stored, so table handlers already
                    // see the new flag when it fires.
                    this[this.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_WORK_ENTRY_FMT {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_WORK_ENTRY_FMT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Example: after PROJ_OPT_WORK_ENTRY_FMT = 2 on one row, the getter returns 2
                    // for that row. Other rows of the table keep their own cells and are not
                    // affected.
                    this[this.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_NEW_TASK_EST {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_NEW_TASK_ESTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_NEW_TASK_EST\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_NEW_TASK_ESTColumn] = value;
                }
            }

            /// <summary>
            /// The flag is kept per row, so each Project row read or written through this property
            /// has its own independent value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_PROTECTED_ACTUALS_SYNCH {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROTECTED_ACTUALS_SYNCH\' in table \'Project\' is DBNull." +
                                "", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn] = value;
                }
            }

            /// <summary>
            /// The cell must hold a boxed Int16 for this unboxing to succeed. A boxed Int32 of the
            /// same number would still throw InvalidCastException and be reported with the DBNull
            /// message.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ProjectOptionDefaultOvertimeRateFormat {
                get {
                    try {
                        return ((short)(this[this.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ProjectOptionDefaultOvertimeRateFormat\' in table \'Project\' i" +
                                "s DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ProjectOptionDefaultStandardRateFormat {
                get {
                    try {
                        return ((short)(this[this.tableProject.ProjectOptionDefaultStandardRateFormatColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ProjectOptionDefaultStandardRateFormat\' in table \'Project\'" +
                                " is DBNull.", e);
                    }
                }
                // The setter takes a short, so an int such as 40000 needs an explicit cast to be
                // assigned. In an unchecked context that cast wraps it to -25536 (40000 - 65536),
                // which is then stored as is.
                set {
                    this[this.tableProject.ProjectOptionDefaultStandardRateFormatColumn] = value;
                }
            }

            /// <summary>
            /// No range check happens here; any short value assigned is stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short PROJ_OPT_FY_START_MONTH {
                get {
                    try {
                        return ((short)(this[this.tableProject.PROJ_OPT_FY_START_MONTHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_FY_START_MONTH\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_FY_START_MONTHColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_FY_USE_START_YR {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_FY_USE_START_YRColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_FY_USE_START_YR\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_FY_USE_START_YRColumn] = value;
                }
            }

            /// <summary>
            /// Example: setting PROJ_OPT_MINUTES_PER_DAY = 480 stores 480 in this cell only.
            /// PROJ_OPT_MINUTES_PER_WEEK keeps whatever it held, since neither setter derives one
            /// value from the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_MINUTES_PER_DAY {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MINUTES_PER_DAY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_MINUTES_PER_WEEK {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MINUTES_PER_WEEK\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn] = value;
                }
            }

            /// <summary>
            /// Example: a value of 20 read here comes back as Int16 20. No relation to the
            /// minutes-per-day or minutes-per-week cells is checked or computed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short PROJ_OPT_DAYS_PER_MONTH {
                get {
                    try {
                        return ((short)(this[this.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DAYS_PER_MONTH\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn] = value;
                }
            }

            /// <summary>
            /// The four PROJ_OPT_MOVE flags are separate cells. This class enforces no combination
            /// among them, so any mix of true and false is stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_MOVE_ACTUAL_IF_LATER {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_ACTUAL_IF_LATER\' in table \'Project\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_MOVE_ACTUAL_TO_STATUS {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_ACTUAL_TO_STATUS\' in table \'Project\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_MOVE_REMAINING_IF_EARLIER {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_REMAINING_IF_EARLIER\' in table \'Project\' is " +
                                "DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_MOVE_REMAINING_TO_STATUS {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_REMAINING_TO_STATUS\' in table \'Project\' is" +
                                " DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool PROJ_OPT_SHOW_EST_DUR {
                get {
                    try {
                        return ((bool)(this[this.tableProject.PROJ_OPT_SHOW_EST_DURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SHOW_EST_DUR\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_SHOW_EST_DURColumn] = value;
                }
            }

            /// <summary>
            /// Any short value is accepted here; the setter does not check it against a range of
            /// weekdays.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short PROJ_OPT_WEEK_START_DAY {
                get {
                    try {
                        return ((short)(this[this.tableProject.PROJ_OPT_WEEK_START_DAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_WEEK_START_DAY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_OPT_WEEK_START_DAYColumn] = value;
                }
            }

            /// <summary>
            /// The cell is unboxed as System.Guid. A DBNull cell throws rather than producing some
            /// Guid value, so a missing identifier is never returned as if it were present.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid WPROJ_ISSUE_LIST_NAME {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProject.WPROJ_ISSUE_LIST_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_ISSUE_LIST_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.WPROJ_ISSUE_LIST_NAMEColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid WPROJ_RISK_LIST_NAME {
                get {
                    try {
                        // Guid unboxing yields a copy of the value, so the returned Guid is
                        // unaffected by later writes to the cell.
                        return ((global::System.Guid)(this[this.tableProject.WPROJ_RISK_LIST_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_RISK_LIST_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.WPROJ_RISK_LIST_NAMEColumn] = value;
                }
            }

            /// <summary>
            /// WPROJ_STS_SUBWEB_NAME is text like the other string properties; a filled cell is
            /// returned as stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WPROJ_STS_SUBWEB_NAME {
                get {
                    try {
                        return ((string)(this[this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_STS_SUBWEB_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn] = value;
                }
            }

            /// <summary>
            /// Guids compare by value. If a unique constraint covers this column, two rows holding
            /// the same Guid make the assignment fail with a ConstraintException while constraints
            /// are enforced.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid WSTS_SERVER_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProject.WSTS_SERVER_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WSTS_SERVER_UID\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.WSTS_SERVER_UIDColumn] = value;
                }
            }
        }
    }
}
