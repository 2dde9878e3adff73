/*
 * Exposes the cells of one ProjectResource row as typed properties, plus paired null tests and
 * null setters for another group of columns. Each getter reads a cell through the DataRow indexer,
 * using a column object taken from tableProjectResource, and unboxes it to the property's type.
 * When the cell holds DBNull.Value, the cast throws InvalidCastException, and the getter rethrows
 * it as a StrongTypingException that names the column. Each setter writes through the same
 * indexer, so the row's normal change tracking and column validation apply. Code that may meet
 * empty cells should test them first with an IsXNull method or DataRow.IsNull, and store emptiness
 * with a SetXNull method.
 */
namespace ProjectServerTests.projectWS {
    using System;
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class ProjectResourceRow : global::System.Data.DataRow {
            
            /// <summary>
            /// DebuggerNonUserCode marks each accessor as non-user code, so a debugger set to Just
            /// My Code steps over it. The RES_ACT_COST getter has no fallback value. A cell holding
            /// 12.5 returns 12.5, but an empty cell throws instead of returning 0.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACT_COST {
                get {
                    try {
                        // Indexing by the DataColumn object rather than by the column name skips a
                        // name lookup on every read. The unboxing cast succeeds only when the
                        // stored object is a boxed double.
                        return ((double)(this[this.tableProjectResource.RES_ACT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Passing the original exception as the inner exception keeps the stack of
                        // the failed cast available to anyone catching StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACT_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                // The write goes through the DataRow indexer, so column change events fire. A row
                // already in a table in the Unchanged state becomes Modified, unless an edit
                // opened by BeginEdit is still pending.
                set {
                    this[this.tableProjectResource.RES_ACT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_ACT_OVT_COST follows the same read and write path as RES_ACT_COST. An empty cell
            /// surfaces as StrongTypingException, never as zero, so sums over many rows need a null
            /// test per row or they stop at the first empty cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACT_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_ACT_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The column name is written into the message by hand, so renaming the
                        // property or column does not change this text.
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACT_OVT_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ACT_OVT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_REM_COST unboxes to double. Reading an empty cell throws, so code that compares
            /// this value with another cost of the same row should check both cells for DBNull
            /// first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REM_COST {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_REM_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_REM_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // Assigning a double here replaces any DBNull in the cell. The only way back
                    // to an empty cell is to assign DBNull.Value through the indexer, because this
                    // setter's parameter cannot hold it.
                    this[this.tableProjectResource.RES_REM_COSTColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_REM_OVT_COST, read as double. As with the other double properties in this class,
            /// a cell that is present but boxed as a different numeric type would also fail the
            /// unboxing and reach the same catch block.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REM_OVT_COST {
                get {
                    try {
                        // The cast (double)object is an unboxing, not a numeric conversion. A
                        // boxed float or int would throw here, even though its value would fit in
                        // a double.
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
            
            /// <summary>
            /// RES_WORK returns the double stored in its cell. For example, a cell set to 480.0
            /// returns 480.0 unchanged, because no unit conversion happens in this class.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_WORK {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_WORK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_ACT_WORK uses the same pattern. The getter is the only place where an empty cell
            /// is detected, so code that only writes this column never meets the
            /// StrongTypingException.
            /// </summary>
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
            
            /// <summary>
            /// RES_ACT_OVT_WORK, a double column read through tableProjectResource. Two rows of
            /// different tables would use different column objects, which is why the column is
            /// taken from this row's own table reference.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACT_OVT_WORK {
                get {
                    try {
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
            
            /// <summary>
            /// RES_OVT_WORK reads and writes one double cell. A setter call with the same value the
            /// cell already holds still goes through the indexer, so change events still run.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_OVT_WORK {
                get {
                    try {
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
            
            /// <summary>
            /// RES_REM_WORK, a double column. After a caller sets it, a later read returns exactly
            /// the assigned double, unless the column changes the value on assignment.
            /// </summary>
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
            
            /// <summary>
            /// RES_REM_OVT_WORK follows the shared double pattern. An empty cell raises
            /// StrongTypingException, with the original cast failure as its inner exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REM_OVT_WORK {
                get {
                    try {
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
            
            /// <summary>
            /// RES_REG_WORK, a double column with the same empty-cell rule. No relationship to the
            /// other work columns is computed or enforced in this class; each cell is read and
            /// written on its own.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_REG_WORK {
                get {
                    try {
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
            
            /// <summary>
            /// RES_ACCRUE_AT is read as short, the only short property shown here. The stored
            /// object must be a boxed Int16. A cell holding 3 as Int16 returns 3, while the same
            /// number boxed as Int32 would throw.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short RES_ACCRUE_AT {
                get {
                    try {
                        // The short cast is an unboxing like the double casts elsewhere in the
                        // class, so DBNull and any other boxed type both end in the catch block
                        // below.
                        return ((short)(this[this.tableProjectResource.RES_ACCRUE_ATColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ACCRUE_AT\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // The short value is boxed as Int16 when it is stored.
                    this[this.tableProjectResource.RES_ACCRUE_ATColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_AVAIL_FROM unboxes to System.DateTime. DateTime has no null, so an empty cell
            /// cannot come back as DateTime.MinValue; it throws instead. Test with DataRow.IsNull
            /// on the column first when the cell may be empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_AVAIL_FROM {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProjectResource.RES_AVAIL_FROMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_AVAIL_FROM\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_AVAIL_FROMColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_AVAIL_TO is read and written like RES_AVAIL_FROM. This class never checks the
            /// order of the two dates, so a row may hold a value here earlier than its
            /// RES_AVAIL_FROM.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_AVAIL_TO {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProjectResource.RES_AVAIL_TOColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_AVAIL_TO\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // The DateTime, including its Kind, is handed to the indexer. Any handling of
                    // time zones depends on how the column is configured, not on this setter.
                    this[this.tableProjectResource.RES_AVAIL_TOColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_MAX_UNITS returns the stored double as is. No range or sign check is made on
            /// read or on write, so zero or negative values pass through this property unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_MAX_UNITS {
                get {
                    try {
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

            /// <summary>
            /// RES_HAS_NOTES is read as bool. An empty cell throws rather than reading as false, so
            /// a true or false answer here always means a value was stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_HAS_NOTES {
                get {
                    try {
                        // The bool cast unboxes, so the cell must hold a boxed Boolean, not a
                        // number such as 0 or 1.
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

            /// <summary>
            /// WRES_ACCOUNT is a string column. Casting DBNull.Value to string throws
            /// InvalidCastException, because DBNull is not a string, so an empty cell throws here
            /// instead of returning null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WRES_ACCOUNT {
                get {
                    try {
                        // A string cast of a real string object succeeds whatever its length, so
                        // only a non-string object, such as DBNull, reaches the catch.
                        return ((string)(this[this.tableProjectResource.WRES_ACCOUNTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'WRES_ACCOUNT\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.WRES_ACCOUNTColumn] = value;
                }
            }
            
            /// <summary>
            /// WRES_EMAIL, a string column read with the same cast. No format check is applied on
            /// read or write; any string is stored as given.
            /// </summary>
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
                    // The string reference is handed to the indexer as is. Any trimming or
                    // validation happens, if at all, outside this class.
                    this[this.tableProjectResource.WRES_EMAILColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_ASSN_START unboxes to DateTime with the same empty-cell rule as the availability
            /// dates.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_ASSN_START {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProjectResource.RES_ASSN_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ASSN_START\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ASSN_STARTColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_ASSN_FINISH, a DateTime column. Like the other date pairs here, no ordering
            /// against RES_ASSN_START is enforced when either value is set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime RES_ASSN_FINISH {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProjectResource.RES_ASSN_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ASSN_FINISH\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_ASSN_FINISHColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_ACWP returns the double stored in the cell, with no calculation. The value is
            /// whatever was loaded or assigned, so it stays the same until the cell is written
            /// again.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_ACWP {
                get {
                    try {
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
            
            /// <summary>
            /// RES_BCWP, a stored double read with the shared pattern. This class derives nothing
            /// from it and does not update it when related columns change.
            /// </summary>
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
            
            /// <summary>
            /// RES_BCWS, a stored double. An empty cell raises StrongTypingException, so rows
            /// loaded with missing values need a null test before this getter is used in
            /// arithmetic.
            /// </summary>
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
            
            /// <summary>
            /// RES_PCT_WORK_COMPLETE is read as int and needs a boxed Int32 in the cell. No range
            /// is enforced here, so a setter call with 150 or -1 is stored unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_PCT_WORK_COMPLETE {
                get {
                    try {
                        // An int cast fails for a boxed double, such as 50.0, even when the number
                        // is whole, because unboxing does not convert.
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
            
            /// <summary>
            /// RES_CAN_LEVEL, a bool column. The setter boxes the bool, and the getter unboxes it
            /// back. An empty cell is neither true nor false here and throws.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_CAN_LEVEL {
                get {
                    try {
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
            
            /// <summary>
            /// RES_HAS_LINKED_FIELDS uses the same bool pattern. A flag read from a freshly added
            /// row throws if the column has no default and nothing has been assigned yet.
            /// </summary>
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
            
            /// <summary>
            /// RES_IS_OVERALLOCATED is a stored bool. This class does not compute it from work or
            /// unit values; it returns whatever the cell holds.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool RES_IS_OVERALLOCATED {
                get {
                    try {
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
            
            /// <summary>
            /// RES_IS_ENTERPRISE_RESOURCE, a stored bool read and written through
            /// tableProjectResource's column object.
            /// </summary>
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
            
            /// <summary>
            /// RES_DEF_ASSN_OWNER unboxes to System.Guid. Guid.Empty is a real stored value and is
            /// returned normally; only DBNull makes the getter throw.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_DEF_ASSN_OWNER {
                get {
                    try {
                        // Unboxing requires a boxed Guid. A string holding a Guid's text form
                        // would throw InvalidCastException and surface with the DBNull message.
                        return ((System.Guid)(this[this.tableProjectResource.RES_DEF_ASSN_OWNERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_DEF_ASSN_OWNER\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_DEF_ASSN_OWNERColumn] = value;
                }
            }
            
            /// <summary>
            /// ResourceIsBudget uses mixed-case naming, unlike the RES_ columns, but follows the
            /// same bool read and write path and the same empty-cell rule.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ResourceIsBudget {
                get {
                    try {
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
            
            /// <summary>
            /// RES_BUDGET_COST, a stored double with no link checked here to ResourceIsBudget. A
            /// value can be set on any row, whatever that flag holds.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_BUDGET_COST {
                get {
                    try {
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
            
            /// <summary>
            /// RES_BUDGET_WORK, a double column read and written in the shared way.
            /// </summary>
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
            
            /// <summary>
            /// RES_COST_CENTER is a string column, so an empty cell throws on read just as it does
            /// for the numeric columns.
            /// </summary>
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
            
            /// <summary>
            /// PROJ_NAME is read from this row like the resource columns. The property does not
            /// reach any other row or table; it returns only what this row's cell holds.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_NAME {
                get {
                    try {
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
            
            /// <summary>
            /// PROJ_OPT_CURRENCY_DIGITS is read as int. Nothing here limits it to a valid count of
            /// decimal places, and this class never applies it to the cost properties when they are
            /// read.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_DIGITS {
                get {
                    try {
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
            
            /// <summary>
            /// PROJ_OPT_CURRENCY_POSITION, an int column read with unboxing. Its value is stored
            /// and returned without interpretation.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_POSITION {
                get {
                    try {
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
            
            /// <summary>
            /// PROJ_OPT_CURRENCY_SYMBOL, a string column. The cost properties in this class return
            /// raw doubles and do not use this symbol.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_OPT_CURRENCY_SYMBOL {
                get {
                    try {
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

            /// <summary>
            /// RES_NOTES is a string column, separate from the RES_HAS_NOTES flag. Setting one does
            /// not update the other, so the two can disagree on the same row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_NOTES {
                get {
                    try {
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
            
            /// <summary>
            /// RES_COST_VAR, a stored double returned without being derived from the cost columns
            /// of this row.
            /// </summary>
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
            
            /// <summary>
            /// RES_CV, a stored double. Like RES_COST_VAR, it is only read from and written to its
            /// own cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_CV {
                get {
                    try {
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
            
            /// <summary>
            /// ResourceIsGeneric, a bool column with the same read rule as the other flags: a boxed
            /// Boolean is needed, and DBNull throws.
            /// </summary>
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
            
            /// <summary>
            /// RES_SV, a stored double read with the shared unboxing pattern.
            /// </summary>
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
            
            /// <summary>
            /// RES_VAC, a stored double. Negative values are stored and returned as is; no sign
            /// rule applies here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_VAC {
                get {
                    try {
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
            
            /// <summary>
            /// RES_WORK_VAR, a stored double that is not recomputed when RES_WORK or the other work
            /// columns change.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_WORK_VAR {
                get {
                    try {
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
            
            /// <summary>
            /// RB_BASE_WORK, a double column. The RB_ prefix differs from the RES_ columns, but
            /// access goes through the same tableProjectResource column lookup.
            /// </summary>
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
            
            /// <summary>
            /// RB_BASE_COST, a double column read and written like RB_BASE_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RB_BASE_COST {
                get {
                    try {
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
            
            /// <summary>
            /// MOD_DATE is a DateTime column. Nothing in this class stamps it automatically when
            /// other properties are set; it changes only when this setter or other code writes it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime MOD_DATE {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProjectResource.MOD_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MOD_DATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.MOD_DATEColumn] = value;
                }
            }
            
            /// <summary>
            /// CREATED_DATE, a DateTime column. Like MOD_DATE, it is a plain cell with no automatic
            /// value and no ordering check against MOD_DATE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime CREATED_DATE {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProjectResource.CREATED_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CREATED_DATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.CREATED_DATEColumn] = value;
                }
            }
            
            /// <summary>
            /// Returns true when the RES_AD_GUID cell holds DBNull.Value, using DataRow.IsNull.
            /// Calling this before a typed read of the column avoids the StrongTypingException that
            /// an empty cell would cause.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_AD_GUIDNull() {
                return this.IsNull(this.tableProjectResource.RES_AD_GUIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_AD_GUIDNull() {
                // Convert.DBNull is DBNull.Value, so after this call IsRES_AD_GUIDNull returns
                // true. If the column forbids DBNull, the indexer throws NoNullAllowedException
                // instead of storing it.
                this[this.tableProjectResource.RES_AD_GUIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Test for an empty RES_NAME cell. This method never throws for an empty cell, unlike
            /// a typed read of the same column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_NAMENull() {
                return this.IsNull(this.tableProjectResource.RES_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_NAMENull() {
                // Stores DBNull.Value, which is the only way to empty a column whose typed setter
                // takes a value such as a string.
                this[this.tableProjectResource.RES_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// IsRES_IDNull answers from the cell's current value, so it reflects a SetRES_IDNull
            /// call made earlier on the same row at once.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_IDNull() {
                return this.IsNull(this.tableProjectResource.RES_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_IDNull() {
                // Writing DBNull goes through the indexer like any other write, so the row's state
                // and column events change just as they do for a typed assignment.
                this[this.tableProjectResource.RES_IDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_INITIALSNull() {
                // Null test for RES_INITIALS, following the same IsNull pattern as the methods
                // above.
                return this.IsNull(this.tableProjectResource.RES_INITIALSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_INITIALSNull() {
                // Empties RES_INITIALS by storing Convert.DBNull in the cell.
                this[this.tableProjectResource.RES_INITIALSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_PHONETICSNull() {
                // Null test for RES_PHONETICS. Use it as a guard: true means a typed read would
                // throw.
                return this.IsNull(this.tableProjectResource.RES_PHONETICSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_PHONETICSNull() {
                this[this.tableProjectResource.RES_PHONETICSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_CODENull() {
                // Null test for RES_CODE through the column object held by tableProjectResource.
                return this.IsNull(this.tableProjectResource.RES_CODEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_CODENull() {
                this[this.tableProjectResource.RES_CODEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_GROUPNull() {
                // Null test for RES_GROUP. Calling it repeatedly has no side effects; it only
                // reads the cell.
                return this.IsNull(this.tableProjectResource.RES_GROUPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_GROUPNull() {
                // Empties RES_GROUP. Calling it twice leaves the cell as DBNull, and the second
                // call still goes through the indexer.
                this[this.tableProjectResource.RES_GROUPColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HYPERLINK_ADDRESSNull() {
                // Null test for RES_HYPERLINK_ADDRESS. The three hyperlink columns are tested and
                // cleared separately; clearing one leaves the others as they were.
                return this.IsNull(this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HYPERLINK_ADDRESSNull() {
                // Empties only RES_HYPERLINK_ADDRESS. RES_HYPERLINK_FRIENDLY_NAME and
                // RES_HYPERLINK_SUB_ADDRESS need their own Set calls.
                this[this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HYPERLINK_FRIENDLY_NAMENull() {
                // Null test for RES_HYPERLINK_FRIENDLY_NAME.
                return this.IsNull(this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HYPERLINK_FRIENDLY_NAMENull() {
                this[this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HYPERLINK_SUB_ADDRESSNull() {
                // Null test for RES_HYPERLINK_SUB_ADDRESS.
                return this.IsNull(this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HYPERLINK_SUB_ADDRESSNull() {
                this[this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_TYPENull() {
                // Null test for RES_TYPE. An empty cell gives true here, while a typed read of it
                // would throw.
                return this.IsNull(this.tableProjectResource.RES_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_TYPENull() {
                this[this.tableProjectResource.RES_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BOOKING_TYPENull() {
                // Null test for RES_BOOKING_TYPE using DataRow.IsNull on the column object.
                return this.IsNull(this.tableProjectResource.RES_BOOKING_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BOOKING_TYPENull() {
                this[this.tableProjectResource.RES_BOOKING_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_MATERIAL_LABELNull() {
                // Null test for RES_MATERIAL_LABEL.
                return this.IsNull(this.tableProjectResource.RES_MATERIAL_LABELColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_MATERIAL_LABELNull() {
                this[this.tableProjectResource.RES_MATERIAL_LABELColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_STD_RATENull() {
                // Null test for RES_STD_RATE. A stored zero is a value and makes this return
                // false; only DBNull gives true.
                return this.IsNull(this.tableProjectResource.RES_STD_RATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_STD_RATENull() {
                // Empties RES_STD_RATE. This is distinct from storing zero, which
                // IsRES_STD_RATENull would report as not null.
                this[this.tableProjectResource.RES_STD_RATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_STD_RATE_FMTNull() {
                // Null test for RES_STD_RATE_FMT. It is independent of RES_STD_RATE, so either
                // cell may be empty while the other holds a value.
                return this.IsNull(this.tableProjectResource.RES_STD_RATE_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_STD_RATE_FMTNull() {
                // Empties RES_STD_RATE_FMT only; RES_STD_RATE keeps its current value.
                this[this.tableProjectResource.RES_STD_RATE_FMTColumn] = global::System.Convert.DBNull;
            }
        }
    }
}

#pragma warning restore 1591
