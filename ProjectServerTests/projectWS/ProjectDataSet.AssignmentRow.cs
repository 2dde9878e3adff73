#pragma warning disable 1591

namespace ProjectServerTests.projectWS {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        public partial class AssignmentRow : global::System.Data.DataRow {
            
            /// <summary>
            ///Gets or sets the ASSN_START_DATE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_START_DATE {
                get {
                    try {
                        // The indexer returns object, and unboxing to DateTime works only when the
                        // cell holds a boxed DateTime. A DBNull cell makes this cast throw, and
                        // control moves to the catch below.
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_START_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The InvalidCastException is kept as InnerException. Callers can catch
                        // one exception type for any column of this row and still inspect the cast
                        // failure underneath.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_START_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Writing through the DataRow indexer lets the row record the change. An
                    // Unchanged row becomes Modified, the value is held as proposed while
                    // BeginEdit is active, and the table's ColumnChanging and ColumnChanged events
                    // fire.
                    this[this.tableAssignment.ASSN_START_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_FINISH_DATE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_FINISH_DATE {
                get {
                    try {
                        // Same DateTime unbox as ASSN_START_DATE but on its own column object.
                        // Neither property compares the two dates, so the finish can be read back
                        // earlier than the start.
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_FINISH_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_FINISH_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // DateTime is a value type, so this setter cannot store DBNull. Clearing the
                    // cell needs a direct write of DBNull through the row indexer.
                    this[this.tableAssignment.ASSN_FINISH_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the AB_WORK.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double AB_WORK {
                get {
                    try {
                        // Unboxing to double needs a boxed Double exactly. A cell holding a boxed
                        // float or decimal also throws InvalidCastException here, and the catch
                        // reports it through the same StrongTypingException as a DBNull cell.
                        return ((double)(this[this.tableAssignment.AB_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Any double passes to the indexer as given, including negatives, NaN and
                    // infinities. This setter applies no range check.
                    this[this.tableAssignment.AB_WORKColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the AB_START.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime AB_START {
                get {
                    try {
                        // If the cell still holds DBNull because it was never assigned, this read
                        // fails and the catch below turns the failure into StrongTypingException.
                        return ((global::System.DateTime)(this[this.tableAssignment.AB_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_START\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The new value replaces the cell's current version only. The original version
                    // stays until AcceptChanges, so it can still be read with
                    // DataRowVersion.Original.
                    this[this.tableAssignment.AB_STARTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the AB_FINISH.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime AB_FINISH {
                get {
                    try {
                        // AB_FINISH and AB_START are separate cells. Writing one never shifts the
                        // other. For example, moving AB_START a day later leaves AB_FINISH
                        // unchanged.
                        return ((global::System.DateTime)(this[this.tableAssignment.AB_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_FINISH\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Assigning a value equal to the current one still goes through the indexer,
                    // so the column events fire for it too.
                    this[this.tableAssignment.AB_FINISHColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the AB_COST_PER_USE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double AB_COST_PER_USE {
                get {
                    try {
                        // A cell holding a boxed Int32, such as 5 rather than 5.0, fails this
                        // unbox just as DBNull does.
                        return ((double)(this[this.tableAssignment.AB_COST_PER_USEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_COST_PER_USE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The per-use amount and AB_COST below are stored independently. Setting this
                    // one does not recompute AB_COST.
                    this[this.tableAssignment.AB_COST_PER_USEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the AB_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double AB_COST {
                get {
                    try {
                        // Read in the same way as AB_COST_PER_USE, but against its own column
                        // object, so each amount can be DBNull independently.
                        return ((double)(this[this.tableAssignment.AB_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AB_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // As with every setter here, the write goes straight to this cell. No other
                    // cost column on the row is touched.
                    this[this.tableAssignment.AB_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_RESUME_DATE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_RESUME_DATE {
                get {
                    try {
                        // The resume date is read from its own cell. Nothing here relates it to
                        // ASSN_STOP_DATE or to the start and finish dates.
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_RESUME_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_RESUME_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The setter accepts any DateTime, including DateTime.MinValue. That value is
                    // stored as a date, not as DBNull.
                    this[this.tableAssignment.ASSN_RESUME_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_STOP_DATE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_STOP_DATE {
                get {
                    try {
                        // Same DateTime unbox and exception wrapping as the other date getters in
                        // this row.
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_STOP_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_STOP_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // A write here leaves ASSN_RESUME_DATE as it was. The two dates change only
                    // when each is assigned.
                    this[this.tableAssignment.ASSN_STOP_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_ENTSUMPROJID.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_ENTSUMPROJID {
                get {
                    try {
                        // Unboxing to int needs a boxed Int32. A boxed 7L or a boxed short 7 in
                        // the cell throws, even though 7 fits in int.
                        return ((int)(this[this.tableAssignment.ASSN_ENTSUMPROJIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ENTSUMPROJID\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The int is boxed as Int32 when passed to the indexer, so a later read
                    // through the getter unboxes it without error.
                    this[this.tableAssignment.ASSN_ENTSUMPROJIDColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_COST {
                get {
                    try {
                        // ASSN_COST is read as stored and is not computed from the actual and
                        // remaining costs. For example, after setting ASSN_ACT_COST to 40 and
                        // ASSN_REM_COST to 60, this getter still returns whatever ASSN_COST last
                        // held.
                        return ((double)(this[this.tableAssignment.ASSN_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Setting the total does not split it into actual and remaining parts. Those
                    // columns keep their own values.
                    this[this.tableAssignment.ASSN_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_ACT_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_COST {
                get {
                    try {
                        // The actual-cost cell is unboxed on its own. A DBNull here makes this
                        // getter throw without affecting reads of ASSN_COST or ASSN_REM_COST.
                        return ((double)(this[this.tableAssignment.ASSN_ACT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Only this cell is written. Keeping the actual and total costs consistent is
                    // left to the caller.
                    this[this.tableAssignment.ASSN_ACT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_ACT_OVT_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_OVT_COST {
                get {
                    try {
                        // Same double unbox as ASSN_ACT_COST, against the overtime variant's
                        // column object.
                        return ((double)(this[this.tableAssignment.ASSN_ACT_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_OVT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the value as given. Nothing on the row adds it into ASSN_ACT_COST or
                    // ASSN_OVT_COST.
                    this[this.tableAssignment.ASSN_ACT_OVT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_REM_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_COST {
                get {
                    try {
                        // Read independently of ASSN_COST and ASSN_ACT_COST. No subtraction
                        // between them is performed here.
                        return ((double)(this[this.tableAssignment.ASSN_REM_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Setting a remaining cost of 0 stores 0.0, which reads back as a number. Only
                    // DBNull causes the getter to throw.
                    this[this.tableAssignment.ASSN_REM_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_REM_OVT_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_OVT_COST {
                get {
                    try {
                        // Same unbox and wrapping as ASSN_REM_COST, against the overtime variant's
                        // column.
                        return ((double)(this[this.tableAssignment.ASSN_REM_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_OVT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The value is stored without reference to ASSN_REM_COST or ASSN_OVT_COST.
                    this[this.tableAssignment.ASSN_REM_OVT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_OVT_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_OVT_COST {
                get {
                    try {
                        // Read as stored. It is not derived from the actual and remaining overtime
                        // costs.
                        return ((double)(this[this.tableAssignment.ASSN_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_OVT_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written only to its own cell. None of the overtime cost columns above is
                    // updated along with it.
                    this[this.tableAssignment.ASSN_OVT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the TASK_NAME.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_NAME {
                get {
                    try {
                        // For string the cast is a reference conversion, not an unbox. DBNull is
                        // not a string, so a DBNull cell throws instead of returning null.
                        return ((string)(this[this.tableAssignment.TASK_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_NAME\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The string is stored as given. No trimming, length check or content check
                    // happens in this setter.
                    this[this.tableAssignment.TASK_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the RES_NAME.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_NAME {
                get {
                    try {
                        // Same string cast as TASK_NAME. A DBNull cell throws rather than reading
                        // back as null or empty.
                        return ((string)(this[this.tableAssignment.RES_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_NAME\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The resource name is written only to this row's cell. Nothing here looks up
                    // or changes any other row.
                    this[this.tableAssignment.RES_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_PCT_WORK_COMPLETE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_PCT_WORK_COMPLETE {
                get {
                    try {
                        // Read as a plain Int32. No 0–100 bound is applied on read.
                        return ((int)(this[this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_PCT_WORK_COMPLETE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The setter also applies no bound, so values such as 150 or -5 are stored as
                    // given.
                    this[this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_ACWP.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACWP {
                get {
                    try {
                        // Same double unbox as the cost getters. A DBNull cell throws
                        // StrongTypingException.
                        return ((double)(this[this.tableAssignment.ASSN_ACWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACWP\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stored as given. None of ASSN_BCWP, ASSN_BCWS or the cost columns is
                    // recomputed from it.
                    this[this.tableAssignment.ASSN_ACWPColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_BCWP.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BCWP {
                get {
                    try {
                        // Read from its own cell, independent of ASSN_ACWP and ASSN_BCWS.
                        return ((double)(this[this.tableAssignment.ASSN_BCWPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BCWP\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The value goes only to this cell. ASSN_CV and ASSN_SV further down are not
                    // refreshed by this write.
                    this[this.tableAssignment.ASSN_BCWPColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_BCWS.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BCWS {
                get {
                    try {
                        // Same pattern: the boxed Double is unboxed and a failed cast is wrapped.
                        return ((double)(this[this.tableAssignment.ASSN_BCWSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BCWS\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written independently. ASSN_SV is not recalculated from ASSN_BCWP and this
                    // value.
                    this[this.tableAssignment.ASSN_BCWSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_BOOKING_TYPE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ASSN_BOOKING_TYPE {
                get {
                    try {
                        // Unboxing to short needs a boxed Int16. A cell holding a boxed int 1
                        // throws here even though 1 fits.
                        return ((short)(this[this.tableAssignment.ASSN_BOOKING_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BOOKING_TYPE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The short is boxed as Int16, matching what the getter's unbox needs.
                    this[this.tableAssignment.ASSN_BOOKING_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_DEMAND_REQ.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte ASSN_DEMAND_REQ {
                get {
                    try {
                        // Unboxing to byte needs a boxed Byte. A boxed short or int with the same
                        // number fails the cast.
                        return ((byte)(this[this.tableAssignment.ASSN_DEMAND_REQColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_DEMAND_REQ\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The byte type limits what can be passed to 0–255. A caller casting 300 to
                    // byte in an unchecked context passes 44, because the high bits are dropped.
                    this[this.tableAssignment.ASSN_DEMAND_REQColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_MATERIAL_RATE_FMT.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ASSN_MATERIAL_RATE_FMT {
                get {
                    try {
                        // Same Int16 unbox as ASSN_BOOKING_TYPE, on a separate column.
                        return ((short)(this[this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_MATERIAL_RATE_FMT\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Any short from -32768 to 32767 is stored. No set of allowed values is
                    // checked here.
                    this[this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_DELAY_FMT.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short ASSN_DELAY_FMT {
                get {
                    try {
                        // Read as Int16. A DBNull cell makes the getter throw, as with the other
                        // short columns.
                        return ((short)(this[this.tableAssignment.ASSN_DELAY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_DELAY_FMT\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written as given, independently of ASSN_MATERIAL_RATE_FMT.
                    this[this.tableAssignment.ASSN_DELAY_FMTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_START_VAR.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_START_VAR {
                get {
                    try {
                        // Read as stored. It is not computed from ASSN_START_DATE or any other
                        // date on the row.
                        return ((int)(this[this.tableAssignment.ASSN_START_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_START_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Negative values are stored as given. Any Int32 is accepted.
                    this[this.tableAssignment.ASSN_START_VARColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_FINISH_VAR.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_FINISH_VAR {
                get {
                    try {
                        // Same Int32 unbox as ASSN_START_VAR, against the finish-variance column.
                        return ((int)(this[this.tableAssignment.ASSN_FINISH_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_FINISH_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Changing the finish dates does not update this value, and writing it does
                    // not move any date.
                    this[this.tableAssignment.ASSN_FINISH_VARColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_HAS_LINKED_FIELDS.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_HAS_LINKED_FIELDS {
                get {
                    try {
                        // Unboxing to bool needs a boxed Boolean. A cell holding 0 or 1 as a
                        // number throws, just as DBNull does.
                        return ((bool)(this[this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_HAS_LINKED_FIELDS\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The flag is written only to this cell. No linked column is touched.
                    this[this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the WASSN_LOCKDOWN_BY_MANAGER.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool WASSN_LOCKDOWN_BY_MANAGER {
                get {
                    // Unlike the getters around it, this one has no try/catch. A DBNull cell
                    // reaches the caller as a plain InvalidCastException, so code that catches
                    // only StrongTypingException around row reads will not catch it.
                    return ((bool)(this[this.tableAssignment.WASSN_LOCKDOWN_BY_MANAGERColumn]));
                }
                set {
                    // The setter works the same as the others: a boxed Boolean written through the
                    // indexer.
                    this[this.tableAssignment.WASSN_LOCKDOWN_BY_MANAGERColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_IS_CONFIRMED.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_IS_CONFIRMED {
                get {
                    try {
                        // Same Boolean unbox and wrapping as ASSN_HAS_LINKED_FIELDS.
                        return ((bool)(this[this.tableAssignment.ASSN_IS_CONFIRMEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_IS_CONFIRMED\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Only this flag changes. ASSN_IS_PUBLISHED and ASSN_RESPONSE_PENDING keep
                    // their values.
                    this[this.tableAssignment.ASSN_IS_CONFIRMEDColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_IS_PUBLISHED.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_IS_PUBLISHED {
                get {
                    try {
                        // Read independently of ASSN_IS_CONFIRMED. Each flag cell can be DBNull on
                        // its own.
                        return ((bool)(this[this.tableAssignment.ASSN_IS_PUBLISHEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_IS_PUBLISHED\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written as given. Nothing requires a confirmed assignment before this can be
                    // set to true.
                    this[this.tableAssignment.ASSN_IS_PUBLISHEDColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_IS_OVERALLOCATED.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_IS_OVERALLOCATED {
                get {
                    try {
                        // A DBNull cell throws StrongTypingException. The getter has no false
                        // default.
                        return ((bool)(this[this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_IS_OVERALLOCATED\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The flag is stored as given and is not derived from work or date columns
                    // here.
                    this[this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_RES_TYPE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_RES_TYPE {
                get {
                    try {
                        // ASSN_RES_TYPE is read as bool, while RES_TYPE further down is read as
                        // int. The two are separate columns, and neither property converts one
                        // into the other.
                        return ((bool)(this[this.tableAssignment.ASSN_RES_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_RES_TYPE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores a boxed Boolean. Copying from RES_TYPE needs the caller to map the
                    // int to a bool.
                    this[this.tableAssignment.ASSN_RES_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_RESPONSE_PENDING.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_RESPONSE_PENDING {
                get {
                    try {
                        // Same Boolean unbox and wrapping as the other flag getters.
                        return ((bool)(this[this.tableAssignment.ASSN_RESPONSE_PENDINGColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_RESPONSE_PENDING\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written independently of ASSN_UPDATE_NEEDED.
                    this[this.tableAssignment.ASSN_RESPONSE_PENDINGColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_UPDATE_NEEDED.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ASSN_UPDATE_NEEDED {
                get {
                    try {
                        // Read as stored. Editing other columns on this row does not set this flag
                        // to true.
                        return ((bool)(this[this.tableAssignment.ASSN_UPDATE_NEEDEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_UPDATE_NEEDED\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The caller has to set this flag explicitly. No other setter here changes it.
                    this[this.tableAssignment.ASSN_UPDATE_NEEDEDColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the RES_UID_OWNER.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_UID_OWNER {
                get {
                    try {
                        // Unboxing to Guid needs a boxed Guid. A cell holding the Guid's string
                        // form or a byte array throws, just as DBNull does.
                        return ((global::System.Guid)(this[this.tableAssignment.RES_UID_OWNERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_UID_OWNER\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The Guid is boxed as a value and stored as given. No lookup checks that it
                    // matches any other row.
                    this[this.tableAssignment.RES_UID_OWNERColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_BUDGET_COST.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BUDGET_COST {
                get {
                    try {
                        // Same double unbox as the other cost columns, against the budget-cost
                        // column object.
                        return ((double)(this[this.tableAssignment.ASSN_BUDGET_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BUDGET_COST\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written independently of ASSN_COST. ASSN_COST_VAR is not refreshed by this
                    // write.
                    this[this.tableAssignment.ASSN_BUDGET_COSTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_BUDGET_WORK.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_BUDGET_WORK {
                get {
                    try {
                        // Read from its own cell, separate from AB_WORK and from any other work
                        // column.
                        return ((double)(this[this.tableAssignment.ASSN_BUDGET_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_BUDGET_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stored as given. Setting budget work does not change ASSN_BUDGET_COST.
                    this[this.tableAssignment.ASSN_BUDGET_WORKColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the PROJ_NAME.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_NAME {
                get {
                    try {
                        // Read with the same string cast as the other text columns. A DBNull cell
                        // throws.
                        return ((string)(this[this.tableAssignment.PROJ_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_NAME\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The project name is stored on this assignment row only. Other rows with the
                    // same project keep their own copy.
                    this[this.tableAssignment.PROJ_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the PROJ_OPT_CURRENCY_DIGITS.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_DIGITS {
                get {
                    try {
                        // Read as Int32. The value is not applied to any cost column returned by
                        // this row.
                        return ((int)(this[this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_DIGITS\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // No range check is made, so values such as -1 or 20 are stored as given.
                    this[this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the PROJ_OPT_CURRENCY_POSITION.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_OPT_CURRENCY_POSITION {
                get {
                    try {
                        // Same Int32 unbox and wrapping. The exception message is split across two
                        // literals but forms one message.
                        return ((int)(this[this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_POSITION\' in table \'Assignment\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    // Any Int32 is stored. No set of allowed positions is checked here.
                    this[this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the PROJ_OPT_CURRENCY_SYMBOL.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_OPT_CURRENCY_SYMBOL {
                get {
                    try {
                        // Read as a string. The cost getters do not combine it with their values.
                        return ((string)(this[this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_SYMBOL\' in table \'Assignment\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    // The symbol is stored as given on this row only.
                    this[this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_COST_VAR.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_COST_VAR {
                get {
                    try {
                        // Read as stored. It is not computed from ASSN_COST and ASSN_BUDGET_COST
                        // in this class.
                        return ((double)(this[this.tableAssignment.ASSN_COST_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_COST_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Writing a variance does not change either cost it may relate to.
                    this[this.tableAssignment.ASSN_COST_VARColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_CV.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_CV {
                get {
                    try {
                        // Same double unbox as the other money columns, against its own column
                        // object.
                        return ((double)(this[this.tableAssignment.ASSN_CVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_CV\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written independently. ASSN_ACWP and ASSN_BCWP are not changed by this
                    // value, nor used to compute it.
                    this[this.tableAssignment.ASSN_CVColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_HYPERLINK_FRIENDLY_NAME.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ASSN_HYPERLINK_FRIENDLY_NAME {
                get {
                    try {
                        // Read as a string, independent of ASSN_HYPERLINK_ADDRESS. Either cell can
                        // be DBNull while the other holds text.
                        return ((string)(this[this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_HYPERLINK_FRIENDLY_NAME\' in table \'Assignment\' is DBNu" +
                                "ll.", e);
                    }
                }
                set {
                    // Only the display text changes. The address cell keeps its value.
                    this[this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_HYPERLINK_ADDRESS.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ASSN_HYPERLINK_ADDRESS {
                get {
                    try {
                        // The address is returned as stored. No URI parsing or validation happens
                        // on read.
                        return ((string)(this[this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_HYPERLINK_ADDRESS\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Any string is accepted. This setter does not check that it forms a valid
                    // URI.
                    this[this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the AssignmentHyperlinkHref.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string AssignmentHyperlinkHref {
                get {
                    try {
                        // Read from a column separate from ASSN_HYPERLINK_ADDRESS. Writing either
                        // one does not update the other.
                        return ((string)(this[this.tableAssignment.AssignmentHyperlinkHrefColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AssignmentHyperlinkHref\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stored as given, with no derivation from the address or the display text.
                    this[this.tableAssignment.AssignmentHyperlinkHrefColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_NOTES.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ASSN_NOTES {
                get {
                    try {
                        // Read with the same string cast. A DBNull cell throws instead of
                        // returning an empty note.
                        return ((string)(this[this.tableAssignment.ASSN_NOTESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_NOTES\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The whole note is replaced. This setter does not append to the existing
                    // text.
                    this[this.tableAssignment.ASSN_NOTESColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_SV.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_SV {
                get {
                    try {
                        // Same double unbox and wrapping as the other earned-value columns.
                        return ((double)(this[this.tableAssignment.ASSN_SVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_SV\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stored as given. ASSN_BCWP and ASSN_BCWS are not touched.
                    this[this.tableAssignment.ASSN_SVColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_VAC.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_VAC {
                get {
                    try {
                        // Read independently of the budget and cost columns.
                        return ((double)(this[this.tableAssignment.ASSN_VACColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_VAC\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written only to its own cell. No recalculation happens on the row.
                    this[this.tableAssignment.ASSN_VACColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ASSN_WORK_VAR.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_WORK_VAR {
                get {
                    try {
                        // Read as stored, separate from AB_WORK and ASSN_BUDGET_WORK.
                        return ((double)(this[this.tableAssignment.ASSN_WORK_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_WORK_VAR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Changing the work values elsewhere on the row does not refresh this
                    // variance, and writing it changes no work value.
                    this[this.tableAssignment.ASSN_WORK_VARColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the RES_MATERIAL_LABEL.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_MATERIAL_LABEL {
                get {
                    try {
                        // Same string cast as the other text columns. A DBNull cell throws.
                        return ((string)(this[this.tableAssignment.RES_MATERIAL_LABELColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_MATERIAL_LABEL\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The label is stored on this assignment row only. Nothing here propagates it
                    // to other rows.
                    this[this.tableAssignment.RES_MATERIAL_LABELColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the RES_BOOKING_TYPE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_BOOKING_TYPE {
                get {
                    try {
                        // This column is read as int, while ASSN_BOOKING_TYPE is read as short, so
                        // a boxed Int16 in this cell throws. Copying short to int is implicit, but
                        // copying int to short needs an explicit, possibly narrowing cast.
                        return ((int)(this[this.tableAssignment.RES_BOOKING_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_BOOKING_TYPE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stored as a boxed Int32, which matches the getter's unbox.
                    this[this.tableAssignment.RES_BOOKING_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the RES_TYPE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_TYPE {
                get {
                    try {
                        // Read as Int32. See ASSN_RES_TYPE for the separate bool column with a
                        // similar name.
                        return ((int)(this[this.tableAssignment.RES_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_TYPE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // No set of allowed values is checked, so any Int32 is stored.
                    this[this.tableAssignment.RES_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the RES_GROUP.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_GROUP {
                get {
                    try {
                        // Read as a string. A DBNull cell throws StrongTypingException.
                        return ((string)(this[this.tableAssignment.RES_GROUPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_GROUP\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The group text is stored as given on this row.
                    this[this.tableAssignment.RES_GROUPColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the ResourceIsGeneric.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ResourceIsGeneric {
                get {
                    try {
                        // Same Boolean unbox as the other flags. A DBNull cell throws rather than
                        // reading back as false.
                        return ((bool)(this[this.tableAssignment.ResourceIsGenericColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ResourceIsGeneric\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Written independently of RES_TYPE and ASSN_RES_TYPE. No check keeps them in
                    // step.
                    this[this.tableAssignment.ResourceIsGenericColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the MOD_DATE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime MOD_DATE {
                get {
                    try {
                        // Read as stored. None of the setters in this class stamps this date when
                        // another column changes.
                        return ((global::System.DateTime)(this[this.tableAssignment.MOD_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MOD_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Changes only when assigned directly. Any DateTime is stored as given.
                    this[this.tableAssignment.MOD_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the CREATED_DATE.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime CREATED_DATE {
                get {
                    try {
                        // Same DateTime unbox and wrapping as MOD_DATE.
                        return ((global::System.DateTime)(this[this.tableAssignment.CREATED_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CREATED_DATE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The setter does not stop CREATED_DATE from being set later than MOD_DATE. No
                    // ordering between them is enforced.
                    this[this.tableAssignment.CREATED_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Tests whether the ASSN_PARENT_UID column holds a null value.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_PARENT_UIDNull() {
                // DataRow.IsNull reports whether the cell in the row's default version holds
                // DBNull. Calling this first lets a caller handle an empty ASSN_PARENT_UID without
                // catching an exception from a typed read.
                return this.IsNull(this.tableAssignment.ASSN_PARENT_UIDColumn);
            }
            
            /// <summary>
            ///Sets the ASSN_PARENT_UID column to a null value.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_PARENT_UIDNull() {
                // Convert.DBNull is the same object as DBNull.Value, so after this write
                // IsASSN_PARENT_UIDNull returns true. Because the write goes through the indexer,
                // it marks the row changed and fires the column events like any setter.
                this[this.tableAssignment.ASSN_PARENT_UIDColumn] = global::System.Convert.DBNull;
            }
        }
    }
}

#pragma warning restore 1591
