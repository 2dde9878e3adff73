/*
 * Declares typed row classes nested in ProjectDataSet for the Dependency, ProjectCustomFields,
 * TaskCustomFields and ProjectResourceCustomFields tables. Each property reads or writes one
 * DataRow slot, using the column object held on the row's owning table as the indexer key. Reads
 * unbox the stored object to the property's CLR type. For the nullable columns, the
 * InvalidCastException that a DBNull causes is rewrapped as a StrongTypingException that names the
 * column and the table, while the identifier columns use a bare cast. Paired IsXNull and SetXNull
 * methods let callers test for DBNull before reading, and store DBNull in place of a value. Writes
 * go through the DataRow indexer, so System.Data change events, constraint checks and row-state
 * tracking apply to every setter.
 */
namespace ProjectServerTests.wsProject {
    using System;
    
    
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class DependencyRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Integer LINK_TYPE column of a Dependency row. A reader should call IsLINK_TYPENull
            /// first when the column may be empty, because the getter throws rather than returning
            /// a default such as 0.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int LINK_TYPE {
                // Unboxes the stored object straight to int. If the slot holds DBNull.Value, the
                // unbox fails with InvalidCastException, which the catch below turns into a
                // StrongTypingException.
                get {
                    try {
                        return ((int)(this[this.tableDependency.LINK_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Rethrows with the column and table names in the message and keeps the
                        // cast failure as the inner exception. Any non-int value stored in the
                        // slot lands here too, even though the message says DBNull.
                        throw new global::System.Data.StrongTypingException("The value for column \'LINK_TYPE\' in table \'Dependency\' is DBNull.", e);
                    }
                }
                // Storing through the indexer raises the table's ColumnChanging and ColumnChanged
                // events and, for a row already attached, marks it Modified, so writing the same
                // value still counts as a change.
                set {
                    this[this.tableDependency.LINK_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer LINK_LAG column. It follows the same contract as LINK_TYPE: the getter
            /// throws StrongTypingException on DBNull, and IsLINK_LAGNull is the non-throwing test.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int LINK_LAG {
                get {
                    try {
                        return ((int)(this[this.tableDependency.LINK_LAGColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // For example, after SetLINK_LAGNull() the getter's unbox sees
                        // DBNull.Value and fails, and this exception reaches the caller.
                        throw new global::System.Data.StrongTypingException("The value for column \'LINK_LAG\' in table \'Dependency\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableDependency.LINK_LAGColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer LINK_LAG_FMT column, stored apart from LINK_LAG. Clearing one leaves the
            /// other untouched, so a caller has to keep the pair consistent itself.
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
        /// Returns true only when the LINK_TYPE slot holds DBNull. The check uses DataRow.IsNull,
        /// so it never throws for an empty slot the way the LINK_TYPE getter does.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsLINK_TYPENull() {
                return this.IsNull(this.tableDependency.LINK_TYPEColumn);
            }
            
        /// <summary>
        ///Set the Dependency.LINK_TYPE column value to a null instance.
        ///</summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetLINK_TYPENull() {
                // Convert.DBNull is the DBNull.Value singleton. If the column disallows nulls,
                // DataRow raises NoNullAllowedException here instead of clearing the slot.
                this[this.tableDependency.LINK_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Non-throwing DBNull test for LINK_LAG, meant to guard reads of the LINK_LAG
            /// property.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsLINK_LAGNull() {
                return this.IsNull(this.tableDependency.LINK_LAGColumn);
            }
            
            /// <summary>
            /// Stores DBNull in LINK_LAG. Afterwards IsLINK_LAGNull returns true and the LINK_LAG
            /// getter throws until a new int is assigned.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetLINK_LAGNull() {
                this[this.tableDependency.LINK_LAGColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for LINK_LAG_FMT. It reports the slot's state without casting, so it is
            /// the way to read that column's emptiness.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsLINK_LAG_FMTNull() {
                return this.IsNull(this.tableDependency.LINK_LAG_FMTColumn);
            }
            
            /// <summary>
            /// Clears LINK_LAG_FMT to DBNull. This raises the same change events and row-state
            /// update as an ordinary set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetLINK_LAG_FMTNull() {
                this[this.tableDependency.LINK_LAG_FMTColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class ProjectCustomFieldsRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Owning table cast to its concrete type, set once in the constructor. Every accessor
            /// below reads its column objects from this field instead of recasting this.Table on
            /// each call.
            /// </summary>
            private ProjectCustomFieldsDataTable tableProjectCustomFields;

            /// <summary>
            /// Internal, so outside code cannot construct these rows directly. Instances come from
            /// the owning ProjectCustomFieldsDataTable, which supplies the DataRowBuilder, for
            /// example through its NewRow path.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectCustomFieldsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // The cast throws InvalidCastException if the builder belongs to a different table
                // type. That ties each row to a ProjectCustomFieldsDataTable for its whole
                // lifetime.
                this.tableProjectCustomFields = ((ProjectCustomFieldsDataTable)(this.Table));
            }
            
            /// <summary>
            /// Guid CUSTOM_FIELD_UID column. Unlike the value columns, it has no IsNull or SetNull
            /// pair in this class, and its getter does not translate DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid CUSTOM_FIELD_UID {
                get {
                    // A bare unboxing cast. A DBNull or non-Guid value surfaces as the cast's own
                    // InvalidCastException, with no StrongTypingException wrapper.
                    return ((global::System.Guid)(this[this.tableProjectCustomFields.CUSTOM_FIELD_UIDColumn]));
                }
                set {
                    this[this.tableProjectCustomFields.CUSTOM_FIELD_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guid PROJ_UID column. It is read with the same bare cast as CUSTOM_FIELD_UID, so an
            /// empty slot throws InvalidCastException directly.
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
            /// Guid MD_PROP_UID column. It can be DBNull, which is why IsMD_PROP_UIDNull and
            /// SetMD_PROP_UIDNull exist further down.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid MD_PROP_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProjectCustomFields.MD_PROP_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the failed Guid unbox, so callers that catch StrongTypingException
                        // handle a missing MD_PROP_UID the same way as every other nullable column
                        // here.
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_UID\' in table \'ProjectCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectCustomFields.MD_PROP_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Integer MD_PROP_ID column. It is nullable and independent of MD_PROP_UID, so either
            /// can be set while the other is DBNull.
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
            /// FIELD_TYPE_ENUM is exposed as a byte, not as an enum type. The class maps no numeric
            /// values, so callers interpret the number themselves.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte FIELD_TYPE_ENUM {
                get {
                    try {
                        // Unboxing needs the stored object to be exactly a byte. A boxed int with
                        // the same numeric value would fail here and be reported as DBNull through
                        // the catch.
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
            /// Boolean FLAG_VALUE column. DBNull is a third state beside true and false, and only
            /// IsFLAG_VALUENull can tell it apart without an exception.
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
            /// String TEXT_VALUE column. An empty string and DBNull are different states: the
            /// getter returns the former and throws on the latter.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TEXT_VALUE {
                get {
                    try {
                        // A reference cast from object to string still throws InvalidCastException
                        // when the object is DBNull.Value, so the same catch pattern used for
                        // value types works here.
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
            /// DateTime DATE_VALUE column. The setter stores the DateTime as given, so its Kind and
            /// time component go into the row unchanged.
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
            /// Guid CODE_VALUE column. It is nullable like MD_PROP_UID, and reads need an
            /// IsCODE_VALUENull guard when the slot may be empty.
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
            /// Integer DUR_VALUE column. The unit is not decided in this class; DUR_FMT is a
            /// separate byte column stored alongside it.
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
            /// Decimal NUM_VALUE column. The getter unboxes to decimal, so the stored object has to
            /// be a boxed decimal, not a double or an int.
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
            /// Byte DUR_FMT column. It is nullable and independent of DUR_VALUE, so clearing one
            /// does not clear the other.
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
            /// Integer INDICATOR_VALUE column, with its own IsNull and SetNull pair further down.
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
            /// The nullable columns of this row each get one IsXNull and SetXNull pair. Reading a
            /// property only after its IsXNull has returned false avoids StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_UIDNull() {
                return this.IsNull(this.tableProjectCustomFields.MD_PROP_UIDColumn);
            }
            
            /// <summary>
            /// Clears MD_PROP_UID. A later MD_PROP_UID read throws until a Guid is assigned again.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_UIDNull() {
                this[this.tableProjectCustomFields.MD_PROP_UIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests MD_PROP_ID for DBNull through DataRow.IsNull. No cast is involved, so the call
            /// does not throw on an empty slot.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_IDNull() {
                return this.IsNull(this.tableProjectCustomFields.MD_PROP_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_IDNull() {
                this[this.tableProjectCustomFields.MD_PROP_IDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Returns true when FIELD_TYPE_ENUM holds DBNull. Checking this first tells a caller
            /// whether the byte getter can be read.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFIELD_TYPE_ENUMNull() {
                return this.IsNull(this.tableProjectCustomFields.FIELD_TYPE_ENUMColumn);
            }
            
            /// <summary>
            /// Writes DBNull into FIELD_TYPE_ENUM, with the same NoNullAllowedException risk as any
            /// SetXNull if the column forbids nulls.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFIELD_TYPE_ENUMNull() {
                this[this.tableProjectCustomFields.FIELD_TYPE_ENUMColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for FLAG_VALUE. Because the getter cannot return a third state, this is
            /// how callers see an unset flag.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFLAG_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.FLAG_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFLAG_VALUENull() {
                this[this.tableProjectCustomFields.FLAG_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Lets callers tell an unset TEXT_VALUE from an empty string before reading the
            /// property.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTEXT_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.TEXT_VALUEColumn);
            }
            
            /// <summary>
            /// Stores DBNull, not an empty string, in TEXT_VALUE. After this, IsTEXT_VALUENull
            /// returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTEXT_VALUENull() {
                this[this.tableProjectCustomFields.TEXT_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for DATE_VALUE, used to avoid the StrongTypingException its getter
            /// raises on an empty slot.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDATE_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.DATE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDATE_VALUENull() {
                this[this.tableProjectCustomFields.DATE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for CODE_VALUE, the only non-throwing way to learn whether that Guid
            /// slot is empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCODE_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.CODE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCODE_VALUENull() {
                this[this.tableProjectCustomFields.CODE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for DUR_VALUE, which is independent of the DUR_FMT null state.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.DUR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_VALUENull() {
                this[this.tableProjectCustomFields.DUR_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for NUM_VALUE. A stored 0m reports false here; only DBNull reports true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNUM_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.NUM_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNUM_VALUENull() {
                this[this.tableProjectCustomFields.NUM_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for DUR_FMT, the byte column stored alongside DUR_VALUE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_FMTNull() {
                return this.IsNull(this.tableProjectCustomFields.DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_FMTNull() {
                this[this.tableProjectCustomFields.DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsINDICATOR_VALUENull() {
                return this.IsNull(this.tableProjectCustomFields.INDICATOR_VALUEColumn);
            }
            
            /// <summary>
            /// Clears INDICATOR_VALUE to DBNull through the indexer, which raises change events
            /// like any other set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetINDICATOR_VALUENull() {
                this[this.tableProjectCustomFields.INDICATOR_VALUEColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class TaskCustomFieldsRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Owning TaskCustomFieldsDataTable, cast and cached once in the constructor. All
            /// column lookups in this class go through it.
            /// </summary>
            private TaskCustomFieldsDataTable tableTaskCustomFields;

            /// <summary>
            /// Internal constructor. Rows are obtained from the owning TaskCustomFieldsDataTable,
            /// which passes in the DataRowBuilder.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal TaskCustomFieldsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // Fails with InvalidCastException if the builder's table is not a
                // TaskCustomFieldsDataTable, so every column lookup below can assume that type.
                this.tableTaskCustomFields = ((TaskCustomFieldsDataTable)(this.Table));
            }
            
            /// <summary>
            /// Guid CUSTOM_FIELD_UID column, read with a bare unboxing cast and no
            /// StrongTypingException wrapper.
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
            /// Guid PROJ_UID column. Like the other identifier columns, it has no IsNull or SetNull
            /// helpers in this class.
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
            /// Guid TASK_UID column, present in this row type but not in ProjectCustomFieldsRow. An
            /// empty or non-Guid slot throws InvalidCastException directly.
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
            /// Nullable Guid MD_PROP_UID column. Its read contract matches the
            /// ProjectCustomFieldsRow property of the same name, but it looks up this table's
            /// column object.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid MD_PROP_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableTaskCustomFields.MD_PROP_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'MD_PROP_UID\' in table \'TaskCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTaskCustomFields.MD_PROP_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Nullable integer MD_PROP_ID column, guarded by IsMD_PROP_IDNull.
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
            /// Byte FIELD_TYPE_ENUM column. The unbox needs an exact byte in the slot, and any
            /// other boxed type is rethrown with the DBNull message.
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
            /// Nullable boolean FLAG_VALUE column. Its DBNull state is visible only through
            /// IsFLAG_VALUENull.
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
            /// Nullable string TEXT_VALUE column. The getter distinguishes DBNull, which throws,
            /// from an empty string, which is returned.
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
            /// Nullable DateTime DATE_VALUE column. A DBNull slot makes the getter throw
            /// StrongTypingException.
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
            /// Nullable Guid CODE_VALUE column, guarded by IsCODE_VALUENull.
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
            /// Nullable integer DUR_VALUE column, stored independently of DUR_FMT.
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
            /// Nullable decimal NUM_VALUE column. The slot must hold a boxed decimal for the unbox
            /// to succeed.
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
            /// Nullable byte DUR_FMT column, paired in name only with DUR_VALUE; neither setter
            /// touches the other column.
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
            /// Nullable integer INDICATOR_VALUE column.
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
            /// The IsXNull and SetXNull pairs below cover the same nullable columns as in
            /// ProjectCustomFieldsRow, each keyed to this table's column objects.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_UIDNull() {
                return this.IsNull(this.tableTaskCustomFields.MD_PROP_UIDColumn);
            }
            
            /// <summary>
            /// Stores DBNull in MD_PROP_UID. Setting a null is itself a column change, so events
            /// fire and the row state updates.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_UIDNull() {
                this[this.tableTaskCustomFields.MD_PROP_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMD_PROP_IDNull() {
                return this.IsNull(this.tableTaskCustomFields.MD_PROP_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMD_PROP_IDNull() {
                this[this.tableTaskCustomFields.MD_PROP_IDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFIELD_TYPE_ENUMNull() {
                return this.IsNull(this.tableTaskCustomFields.FIELD_TYPE_ENUMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFIELD_TYPE_ENUMNull() {
                this[this.tableTaskCustomFields.FIELD_TYPE_ENUMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFLAG_VALUENull() {
                return this.IsNull(this.tableTaskCustomFields.FLAG_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFLAG_VALUENull() {
                this[this.tableTaskCustomFields.FLAG_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Lets a caller tell DBNull apart from an empty string in TEXT_VALUE without risking
            /// the getter's exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTEXT_VALUENull() {
                return this.IsNull(this.tableTaskCustomFields.TEXT_VALUEColumn);
            }
            
            /// <summary>
            /// Clears TEXT_VALUE to DBNull rather than an empty string.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTEXT_VALUENull() {
                this[this.tableTaskCustomFields.TEXT_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDATE_VALUENull() {
                return this.IsNull(this.tableTaskCustomFields.DATE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDATE_VALUENull() {
                this[this.tableTaskCustomFields.DATE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for CODE_VALUE through DataRow.IsNull, which never casts the slot.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCODE_VALUENull() {
                return this.IsNull(this.tableTaskCustomFields.CODE_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCODE_VALUENull() {
                this[this.tableTaskCustomFields.CODE_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_VALUENull() {
                return this.IsNull(this.tableTaskCustomFields.DUR_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_VALUENull() {
                this[this.tableTaskCustomFields.DUR_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNUM_VALUENull() {
                return this.IsNull(this.tableTaskCustomFields.NUM_VALUEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNUM_VALUENull() {
                this[this.tableTaskCustomFields.NUM_VALUEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDUR_FMTNull() {
                return this.IsNull(this.tableTaskCustomFields.DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDUR_FMTNull() {
                this[this.tableTaskCustomFields.DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull test for INDICATOR_VALUE. Call it before reading INDICATOR_VALUE when the
            /// slot may be unset.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsINDICATOR_VALUENull() {
                return this.IsNull(this.tableTaskCustomFields.INDICATOR_VALUEColumn);
            }
            
            /// <summary>
            /// Clears INDICATOR_VALUE. NoNullAllowedException follows if the column disallows
            /// nulls.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetINDICATOR_VALUENull() {
                this[this.tableTaskCustomFields.INDICATOR_VALUEColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class ProjectResourceCustomFieldsRow : global::System.Data.DataRow {

            /// <summary>
            /// Owning ProjectResourceCustomFieldsDataTable, cast once in the constructor and used
            /// for every column lookup in this row.
            /// </summary>
            private ProjectResourceCustomFieldsDataTable tableProjectResourceCustomFields;

            /// <summary>
            /// Internal constructor. The owning ProjectResourceCustomFieldsDataTable creates rows
            /// from its DataRowBuilder.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectResourceCustomFieldsRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                // Throws InvalidCastException when the row's table is not a
                // ProjectResourceCustomFieldsDataTable, binding the cached field to the right
                // concrete type.
                this.tableProjectResourceCustomFields = ((ProjectResourceCustomFieldsDataTable)(this.Table));
            }

            /// <summary>
            /// Guid CUSTOM_FIELD_UID column, read by a bare unbox with no DBNull translation.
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
            /// Guid PROJ_UID column. An empty slot surfaces as InvalidCastException from the cast
            /// itself.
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
            /// Guid RES_UID column, present in this row type and not in the project or task rows,
            /// and read the same bare way as the other identifiers.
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
            /// Nullable Guid MD_PROP_UID column. A DBNull read is rethrown as StrongTypingException
            /// naming the ProjectResourceCustomFields table.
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
            /// Nullable integer MD_PROP_ID column, read with the same try and rethrow pattern.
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
            /// Byte FIELD_TYPE_ENUM column. The exact-byte unbox rule applies, so other boxed
            /// numeric types fail and are reported with the DBNull message.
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
            /// Boolean FLAG_VALUE column. A DBNull slot throws StrongTypingException instead of
            /// yielding false.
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
            /// String TEXT_VALUE column. A DBNull slot throws, while an empty string is returned as
            /// stored.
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
            /// DateTime DATE_VALUE column, unboxed directly with a DBNull rethrow.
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
            /// Guid CODE_VALUE column. The getter throws StrongTypingException when the slot holds
            /// DBNull.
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
                    // Writes the Guid through the indexer. This raises change events and marks an
                    // attached row Modified, like every setter in these row classes.
                    this[this.tableProjectResourceCustomFields.CODE_VALUEColumn] = value;
                }
            }

        }
    }
}

#pragma warning restore 1591
