/*
 * Builds and uses the schema of a typed DataTable whose rows pair a resource with a project, keyed
 * by the Guid pair RES_UID and PROJ_UID. InitClass creates 71 columns in a fixed order, adds the
 * composite primary key and marks 43 columns read-only, and it stores each column in a field.
 * InitVars rebinds those fields by name, and Clone calls it so that a copied table's fields refer
 * to the copy's own columns. AddProjectResourceRow fills a new row by position, so it relies on
 * the column order set up in InitClass. FindByRES_UIDPROJ_UID relies on the key's column order, in
 * which RES_UID comes before PROJ_UID.
 */
namespace ProjectServerTests.wsProject {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class ProjectResourceDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            /// <summary>
            /// Creates a row, fills all 71 columns from the arguments and adds it to the table in
            /// one call, returning the added row. The parameters are listed in the same order in
            /// which InitClass adds the columns, and that shared order is the only thing that maps
            /// each argument to its column. Because PROJ_UID and RES_UID are Guid value types, they
            /// can never be null here, so this path cannot hit the key columns' AllowDBNull rule.
            /// Two calls with the same RES_UID and PROJ_UID pair still collide on the primary key,
            /// and that includes two calls that both pass Guid.Empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow AddProjectResourceRow(System.Guid PROJ_UID, System.Guid RES_UID, System.Guid RES_AD_GUID, string RES_NAME, int RES_ID, string RES_INITIALS, string RES_PHONETICS, string RES_CODE, string RES_GROUP, string RES_HYPERLINK_ADDRESS, string RES_HYPERLINK_FRIENDLY_NAME, string RES_HYPERLINK_SUB_ADDRESS, int RES_TYPE, int RES_BOOKING_TYPE, string RES_MATERIAL_LABEL, double RES_STD_RATE, int RES_STD_RATE_FMT, double RES_PEAK, double RES_COST, double RES_OVT_COST, double RES_OVT_RATE, int RES_OVT_RATE_FMT, double RES_COST_PER_USE, double RES_ACT_COST, double RES_ACT_OVT_COST, double RES_REM_COST, double RES_REM_OVT_COST, double RES_WORK, double RES_ACT_WORK, double RES_ACT_OVT_WORK, double RES_OVT_WORK, double RES_REM_WORK, double RES_REM_OVT_WORK, double RES_REG_WORK, short RES_ACCRUE_AT, System.DateTime RES_AVAIL_FROM, System.DateTime RES_AVAIL_TO, double RES_MAX_UNITS, bool RES_HAS_NOTES, string WRES_ACCOUNT, string WRES_EMAIL, System.DateTime RES_ASSN_START, System.DateTime RES_ASSN_FINISH, double RES_ACWP, double RES_BCWP, double RES_BCWS, int RES_PCT_WORK_COMPLETE, bool RES_CAN_LEVEL, bool RES_HAS_LINKED_FIELDS, bool RES_IS_OVERALLOCATED, bool RES_IS_ENTERPRISE_RESOURCE, System.Guid RES_DEF_ASSN_OWNER, bool ResourceIsBudget, double RES_BUDGET_COST, double RES_BUDGET_WORK, string RES_COST_CENTER, string PROJ_NAME, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, string RES_NOTES, double RES_COST_VAR, double RES_CV, bool ResourceIsGeneric, double RES_SV, double RES_VAC, double RES_WORK_VAR, double RB_BASE_WORK, double RB_BASE_COST, System.DateTime MOD_DATE, System.DateTime CREATED_DATE) {
                // NewRow creates a detached row that carries this table's schema. Every column
                // starts at its DefaultValue, which is DBNull because InitClass sets no defaults.
                // The cast to ProjectResourceRow throws InvalidCastException if the table produces
                // any other row type.
                ProjectResourceRow rowProjectResourceRow = ((ProjectResourceRow)(this.NewRow()));
                // The array is positional: index 0 goes to PROJ_UID, index 1 to RES_UID, index 3
                // to RES_NAME, and so on up to index 70, CREATED_DATE. Reordering the parameters
                // or the column additions in InitClass without also reordering this array silently
                // stores values under the wrong columns, or fails type conversion, for example
                // when a string lands in a double column.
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
                // Assigning ItemArray writes every column in a single step, converting each value
                // to its column's DataType. The values are written while the row is still
                // detached, before the table owns it, which is how the columns that InitClass
                // marks ReadOnly receive their initial values through this method.
                rowProjectResourceRow.ItemArray = columnValuesArray;
                // Adding the row checks it against the ResourceKey constraint. A RES_UID and
                // PROJ_UID pair that is already present throws ConstraintException, and in that
                // case the row is not added and nothing is returned. After a successful add, the
                // row's RowState is Added until AcceptChanges is called on the table or data set.
                this.Rows.Add(rowProjectResourceRow);
                // The row that is returned is the same object that now sits in Rows, so later
                // edits to it change the table's data directly rather than a copy.
                return rowProjectResourceRow;
            }

            /// <summary>
            /// Looks up a row by the composite primary key that InitClass declares and returns null
            /// when no row has that pair. The arguments must be given in the key's order, RES_UID
            /// first and then PROJ_UID. For example, a row added with PROJ_UID p and RES_UID r is
            /// found by FindByRES_UIDPROJ_UID(r, p); swapping the arguments searches for a
            /// different key and normally finds nothing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow FindByRES_UIDPROJ_UID(System.Guid RES_UID, System.Guid PROJ_UID) {
                // Rows.Find matches the values of the object array against the PrimaryKey columns
                // by position, and the PrimaryKey here is [RES_UID, PROJ_UID]. The lookup needs
                // the key that InitClass adds; a table with no primary key makes Find throw
                // MissingPrimaryKeyException.
                return ((ProjectResourceRow)(this.Rows.Find(new object[] {
                            RES_UID,
                            PROJ_UID})));
            }

            /// <summary>
            /// Implements the non-generic IEnumerable so that a foreach statement can iterate the
            /// table directly. The items are typed as object, so the loop variable has to be
            /// declared or cast as ProjectResourceRow.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual global::System.Collections.IEnumerator GetEnumerator() {
                // Hands back the enumerator of the row collection itself, so rows come out in
                // collection order. Adding or removing rows while the enumeration is in progress
                // invalidates the enumerator.
                return this.Rows.GetEnumerator();
            }

            /// <summary>
            /// Copies the table's schema without its rows, and then repairs the typed column fields
            /// on the copy. The result is returned as a DataTable, so a caller has to cast it back
            /// to ProjectResourceDataTable to use the typed members.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                // The base Clone builds the new instance through CreateInstance, which is why this
                // cast to ProjectResourceDataTable succeeds.
                ProjectResourceDataTable cln = ((ProjectResourceDataTable)(base.Clone()));
                // The column fields of the copy are read from the copy's own Columns collection by
                // name. Typed accessors on the clone would otherwise not be bound to the
                // DataColumn objects that the clone's rows actually use.
                cln.InitVars();
                return cln;
            }

            /// <summary>
            /// The base DataTable calls this override whenever it needs a fresh table of the same
            /// kind, for example inside Clone, so the copies it builds are ProjectResourceDataTable
            /// and not a plain DataTable.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                // Returns a new, empty table. Whatever schema setup the parameterless constructor
                // performs is what the base class sees on the new instance before it copies
                // anything into it.
                return new ProjectResourceDataTable();
            }

            /// <summary>
            /// Rebinds each cached column field to the column of the same name in Columns. It must
            /// run after the columns exist, for example after Clone or any other path that fills
            /// Columns without going through InitClass. The field names and column names must stay
            /// in step with InitClass.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                // The DataColumnCollection string indexer returns null for a name that is not
                // present. A renamed or missing column therefore leaves its field null here
                // without any error, and the failure shows up later, when that field is used.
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
                // This field is the last of the 71 that are rebound. Any column added to InitClass
                // needs a matching line in this method, or a cloned table leaves that column's
                // field unset.
                this.columnCREATED_DATE = base.Columns["CREATED_DATE"];
            }

            /// <summary>
            /// Defines the whole schema. It creates the columns in order, adds them to Columns,
            /// declares the primary key, and then applies the column flags. The order in which
            /// columns are added fixes their ordinal positions, which AddProjectResourceRow's array
            /// and any ItemArray reads depend on. Every column uses MappingType.Element, so each
            /// one is written as a child element when the table is serialized to XML.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                // The constructor arguments are the column name, the CLR data type, a null
                // expression, which makes the column a stored column rather than a computed one,
                // and the XML mapping. The column is not part of the table until the Columns.Add
                // call that follows.
                this.columnPROJ_UID = new global::System.Data.DataColumn("PROJ_UID", typeof(System.Guid), null, global::System.Data.MappingType.Element);
                // Columns.Add throws DuplicateNameException if a column with the same name is
                // already present, so InitClass can only run once on an empty column collection.
                base.Columns.Add(this.columnPROJ_UID);
                this.columnRES_UID = new global::System.Data.DataColumn("RES_UID", typeof(System.Guid), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_UID);
                this.columnRES_AD_GUID = new global::System.Data.DataColumn("RES_AD_GUID", typeof(System.Guid), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_AD_GUID);
                this.columnRES_NAME = new global::System.Data.DataColumn("RES_NAME", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_NAME);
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
                this.columnRES_ACCRUE_AT = new global::System.Data.DataColumn("RES_ACCRUE_AT", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ACCRUE_AT);
                this.columnRES_AVAIL_FROM = new global::System.Data.DataColumn("RES_AVAIL_FROM", typeof(System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_AVAIL_FROM);
                this.columnRES_AVAIL_TO = new global::System.Data.DataColumn("RES_AVAIL_TO", typeof(System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_AVAIL_TO);
                this.columnRES_MAX_UNITS = new global::System.Data.DataColumn("RES_MAX_UNITS", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_MAX_UNITS);
                this.columnRES_HAS_NOTES = new global::System.Data.DataColumn("RES_HAS_NOTES", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_HAS_NOTES);
                this.columnWRES_ACCOUNT = new global::System.Data.DataColumn("WRES_ACCOUNT", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWRES_ACCOUNT);
                this.columnWRES_EMAIL = new global::System.Data.DataColumn("WRES_EMAIL", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnWRES_EMAIL);
                this.columnRES_ASSN_START = new global::System.Data.DataColumn("RES_ASSN_START", typeof(System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ASSN_START);
                this.columnRES_ASSN_FINISH = new global::System.Data.DataColumn("RES_ASSN_FINISH", typeof(System.DateTime), null, global::System.Data.MappingType.Element);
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
                this.columnRES_DEF_ASSN_OWNER = new global::System.Data.DataColumn("RES_DEF_ASSN_OWNER", typeof(System.Guid), null, global::System.Data.MappingType.Element);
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
                this.columnMOD_DATE = new global::System.Data.DataColumn("MOD_DATE", typeof(System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMOD_DATE);
                this.columnCREATED_DATE = new global::System.Data.DataColumn("CREATED_DATE", typeof(System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCREATED_DATE);
                // Declares ResourceKey as a unique constraint over RES_UID and PROJ_UID together.
                // Passing true makes these two columns the table's PrimaryKey, in this order,
                // which is why FindByRES_UIDPROJ_UID takes RES_UID first. Uniqueness applies to
                // the pair, so the same RES_UID may appear once for each different PROJ_UID.
                this.Constraints.Add(new global::System.Data.UniqueConstraint("ResourceKey", new global::System.Data.DataColumn[] {
                                this.columnRES_UID,
                                this.columnPROJ_UID}, true));
                // The key columns reject DBNull, so a row created by NewProjectResourceRow has to
                // have both PROJ_UID and RES_UID set before Rows.Add. Otherwise the add throws
                // NoNullAllowedException, because both columns start as DBNull.
                this.columnPROJ_UID.AllowDBNull = false;
                // RES_UID follows the same null rule as PROJ_UID. Together the two guarantee that
                // every stored row has a complete key for Find to match against.
                this.columnRES_UID.AllowDBNull = false;
                // From here on, 43 of the 71 columns are marked ReadOnly. That leaves 28 writable
                // columns, among them the two key columns, RES_NAME, the rate and rate-format
                // columns, RES_MAX_UNITS, RES_CAN_LEVEL and the three currency options. ReadOnly
                // blocks later edits to a column through the row indexer.
                this.columnRES_AD_GUID.ReadOnly = true;
                this.columnRES_ID.ReadOnly = true;
                this.columnRES_PEAK.ReadOnly = true;
                this.columnRES_COST.ReadOnly = true;
                this.columnRES_OVT_COST.ReadOnly = true;
                this.columnRES_ACT_COST.ReadOnly = true;
                this.columnRES_ACT_OVT_COST.ReadOnly = true;
                this.columnRES_REM_COST.ReadOnly = true;
                this.columnRES_REM_OVT_COST.ReadOnly = true;
                this.columnRES_WORK.ReadOnly = true;
                this.columnRES_ACT_WORK.ReadOnly = true;
                this.columnRES_ACT_OVT_WORK.ReadOnly = true;
                this.columnRES_OVT_WORK.ReadOnly = true;
                this.columnRES_REM_WORK.ReadOnly = true;
                this.columnRES_REM_OVT_WORK.ReadOnly = true;
                this.columnRES_REG_WORK.ReadOnly = true;
                // Both availability dates are read-only. The assignment dates at RES_ASSN_START
                // and RES_ASSN_FINISH get the same treatment a few steps later.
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
                // PROJ_NAME is read-only, while the three PROJ_OPT_CURRENCY columns that follow it
                // in the schema stay writable.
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
                // The two timestamp columns, MOD_DATE and CREATED_DATE, are the last read-only
                // columns. A column added to this table later is writable unless a line like these
                // is added for it.
                this.columnMOD_DATE.ReadOnly = true;
                this.columnCREATED_DATE.ReadOnly = true;
            }

            /// <summary>
            /// Returns a detached, typed row with every column at DBNull, for a caller who wants to
            /// fill only some columns. The row is not part of the table until it is passed to
            /// Rows.Add, and that add still applies the null and uniqueness rules of the key.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectResourceRow NewProjectResourceRow() {
                // Calling this method alone adds nothing to Rows, so a row that is created but
                // never added leaves the table unchanged.
                return ((ProjectResourceRow)(this.NewRow()));
            }
        }
    }
}
