/*
 * Defines strongly typed row classes for ProjectDataSet tables: link columns of DependencyRow, and
 * custom-field rows for projects, tasks and project resources. Each property reads or writes one
 * cell through the base DataRow indexer, using a DataColumn taken from the row's typed table. The
 * row object itself holds only that table reference. Getters unbox the stored object to the
 * property type, and for nullable columns a failed cast is rethrown as StrongTypingException, so
 * callers test IsXNull before reading. SetXNull stores DBNull. Warning CS1591 (missing XML
 * comments on public members) is switched off until the matching restore at the end.
 */
#pragma warning disable 1591

namespace ProjectServerTests.projectWS {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;


    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class DependencyRow : global::System.Data.DataRow {

            /// <summary>
            /// Reads and writes the LINK_TYPE cell of this dependency row through the DataColumn
            /// that tableDependency exposes. Because the property type is a non-nullable int, a
            /// DBNull cell cannot be returned, so the getter throws instead.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int LINK_TYPE {
                get {
                    try {
                        // Unboxing succeeds only when the stored object is exactly an Int32; a
                        // DBNull cell makes the cast throw InvalidCastException, which the catch
                        // below turns into a typed exception.
                        return ((int)(this[this.tableDependency.LINK_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The original InvalidCastException is passed as the inner exception, so
                        // the failed cast stays visible to whoever catches StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'LINK_TYPE\' in table \'Dependency\' is DBNull.", e);
                    }
                }
                set {
                    // Assignment boxes the int and stores it through the DataRow indexer, which
                    // raises the table's column-changing and column-changed events and, for an
                    // attached unchanged row, moves RowState to Modified.
                    this[this.tableDependency.LINK_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            /// Same read/write pattern as LINK_TYPE for the lag column; for example, a cell holding
            /// 480 reads back as 480, while after SetLINK_LAGNull the getter throws
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int LINK_LAG {
                get {
                    try {
                        return ((int)(this[this.tableDependency.LINK_LAGColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reached whenever the cast fails, which for a cell written only through
                        // these members means the cell holds DBNull.
                        throw new global::System.Data.StrongTypingException("The value for column \'LINK_LAG\' in table \'Dependency\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDependency.LINK_LAGColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded int accessor for the lag-format column; it is read and written
            /// independently of LINK_LAG, so either may be null while the other holds a value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int LINK_LAG_FMT {
                get {
                    try {
                        return ((int)(this[this.tableDependency.LINK_LAG_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'LINK_LAG_FMT\' in table \'Dependency\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDependency.LINK_LAG_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// Returns true when the LINK_TYPE cell holds DBNull; checking it first is the way to
            /// read LINK_TYPE without catching StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsLINK_TYPENull() {
                return this.IsNull(this.tableDependency.LINK_TYPEColumn);
            }
            
            /// <summary>
            /// Stores Convert.DBNull in the cell; afterwards IsLINK_TYPENull returns true and the
            /// LINK_TYPE getter throws until an int is assigned again.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetLINK_TYPENull() {
                this[this.tableDependency.LINK_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Null test for LINK_LAG, paired with SetLINK_LAGNull below.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsLINK_LAGNull() {
                return this.IsNull(this.tableDependency.LINK_LAGColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetLINK_LAGNull() {
                // Writes DBNull rather than zero, so a cleared lag stays distinguishable from a
                // lag of 0.
                this[this.tableDependency.LINK_LAGColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsLINK_LAG_FMTNull() {
                // Null test for LINK_LAG_FMT, checked separately from the lag value itself.
                return this.IsNull(this.tableDependency.LINK_LAG_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetLINK_LAG_FMTNull() {
                // Clears only the format cell; LINK_LAG keeps whatever value it held.
                this[this.tableDependency.LINK_LAG_FMTColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class ProjectCustomFieldsRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed table cached once by the constructor so every accessor can reach its
            /// DataColumn without casting Table again on each call.
            /// </summary>
            private ProjectCustomFieldsDataTable tableProjectCustomFields;
            
            /// <summary>
            /// Internal constructor that takes the DataRowBuilder a DataTable supplies when it
            /// creates rows, for example through NewRow, so rows cannot be built directly by
            /// outside code.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectCustomFieldsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb)  {
                // Casting Table to ProjectCustomFieldsDataTable throws InvalidCastException if the
                // row belongs to any other table type; this must run before any property, since
                // every accessor dereferences the field.
                this.tableProjectCustomFields = ((ProjectCustomFieldsDataTable)(this.Table));
            }
            
            /// <summary>
            /// Reads the CUSTOM_FIELD_UID cell with a plain cast and no try/catch, and the class
            /// has no IsNull or SetNull pair for it, so a DBNull cell surfaces as a raw
            /// InvalidCastException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CUSTOM_FIELD_UID {
                get {
                    // A Guid unbox: the cell must hold a boxed System.Guid, not a string form of
                    // one.
                    return ((global::System.Guid)(this[this.tableProjectCustomFields.CUSTOM_FIELD_UIDColumn]));
                }
                set {
                    this[this.tableProjectCustomFields.CUSTOM_FIELD_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Project identifier read and written with the same unguarded Guid cast as
            /// CUSTOM_FIELD_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    return ((global::System.Guid)(this[this.tableProjectCustomFields.PROJ_UIDColumn]));
                }
                set {
                    this[this.tableProjectCustomFields.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Metadata property Guid, nullable in practice: the getter wraps DBNull failures in
            /// StrongTypingException, and IsMD_PROP_UIDNull tests for that state.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid MD_PROP_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProjectCustomFields.MD_PROP_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_UID\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.MD_PROP_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer counterpart of MD_PROP_UID, kept in a separate cell, so the two may be set
            /// or cleared independently.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int MD_PROP_ID {
                get {
                    try {
                        return ((int)(this[this.tableProjectCustomFields.MD_PROP_IDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_ID\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.MD_PROP_IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Exposes FIELD_TYPE_ENUM as a byte; the unbox works only when the stored object is
            /// exactly a Byte, so a cell holding 4 as a byte returns 4, whereas a boxed Int32 4
            /// would fail and land in the catch.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte FIELD_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableProjectCustomFields.FIELD_TYPE_ENUMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FIELD_TYPE_ENUM\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.FIELD_TYPE_ENUMColumn] = value;
                }
            }
            
            /// <summary>
            /// Boolean value column; on DBNull the getter throws rather than returning false, so an
            /// unset flag and a false flag stay distinct.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FLAG_VALUE {
                get {
                    try {
                        return ((bool)(this[this.tableProjectCustomFields.FLAG_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FLAG_VALUE\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.FLAG_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Text value column; a DBNull cell makes the string cast throw, so the getter never
            /// returns null for a cleared cell and callers use IsTEXT_VALUENull to test for it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TEXT_VALUE {
                get {
                    try {
                        return ((string)(this[this.tableProjectCustomFields.TEXT_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TEXT_VALUE\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.TEXT_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// DateTime value column, unboxed directly; no time-zone or kind conversion happens
            /// here, so the value comes back exactly as stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DATE_VALUE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProjectCustomFields.DATE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DATE_VALUE\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.DATE_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guid value column with the StrongTypingException guard, unlike the unguarded
            /// CUSTOM_FIELD_UID and PROJ_UID accessors above.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CODE_VALUE {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProjectCustomFields.CODE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CODE_VALUE\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.CODE_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer duration column, read with the same guarded unbox; its companion DUR_FMT is
            /// stored in its own cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DUR_VALUE {
                get {
                    try {
                        return ((int)(this[this.tableProjectCustomFields.DUR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_VALUE\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.DUR_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Decimal value column; a stored 12.5m reads back as 12.5m with no rounding, since the
            /// getter only unboxes.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal NUM_VALUE {
                get {
                    try {
                        return ((decimal)(this[this.tableProjectCustomFields.NUM_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NUM_VALUE\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.NUM_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Byte-typed format column, subject to the same exact-byte unboxing rule as
            /// FIELD_TYPE_ENUM.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte DUR_FMT {
                get {
                    try {
                        return ((byte)(this[this.tableProjectCustomFields.DUR_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_FMT\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.DUR_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer indicator column with the guarded getter; after SetINDICATOR_VALUENull the
            /// getter throws instead of returning 0.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int INDICATOR_VALUE {
                get {
                    try {
                        return ((int)(this[this.tableProjectCustomFields.INDICATOR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'INDICATOR_VALUE\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.INDICATOR_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Null test for MD_PROP_UID, delegating to DataRow.IsNull with the cached column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_UIDNull() {
                return this.IsNull(this.tableProjectCustomFields.MD_PROP_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_UIDNull() {
                // Writing DBNull goes through the same indexer as the typed setters, so events and
                // RowState changes happen here too.
                this[this.tableProjectCustomFields.MD_PROP_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_IDNull() {
                // Guard for MD_PROP_ID reads.
                return this.IsNull(this.tableProjectCustomFields.MD_PROP_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_IDNull() {
                this[this.tableProjectCustomFields.MD_PROP_IDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Guard for FIELD_TYPE_ENUM reads; true means the byte getter would throw.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFIELD_TYPE_ENUMNull() {
                return this.IsNull(this.tableProjectCustomFields.FIELD_TYPE_ENUMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFIELD_TYPE_ENUMNull() {
                // Clears the type byte by storing DBNull, not 0.
                this[this.tableProjectCustomFields.FIELD_TYPE_ENUMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFLAG_VALUENull() {
                // True when no flag value is stored; FLAG_VALUE would then throw rather than
                // report false.
                return this.IsNull(this.tableProjectCustomFields.FLAG_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFLAG_VALUENull() {
                this[this.tableProjectCustomFields.FLAG_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Only way through this class to see a cleared text cell, because the TEXT_VALUE
            /// getter throws instead of returning null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTEXT_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.TEXT_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTEXT_VALUENull() {
                // Clears the text cell; an empty string assigned through TEXT_VALUE is a value,
                // not a null.
                this[this.tableProjectCustomFields.TEXT_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDATE_VALUENull() {
                // Guard for DATE_VALUE reads.
                return this.IsNull(this.tableProjectCustomFields.DATE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDATE_VALUENull() {
                this[this.tableProjectCustomFields.DATE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCODE_VALUENull() {
                // Guard for CODE_VALUE reads.
                return this.IsNull(this.tableProjectCustomFields.CODE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCODE_VALUENull() {
                this[this.tableProjectCustomFields.CODE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_VALUENull() {
                // Guard for DUR_VALUE reads.
                return this.IsNull(this.tableProjectCustomFields.DUR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_VALUENull() {
                this[this.tableProjectCustomFields.DUR_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNUM_VALUENull() {
                // Guard for NUM_VALUE reads.
                return this.IsNull(this.tableProjectCustomFields.NUM_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNUM_VALUENull() {
                this[this.tableProjectCustomFields.NUM_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_FMTNull() {
                // Guard for DUR_FMT reads, tested independently of DUR_VALUE.
                return this.IsNull(this.tableProjectCustomFields.DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_FMTNull() {
                this[this.tableProjectCustomFields.DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsINDICATOR_VALUENull() {
                // Guard for INDICATOR_VALUE reads.
                return this.IsNull(this.tableProjectCustomFields.INDICATOR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetINDICATOR_VALUENull() {
                // Last null setter of this row; each nullable column here has exactly one Is/Set
                // pair.
                this[this.tableProjectCustomFields.INDICATOR_VALUEColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class TaskCustomFieldsRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed table reference for task custom-field rows, set once in the constructor and
            /// used by every accessor below.
            /// </summary>
            private TaskCustomFieldsDataTable tableTaskCustomFields;
            
            /// <summary>
            /// Built only from a DataRowBuilder that the owning DataTable passes in; outside code
            /// obtains rows from that table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal TaskCustomFieldsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb)  {
                // The cast requires the owning table to be a TaskCustomFieldsDataTable; any other
                // table type throws InvalidCastException here.
                this.tableTaskCustomFields = ((TaskCustomFieldsDataTable)(this.Table));
            }
            
            /// <summary>
            /// Custom-field Guid read with an unguarded cast; a DBNull cell raises
            /// InvalidCastException directly.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CUSTOM_FIELD_UID {
                get {
                    return ((global::System.Guid)(this[this.tableTaskCustomFields.CUSTOM_FIELD_UIDColumn]));
                }
                set {
                    this[this.tableTaskCustomFields.CUSTOM_FIELD_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Project Guid with the same unguarded cast.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    return ((global::System.Guid)(this[this.tableTaskCustomFields.PROJ_UIDColumn]));
                }
                set {
                    this[this.tableTaskCustomFields.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Task Guid, present on task rows only, read and written like the other unguarded Guid
            /// columns with no null helpers.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_UID {
                get {
                    return ((global::System.Guid)(this[this.tableTaskCustomFields.TASK_UIDColumn]));
                }
                set {
                    this[this.tableTaskCustomFields.TASK_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded Guid accessor: a failed unbox becomes StrongTypingException naming the
            /// TaskCustomFields table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid MD_PROP_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableTaskCustomFields.MD_PROP_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Message names TaskCustomFields, so an exception from this row is
                        // distinguishable from the same column on project or resource rows.
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_UID\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.MD_PROP_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer metadata id with the guarded getter.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int MD_PROP_ID {
                get {
                    try {
                        return ((int)(this[this.tableTaskCustomFields.MD_PROP_IDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_ID\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.MD_PROP_IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Byte column read with an exact Byte unbox; for example, a stored byte 21 returns 21.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte FIELD_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableTaskCustomFields.FIELD_TYPE_ENUMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FIELD_TYPE_ENUM\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.FIELD_TYPE_ENUMColumn] = value;
                }
            }
            
            /// <summary>
            /// Boolean column; a DBNull cell throws rather than reading as false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FLAG_VALUE {
                get {
                    try {
                        return ((bool)(this[this.tableTaskCustomFields.FLAG_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FLAG_VALUE\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.FLAG_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// String column; the getter throws on DBNull instead of returning null, so check
            /// IsTEXT_VALUENull first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TEXT_VALUE {
                get {
                    try {
                        return ((string)(this[this.tableTaskCustomFields.TEXT_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TEXT_VALUE\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.TEXT_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// DateTime column returned as stored, guarded against DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DATE_VALUE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableTaskCustomFields.DATE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DATE_VALUE\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.DATE_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded Guid value column, distinct from the unguarded identifier Guids of this row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CODE_VALUE {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableTaskCustomFields.CODE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CODE_VALUE\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.CODE_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer duration column; its companion DUR_FMT is a separate byte cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int DUR_VALUE {
                get {
                    try {
                        return ((int)(this[this.tableTaskCustomFields.DUR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_VALUE\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.DUR_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Decimal column, unboxed without rounding.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal NUM_VALUE {
                get {
                    try {
                        return ((decimal)(this[this.tableTaskCustomFields.NUM_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'NUM_VALUE\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.NUM_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Byte format column with exact Byte unboxing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte DUR_FMT {
                get {
                    try {
                        return ((byte)(this[this.tableTaskCustomFields.DUR_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DUR_FMT\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.DUR_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer indicator column; after SetINDICATOR_VALUENull the getter throws instead of
            /// returning 0.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int INDICATOR_VALUE {
                get {
                    try {
                        return ((int)(this[this.tableTaskCustomFields.INDICATOR_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'INDICATOR_VALUE\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.INDICATOR_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// DBNull test for MD_PROP_UID on a task row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_UIDNull() {
                return this.IsNull(this.tableTaskCustomFields.MD_PROP_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_UIDNull() {
                // Stores DBNull through the indexer, firing the same events as a typed assignment.
                this[this.tableTaskCustomFields.MD_PROP_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_IDNull() {
                // Guard before reading MD_PROP_ID.
                return this.IsNull(this.tableTaskCustomFields.MD_PROP_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_IDNull() {
                this[this.tableTaskCustomFields.MD_PROP_IDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFIELD_TYPE_ENUMNull() {
                // Guard before reading FIELD_TYPE_ENUM.
                return this.IsNull(this.tableTaskCustomFields.FIELD_TYPE_ENUMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFIELD_TYPE_ENUMNull() {
                this[this.tableTaskCustomFields.FIELD_TYPE_ENUMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFLAG_VALUENull() {
                // Separates an unset flag from false.
                return this.IsNull(this.tableTaskCustomFields.FLAG_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFLAG_VALUENull() {
                this[this.tableTaskCustomFields.FLAG_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTEXT_VALUENull() {
                // Only way through this class to see a cleared text cell, since the getter throws
                // instead of returning null.
                return this.IsNull(this.tableTaskCustomFields.TEXT_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTEXT_VALUENull() {
                this[this.tableTaskCustomFields.TEXT_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDATE_VALUENull() {
                // Guard before reading DATE_VALUE.
                return this.IsNull(this.tableTaskCustomFields.DATE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDATE_VALUENull() {
                this[this.tableTaskCustomFields.DATE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCODE_VALUENull() {
                // Guard before reading CODE_VALUE.
                return this.IsNull(this.tableTaskCustomFields.CODE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCODE_VALUENull() {
                this[this.tableTaskCustomFields.CODE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_VALUENull() {
                // Guard before reading DUR_VALUE.
                return this.IsNull(this.tableTaskCustomFields.DUR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_VALUENull() {
                this[this.tableTaskCustomFields.DUR_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNUM_VALUENull() {
                // Guard before reading NUM_VALUE.
                return this.IsNull(this.tableTaskCustomFields.NUM_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNUM_VALUENull() {
                this[this.tableTaskCustomFields.NUM_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_FMTNull() {
                // Guard before reading DUR_FMT.
                return this.IsNull(this.tableTaskCustomFields.DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_FMTNull() {
                this[this.tableTaskCustomFields.DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsINDICATOR_VALUENull() {
                // Guard before reading INDICATOR_VALUE.
                return this.IsNull(this.tableTaskCustomFields.INDICATOR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetINDICATOR_VALUENull() {
                // Clears the indicator cell; the other cells of the row are untouched.
                this[this.tableTaskCustomFields.INDICATOR_VALUEColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class ProjectResourceCustomFieldsRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed table reference for resource custom-field rows, cached by the constructor for
            /// all accessors below.
            /// </summary>
            private ProjectResourceCustomFieldsDataTable tableProjectResourceCustomFields;
            
            /// <summary>
            /// Internal constructor fed by the owning DataTable's DataRowBuilder when it creates or
            /// loads rows.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectResourceCustomFieldsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb)  {
                // Throws InvalidCastException if the owning table is not a
                // ProjectResourceCustomFieldsDataTable; all later accessors depend on this field.
                this.tableProjectResourceCustomFields = ((ProjectResourceCustomFieldsDataTable)(this.Table));
            }
            
            /// <summary>
            /// Unguarded Guid read; DBNull surfaces as a raw InvalidCastException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CUSTOM_FIELD_UID {
                get {
                    return ((global::System.Guid)(this[this.tableProjectResourceCustomFields.CUSTOM_FIELD_UIDColumn]));
                }
                set {
                    this[this.tableProjectResourceCustomFields.CUSTOM_FIELD_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Project Guid with the same unguarded cast.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    return ((global::System.Guid)(this[this.tableProjectResourceCustomFields.PROJ_UIDColumn]));
                }
                set {
                    this[this.tableProjectResourceCustomFields.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Resource Guid, the column that sets this row type apart from the project and task
            /// rows; it has no null helpers.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_UID {
                get {
                    return ((global::System.Guid)(this[this.tableProjectResourceCustomFields.RES_UIDColumn]));
                }
                set {
                    this[this.tableProjectResourceCustomFields.RES_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded Guid accessor whose failure message names ProjectResourceCustomFields.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid MD_PROP_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProjectResourceCustomFields.MD_PROP_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_UID\' in table \'ProjectResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.MD_PROP_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer metadata id with the guarded getter.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int MD_PROP_ID {
                get {
                    try {
                        return ((int)(this[this.tableProjectResourceCustomFields.MD_PROP_IDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_ID\' in table \'ProjectResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.MD_PROP_IDColumn] = value;
                }
            }
            
            /// <summary>
            /// Byte column needing an exact Byte in the cell for the unbox to succeed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte FIELD_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FIELD_TYPE_ENUM\' in table \'ProjectResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.FIELD_TYPE_ENUMColumn] = value;
                }
            }
            
            /// <summary>
            /// Boolean column; DBNull throws rather than reading as false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool FLAG_VALUE {
                get {
                    try {
                        return ((bool)(this[this.tableProjectResourceCustomFields.FLAG_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'FLAG_VALUE\' in table \'ProjectResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.FLAG_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// String column; DBNull throws instead of yielding null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TEXT_VALUE {
                get {
                    try {
                        return ((string)(this[this.tableProjectResourceCustomFields.TEXT_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TEXT_VALUE\' in table \'ProjectResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.TEXT_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// DateTime column returned exactly as stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DATE_VALUE {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableProjectResourceCustomFields.DATE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DATE_VALUE\' in table \'ProjectResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.DATE_VALUEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded Guid value column; this row class declares no IsNull or SetNull helpers, so
            /// a caller testing for null uses the inherited DataRow.IsNull with the column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CODE_VALUE {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProjectResourceCustomFields.CODE_VALUEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CODE_VALUE\' in table \'ProjectResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResourceCustomFields.CODE_VALUEColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
