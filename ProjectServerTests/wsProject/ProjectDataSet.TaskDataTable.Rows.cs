#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    using System;
    using System.Data;

    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : System.Data.DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class TaskDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            /// <summary>
            /// Returns the field InitVars fills from Columns["PROJ_OPT_CURRENCY_POSITION"] and does
            /// no lookup of its own. It reflects whatever InitVars last bound, and it is null if
            /// that name was absent when InitVars ran, because DataColumnCollection's string
            /// indexer returns null for an unknown name.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_CURRENCY_POSITIONColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_POSITION;
                }
            }

            /// <summary>
            /// Like every column accessor here, this is a plain field read, cheap enough to call
            /// inside row loops. In AddTaskRow the matching value is the PROJ_OPT_CURRENCY_SYMBOL
            /// string, placed just after PROJ_OPT_CURRENCY_POSITION in the value array.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_CURRENCY_SYMBOLColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_SYMBOL;
                }
            }
            
            /// <summary>
            /// Gives callers the DataColumn for the Guid that AddTaskRow takes as
            /// TASK_EXT_PROJ_UID, so they can pass it to DataRow indexers or IsNull without
            /// repeating the column name string.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_EXT_PROJ_UIDColumn {
                get {
                    return this.columnTASK_EXT_PROJ_UID;
                }
            }
            
            /// <summary>
            /// Returns the column that receives AddTaskRow's TASK_BUDGET_COST double, which sits
            /// directly after TASK_EXT_PROJ_UID in the value array. InitVars binds the field from
            /// the name of the same spelling.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_BUDGET_COSTColumn {
                get {
                    return this.columnTASK_BUDGET_COST;
                }
            }
            
            /// <summary>
            /// TASK_IS_NULL is an ordinary bool column supplied by AddTaskRow. It has no link to
            /// DataRow.IsNull or to DBNull checks on other columns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_NULLColumn {
                get {
                    return this.columnTASK_IS_NULL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_BUDGET_WORKColumn {
                get {
                    return this.columnTASK_BUDGET_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_CONTACTColumn {
                get {
                    return this.columnTASK_CONTACT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_COST_VARColumn {
                get {
                    return this.columnTASK_COST_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_CPIColumn {
                get {
                    return this.columnTASK_CPI;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_CVColumn {
                get {
                    return this.columnTASK_CV;
                }
            }
            
            /// <summary>
            /// The column name is the mixed-case literal "TaskCVP", unlike most of its neighbours.
            /// InitVars binds the field by that literal, so a schema column with a different name
            /// would leave this accessor returning null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TaskCVPColumn {
                get {
                    return this.columnTaskCVP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_START_SLACKColumn {
                get {
                    return this.columnTASK_START_SLACK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_FINISH_SLACKColumn {
                get {
                    return this.columnTASK_FINISH_SLACK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_HYPERLINK_FRIENDLY_NAMEColumn {
                get {
                    return this.columnTASK_HYPERLINK_FRIENDLY_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_HYPERLINK_ADDRESSColumn {
                get {
                    return this.columnTASK_HYPERLINK_ADDRESS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_HYPERLINK_SUB_ADDRESSColumn {
                get {
                    return this.columnTASK_HYPERLINK_SUB_ADDRESS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_ROLLED_UPColumn {
                get {
                    return this.columnTASK_IS_ROLLED_UP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_NOTESColumn {
                get {
                    return this.columnTASK_NOTES;
                }
            }
            
            /// <summary>
            /// TASK_SPI, TASK_SV and TaskSVP sit together near the end of the value array. Their
            /// accessors return the column instance itself, so callers can compare columns by
            /// reference rather than by name.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_SPIColumn {
                get {
                    return this.columnTASK_SPI;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_SVColumn {
                get {
                    return this.columnTASK_SV;
                }
            }
            
            /// <summary>
            /// Bound from the "TaskSVP" literal. AddTaskRow receives the matching value as an int,
            /// placed between TASK_SV and TASK_TCPI in the value array.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TaskSVPColumn {
                get {
                    return this.columnTaskSVP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_TCPIColumn {
                get {
                    return this.columnTASK_TCPI;
                }
            }
            
            /// <summary>
            /// Reads the cached work-variance column. Each call returns the same DataColumn object
            /// until InitVars rebinds the field.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_WORK_VARColumn {
                get {
                    return this.columnTASK_WORK_VAR;
                }
            }
            
            /// <summary>
            /// Browsable(false) hides this property from designer property grids. The count is read
            /// live from Rows on each call, so it includes rows added by either AddTaskRow
            /// overload. Because DataRowCollection counts them, it also includes rows marked
            /// deleted whose changes have not yet been accepted.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }
            
            /// <summary>
            /// Casts Rows[index] to TaskRow. An index outside 0 to Count - 1 makes
            /// DataRowCollection throw IndexOutOfRangeException, and a row that is not a TaskRow
            /// would fail the cast with InvalidCastException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskRow this[int index] {
                get {
                    return ((TaskRow)(this.Rows[index]));
                }
            }
            
            /// <summary>
            /// Four typed events, each using TaskRowChangeEventHandler, for subscribers that want
            /// TaskRow arguments instead of the base DataRowChangeEventArgs. Rows added here go
            /// through Rows.Add, the same path the base table uses for its own RowChanging and
            /// RowChanged events.
            /// </summary>
            public event TaskRowChangeEventHandler TaskRowChanging;
            
            public event TaskRowChangeEventHandler TaskRowChanged;
            
            public event TaskRowChangeEventHandler TaskRowDeleting;
            
            public event TaskRowChangeEventHandler TaskRowDeleted;
            
            /// <summary>
            /// Adds a row the caller has already built, normally from this table's NewRow so that
            /// it belongs to this table. Rows.Add throws ArgumentException if the row belongs to
            /// another table or is already in this collection. It throws ConstraintException on a
            /// breach such as a duplicate primary key.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void AddTaskRow(TaskRow row) {
                this.Rows.Add(row);
            }
            
            /// <summary>
            /// Builds, fills and adds a row in one call. Parameters map onto columns by position,
            /// not by name, and their order matches the order in which InitVars binds columns,
            /// which is the order the value array relies on.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskRow AddTaskRow(System.Guid PROJ_UID, System.Guid TASK_UID, System.Guid TASK_PARENT_UID, string TASK_NAME, int TASK_ID, bool TASK_IS_MILESTONE, bool TASK_IS_SUMMARY, bool TASK_IS_MARKED, bool TASK_IGNORES_RES_CAL, bool TASK_IS_EFFORT_DRIVEN, bool TASK_IS_CRITICAL, bool TASK_IS_EXTERNAL, bool TASK_IS_FROM_FINISH_SUBPROJ, bool TASK_IS_OVERALLOCATED, bool TASK_IS_RECURRING, bool TASK_IS_RECURRING_SUMMARY, bool TASK_IS_SUBPROJ, bool TASK_IS_READONLY_SUBPROJ, bool TASK_LOCKDOWN_BY_MANAGER, int TASK_LEVELING_DELAY, short TASK_LEVELING_DELAY_FMT, bool TASK_LEVELING_CAN_SPLIT, bool TASK_LEVELING_ADJUSTS_ASSN, bool TASK_DUR_IS_EST, int TASK_DUR, int TASK_DUR_FMT, int TASK_DUR_VAR, double TASK_EAC, double TASK_VAC, int TASK_ACT_DUR, int TASK_REM_DUR, short TASK_CONSTRAINT_TYPE, System.DateTime TASK_CONSTRAINT_DATE, System.DateTime TASK_ACT_START, System.DateTime TASK_ACT_FINISH, int TASK_PRIORITY, int TASK_PCT_COMP, int TASK_PCT_WORK_COMP, int TASK_TYPE, short TASK_FIXED_COST_ACCRUAL, System.DateTime TASK_DEADLINE, double TASK_WORK, double TASK_OVT_WORK, double TASK_REG_WORK, double TASK_ACT_WORK, double TASK_ACT_OVT_WORK, double TASK_REM_WORK, double TASK_REM_OVT_WORK, double TASK_COST, double TASK_OVT_COST, double TASK_FIXED_COST, double TASK_ACT_COST, double TASK_ACT_OVT_COST, double TASK_REM_COST, double TASK_REM_OVT_COST, int TASK_PHY_PCT_COMP, int TASK_EVMETHOD, int TASK_OUTLINE_LEVEL, string TASK_OUTLINE_NUM, System.Guid TASK_CAL_UID, System.DateTime TASK_START_DATE, int TASK_START_VAR, System.DateTime TASK_FINISH_DATE, int TASK_FINISH_VAR, System.DateTime TASK_RESUME_DATE, System.DateTime TASK_STOP_DATE, System.DateTime TASK_PRELEVELED_START, System.DateTime TASK_PRELEVELED_FINISH, System.DateTime TASK_EARLY_START, System.DateTime TASK_EARLY_FINISH, System.DateTime TASK_LATE_START, System.DateTime TASK_LATE_FINISH, System.DateTime TB_START, System.DateTime TB_FINISH, double TB_COST, double TB_WORK, int TB_DUR, short TB_DUR_FMT, double TASK_BCWS, double TASK_BCWP, double TASK_ACWP, int TASK_FREE_SLACK, int TASK_TOTAL_SLACK, bool TASK_HAS_LINKED_FIELDS, string TASK_WBS, int AddPosition, System.Guid AddAfterTaskUID, int DurationType, int WOBJ_DOC_REF_CNT, int WOBJ_ISSUE_REF_CNT, int WOBJ_RISK_REF_CNT, int WOBJ_OTHER_REF_CNT, System.DateTime CREATED_DATE, System.DateTime MOD_DATE, string PROJ_NAME, int PROJ_TYPE, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, System.Guid TASK_EXT_PROJ_UID, double TASK_BUDGET_COST, bool TASK_IS_NULL, double TASK_BUDGET_WORK, string TASK_CONTACT, double TASK_COST_VAR, double TASK_CPI, double TASK_CV, int TaskCVP, int TASK_START_SLACK, int TASK_FINISH_SLACK, string TASK_HYPERLINK_FRIENDLY_NAME, string TASK_HYPERLINK_ADDRESS, string TASK_HYPERLINK_SUB_ADDRESS, bool TASK_IS_ROLLED_UP, string TASK_NOTES, double TASK_SPI, double TASK_SV, int TaskSVP, double TASK_TCPI, double TASK_WORK_VAR) {
                // NewRow creates a detached row carrying the table's schema and column defaults.
                // The cast relies on this table producing TaskRow instances, and nothing reaches
                // Rows until the Add below.
                TaskRow rowTaskRow = ((TaskRow)(this.NewRow()));
                // Values are listed in column order because ItemArray assigns by position: element
                // 0 goes to the first column, element 1 to the second, and so on. For example,
                // swapping TASK_NAME and TASK_ID here would put the name string into the int ID
                // column. That conversion failure would throw before the row is added.
                object[] columnValuesArray = new object[] {
                        PROJ_UID,
                        TASK_UID,
                        TASK_PARENT_UID,
                        TASK_NAME,
                        TASK_ID,
                        TASK_IS_MILESTONE,
                        TASK_IS_SUMMARY,
                        TASK_IS_MARKED,
                        TASK_IGNORES_RES_CAL,
                        TASK_IS_EFFORT_DRIVEN,
                        TASK_IS_CRITICAL,
                        TASK_IS_EXTERNAL,
                        TASK_IS_FROM_FINISH_SUBPROJ,
                        TASK_IS_OVERALLOCATED,
                        TASK_IS_RECURRING,
                        TASK_IS_RECURRING_SUMMARY,
                        TASK_IS_SUBPROJ,
                        TASK_IS_READONLY_SUBPROJ,
                        TASK_LOCKDOWN_BY_MANAGER,
                        TASK_LEVELING_DELAY,
                        TASK_LEVELING_DELAY_FMT,
                        TASK_LEVELING_CAN_SPLIT,
                        TASK_LEVELING_ADJUSTS_ASSN,
                        TASK_DUR_IS_EST,
                        TASK_DUR,
                        TASK_DUR_FMT,
                        TASK_DUR_VAR,
                        TASK_EAC,
                        TASK_VAC,
                        TASK_ACT_DUR,
                        TASK_REM_DUR,
                        TASK_CONSTRAINT_TYPE,
                        TASK_CONSTRAINT_DATE,
                        TASK_ACT_START,
                        TASK_ACT_FINISH,
                        TASK_PRIORITY,
                        TASK_PCT_COMP,
                        TASK_PCT_WORK_COMP,
                        TASK_TYPE,
                        TASK_FIXED_COST_ACCRUAL,
                        TASK_DEADLINE,
                        TASK_WORK,
                        TASK_OVT_WORK,
                        TASK_REG_WORK,
                        TASK_ACT_WORK,
                        TASK_ACT_OVT_WORK,
                        TASK_REM_WORK,
                        TASK_REM_OVT_WORK,
                        TASK_COST,
                        TASK_OVT_COST,
                        TASK_FIXED_COST,
                        TASK_ACT_COST,
                        TASK_ACT_OVT_COST,
                        TASK_REM_COST,
                        TASK_REM_OVT_COST,
                        TASK_PHY_PCT_COMP,
                        TASK_EVMETHOD,
                        TASK_OUTLINE_LEVEL,
                        TASK_OUTLINE_NUM,
                        TASK_CAL_UID,
                        TASK_START_DATE,
                        TASK_START_VAR,
                        TASK_FINISH_DATE,
                        TASK_FINISH_VAR,
                        TASK_RESUME_DATE,
                        TASK_STOP_DATE,
                        TASK_PRELEVELED_START,
                        TASK_PRELEVELED_FINISH,
                        TASK_EARLY_START,
                        TASK_EARLY_FINISH,
                        TASK_LATE_START,
                        TASK_LATE_FINISH,
                        TB_START,
                        TB_FINISH,
                        TB_COST,
                        TB_WORK,
                        TB_DUR,
                        TB_DUR_FMT,
                        TASK_BCWS,
                        TASK_BCWP,
                        TASK_ACWP,
                        TASK_FREE_SLACK,
                        TASK_TOTAL_SLACK,
                        TASK_HAS_LINKED_FIELDS,
                        TASK_WBS,
                        AddPosition,
                        AddAfterTaskUID,
                        DurationType,
                        WOBJ_DOC_REF_CNT,
                        WOBJ_ISSUE_REF_CNT,
                        WOBJ_RISK_REF_CNT,
                        WOBJ_OTHER_REF_CNT,
                        CREATED_DATE,
                        MOD_DATE,
                        PROJ_NAME,
                        PROJ_TYPE,
                        PROJ_OPT_CURRENCY_DIGITS,
                        PROJ_OPT_CURRENCY_POSITION,
                        PROJ_OPT_CURRENCY_SYMBOL,
                        TASK_EXT_PROJ_UID,
                        TASK_BUDGET_COST,
                        TASK_IS_NULL,
                        TASK_BUDGET_WORK,
                        TASK_CONTACT,
                        TASK_COST_VAR,
                        TASK_CPI,
                        TASK_CV,
                        TaskCVP,
                        TASK_START_SLACK,
                        TASK_FINISH_SLACK,
                        TASK_HYPERLINK_FRIENDLY_NAME,
                        TASK_HYPERLINK_ADDRESS,
                        TASK_HYPERLINK_SUB_ADDRESS,
                        TASK_IS_ROLLED_UP,
                        TASK_NOTES,
                        TASK_SPI,
                        TASK_SV,
                        TaskSVP,
                        TASK_TCPI,
                        TASK_WORK_VAR};
                // Setting ItemArray writes every column at once and converts each value to its
                // column's type. An array longer than the column count throws ArgumentException.
                // The row is still detached at this point, so a failure here leaves the table
                // untouched.
                rowTaskRow.ItemArray = columnValuesArray;
                // Only here does the row join the table. Rows.Add runs constraint checks, such as
                // primary key uniqueness, and raises the row change events. A duplicate key throws
                // ConstraintException and the row stays out of Rows.
                this.Rows.Add(rowTaskRow);
                // Returning the added row lets callers keep a typed reference without a follow-up
                // Find.
                return rowTaskRow;
            }
            
            /// <summary>
            /// Looks up a row through Rows.Find using the table's primary key. It returns null when
            /// no row matches and throws MissingPrimaryKeyException if the table has no primary key
            /// set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskRow FindByTASK_UIDPROJ_UID(System.Guid TASK_UID, System.Guid PROJ_UID) {
                // Find compares element i with the i-th primary key column, so this array's order,
                // TASK_UID then PROJ_UID, has to match the key's column order. This is independent
                // of AddTaskRow, which lists PROJ_UID first. Both values are Guids, so a
                // mismatched order throws nothing and simply returns null.
                return ((TaskRow)(this.Rows.Find(new object[] {
                            TASK_UID,
                            PROJ_UID})));
            }
            
            /// <summary>
            /// Enumerates Rows directly and yields the rows as the non-generic IEnumerable's object
            /// items, so callers must cast each one to TaskRow. Because the method is virtual, a
            /// subclass can override the enumeration.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }
            
            /// <summary>
            /// base.Clone copies the table structure but no rows, and it creates the new instance
            /// through CreateInstance. The cast is valid because CreateInstance returns a
            /// TaskDataTable.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override DataTable Clone() {
                TaskDataTable cln = ((TaskDataTable)(base.Clone()));
                // Rebinds the copy's cached column fields by name to the copy's own Columns
                // collection, so the column accessors on the clone describe the clone's columns.
                // InitVars is internal, so code outside this assembly cannot do this rebinding
                // itself.
                cln.InitVars();
                return cln;
            }
            
            /// <summary>
            /// DataTable calls this factory when it needs a fresh table of the same type, as Clone
            /// does above. Returning TaskDataTable keeps the typed members on the copy.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override DataTable CreateInstance() {
                return new TaskDataTable();
            }
            
            /// <summary>
            /// Caches each column into its field by name. It only reads Columns and changes
            /// nothing, so it can be repeated, and it has to run again whenever the table's Columns
            /// are rebuilt, as after Clone. A name missing from Columns sets its field to null
            /// instead of throwing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                // PROJ_UID is bound first, matching its place as the first value in AddTaskRow.
                // Binding order here does not affect lookups, but keeping it aligned with column
                // order lets each line be checked against the value array.
                this.columnPROJ_UID = base.Columns["PROJ_UID"];
                this.columnTASK_UID = base.Columns["TASK_UID"];
                this.columnTASK_PARENT_UID = base.Columns["TASK_PARENT_UID"];
                this.columnTASK_NAME = base.Columns["TASK_NAME"];
                this.columnTASK_ID = base.Columns["TASK_ID"];
                this.columnTASK_IS_MILESTONE = base.Columns["TASK_IS_MILESTONE"];
                this.columnTASK_IS_SUMMARY = base.Columns["TASK_IS_SUMMARY"];
                this.columnTASK_IS_MARKED = base.Columns["TASK_IS_MARKED"];
                this.columnTASK_IGNORES_RES_CAL = base.Columns["TASK_IGNORES_RES_CAL"];
                this.columnTASK_IS_EFFORT_DRIVEN = base.Columns["TASK_IS_EFFORT_DRIVEN"];
                this.columnTASK_IS_CRITICAL = base.Columns["TASK_IS_CRITICAL"];
                this.columnTASK_IS_EXTERNAL = base.Columns["TASK_IS_EXTERNAL"];
                this.columnTASK_IS_FROM_FINISH_SUBPROJ = base.Columns["TASK_IS_FROM_FINISH_SUBPROJ"];
                this.columnTASK_IS_OVERALLOCATED = base.Columns["TASK_IS_OVERALLOCATED"];
                this.columnTASK_IS_RECURRING = base.Columns["TASK_IS_RECURRING"];
                this.columnTASK_IS_RECURRING_SUMMARY = base.Columns["TASK_IS_RECURRING_SUMMARY"];
                this.columnTASK_IS_SUBPROJ = base.Columns["TASK_IS_SUBPROJ"];
                this.columnTASK_IS_READONLY_SUBPROJ = base.Columns["TASK_IS_READONLY_SUBPROJ"];
                this.columnTASK_LOCKDOWN_BY_MANAGER = base.Columns["TASK_LOCKDOWN_BY_MANAGER"];
                this.columnTASK_LEVELING_DELAY = base.Columns["TASK_LEVELING_DELAY"];
                this.columnTASK_LEVELING_DELAY_FMT = base.Columns["TASK_LEVELING_DELAY_FMT"];
                this.columnTASK_LEVELING_CAN_SPLIT = base.Columns["TASK_LEVELING_CAN_SPLIT"];
                this.columnTASK_LEVELING_ADJUSTS_ASSN = base.Columns["TASK_LEVELING_ADJUSTS_ASSN"];
                this.columnTASK_DUR_IS_EST = base.Columns["TASK_DUR_IS_EST"];
                this.columnTASK_DUR = base.Columns["TASK_DUR"];
                this.columnTASK_DUR_FMT = base.Columns["TASK_DUR_FMT"];
                this.columnTASK_DUR_VAR = base.Columns["TASK_DUR_VAR"];
                this.columnTASK_EAC = base.Columns["TASK_EAC"];
                this.columnTASK_VAC = base.Columns["TASK_VAC"];
                this.columnTASK_ACT_DUR = base.Columns["TASK_ACT_DUR"];
                this.columnTASK_REM_DUR = base.Columns["TASK_REM_DUR"];
                this.columnTASK_CONSTRAINT_TYPE = base.Columns["TASK_CONSTRAINT_TYPE"];
                this.columnTASK_CONSTRAINT_DATE = base.Columns["TASK_CONSTRAINT_DATE"];
                this.columnTASK_ACT_START = base.Columns["TASK_ACT_START"];
                this.columnTASK_ACT_FINISH = base.Columns["TASK_ACT_FINISH"];
                this.columnTASK_PRIORITY = base.Columns["TASK_PRIORITY"];
                this.columnTASK_PCT_COMP = base.Columns["TASK_PCT_COMP"];
                this.columnTASK_PCT_WORK_COMP = base.Columns["TASK_PCT_WORK_COMP"];
                this.columnTASK_TYPE = base.Columns["TASK_TYPE"];
                this.columnTASK_FIXED_COST_ACCRUAL = base.Columns["TASK_FIXED_COST_ACCRUAL"];
                this.columnTASK_DEADLINE = base.Columns["TASK_DEADLINE"];
                this.columnTASK_WORK = base.Columns["TASK_WORK"];
                this.columnTASK_OVT_WORK = base.Columns["TASK_OVT_WORK"];
                this.columnTASK_REG_WORK = base.Columns["TASK_REG_WORK"];
                this.columnTASK_ACT_WORK = base.Columns["TASK_ACT_WORK"];
                this.columnTASK_ACT_OVT_WORK = base.Columns["TASK_ACT_OVT_WORK"];
                this.columnTASK_REM_WORK = base.Columns["TASK_REM_WORK"];
                this.columnTASK_REM_OVT_WORK = base.Columns["TASK_REM_OVT_WORK"];
                this.columnTASK_COST = base.Columns["TASK_COST"];
                this.columnTASK_OVT_COST = base.Columns["TASK_OVT_COST"];
                this.columnTASK_FIXED_COST = base.Columns["TASK_FIXED_COST"];
                this.columnTASK_ACT_COST = base.Columns["TASK_ACT_COST"];
                this.columnTASK_ACT_OVT_COST = base.Columns["TASK_ACT_OVT_COST"];
                this.columnTASK_REM_COST = base.Columns["TASK_REM_COST"];
                this.columnTASK_REM_OVT_COST = base.Columns["TASK_REM_OVT_COST"];
                this.columnTASK_PHY_PCT_COMP = base.Columns["TASK_PHY_PCT_COMP"];
                this.columnTASK_EVMETHOD = base.Columns["TASK_EVMETHOD"];
                this.columnTASK_OUTLINE_LEVEL = base.Columns["TASK_OUTLINE_LEVEL"];
                this.columnTASK_OUTLINE_NUM = base.Columns["TASK_OUTLINE_NUM"];
                this.columnTASK_CAL_UID = base.Columns["TASK_CAL_UID"];
                this.columnTASK_START_DATE = base.Columns["TASK_START_DATE"];
                this.columnTASK_START_VAR = base.Columns["TASK_START_VAR"];
                this.columnTASK_FINISH_DATE = base.Columns["TASK_FINISH_DATE"];
                this.columnTASK_FINISH_VAR = base.Columns["TASK_FINISH_VAR"];
                this.columnTASK_RESUME_DATE = base.Columns["TASK_RESUME_DATE"];
                this.columnTASK_STOP_DATE = base.Columns["TASK_STOP_DATE"];
                this.columnTASK_PRELEVELED_START = base.Columns["TASK_PRELEVELED_START"];
                this.columnTASK_PRELEVELED_FINISH = base.Columns["TASK_PRELEVELED_FINISH"];
                this.columnTASK_EARLY_START = base.Columns["TASK_EARLY_START"];
                this.columnTASK_EARLY_FINISH = base.Columns["TASK_EARLY_FINISH"];
                this.columnTASK_LATE_START = base.Columns["TASK_LATE_START"];
                this.columnTASK_LATE_FINISH = base.Columns["TASK_LATE_FINISH"];
                this.columnTB_START = base.Columns["TB_START"];
                this.columnTB_FINISH = base.Columns["TB_FINISH"];
                this.columnTB_COST = base.Columns["TB_COST"];
                this.columnTB_WORK = base.Columns["TB_WORK"];
                this.columnTB_DUR = base.Columns["TB_DUR"];
                this.columnTB_DUR_FMT = base.Columns["TB_DUR_FMT"];
                this.columnTASK_BCWS = base.Columns["TASK_BCWS"];
                this.columnTASK_BCWP = base.Columns["TASK_BCWP"];
                this.columnTASK_ACWP = base.Columns["TASK_ACWP"];
                this.columnTASK_FREE_SLACK = base.Columns["TASK_FREE_SLACK"];
                this.columnTASK_TOTAL_SLACK = base.Columns["TASK_TOTAL_SLACK"];
                this.columnTASK_HAS_LINKED_FIELDS = base.Columns["TASK_HAS_LINKED_FIELDS"];
                this.columnTASK_WBS = base.Columns["TASK_WBS"];
                // AddPosition, AddAfterTaskUID and DurationType use mixed-case names. The
                // DataColumnCollection name indexer is case-insensitive unless two columns differ
                // only by case, so these literals must match the schema names at least up to case.
                this.columnAddPosition = base.Columns["AddPosition"];
                this.columnAddAfterTaskUID = base.Columns["AddAfterTaskUID"];
                this.columnDurationType = base.Columns["DurationType"];
                this.columnWOBJ_DOC_REF_CNT = base.Columns["WOBJ_DOC_REF_CNT"];
                this.columnWOBJ_ISSUE_REF_CNT = base.Columns["WOBJ_ISSUE_REF_CNT"];
                this.columnWOBJ_RISK_REF_CNT = base.Columns["WOBJ_RISK_REF_CNT"];
                this.columnWOBJ_OTHER_REF_CNT = base.Columns["WOBJ_OTHER_REF_CNT"];
                this.columnCREATED_DATE = base.Columns["CREATED_DATE"];
                this.columnMOD_DATE = base.Columns["MOD_DATE"];
                this.columnPROJ_NAME = base.Columns["PROJ_NAME"];
                this.columnPROJ_TYPE = base.Columns["PROJ_TYPE"];
                this.columnPROJ_OPT_CURRENCY_DIGITS = base.Columns["PROJ_OPT_CURRENCY_DIGITS"];
                this.columnPROJ_OPT_CURRENCY_POSITION = base.Columns["PROJ_OPT_CURRENCY_POSITION"];
                this.columnPROJ_OPT_CURRENCY_SYMBOL = base.Columns["PROJ_OPT_CURRENCY_SYMBOL"];
                this.columnTASK_EXT_PROJ_UID = base.Columns["TASK_EXT_PROJ_UID"];
                this.columnTASK_BUDGET_COST = base.Columns["TASK_BUDGET_COST"];
                this.columnTASK_IS_NULL = base.Columns["TASK_IS_NULL"];
                this.columnTASK_BUDGET_WORK = base.Columns["TASK_BUDGET_WORK"];
                this.columnTASK_CONTACT = base.Columns["TASK_CONTACT"];
                this.columnTASK_COST_VAR = base.Columns["TASK_COST_VAR"];
                this.columnTASK_CPI = base.Columns["TASK_CPI"];
                this.columnTASK_CV = base.Columns["TASK_CV"];
                this.columnTaskCVP = base.Columns["TaskCVP"];
                this.columnTASK_START_SLACK = base.Columns["TASK_START_SLACK"];
                this.columnTASK_FINISH_SLACK = base.Columns["TASK_FINISH_SLACK"];
                this.columnTASK_HYPERLINK_FRIENDLY_NAME = base.Columns["TASK_HYPERLINK_FRIENDLY_NAME"];
                this.columnTASK_HYPERLINK_ADDRESS = base.Columns["TASK_HYPERLINK_ADDRESS"];
                this.columnTASK_HYPERLINK_SUB_ADDRESS = base.Columns["TASK_HYPERLINK_SUB_ADDRESS"];
                this.columnTASK_IS_ROLLED_UP = base.Columns["TASK_IS_ROLLED_UP"];
                this.columnTASK_NOTES = base.Columns["TASK_NOTES"];
                this.columnTASK_SPI = base.Columns["TASK_SPI"];
                this.columnTASK_SV = base.Columns["TASK_SV"];
                this.columnTaskSVP = base.Columns["TaskSVP"];
                this.columnTASK_TCPI = base.Columns["TASK_TCPI"];
                // TASK_WORK_VAR closes the list. A column added to the schema needs a line here,
                // as well as a parameter and an array element in AddTaskRow, or its accessor stays
                // unbound.
                this.columnTASK_WORK_VAR = base.Columns["TASK_WORK_VAR"];
            }
        }
    }
}

#pragma warning restore 1591
