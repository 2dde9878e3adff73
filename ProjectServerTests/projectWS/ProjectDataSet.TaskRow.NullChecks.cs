namespace ProjectServerTests.projectWS {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {

        public partial class TaskRow : global::System.Data.DataRow {
            /// <summary>
            ///Gets or sets the value in the 'TASK_HYPERLINK_SUB_ADDRESS' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_HYPERLINK_SUB_ADDRESS {
                // Reading this property while the column holds DBNull throws StrongTypingException
                // rather than returning null or an empty string, so callers should test the column
                // with IsNull on the row before reading it.
                get {
                    try {
                        // The hard cast is what detects a missing value: DBNull cannot be cast to
                        // string, so the cast throws InvalidCastException and the catch below
                        // turns it into a StrongTypingException.
                        return ((string)(this[this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The original InvalidCastException is kept as the inner exception, so the
                        // failed cast is still visible when the message text is not enough.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_HYPERLINK_SUB_ADDRESS\' in table \'Task\' is DBNull.", e);
                    }
                }
                // Assigning null here does not mark the column as missing; the typed setter is not
                // the way to clear a value, and DBNull has to be written through the column
                // indexer instead.
                set {
                    this[this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value in the 'TASK_IS_ROLLED_UP' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_ROLLED_UP {
                // For a value-type column like this one there is no way to return "no value", so a
                // DBNull cell always surfaces as a StrongTypingException on read.
                get {
                    try {
                        // Unboxing requires the stored object to be exactly a bool; DBNull fails
                        // this unboxing and lands in the catch below.
                        return ((bool)(this[this.tableTask.TASK_IS_ROLLED_UPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message reports DBNull for any InvalidCastException, although a
                        // stored value of another type would fail the same unboxing.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_ROLLED_UP\' in table \'Task\' is DBNull.", e);
                    }
                }
                // The bool is boxed and stored through the indexer, so the DataTable's column type
                // checks and change events run just as they do for untyped access.
                set {
                    this[this.tableTask.TASK_IS_ROLLED_UPColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value in the 'TASK_NOTES' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_NOTES {
                // As with the other string columns, a missing note throws on read instead of
                // giving null; test the column for null first when notes may be absent.
                get {
                    try {
                        // Casting DBNull to string fails at this point, and that failure is the
                        // only null check in this getter.
                        return ((string)(this[this.tableTask.TASK_NOTESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_NOTES\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_NOTESColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value in the 'TASK_SPI' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_SPI {
                // A double column cannot hold "no value" in its typed form, so DBNull here always
                // leads to the exception below.
                get {
                    try {
                        // Unboxing to double needs a boxed double exactly; a boxed float or
                        // decimal in the cell would also fail the cast and be reported as DBNull.
                        return ((double)(this[this.tableTask.TASK_SPIColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_SPI\' in table \'Task\' is DBNull.", e);
                    }
                }
                // Writing through the indexer stores the value in the row's current version, so it
                // counts as a row change for later change tracking.
                set {
                    this[this.tableTask.TASK_SPIColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value in the 'TASK_SV' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_SV {
                // Reading a missing value throws; callers should check the column with IsNull
                // before reading it.
                get {
                    try {
                        // The unboxing to double fails on DBNull and sends control to the catch.
                        return ((double)(this[this.tableTask.TASK_SVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_SV\' in table \'Task\' is DBNull.", e);
                    }
                }
                // To clear this column, DBNull has to be written through the indexer; a typed
                // double cannot carry a missing value.
                set {
                    this[this.tableTask.TASK_SVColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value in the 'TaskSVP' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TaskSVP {
                // Unlike its neighbours, this property is typed int, so the stored value must be a
                // boxed int for the read to succeed.
                get {
                    try {
                        // Unboxing to int fails for DBNull and for any boxed type other than int,
                        // including long or double.
                        return ((int)(this[this.tableTask.TaskSVPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TaskSVP\' in table \'Task\' is DBNull.", e);
                    }
                }
                // The int is boxed and stored in the row; a value the column rejects fails inside
                // the indexer, not here.
                set {
                    this[this.tableTask.TaskSVPColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value in the 'TASK_TCPI' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_TCPI {
                // As with the other numeric columns, a missing value throws on read instead of
                // returning zero.
                get {
                    try {
                        // DBNull in the cell makes this unboxing throw InvalidCastException, which
                        // the catch converts.
                        return ((double)(this[this.tableTask.TASK_TCPIColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_TCPI\' in table \'Task\' is DBNull.", e);
                    }
                }
                // Setting a value replaces any DBNull in the column, so IsNull on the row reports
                // false afterwards.
                set {
                    this[this.tableTask.TASK_TCPIColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value in the 'TASK_WORK_VAR' column.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_WORK_VAR {
                // A missing value throws on read; reading DBNull as zero would mix up an absent
                // value with a real zero.
                get {
                    try {
                        // The unboxing fails on DBNull and hands control to the catch below.
                        return ((double)(this[this.tableTask.TASK_WORK_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_WORK_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                // The assignment goes through the column indexer, so column constraints and row
                // events apply.
                set {
                    this[this.tableTask.TASK_WORK_VARColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_PARENT_UID' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PARENT_UIDNull() {
                // Use this check before reading the matching typed property, because that property
                // throws when the column holds DBNull.
                return this.IsNull(this.tableTask.TASK_PARENT_UIDColumn);
            }
            
            /// <summary>
            ///Sets TASK_PARENT_UID column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PARENT_UIDNull() {
                // This is the only way to clear the column to missing; Convert.DBNull is the
                // DBNull.Value singleton, which DataRow treats as null.
                this[this.tableTask.TASK_PARENT_UIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_NAME' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_NAMENull() {
                // Check this before reading the name, because a missing value makes the string
                // getter throw rather than return null.
                return this.IsNull(this.tableTask.TASK_NAMEColumn);
            }
            
            /// <summary>
            ///Sets TASK_NAME column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_NAMENull() {
                // Storing DBNull here marks the name as missing; assigning an empty string would
                // store a real value instead.
                this[this.tableTask.TASK_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ID' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IDNull() {
                // Pair this test with any read of the ID column to avoid a StrongTypingException
                // on missing values.
                return this.IsNull(this.tableTask.TASK_IDColumn);
            }
            
            /// <summary>
            ///Sets TASK_ID column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IDNull() {
                // Clears the ID to DBNull; whether the table allows that is decided by the
                // column's AllowDBNull setting when the value is stored.
                this[this.tableTask.TASK_IDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_MILESTONE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_MILESTONENull() {
                // Test for DBNull first, because a flag column has no typed "missing" state of its
                // own.
                return this.IsNull(this.tableTask.TASK_IS_MILESTONEColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_MILESTONE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_MILESTONENull() {
                // After this call the flag is neither true nor false, and reading it throws until
                // a value is set again.
                this[this.tableTask.TASK_IS_MILESTONEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_SUMMARY' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_SUMMARYNull() {
                // Returns true only for a DBNull cell; a stored false counts as a value.
                return this.IsNull(this.tableTask.TASK_IS_SUMMARYColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_SUMMARY column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_SUMMARYNull() {
                // Clearing the flag leaves DBNull, which a later typed read cannot return.
                this[this.tableTask.TASK_IS_SUMMARYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_MARKED' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_MARKEDNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_IS_MARKEDColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_MARKED column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_MARKEDNull() {
                // Puts the flag back into the missing state.
                this[this.tableTask.TASK_IS_MARKEDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IGNORES_RES_CAL' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IGNORES_RES_CALNull() {
                // Returns true when no value is stored for this flag.
                return this.IsNull(this.tableTask.TASK_IGNORES_RES_CALColumn);
            }
            
            /// <summary>
            ///Sets TASK_IGNORES_RES_CAL column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IGNORES_RES_CALNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IGNORES_RES_CALColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_EFFORT_DRIVEN' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_EFFORT_DRIVENNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_IS_EFFORT_DRIVENColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_EFFORT_DRIVEN column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_EFFORT_DRIVENNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_EFFORT_DRIVENColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_CRITICAL' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_CRITICALNull() {
                // Returns true when no value is stored for this flag.
                return this.IsNull(this.tableTask.TASK_IS_CRITICALColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_CRITICAL column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_CRITICALNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_CRITICALColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_EXTERNAL' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_EXTERNALNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_IS_EXTERNALColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_EXTERNAL column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_EXTERNALNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_EXTERNALColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_FROM_FINISH_SUBPROJ' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_FROM_FINISH_SUBPROJNull() {
                // Returns true when no value is stored for this flag.
                return this.IsNull(this.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_FROM_FINISH_SUBPROJ column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_FROM_FINISH_SUBPROJNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_OVERALLOCATED' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_OVERALLOCATEDNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_IS_OVERALLOCATEDColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_OVERALLOCATED column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_OVERALLOCATEDNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_OVERALLOCATEDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_RECURRING' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_RECURRINGNull() {
                // Returns true when no value is stored for this flag.
                return this.IsNull(this.tableTask.TASK_IS_RECURRINGColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_RECURRING column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_RECURRINGNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_RECURRINGColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_RECURRING_SUMMARY' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_RECURRING_SUMMARYNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_IS_RECURRING_SUMMARYColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_RECURRING_SUMMARY column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_RECURRING_SUMMARYNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_RECURRING_SUMMARYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_SUBPROJ' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_SUBPROJNull() {
                // Returns true when no value is stored for this flag.
                return this.IsNull(this.tableTask.TASK_IS_SUBPROJColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_SUBPROJ column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_SUBPROJNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_SUBPROJColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_IS_READONLY_SUBPROJ' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_READONLY_SUBPROJNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_IS_READONLY_SUBPROJColumn);
            }
            
            /// <summary>
            ///Sets TASK_IS_READONLY_SUBPROJ column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_READONLY_SUBPROJNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_IS_READONLY_SUBPROJColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_LEVELING_DELAY' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_DELAYNull() {
                // Returns true only for DBNull; a stored delay of zero is a real value and gives
                // false.
                return this.IsNull(this.tableTask.TASK_LEVELING_DELAYColumn);
            }
            
            /// <summary>
            ///Sets TASK_LEVELING_DELAY column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_DELAYNull() {
                // Clears the delay to missing, which is not the same as a zero delay.
                this[this.tableTask.TASK_LEVELING_DELAYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_LEVELING_DELAY_FMT' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_DELAY_FMTNull() {
                // Tests the format column on its own; its null state can differ from that of the
                // delay value.
                return this.IsNull(this.tableTask.TASK_LEVELING_DELAY_FMTColumn);
            }
            
            /// <summary>
            ///Sets TASK_LEVELING_DELAY_FMT column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_DELAY_FMTNull() {
                // Clears only the format column and leaves the delay value untouched.
                this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_LEVELING_CAN_SPLIT' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_CAN_SPLITNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_LEVELING_CAN_SPLITColumn);
            }
            
            /// <summary>
            ///Sets TASK_LEVELING_CAN_SPLIT column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_CAN_SPLITNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_LEVELING_CAN_SPLITColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_LEVELING_ADJUSTS_ASSN' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_ADJUSTS_ASSNNull() {
                // Returns true when no value is stored for this flag.
                return this.IsNull(this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn);
            }
            
            /// <summary>
            ///Sets TASK_LEVELING_ADJUSTS_ASSN column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_ADJUSTS_ASSNNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_DUR_IS_EST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DUR_IS_ESTNull() {
                // Check before reading, because a missing flag throws on read.
                return this.IsNull(this.tableTask.TASK_DUR_IS_ESTColumn);
            }
            
            /// <summary>
            ///Sets TASK_DUR_IS_EST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DUR_IS_ESTNull() {
                // Clears this flag to DBNull.
                this[this.tableTask.TASK_DUR_IS_ESTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_DUR' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DURNull() {
                // Returns true only for DBNull; a zero duration is a stored value.
                return this.IsNull(this.tableTask.TASK_DURColumn);
            }
            
            /// <summary>
            ///Sets TASK_DUR column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DURNull() {
                // Clears the duration without touching its format column, so the two can end up
                // with different null states.
                this[this.tableTask.TASK_DURColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_DUR_FMT' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DUR_FMTNull() {
                // Tests the format column on its own, apart from the duration.
                return this.IsNull(this.tableTask.TASK_DUR_FMTColumn);
            }
            
            /// <summary>
            ///Sets TASK_DUR_FMT column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DUR_FMTNull() {
                // Clears only the format column.
                this[this.tableTask.TASK_DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_DUR_VAR' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DUR_VARNull() {
                // Returns true when no variance is stored; a zero variance gives false.
                return this.IsNull(this.tableTask.TASK_DUR_VARColumn);
            }
            
            /// <summary>
            ///Sets TASK_DUR_VAR column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DUR_VARNull() {
                // Clears the variance to DBNull.
                this[this.tableTask.TASK_DUR_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_EAC' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EACNull() {
                // Check before reading, because a missing value throws on read.
                return this.IsNull(this.tableTask.TASK_EACColumn);
            }
            
            /// <summary>
            ///Sets TASK_EAC column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EACNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_EACColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_VAC' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_VACNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_VACColumn);
            }
            
            /// <summary>
            ///Sets TASK_VAC column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_VACNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_VACColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ACT_DUR' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_DURNull() {
                // Returns true when no actual duration is stored.
                return this.IsNull(this.tableTask.TASK_ACT_DURColumn);
            }
            
            /// <summary>
            ///Sets TASK_ACT_DUR column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_DURNull() {
                // Clears the actual duration to DBNull.
                this[this.tableTask.TASK_ACT_DURColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_REM_DUR' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_DURNull() {
                // Returns true when no remaining duration is stored.
                return this.IsNull(this.tableTask.TASK_REM_DURColumn);
            }
            
            /// <summary>
            ///Sets TASK_REM_DUR column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_DURNull() {
                // Clears the remaining duration to DBNull.
                this[this.tableTask.TASK_REM_DURColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_CONSTRAINT_TYPE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CONSTRAINT_TYPENull() {
                // Tests the constraint type on its own, apart from the constraint date.
                return this.IsNull(this.tableTask.TASK_CONSTRAINT_TYPEColumn);
            }
            
            /// <summary>
            ///Sets TASK_CONSTRAINT_TYPE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CONSTRAINT_TYPENull() {
                // Clears only the type; the constraint date keeps its value.
                this[this.tableTask.TASK_CONSTRAINT_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_CONSTRAINT_DATE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CONSTRAINT_DATENull() {
                // Check before reading, because a DateTime cannot represent a missing date and the
                // read throws.
                return this.IsNull(this.tableTask.TASK_CONSTRAINT_DATEColumn);
            }
            
            /// <summary>
            ///Sets TASK_CONSTRAINT_DATE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CONSTRAINT_DATENull() {
                // Clears the date to DBNull rather than to DateTime.MinValue.
                this[this.tableTask.TASK_CONSTRAINT_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ACT_START' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_STARTNull() {
                // Returns true when no actual start date is stored.
                return this.IsNull(this.tableTask.TASK_ACT_STARTColumn);
            }
            
            /// <summary>
            ///Sets TASK_ACT_START column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_STARTNull() {
                // Clears the actual start to DBNull.
                this[this.tableTask.TASK_ACT_STARTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ACT_FINISH' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_FINISHNull() {
                // Returns true when no actual finish date is stored.
                return this.IsNull(this.tableTask.TASK_ACT_FINISHColumn);
            }
            
            /// <summary>
            ///Sets TASK_ACT_FINISH column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_FINISHNull() {
                // Clears the actual finish to DBNull.
                this[this.tableTask.TASK_ACT_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_PRIORITY' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PRIORITYNull() {
                // Check before reading, because a missing value throws on read.
                return this.IsNull(this.tableTask.TASK_PRIORITYColumn);
            }
            
            /// <summary>
            ///Sets TASK_PRIORITY column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PRIORITYNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_PRIORITYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_PCT_COMP' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PCT_COMPNull() {
                // Returns true only for DBNull; zero percent is a stored value.
                return this.IsNull(this.tableTask.TASK_PCT_COMPColumn);
            }
            
            /// <summary>
            ///Sets TASK_PCT_COMP column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PCT_COMPNull() {
                // Clears the value to missing, which is not the same as zero.
                this[this.tableTask.TASK_PCT_COMPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_PCT_WORK_COMP' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PCT_WORK_COMPNull() {
                // Returns true only for DBNull; zero percent is a stored value.
                return this.IsNull(this.tableTask.TASK_PCT_WORK_COMPColumn);
            }
            
            /// <summary>
            ///Sets TASK_PCT_WORK_COMP column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PCT_WORK_COMPNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_PCT_WORK_COMPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_TYPE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_TYPENull() {
                // Check before reading, because a missing value throws on read.
                return this.IsNull(this.tableTask.TASK_TYPEColumn);
            }
            
            /// <summary>
            ///Sets TASK_TYPE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_TYPENull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_FIXED_COST_ACCRUAL' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FIXED_COST_ACCRUALNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_FIXED_COST_ACCRUALColumn);
            }
            
            /// <summary>
            ///Sets TASK_FIXED_COST_ACCRUAL column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FIXED_COST_ACCRUALNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_FIXED_COST_ACCRUALColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_DEADLINE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DEADLINENull() {
                // Check before reading, because a missing deadline throws on read.
                return this.IsNull(this.tableTask.TASK_DEADLINEColumn);
            }
            
            /// <summary>
            ///Sets TASK_DEADLINE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DEADLINENull() {
                // Clears the deadline to DBNull.
                this[this.tableTask.TASK_DEADLINEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_WORK' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_WORKNull() {
                // Returns true only for DBNull; zero work is a stored value.
                return this.IsNull(this.tableTask.TASK_WORKColumn);
            }
            
            /// <summary>
            ///Sets TASK_WORK column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_WORKNull() {
                // Clears the work value to DBNull.
                this[this.tableTask.TASK_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_OVT_WORK' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OVT_WORKNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_OVT_WORKColumn);
            }
            
            /// <summary>
            ///Sets TASK_OVT_WORK column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OVT_WORKNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_REG_WORK' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REG_WORKNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_REG_WORKColumn);
            }
            
            /// <summary>
            ///Sets TASK_REG_WORK column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REG_WORKNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_REG_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ACT_WORK' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_WORKNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_ACT_WORKColumn);
            }
            
            /// <summary>
            ///Sets TASK_ACT_WORK column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_WORKNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_ACT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ACT_OVT_WORK' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_OVT_WORKNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_ACT_OVT_WORKColumn);
            }
            
            /// <summary>
            ///Sets TASK_ACT_OVT_WORK column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_OVT_WORKNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_ACT_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_REM_WORK' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_WORKNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_REM_WORKColumn);
            }
            
            /// <summary>
            ///Sets TASK_REM_WORK column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_WORKNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_REM_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_REM_OVT_WORK' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_OVT_WORKNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_REM_OVT_WORKColumn);
            }
            
            /// <summary>
            ///Sets TASK_REM_OVT_WORK column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_OVT_WORKNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_REM_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_COST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_COSTNull() {
                // Returns true only for DBNull; a zero cost is a stored value.
                return this.IsNull(this.tableTask.TASK_COSTColumn);
            }
            
            /// <summary>
            ///Sets TASK_COST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_COSTNull() {
                // Clears the cost to DBNull.
                this[this.tableTask.TASK_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_OVT_COST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OVT_COSTNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_OVT_COSTColumn);
            }
            
            /// <summary>
            ///Sets TASK_OVT_COST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OVT_COSTNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_FIXED_COST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FIXED_COSTNull() {
                // Tests the fixed cost on its own, apart from its accrual column.
                return this.IsNull(this.tableTask.TASK_FIXED_COSTColumn);
            }
            
            /// <summary>
            ///Sets TASK_FIXED_COST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FIXED_COSTNull() {
                // Clears only the fixed cost.
                this[this.tableTask.TASK_FIXED_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ACT_COST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_COSTNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_ACT_COSTColumn);
            }
            
            /// <summary>
            ///Sets TASK_ACT_COST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_COSTNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_ACT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_ACT_OVT_COST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_OVT_COSTNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_ACT_OVT_COSTColumn);
            }
            
            /// <summary>
            ///Sets TASK_ACT_OVT_COST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_OVT_COSTNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_ACT_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_REM_COST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_COSTNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_REM_COSTColumn);
            }
            
            /// <summary>
            ///Sets TASK_REM_COST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_COSTNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_REM_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_REM_OVT_COST' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_OVT_COSTNull() {
                // Returns true when no value is stored.
                return this.IsNull(this.tableTask.TASK_REM_OVT_COSTColumn);
            }
            
            /// <summary>
            ///Sets TASK_REM_OVT_COST column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_OVT_COSTNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_REM_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_PHY_PCT_COMP' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PHY_PCT_COMPNull() {
                // Returns true only for DBNull; zero percent is a stored value.
                return this.IsNull(this.tableTask.TASK_PHY_PCT_COMPColumn);
            }
            
            /// <summary>
            ///Sets TASK_PHY_PCT_COMP column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PHY_PCT_COMPNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_PHY_PCT_COMPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_EVMETHOD' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EVMETHODNull() {
                // Check before reading, because a missing value throws on read.
                return this.IsNull(this.tableTask.TASK_EVMETHODColumn);
            }
            
            /// <summary>
            ///Sets TASK_EVMETHOD column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EVMETHODNull() {
                // Clears this value to DBNull.
                this[this.tableTask.TASK_EVMETHODColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_OUTLINE_LEVEL' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OUTLINE_LEVELNull() {
                // Tests the level on its own, apart from the outline number.
                return this.IsNull(this.tableTask.TASK_OUTLINE_LEVELColumn);
            }
            
            /// <summary>
            ///Sets TASK_OUTLINE_LEVEL column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OUTLINE_LEVELNull() {
                // Clears only the level; the outline number is left as it is.
                this[this.tableTask.TASK_OUTLINE_LEVELColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_OUTLINE_NUM' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OUTLINE_NUMNull() {
                // Tests the outline number on its own.
                return this.IsNull(this.tableTask.TASK_OUTLINE_NUMColumn);
            }
            
            /// <summary>
            ///Sets TASK_OUTLINE_NUM column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OUTLINE_NUMNull() {
                // Clears only the outline number.
                this[this.tableTask.TASK_OUTLINE_NUMColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_CAL_UID' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CAL_UIDNull() {
                // Check before reading the calendar reference, because a missing value throws on
                // read.
                return this.IsNull(this.tableTask.TASK_CAL_UIDColumn);
            }
            
            /// <summary>
            ///Sets TASK_CAL_UID column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CAL_UIDNull() {
                // Clears the calendar reference to DBNull.
                this[this.tableTask.TASK_CAL_UIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_START_DATE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_START_DATENull() {
                // Check before reading, because a missing date throws on read.
                return this.IsNull(this.tableTask.TASK_START_DATEColumn);
            }
            
            /// <summary>
            ///Sets TASK_START_DATE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_START_DATENull() {
                // Clears the start date to DBNull.
                this[this.tableTask.TASK_START_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_START_VAR' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_START_VARNull() {
                // Returns true when no variance is stored.
                return this.IsNull(this.tableTask.TASK_START_VARColumn);
            }
            
            /// <summary>
            ///Sets TASK_START_VAR column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_START_VARNull() {
                // Clears the variance to DBNull.
                this[this.tableTask.TASK_START_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_FINISH_DATE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FINISH_DATENull() {
                // Check before reading, because a missing date throws on read.
                return this.IsNull(this.tableTask.TASK_FINISH_DATEColumn);
            }
            
            /// <summary>
            ///Sets TASK_FINISH_DATE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FINISH_DATENull() {
                // Clears the finish date to DBNull.
                this[this.tableTask.TASK_FINISH_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_FINISH_VAR' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FINISH_VARNull() {
                // Returns true when no variance is stored.
                return this.IsNull(this.tableTask.TASK_FINISH_VARColumn);
            }
            
            /// <summary>
            ///Sets TASK_FINISH_VAR column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FINISH_VARNull() {
                // Clears the variance to DBNull.
                this[this.tableTask.TASK_FINISH_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_RESUME_DATE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_RESUME_DATENull() {
                // Returns true when no date is stored.
                return this.IsNull(this.tableTask.TASK_RESUME_DATEColumn);
            }
            
            /// <summary>
            ///Sets TASK_RESUME_DATE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_RESUME_DATENull() {
                // Clears this date to DBNull.
                this[this.tableTask.TASK_RESUME_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_STOP_DATE' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_STOP_DATENull() {
                // Returns true when no date is stored.
                return this.IsNull(this.tableTask.TASK_STOP_DATEColumn);
            }
            
            /// <summary>
            ///Sets TASK_STOP_DATE column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_STOP_DATENull() {
                // Clears this date to DBNull.
                this[this.tableTask.TASK_STOP_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_PRELEVELED_START' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PRELEVELED_STARTNull() {
                // Returns true when no date is stored.
                return this.IsNull(this.tableTask.TASK_PRELEVELED_STARTColumn);
            }
            
            /// <summary>
            ///Sets TASK_PRELEVELED_START column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PRELEVELED_STARTNull() {
                // Clears this date to DBNull.
                this[this.tableTask.TASK_PRELEVELED_STARTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_PRELEVELED_FINISH' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PRELEVELED_FINISHNull() {
                // Returns true when no date is stored.
                return this.IsNull(this.tableTask.TASK_PRELEVELED_FINISHColumn);
            }
            
            /// <summary>
            ///Sets TASK_PRELEVELED_FINISH column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PRELEVELED_FINISHNull() {
                // Clears this date to DBNull.
                this[this.tableTask.TASK_PRELEVELED_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_EARLY_START' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EARLY_STARTNull() {
                // Returns true when no date is stored.
                return this.IsNull(this.tableTask.TASK_EARLY_STARTColumn);
            }
            
            /// <summary>
            ///Sets TASK_EARLY_START column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EARLY_STARTNull() {
                // Clears this date to DBNull.
                this[this.tableTask.TASK_EARLY_STARTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_EARLY_FINISH' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EARLY_FINISHNull() {
                // Returns true when no date is stored.
                return this.IsNull(this.tableTask.TASK_EARLY_FINISHColumn);
            }
            
            /// <summary>
            ///Sets TASK_EARLY_FINISH column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EARLY_FINISHNull() {
                // Clears this date to DBNull.
                this[this.tableTask.TASK_EARLY_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            ///Gets a value indicating whether the 'TASK_LATE_START' column contains null values.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LATE_STARTNull() {
                // Returns true when no date is stored.
                return this.IsNull(this.tableTask.TASK_LATE_STARTColumn);
            }
            
            /// <summary>
            ///Sets TASK_LATE_START column value to null.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LATE_STARTNull() {
                // Clears this date to DBNull.
                this[this.tableTask.TASK_LATE_STARTColumn] = global::System.Convert.DBNull;
            }
        }
    }
}

#pragma warning restore 1591
