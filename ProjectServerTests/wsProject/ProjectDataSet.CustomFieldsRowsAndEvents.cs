/*
 * Gives typed, column-by-column access to rows of two custom-field tables, and defines event
 * argument classes and handler delegates for row changes on nine row types of ProjectDataSet. Each
 * row property reads or writes through the DataRow indexer, using a column object taken from the
 * row's typed table reference, and casts the stored object to the property's CLR type. Nullable
 * columns come with an IsXNull/SetXNull pair, and reading one of them while it holds DBNull throws
 * StrongTypingException, so callers test IsXNull first. Each event class just carries one row and
 * one DataRowAction to handlers whose signatures match the delegates declared at the end.
 */
namespace ProjectServerTests.wsProject {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class ProjectResourceCustomFieldsRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Duration value as int. The getter unboxes whatever object the row stores for this
            /// column, and the setter stores the int boxed into the same column, so a round trip of
            /// 480 reads back 480.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DUR_VALUE {
                get {
                    try {
                        // The cast is an unbox, so it succeeds only when the stored object is a
                        // boxed int; DBNull.Value, which the row holds for an empty column, fails
                        // it with InvalidCastException.
                        return ((int)(this[this.tableProjectResourceCustomFields.DUR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The InvalidCastException is kept as the inner exception of a
                        // StrongTypingException whose message names both the column and the table,
                        // so a caller can catch the data-layer exception type and still reach the
                        // original cast failure.
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_VALUE\' in table \'ProjectResourceCustomFields\' is DB" +
                                "Null.", e);
                    }
                }
                set {
                    // Assigning through the DataRow indexer lets DataRow check and convert the
                    // value against the column and raise the table's column change events; an int
                    // can't carry a null, so clearing the column needs SetDUR_VALUENull instead.
                    this[this.tableProjectResourceCustomFields.DUR_VALUEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal NUM_VALUE {
                get {
                    try {
                        // Same unbox rule for decimal: a stored 2.5m reads back as 2.5m, while a
                        // DBNull column ends in StrongTypingException rather than a zero.
                        return ((decimal)(this[this.tableProjectResourceCustomFields.NUM_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NUM_VALUE\' in table \'ProjectResourceCustomFields\' is DB" +
                                "Null.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.NUM_VALUEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte DUR_FMT {
                get {
                    try {
                        // Read as a raw byte; the unbox fails for DBNull and for any stored object
                        // that is not a boxed byte.
                        return ((byte)(this[this.tableProjectResourceCustomFields.DUR_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_FMT\' in table \'ProjectResourceCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.DUR_FMTColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int INDICATOR_VALUE {
                get {
                    try {
                        // Read as int under the same rule, so rows that may lack a value here
                        // should be tested with IsINDICATOR_VALUENull before this getter is used.
                        return ((int)(this[this.tableProjectResourceCustomFields.INDICATOR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'INDICATOR_VALUE\' in table \'ProjectResourceCustomFields" +
                                "\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.INDICATOR_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Returns true when MD_PROP_UID holds DBNull, by passing the column object to
            /// DataRow.IsNull; this is the guard to call before any typed read of that column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_UIDNull() {
                return this.IsNull(this.tableProjectResourceCustomFields.MD_PROP_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_UIDNull() {
                // Convert.DBNull is the same object as DBNull.Value, so after this call
                // IsMD_PROP_UIDNull returns true; whether the column accepts DBNull at all is
                // decided by its AllowDBNull setting.
                this[this.tableProjectResourceCustomFields.MD_PROP_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_IDNull() {
                // Null test for MD_PROP_ID, used in the same check-then-read order as the other
                // nullable columns.
                return this.IsNull(this.tableProjectResourceCustomFields.MD_PROP_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_IDNull() {
                // Clears MD_PROP_ID to DBNull; a typed read of it then throws until a number is
                // stored again.
                this[this.tableProjectResourceCustomFields.MD_PROP_IDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFIELD_TYPE_ENUMNull() {
                // True when FIELD_TYPE_ENUM holds DBNull, the one state in which reading it as a
                // byte would fail.
                return this.IsNull(this.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFIELD_TYPE_ENUMNull() {
                this[this.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFLAG_VALUENull() {
                // A DBNull flag is neither true nor false; this test is how a caller tells "no
                // value" apart from a stored false.
                return this.IsNull(this.tableProjectResourceCustomFields.FLAG_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFLAG_VALUENull() {
                this[this.tableProjectResourceCustomFields.FLAG_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTEXT_VALUENull() {
                // DataRow.IsNull returns false for an empty string, since that is a stored value,
                // so only DBNull makes this return true.
                return this.IsNull(this.tableProjectResourceCustomFields.TEXT_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTEXT_VALUENull() {
                this[this.tableProjectResourceCustomFields.TEXT_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDATE_VALUENull() {
                // DateTime is a value type with no null of its own, so this test is the only way
                // to see that no date is stored; a stored DateTime.MinValue still counts as a
                // value.
                return this.IsNull(this.tableProjectResourceCustomFields.DATE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDATE_VALUENull() {
                // Removes the date by writing DBNull rather than any sentinel DateTime.
                this[this.tableProjectResourceCustomFields.DATE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCODE_VALUENull() {
                // True when the Guid column CODE_VALUE holds DBNull; an empty Guid stored as a
                // value returns false.
                return this.IsNull(this.tableProjectResourceCustomFields.CODE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCODE_VALUENull() {
                this[this.tableProjectResourceCustomFields.CODE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_VALUENull() {
                // Pairs with the DUR_VALUE property above: test this first, because that getter
                // throws StrongTypingException when the column holds DBNull.
                return this.IsNull(this.tableProjectResourceCustomFields.DUR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_VALUENull() {
                // After this call, reading DUR_VALUE throws until an int is assigned again through
                // its setter.
                this[this.tableProjectResourceCustomFields.DUR_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNUM_VALUENull() {
                // Guard for the NUM_VALUE getter above, which has no decimal to return for DBNull.
                return this.IsNull(this.tableProjectResourceCustomFields.NUM_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNUM_VALUENull() {
                // Clears NUM_VALUE; a later read through the property throws instead of returning
                // 0.
                this[this.tableProjectResourceCustomFields.NUM_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_FMTNull() {
                // Guard for the DUR_FMT getter above.
                return this.IsNull(this.tableProjectResourceCustomFields.DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_FMTNull() {
                // Puts DBNull in DUR_FMT, so its byte getter throws until a byte is stored again.
                this[this.tableProjectResourceCustomFields.DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsINDICATOR_VALUENull() {
                // Guard for the INDICATOR_VALUE getter above.
                return this.IsNull(this.tableProjectResourceCustomFields.INDICATOR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetINDICATOR_VALUENull() {
                // Clears INDICATOR_VALUE in the same way as the other SetXNull methods.
                this[this.tableProjectResourceCustomFields.INDICATOR_VALUEColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class AssignmentCustomFieldsRow : global::System.Data.DataRow {
            /// <summary>
            /// Typed table this row belongs to, cached once in the constructor so that every
            /// accessor below reaches its column objects without casting Table again.
            /// </summary>
            private AssignmentCustomFieldsDataTable tableAssignmentCustomFields;
            /// <summary>
            /// Takes a DataRowBuilder, which only DataTable's row-creation path supplies, and is
            /// internal, so outside code gets rows of this class from the table instead of
            /// constructing them.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal AssignmentCustomFieldsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // The cast throws InvalidCastException if the builder's table is any other type,
                // so a row of this class can only belong to an AssignmentCustomFieldsDataTable,
                // and the field is set before any accessor can run.
                this.tableAssignmentCustomFields = ((AssignmentCustomFieldsDataTable)(this.Table));
            }
            
            /// <summary>
            /// This getter has no try/catch, so a DBNull here surfaces as a plain
            /// InvalidCastException, not a StrongTypingException, and this class offers no
            /// IsCUSTOM_FIELD_UIDNull to test first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CUSTOM_FIELD_UID {
                get {
                    // Unboxes the stored object to Guid; it succeeds only when the column holds a
                    // boxed Guid.
                    return ((global::System.Guid)(this[this.tableAssignmentCustomFields.CUSTOM_FIELD_UIDColumn]));
                }
                set {
                    this[this.tableAssignmentCustomFields.CUSTOM_FIELD_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guid read and written with the same no-catch pattern as CUSTOM_FIELD_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    return ((global::System.Guid)(this[this.tableAssignmentCustomFields.PROJ_UIDColumn]));
                }
                set {
                    this[this.tableAssignmentCustomFields.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// CUSTOM_FIELD_UID, PROJ_UID and ASSN_UID are the only three columns in this class
            /// without an IsXNull/SetXNull pair below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid ASSN_UID {
                get {
                    return ((global::System.Guid)(this[this.tableAssignmentCustomFields.ASSN_UIDColumn]));
                }
                set {
                    this[this.tableAssignmentCustomFields.ASSN_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// From here on, each column wraps its cast in try/catch and has a matching
            /// IsXNull/SetXNull pair further down; MD_PROP_UID unboxes to Guid.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid MD_PROP_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableAssignmentCustomFields.MD_PROP_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the failed cast with the column and table names and keeps the
                        // original exception as inner.
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_UID\' in table \'AssignmentCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.MD_PROP_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Int read with the same wrap-on-failure rule; IsMD_PROP_IDNull below is its guard.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int MD_PROP_ID {
                get {
                    try {
                        return ((int)(this[this.tableAssignmentCustomFields.MD_PROP_IDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_ID\' in table \'AssignmentCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.MD_PROP_IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Returned as the raw byte held in the column; no enum conversion takes place here, so
            /// callers receive the number as stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte FIELD_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FIELD_TYPE_ENUM\' in table \'AssignmentCustomFields\' is " +
                                "DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn] = value;
                }
            }
            
            /// <summary>
            /// A DBNull flag is not read as false: it throws, so a caller that wants a default must
            /// check IsFLAG_VALUENull and pick one itself.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FLAG_VALUE {
                get {
                    try {
                        return ((bool)(this[this.tableAssignmentCustomFields.FLAG_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FLAG_VALUE\' in table \'AssignmentCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.FLAG_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Casting DBNull.Value to string fails just as an unbox would, so this getter never
            /// returns null for a missing text; it throws instead.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TEXT_VALUE {
                get {
                    try {
                        return ((string)(this[this.tableAssignmentCustomFields.TEXT_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TEXT_VALUE\' in table \'AssignmentCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.TEXT_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// DateTime read; a missing date throws rather than yielding DateTime.MinValue.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DATE_VALUE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignmentCustomFields.DATE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DATE_VALUE\' in table \'AssignmentCustomFields\' is DBNu" +
                                "ll.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.DATE_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guid read for the code column, guarded by IsCODE_VALUENull below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CODE_VALUE {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableAssignmentCustomFields.CODE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CODE_VALUE\' in table \'AssignmentCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.CODE_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Int duration, the same shape as DUR_VALUE in ProjectResourceCustomFieldsRow but
            /// bound to this row's own table through tableAssignmentCustomFields.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DUR_VALUE {
                get {
                    try {
                        return ((int)(this[this.tableAssignmentCustomFields.DUR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_VALUE\' in table \'AssignmentCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.DUR_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Decimal read; only a boxed decimal passes the unbox.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal NUM_VALUE {
                get {
                    try {
                        return ((decimal)(this[this.tableAssignmentCustomFields.NUM_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NUM_VALUE\' in table \'AssignmentCustomFields\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.NUM_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Byte read with the same DBNull rule as FIELD_TYPE_ENUM.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte DUR_FMT {
                get {
                    try {
                        return ((byte)(this[this.tableAssignmentCustomFields.DUR_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_FMT\' in table \'AssignmentCustomFields\' is DBNull." +
                                "", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.DUR_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// Int read for the last typed column of this class; IsINDICATOR_VALUENull below guards
            /// it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int INDICATOR_VALUE {
                get {
                    try {
                        return ((int)(this[this.tableAssignmentCustomFields.INDICATOR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'INDICATOR_VALUE\' in table \'AssignmentCustomFields\' i" +
                                "s DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignmentCustomFields.INDICATOR_VALUEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_UIDNull() {
                // Null test for MD_PROP_UID in this table, the guard before reading the
                // MD_PROP_UID property above.
                return this.IsNull(this.tableAssignmentCustomFields.MD_PROP_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_UIDNull() {
                // Sets MD_PROP_UID to DBNull; the Guid getter then throws StrongTypingException
                // until a Guid is stored.
                this[this.tableAssignmentCustomFields.MD_PROP_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_IDNull() {
                // Guard for MD_PROP_ID.
                return this.IsNull(this.tableAssignmentCustomFields.MD_PROP_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_IDNull() {
                // Clears MD_PROP_ID so that IsMD_PROP_IDNull reports true.
                this[this.tableAssignmentCustomFields.MD_PROP_IDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFIELD_TYPE_ENUMNull() {
                // Guard for FIELD_TYPE_ENUM.
                return this.IsNull(this.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFIELD_TYPE_ENUMNull() {
                // Clears FIELD_TYPE_ENUM; the byte getter then throws.
                this[this.tableAssignmentCustomFields.FIELD_TYPE_ENUMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFLAG_VALUENull() {
                // Tells a missing flag apart from a stored false, which the bool getter alone
                // cannot do.
                return this.IsNull(this.tableAssignmentCustomFields.FLAG_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFLAG_VALUENull() {
                // Leaves the flag neither true nor false, so FLAG_VALUE throws until a bool is
                // assigned again.
                this[this.tableAssignmentCustomFields.FLAG_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTEXT_VALUENull() {
                // True only for DBNull; an empty string stored through TEXT_VALUE counts as a
                // value.
                return this.IsNull(this.tableAssignmentCustomFields.TEXT_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTEXT_VALUENull() {
                // Clears the text to DBNull, after which TEXT_VALUE throws rather than returning
                // null or an empty string.
                this[this.tableAssignmentCustomFields.TEXT_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDATE_VALUENull() {
                // Only way to see that DATE_VALUE holds no date, since the getter can't return
                // one.
                return this.IsNull(this.tableAssignmentCustomFields.DATE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDATE_VALUENull() {
                // Removes the date by storing DBNull, not a sentinel DateTime.
                this[this.tableAssignmentCustomFields.DATE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCODE_VALUENull() {
                // Guard for CODE_VALUE.
                return this.IsNull(this.tableAssignmentCustomFields.CODE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCODE_VALUENull() {
                // Clears CODE_VALUE to DBNull.
                this[this.tableAssignmentCustomFields.CODE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_VALUENull() {
                // Guard for DUR_VALUE in this table.
                return this.IsNull(this.tableAssignmentCustomFields.DUR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_VALUENull() {
                // Clears DUR_VALUE so that its int getter throws until set again.
                this[this.tableAssignmentCustomFields.DUR_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNUM_VALUENull() {
                // Guard for NUM_VALUE.
                return this.IsNull(this.tableAssignmentCustomFields.NUM_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNUM_VALUENull() {
                // Clears NUM_VALUE; reading it afterwards throws instead of returning 0.
                this[this.tableAssignmentCustomFields.NUM_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_FMTNull() {
                // Guard for DUR_FMT.
                return this.IsNull(this.tableAssignmentCustomFields.DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_FMTNull() {
                // Clears DUR_FMT to DBNull.
                this[this.tableAssignmentCustomFields.DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsINDICATOR_VALUENull() {
                // Guard for INDICATOR_VALUE, the last nullable column of this class.
                return this.IsNull(this.tableAssignmentCustomFields.INDICATOR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetINDICATOR_VALUENull() {
                // Clears INDICATOR_VALUE with the same DBNull assignment as every other SetXNull
                // here.
                this[this.tableAssignmentCustomFields.INDICATOR_VALUEColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class ProjectRowChangeEvent : global::System.EventArgs {
            /// <summary>
            /// Row the change concerns; it is set only in the constructor and exposed read-only, so
            /// all handlers given this object see the same row.
            /// </summary>
            private ProjectRow eventRow;
            
            /// <summary>
            /// Kind of change as a DataRowAction value, such as Add, Change, Delete, Commit or
            /// Rollback.
            /// </summary>
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectRowChangeEvent(ProjectRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            /// <summary>
            /// Read-only access to the stored row; nothing in this class can change it after
            /// construction.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Read-only access to the stored action, letting a handler branch on the kind of
            /// change, for example skipping Rollback.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class TaskRowChangeEvent : global::System.EventArgs {
            /// <summary>
            /// Holds a TaskRow in the same way the Project event holds its row.
            /// </summary>
            private TaskRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskRowChangeEvent(TaskRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Exposes the stored DataRowAction unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class ProjectResourceRowChangeEvent : global::System.EventArgs {
            private ProjectResourceRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRowChangeEvent(ProjectResourceRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Action paired with the resource row, passed through as stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class AssignmentRowChangeEvent : global::System.EventArgs {
            private AssignmentRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRowChangeEvent(AssignmentRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Returns the action given to the constructor.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class DependencyRowChangeEvent : global::System.EventArgs {
            private DependencyRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DependencyRowChangeEvent(DependencyRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DependencyRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Action paired with the dependency row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class ProjectCustomFieldsRowChangeEvent : global::System.EventArgs {
            private ProjectCustomFieldsRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectCustomFieldsRowChangeEvent(ProjectCustomFieldsRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectCustomFieldsRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Action paired with the project custom-field row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class TaskCustomFieldsRowChangeEvent : global::System.EventArgs {
            private TaskCustomFieldsRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskCustomFieldsRowChangeEvent(TaskCustomFieldsRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskCustomFieldsRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Action paired with the task custom-field row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class ProjectResourceCustomFieldsRowChangeEvent : global::System.EventArgs {
            private ProjectResourceCustomFieldsRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceCustomFieldsRowChangeEvent(ProjectResourceCustomFieldsRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceCustomFieldsRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Action paired with the resource custom-field row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        ///Row event argument class
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class AssignmentCustomFieldsRowChangeEvent : global::System.EventArgs {
            private AssignmentCustomFieldsRow eventRow;
            
            private global::System.Data.DataRowAction eventAction;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentCustomFieldsRowChangeEvent(AssignmentCustomFieldsRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentCustomFieldsRow Row {
                get {
                    return this.eventRow;
                }
            }
            
            /// <summary>
            /// Action paired with the assignment custom-field row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        /// Handler signature for ProjectRowChangeEvent; any void method taking (object,
        /// ProjectRowChangeEvent) can be bound to it.
        /// </summary>
        public delegate void ProjectRowChangeEventHandler(object sender, ProjectRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for TaskRowChangeEvent, with the same sender-first shape.
        /// </summary>
        public delegate void TaskRowChangeEventHandler(object sender, TaskRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for ProjectResourceRowChangeEvent.
        /// </summary>
        public delegate void ProjectResourceRowChangeEventHandler(object sender, ProjectResourceRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for AssignmentRowChangeEvent.
        /// </summary>
        public delegate void AssignmentRowChangeEventHandler(object sender, AssignmentRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for DependencyRowChangeEvent.
        /// </summary>
        public delegate void DependencyRowChangeEventHandler(object sender, DependencyRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for ProjectCustomFieldsRowChangeEvent.
        /// </summary>
        public delegate void ProjectCustomFieldsRowChangeEventHandler(object sender, ProjectCustomFieldsRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for TaskCustomFieldsRowChangeEvent.
        /// </summary>
        public delegate void TaskCustomFieldsRowChangeEventHandler(object sender, TaskCustomFieldsRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for ProjectResourceCustomFieldsRowChangeEvent.
        /// </summary>
        public delegate void ProjectResourceCustomFieldsRowChangeEventHandler(object sender, ProjectResourceCustomFieldsRowChangeEvent e);
        
        /// <summary>
        /// Handler signature for AssignmentCustomFieldsRowChangeEvent, the last of the nine
        /// delegate types, one for each event argument class above.
        /// </summary>
        public delegate void AssignmentCustomFieldsRowChangeEventHandler(object sender, AssignmentCustomFieldsRowChangeEvent e);
    }
}
