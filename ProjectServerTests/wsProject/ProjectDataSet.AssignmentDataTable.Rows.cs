/*
 * The AssignmentDataTable gives typed access to a table of assignment rows. It can add a fully
 * populated row, look a row up by its ASSN_UID and PROJ_UID pair, enumerate rows and clone the
 * table's structure. Values are placed in a new row by position, so the parameter order of
 * AddAssignmentRow must match the table's column order. InitVars caches each column in a field by
 * name, and Clone runs it on the copy so the copy's fields point at the copy's own columns.
 */
namespace ProjectServerTests.wsProject {
    public partial class ProjectDataSet : global::System.Data.DataSet {
        public partial class AssignmentDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {

            /// <summary>
            /// Takes one argument per column, 78 in all, and returns the row after it is attached
            /// to Rows. Value-type parameters always supply a value, so Guid, DateTime and numeric
            /// columns can't be left empty through this method. Only the string parameters can be
            /// null. The debugger attribute makes the debugger step over this member, as it does
            /// over the others in this file.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRow AddAssignmentRow(System.Guid PROJ_UID, System.Guid TASK_UID, System.Guid ASSN_UID, System.Guid RES_UID, System.Guid ASSN_PARENT_UID, System.DateTime ASSN_ACT_START, System.DateTime ASSN_ACT_FINISH, int ASSN_WORK_CONTOUR, int ASSN_DELAY, int ASSN_LEVELING_DELAY, int ASSN_COST_RATE_TABLE, double ASSN_UNITS, double ASSN_WORK, double ASSN_ACT_WORK, double ASSN_REG_WORK, double ASSN_OVT_WORK, double ASSN_REM_WORK, double ASSN_ACT_OVT_WORK, double ASSN_REM_OVT_WORK, System.DateTime ASSN_START_DATE, System.DateTime ASSN_FINISH_DATE, double AB_WORK, System.DateTime AB_START, System.DateTime AB_FINISH, double AB_COST_PER_USE, double AB_COST, System.DateTime ASSN_RESUME_DATE, System.DateTime ASSN_STOP_DATE, int ASSN_ENTSUMPROJID, double ASSN_COST, double ASSN_ACT_COST, double ASSN_ACT_OVT_COST, double ASSN_REM_COST, double ASSN_REM_OVT_COST, double ASSN_OVT_COST, string TASK_NAME, string RES_NAME, int ASSN_PCT_WORK_COMPLETE, double ASSN_ACWP, double ASSN_BCWP, double ASSN_BCWS, short ASSN_BOOKING_TYPE, byte ASSN_DEMAND_REQ, short ASSN_MATERIAL_RATE_FMT, short ASSN_DELAY_FMT, int ASSN_START_VAR, int ASSN_FINISH_VAR, bool ASSN_HAS_LINKED_FIELDS, bool WASSN_LOCKDOWN_BY_MANAGER, bool ASSN_IS_CONFIRMED, bool ASSN_IS_PUBLISHED, bool ASSN_IS_OVERALLOCATED, bool ASSN_RES_TYPE, bool ASSN_RESPONSE_PENDING, bool ASSN_UPDATE_NEEDED, System.Guid RES_UID_OWNER, double ASSN_BUDGET_COST, double ASSN_BUDGET_WORK, string PROJ_NAME, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, double ASSN_COST_VAR, double ASSN_CV, string ASSN_HYPERLINK_FRIENDLY_NAME, string ASSN_HYPERLINK_ADDRESS, string AssignmentHyperlinkHref, string ASSN_NOTES, double ASSN_SV, double ASSN_VAC, double ASSN_WORK_VAR, string RES_MATERIAL_LABEL, int RES_BOOKING_TYPE, int RES_TYPE, string RES_GROUP, bool ResourceIsGeneric, System.DateTime MOD_DATE, System.DateTime CREATED_DATE) {
                // NewRow gives a detached row that carries this table's schema and column
                // defaults. It is not in Rows until the Add below.
                AssignmentRow rowAssignmentRow = ((AssignmentRow)(this.NewRow()));
                // Each array position is a column index: PROJ_UID lands in column 0, TASK_UID in
                // column 1, and CREATED_DATE, the 78th entry, in column 77. Reordering either this
                // list or the table's columns would silently put values in the wrong columns, or
                // fail type conversion where the types differ.
                object[] columnValuesArray = new object[] {
                        PROJ_UID,
                        TASK_UID,
                        ASSN_UID,
                        RES_UID,
                        ASSN_PARENT_UID,
                        ASSN_ACT_START,
                        ASSN_ACT_FINISH,
                        ASSN_WORK_CONTOUR,
                        ASSN_DELAY,
                        ASSN_LEVELING_DELAY,
                        ASSN_COST_RATE_TABLE,
                        ASSN_UNITS,
                        ASSN_WORK,
                        ASSN_ACT_WORK,
                        ASSN_REG_WORK,
                        ASSN_OVT_WORK,
                        ASSN_REM_WORK,
                        ASSN_ACT_OVT_WORK,
                        ASSN_REM_OVT_WORK,
                        ASSN_START_DATE,
                        ASSN_FINISH_DATE,
                        AB_WORK,
                        AB_START,
                        AB_FINISH,
                        AB_COST_PER_USE,
                        AB_COST,
                        ASSN_RESUME_DATE,
                        ASSN_STOP_DATE,
                        ASSN_ENTSUMPROJID,
                        ASSN_COST,
                        ASSN_ACT_COST,
                        ASSN_ACT_OVT_COST,
                        ASSN_REM_COST,
                        ASSN_REM_OVT_COST,
                        ASSN_OVT_COST,
                        TASK_NAME,
                        RES_NAME,
                        ASSN_PCT_WORK_COMPLETE,
                        ASSN_ACWP,
                        ASSN_BCWP,
                        ASSN_BCWS,
                        ASSN_BOOKING_TYPE,
                        ASSN_DEMAND_REQ,
                        ASSN_MATERIAL_RATE_FMT,
                        ASSN_DELAY_FMT,
                        ASSN_START_VAR,
                        ASSN_FINISH_VAR,
                        ASSN_HAS_LINKED_FIELDS,
                        WASSN_LOCKDOWN_BY_MANAGER,
                        ASSN_IS_CONFIRMED,
                        ASSN_IS_PUBLISHED,
                        ASSN_IS_OVERALLOCATED,
                        ASSN_RES_TYPE,
                        ASSN_RESPONSE_PENDING,
                        ASSN_UPDATE_NEEDED,
                        RES_UID_OWNER,
                        ASSN_BUDGET_COST,
                        ASSN_BUDGET_WORK,
                        PROJ_NAME,
                        PROJ_OPT_CURRENCY_DIGITS,
                        PROJ_OPT_CURRENCY_POSITION,
                        PROJ_OPT_CURRENCY_SYMBOL,
                        ASSN_COST_VAR,
                        ASSN_CV,
                        ASSN_HYPERLINK_FRIENDLY_NAME,
                        ASSN_HYPERLINK_ADDRESS,
                        AssignmentHyperlinkHref,
                        ASSN_NOTES,
                        ASSN_SV,
                        ASSN_VAC,
                        ASSN_WORK_VAR,
                        RES_MATERIAL_LABEL,
                        RES_BOOKING_TYPE,
                        RES_TYPE,
                        RES_GROUP,
                        ResourceIsGeneric,
                        MOD_DATE,
                        CREATED_DATE};
                // Setting ItemArray writes every entry into the column at the same index. A null
                // entry, which here can only come from a string argument, leaves that column at
                // its default instead of setting it. If the array had more entries than the table
                // has columns, this assignment would throw an ArgumentException.
                rowAssignmentRow.ItemArray = columnValuesArray;
                // Rows.Add attaches the row and enforces the table's constraints. If a primary key
                // exists and another row already holds the same key values, Add throws a
                // ConstraintException and the new row stays detached.
                this.Rows.Add(rowAssignmentRow);
                return rowAssignmentRow;
            }

