/*
 * Gives each Task row of ProjectDataSet typed read and write properties, one per column, each
 * reaching its cell through the DataColumn object held by tableTask. Every getter casts or unboxes
 * the stored object to the property's CLR type. An empty cell holds DBNull, so that cast throws
 * InvalidCastException, and the getter rethrows it as a StrongTypingException that names the
 * column. Every setter boxes the value and passes it to the DataRow indexer, so ADO.NET change
 * tracking, events and column checks happen there. The properties share only the row itself and
 * need no call order, but reading any cell that holds DBNull throws.
 */
namespace ProjectServerTests.wsProject {

    public partial class ProjectDataSet : global::System.Data.DataSet {

        public partial class TaskRow : global::System.Data.DataRow {

            /// <summary>
            /// TASK_ACT_COST maps a double cell. The getter unboxes this[column], which needs an
            /// object that is exactly a boxed double, so a cell holding DBNull fails. A boxed int
            /// such as 5 also fails rather than converting to 5.0. The Just My Code debugger steps
            /// over the member because of the attribute.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_COST {
                get {
                    // The try covers only the read and the cast, so only the unbox failure becomes
                    // a typed exception. Other indexer errors pass through unchanged, such as
                    // reading a deleted row's current version.
                    try {
                        // Indexing by the DataColumn object skips a lookup by name. Outside an
                        // edit the value comes from the row's current version. While BeginEdit is
                        // open it comes from the proposed version.
                        return ((double)(this[this.tableTask.TASK_ACT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // This catch uses the same message for any InvalidCastException. Passing e
                        // as the inner exception keeps the original cast failure and its stack
                        // trace.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                // The DataRow indexer does the work here. It raises the table's column-change
                // events and enforces ReadOnly and constraints. It moves an Unchanged row to
                // Modified at once, or at EndEdit if an edit is open.
                set {
                    // The double is boxed on assignment. Because a double cannot hold DBNull, this
                    // property can fill the cell but never empty it.
                    this[this.tableTask.TASK_ACT_COSTColumn] = value;
                }
            }

            /// <summary>
            /// TASK_ACT_OVT_COST is another double cell with the same pattern. Reading unboxes the
            /// object found through its column on tableTask, and writing boxes the value back into
            /// the same cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_OVT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_OVT_COSTColumn] = value;
                }
            }

            /// <summary>
            /// TASK_REM_COST is a double cell. The setter takes any double, including negative
            /// values, NaN or infinity, and hands it to the indexer without a range check of its
            /// own.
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
                    this[this.tableTask.TASK_REM_COSTColumn] = value;
                }
            }

