/*
 * Defines typed DataTable classes nested in ProjectDataSet. The resource table builds its own row
 * type, forwards each base row event to a typed handler after the base event has run, and supplies
 * an XML schema type for serialization. The assignment table keeps one DataColumn field per column
 * and exposes each through a read-only property. It backs four row events with delegate fields
 * whose add and remove accessors are synchronized, and gives row access by index, a count, and an
 * add wrapper over Rows. A new assignment table is set up by calling InitClass between BeginInit
 * and EndInit, and a deserialized one by calling InitVars after the base constructor. Compiler
 * warning 1591 about missing XML comments on public members is turned off here and turned back on
 * at the end.
 */
#pragma warning disable 1591

namespace ProjectServerTests.projectWS {
    /// <remarks/>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        /// <remarks/>
        public partial class ProjectResourceDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            
            /// <summary>
            /// DataTable.NewRow and row loading call this factory, so every row this table creates
            /// is a ProjectResourceRow. The unchecked casts in the On* overrides below depend on
            /// that.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new ProjectResourceRow(builder);
            }
            
            /// <summary>
            /// Tells the DataTable base which row type this table uses, for example when it
            /// allocates typed row arrays. It has to agree with the type NewRowFromBuilder returns,
            /// or the base would build arrays that cannot hold this table's rows.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(ProjectResourceRow);
            }
            
            /// <summary>
            /// Calling base first raises the untyped RowChanged event, so plain DataTable listeners
            /// see the change before aj is invoked. aj receives this table and a
            /// ProjectResourceRowChangeEvent wrapping the same row and action.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                // When aj is null only the base event fires, and no wrapper object is allocated.
                if ((this.aj != null)) {
                    // e.Row is cast without a type check; that holds because NewRowFromBuilder
                    // makes every row a ProjectResourceRow. e.Action passes through unchanged, for
                    // example Add for a new row or Change for an edit.
                    this.aj(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            /// <summary>
            /// Same order as OnRowChanged, but this runs before the change is applied. An exception
            /// thrown by a base listener or by ai propagates to the caller that started the change.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.ai != null)) {
                    this.ai(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            /// <summary>
            /// Runs after the row has been marked deleted. Reading its fields through the default
            /// version then throws, so code reached through al that inspects values must ask for
            /// DataRowVersion.Original.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.al != null)) {
                    this.al(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            /// <summary>
            /// Runs before the deletion takes effect, so the row's current values can still be read
            /// here. The base event fires first, then ak.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.ak != null)) {
                    this.ak(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            /// <summary>
            /// Rows.Remove deletes the row and accepts that deletion at once. The row leaves the
            /// table entirely instead of staying in the Deleted state, so a later pass over pending
            /// changes will not see it as a deletion.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void RemoveProjectResourceRow(ProjectResourceRow row) {
                this.Rows.Remove(row);
            }
            
            /// <summary>
            /// Builds the XML schema complex type that stands for this table when it is serialized
            /// as a typed object. The whole ProjectDataSet schema goes into xs, and the table's own
            /// content is declared as two open wildcards rather than one element per column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public static global::System.Xml.Schema.XmlSchemaComplexType GetTypedTableSchema(global::System.Xml.Schema.XmlSchemaSet xs) {
                global::System.Xml.Schema.XmlSchemaComplexType type = new global::System.Xml.Schema.XmlSchemaComplexType();
                global::System.Xml.Schema.XmlSchemaSequence sequence = new global::System.Xml.Schema.XmlSchemaSequence();
                // A fresh ProjectDataSet is created on every call only to read its schema and
                // Namespace; nothing keeps it afterwards.
                ProjectDataSet ds = new ProjectDataSet();
                // Adding the data set schema to the caller's set lets a validator resolve the
                // elements that the lax wildcards below admit.
                xs.Add(ds.GetSchemaSerializable());
                // First wildcard: elements from the XML Schema namespace, from zero up to
                // decimal.MaxValue, which XmlSchemaAny treats as unbounded. This allows an inline
                // schema before the data but does not require one.
                global::System.Xml.Schema.XmlSchemaAny any1 = new global::System.Xml.Schema.XmlSchemaAny();
                any1.Namespace = "http://www.w3.org/2001/XMLSchema";
                any1.MinOccurs = new decimal(0);
                any1.MaxOccurs = decimal.MaxValue;
                // Lax processing validates an element only when a declaration for it is available
                // and otherwise accepts it without checking.
                any1.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any1);
                // Second wildcard: exactly one element from the diffgram namespace, since
                // MinOccurs is 1 and MaxOccurs keeps its default of 1. That element holds the
                // table's rows in DataSet diffgram form.
                global::System.Xml.Schema.XmlSchemaAny any2 = new global::System.Xml.Schema.XmlSchemaAny();
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1";
                any2.MinOccurs = new decimal(1);
                any2.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any2);
                // The two attributes carry fixed values, so serialized content must name this data
                // set's Namespace and this table type to match the schema.
                global::System.Xml.Schema.XmlSchemaAttribute attribute1 = new global::System.Xml.Schema.XmlSchemaAttribute();
                attribute1.Name = "namespace";
                attribute1.FixedValue = ds.Namespace;
                type.Attributes.Add(attribute1);
                global::System.Xml.Schema.XmlSchemaAttribute attribute2 = new global::System.Xml.Schema.XmlSchemaAttribute();
                attribute2.Name = "tableTypeName";
                // This is a literal string, so it has to be kept in step with the class name by
                // hand; nothing here derives it from the type.
                attribute2.FixedValue = "ProjectResourceDataTable";
                type.Attributes.Add(attribute2);
                // The sequence is attached only after both wildcards are in it. The returned type
                // itself is not added to xs; only the data set schema is.
                type.Particle = sequence;
                return type;
            }
        }

        /// <remarks/>
        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class AssignmentDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            
            /// <summary>
            /// This is the first of 78 private DataColumn fields, one per column of the Assignment
            /// table. Each is returned unchanged by the read-only property with the same name
            /// followed by Column. A field that was never assigned makes its property return null.
            /// </summary>
            private global::System.Data.DataColumn columnPROJ_UID;
            
            private global::System.Data.DataColumn columnTASK_UID;
            
            private global::System.Data.DataColumn columnASSN_UID;
            
            private global::System.Data.DataColumn columnRES_UID;
            
            private global::System.Data.DataColumn columnASSN_PARENT_UID;
            
            private global::System.Data.DataColumn columnASSN_ACT_START;
            
            private global::System.Data.DataColumn columnASSN_ACT_FINISH;
            
            private global::System.Data.DataColumn columnASSN_WORK_CONTOUR;
            
            private global::System.Data.DataColumn columnASSN_DELAY;
            
            private global::System.Data.DataColumn columnASSN_LEVELING_DELAY;
            
            private global::System.Data.DataColumn columnASSN_COST_RATE_TABLE;
            
            private global::System.Data.DataColumn columnASSN_UNITS;
            
            private global::System.Data.DataColumn columnASSN_WORK;
            
            private global::System.Data.DataColumn columnASSN_ACT_WORK;
            
            private global::System.Data.DataColumn columnASSN_REG_WORK;
            
            private global::System.Data.DataColumn columnASSN_OVT_WORK;
            
            private global::System.Data.DataColumn columnASSN_REM_WORK;
            
            private global::System.Data.DataColumn columnASSN_ACT_OVT_WORK;
            
            private global::System.Data.DataColumn columnASSN_REM_OVT_WORK;
            
            private global::System.Data.DataColumn columnASSN_START_DATE;
            
            private global::System.Data.DataColumn columnASSN_FINISH_DATE;
            
            private global::System.Data.DataColumn columnAB_WORK;
            
            private global::System.Data.DataColumn columnAB_START;
            
            private global::System.Data.DataColumn columnAB_FINISH;
            
            private global::System.Data.DataColumn columnAB_COST_PER_USE;
            
            private global::System.Data.DataColumn columnAB_COST;
            
            private global::System.Data.DataColumn columnASSN_RESUME_DATE;
            
            private global::System.Data.DataColumn columnASSN_STOP_DATE;
            
            private global::System.Data.DataColumn columnASSN_ENTSUMPROJID;
            
            private global::System.Data.DataColumn columnASSN_COST;
            
            private global::System.Data.DataColumn columnASSN_ACT_COST;
            
            private global::System.Data.DataColumn columnASSN_ACT_OVT_COST;
            
            private global::System.Data.DataColumn columnASSN_REM_COST;
            
            private global::System.Data.DataColumn columnASSN_REM_OVT_COST;
            
            private global::System.Data.DataColumn columnASSN_OVT_COST;
            
            private global::System.Data.DataColumn columnTASK_NAME;
            
            private global::System.Data.DataColumn columnRES_NAME;
            
            private global::System.Data.DataColumn columnASSN_PCT_WORK_COMPLETE;
            
            private global::System.Data.DataColumn columnASSN_ACWP;
            
            private global::System.Data.DataColumn columnASSN_BCWP;
            
            private global::System.Data.DataColumn columnASSN_BCWS;
            
            private global::System.Data.DataColumn columnASSN_BOOKING_TYPE;
            
            private global::System.Data.DataColumn columnASSN_DEMAND_REQ;
            
            private global::System.Data.DataColumn columnASSN_MATERIAL_RATE_FMT;
            
            private global::System.Data.DataColumn columnASSN_DELAY_FMT;
            
            private global::System.Data.DataColumn columnASSN_START_VAR;
            
            private global::System.Data.DataColumn columnASSN_FINISH_VAR;
            
            private global::System.Data.DataColumn columnASSN_HAS_LINKED_FIELDS;
            
            private global::System.Data.DataColumn columnWASSN_LOCKDOWN_BY_MANAGER;
            
            private global::System.Data.DataColumn columnASSN_IS_CONFIRMED;
            
            private global::System.Data.DataColumn columnASSN_IS_PUBLISHED;
            
            private global::System.Data.DataColumn columnASSN_IS_OVERALLOCATED;
            
            private global::System.Data.DataColumn columnASSN_RES_TYPE;
            
            private global::System.Data.DataColumn columnASSN_RESPONSE_PENDING;
            
            private global::System.Data.DataColumn columnASSN_UPDATE_NEEDED;
            
            private global::System.Data.DataColumn columnRES_UID_OWNER;
            
            private global::System.Data.DataColumn columnASSN_BUDGET_COST;
            
            private global::System.Data.DataColumn columnASSN_BUDGET_WORK;
            
            private global::System.Data.DataColumn columnPROJ_NAME;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            
            private global::System.Data.DataColumn columnASSN_COST_VAR;
            
            private global::System.Data.DataColumn columnASSN_CV;
            
            private global::System.Data.DataColumn columnASSN_HYPERLINK_FRIENDLY_NAME;
            
            private global::System.Data.DataColumn columnASSN_HYPERLINK_ADDRESS;
            
            private global::System.Data.DataColumn columnAssignmentHyperlinkHref;
            
            private global::System.Data.DataColumn columnASSN_NOTES;
            
            private global::System.Data.DataColumn columnASSN_SV;
            
            private global::System.Data.DataColumn columnASSN_VAC;
            
            private global::System.Data.DataColumn columnASSN_WORK_VAR;
            
            private global::System.Data.DataColumn columnRES_MATERIAL_LABEL;
            
            private global::System.Data.DataColumn columnRES_BOOKING_TYPE;
            
            private global::System.Data.DataColumn columnRES_TYPE;
            
            private global::System.Data.DataColumn columnRES_GROUP;
            
            private global::System.Data.DataColumn columnResourceIsGeneric;
            
            private global::System.Data.DataColumn columnMOD_DATE;
            
            private global::System.Data.DataColumn columnCREATED_DATE;
            
            /// <summary>
            /// am through ap back the four typed events, as the accessors below show: am for
            /// AssignmentRowChanging, an for AssignmentRowChanged, ao for AssignmentRowDeleting and
            /// ap for AssignmentRowDeleted. Each is null while it has no handlers.
            /// </summary>
            private AssignmentRowChangeEventHandler am;
            
            private AssignmentRowChangeEventHandler an;
            
            private AssignmentRowChangeEventHandler ao;
            
            private AssignmentRowChangeEventHandler ap;
            /// <summary>
            /// TableName is set before BeginInit, so the table is already named Assignment when
            /// InitClass runs. BeginInit and EndInit bracket InitClass so the base can hold back
            /// finishing its setup until EndInit.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentDataTable() {
                this.TableName = "Assignment";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }
            
            /// <summary>
            /// Copies table-level settings from an existing table, but no columns, rows or
            /// constraints. The source table must belong to a DataSet: table.DataSet is
            /// dereferenced in each comparison, and a null DataSet there throws
            /// NullReferenceException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal AssignmentDataTable(global::System.Data.DataTable table) {
                this.TableName = table.TableName;
                // CaseSensitive, Locale and Namespace are copied only when the source table
                // overrides its data set's value. Otherwise this table leaves them unset and
                // follows whatever data set it is later added to.
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) {
                    this.CaseSensitive = table.CaseSensitive;
                }
                // Locales are compared by their ToString names, so two CultureInfo objects for the
                // same culture count as equal. For example, en-US on both sides causes no copy.
                if ((table.Locale.ToString() != table.DataSet.Locale.ToString())) {
                    this.Locale = table.Locale;
                }
                if ((table.Namespace != table.DataSet.Namespace)) {
                    this.Namespace = table.Namespace;
                }
                // Prefix and MinimumCapacity are copied whatever their values. MinimumCapacity is
                // only the starting row capacity, so it affects allocation, not content.
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
            }
            
            /// <summary>
            /// Deserialization constructor. The base restores the table's state from info, and then
            /// only InitVars runs; InitClass is not called here, unlike in the public constructor.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected AssignmentDataTable(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : 
                    base(info, context) {
                this.InitVars();
            }
            
            /// <summary>
            /// Returns the DataColumn object itself, not a value from any row. It can be passed to
            /// a row indexer or placed in DataColumn arrays for keys and relations without looking
            /// the column up by name.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_UIDColumn {
                get {
                    return this.columnPROJ_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TASK_UIDColumn {
                get {
                    return this.columnTASK_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_UIDColumn {
                get {
                    return this.columnASSN_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_UIDColumn {
                get {
                    return this.columnRES_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_PARENT_UIDColumn {
                get {
                    return this.columnASSN_PARENT_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ACT_STARTColumn {
                get {
                    return this.columnASSN_ACT_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ACT_FINISHColumn {
                get {
                    return this.columnASSN_ACT_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_WORK_CONTOURColumn {
                get {
                    return this.columnASSN_WORK_CONTOUR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_DELAYColumn {
                get {
                    return this.columnASSN_DELAY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_LEVELING_DELAYColumn {
                get {
                    return this.columnASSN_LEVELING_DELAY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_COST_RATE_TABLEColumn {
                get {
                    return this.columnASSN_COST_RATE_TABLE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_UNITSColumn {
                get {
                    return this.columnASSN_UNITS;
                }
            }
            
            /// <summary>
            /// The column's DataType cannot be changed once the table holds data, so code that
            /// adjusts the type of a column returned here must do it before any rows are added.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_WORKColumn {
                get {
                    return this.columnASSN_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ACT_WORKColumn {
                get {
                    return this.columnASSN_ACT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_REG_WORKColumn {
                get {
                    return this.columnASSN_REG_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_OVT_WORKColumn {
                get {
                    return this.columnASSN_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_REM_WORKColumn {
                get {
                    return this.columnASSN_REM_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ACT_OVT_WORKColumn {
                get {
                    return this.columnASSN_ACT_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_REM_OVT_WORKColumn {
                get {
                    return this.columnASSN_REM_OVT_WORK;
                }
            }
            
            /// <summary>
            /// Like the other column properties this one has no setter. The column can still be
            /// changed through its own members, such as Caption or DefaultValue, and that change
            /// affects every row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_START_DATEColumn {
                get {
                    return this.columnASSN_START_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_FINISH_DATEColumn {
                get {
                    return this.columnASSN_FINISH_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AB_WORKColumn {
                get {
                    return this.columnAB_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AB_STARTColumn {
                get {
                    return this.columnAB_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AB_FINISHColumn {
                get {
                    return this.columnAB_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AB_COST_PER_USEColumn {
                get {
                    return this.columnAB_COST_PER_USE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AB_COSTColumn {
                get {
                    return this.columnAB_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_RESUME_DATEColumn {
                get {
                    return this.columnASSN_RESUME_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_STOP_DATEColumn {
                get {
                    return this.columnASSN_STOP_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ENTSUMPROJIDColumn {
                get {
                    return this.columnASSN_ENTSUMPROJID;
                }
            }
            
            /// <summary>
            /// Setting Expression on a column returned here turns it into a computed, read-only
            /// column for every row. The expression refers to other columns by their names.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_COSTColumn {
                get {
                    return this.columnASSN_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ACT_COSTColumn {
                get {
                    return this.columnASSN_ACT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ACT_OVT_COSTColumn {
                get {
                    return this.columnASSN_ACT_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_REM_COSTColumn {
                get {
                    return this.columnASSN_REM_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_REM_OVT_COSTColumn {
                get {
                    return this.columnASSN_REM_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_OVT_COSTColumn {
                get {
                    return this.columnASSN_OVT_COST;
                }
            }
            
            /// <summary>
            /// Using this column as an indexer on a row that belongs to a different table throws
            /// ArgumentException, since a DataColumn belongs to only one table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TASK_NAMEColumn {
                get {
                    return this.columnTASK_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_NAMEColumn {
                get {
                    return this.columnRES_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_PCT_WORK_COMPLETEColumn {
                get {
                    return this.columnASSN_PCT_WORK_COMPLETE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_ACWPColumn {
                get {
                    return this.columnASSN_ACWP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_BCWPColumn {
                get {
                    return this.columnASSN_BCWP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_BCWSColumn {
                get {
                    return this.columnASSN_BCWS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_BOOKING_TYPEColumn {
                get {
                    return this.columnASSN_BOOKING_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_DEMAND_REQColumn {
                get {
                    return this.columnASSN_DEMAND_REQ;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_MATERIAL_RATE_FMTColumn {
                get {
                    return this.columnASSN_MATERIAL_RATE_FMT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_DELAY_FMTColumn {
                get {
                    return this.columnASSN_DELAY_FMT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_START_VARColumn {
                get {
                    return this.columnASSN_START_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_FINISH_VARColumn {
                get {
                    return this.columnASSN_FINISH_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_HAS_LINKED_FIELDSColumn {
                get {
                    return this.columnASSN_HAS_LINKED_FIELDS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn WASSN_LOCKDOWN_BY_MANAGERColumn {
                get {
                    return this.columnWASSN_LOCKDOWN_BY_MANAGER;
                }
            }
            
            /// <summary>
            /// AllowDBNull on the returned column decides whether rows may hold DBNull in it.
            /// Setting it to false while some row already holds DBNull throws.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_IS_CONFIRMEDColumn {
                get {
                    return this.columnASSN_IS_CONFIRMED;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_IS_PUBLISHEDColumn {
                get {
                    return this.columnASSN_IS_PUBLISHED;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_IS_OVERALLOCATEDColumn {
                get {
                    return this.columnASSN_IS_OVERALLOCATED;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_RES_TYPEColumn {
                get {
                    return this.columnASSN_RES_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_RESPONSE_PENDINGColumn {
                get {
                    return this.columnASSN_RESPONSE_PENDING;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_UPDATE_NEEDEDColumn {
                get {
                    return this.columnASSN_UPDATE_NEEDED;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_UID_OWNERColumn {
                get {
                    return this.columnRES_UID_OWNER;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_BUDGET_COSTColumn {
                get {
                    return this.columnASSN_BUDGET_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_BUDGET_WORKColumn {
                get {
                    return this.columnASSN_BUDGET_WORK;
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
            public global::System.Data.DataColumn ASSN_COST_VARColumn {
                get {
                    return this.columnASSN_COST_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_CVColumn {
                get {
                    return this.columnASSN_CV;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_HYPERLINK_FRIENDLY_NAMEColumn {
                get {
                    return this.columnASSN_HYPERLINK_FRIENDLY_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_HYPERLINK_ADDRESSColumn {
                get {
                    return this.columnASSN_HYPERLINK_ADDRESS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn AssignmentHyperlinkHrefColumn {
                get {
                    return this.columnAssignmentHyperlinkHref;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_NOTESColumn {
                get {
                    return this.columnASSN_NOTES;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_SVColumn {
                get {
                    return this.columnASSN_SV;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_VACColumn {
                get {
                    return this.columnASSN_VAC;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ASSN_WORK_VARColumn {
                get {
                    return this.columnASSN_WORK_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_MATERIAL_LABELColumn {
                get {
                    return this.columnRES_MATERIAL_LABEL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_BOOKING_TYPEColumn {
                get {
                    return this.columnRES_BOOKING_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_TYPEColumn {
                get {
                    return this.columnRES_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn RES_GROUPColumn {
                get {
                    return this.columnRES_GROUP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn ResourceIsGenericColumn {
                get {
                    return this.columnResourceIsGeneric;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn MOD_DATEColumn {
                get {
                    return this.columnMOD_DATE;
                }
            }
            
            /// <summary>
            /// This is the last of the 78 column properties and follows the same pattern without
            /// adding logic. The column's type, default and constraints come only from how the
            /// column object itself was set up.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CREATED_DATEColumn {
                get {
                    return this.columnCREATED_DATE;
                }
            }
            
            /// <summary>
            /// Reads Rows.Count, which includes rows in the Deleted state until their changes are
            /// accepted. It can therefore exceed the number a default DataView shows.
            /// Browsable(false) hides the property from design-time property grids.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }
            
            /// <summary>
            /// Indexes by position in Rows and casts the result to AssignmentRow. An index outside
            /// 0 to Count minus 1 throws from Rows. Rows in the Deleted state are still returned,
            /// and reading their fields through the default version throws.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRow this[int index] {
                get {
                    return ((AssignmentRow)(this.Rows[index]));
                }
            }
            
            /// <summary>
            /// The Synchronized accessors lock on the table instance, so concurrent subscribe and
            /// unsubscribe calls on am cannot overwrite each other's updates.
            /// </summary>
            public event AssignmentRowChangeEventHandler AssignmentRowChanging {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.am += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.am -= value;
                }
            }
            
            /// <summary>
            /// Backed by an. Each add combines the handler into the delegate, and each remove takes
            /// out the last matching occurrence, so a handler added twice runs twice until it is
            /// removed twice.
            /// </summary>
            public event AssignmentRowChangeEventHandler AssignmentRowChanged {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.an += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.an -= value;
                }
            }
            
            /// <summary>
            /// Backed by ao. Removing a handler that was never added leaves ao unchanged and does
            /// not throw.
            /// </summary>
            public event AssignmentRowChangeEventHandler AssignmentRowDeleting {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.ao += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.ao -= value;
                }
            }
            
            /// <summary>
            /// Backed by ap. These add and remove accessors are the only code here that assigns ap.
            /// </summary>
            public event AssignmentRowChangeEventHandler AssignmentRowDeleted {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.ap += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.ap -= value;
                }
            }

            /// <summary>
            /// Rows.Add expects a row created from this table, for example through NewRow. Adding a
            /// row that already belongs to a table, or one that breaks a constraint, throws and
            /// does not add it. The base RowChanging and RowChanged events fire during the add with
            /// action Add.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void AddAssignmentRow(AssignmentRow row) {
                this.Rows.Add(row);
            }
        }
    }
}

#pragma warning restore 1591
