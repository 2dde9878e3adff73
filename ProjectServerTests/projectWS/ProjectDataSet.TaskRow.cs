/*
 * Gives typed access to single columns of rows held in ProjectDataSet, a DataSet subclass.
 * ProjectRow offers pairs of methods that either test a column for DBNull or store DBNull in it,
 * and each one reaches its column through the table object held in tableProject. TaskRow stores
 * its owning TaskDataTable once, in its constructor. Each of its typed properties then reads or
 * writes exactly one column through the DataRow indexer, using that table's column objects.
 * Getters unbox the stored object to the property's type. Most getters turn the
 * InvalidCastException that DBNull causes into a StrongTypingException that names the column, but
 * the PROJ_UID, TASK_UID and TASK_LOCKDOWN_BY_MANAGER getters let it propagate unchanged.
 */
namespace ProjectServerTests.projectWS {
    using System.Data;
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class ProjectRow : DataRow {
            
            /// <summary>
            /// Each Is...Null method here pairs with the Set...Null method after it. DataRow.IsNull
            /// returns true only when the stored value is DBNull, so callers can test with it
            /// before reading the column through a cast that would fail on DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_STS_SUBWEB_NAMENull() {
                // IsNull is given the DataColumn object rather than a name, so no name lookup
                // happens. The column has to belong to the table that owns this row; a column from
                // another table makes IsNull throw ArgumentException.
                return this.IsNull(this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn);
            }
            