            /// <summary>
            /// Rows.Find matches the key array by position against the table's PrimaryKey columns.
            /// The order ASSN_UID then PROJ_UID must therefore follow that key's column order. The
            /// call returns null when no row matches and throws a MissingPrimaryKeyException if the
            /// table has no primary key. For example, FindByASSN_UIDPROJ_UID(a, p) searches for the
            /// key {a, p}.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRow FindByASSN_UIDPROJ_UID(System.Guid ASSN_UID, System.Guid PROJ_UID) {
                return ((AssignmentRow)(this.Rows.Find(new object[] {
                            ASSN_UID,
                            PROJ_UID})));
            }

            /// <summary>
            /// Implements the non-generic IEnumerable by handing out the Rows enumerator. A foreach
            /// over the table therefore yields each row typed as object, so callers cast to
            /// AssignmentRow themselves.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual global::System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            /// <summary>
            /// DataTable.Clone copies the schema and constraints but no rows, and builds the copy
            /// through CreateInstance. That is why the cast to AssignmentDataTable holds. The base
            /// copy does not fill this class's column fields, so InitVars must run on it before any
            /// typed column access. Otherwise those fields would not refer to the clone's columns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                AssignmentDataTable cln = ((AssignmentDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            /// <summary>
            /// DataTable calls this whenever it needs a fresh empty table of the same type, as in
            /// Clone above. Returning the derived type keeps copies typed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new AssignmentDataTable();
            }

            /// <summary>
            /// Rebinds every cached column field by looking its name up in Columns. A name that
            /// isn't present yields null rather than an exception, so a schema missing a column
            /// only surfaces later, when that field is used. This must run again whenever the
            /// Columns collection is rebuilt, as Clone does for its copy.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnPROJ_UID = base.Columns["PROJ_UID"];
                this.columnTASK_UID = base.Columns["TASK_UID"];
                this.columnASSN_UID = base.Columns["ASSN_UID"];
                this.columnRES_UID = base.Columns["RES_UID"];
                this.columnASSN_PARENT_UID = base.Columns["ASSN_PARENT_UID"];
                this.columnASSN_ACT_START = base.Columns["ASSN_ACT_START"];
                this.columnASSN_ACT_FINISH = base.Columns["ASSN_ACT_FINISH"];
                this.columnASSN_WORK_CONTOUR = base.Columns["ASSN_WORK_CONTOUR"];
                this.columnASSN_DELAY = base.Columns["ASSN_DELAY"];
                this.columnASSN_LEVELING_DELAY = base.Columns["ASSN_LEVELING_DELAY"];
                this.columnASSN_COST_RATE_TABLE = base.Columns["ASSN_COST_RATE_TABLE"];
                this.columnASSN_UNITS = base.Columns["ASSN_UNITS"];
                this.columnASSN_WORK = base.Columns["ASSN_WORK"];
                this.columnASSN_ACT_WORK = base.Columns["ASSN_ACT_WORK"];
                this.columnASSN_REG_WORK = base.Columns["ASSN_REG_WORK"];
                this.columnASSN_OVT_WORK = base.Columns["ASSN_OVT_WORK"];
                this.columnASSN_REM_WORK = base.Columns["ASSN_REM_WORK"];
                this.columnASSN_ACT_OVT_WORK = base.Columns["ASSN_ACT_OVT_WORK"];
                this.columnASSN_REM_OVT_WORK = base.Columns["ASSN_REM_OVT_WORK"];
                this.columnASSN_START_DATE = base.Columns["ASSN_START_DATE"];
                this.columnASSN_FINISH_DATE = base.Columns["ASSN_FINISH_DATE"];
                this.columnAB_WORK = base.Columns["AB_WORK"];
                this.columnAB_START = base.Columns["AB_START"];
                this.columnAB_FINISH = base.Columns["AB_FINISH"];
                this.columnAB_COST_PER_USE = base.Columns["AB_COST_PER_USE"];
                this.columnAB_COST = base.Columns["AB_COST"];
                this.columnASSN_RESUME_DATE = base.Columns["ASSN_RESUME_DATE"];
                this.columnASSN_STOP_DATE = base.Columns["ASSN_STOP_DATE"];
                this.columnASSN_ENTSUMPROJID = base.Columns["ASSN_ENTSUMPROJID"];
                this.columnASSN_COST = base.Columns["ASSN_COST"];
                this.columnASSN_ACT_COST = base.Columns["ASSN_ACT_COST"];
                this.columnASSN_ACT_OVT_COST = base.Columns["ASSN_ACT_OVT_COST"];
                this.columnASSN_REM_COST = base.Columns["ASSN_REM_COST"];
                this.columnASSN_REM_OVT_COST = base.Columns["ASSN_REM_OVT_COST"];
                this.columnASSN_OVT_COST = base.Columns["ASSN_OVT_COST"];
                this.columnTASK_NAME = base.Columns["TASK_NAME"];
                this.columnRES_NAME = base.Columns["RES_NAME"];
                this.columnASSN_PCT_WORK_COMPLETE = base.Columns["ASSN_PCT_WORK_COMPLETE"];
                this.columnASSN_ACWP = base.Columns["ASSN_ACWP"];
                this.columnASSN_BCWP = base.Columns["ASSN_BCWP"];
                this.columnASSN_BCWS = base.Columns["ASSN_BCWS"];
                this.columnASSN_BOOKING_TYPE = base.Columns["ASSN_BOOKING_TYPE"];
                this.columnASSN_DEMAND_REQ = base.Columns["ASSN_DEMAND_REQ"];
                this.columnASSN_MATERIAL_RATE_FMT = base.Columns["ASSN_MATERIAL_RATE_FMT"];
                this.columnASSN_DELAY_FMT = base.Columns["ASSN_DELAY_FMT"];
                this.columnASSN_START_VAR = base.Columns["ASSN_START_VAR"];
                this.columnASSN_FINISH_VAR = base.Columns["ASSN_FINISH_VAR"];
                this.columnASSN_HAS_LINKED_FIELDS = base.Columns["ASSN_HAS_LINKED_FIELDS"];
                this.columnWASSN_LOCKDOWN_BY_MANAGER = base.Columns["WASSN_LOCKDOWN_BY_MANAGER"];
                this.columnASSN_IS_CONFIRMED = base.Columns["ASSN_IS_CONFIRMED"];
                this.columnASSN_IS_PUBLISHED = base.Columns["ASSN_IS_PUBLISHED"];
                this.columnASSN_IS_OVERALLOCATED = base.Columns["ASSN_IS_OVERALLOCATED"];
                this.columnASSN_RES_TYPE = base.Columns["ASSN_RES_TYPE"];
                this.columnASSN_RESPONSE_PENDING = base.Columns["ASSN_RESPONSE_PENDING"];
                this.columnASSN_UPDATE_NEEDED = base.Columns["ASSN_UPDATE_NEEDED"];
                this.columnRES_UID_OWNER = base.Columns["RES_UID_OWNER"];
                this.columnASSN_BUDGET_COST = base.Columns["ASSN_BUDGET_COST"];
                this.columnASSN_BUDGET_WORK = base.Columns["ASSN_BUDGET_WORK"];
                this.columnPROJ_NAME = base.Columns["PROJ_NAME"];
                this.columnPROJ_OPT_CURRENCY_DIGITS = base.Columns["PROJ_OPT_CURRENCY_DIGITS"];
                this.columnPROJ_OPT_CURRENCY_POSITION = base.Columns["PROJ_OPT_CURRENCY_POSITION"];
                this.columnPROJ_OPT_CURRENCY_SYMBOL = base.Columns["PROJ_OPT_CURRENCY_SYMBOL"];
                this.columnASSN_COST_VAR = base.Columns["ASSN_COST_VAR"];
                this.columnASSN_CV = base.Columns["ASSN_CV"];
                this.columnASSN_HYPERLINK_FRIENDLY_NAME = base.Columns["ASSN_HYPERLINK_FRIENDLY_NAME"];
                this.columnASSN_HYPERLINK_ADDRESS = base.Columns["ASSN_HYPERLINK_ADDRESS"];
                this.columnAssignmentHyperlinkHref = base.Columns["AssignmentHyperlinkHref"];
                this.columnASSN_NOTES = base.Columns["ASSN_NOTES"];
                this.columnASSN_SV = base.Columns["ASSN_SV"];
                this.columnASSN_VAC = base.Columns["ASSN_VAC"];
                this.columnASSN_WORK_VAR = base.Columns["ASSN_WORK_VAR"];
                this.columnRES_MATERIAL_LABEL = base.Columns["RES_MATERIAL_LABEL"];
                this.columnRES_BOOKING_TYPE = base.Columns["RES_BOOKING_TYPE"];
                this.columnRES_TYPE = base.Columns["RES_TYPE"];
                this.columnRES_GROUP = base.Columns["RES_GROUP"];
                this.columnResourceIsGeneric = base.Columns["ResourceIsGeneric"];
                this.columnMOD_DATE = base.Columns["MOD_DATE"];
                // The last two bindings, MOD_DATE and CREATED_DATE, correspond to the last two
                // entries of the value array in AddAssignmentRow.
                this.columnCREATED_DATE = base.Columns["CREATED_DATE"];
            }
        }
    }
}