            /// <summary>
            /// TASK_REM_OVT_COST is a double cell. The getter returns a copy of the unboxed value,
            /// so changing the returned number leaves the row untouched; only the setter writes
            /// back.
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
            /// TASK_PHY_PCT_COMP reads an int cell. The unbox needs a boxed Int32 exactly, so a
            /// boxed long 7 or short 7 stored here throws. It then surfaces as the
            /// StrongTypingException that mentions DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PHY_PCT_COMP {
                get {
                    try {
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
            /// TASK_EVMETHOD exposes the bare int with no mapping to an enum. Callers read and
            /// write the raw number, and the setter passes any Int32 through.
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
            /// TASK_OUTLINE_LEVEL is an int cell with no defaulting in the getter. A cell holding
            /// DBNull throws instead of yielding 0.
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
            /// TASK_OUTLINE_NUM uses a reference cast to string rather than an unbox. DBNull is not
            /// a string, so an empty cell still throws, while any stored string comes back as the
            /// same reference.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_OUTLINE_NUM {
                get {
                    try {
                        // A cast to string does no conversion. A number or other object stored in
                        // this cell throws here just as DBNull does.
                        return ((string)(this[this.tableTask.TASK_OUTLINE_NUMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_OUTLINE_NUM\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OUTLINE_NUMColumn] = value;
                }
            }

            /// <summary>
            /// TASK_CAL_UID unboxes a Guid, copying the 16-byte struct out of the box. A Guid
            /// stored as text is not parsed and throws like an empty cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_CAL_UID {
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
            /// TASK_START_DATE is a DateTime cell. The unboxed value keeps the Kind it was stored
            /// with, and the getter does no time-zone conversion.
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
            /// TASK_START_VAR is an int cell read by unboxing. The setter boxes the full Int32
            /// range, from -2147483648 to 2147483647, without adjustment.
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
            /// TASK_FINISH_DATE is a DateTime cell handled like TASK_START_DATE. The two properties
            /// are independent, so the setters do not compare the dates to each other.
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
            /// TASK_FINISH_VAR is an int cell. Only a boxed Int32 unboxes cleanly; any other stored
            /// type or DBNull ends in the StrongTypingException naming TASK_FINISH_VAR.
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
            /// TASK_RESUME_DATE is a DateTime cell. A cell left as DBNull cannot be read through
            /// this property, so callers must test for DBNull before reading.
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
            /// TASK_STOP_DATE reads and writes a DateTime cell. No relation to TASK_RESUME_DATE or
            /// the other dates is enforced here.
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
                    // The boxed DateTime goes to the indexer as is. Any DateTimeMode handling
                    // belongs to the column, not to this setter.
                    this[this.tableTask.TASK_STOP_DATEColumn] = value;
                }
            }

            /// <summary>
            /// TASK_PRELEVELED_START is a DateTime cell. The getter returns the stored instant
            /// unchanged and throws StrongTypingException when the cell is empty.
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
            /// TASK_PRELEVELED_FINISH is a DateTime cell with the same read and write path as
            /// TASK_PRELEVELED_START, through its own column object.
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
            /// TASK_EARLY_START is a DateTime cell. Each call to the getter unboxes anew, so
            /// reading twice after a set returns the new value, not a cached one.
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
            /// TASK_EARLY_FINISH is a DateTime cell. During an open edit the getter sees the
            /// proposed value just written, not the value from before BeginEdit.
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
            /// TASK_LATE_START is a DateTime cell, read by unboxing and written by boxing. No
            /// ordering against TASK_EARLY_START is checked.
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
            /// TASK_LATE_FINISH is a DateTime cell. A stored DateTimeOffset or text date is not
            /// converted and would throw in the cast.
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
            /// TB_START is a DateTime cell accessed through the TB_STARTColumn object on tableTask.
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
            /// TB_FINISH is a DateTime cell; the setter does not check it against TB_START.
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
            /// TB_COST is a double cell. A decimal stored in the cell cannot be unboxed as double,
            /// so it would throw.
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
            /// TB_WORK is a double cell. Reads return the exact stored bits, with no rounding.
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
            /// TB_DUR is an int cell. It is separate from TB_DUR_FMT, and the getter combines
            /// neither value with the other.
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
            /// TB_DUR_FMT is the only short property shown. The unbox needs a boxed Int16, so a
            /// boxed int 3 in the cell throws. The setter accepts values from -32768 to 32767.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TB_DUR_FMT {
                get {
                    try {
                        // Unboxing goes straight to short with no widening or narrowing. This cast
                        // differs from the int casts elsewhere in this row.
                        return ((short)(this[this.tableTask.TB_DUR_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TB_DUR_FMT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TB_DUR_FMTColumn] = value;
                }
            }

            /// <summary>
            /// TASK_BCWS is a double cell following the common unbox and box path. An empty cell
            /// throws.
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
            /// TASK_BCWP is a double cell, read and written independently of TASK_BCWS and
            /// TASK_ACWP.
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
            /// TASK_ACWP is a double cell. The setter stores the given double without deriving it
            /// from any other column.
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
            /// TASK_FREE_SLACK is an int cell. Negative values are valid Int32 input and pass
            /// through the setter unchanged.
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
            /// TASK_TOTAL_SLACK is an int cell with its own column object. It is not computed from
            /// TASK_FREE_SLACK here.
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
            /// TASK_HAS_LINKED_FIELDS needs a boxed bool. A stored 0 or 1 integer is not coerced to
            /// false or true; it throws like DBNull.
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
            /// TASK_WBS is a string cell, read by reference cast. Unlike the value-type properties,
            /// the returned object is the stored instance.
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
            /// AddPosition is an int cell. The getter returns exactly what the setter boxed, with
            /// no validation of position numbers.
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
            /// AddAfterTaskUID is a Guid cell. The setter always stores a real Guid value, so a
            /// cell written here reads back without throwing.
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
            /// DurationType is an int cell, passed through as a bare number in both directions.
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
            /// WOBJ_DOC_REF_CNT is an int cell. The property neither counts anything nor keeps the
            /// value non-negative.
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
            /// WOBJ_ISSUE_REF_CNT is an int cell with the common unbox-or-throw getter and boxing
            /// setter.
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
            /// WOBJ_RISK_REF_CNT is an int cell, independent of the other WOBJ count properties.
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
            /// WOBJ_OTHER_REF_CNT is an int cell. A boxed long stored here would fail the unbox
            /// even if the number fits in an int.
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
            /// CREATED_DATE is a DateTime cell. The setter writes whatever instant it is given and
            /// does not stamp the current time.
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
            /// MOD_DATE is a DateTime cell. Changing other properties of this row does not update
            /// it, because each setter touches only its own cell.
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
            /// PROJ_NAME is a string cell on the task row, read by reference cast and written
            /// through the indexer.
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
            /// PROJ_TYPE is an int cell, exposed as a bare number.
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
            /// PROJ_OPT_CURRENCY_DIGITS is an int cell. The getter does not apply it to any cost
            /// property; those return raw doubles.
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
            /// PROJ_OPT_CURRENCY_POSITION is an int cell passed through as stored.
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
            /// PROJ_OPT_CURRENCY_SYMBOL is a string cell. It is returned as stored and not applied
            /// to any formatting in this row.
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
            /// TASK_EXT_PROJ_UID is a Guid cell. A DBNull cell and a text value both end in
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_EXT_PROJ_UID {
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
            /// TASK_BUDGET_COST is a double cell, unboxed on read and boxed on write.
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
            /// TASK_IS_NULL is an ordinary bool cell. Its getter and setter touch only this cell
            /// and say nothing about DBNull in other columns. Reading it still throws when this
            /// cell itself holds DBNull.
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
            /// TASK_BUDGET_WORK is a double cell, independent of TASK_BUDGET_COST.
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
            /// TASK_CONTACT is a string cell. The setter does not trim or check the value.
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
            /// TASK_COST_VAR is a double cell storing the value given. It is not derived from the
            /// cost properties above.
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
            /// TASK_CPI is a double cell. No division happens here, so there is no divide-by-zero
            /// handling; the stored number is returned as is.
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
            /// TASK_CV is a double cell that follows the common typed-access pattern.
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
            /// TaskCVP is an int cell. The unbox demands a boxed Int32, so a double stored in this
            /// cell throws.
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
            /// TASK_START_SLACK is an int cell. Negative values are accepted by the setter like any
            /// other Int32.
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
            /// TASK_FINISH_SLACK is an int cell, read and written independently of
            /// TASK_START_SLACK.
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
            /// TASK_HYPERLINK_FRIENDLY_NAME is a string cell returned by reference cast; an empty
            /// cell throws StrongTypingException.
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
            /// TASK_HYPERLINK_ADDRESS is a string cell. Its value is neither checked nor parsed in
            /// either direction.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_HYPERLINK_ADDRESS {
                get {
                    try {
                        return ((string)(this[this.tableTask.TASK_HYPERLINK_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_HYPERLINK_ADDRESS\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // The string reference is stored through the indexer without copying or
                    // validation.
                    this[this.tableTask.TASK_HYPERLINK_ADDRESSColumn] = value;
                }
            }
        }
    }
}
