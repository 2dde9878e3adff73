/*
 * Gives each row of the Task table typed read and write properties, one for each column cell,
 * instead of the untyped object indexer of DataRow. Every getter takes the column object from the
 * tableTask field, reads the cell through the DataRow indexer and casts it to the property's CLR
 * type. When the cell holds DBNull.Value that cast throws InvalidCastException, which the getter
 * rethrows as a StrongTypingException naming the column and table. Every setter hands the value
 * straight back to the same indexer, so the row's change tracking and the table's column events
 * apply. The properties share no state beyond the row and its table, and there is no required call
 * order except that a cell must hold a value before it is read.
 */
namespace ProjectServerTests.projectWS {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class TaskRow : global::System.Data.DataRow {

            /// <summary>
            /// TASK_ACT_COST maps one cell of this row to a double. The column object is fetched
            /// from tableTask on each access rather than being cached in the row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_COST {
                // The getter has no fallback value, so an empty cell can never come back as 0.
                // Callers that expect empty cells should test this.IsNull with the same column
                // first.
                get {
                    try {
                        // The indexer returns the cell boxed as object, and the (double) cast is
                        // an unboxing conversion that succeeds only for a boxed double. A stored
                        // 12.5 comes back as 12.5, while DBNull.Value raises InvalidCastException.
                        // On a deleted row the indexer throws DeletedRowInaccessibleException,
                        // which this catch does not intercept.
                        return ((double)(this[this.tableTask.TASK_ACT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wrapping gives callers one exception type for a failed read.
                        // StrongTypingException is a DataException, and the original
                        // InvalidCastException is kept as the inner exception.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                // The setter does no checking of its own. The double is boxed and passed to the
                // DataRow indexer, so any exception from the row, such as ReadOnlyException for a
                // read-only column, reaches the caller unchanged.
                set {
                    // Writing through the indexer lets the DataRow record the change: an Unchanged
                    // row becomes Modified and the table raises its column-changing and
                    // column-changed events. Inside BeginEdit the value stays proposed until
                    // EndEdit.
                    this[this.tableTask.TASK_ACT_COSTColumn] = value;
                }
            }

            /// <summary>
            /// Same read/write pattern as TASK_ACT_COST, on its own column. A stored 0 is a real
            /// value and is returned as 0; only DBNull.Value makes the getter throw.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message text is fixed for each property and names both column and
                        // table. Once the exception leaves this row, that text is the only thing
                        // that identifies which cell failed.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_OVT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_OVT_COSTColumn] = value;
                }
            }

            /// <summary>
            /// Reads and writes the TASK_REM_COST cell as a double with no rounding or range check.
            /// Negative values and NaN pass through the setter as given, subject only to what the
            /// column itself accepts.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_REM_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // Each setter writes exactly one cell, so changing this cost does not touch
                    // TASK_ACT_COST or any other column in the row.
                    this[this.tableTask.TASK_REM_COSTColumn] = value;
                }
            }

