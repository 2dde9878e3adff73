#pragma warning disable 1591

namespace ProjectServerTests.projectWS {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("ProjectDataSet")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class TaskDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            /// <summary>
            /// Holds the typed handlers for a change that is about to be committed. OnRowChanging
            /// reads this field and skips the typed call while it is null, which is its value
            /// whenever no typed subscriber is attached.
            /// </summary>
            private TaskRowChangeEventHandler taskRowChanging;
            
            /// <summary>
            /// Typed handlers called by OnRowChanged once a change has been committed; null means
            /// none are attached.
            /// </summary>
            private TaskRowChangeEventHandler taskRowChanged;
            
            /// <summary>
            /// Typed handlers called by OnRowDeleting while the row is still readable; null means
            /// none are attached.
            /// </summary>
            private TaskRowChangeEventHandler taskRowDeleting;
            
            /// <summary>
            /// Typed handlers called by OnRowDeleted after the row has been marked deleted; null
            /// means none are attached.
            /// </summary>
            private TaskRowChangeEventHandler taskRowDeleted;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskRow NewTaskRow() {
                // NewRow builds the row through NewRowFromBuilder, which this class overrides to
                // return a TaskRow, so this cast holds. The row has the table's columns but is
                // detached: it is not part of Rows until it is added.
                return ((TaskRow)(this.NewRow()));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                // The base DataTable calls this whenever it creates a row object for this table,
                // as NewRow does. Returning TaskRow here is what lets the casts to TaskRow in this
                // class succeed for rows the table created.
                return new TaskRow(builder);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                // Reports TaskRow to the base DataTable as the row type of this table. It has to
                // agree with the type NewRowFromBuilder returns, or the base would be told one
                // type and handed another.
                return typeof(TaskRow);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                // The base call comes first, so subscribers to the general RowChanged event run
                // before the typed handlers. e.Action, such as Add or Change, is passed on to the
                // typed event unchanged.
                base.OnRowChanged(e);
                // With no typed subscriber the field is null, and the typed event is simply not
                // raised; the general event has already fired either way.
                if ((this.taskRowChanged != null)) {
                    // The row is cast back to TaskRow, so typed handlers read columns through
                    // TaskRow members instead of indexing a plain DataRow.
                    this.taskRowChanged(this, new TaskRowChangeEvent(((TaskRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                // Runs before the change is committed, after the general RowChanging subscribers,
                // so typed handlers see the proposed change in the same order every time.
                base.OnRowChanging(e);
                if ((this.taskRowChanging != null)) {
                    this.taskRowChanging(this, new TaskRowChangeEvent(((TaskRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs e) {
                // By the time this runs the row is marked deleted, so a typed handler that reads
                // its current values gets a DeletedRowInaccessibleException; only the original
                // version stays readable.
                base.OnRowDeleted(e);
                if ((this.taskRowDeleted != null)) {
                    this.taskRowDeleted(this, new TaskRowChangeEvent(((TaskRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs e) {
                // Runs before the row is marked deleted, so here, unlike in OnRowDeleted, a typed
                // handler can still read the row's current values.
                base.OnRowDeleting(e);
                if ((this.taskRowDeleting != null)) {
                    this.taskRowDeleting(this, new TaskRowChangeEvent(((TaskRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void RemoveTaskRow(TaskRow row) {
                // Rows.Remove drops the row from the collection outright instead of leaving it in
                // Rows marked Deleted. A later change-tracking pass therefore has no pending
                // deletion for it. The deleting and deleted notifications above still fire for it.
                this.Rows.Remove(row);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public static global::System.Xml.Schema.XmlSchemaComplexType GetTypedTableSchema(global::System.Xml.Schema.XmlSchemaSet xs) {
                // XmlSerializer calls this through the XmlSchemaProviderAttribute on the class to
                // get the schema type for TaskDataTable. It returns a complex type whose content
                // is a sequence of wildcards, plus two fixed attributes that name the dataset
                // namespace and the table type.
                global::System.Xml.Schema.XmlSchemaComplexType type = new global::System.Xml.Schema.XmlSchemaComplexType();
                global::System.Xml.Schema.XmlSchemaSequence sequence = new global::System.Xml.Schema.XmlSchemaSequence();
                // A fresh ProjectDataSet supplies the full dataset schema. That schema is added to
                // xs so the set that receives this type also holds the declarations it sits
                // beside, and ds.Namespace is read again below for a fixed attribute.
                ProjectDataSet ds = new ProjectDataSet();
                xs.Add(ds.GetSchemaSerializable());
                global::System.Xml.Schema.XmlSchemaAny any = new global::System.Xml.Schema.XmlSchemaAny();
                // The first wildcard accepts elements from the XML Schema namespace, so an inline
                // schema may precede the data.
                any.Namespace = "http://www.w3.org/2001/XMLSchema";
                // MinOccurs 0 makes that inline schema optional. A MaxOccurs of decimal.MaxValue
                // is how XmlSchemaParticle spells unbounded, so any number of such elements may
                // appear.
                any.MinOccurs = new decimal(0);
                any.MaxOccurs = decimal.MaxValue;
                // Lax processing validates a matching element where a declaration for it is known
                // and accepts it unchecked otherwise.
                any.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any);
                global::System.Xml.Schema.XmlSchemaAny any2 = new global::System.Xml.Schema.XmlSchemaAny();
                // The second wildcard takes the diffgram namespace, which holds the row data
                // itself along with its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1";
                // MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                // diffgram element after the optional schema elements.
                any2.MinOccurs = new decimal(1);
                any2.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any2);
                global::System.Xml.Schema.XmlSchemaAttribute attribute1 = new global::System.Xml.Schema.XmlSchemaAttribute();
                // The namespace attribute is fixed to the dataset's own namespace, so a document
                // that gives this attribute a different value fails validation against this type.
                attribute1.Name = "namespace";
                attribute1.FixedValue = ds.Namespace;
                type.Attributes.Add(attribute1);
                global::System.Xml.Schema.XmlSchemaAttribute attribute2 = new global::System.Xml.Schema.XmlSchemaAttribute();
                // tableTypeName is fixed to "TaskDataTable", which marks this complex type as
                // belonging to that table class rather than to the dataset as a whole.
                attribute2.Name = "tableTypeName";
                attribute2.FixedValue = "TaskDataTable";
                type.Attributes.Add(attribute2);
                // Because the particle is a sequence, order matters: the optional schema elements
                // must come first and the one diffgram element after them.
                type.Particle = sequence;
                return type;
            }
        }

        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class ProjectResourceDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            
            /// <summary>
            /// Each field below holds the DataColumn that the matching property returns. A field is
            /// read directly, so getting a column through its property involves no search of
            /// Columns by name. A field stays null until something assigns it, and the property
            /// then returns null.
            /// </summary>
            private global::System.Data.DataColumn columnPROJ_UID;
            
            private global::System.Data.DataColumn columnRES_UID;
            
            private global::System.Data.DataColumn columnRES_AD_GUID;
            
            private global::System.Data.DataColumn columnRES_NAME;
            
            private global::System.Data.DataColumn columnRES_ID;
            
            private global::System.Data.DataColumn columnRES_INITIALS;
            
            private global::System.Data.DataColumn columnRES_PHONETICS;
            
            private global::System.Data.DataColumn columnRES_CODE;
            
            private global::System.Data.DataColumn columnRES_GROUP;
            
            private global::System.Data.DataColumn columnRES_HYPERLINK_ADDRESS;
            
            private global::System.Data.DataColumn columnRES_HYPERLINK_FRIENDLY_NAME;
            
            private global::System.Data.DataColumn columnRES_HYPERLINK_SUB_ADDRESS;
            
            private global::System.Data.DataColumn columnRES_TYPE;
            
            private global::System.Data.DataColumn columnRES_BOOKING_TYPE;
            
            private global::System.Data.DataColumn columnRES_MATERIAL_LABEL;
            
            private global::System.Data.DataColumn columnRES_STD_RATE;
            
            private global::System.Data.DataColumn columnRES_STD_RATE_FMT;
            
            private global::System.Data.DataColumn columnRES_PEAK;
            
            private global::System.Data.DataColumn columnRES_COST;
            
            private global::System.Data.DataColumn columnRES_OVT_COST;
            
            private global::System.Data.DataColumn columnRES_OVT_RATE;
            
            private global::System.Data.DataColumn columnRES_OVT_RATE_FMT;
            
            private global::System.Data.DataColumn columnRES_COST_PER_USE;
            
            private global::System.Data.DataColumn columnRES_ACT_COST;
            
            private global::System.Data.DataColumn columnRES_ACT_OVT_COST;
            
            private global::System.Data.DataColumn columnRES_REM_COST;
            
            private global::System.Data.DataColumn columnRES_REM_OVT_COST;
            
            private global::System.Data.DataColumn columnRES_WORK;
            
            private global::System.Data.DataColumn columnRES_ACT_WORK;
            
            private global::System.Data.DataColumn columnRES_ACT_OVT_WORK;
            
            private global::System.Data.DataColumn columnRES_OVT_WORK;
            
            private global::System.Data.DataColumn columnRES_REM_WORK;
            
            private global::System.Data.DataColumn columnRES_REM_OVT_WORK;
            
            private global::System.Data.DataColumn columnRES_REG_WORK;
            
            private global::System.Data.DataColumn columnRES_ACCRUE_AT;
            
            private global::System.Data.DataColumn columnRES_AVAIL_FROM;
            
            private global::System.Data.DataColumn columnRES_AVAIL_TO;
            
            private global::System.Data.DataColumn columnRES_MAX_UNITS;
            
            private global::System.Data.DataColumn columnRES_HAS_NOTES;
            
            private global::System.Data.DataColumn columnWRES_ACCOUNT;
            
            private global::System.Data.DataColumn columnWRES_EMAIL;
            
            private global::System.Data.DataColumn columnRES_ASSN_START;
            
            private global::System.Data.DataColumn columnRES_ASSN_FINISH;
            
            private global::System.Data.DataColumn columnRES_ACWP;
            
            private global::System.Data.DataColumn columnRES_BCWP;
            
            private global::System.Data.DataColumn columnRES_BCWS;
            
            private global::System.Data.DataColumn columnRES_PCT_WORK_COMPLETE;
            
            private global::System.Data.DataColumn columnRES_CAN_LEVEL;
            
            private global::System.Data.DataColumn columnRES_HAS_LINKED_FIELDS;
            
            private global::System.Data.DataColumn columnRES_IS_OVERALLOCATED;
            
            private global::System.Data.DataColumn columnRES_IS_ENTERPRISE_RESOURCE;
            
            private global::System.Data.DataColumn columnRES_DEF_ASSN_OWNER;
            
            private global::System.Data.DataColumn columnResourceIsBudget;
            
            private global::System.Data.DataColumn columnRES_BUDGET_COST;
            
            private global::System.Data.DataColumn columnRES_BUDGET_WORK;
            
            private global::System.Data.DataColumn columnRES_COST_CENTER;
            
            private global::System.Data.DataColumn columnPROJ_NAME;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            
            private global::System.Data.DataColumn columnRES_NOTES;
            
            private global::System.Data.DataColumn columnRES_COST_VAR;
            
            private global::System.Data.DataColumn columnRES_CV;
            
            private global::System.Data.DataColumn columnResourceIsGeneric;
            
            private global::System.Data.DataColumn columnRES_SV;
            
            private global::System.Data.DataColumn columnRES_VAC;
            
            private global::System.Data.DataColumn columnRES_WORK_VAR;
            
            private global::System.Data.DataColumn columnRB_BASE_WORK;
            
            private global::System.Data.DataColumn columnRB_BASE_COST;
            
            private global::System.Data.DataColumn columnMOD_DATE;
            
            private global::System.Data.DataColumn columnCREATED_DATE;
            
            /// <summary>
            /// Back the four typed events declared further down. Each field is null until a handler
            /// is added and becomes null again when the last handler is removed.
            /// </summary>
            private ProjectResourceRowChangeEventHandler projectResourceRowChanging;
            
            private ProjectResourceRowChangeEventHandler projectResourceRowChanged;
            
            private ProjectResourceRowChangeEventHandler projectResourceRowDeleting;
            
            private ProjectResourceRowChangeEventHandler projectResourceRowDeleted;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceDataTable() {
                // The name is set before the columns are built, so the table already carries
                // "ProjectResource" when InitClass runs. BeginInit and EndInit bracket the column
                // setup as one initialization phase, and EndInit completes it.
                this.TableName = "ProjectResource";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectResourceDataTable(global::System.Data.DataTable table) {
                // Copies table-level settings from another table. It reads table.DataSet, so the
                // source table must belong to a DataSet; a standalone table would fail with a
                // NullReferenceException there. This constructor copies no columns and no rows.
                this.TableName = table.TableName;
                // CaseSensitive is copied only when the source table overrides its dataset's
                // setting. A table that simply inherited the value therefore still inherits, from
                // whatever dataset this table later joins.
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) {
                    this.CaseSensitive = table.CaseSensitive;
                }
                // Locales are compared by their string form rather than by reference. For example,
                // two separate CultureInfo objects for "en-US" both give "en-US", count as equal,
                // and leave this table inheriting its locale.
                if ((table.Locale.ToString() != table.DataSet.Locale.ToString())) {
                    this.Locale = table.Locale;
                }
                // As with case sensitivity, the namespace is copied only when it differs from the
                // source dataset's namespace, so an inherited namespace stays inherited.
                if ((table.Namespace != table.DataSet.Namespace)) {
                    this.Namespace = table.Namespace;
                }
                // Prefix and MinimumCapacity have no dataset-level counterpart to compare with, so
                // they are copied unconditionally.
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected ProjectResourceDataTable(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : 
                    base(info, context) {
                // Unlike the public constructor, this path calls InitVars rather than InitClass.
                // It does so after base(info, context) has run, so InitVars works on the table
                // state that the base rebuilt from the serialized info.
                this.InitVars();
            }
            
            /// <summary>
            /// Like every column property in this class, this returns its cached field with no
            /// lookup, giving callers a DataColumn they can use to index rows or build expressions.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_UIDColumn {
                get {
                    return this.columnPROJ_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_UIDColumn {
                get {
                    return this.columnRES_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_AD_GUIDColumn {
                get {
                    return this.columnRES_AD_GUID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_NAMEColumn {
                get {
                    return this.columnRES_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_IDColumn {
                get {
                    return this.columnRES_ID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_INITIALSColumn {
                get {
                    return this.columnRES_INITIALS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_PHONETICSColumn {
                get {
                    return this.columnRES_PHONETICS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_CODEColumn {
                get {
                    return this.columnRES_CODE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_GROUPColumn {
                get {
                    return this.columnRES_GROUP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_HYPERLINK_ADDRESSColumn {
                get {
                    return this.columnRES_HYPERLINK_ADDRESS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_HYPERLINK_FRIENDLY_NAMEColumn {
                get {
                    return this.columnRES_HYPERLINK_FRIENDLY_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_HYPERLINK_SUB_ADDRESSColumn {
                get {
                    return this.columnRES_HYPERLINK_SUB_ADDRESS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_TYPEColumn {
                get {
                    return this.columnRES_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_BOOKING_TYPEColumn {
                get {
                    return this.columnRES_BOOKING_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_MATERIAL_LABELColumn {
                get {
                    return this.columnRES_MATERIAL_LABEL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_STD_RATEColumn {
                get {
                    return this.columnRES_STD_RATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_STD_RATE_FMTColumn {
                get {
                    return this.columnRES_STD_RATE_FMT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_PEAKColumn {
                get {
                    return this.columnRES_PEAK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_COSTColumn {
                get {
                    return this.columnRES_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_OVT_COSTColumn {
                get {
                    return this.columnRES_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_OVT_RATEColumn {
                get {
                    return this.columnRES_OVT_RATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_OVT_RATE_FMTColumn {
                get {
                    return this.columnRES_OVT_RATE_FMT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_COST_PER_USEColumn {
                get {
                    return this.columnRES_COST_PER_USE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ACT_COSTColumn {
                get {
                    return this.columnRES_ACT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ACT_OVT_COSTColumn {
                get {
                    return this.columnRES_ACT_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_REM_COSTColumn {
                get {
                    return this.columnRES_REM_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_REM_OVT_COSTColumn {
                get {
                    return this.columnRES_REM_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_WORKColumn {
                get {
                    return this.columnRES_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ACT_WORKColumn {
                get {
                    return this.columnRES_ACT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ACT_OVT_WORKColumn {
                get {
                    return this.columnRES_ACT_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_OVT_WORKColumn {
                get {
                    return this.columnRES_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_REM_WORKColumn {
                get {
                    return this.columnRES_REM_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_REM_OVT_WORKColumn {
                get {
                    return this.columnRES_REM_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_REG_WORKColumn {
                get {
                    return this.columnRES_REG_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ACCRUE_ATColumn {
                get {
                    return this.columnRES_ACCRUE_AT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_AVAIL_FROMColumn {
                get {
                    return this.columnRES_AVAIL_FROM;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_AVAIL_TOColumn {
                get {
                    return this.columnRES_AVAIL_TO;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_MAX_UNITSColumn {
                get {
                    return this.columnRES_MAX_UNITS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_HAS_NOTESColumn {
                get {
                    return this.columnRES_HAS_NOTES;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WRES_ACCOUNTColumn {
                get {
                    return this.columnWRES_ACCOUNT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WRES_EMAILColumn {
                get {
                    return this.columnWRES_EMAIL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ASSN_STARTColumn {
                get {
                    return this.columnRES_ASSN_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ASSN_FINISHColumn {
                get {
                    return this.columnRES_ASSN_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_ACWPColumn {
                get {
                    return this.columnRES_ACWP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_BCWPColumn {
                get {
                    return this.columnRES_BCWP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_BCWSColumn {
                get {
                    return this.columnRES_BCWS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_PCT_WORK_COMPLETEColumn {
                get {
                    return this.columnRES_PCT_WORK_COMPLETE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_CAN_LEVELColumn {
                get {
                    return this.columnRES_CAN_LEVEL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_HAS_LINKED_FIELDSColumn {
                get {
                    return this.columnRES_HAS_LINKED_FIELDS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_IS_OVERALLOCATEDColumn {
                get {
                    return this.columnRES_IS_OVERALLOCATED;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_IS_ENTERPRISE_RESOURCEColumn {
                get {
                    return this.columnRES_IS_ENTERPRISE_RESOURCE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_DEF_ASSN_OWNERColumn {
                get {
                    return this.columnRES_DEF_ASSN_OWNER;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ResourceIsBudgetColumn {
                get {
                    return this.columnResourceIsBudget;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_BUDGET_COSTColumn {
                get {
                    return this.columnRES_BUDGET_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_BUDGET_WORKColumn {
                get {
                    return this.columnRES_BUDGET_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_COST_CENTERColumn {
                get {
                    return this.columnRES_COST_CENTER;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_NAMEColumn {
                get {
                    return this.columnPROJ_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CURRENCY_DIGITSColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_DIGITS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CURRENCY_POSITIONColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_POSITION;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CURRENCY_SYMBOLColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_SYMBOL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_NOTESColumn {
                get {
                    return this.columnRES_NOTES;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_COST_VARColumn {
                get {
                    return this.columnRES_COST_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_CVColumn {
                get {
                    return this.columnRES_CV;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ResourceIsGenericColumn {
                get {
                    return this.columnResourceIsGeneric;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_SVColumn {
                get {
                    return this.columnRES_SV;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_VACColumn {
                get {
                    return this.columnRES_VAC;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_WORK_VARColumn {
                get {
                    return this.columnRES_WORK_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RB_BASE_WORKColumn {
                get {
                    return this.columnRB_BASE_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RB_BASE_COSTColumn {
                get {
                    return this.columnRB_BASE_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn MOD_DATEColumn {
                get {
                    return this.columnMOD_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CREATED_DATEColumn {
                get {
                    return this.columnCREATED_DATE;
                }
            }
            
            /// <summary>
            /// Counts every entry in Rows, including rows marked Deleted and not yet accepted. For
            /// example, three rows with one of them deleted still give 3. Browsable(false) keeps
            /// the property out of designer property grids.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow this[int index] {
                get {
                    // Valid indexes run from 0 to Count minus 1, and a row marked Deleted is
                    // returned like any other. An index outside that range fails in Rows before
                    // the cast runs, and a row that is not a ProjectResourceRow makes the cast
                    // throw InvalidCastException.
                    return ((ProjectResourceRow)(this.Rows[index]));
                }
            }

            /// <summary>
            /// Raised, when raised, before a change to a row is committed. Its accessors replace
            /// the typed delegate field under a lock rather than using a default field-like event.
            /// </summary>
            public event ProjectResourceRowChangeEventHandler ProjectResourceRowChanging {
                // Synchronized locks on this table instance for the whole accessor, so concurrent
                // adds and removes on any of these four events are serialized with one another.
                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    // Delegate.Combine with a null field returns the new handler itself, so the
                    // first subscriber becomes the field directly and later ones are appended to
                    // its invocation list.
                    this.projectResourceRowChanging = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Combine(this.projectResourceRowChanging, value)));
                }

                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    // Delegate.Remove takes out the last matching occurrence and leaves the list
                    // unchanged if the handler is absent. For example, a handler added twice gives
                    // a list of two entries; one remove leaves one entry, and a second remove
                    // leaves null.
                    this.projectResourceRowChanging = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Remove(this.projectResourceRowChanging, value)));
                }
            }
            
            /// <summary>
            /// Event for committed row changes, stored in projectResourceRowChanged with the same
            /// synchronized add and remove pattern as the event above.
            /// </summary>
            public event ProjectResourceRowChangeEventHandler ProjectResourceRowChanged {
                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.projectResourceRowChanged = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Combine(this.projectResourceRowChanged, value)));
                }

                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.projectResourceRowChanged = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Remove(this.projectResourceRowChanged, value)));
                }
            }
            
            /// <summary>
            /// Event for rows about to be deleted, stored in projectResourceRowDeleting; its
            /// accessors combine and remove delegates under the same instance lock.
            /// </summary>
            public event ProjectResourceRowChangeEventHandler ProjectResourceRowDeleting {
                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.projectResourceRowDeleting = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Combine(this.projectResourceRowDeleting, value)));
                }

                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.projectResourceRowDeleting = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Remove(this.projectResourceRowDeleting, value)));
                }
            }
            
            /// <summary>
            /// Event for rows already marked deleted, stored in projectResourceRowDeleted; removing
            /// its last handler sets the field back to null.
            /// </summary>
            public event ProjectResourceRowChangeEventHandler ProjectResourceRowDeleted {
                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.projectResourceRowDeleted = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Combine(this.projectResourceRowDeleted, value)));
                }

                [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.projectResourceRowDeleted = ((ProjectResourceRowChangeEventHandler)(global::System.Delegate.Remove(this.projectResourceRowDeleted, value)));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void AddProjectResourceRow(ProjectResourceRow row) {
                // Rows.Add attaches a detached row made by this table and raises the row-changing
                // and row-changed notifications with the Add action. A null row, or one that
                // already belongs to this or another table, makes it throw, and a row that breaks
                // a constraint is rejected.
                this.Rows.Add(row);
            }
        }
    }
}

#pragma warning restore 1591
