/*
 * Gives typed access to the columns of two kinds of data row in a typed DataSet. The project row
 * gets, for each column it covers, a pair of methods: one tests whether the column holds DBNull
 * and one stores DBNull in it. The task row gets one read/write property per column. Every member
 * goes through the DataRow indexer or IsNull with the owning table's column object, and the task
 * row caches that table once in its constructor. Most task getters turn the InvalidCastException
 * caused by DBNull into StrongTypingException, but PROJ_UID, TASK_UID and TASK_LOCKDOWN_BY_MANAGER
 * let it through unchanged. Warning CS1591, for missing XML comments, is off from here and
 * restored at the end.
 */
#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    public partial class ProjectDataSet : global::System.Data.DataSet {
        public partial class ProjectRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Tests the column by its DataColumn object rather than by name, so no name lookup
            /// happens on each call. Callers use it as a guard before unboxing the column's value,
            /// because unboxing DBNull fails.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_STS_SUBWEB_NAMENull() {
                // DataRow.IsNull reads the row's default version, so on a deleted row it throws
                // DeletedRowInaccessibleException instead of returning true or false.
                return this.IsNull(this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn);
            }
            
            /// <summary>
            /// Clears the column; after this call, IsWPROJ_STS_SUBWEB_NAMENull returns true until a
            /// new value is assigned.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_STS_SUBWEB_NAMENull() {
                // Convert.DBNull is the same singleton as DBNull.Value. Storing it through the
                // indexer raises the table's column-change events and can move an Unchanged row to
                // Modified. If the column disallows nulls, the indexer can reject the value with
                // NoNullAllowedException.
                this[this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same DBNull test for the WSTS_SERVER_UID column; it is needed before unboxing that
            /// column to a Guid, since a null there makes the cast fail.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWSTS_SERVER_UIDNull() {
                return this.IsNull(this.tableProject.WSTS_SERVER_UIDColumn);
            }
            
            /// <summary>
            /// Stores DBNull in WSTS_SERVER_UID; the row's original version keeps its old value
            /// until AcceptChanges or RejectChanges is called on the row or its table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWSTS_SERVER_UIDNull() {
                this[this.tableProject.WSTS_SERVER_UIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Reports whether ProjectOwnerID holds DBNull; this checks the current value only and
            /// does not look at the original version.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsProjectOwnerIDNull() {
                return this.IsNull(this.tableProject.ProjectOwnerIDColumn);
            }
            
            /// <summary>
            /// Resets ProjectOwnerID to DBNull with the same indexer path, so any column-change
            /// handlers on the table see the new value before it is committed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetProjectOwnerIDNull() {
                this[this.tableProject.ProjectOwnerIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PROJ_CHECKOUTBY, the same IsNull call with this column's object.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_CHECKOUTBYNull() {
                return this.IsNull(this.tableProject.PROJ_CHECKOUTBYColumn);
            }
            
            /// <summary>
            /// Stores DBNull in PROJ_CHECKOUTBY. Calling it twice has the same effect as calling it
            /// once, apart from the change events raised on each call.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_CHECKOUTBYNull() {
                this[this.tableProject.PROJ_CHECKOUTBYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PROJ_CHECKOUTDATE; a DateTime column cannot hold null any other way,
            /// so this is the only test for an absent value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_CHECKOUTDATENull() {
                return this.IsNull(this.tableProject.PROJ_CHECKOUTDATEColumn);
            }
            
            /// <summary>
            /// Clears PROJ_CHECKOUTDATE to DBNull. default(DateTime) would be stored as a real
            /// value instead, so this method is the way to mark the date as absent.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_CHECKOUTDATENull() {
                this[this.tableProject.PROJ_CHECKOUTDATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PROJ_SESSION_UID; Guid.Empty stored in the column counts as a value
            /// here and returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_SESSION_UIDNull() {
                return this.IsNull(this.tableProject.PROJ_SESSION_UIDColumn);
            }
            
            /// <summary>
            /// Stores DBNull in PROJ_SESSION_UID rather than Guid.Empty, so IsPROJ_SESSION_UIDNull
            /// reports true afterwards.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_SESSION_UIDNull() {
                this[this.tableProject.PROJ_SESSION_UIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PROJ_SESSION_DESCRIPTION; an empty string stored in the column
            /// returns false, since only DBNull counts.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_SESSION_DESCRIPTIONNull() {
                return this.IsNull(this.tableProject.PROJ_SESSION_DESCRIPTIONColumn);
            }
            
            /// <summary>
            /// Stores DBNull in PROJ_SESSION_DESCRIPTION; this differs from storing an empty
            /// string, which IsNull treats as a value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_SESSION_DESCRIPTIONNull() {
                this[this.tableProject.PROJ_SESSION_DESCRIPTIONColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PROJ_STALE_FLAGS; a stored zero is a value and returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_STALE_FLAGSNull() {
                return this.IsNull(this.tableProject.PROJ_STALE_FLAGSColumn);
            }
            
            /// <summary>
            /// Stores DBNull in PROJ_STALE_FLAGS, removing any value including zero.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_STALE_FLAGSNull() {
                this[this.tableProject.PROJ_STALE_FLAGSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for WPROJ_DESCRIPTION, using the same current-version check as the other
            /// pairs.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_DESCRIPTIONNull() {
                return this.IsNull(this.tableProject.WPROJ_DESCRIPTIONColumn);
            }
            
            /// <summary>
            /// Stores DBNull in WPROJ_DESCRIPTION through the indexer, so the usual constraint
            /// checks and change events apply.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_DESCRIPTIONNull() {
                this[this.tableProject.WPROJ_DESCRIPTIONColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// DBNull test for WPROJ_LAST_PUB; use it before reading the date so that DBNull is not
            /// unboxed as a DateTime.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_LAST_PUBNull() {
                return this.IsNull(this.tableProject.WPROJ_LAST_PUBColumn);
            }
            
            /// <summary>
            /// Clears WPROJ_LAST_PUB to DBNull, so a later IsWPROJ_LAST_PUBNull returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_LAST_PUBNull() {
                this[this.tableProject.WPROJ_LAST_PUBColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for PROJ_LAST_SAVED, the same current-version check.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_LAST_SAVEDNull() {
                return this.IsNull(this.tableProject.PROJ_LAST_SAVEDColumn);
            }
            
            /// <summary>
            /// Stores DBNull in PROJ_LAST_SAVED; the change is pending in the row until the
            /// DataSet's changes are accepted.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_LAST_SAVEDNull() {
                this[this.tableProject.PROJ_LAST_SAVEDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for CREATED_DATE, the last of this row's null-test pairs.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCREATED_DATENull() {
                return this.IsNull(this.tableProject.CREATED_DATEColumn);
            }
            
            /// <summary>
            /// Clears CREATED_DATE; as with the other Set…Null methods, a column that disallows
            /// nulls can make the indexer throw.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCREATED_DATENull() {
                this[this.tableProject.CREATED_DATEColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class TaskRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Takes the builder that the owning table passes when it creates a row; the base
            /// constructor ties the row to that table, so Table is already set when the body runs.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal TaskRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // Caches the owning table as a TaskDataTable so that every property below can
                // reach its column object directly. If the row's table were of another type, this
                // cast would throw InvalidCastException and the row would not be built.
                this.tableTask = ((TaskDataTable)(this.Table));
            }
            
            /// <summary>
            /// Reads and writes PROJ_UID as a Guid. Unlike most getters here, this one has no
            /// try/catch, so a DBNull value surfaces as the raw InvalidCastException from unboxing,
            /// not as StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    // The unboxing cast succeeds only when the stored object is a boxed Guid;
                    // DBNull fails it.
                    return ((global::System.Guid)(this[this.tableTask.PROJ_UIDColumn]));
                }
                set {
                    // The Guid is boxed and handed to the indexer; Guid.Empty is stored as an
                    // ordinary value, not as DBNull.
                    this[this.tableTask.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Same unguarded pattern as PROJ_UID. A caller that catches StrongTypingException
            /// around task reads will not catch the InvalidCastException this getter throws on
            /// DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_UID {
                get {
                    return ((global::System.Guid)(this[this.tableTask.TASK_UIDColumn]));
                }
                set {
                    // Assigning changes only the row's current version; the original version is
                    // kept until the changes are accepted, so both values stay visible to change
                    // tracking.
                    this[this.tableTask.TASK_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded getter: DBNull makes the unboxing throw InvalidCastException, which is
            /// rethrown as StrongTypingException naming the column and table, with the first
            /// exception kept as the inner exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_PARENT_UID {
                get {
                    // The catch takes only InvalidCastException; anything else the indexer throws,
                    // such as DeletedRowInaccessibleException on a deleted row, passes through
                    // unchanged.
                    try {
                        return ((global::System.Guid)(this[this.tableTask.TASK_PARENT_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Example: for a row whose TASK_PARENT_UID holds DBNull, reading this
                        // property throws with the message "The value for column 'TASK_PARENT_UID'
                        // in table 'Task' is DBNull." Calling row.IsNull("TASK_PARENT_UID") first
                        // avoids the exception.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PARENT_UID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PARENT_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Even though string is a reference type, this getter never returns null for a DBNull
            /// column, because DBNull is not a string and the cast fails into the catch below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_NAME {
                get {
                    try {
                        // A reference cast, not an unboxing: any string stored in the column,
                        // including an empty one, is returned as it is.
                        return ((string)(this[this.tableTask.TASK_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_NAME\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // If the column has a MaxLength, the indexer rejects a longer string with
                    // ArgumentException, and the row keeps its previous value.
                    this[this.tableTask.TASK_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            /// Reads TASK_ID as an int, with the same DBNull-to-StrongTypingException conversion as
            /// the other guarded getters.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_ID {
                get {
                    try {
                        // Unboxing to int needs a boxed Int32, so this getter works only while the
                        // column's data type is Int32. A boxed Int16 or Int64 would also land in
                        // the catch and be reported with the DBNull message.
                        return ((int)(this[this.tableTask.TASK_IDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Boolean columns follow one pattern: unbox to bool, and turn the DBNull cast failure
            /// into StrongTypingException. There is no three-state result, so a missing flag is an
            /// exception, not false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_MILESTONE {
                get {
                    try {
                        // Only a boxed bool unboxes here; the getter does not convert a stored
                        // number or string to bool.
                        return ((bool)(this[this.tableTask.TASK_IS_MILESTONEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_MILESTONE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_MILESTONEColumn] = value;
                }
            }
            /// <summary>
            /// Same boolean pattern as TASK_IS_MILESTONE. Reading several flags in a row needs each
            /// to be checked for DBNull, since one null flag stops the whole sequence with an
            /// exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_SUMMARY {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_SUMMARYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_SUMMARY\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // A false written here is a real value; IsNull("TASK_IS_SUMMARY") then returns
                    // false.
                    this[this.tableTask.TASK_IS_SUMMARYColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter; to treat a missing flag as false, a caller has to test
            /// IsNull("TASK_IS_MARKED") itself.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_MARKED {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_MARKEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_MARKED\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_MARKEDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IGNORES_RES_CAL; DBNull is reported with the column
            /// and table named in the message.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IGNORES_RES_CAL {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IGNORES_RES_CALColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IGNORES_RES_CAL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IGNORES_RES_CALColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter; the inner exception of the StrongTypingException is the
            /// original InvalidCastException, which keeps the failing cast's stack.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_EFFORT_DRIVEN {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_EFFORT_DRIVENColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_EFFORT_DRIVEN\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_EFFORT_DRIVENColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_CRITICAL, with the same try/catch as the flags
            /// above.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_CRITICAL {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_CRITICALColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_CRITICAL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_CRITICALColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_EXTERNAL; the setter stores the boxed bool
            /// through the indexer as the others do.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_EXTERNAL {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_EXTERNALColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_EXTERNAL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_EXTERNALColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_FROM_FINISH_SUBPROJ, with the same DBNull
            /// handling.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_FROM_FINISH_SUBPROJ {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_FROM_FINISH_SUBPROJ\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_OVERALLOCATED; setting it raises the table's
            /// column-change events like any other column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_OVERALLOCATED {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_OVERALLOCATEDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_OVERALLOCATED\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_OVERALLOCATEDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_RECURRING.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_RECURRING {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_RECURRINGColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_RECURRING\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_RECURRINGColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_RECURRING_SUMMARY; it is read independently of
            /// TASK_IS_RECURRING, and the code ties the two columns together in no way.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_RECURRING_SUMMARY {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_RECURRING_SUMMARYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_RECURRING_SUMMARY\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_RECURRING_SUMMARYColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_SUBPROJ.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_SUBPROJ {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_SUBPROJColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_SUBPROJ\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_SUBPROJColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_IS_READONLY_SUBPROJ; writing it changes only this
            /// row's stored value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_READONLY_SUBPROJ {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_IS_READONLY_SUBPROJColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_READONLY_SUBPROJ\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_IS_READONLY_SUBPROJColumn] = value;
                }
            }
            
            /// <summary>
            /// Unguarded like PROJ_UID and TASK_UID: a DBNull value throws InvalidCastException
            /// straight from the unboxing, not StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_LOCKDOWN_BY_MANAGER {
                get {
                    // A stored false is returned normally; only DBNull or a value that is not a
                    // bool throws.
                    return ((bool)(this[this.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn]));
                }
                set {
                    this[this.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_LEVELING_DELAY; the column must hold Int32 values for
            /// the unboxing to succeed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_LEVELING_DELAY {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_LEVELING_DELAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_LEVELING_DELAY\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_DELAYColumn] = value;
                }
            }
            
            /// <summary>
            /// Reads and writes a short. The getter needs the column to hold boxed Int16 values,
            /// and the setter takes a short, so an int at the call site needs an explicit cast such
            /// as (short)3.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TASK_LEVELING_DELAY_FMT {
                get {
                    try {
                        // Unboxing to short rejects a boxed int even when the number fits, for
                        // example a boxed 3 of type Int32, and reports it in the catch as DBNull.
                        return ((short)(this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_LEVELING_DELAY_FMT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_LEVELING_CAN_SPLIT.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_LEVELING_CAN_SPLIT {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_LEVELING_CAN_SPLITColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_LEVELING_CAN_SPLIT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_CAN_SPLITColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_LEVELING_ADJUSTS_ASSN.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_LEVELING_ADJUSTS_ASSN {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_LEVELING_ADJUSTS_ASSN\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded boolean getter for TASK_DUR_IS_EST; it is stored separately from TASK_DUR,
            /// and writing one leaves the other untouched.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_DUR_IS_EST {
                get {
                    try {
                        return ((bool)(this[this.tableTask.TASK_DUR_IS_ESTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_DUR_IS_EST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DUR_IS_ESTColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_DUR. The value is returned as stored: no unit conversion
            /// happens here, and TASK_DUR_FMT is not consulted.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_DUR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_DURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_DUR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DURColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_DUR_FMT; unlike TASK_LEVELING_DELAY_FMT, this one is an
            /// int, so its column must hold Int32 values, not Int16.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_DUR_FMT {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_DUR_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_DUR_FMT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DUR_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_DUR_VAR; a stored negative number is returned as is,
            /// since nothing here checks the range.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_DUR_VAR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_DUR_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_DUR_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DUR_VARColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter. Unboxing needs a boxed Double, so a decimal or float column
            /// would fail into the catch; NaN and infinities pass through as ordinary values.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_EAC {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_EACColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_EAC\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_EACColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_VAC, stored on its own; the code does not derive it
            /// from TASK_EAC or any other column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_VAC {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_VACColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_VAC\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_VACColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_ACT_DUR; it is read on its own and never summed with
            /// TASK_REM_DUR here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_ACT_DUR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_ACT_DURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_DUR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_DURColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_REM_DUR; setting it does not update TASK_DUR or
            /// TASK_ACT_DUR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_REM_DUR {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_REM_DURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_REM_DUR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_DURColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded short getter for TASK_CONSTRAINT_TYPE; the column must hold Int16 values,
            /// and an int passed to the setter needs an explicit cast.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TASK_CONSTRAINT_TYPE {
                get {
                    try {
                        return ((short)(this[this.tableTask.TASK_CONSTRAINT_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_CONSTRAINT_TYPE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_CONSTRAINT_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded DateTime getter. The value comes back with whatever Kind the column's
            /// DateTimeMode gives it, and nothing is converted here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_CONSTRAINT_DATE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_CONSTRAINT_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_CONSTRAINT_DATE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // default(DateTime) written here is stored as a real value, not DBNull, so
                    // IsNull("TASK_CONSTRAINT_DATE") returns false afterwards.
                    this[this.tableTask.TASK_CONSTRAINT_DATEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded DateTime getter for TASK_ACT_START; to model a task with no actual start, a
            /// caller must test IsNull first, since the getter cannot return an empty date.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_ACT_START {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_ACT_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_START\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_STARTColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded DateTime getter for TASK_ACT_FINISH; nothing here checks it against
            /// TASK_ACT_START.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_ACT_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_ACT_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_FINISH\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_FINISHColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_PRIORITY; the setter accepts any int, and only the
            /// column's own constraints can refuse one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PRIORITY {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_PRIORITYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PRIORITY\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PRIORITYColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_PCT_COMP; any int is accepted and returned without
            /// clamping.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PCT_COMP {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_PCT_COMPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PCT_COMP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PCT_COMPColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_PCT_WORK_COMP, read and written separately from
            /// TASK_PCT_COMP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_PCT_WORK_COMP {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_PCT_WORK_COMPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PCT_WORK_COMP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PCT_WORK_COMPColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter for TASK_TYPE; the raw stored number is returned, with no mapping
            /// to an enum.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_TYPE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded short getter for TASK_FIXED_COST_ACCRUAL; the Int16 unboxing rule applies,
            /// so the column must hold boxed shorts.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TASK_FIXED_COST_ACCRUAL {
                get {
                    try {
                        return ((short)(this[this.tableTask.TASK_FIXED_COST_ACCRUALColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_FIXED_COST_ACCRUAL\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FIXED_COST_ACCRUALColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded DateTime getter for TASK_DEADLINE; a task with no deadline is DBNull here
            /// and makes this getter throw StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime TASK_DEADLINE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTask.TASK_DEADLINEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_DEADLINE\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_DEADLINEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_WORK; it is stored on its own, and writing it does
            /// not recompute the regular or overtime work columns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_OVT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OVT_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_REG_WORK; the code keeps no sum rule between it,
            /// TASK_OVT_WORK and TASK_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REG_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REG_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_REG_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REG_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_ACT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_ACT_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_ACT_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_ACT_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ACT_OVT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_ACT_OVT_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_REM_WORK; assigning it leaves TASK_ACT_WORK as it
            /// was.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_REM_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_REM_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_REM_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_REM_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_REM_OVT_WORK\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_REM_OVT_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_COST; values are doubles, so sums built from them
            /// carry binary rounding, for example 0.1 plus 0.2 gives 0.30000000000000004.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_COSTColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_OVT_COST, stored separately from TASK_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_OVT_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_OVT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter for TASK_FIXED_COST; like every setter in this row, it writes
            /// through the indexer, so a caller inside BeginEdit sees the change committed or
            /// dropped with EndEdit or CancelEdit.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_FIXED_COST {
                get {
                    try {
                        return ((double)(this[this.tableTask.TASK_FIXED_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_FIXED_COST\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_FIXED_COSTColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