            /// <summary>
            /// As with the other double members, the result depends only on this row's own cell.
            /// Nothing here combines it with TASK_REM_COST or any other column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_REM_OVT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_OVT_COSTColumn] = value;
                }
            }

            /// <summary>
            /// Exposes an int column with no clamping or validation in the setter, so any Int32
            /// value is stored exactly as passed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PHY_PCT_COMP {
                get {
                    try {
                        // The (int) unboxing succeeds only on a boxed Int32. A cell holding 40
                        // returns 40, while DBNull.Value fails and is rethrown below.
                        return ((int)(this[this.tableTask.TASK_PHY_PCT_COMPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PHY_PCT_COMP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PHY_PCT_COMPColumn] = value;
                }
            }

            /// <summary>
            /// Plain int accessor. The number is not mapped to any enum here, so callers receive
            /// and store the raw integer.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_EVMETHOD {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_EVMETHODColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_EVMETHOD\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_EVMETHODColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. Nothing here keeps it consistent with TASK_OUTLINE_NUM, so setting one
            /// never updates the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_OUTLINE_LEVEL {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_OUTLINE_LEVELColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_OUTLINE_LEVEL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OUTLINE_LEVELColumn] = value;
                }
            }

            /// <summary>
            /// For a string column the cast is a reference conversion rather than an unboxing. A
            /// stored string comes back as the same object, and DBNull.Value, which is not a
            /// string, raises the InvalidCastException caught below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_OUTLINE_NUM {
                get {
                    try {
                        return ((string)(this[this.tableTask.TASK_OUTLINE_NUMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // A string column also throws on DBNull instead of returning null, so
                        // callers cannot rely on a null check to detect an empty cell.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_OUTLINE_NUM\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OUTLINE_NUMColumn] = value;
                }
            }

            /// <summary>
            /// Guid accessor. Guid is a value type, so the getter cannot return null for an empty
            /// cell and throws instead; the setter boxes the Guid before storing it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Guid TASK_CAL_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableTask.TASK_CAL_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_CAL_UID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CAL_UIDColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. The getter only unboxes and does no conversion, so the stored
            /// Kind and time of day come back unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_START_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_START_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_START_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_START_DATEColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor, read and written independently of TASK_START_DATE. Changing either one
            /// triggers no recalculation of the other here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_START_VAR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_START_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_START_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_START_VARColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor with no ordering check against TASK_START_DATE. The setter will
            /// store a finish that is earlier than the start if it is given one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_FINISH_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_FINISH_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_FINISH_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FINISH_DATEColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor following the same pattern. Unboxing needs a boxed Int32, and a DBNull
            /// cell ends in StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_FINISH_VAR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_FINISH_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_FINISH_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FINISH_VARColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. Reading it while the cell is still DBNull is an error rather than
            /// a default value, so fill the cell before any read.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_RESUME_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_RESUME_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_RESUME_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_RESUME_DATEColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor that does not pair up with TASK_RESUME_DATE. Each property in this
            /// row touches exactly one cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_STOP_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_STOP_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_STOP_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_STOP_DATEColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. Because of DebuggerNonUserCode, a debugger using Just My Code
            /// treats this try block as framework code and reports the StrongTypingException at the
            /// calling frame.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_PRELEVELED_START {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_PRELEVELED_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PRELEVELED_START\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PRELEVELED_STARTColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor with the same get/throw/set shape. There is no ordering check
            /// against TASK_PRELEVELED_START.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_PRELEVELED_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_PRELEVELED_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PRELEVELED_FINISH\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PRELEVELED_FINISHColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. The getter returns the stored value exactly and derives nothing
            /// from other dates in the row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_EARLY_START {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_EARLY_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_EARLY_START\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_EARLY_STARTColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. Like its neighbours, setting it leaves every other column
            /// untouched.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_EARLY_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_EARLY_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_EARLY_FINISH\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_EARLY_FINISHColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. A DBNull cell makes the read throw, carrying this column's name
            /// in the message.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_LATE_START {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_LATE_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_LATE_START\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LATE_STARTColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. The setter boxes the DateTime and relies on the DataRow to accept
            /// or reject it for the column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_LATE_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_LATE_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_LATE_FINISH\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LATE_FINISHColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor on the TB_START column. It behaves the same as the TASK_ date
            /// properties but uses its own column object.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TB_START {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TB_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TB_START\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TB_STARTColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor on TB_FINISH. It is independent of TB_START, with no check that
            /// the finish follows the start.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TB_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TB_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TB_FINISH\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TB_FINISHColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor on TB_COST. Reading returns the stored double unchanged, for example
            /// 250.75 stays 250.75.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TB_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TB_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TB_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TB_COSTColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor on TB_WORK. It is kept separate from TB_COST, and nothing here
            /// relates the two values.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TB_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TB_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TB_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TB_WORKColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor on TB_DUR. Nothing here ties it to TB_START, TB_FINISH or TB_DUR_FMT.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TB_DUR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TB_DURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TB_DUR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TB_DURColumn] = value;
                }
            }

            /// <summary>
            /// The only short property in this set. Unboxing needs a boxed Int16, so a cell holding
            /// Int16 7 returns 7, and the setter boxes the short as given.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TB_DUR_FMT {
                get {
                    try {
                        return ((short)(this[this.tableTask.TB_DUR_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // DBNull.Value cannot be unboxed to short, so an empty cell fails here
                        // like the other value-type columns.
                        throw new global::System.Data.StrongTypingException("The value for column \'TB_DUR_FMT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TB_DUR_FMTColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor. The value is stored and read as given, with nothing computed from
            /// other columns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_BCWS {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_BCWSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_BCWS\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_BCWSColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor. Like TASK_BCWS, it is an independent cell that the setter
            /// overwrites directly.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_BCWP {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_BCWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_BCWP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_BCWPColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor. None of TASK_BCWS, TASK_BCWP or TASK_ACWP is derived from another
            /// here; each is its own cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACWP {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACWP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACWPColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. A negative value is stored and returned as is, since neither getter
            /// nor setter checks the sign.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_FREE_SLACK {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_FREE_SLACKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_FREE_SLACK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FREE_SLACKColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor, independent of TASK_FREE_SLACK. Each property reads and writes only
            /// its own column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_TOTAL_SLACK {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_TOTAL_SLACKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_TOTAL_SLACK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_TOTAL_SLACKColumn] = value;
                }
            }

            /// <summary>
            /// Bool accessor. Because bool is a value type, an empty cell cannot read as false and
            /// ends in StrongTypingException instead. A DBNull cell can be told apart from false
            /// only by IsNull or by catching the exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_HAS_LINKED_FIELDS {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_HAS_LINKED_FIELDSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_HAS_LINKED_FIELDS\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_HAS_LINKED_FIELDSColumn] = value;
                }
            }

            /// <summary>
            /// String accessor. The text is returned as stored, with no parsing or validation of
            /// its structure.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_WBS {
                get {
                    try {
                        return ((string)(this[this.tableTask.TASK_WBSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_WBS\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_WBSColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor on AddPosition. Its casing differs from the TASK_ columns, but it
            /// follows the same get/throw/set pattern.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int AddPosition {
                get {
                    try {
                        return ((int)(this[this.tableTask.AddPositionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AddPosition\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.AddPositionColumn] = value;
                }
            }

            /// <summary>
            /// Guid accessor on AddAfterTaskUID. Reading an empty cell throws rather than returning
            /// a default Guid.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid AddAfterTaskUID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableTask.AddAfterTaskUIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AddAfterTaskUID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.AddAfterTaskUIDColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. The raw number is passed through, not converted to any enum.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DurationType {
                get {
                    try {
                        return ((int)(this[this.tableTask.DurationTypeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DurationType\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.DurationTypeColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. The setter stores the given number without any check on its range.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int WOBJ_DOC_REF_CNT {
                get {
                    try {
                        return ((int)(this[this.tableTask.WOBJ_DOC_REF_CNTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WOBJ_DOC_REF_CNT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.WOBJ_DOC_REF_CNTColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor on its own column, independent of the other WOBJ_ counters.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int WOBJ_ISSUE_REF_CNT {
                get {
                    try {
                        return ((int)(this[this.tableTask.WOBJ_ISSUE_REF_CNTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WOBJ_ISSUE_REF_CNT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.WOBJ_ISSUE_REF_CNTColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. A DBNull cell fails the (int) unboxing and is reported through
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int WOBJ_RISK_REF_CNT {
                get {
                    try {
                        return ((int)(this[this.tableTask.WOBJ_RISK_REF_CNTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WOBJ_RISK_REF_CNT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.WOBJ_RISK_REF_CNTColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. Like the other three WOBJ_ counters, nothing here increments or totals
            /// it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int WOBJ_OTHER_REF_CNT {
                get {
                    try {
                        return ((int)(this[this.tableTask.WOBJ_OTHER_REF_CNTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WOBJ_OTHER_REF_CNT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.WOBJ_OTHER_REF_CNTColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. Nothing here sets this cell automatically, so it holds whatever
            /// was loaded or assigned.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime CREATED_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.CREATED_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CREATED_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.CREATED_DATEColumn] = value;
                }
            }

            /// <summary>
            /// DateTime accessor. Setting other properties on this row does not update MOD_DATE;
            /// only this setter writes it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime MOD_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.MOD_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MOD_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.MOD_DATEColumn] = value;
                }
            }

            /// <summary>
            /// String accessor stored in the Task row itself. Writing it changes only this row's
            /// cell, never any other row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_NAME {
                get {
                    try {
                        return ((string)(this[this.tableTask.PROJ_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_NAME\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.PROJ_NAMEColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor that returns and stores the raw number, with no mapping applied.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableTask.PROJ_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_TYPE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.PROJ_TYPEColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. The value is not used to format any cost in these properties; the
            /// double costs are returned unrounded.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_DIGITS {
                get {
                    try {
                        return ((int)(this[this.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_DIGITS\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor that stores and returns the raw number, with no mapping or range check.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_POSITION {
                get {
                    try {
                        return ((int)(this[this.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_POSITION\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn] = value;
                }
            }

            /// <summary>
            /// String accessor. Like the other string columns, an empty cell throws instead of
            /// returning null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_OPT_CURRENCY_SYMBOL {
                get {
                    try {
                        return ((string)(this[this.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_SYMBOL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn] = value;
                }
            }

            /// <summary>
            /// Guid accessor. The getter returns the stored Guid and throws on DBNull, like
            /// TASK_CAL_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Guid TASK_EXT_PROJ_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableTask.TASK_EXT_PROJ_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_EXT_PROJ_UID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_EXT_PROJ_UIDColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor. There is no link to TASK_ACT_COST or TASK_REM_COST; each cost is a
            /// separate cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_BUDGET_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_BUDGET_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_BUDGET_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_BUDGET_COSTColumn] = value;
                }
            }

            /// <summary>
            /// Ordinary bool column accessor. It returns only the stored flag and does not test
            /// whether any cells are DBNull. Like every other property here, it throws when its own
            /// cell is DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_NULL {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_NULLColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_NULL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_NULLColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor on a cell that is separate from TASK_BUDGET_COST; the setter writes
            /// only this column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_BUDGET_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_BUDGET_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_BUDGET_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_BUDGET_WORKColumn] = value;
                }
            }

            /// <summary>
            /// String accessor. The setter passes the text to the DataRow without trimming or
            /// checking it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_CONTACT {
                get {
                    try {
                        return ((string)(this[this.tableTask.TASK_CONTACTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_CONTACT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CONTACTColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor. The getter returns the stored value and computes nothing from other
            /// cost columns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_COST_VAR {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_COST_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_COST_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_COST_VARColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor. The value is returned exactly as stored, and nothing in this
            /// accessor derives it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_CPI {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_CPIColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_CPI\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CPIColumn] = value;
                }
            }

            /// <summary>
            /// Double accessor. Reading a DBNull cell throws, and reading a stored negative value
            /// returns it unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_CV {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_CVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_CV\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CVColumn] = value;
                }
            }

            /// <summary>
            /// Its casing differs from its neighbours, but it follows the same pattern through the
            /// TaskCVPColumn column object with an (int) unboxing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TaskCVP {
                get {
                    try {
                        return ((int)(this[this.tableTask.TaskCVPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TaskCVP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TaskCVPColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. It is read and written independently of TASK_FREE_SLACK and
            /// TASK_TOTAL_SLACK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_START_SLACK {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_START_SLACKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_START_SLACK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_START_SLACKColumn] = value;
                }
            }

            /// <summary>
            /// Int accessor. Nothing here keeps it in step with TASK_START_SLACK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_FINISH_SLACK {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_FINISH_SLACKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_FINISH_SLACK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FINISH_SLACKColumn] = value;
                }
            }

            /// <summary>
            /// String accessor. The setter accepts any text, and any length limit comes from the
            /// column when the DataRow stores the value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_HYPERLINK_FRIENDLY_NAME {
                get {
                    try {
                        return ((string)(this[this.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_HYPERLINK_FRIENDLY_NAME\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn] = value;
                }
            }

            /// <summary>
            /// String accessor that mirrors TASK_HYPERLINK_FRIENDLY_NAME. Neither property checks
            /// or changes the other's cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_HYPERLINK_ADDRESS {
                get {
                    try {
                        // As with every getter in this row, a DBNull cell leads to the
                        // StrongTypingException below.
                        return ((string)(this[this.tableTask.TASK_HYPERLINK_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_HYPERLINK_ADDRESS\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_HYPERLINK_ADDRESSColumn] = value;
                }
            }
        }
    }
}