            /// <summary>
            /// Stores DBNull rather than a C# null, because DBNull is the marker that IsNull and
            /// the DataRow API treat as "no value".
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_STS_SUBWEB_NAMENull() {
                // Convert.DBNull is the same object as DBNull.Value. Writing it through the
                // indexer raises the table's ColumnChanging and ColumnChanged events like any
                // other write. For an attached row the change stays in the current version until
                // AcceptChanges or RejectChanges.
                this[this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// For a new row where this column was never written, the result depends on the
            /// column's DefaultValue, which is DBNull unless the table sets another one. So a fresh
            /// row usually reports true here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWSTS_SERVER_UIDNull() {
                // Only the current version of this row is checked. A true result says nothing
                // about other project rows or about the original version before edits.
                return this.IsNull(this.tableProject.WSTS_SERVER_UIDColumn);
            }
            
            /// <summary>
            /// If the column has AllowDBNull set to false, writing DBNull into an attached row
            /// makes the indexer throw NoNullAllowedException instead of clearing the value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWSTS_SERVER_UIDNull() {
                // A second call on a column that already holds DBNull still goes through the
                // indexer, so change events fire again even though the value is the same.
                this[this.tableProject.WSTS_SERVER_UIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The mixed-case name is used exactly as it appears on the table's column property.
            /// The check itself works the same way as the upper-case ones around it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsProjectOwnerIDNull() {
                return this.IsNull(this.tableProject.ProjectOwnerIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetProjectOwnerIDNull() {
                // Clearing an owner reference this way removes only the value in this row. Any
                // relation or constraint over this column is evaluated by the indexer, not by this
                // method.
                this[this.tableProject.ProjectOwnerIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_CHECKOUTBYNull() {
                // Only DBNull counts as "not checked out by anyone" here. Any stored value, even
                // one that looks blank, makes this return false.
                return this.IsNull(this.tableProject.PROJ_CHECKOUTBYColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_CHECKOUTBYNull() {
                this[this.tableProject.PROJ_CHECKOUTBYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A date stored as DateTime.MinValue is still a value, so this returns false for it.
            /// Only DBNull gives true, which keeps a missing date apart from the smallest possible
            /// date.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_CHECKOUTDATENull() {
                return this.IsNull(this.tableProject.PROJ_CHECKOUTDATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_CHECKOUTDATENull() {
                // Calling this is the only member shown that puts the checkout date back to
                // DBNull. It is done by storing Convert.DBNull, not default(DateTime).
                this[this.tableProject.PROJ_CHECKOUTDATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_SESSION_UIDNull() {
                // Tests only the session identifier column. Whether PROJ_SESSION_DESCRIPTION is
                // null is checked independently, so the two can disagree within one row.
                return this.IsNull(this.tableProject.PROJ_SESSION_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_SESSION_UIDNull() {
                this[this.tableProject.PROJ_SESSION_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_SESSION_DESCRIPTIONNull() {
                return this.IsNull(this.tableProject.PROJ_SESSION_DESCRIPTIONColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_SESSION_DESCRIPTIONNull() {
                this[this.tableProject.PROJ_SESSION_DESCRIPTIONColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A stored zero counts as a value, so this returns false for zero. True comes back
            /// only when the column holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_STALE_FLAGSNull() {
                return this.IsNull(this.tableProject.PROJ_STALE_FLAGSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_STALE_FLAGSNull() {
                // Clearing the column stores DBNull, which is different from storing zero: after
                // this call the Is method above returns true, whereas after storing zero it
                // returns false.
                this[this.tableProject.PROJ_STALE_FLAGSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_DESCRIPTIONNull() {
                return this.IsNull(this.tableProject.WPROJ_DESCRIPTIONColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_DESCRIPTIONNull() {
                this[this.tableProject.WPROJ_DESCRIPTIONColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_LAST_PUBNull() {
                // A row whose last-published value was never written, and whose column has no
                // default, reports true here.
                return this.IsNull(this.tableProject.WPROJ_LAST_PUBColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_LAST_PUBNull() {
                this[this.tableProject.WPROJ_LAST_PUBColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_LAST_SAVEDNull() {
                // Each of these checks runs against this row's own value. Nothing compares
                // PROJ_LAST_SAVED with CREATED_DATE or any other date column.
                return this.IsNull(this.tableProject.PROJ_LAST_SAVEDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_LAST_SAVEDNull() {
                this[this.tableProject.PROJ_LAST_SAVEDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCREATED_DATENull() {
                // The same DBNull rule holds for the creation date: DateTime.MinValue or any other
                // stored date makes this return false.
                return this.IsNull(this.tableProject.CREATED_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCREATED_DATENull() {
                // As with the other Set...Null methods, the change is recorded on the row and
                // stays pending until AcceptChanges or RejectChanges is called.
                this[this.tableProject.CREATED_DATEColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class TaskRow : DataRow {
            /// <summary>
            /// Holds the owning table, set once in the constructor, so every property reaches its
            /// DataColumn through this field instead of casting Table on each access.
            /// </summary>
            private TaskDataTable tableTask;
            
            /// <summary>
            /// The constructor is internal, so code outside this assembly can't call it. The
            /// DataRowBuilder supplies the owning table, which base(rb) attaches before the field
            /// below is set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal TaskRow(DataRowBuilder rb) : 
                    base(rb) {
                // The cast assumes the owning table is a TaskDataTable. Any other table type makes
                // construction throw InvalidCastException, so no TaskRow ever exists with this
                // field unset.
                this.tableTask = ((TaskDataTable)(this.Table));
            }
            
            /// <summary>
            /// This getter has no DBNull guard. A row whose PROJ_UID holds DBNull makes the
            /// unboxing cast throw a plain InvalidCastException rather than StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    // Unboxing accepts only a boxed Guid. The value is copied out of the box, so
                    // changing the returned Guid does not touch the row.
                    return ((global::System.Guid)(this[this.tableTask.PROJ_UIDColumn]));
                }
                set {
                    // The Guid is boxed and handed to the indexer, which applies the table's
                    // constraints. If a unique constraint or primary key covers this column and
                    // constraints are enforced, a duplicate raises ConstraintException here.
                    this[this.tableTask.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Read the same way as PROJ_UID, without a try block. Callers who might see DBNull
            /// here have to catch InvalidCastException, not StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_UID {
                get {
                    return ((global::System.Guid)(this[this.tableTask.TASK_UIDColumn]));
                }
                set {
                    // Writing a new TASK_UID changes only this column. Rows in other tables that
                    // hold the old value are not updated by this setter.
                    this[this.tableTask.TASK_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Most getters below share this pattern. The unboxing cast is tried, and the
            /// InvalidCastException that casting DBNull.Value to a value type produces is rethrown
            /// as StrongTypingException naming the column, with the original as InnerException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_PARENT_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableTask.TASK_PARENT_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // StrongTypingException derives from DataException, so a caller catching
                        // DataException catches this as well. The message is fixed text naming the
                        // table and column, not the row's key.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_PARENT_UID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_PARENT_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Casting DBNull.Value to string also fails with InvalidCastException, because DBNull
            /// is not a string. So the guard works for this reference-type column just as for value
            /// types.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_NAME {
                get {
                    try {
                        return ((string)(this[this.tableTask.TASK_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_NAME\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // The string is passed to the indexer as given. This property does no trimming
                    // or length check, so any MaxLength on the column is enforced, if at all, by
                    // the indexer.
                    this[this.tableTask.TASK_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            /// Example: a stored boxed 42 returns 42. A stored DBNull reaches the catch and
            /// surfaces as StrongTypingException saying column 'TASK_ID' in table 'Task' is DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TASK_ID {
                get {
                    try {
                        return ((int)(this[this.tableTask.TASK_IDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_ID\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // The boxed int is stored as is. This setter does nothing to keep TASK_ID
                    // unique or sequential across rows.
                    this[this.tableTask.TASK_IDColumn] = value;
                }
            }
            
            /// <summary>
            /// The bool getters have only two outcomes, a value or an exception. DBNull is not read
            /// as false but throws, so code that wants a default must first call IsNull with
            /// TASK_IS_MILESTONEColumn.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_MILESTONE {
                get {
                    try {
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
            /// Each flag is read and written on its own. Setting TASK_IS_SUMMARY to true changes no
            /// other column, whatever the flags are meant to mean together.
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
                    this[this.tableTask.TASK_IS_SUMMARYColumn] = value;
                }
            }
            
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
                    // Writing the same bool the row already holds still goes through the indexer
                    // and raises the column-change events.
                    this[this.tableTask.TASK_IS_MARKEDColumn] = value;
                }
            }
            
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
            /// Exactly like the other flag getters, this only returns what is stored. Nothing here
            /// derives it from dates, durations or other rows.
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
            /// Apart from the column it reads, the catch message here is the same fixed text as in
            /// the other getters.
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
            /// TASK_IS_RECURRING and TASK_IS_RECURRING_SUMMARY are separate columns. Setting one
            /// leaves the other as it was.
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
            /// TASK_IS_SUBPROJ and TASK_IS_READONLY_SUBPROJ are independent flags here. A row may
            /// hold true for the read-only flag while TASK_IS_SUBPROJ is false, because no setter
            /// checks the other.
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
            /// This is the third getter without a try block. DBNull here raises
            /// InvalidCastException directly, so a caller who catches only StrongTypingException
            /// for flag reads will miss this one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_LOCKDOWN_BY_MANAGER {
                get {
                    return ((bool)(this[this.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn]));
                }
                set {
                    // The setter behaves the same as the guarded flags. Only the read path differs
                    // in which exception a DBNull produces.
                    this[this.tableTask.TASK_LOCKDOWN_BY_MANAGERColumn] = value;
                }
            }
            
            /// <summary>
            /// The int is returned exactly as stored, with no unit conversion. How to read it
            /// alongside TASK_LEVELING_DELAY_FMT is up to callers.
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
            /// Unboxing accepts only a boxed short. Any other boxed type in the row also raises
            /// InvalidCastException and takes the same catch as DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public short TASK_LEVELING_DELAY_FMT {
                get {
                    try {
                        return ((short)(this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_LEVELING_DELAY_FMT\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // Because the parameter is short, callers holding an int must cast. For
                    // example, (short)40000 wraps to -25536 in an unchecked context before it
                    // reaches the row.
                    this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn] = value;
                }
            }
            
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
            /// Like the other leveling flags, this writes and reads only its own column. No
            /// property shown ties it to TASK_LEVELING_CAN_SPLIT.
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
            /// The int comes back as stored. A stored 4800 returns 4800 whatever TASK_DUR_FMT
            /// holds, so pairing value and format is left to callers.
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
            /// Unlike TASK_LEVELING_DELAY_FMT, this format property is an int. The two format
            /// properties can't be assigned to each other without a cast.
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
            /// Returned as stored. Nothing here recomputes it from TASK_DUR or any other column, so
            /// it stays as written until set again.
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
            /// The getter unboxes exactly to double. NaN or infinity stored in the row comes back
            /// unchanged, because neither accessor validates the number.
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
            /// No property shown keeps TASK_VAC in step with TASK_EAC. Each holds whatever was last
            /// written to it.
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
            /// No property shown keeps TASK_ACT_DUR plus TASK_REM_DUR equal to TASK_DUR. Setting
            /// TASK_ACT_DUR to 2400 leaves TASK_REM_DUR at its old value.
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
            /// This is a short column like TASK_LEVELING_DELAY_FMT, so the getter needs a boxed
            /// short in the row, and the setter needs callers to narrow int values first.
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
            /// DateTime is a value type, so the return can't express "no value". On DBNull this
            /// throws, and default(DateTime) is never returned instead.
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
                    // The DateTime is handed to the indexer with whatever Kind it carries. This
                    // property does no time-zone conversion of its own.
                    this[this.tableTask.TASK_CONSTRAINT_DATEColumn] = value;
                }
            }
            
            /// <summary>
            /// Nothing checks that TASK_ACT_FINISH is not earlier than TASK_ACT_START. Each setter
            /// writes only its own column.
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
            /// The int is returned as stored. The getter does not clamp it to any priority range.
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
            /// The setter checks no range. Writing 150 or -5 passes the number to the indexer
            /// unchanged, and only a column-level constraint, if present, could reject it.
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
            /// The int is returned as stored. Its meaning as a task type is not interpreted
            /// anywhere in this class.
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
            /// The same short rules hold: the getter needs a boxed short, and wider integers must
            /// be cast by the caller before assignment.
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
            /// Reads exactly like TASK_CONSTRAINT_DATE: a stored date is returned unchanged, and
            /// DBNull becomes StrongTypingException naming TASK_DEADLINE.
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
            /// No relation between TASK_WORK, TASK_REG_WORK and TASK_OVT_WORK is enforced. With
            /// TASK_REG_WORK at 8 and TASK_OVT_WORK at 2, the row can still hold any TASK_WORK.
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
            /// The actual-work values are independent columns. Writing TASK_ACT_WORK does not
            /// reduce TASK_REM_WORK or change TASK_WORK.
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
            /// The remaining-work getter returns the stored double with no recalculation. It can
            /// hold a negative number if one was written.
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
            /// The cost columns are plain doubles. A value written as 0.1 reads back as the same
            /// double 0.1, with no rounding to currency units.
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
            /// This is the last typed column of TaskRow. It follows the guarded read pattern, and
            /// its setter writes only TASK_FIXED_COST, leaving TASK_COST and TASK_OVT_COST
            /// unchanged.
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
