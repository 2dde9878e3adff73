/*
 * Defines the schema and row operations of a typed table inside a typed DataSet that holds one row
 * per resource-and-project pair across 71 typed columns. InitClass builds the columns in a fixed
 * order, declares the RES_UID plus PROJ_UID pair as the primary key and marks 43 columns
 * read-only. InitVars later re-binds the cached column fields by name, and Clone relies on it;
 * those column fields are the state every member shares. Rows are made with NewProjectResourceRow
 * or AddProjectResourceRow, whose positional value array must follow the InitClass column order,
 * and are fetched back by key with FindByRES_UIDPROJ_UID. Warning CS1591 about missing XML
 * comments is suppressed up to the matching restore.
 */
#pragma warning disable 1591

namespace ProjectServerTests.projectWS {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("ProjectDataSet")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class ProjectResourceDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            /// <summary>
            /// Creates a row, fills all 71 columns in one step and appends it to the table,
            /// returning the added row. Every parameter except the strings is a value type, so only
            /// string columns can receive null here; Guid, number, date and bool columns always get
            /// a value. The parameter types match the column types in InitClass one for one,
            /// including short for RES_ACCRUE_AT, so the stored values need no type conversion.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow AddProjectResourceRow(System.Guid PROJ_UID, System.Guid RES_UID, System.Guid RES_AD_GUID, string RES_NAME, int RES_ID, string RES_INITIALS, string RES_PHONETICS, string RES_CODE, string RES_GROUP, string RES_HYPERLINK_ADDRESS, string RES_HYPERLINK_FRIENDLY_NAME, string RES_HYPERLINK_SUB_ADDRESS, int RES_TYPE, int RES_BOOKING_TYPE, string RES_MATERIAL_LABEL, double RES_STD_RATE, int RES_STD_RATE_FMT, double RES_PEAK, double RES_COST, double RES_OVT_COST, double RES_OVT_RATE, int RES_OVT_RATE_FMT, double RES_COST_PER_USE, double RES_ACT_COST, double RES_ACT_OVT_COST, double RES_REM_COST, double RES_REM_OVT_COST, double RES_WORK, double RES_ACT_WORK, double RES_ACT_OVT_WORK, double RES_OVT_WORK, double RES_REM_WORK, double RES_REM_OVT_WORK, double RES_REG_WORK, short RES_ACCRUE_AT, System.DateTime RES_AVAIL_FROM, System.DateTime RES_AVAIL_TO, double RES_MAX_UNITS, bool RES_HAS_NOTES, string WRES_ACCOUNT, string WRES_EMAIL, System.DateTime RES_ASSN_START, System.DateTime RES_ASSN_FINISH, double RES_ACWP, double RES_BCWP, double RES_BCWS, int RES_PCT_WORK_COMPLETE, bool RES_CAN_LEVEL, bool RES_HAS_LINKED_FIELDS, bool RES_IS_OVERALLOCATED, bool RES_IS_ENTERPRISE_RESOURCE, System.Guid RES_DEF_ASSN_OWNER, bool ResourceIsBudget, double RES_BUDGET_COST, double RES_BUDGET_WORK, string RES_COST_CENTER, string PROJ_NAME, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, string RES_NOTES, double RES_COST_VAR, double RES_CV, bool ResourceIsGeneric, double RES_SV, double RES_VAC, double RES_WORK_VAR, double RB_BASE_WORK, double RB_BASE_COST, System.DateTime MOD_DATE, System.DateTime CREATED_DATE) {
                // NewRow builds a detached row with this table's schema; it is not in Rows yet, so
                // neither the key constraint nor the read-only flags are enforced on it at this
                // point.
                ProjectResourceRow rowProjectResourceRow = ((ProjectResourceRow)(this.NewRow()));
                // Values are matched to columns by position, not by name, so this array must list
                // them in exactly the order InitClass adds the columns: PROJ_UID at index 0,
                // RES_UID at index 1, and so on to CREATED_DATE at index 70. Moving an entry, or
                // adding a column in InitClass without updating this list, would store values
                // under the wrong columns or can fail on conversion where types differ, such as a
                // string landing in an int column.
                object[] columnValuesArray = new object[] {
                        PROJ_UID,
                        RES_UID,
                        RES_AD_GUID,
                        RES_NAME,
                        RES_ID,
                        RES_INITIALS,
                        RES_PHONETICS,
                        RES_CODE,
                        RES_GROUP,
                        RES_HYPERLINK_ADDRESS,
                        RES_HYPERLINK_FRIENDLY_NAME,
                        RES_HYPERLINK_SUB_ADDRESS,
                        RES_TYPE,
                        RES_BOOKING_TYPE,
                        RES_MATERIAL_LABEL,
                        RES_STD_RATE,
                        RES_STD_RATE_FMT,
                        RES_PEAK,
                        RES_COST,
                        RES_OVT_COST,
                        RES_OVT_RATE,
                        RES_OVT_RATE_FMT,
                        RES_COST_PER_USE,
                        RES_ACT_COST,
                        RES_ACT_OVT_COST,
                        RES_REM_COST,
                        RES_REM_OVT_COST,
                        RES_WORK,
                        RES_ACT_WORK,
                        RES_ACT_OVT_WORK,
                        RES_OVT_WORK,
                        RES_REM_WORK,
                        RES_REM_OVT_WORK,
                        RES_REG_WORK,
                        RES_ACCRUE_AT,
                        RES_AVAIL_FROM,
                        RES_AVAIL_TO,
                        RES_MAX_UNITS,
                        RES_HAS_NOTES,
                        WRES_ACCOUNT,
                        WRES_EMAIL,
                        RES_ASSN_START,
                        RES_ASSN_FINISH,
                        RES_ACWP,
                        RES_BCWP,
                        RES_BCWS,
                        RES_PCT_WORK_COMPLETE,
                        RES_CAN_LEVEL,
                        RES_HAS_LINKED_FIELDS,
                        RES_IS_OVERALLOCATED,
                        RES_IS_ENTERPRISE_RESOURCE,
                        RES_DEF_ASSN_OWNER,
                        ResourceIsBudget,
                        RES_BUDGET_COST,
                        RES_BUDGET_WORK,
                        RES_COST_CENTER,
                        PROJ_NAME,
                        PROJ_OPT_CURRENCY_DIGITS,
                        PROJ_OPT_CURRENCY_POSITION,
                        PROJ_OPT_CURRENCY_SYMBOL,
                        RES_NOTES,
                        RES_COST_VAR,
                        RES_CV,
                        ResourceIsGeneric,
                        RES_SV,
                        RES_VAC,
                        RES_WORK_VAR,
                        RB_BASE_WORK,
                        RB_BASE_COST,
                        MOD_DATE,
                        CREATED_DATE};
                // Assigning the whole array while the row is still detached is what lets read-only
                // columns such as RES_COST or MOD_DATE receive values: once the row belongs to the
                // table, a direct assignment to one of those columns throws ReadOnlyException.
                // This step must therefore stay before Rows.Add.
                rowProjectResourceRow.ItemArray = columnValuesArray;
                // Adding checks the row against the ResourceKey primary key and the non-null key
                // columns. Example: adding RES_UID A with PROJ_UID P when a row with A and P
                // already exists throws ConstraintException and the table keeps only the first
                // row; A with a different project P2 is accepted, because only the pair must be
                // unique.
                this.Rows.Add(rowProjectResourceRow);
                // The returned object is the same row instance now held in Rows, so later edits
                // through it change the table's data directly.
                return rowProjectResourceRow;
            }
            
            /// <summary>
            /// Looks a row up by the composite primary key defined in InitClass and returns null
            /// when no row has that pair.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow FindByRES_UIDPROJ_UID(System.Guid RES_UID, System.Guid PROJ_UID) {
                // Rows.Find compares the array against the primary key columns in key order, which
                // is RES_UID then PROJ_UID as listed in the ResourceKey constraint, so the two
                // values must be passed in that order. Swapping them would search for a resource
                // whose id equals the project id and would normally find nothing. Casting a null
                // result yields null, not an exception.
                return ((ProjectResourceRow)(this.Rows.Find(new object[] {
                            RES_UID,
                            PROJ_UID})));
            }

         
            /// <summary>
            /// Lets the table itself be used in a foreach loop; items come back typed as object and
            /// need a cast to ProjectResourceRow to reach its members.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual global::System.Collections.IEnumerator GetEnumerator() {
                // The enumerator comes straight from Rows, so rows are visited in the order Rows
                // holds them.
                return this.Rows.GetEnumerator();
            }
            
            /// <summary>
            /// Produces a new table of this type with the same columns and constraints but no rows.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                // base.Clone obtains its empty table from CreateInstance below, which is why the
                // cast to ProjectResourceDataTable succeeds, and then copies the column and
                // constraint definitions into it.
                ProjectResourceDataTable cln = ((ProjectResourceDataTable)(base.Clone()));
                // The copied columns are new objects owned by the clone, so its column fields must
                // be looked up again by name; without this call those fields would not refer to
                // the columns the clone actually holds.
                cln.InitVars();
                // The clone is returned as DataTable to match the overridden signature; callers
                // cast it back to reach the typed members.
                return cln;
            }

            /// <summary>
            /// DataTable calls this whenever it needs a fresh empty table of the same type, as
            /// Clone does, so the resulting tables stay ProjectResourceDataTable rather than plain
            /// DataTable.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                // Only an empty table is needed here; the calling DataTable operation copies the
                // schema into it afterwards.
                return new ProjectResourceDataTable();
            }
            
            /// <summary>
            /// Re-binds every cached column field to the column of the same name in Columns, for
            /// cases where the columns were created outside InitClass, as in Clone. Each name must
            /// match the one given in InitClass, because the name indexer returns null for an
            /// unknown name and the field would then silently hold null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                // The order of these assignments does not matter, since each column is found by
                // name rather than by position; only the name strings must agree with InitClass.
                this.columnPROJ_UID = base.Columns["PROJ_UID"];
                this.columnRES_UID = base.Columns["RES_UID"];
                this.columnRES_AD_GUID = base.Columns["RES_AD_GUID"];
                this.columnRES_NAME = base.Columns["RES_NAME"];
                this.columnRES_ID = base.Columns["RES_ID"];
                this.columnRES_INITIALS = base.Columns["RES_INITIALS"];
                this.columnRES_PHONETICS = base.Columns["RES_PHONETICS"];
                this.columnRES_CODE = base.Columns["RES_CODE"];
                this.columnRES_GROUP = base.Columns["RES_GROUP"];
                this.columnRES_HYPERLINK_ADDRESS = base.Columns["RES_HYPERLINK_ADDRESS"];
                this.columnRES_HYPERLINK_FRIENDLY_NAME = base.Columns["RES_HYPERLINK_FRIENDLY_NAME"];
                this.columnRES_HYPERLINK_SUB_ADDRESS = base.Columns["RES_HYPERLINK_SUB_ADDRESS"];
                this.columnRES_TYPE = base.Columns["RES_TYPE"];
                this.columnRES_BOOKING_TYPE = base.Columns["RES_BOOKING_TYPE"];
                this.columnRES_MATERIAL_LABEL = base.Columns["RES_MATERIAL_LABEL"];
                this.columnRES_STD_RATE = base.Columns["RES_STD_RATE"];
                this.columnRES_STD_RATE_FMT = base.Columns["RES_STD_RATE_FMT"];
                this.columnRES_PEAK = base.Columns["RES_PEAK"];
                this.columnRES_COST = base.Columns["RES_COST"];
                this.columnRES_OVT_COST = base.Columns["RES_OVT_COST"];
                this.columnRES_OVT_RATE = base.Columns["RES_OVT_RATE"];
                this.columnRES_OVT_RATE_FMT = base.Columns["RES_OVT_RATE_FMT"];
                this.columnRES_COST_PER_USE = base.Columns["RES_COST_PER_USE"];
                this.columnRES_ACT_COST = base.Columns["RES_ACT_COST"];
                this.columnRES_ACT_OVT_COST = base.Columns["RES_ACT_OVT_COST"];
                this.columnRES_REM_COST = base.Columns["RES_REM_COST"];
                this.columnRES_REM_OVT_COST = base.Columns["RES_REM_OVT_COST"];
                this.columnRES_WORK = base.Columns["RES_WORK"];
                this.columnRES_ACT_WORK = base.Columns["RES_ACT_WORK"];
                this.columnRES_ACT_OVT_WORK = base.Columns["RES_ACT_OVT_WORK"];
                this.columnRES_OVT_WORK = base.Columns["RES_OVT_WORK"];
                this.columnRES_REM_WORK = base.Columns["RES_REM_WORK"];
                this.columnRES_REM_OVT_WORK = base.Columns["RES_REM_OVT_WORK"];
                this.columnRES_REG_WORK = base.Columns["RES_REG_WORK"];
                this.columnRES_ACCRUE_AT = base.Columns["RES_ACCRUE_AT"];
                this.columnRES_AVAIL_FROM = base.Columns["RES_AVAIL_FROM"];
                this.columnRES_AVAIL_TO = base.Columns["RES_AVAIL_TO"];
                this.columnRES_MAX_UNITS = base.Columns["RES_MAX_UNITS"];
                this.columnRES_HAS_NOTES = base.Columns["RES_HAS_NOTES"];
                this.columnWRES_ACCOUNT = base.Columns["WRES_ACCOUNT"];
                this.columnWRES_EMAIL = base.Columns["WRES_EMAIL"];
                this.columnRES_ASSN_START = base.Columns["RES_ASSN_START"];
                this.columnRES_ASSN_FINISH = base.Columns["RES_ASSN_FINISH"];
                this.columnRES_ACWP = base.Columns["RES_ACWP"];
                this.columnRES_BCWP = base.Columns["RES_BCWP"];
                this.columnRES_BCWS = base.Columns["RES_BCWS"];
                this.columnRES_PCT_WORK_COMPLETE = base.Columns["RES_PCT_WORK_COMPLETE"];
                this.columnRES_CAN_LEVEL = base.Columns["RES_CAN_LEVEL"];
                this.columnRES_HAS_LINKED_FIELDS = base.Columns["RES_HAS_LINKED_FIELDS"];
                this.columnRES_IS_OVERALLOCATED = base.Columns["RES_IS_OVERALLOCATED"];
                this.columnRES_IS_ENTERPRISE_RESOURCE = base.Columns["RES_IS_ENTERPRISE_RESOURCE"];
                this.columnRES_DEF_ASSN_OWNER = base.Columns["RES_DEF_ASSN_OWNER"];
                this.columnResourceIsBudget = base.Columns["ResourceIsBudget"];
                this.columnRES_BUDGET_COST = base.Columns["RES_BUDGET_COST"];
                this.columnRES_BUDGET_WORK = base.Columns["RES_BUDGET_WORK"];
                this.columnRES_COST_CENTER = base.Columns["RES_COST_CENTER"];
                this.columnPROJ_NAME = base.Columns["PROJ_NAME"];
                this.columnPROJ_OPT_CURRENCY_DIGITS = base.Columns["PROJ_OPT_CURRENCY_DIGITS"];
                this.columnPROJ_OPT_CURRENCY_POSITION = base.Columns["PROJ_OPT_CURRENCY_POSITION"];
                this.columnPROJ_OPT_CURRENCY_SYMBOL = base.Columns["PROJ_OPT_CURRENCY_SYMBOL"];
                this.columnRES_NOTES = base.Columns["RES_NOTES"];
                this.columnRES_COST_VAR = base.Columns["RES_COST_VAR"];
                this.columnRES_CV = base.Columns["RES_CV"];
                this.columnResourceIsGeneric = base.Columns["ResourceIsGeneric"];
                this.columnRES_SV = base.Columns["RES_SV"];
                this.columnRES_VAC = base.Columns["RES_VAC"];
                this.columnRES_WORK_VAR = base.Columns["RES_WORK_VAR"];
                this.columnRB_BASE_WORK = base.Columns["RB_BASE_WORK"];
                this.columnRB_BASE_COST = base.Columns["RB_BASE_COST"];
                this.columnMOD_DATE = base.Columns["MOD_DATE"];
                // After this line all 71 fields are bound; a column added in InitClass also needs
                // a field and a line here, or that field is left unbound in clones.
                this.columnCREATED_DATE = base.Columns["CREATED_DATE"];
            }
            
            /// <summary>
            /// Builds the schema from scratch: creates the 71 columns in their fixed order, adds
            /// the primary key, then sets null and read-only rules. The order of the Columns.Add
            /// calls fixes each column's ordinal, which AddProjectResourceRow depends on. Each
            /// column object is stored in its field as it is created, so no separate InitVars call
            /// is needed after this method.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                // Each column is built with no expression and MappingType.Element, so it holds
                // stored values rather than computed ones and is written as a child element when
                // the table is serialized to XML. PROJ_UID takes ordinal 0.
                this.columnPROJ_UID = new global::System.Data.DataColumn("PROJ_UID", typeof(global::System.Guid), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_UID);
                // RES_UID, ordinal 1, is the other half of the key; both key columns are Guid
                // columns.
                this.columnRES_UID = new global::System.Data.DataColumn("RES_UID", typeof(global::System.Guid), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_UID);
                this.columnRES_AD_GUID = new global::System.Data.DataColumn("RES_AD_GUID", typeof(global::System.Guid), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_AD_GUID);
                this.columnRES_NAME = new global::System.Data.DataColumn("RES_NAME", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_NAME);
                // RES_ID is an int column that is made read-only below, so it can only be filled
                // before the row joins the table.
                this.columnRES_ID = new global::System.Data.DataColumn("RES_ID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ID);
                this.columnRES_INITIALS = new global::System.Data.DataColumn("RES_INITIALS", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_INITIALS);
                this.columnRES_PHONETICS = new global::System.Data.DataColumn("RES_PHONETICS", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_PHONETICS);
                this.columnRES_CODE = new global::System.Data.DataColumn("RES_CODE", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_CODE);
                this.columnRES_GROUP = new global::System.Data.DataColumn("RES_GROUP", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_GROUP);
                this.columnRES_HYPERLINK_ADDRESS = new global::System.Data.DataColumn("RES_HYPERLINK_ADDRESS", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_HYPERLINK_ADDRESS);
                this.columnRES_HYPERLINK_FRIENDLY_NAME = new global::System.Data.DataColumn("RES_HYPERLINK_FRIENDLY_NAME", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_HYPERLINK_FRIENDLY_NAME);
                this.columnRES_HYPERLINK_SUB_ADDRESS = new global::System.Data.DataColumn("RES_HYPERLINK_SUB_ADDRESS", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_HYPERLINK_SUB_ADDRESS);
                this.columnRES_TYPE = new global::System.Data.DataColumn("RES_TYPE", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_TYPE);
                this.columnRES_BOOKING_TYPE = new global::System.Data.DataColumn("RES_BOOKING_TYPE", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_BOOKING_TYPE);
                this.columnRES_MATERIAL_LABEL = new global::System.Data.DataColumn("RES_MATERIAL_LABEL", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_MATERIAL_LABEL);
                this.columnRES_STD_RATE = new global::System.Data.DataColumn("RES_STD_RATE", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_STD_RATE);
                this.columnRES_STD_RATE_FMT = new global::System.Data.DataColumn("RES_STD_RATE_FMT", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_STD_RATE_FMT);
                this.columnRES_PEAK = new global::System.Data.DataColumn("RES_PEAK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_PEAK);
                this.columnRES_COST = new global::System.Data.DataColumn("RES_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_COST);
                this.columnRES_OVT_COST = new global::System.Data.DataColumn("RES_OVT_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_OVT_COST);
                this.columnRES_OVT_RATE = new global::System.Data.DataColumn("RES_OVT_RATE", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_OVT_RATE);
                this.columnRES_OVT_RATE_FMT = new global::System.Data.DataColumn("RES_OVT_RATE_FMT", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_OVT_RATE_FMT);
                this.columnRES_COST_PER_USE = new global::System.Data.DataColumn("RES_COST_PER_USE", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_COST_PER_USE);
                this.columnRES_ACT_COST = new global::System.Data.DataColumn("RES_ACT_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ACT_COST);
                this.columnRES_ACT_OVT_COST = new global::System.Data.DataColumn("RES_ACT_OVT_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ACT_OVT_COST);
                this.columnRES_REM_COST = new global::System.Data.DataColumn("RES_REM_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_REM_COST);
                this.columnRES_REM_OVT_COST = new global::System.Data.DataColumn("RES_REM_OVT_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_REM_OVT_COST);
                this.columnRES_WORK = new global::System.Data.DataColumn("RES_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_WORK);
                this.columnRES_ACT_WORK = new global::System.Data.DataColumn("RES_ACT_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ACT_WORK);
                this.columnRES_ACT_OVT_WORK = new global::System.Data.DataColumn("RES_ACT_OVT_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ACT_OVT_WORK);
                this.columnRES_OVT_WORK = new global::System.Data.DataColumn("RES_OVT_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_OVT_WORK);
                this.columnRES_REM_WORK = new global::System.Data.DataColumn("RES_REM_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_REM_WORK);
                this.columnRES_REM_OVT_WORK = new global::System.Data.DataColumn("RES_REM_OVT_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_REM_OVT_WORK);
                this.columnRES_REG_WORK = new global::System.Data.DataColumn("RES_REG_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_REG_WORK);
                // RES_ACCRUE_AT is the only short column; a value of another numeric type assigned
                // to it through a row is converted to Int16, so a number outside -32768 to 32767
                // fails.
                this.columnRES_ACCRUE_AT = new global::System.Data.DataColumn("RES_ACCRUE_AT", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ACCRUE_AT);
                // Date columns such as RES_AVAIL_FROM keep the default DateTimeMode,
                // UnspecifiedLocal, since none is set here.
                this.columnRES_AVAIL_FROM = new global::System.Data.DataColumn("RES_AVAIL_FROM", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_AVAIL_FROM);
                this.columnRES_AVAIL_TO = new global::System.Data.DataColumn("RES_AVAIL_TO", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_AVAIL_TO);
                this.columnRES_MAX_UNITS = new global::System.Data.DataColumn("RES_MAX_UNITS", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_MAX_UNITS);
                // Boolean columns like RES_HAS_NOTES accept true, false or DBNull; no default
                // value is set on any column, so a new row holds DBNull until a value is assigned.
                this.columnRES_HAS_NOTES = new global::System.Data.DataColumn("RES_HAS_NOTES", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_HAS_NOTES);
                this.columnWRES_ACCOUNT = new global::System.Data.DataColumn("WRES_ACCOUNT", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWRES_ACCOUNT);
                this.columnWRES_EMAIL = new global::System.Data.DataColumn("WRES_EMAIL", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWRES_EMAIL);
                this.columnRES_ASSN_START = new global::System.Data.DataColumn("RES_ASSN_START", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ASSN_START);
                this.columnRES_ASSN_FINISH = new global::System.Data.DataColumn("RES_ASSN_FINISH", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ASSN_FINISH);
                this.columnRES_ACWP = new global::System.Data.DataColumn("RES_ACWP", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ACWP);
                this.columnRES_BCWP = new global::System.Data.DataColumn("RES_BCWP", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_BCWP);
                this.columnRES_BCWS = new global::System.Data.DataColumn("RES_BCWS", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_BCWS);
                this.columnRES_PCT_WORK_COMPLETE = new global::System.Data.DataColumn("RES_PCT_WORK_COMPLETE", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_PCT_WORK_COMPLETE);
                this.columnRES_CAN_LEVEL = new global::System.Data.DataColumn("RES_CAN_LEVEL", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_CAN_LEVEL);
                this.columnRES_HAS_LINKED_FIELDS = new global::System.Data.DataColumn("RES_HAS_LINKED_FIELDS", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_HAS_LINKED_FIELDS);
                this.columnRES_IS_OVERALLOCATED = new global::System.Data.DataColumn("RES_IS_OVERALLOCATED", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_IS_OVERALLOCATED);
                this.columnRES_IS_ENTERPRISE_RESOURCE = new global::System.Data.DataColumn("RES_IS_ENTERPRISE_RESOURCE", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_IS_ENTERPRISE_RESOURCE);
                // RES_DEF_ASSN_OWNER is a Guid column outside the key, so duplicates and DBNull
                // are allowed in it.
                this.columnRES_DEF_ASSN_OWNER = new global::System.Data.DataColumn("RES_DEF_ASSN_OWNER", typeof(global::System.Guid), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_DEF_ASSN_OWNER);
                this.columnResourceIsBudget = new global::System.Data.DataColumn("ResourceIsBudget", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnResourceIsBudget);
                this.columnRES_BUDGET_COST = new global::System.Data.DataColumn("RES_BUDGET_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_BUDGET_COST);
                this.columnRES_BUDGET_WORK = new global::System.Data.DataColumn("RES_BUDGET_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_BUDGET_WORK);
                this.columnRES_COST_CENTER = new global::System.Data.DataColumn("RES_COST_CENTER", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_COST_CENTER);
                this.columnPROJ_NAME = new global::System.Data.DataColumn("PROJ_NAME", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_NAME);
                this.columnPROJ_OPT_CURRENCY_DIGITS = new global::System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_DIGITS);
                this.columnPROJ_OPT_CURRENCY_POSITION = new global::System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_POSITION);
                this.columnPROJ_OPT_CURRENCY_SYMBOL = new global::System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_SYMBOL);
                this.columnRES_NOTES = new global::System.Data.DataColumn("RES_NOTES", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_NOTES);
                this.columnRES_COST_VAR = new global::System.Data.DataColumn("RES_COST_VAR", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_COST_VAR);
                this.columnRES_CV = new global::System.Data.DataColumn("RES_CV", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_CV);
                this.columnResourceIsGeneric = new global::System.Data.DataColumn("ResourceIsGeneric", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnResourceIsGeneric);
                this.columnRES_SV = new global::System.Data.DataColumn("RES_SV", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_SV);
                this.columnRES_VAC = new global::System.Data.DataColumn("RES_VAC", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_VAC);
                this.columnRES_WORK_VAR = new global::System.Data.DataColumn("RES_WORK_VAR", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_WORK_VAR);
                this.columnRB_BASE_WORK = new global::System.Data.DataColumn("RB_BASE_WORK", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRB_BASE_WORK);
                this.columnRB_BASE_COST = new global::System.Data.DataColumn("RB_BASE_COST", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRB_BASE_COST);
                this.columnMOD_DATE = new global::System.Data.DataColumn("MOD_DATE", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMOD_DATE);
                // CREATED_DATE is added last, at ordinal 70, matching the last entry of the value
                // array in AddProjectResourceRow.
                this.columnCREATED_DATE = new global::System.Data.DataColumn("CREATED_DATE", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCREATED_DATE);
                // The constraint is added only after both columns are in Columns, since a
                // constraint can cover only columns of this table. The third argument, true, makes
                // it the primary key, which is what Rows.Find in FindByRES_UIDPROJ_UID searches;
                // the column order here, RES_UID then PROJ_UID, sets the order in which Find
                // expects the values. Uniqueness applies to the pair, not to either column alone.
                this.Constraints.Add(new global::System.Data.UniqueConstraint("ResourceKey", new global::System.Data.DataColumn[] {
                                this.columnRES_UID,
                                this.columnPROJ_UID}, true));
                // Both key columns reject DBNull, so a row from NewProjectResourceRow must have
                // PROJ_UID and RES_UID assigned before Rows.Add, or the add fails with
                // NoNullAllowedException.
                this.columnPROJ_UID.AllowDBNull = false;
                this.columnRES_UID.AllowDBNull = false;
                // From here on 43 columns are made read-only: once a row is in the table,
                // assigning to any of them throws ReadOnlyException, though they can still be
                // filled on a detached row as AddProjectResourceRow does. The 28 columns not
                // listed, among them RES_NAME, RES_STD_RATE, RES_MAX_UNITS and WRES_EMAIL, stay
                // writable after the row is added.
                this.columnRES_AD_GUID.ReadOnly = true;
                this.columnRES_ID.ReadOnly = true;
                this.columnRES_PEAK.ReadOnly = true;
                this.columnRES_COST.ReadOnly = true;
                this.columnRES_OVT_COST.ReadOnly = true;
                this.columnRES_ACT_COST.ReadOnly = true;
                this.columnRES_ACT_OVT_COST.ReadOnly = true;
                this.columnRES_REM_COST.ReadOnly = true;
                this.columnRES_REM_OVT_COST.ReadOnly = true;
                // Work columns such as RES_WORK are read-only while rate columns such as
                // RES_STD_RATE and RES_OVT_RATE are not, so a stored row's rates can be edited but
                // its cost and work figures cannot.
                this.columnRES_WORK.ReadOnly = true;
                this.columnRES_ACT_WORK.ReadOnly = true;
                this.columnRES_ACT_OVT_WORK.ReadOnly = true;
                this.columnRES_OVT_WORK.ReadOnly = true;
                this.columnRES_REM_WORK.ReadOnly = true;
                this.columnRES_REM_OVT_WORK.ReadOnly = true;
                this.columnRES_REG_WORK.ReadOnly = true;
                this.columnRES_AVAIL_FROM.ReadOnly = true;
                this.columnRES_AVAIL_TO.ReadOnly = true;
                this.columnRES_HAS_NOTES.ReadOnly = true;
                this.columnRES_ASSN_START.ReadOnly = true;
                this.columnRES_ASSN_FINISH.ReadOnly = true;
                this.columnRES_ACWP.ReadOnly = true;
                this.columnRES_BCWP.ReadOnly = true;
                this.columnRES_BCWS.ReadOnly = true;
                this.columnRES_PCT_WORK_COMPLETE.ReadOnly = true;
                this.columnRES_HAS_LINKED_FIELDS.ReadOnly = true;
                this.columnRES_IS_OVERALLOCATED.ReadOnly = true;
                this.columnRES_IS_ENTERPRISE_RESOURCE.ReadOnly = true;
                this.columnResourceIsBudget.ReadOnly = true;
                this.columnRES_BUDGET_COST.ReadOnly = true;
                this.columnRES_BUDGET_WORK.ReadOnly = true;
                // PROJ_NAME is read-only, while the three PROJ_OPT_CURRENCY columns stay writable.
                this.columnPROJ_NAME.ReadOnly = true;
                this.columnRES_NOTES.ReadOnly = true;
                this.columnRES_COST_VAR.ReadOnly = true;
                this.columnRES_CV.ReadOnly = true;
                this.columnResourceIsGeneric.ReadOnly = true;
                this.columnRES_SV.ReadOnly = true;
                this.columnRES_VAC.ReadOnly = true;
                this.columnRES_WORK_VAR.ReadOnly = true;
                this.columnRB_BASE_WORK.ReadOnly = true;
                this.columnRB_BASE_COST.ReadOnly = true;
                this.columnMOD_DATE.ReadOnly = true;
                // MOD_DATE and CREATED_DATE close the list, so both dates are fixed once the row
                // is in the table.
                this.columnCREATED_DATE.ReadOnly = true;
            }
            
            /// <summary>
            /// Returns a detached row with this table's schema and every column set to DBNull,
            /// since no column has a default value. It is not part of the table until the caller
            /// passes it to Rows.Add, which first requires both key Guids to be set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow NewProjectResourceRow() {
                // The cast relies on NewRow producing ProjectResourceRow instances for this table,
                // the same expectation AddProjectResourceRow has.
                return ((ProjectResourceRow)(this.NewRow()));
            }
        }
    }
}

#pragma warning restore 1591
