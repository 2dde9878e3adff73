/*
 * Gives each Assignment row typed read and write access to its columns. Every property getter
 * reads the row's boxed cell through the DataRow indexer, using a column object from
 * tableAssignment, and unboxes or casts it to the property's type. Each setter boxes the value and
 * writes it back through the same indexer. Getters wrapped in try/catch turn an
 * InvalidCastException, which is what unboxing or casting DBNull.Value produces, into a
 * StrongTypingException that names the column and keeps the original as the inner exception;
 * WASSN_LOCKDOWN_BY_MANAGER has no such wrapper. The setters take non-nullable types and so cannot
 * store DBNull; only ASSN_PARENT_UID gets an IsNull test and a way to write DBNull here, and for
 * other columns callers can use DataRow.IsNull.
 */
namespace ProjectServerTests.wsProject {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class AssignmentRow : global::System.Data.DataRow {
            /// <summary>
            /// Every property below has one shape. The getter indexes the row with a DataColumn
            /// object held by tableAssignment, so no lookup by column name happens on each read,
            /// then converts the boxed object to the declared type. The setter writes the value
            /// back through the same indexer. The DebuggerNonUserCode attribute lets a debugger
            /// with Just My Code turned on step over these accessors.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.DateTime ASSN_START_DATE {
                get {
                    try {
                        // Unboxing succeeds only if the stored object is a boxed DateTime.
                        // DBNull.Value, or any other type, fails with InvalidCastException, which
                        // the catch below converts.
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_START_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Any InvalidCastException from the unbox ends up here and gets the DBNull
                        // wording, whatever caused it. The original exception is passed as the
                        // inner exception, so the actual cast failure can still be inspected.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_START_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Writing through the DataRow indexer changes the row's current value and
                    // raises the table's column-changing and column-changed events. Because value
                    // is a non-nullable DateTime, this setter cannot put DBNull back into the
                    // column.
                    this[this.tableAssignment.ASSN_START_DATEColumn] = value;
                }
            }
            /// <summary>
            /// ASSN_FINISH_DATE follows the same pattern as ASSN_START_DATE in its own column.
            /// Nothing in this row checks that the finish date falls on or after the start date.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.DateTime ASSN_FINISH_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_FINISH_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // A DBNull finish date makes this getter throw. Callers that may meet such
                        // a row should test the column with DataRow.IsNull before reading.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_FINISH_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Setting this value leaves ASSN_START_DATE untouched; keeping the two dates
                    // consistent is up to the caller.
                    this[this.tableAssignment.ASSN_FINISH_DATEColumn] = value;
                }
            }
            /// <summary>
            /// AB_WORK is unboxed as a double. A boxed 40.0 comes back as 40.0, but a cell holding
            /// a boxed decimal or int fails to unbox and is reported with the DBNull message by the
            /// catch below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double AB_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.AB_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // An int argument is widened to double at the call site before boxing, so the
                    // column always receives a boxed double from this setter.
                    this[this.tableAssignment.AB_WORKColumn] = value;
                }
            }
            /// <summary>
            /// Same DateTime pattern as ASSN_START_DATE, applied to the AB_START column. The AB_
            /// and ASSN_ date columns are separate cells, and this row keeps no link between them.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.DateTime AB_START {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.AB_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_START\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.AB_STARTColumn] = value;
                }
            }
            /// <summary>
            /// Reads and writes only the AB_FINISH cell; pairing it with AB_START is left to
            /// callers.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.DateTime AB_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.AB_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_FINISH\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.AB_FINISHColumn] = value;
                }
            }
            /// <summary>
            /// Double column whose getter returns the stored value unchanged. No rounding to
            /// PROJ_OPT_CURRENCY_DIGITS happens here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double AB_COST_PER_USE {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.AB_COST_PER_USEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_COST_PER_USE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.AB_COST_PER_USEColumn] = value;
                }
            }
            /// <summary>
            /// Plain double pass-through. Nothing in this row computes it from AB_COST_PER_USE or
            /// AB_WORK, so changing those leaves AB_COST as it was.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double AB_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.AB_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.AB_COSTColumn] = value;
                }
            }
            /// <summary>
            /// If the cell holds DBNull, this getter throws StrongTypingException instead of
            /// returning a default such as DateTime.MinValue.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.DateTime ASSN_RESUME_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_RESUME_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_RESUME_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_RESUME_DATEColumn] = value;
                }
            }
            /// <summary>
            /// Independent of ASSN_RESUME_DATE: each getter and setter touches only its own column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.DateTime ASSN_STOP_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_STOP_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_STOP_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_STOP_DATEColumn] = value;
                }
            }
            /// <summary>
            /// Unboxed as int, so the cell must hold exactly a boxed Int32. A boxed Int64 or Int16
            /// raises InvalidCastException, which the catch reports with the DBNull message even
            /// though the cell is not empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_ENTSUMPROJID {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_ENTSUMPROJIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ENTSUMPROJID\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The int argument is boxed as Int32, which matches what the getter unboxes.
                    this[this.tableAssignment.ASSN_ENTSUMPROJIDColumn] = value;
                }
            }
            /// <summary>
            /// ASSN_COST, ASSN_ACT_COST, ASSN_ACT_OVT_COST, ASSN_REM_COST, ASSN_REM_OVT_COST and
            /// ASSN_OVT_COST are separate double cells. None is derived from the others in this
            /// class, so updating one leaves the rest unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_COSTColumn] = value;
                }
            }
            /// <summary>
            /// Double pass-through: a value such as 125.75 is stored and read back as the same
            /// double that was written.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_ACT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_ACT_COSTColumn] = value;
                }
            }
            /// <summary>
            /// Same double pattern. A DBNull cell throws StrongTypingException naming
            /// ASSN_ACT_OVT_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_ACT_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_OVT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_ACT_OVT_COSTColumn] = value;
                }
            }
            /// <summary>
            /// The setter does no validation of its own, so negative doubles are passed to the
            /// indexer like any other value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_REM_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_REM_COSTColumn] = value;
                }
            }
            /// <summary>
            /// Same double pattern as the other cost columns, reading and writing only
            /// ASSN_REM_OVT_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_REM_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_OVT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_REM_OVT_COSTColumn] = value;
                }
            }
            /// <summary>
            /// Double pass-through; a DBNull cell surfaces as StrongTypingException from the
            /// getter.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_OVT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_OVT_COSTColumn] = value;
                }
            }
            /// <summary>
            /// String is a reference type, so this is a cast, not an unbox. DBNull.Value is not a
            /// string, so the cast throws InvalidCastException, and the catch turns it into
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_NAME {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.TASK_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_NAME\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // If the column has a MaxLength, assigning a longer string makes the DataRow
                    // indexer throw an ArgumentException.
                    this[this.tableAssignment.TASK_NAMEColumn] = value;
                }
            }
            /// <summary>
            /// Same string pattern as TASK_NAME. An empty string is a stored value and reads back
            /// as empty; only DBNull triggers the exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_NAME {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.RES_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_NAME\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.RES_NAMEColumn] = value;
                }
            }
            /// <summary>
            /// Unboxed as int: a cell holding a boxed 50 returns 50. No range check is made, so any
            /// Int32 value passes through both accessors.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_PCT_WORK_COMPLETE {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message literal is split into two concatenated constants. The
                        // compiler joins them, so the exception text reads as one sentence.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_PCT_WORK_COMPLETE\' in table \'Assignment\' is DB" +
                                "Null.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn] = value;
                }
            }
            /// <summary>
            /// Double pattern. ASSN_ACWP, ASSN_BCWP and ASSN_BCWS are returned exactly as stored,
            /// and no arithmetic between them happens in this row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACWP {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_ACWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACWP\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_ACWPColumn] = value;
                }
            }
            /// <summary>
            /// Same double pattern, limited to the ASSN_BCWP cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BCWP {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_BCWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BCWP\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_BCWPColumn] = value;
                }
            }
            /// <summary>
            /// Same double pattern, limited to the ASSN_BCWS cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BCWS {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_BCWSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BCWS\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_BCWSColumn] = value;
                }
            }
            /// <summary>
            /// Unboxed as short, so the cell must hold a boxed Int16. For example, a boxed Int16 of
            /// 1 returns 1, but a boxed Int32 of 1 fails the unbox and is reported by the catch as
            /// DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ASSN_BOOKING_TYPE {
                get {
                    try {
                        return ((short)(this[this.tableAssignment.ASSN_BOOKING_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BOOKING_TYPE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // A short argument is boxed as Int16, matching the getter. RES_BOOKING_TYPE is
                    // an int property, so values cannot be copied between the two booking-type
                    // columns without a conversion.
                    this[this.tableAssignment.ASSN_BOOKING_TYPEColumn] = value;
                }
            }
            /// <summary>
            /// Unboxed as byte, so the cell must hold a boxed Byte. The parameter type limits
            /// values written through the setter to 0 through 255.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte ASSN_DEMAND_REQ {
                get {
                    try {
                        return ((byte)(this[this.tableAssignment.ASSN_DEMAND_REQColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_DEMAND_REQ\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_DEMAND_REQColumn] = value;
                }
            }
            /// <summary>
            /// Short column, like ASSN_BOOKING_TYPE. The getter returns the stored number as is and
            /// gives it no meaning.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ASSN_MATERIAL_RATE_FMT {
                get {
                    try {
                        return ((short)(this[this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_MATERIAL_RATE_FMT\' in table \'Assignment\' is DB" +
                                "Null.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn] = value;
                }
            }
            /// <summary>
            /// Short column read by unboxing; a boxed Int32 in this cell would fail and be reported
            /// as DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ASSN_DELAY_FMT {
                get {
                    try {
                        return ((short)(this[this.tableAssignment.ASSN_DELAY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_DELAY_FMT\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_DELAY_FMTColumn] = value;
                }
            }
            /// <summary>
            /// Int column read by unboxing. ASSN_START_VAR and ASSN_FINISH_VAR are stored values;
            /// they are not computed here from the start and finish dates.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_START_VAR {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_START_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_START_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_START_VARColumn] = value;
                }
            }
            /// <summary>
            /// Same int pattern as ASSN_START_VAR, using its own column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_FINISH_VAR {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_FINISH_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_FINISH_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_FINISH_VARColumn] = value;
                }
            }
            /// <summary>
            /// Unboxed as bool. A DBNull cell does not read as false; it throws
            /// StrongTypingException, so a column that may be empty needs an IsNull check first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_HAS_LINKED_FIELDS {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_HAS_LINKED_FIELDS\' in table \'Assignment\' is DBN" +
                                "ull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn] = value;
                }
            }
            /// <summary>
            /// Unlike the other getters, this one has no try/catch. A DBNull cell lets the raw
            /// InvalidCastException escape instead of a StrongTypingException, so callers catching
            /// StrongTypingException for empty columns will not catch this one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool WASSN_LOCKDOWN_BY_MANAGER {
                get {
                    return ((bool)(this[this.tableAssignment.WASSN_LOCKDOWN_BY_MANAGERColumn]));
                }
                set {
                    this[this.tableAssignment.WASSN_LOCKDOWN_BY_MANAGERColumn] = value;
                }
            }
            /// <summary>
            /// Bool pattern with DBNull conversion; true and false are returned as stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_IS_CONFIRMED {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ASSN_IS_CONFIRMEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_IS_CONFIRMED\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_IS_CONFIRMEDColumn] = value;
                }
            }
            /// <summary>
            /// Same bool pattern as ASSN_IS_CONFIRMED, in its own column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_IS_PUBLISHED {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ASSN_IS_PUBLISHEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_IS_PUBLISHED\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_IS_PUBLISHEDColumn] = value;
                }
            }
            /// <summary>
            /// Bool column; a DBNull cell throws StrongTypingException instead of reading as false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_IS_OVERALLOCATED {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_IS_OVERALLOCATED\' in table \'Assignment\' is DBNu" +
                                "ll.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn] = value;
                }
            }
            /// <summary>
            /// Typed as bool here, while RES_TYPE further down is an int. Despite the similar
            /// names, they are separate columns with different types.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_RES_TYPE {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ASSN_RES_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_RES_TYPE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_RES_TYPEColumn] = value;
                }
            }
            /// <summary>
            /// Bool pattern. Like the other flags, setting it changes only this cell and no related
            /// column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_RESPONSE_PENDING {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ASSN_RESPONSE_PENDINGColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_RESPONSE_PENDING\' in table \'Assignment\' is DBN" +
                                "ull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_RESPONSE_PENDINGColumn] = value;
                }
            }
            /// <summary>
            /// Bool pattern with the same DBNull-to-StrongTypingException conversion.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_UPDATE_NEEDED {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ASSN_UPDATE_NEEDEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_UPDATE_NEEDED\' in table \'Assignment\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_UPDATE_NEEDEDColumn] = value;
                }
            }
            /// <summary>
            /// Unboxed as Guid. An empty cell throws StrongTypingException, and any stored Guid is
            /// returned unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_UID_OWNER {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableAssignment.RES_UID_OWNERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_UID_OWNER\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.RES_UID_OWNERColumn] = value;
                }
            }
            /// <summary>
            /// Double column, independent of ASSN_COST and the other cost cells.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BUDGET_COST {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_BUDGET_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BUDGET_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_BUDGET_COSTColumn] = value;
                }
            }
            /// <summary>
            /// Double pass-through for ASSN_BUDGET_WORK. Values are neither rounded nor validated
            /// here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BUDGET_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_BUDGET_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BUDGET_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_BUDGET_WORKColumn] = value;
                }
            }
            /// <summary>
            /// Each row holds its own PROJ_NAME cell, so changing it on one assignment row does not
            /// update it on other rows.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_NAME {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.PROJ_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_NAME\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.PROJ_NAMEColumn] = value;
                }
            }
            /// <summary>
            /// Int stored in each row. None of the cost getters here use it; they return raw
            /// doubles.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_DIGITS {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_DIGITS\' in table \'Assignment\' is D" +
                                "BNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn] = value;
                }
            }
            /// <summary>
            /// Int column read by unboxing; a boxed Int16 or Int64 in the cell is reported as
            /// DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_POSITION {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_POSITION\' in table \'Assignment\' is" +
                                " DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn] = value;
                }
            }
            /// <summary>
            /// String column with the TASK_NAME pattern: DBNull throws, and an empty string reads
            /// back as empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_OPT_CURRENCY_SYMBOL {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_SYMBOL\' in table \'Assignment\' is " +
                                "DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn] = value;
                }
            }
            /// <summary>
            /// Double pass-through; it is not computed here from ASSN_COST or ASSN_BUDGET_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_COST_VAR {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_COST_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_COST_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_COST_VARColumn] = value;
                }
            }
            /// <summary>
            /// Same double pattern, used for the ASSN_CV column only.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_CV {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_CVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_CV\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_CVColumn] = value;
                }
            }
            /// <summary>
            /// ASSN_HYPERLINK_FRIENDLY_NAME, ASSN_HYPERLINK_ADDRESS and AssignmentHyperlinkHref are
            /// three separate string columns; setting one does not update the others.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ASSN_HYPERLINK_FRIENDLY_NAME {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_HYPERLINK_FRIENDLY_NAME\' in table \'Assignment\'" +
                                " is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn] = value;
                }
            }
            /// <summary>
            /// String column. The setter stores the text as given, with no format check.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ASSN_HYPERLINK_ADDRESS {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_HYPERLINK_ADDRESS\' in table \'Assignment\' is DB" +
                                "Null.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn] = value;
                }
            }
            /// <summary>
            /// Named in mixed case, unlike the upper-case column properties, but it follows the
            /// same string pattern and indexer access.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string AssignmentHyperlinkHref {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.AssignmentHyperlinkHrefColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AssignmentHyperlinkHref\' in table \'Assignment\' is D" +
                                "BNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.AssignmentHyperlinkHrefColumn] = value;
                }
            }
            /// <summary>
            /// String column; the only limit on a written value is any MaxLength the column
            /// defines.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ASSN_NOTES {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.ASSN_NOTESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_NOTES\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_NOTESColumn] = value;
                }
            }
            /// <summary>
            /// Double pattern; ASSN_SV, ASSN_VAC and ASSN_WORK_VAR are each read from their own
            /// cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_SV {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_SVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_SV\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_SVColumn] = value;
                }
            }
            /// <summary>
            /// Double pass-through; a DBNull cell raises StrongTypingException naming ASSN_VAC.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_VAC {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_VACColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_VAC\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_VACColumn] = value;
                }
            }
            /// <summary>
            /// Same double pattern; a boxed value of another numeric type fails the unbox.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_WORK_VAR {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_WORK_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_WORK_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_WORK_VARColumn] = value;
                }
            }
            /// <summary>
            /// String column read by cast. A DBNull cell throws StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_MATERIAL_LABEL {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.RES_MATERIAL_LABELColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_MATERIAL_LABEL\' in table \'Assignment\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    this[this.tableAssignment.RES_MATERIAL_LABELColumn] = value;
                }
            }
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_BOOKING_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.RES_BOOKING_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The trailing empty literal adds nothing to the concatenated message.
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_BOOKING_TYPE\' in table \'Assignment\' is DBNull." +
                                "", e);
                    }
                }
                set {
                    this[this.tableAssignment.RES_BOOKING_TYPEColumn] = value;
                }
            }
            /// <summary>
            /// Int column, distinct from the bool ASSN_RES_TYPE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.RES_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_TYPE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.RES_TYPEColumn] = value;
                }
            }
            /// <summary>
            /// String column following the TASK_NAME pattern.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_GROUP {
                get {
                    try {
                        return ((string)(this[this.tableAssignment.RES_GROUPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_GROUP\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.RES_GROUPColumn] = value;
                }
            }
            /// <summary>
            /// Bool column in mixed-case naming. A DBNull cell throws StrongTypingException instead
            /// of returning false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ResourceIsGeneric {
                get {
                    try {
                        return ((bool)(this[this.tableAssignment.ResourceIsGenericColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ResourceIsGeneric\' in table \'Assignment\' is DBNull." +
                                "", e);
                    }
                }
                set {
                    this[this.tableAssignment.ResourceIsGenericColumn] = value;
                }
            }
            /// <summary>
            /// Declared with System.DateTime instead of global::System.DateTime. Both name the same
            /// type unless a nested namespace called System shadows the global one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime MOD_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.MOD_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MOD_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Nothing updates this cell automatically; it changes only when a caller
                    // assigns it.
                    this[this.tableAssignment.MOD_DATEColumn] = value;
                }
            }
            /// <summary>
            /// Same DateTime pattern as MOD_DATE. Setting one of the two leaves the other as it
            /// was.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime CREATED_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.CREATED_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CREATED_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.CREATED_DATEColumn] = value;
                }
            }
            /// <summary>
            /// Calls DataRow.IsNull with the column object, which returns true when the cell holds
            /// DBNull. This pair of methods is the only ASSN_PARENT_UID member declared here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_PARENT_UIDNull() {
                return this.IsNull(this.tableAssignment.ASSN_PARENT_UIDColumn);
            }
            /// <summary>
            /// Convert.DBNull is the DBNull.Value singleton. Writing it through the indexer clears
            /// the cell and raises the same change events as any other assignment. If the column
            /// does not allow DBNull, the indexer throws.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_PARENT_UIDNull() {
                this[this.tableAssignment.ASSN_PARENT_UIDColumn] = global::System.Convert.DBNull;
            }
        }
    }
}
