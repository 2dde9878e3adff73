/*
 * Provides part of a strongly typed DataTable, nested in ProjectDataSet, that stores ProjectRow
 * objects. Properties hand out the table's own DataColumn objects, so callers can read or write
 * row fields by column object instead of by name string. Count and the integer indexer wrap the
 * Rows collection and cast each entry to ProjectRow. Rows are added either as a prebuilt
 * ProjectRow or through the long AddProjectRow overload, which fills every column by position, and
 * FindByPROJ_UID finds them again through the primary key. Clone and CreateInstance work together
 * so that schema copies made by the DataTable base class remain ProjectDataTable instances.
 */
namespace ProjectServerTests.projectWS {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System;
    using System.Web.Services.Protocols;
    using System.Data;
    
    
    public partial class ProjectDataSet : System.Data.DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class ProjectDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            
            /// <summary>
            /// Each column property returns the DataColumn held by this table instance, so it can
            /// be used directly as a row indexer, as in row[table.PROJ_OPT_CURRENCY_CODEColumn].
            /// DebuggerNonUserCode makes the debugger step over these getters. AddProjectRow
            /// supplies a string for this column.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_CURRENCY_CODEColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_CODE;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a bool for this column, and that value lands in the
            /// nineteenth slot of the item array.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn {
                get {
                    return this.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN;
                }
            }

            /// <summary>
            /// AddProjectRow supplies a DateTime for this column. The value is stored as given,
            /// with no check against the other date columns.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_INFO_CURRENT_DATEColumn {
                get {
                    return this.columnPROJ_INFO_CURRENT_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DEF_FINISH_TIMEColumn {
                get {
                    return this.columnPROJ_OPT_DEF_FINISH_TIME;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies an int for this column, not an enum, so any integer reaches
            /// the row unchecked by this class.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DEF_FIX_COST_ACCRUALColumn {
                get {
                    return this.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a double for this column, as it does for the standard rate
            /// column that follows.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DEF_OVT_RATEColumn {
                get {
                    return this.columnPROJ_OPT_DEF_OVT_RATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DEF_STD_RATEColumn {
                get {
                    return this.columnPROJ_OPT_DEF_STD_RATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DEF_START_TIMEColumn {
                get {
                    return this.columnPROJ_OPT_DEF_START_TIME;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DEF_TASK_TYPEColumn {
                get {
                    return this.columnPROJ_OPT_DEF_TASK_TYPE;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies an int for this column, placed between the default task type
            /// and the duration entry format in the item array.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WPROJ_TRACKING_METHODColumn {
                get {
                    return this.columnWPROJ_TRACKING_METHOD;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DUR_ENTRY_FMTColumn {
                get {
                    return this.columnPROJ_OPT_DUR_ENTRY_FMT;
                }
            }

            /// <summary>
            /// AddProjectRow supplies a DateTime for this column. It sits between the duration
            /// entry format and the honor-constraints flag in the item array.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_INFO_FINISH_DATEColumn {
                get {
                    return this.columnPROJ_INFO_FINISH_DATE;
                }
            }

            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_HONOR_CONSTRAINTSColumn {
                get {
                    return this.columnPROJ_OPT_HONOR_CONSTRAINTS;
                }
            }

            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_MULT_CRITICAL_PATHSColumn {
                get {
                    return this.columnPROJ_OPT_MULT_CRITICAL_PATHS;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a bool for this column, even though its name does not read
            /// like a flag.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_INFO_SCHED_FROMColumn {
                get {
                    return this.columnPROJ_INFO_SCHED_FROM;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_SPLIT_IN_PROGRESSColumn {
                get {
                    return this.columnPROJ_OPT_SPLIT_IN_PROGRESS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_SPREAD_ACT_COSTSColumn {
                get {
                    return this.columnPROJ_OPT_SPREAD_ACT_COSTS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_SPREAD_PCT_COMPColumn {
                get {
                    return this.columnPROJ_OPT_SPREAD_PCT_COMP;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_INFO_START_DATEColumn {
                get {
                    return this.columnPROJ_INFO_START_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_INFO_STATUS_DATEColumn {
                get {
                    return this.columnPROJ_INFO_STATUS_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_TASK_UPDATES_RESColumn {
                get {
                    return this.columnPROJ_OPT_TASK_UPDATES_RES;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_WORK_ENTRY_FMTColumn {
                get {
                    return this.columnPROJ_OPT_WORK_ENTRY_FMT;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_NEW_TASK_ESTColumn {
                get {
                    return this.columnPROJ_OPT_NEW_TASK_EST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_PROTECTED_ACTUALS_SYNCHColumn {
                get {
                    return this.columnPROJ_PROTECTED_ACTUALS_SYNCH;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a short for this column and for the standard rate format
            /// column that follows. Any narrowing or widening to the column's own type happens when
            /// the row values are assigned.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn ProjectOptionDefaultOvertimeRateFormatColumn {
                get {
                    return this.columnProjectOptionDefaultOvertimeRateFormat;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn ProjectOptionDefaultStandardRateFormatColumn {
                get {
                    return this.columnProjectOptionDefaultStandardRateFormat;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a short for this column. No range check is made here, so any
            /// short value reaches the row.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_FY_START_MONTHColumn {
                get {
                    return this.columnPROJ_OPT_FY_START_MONTH;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_FY_USE_START_YRColumn {
                get {
                    return this.columnPROJ_OPT_FY_USE_START_YR;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies an int for this column and for the per-week column that
            /// follows, whereas the days-per-month column receives a short.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_MINUTES_PER_DAYColumn {
                get {
                    return this.columnPROJ_OPT_MINUTES_PER_DAY;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_MINUTES_PER_WEEKColumn {
                get {
                    return this.columnPROJ_OPT_MINUTES_PER_WEEK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_DAYS_PER_MONTHColumn {
                get {
                    return this.columnPROJ_OPT_DAYS_PER_MONTH;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn {
                get {
                    return this.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn {
                get {
                    return this.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn {
                get {
                    return this.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn {
                get {
                    return this.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_SHOW_EST_DURColumn {
                get {
                    return this.columnPROJ_OPT_SHOW_EST_DUR;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a short for this column. No range check is made here.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_WEEK_START_DAYColumn {
                get {
                    return this.columnPROJ_OPT_WEEK_START_DAY;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a System.Guid for this column and for the risk list column
            /// that follows, despite the NAME suffix.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WPROJ_ISSUE_LIST_NAMEColumn {
                get {
                    return this.columnWPROJ_ISSUE_LIST_NAME;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WPROJ_RISK_LIST_NAMEColumn {
                get {
                    return this.columnWPROJ_RISK_LIST_NAME;
                }
            }

            /// <summary>
            /// AddProjectRow supplies a string for this column, while the server column that
            /// follows receives a System.Guid.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WPROJ_STS_SUBWEB_NAMEColumn {
                get {
                    return this.columnWPROJ_STS_SUBWEB_NAME;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WSTS_SERVER_UIDColumn {
                get {
                    return this.columnWSTS_SERVER_UID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn ProjectOwnerIDColumn {
                get {
                    return this.columnProjectOwnerID;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies a System.Guid for this column, paired with the DateTime
            /// passed for the checkout date column that follows.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_CHECKOUTBYColumn {
                get {
                    return this.columnPROJ_CHECKOUTBY;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_CHECKOUTDATEColumn {
                get {
                    return this.columnPROJ_CHECKOUTDATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_SESSION_UIDColumn {
                get {
                    return this.columnPROJ_SESSION_UID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_SESSION_DESCRIPTIONColumn {
                get {
                    return this.columnPROJ_SESSION_DESCRIPTION;
                }
            }
            
            /// <summary>
            /// AddProjectRow supplies an int for this column. Any flag meaning is not interpreted
            /// in this class.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_STALE_FLAGSColumn {
                get {
                    return this.columnPROJ_STALE_FLAGS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WPROJ_DESCRIPTIONColumn {
                get {
                    return this.columnWPROJ_DESCRIPTION;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WPROJ_LAST_PUBColumn {
                get {
                    return this.columnWPROJ_LAST_PUB;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_LAST_SAVEDColumn {
                get {
                    return this.columnPROJ_LAST_SAVED;
                }
            }
            
            /// <summary>
            /// This is the last column filled by AddProjectRow, so a new column added to the schema
            /// after it must also be appended to the end of that item array.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn CREATED_DATEColumn {
                get {
                    return this.columnCREATED_DATE;
                }
            }
            
            /// <summary>
            /// The count reflects the current Rows collection. That collection still includes rows
            /// that are marked deleted but have not yet been accepted. Browsable(false) hides this
            /// property from designer property grids.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }
            
            /// <summary>
            /// The index is passed straight to DataRowCollection, so an out-of-range value throws
            /// IndexOutOfRangeException instead of returning null.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectRow this[int index] {
                get {
                    return ((ProjectRow)(this.Rows[index]));
                }
            }
            
            /// <summary>
            /// A handler is registered for row-changing notifications. Registration only stores the
            /// delegate, and this accessor raises nothing by itself.
            /// </summary>
            public event ProjectRowChangeEventHandler ProjectRowChanging {
                // MethodImplOptions.Synchronized on an instance accessor locks the table instance
                // for the call. Concurrent add and remove calls on the same table are therefore
                // serialized.
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.aa += value;
                }
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.aa -= value;
                }
            }
            
            /// <summary>
            /// This uses the same synchronized add and remove pattern as ProjectRowChanging, but
            /// against a separate delegate field, so subscribers of one event are never called
            /// through the other.
            /// </summary>
            public event ProjectRowChangeEventHandler ProjectRowChanged {
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.ab += value;
                }
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.ab -= value;
                }
            }
            
            /// <summary>
            /// Subscribing to the deleting notification only combines the handler into its own
            /// delegate field.
            /// </summary>
            public event ProjectRowChangeEventHandler ProjectRowDeleting {
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.ac += value;
                }
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.ac -= value;
                }
            }
            
            /// <summary>
            /// Subscribing to the deleted notification only combines the handler into its own
            /// delegate field.
            /// </summary>
            public event ProjectRowChangeEventHandler ProjectRowDeleted {
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.ad += value;
                }
                [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.ad -= value;
                }
            }
            
            /// <summary>
            /// The row must be detached. DataRowCollection.Add throws ArgumentException if the row
            /// already belongs to this or another table, and it checks the table's constraints at
            /// this point.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void AddProjectRow(ProjectRow row) {
                this.Rows.Add(row);
            }

            /// <summary>
            /// This overload builds and attaches a row in one call, taking one argument per column.
            /// Callers pass plain values, so nullable columns cannot receive DBNull through this
            /// overload.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectRow AddProjectRow(System.Guid PROJ_UID, string PROJ_NAME, int PROJ_TYPE, string PROJ_PROP_AUTHOR, System.Guid CAL_UID, string CAL_NAME, string PROJ_PROP_CATEGORY, string PROJ_PROP_COMPANY, string PROJ_PROP_KEYWORDS, string PROJ_PROP_MANAGER, string PROJ_PROP_SUBJECT, string PROJ_PROP_TITLE, bool PROJ_OPT_CALC_ACT_COSTS, int PROJ_OPT_CRITICAL_SLACK_LIMIT, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, string PROJ_OPT_CURRENCY_CODE, bool PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN, System.DateTime PROJ_INFO_CURRENT_DATE, System.DateTime PROJ_OPT_DEF_FINISH_TIME, int PROJ_OPT_DEF_FIX_COST_ACCRUAL, double PROJ_OPT_DEF_OVT_RATE, double PROJ_OPT_DEF_STD_RATE, System.DateTime PROJ_OPT_DEF_START_TIME, int PROJ_OPT_DEF_TASK_TYPE, int WPROJ_TRACKING_METHOD, int PROJ_OPT_DUR_ENTRY_FMT, System.DateTime PROJ_INFO_FINISH_DATE, bool PROJ_OPT_HONOR_CONSTRAINTS, bool PROJ_OPT_MULT_CRITICAL_PATHS, bool PROJ_INFO_SCHED_FROM, bool PROJ_OPT_SPLIT_IN_PROGRESS, bool PROJ_OPT_SPREAD_ACT_COSTS, bool PROJ_OPT_SPREAD_PCT_COMP, System.DateTime PROJ_INFO_START_DATE, System.DateTime PROJ_INFO_STATUS_DATE, bool PROJ_OPT_TASK_UPDATES_RES, int PROJ_OPT_WORK_ENTRY_FMT, bool PROJ_OPT_NEW_TASK_EST, bool PROJ_PROTECTED_ACTUALS_SYNCH, short ProjectOptionDefaultOvertimeRateFormat, short ProjectOptionDefaultStandardRateFormat, short PROJ_OPT_FY_START_MONTH, bool PROJ_OPT_FY_USE_START_YR, int PROJ_OPT_MINUTES_PER_DAY, int PROJ_OPT_MINUTES_PER_WEEK, short PROJ_OPT_DAYS_PER_MONTH, bool PROJ_OPT_MOVE_ACTUAL_IF_LATER, bool PROJ_OPT_MOVE_ACTUAL_TO_STATUS, bool PROJ_OPT_MOVE_REMAINING_IF_EARLIER, bool PROJ_OPT_MOVE_REMAINING_TO_STATUS, bool PROJ_OPT_SHOW_EST_DUR, short PROJ_OPT_WEEK_START_DAY, System.Guid WPROJ_ISSUE_LIST_NAME, System.Guid WPROJ_RISK_LIST_NAME, string WPROJ_STS_SUBWEB_NAME, System.Guid WSTS_SERVER_UID, System.Guid ProjectOwnerID, System.Guid PROJ_CHECKOUTBY, System.DateTime PROJ_CHECKOUTDATE, System.Guid PROJ_SESSION_UID, string PROJ_SESSION_DESCRIPTION, int PROJ_STALE_FLAGS, string WPROJ_DESCRIPTION, System.DateTime WPROJ_LAST_PUB, System.DateTime PROJ_LAST_SAVED, System.DateTime CREATED_DATE) {
                // NewRow creates a detached row that already has this table's schema. Being
                // detached, it is not yet counted or findable.
                ProjectRow rowProjectRow = ((ProjectRow)(this.NewRow()));
                // ItemArray assigns values by position: the first element goes to column 0, the
                // second to column 1, and so on. If PROJ_NAME and PROJ_PROP_AUTHOR were swapped
                // here, both strings would be accepted without error but stored in the wrong
                // columns. The array order must therefore track the schema's column order exactly.
                rowProjectRow.ItemArray = new object[] {
                        PROJ_UID,
                        PROJ_NAME,
                        PROJ_TYPE,
                        PROJ_PROP_AUTHOR,
                        CAL_UID,
                        CAL_NAME,
                        PROJ_PROP_CATEGORY,
                        PROJ_PROP_COMPANY,
                        PROJ_PROP_KEYWORDS,
                        PROJ_PROP_MANAGER,
                        PROJ_PROP_SUBJECT,
                        PROJ_PROP_TITLE,
                        PROJ_OPT_CALC_ACT_COSTS,
                        PROJ_OPT_CRITICAL_SLACK_LIMIT,
                        PROJ_OPT_CURRENCY_DIGITS,
                        PROJ_OPT_CURRENCY_POSITION,
                        PROJ_OPT_CURRENCY_SYMBOL,
                        PROJ_OPT_CURRENCY_CODE,
                        PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN,
                        PROJ_INFO_CURRENT_DATE,
                        PROJ_OPT_DEF_FINISH_TIME,
                        PROJ_OPT_DEF_FIX_COST_ACCRUAL,
                        PROJ_OPT_DEF_OVT_RATE,
                        PROJ_OPT_DEF_STD_RATE,
                        PROJ_OPT_DEF_START_TIME,
                        PROJ_OPT_DEF_TASK_TYPE,
                        WPROJ_TRACKING_METHOD,
                        PROJ_OPT_DUR_ENTRY_FMT,
                        PROJ_INFO_FINISH_DATE,
                        PROJ_OPT_HONOR_CONSTRAINTS,
                        PROJ_OPT_MULT_CRITICAL_PATHS,
                        PROJ_INFO_SCHED_FROM,
                        PROJ_OPT_SPLIT_IN_PROGRESS,
                        PROJ_OPT_SPREAD_ACT_COSTS,
                        PROJ_OPT_SPREAD_PCT_COMP,
                        PROJ_INFO_START_DATE,
                        PROJ_INFO_STATUS_DATE,
                        PROJ_OPT_TASK_UPDATES_RES,
                        PROJ_OPT_WORK_ENTRY_FMT,
                        PROJ_OPT_NEW_TASK_EST,
                        PROJ_PROTECTED_ACTUALS_SYNCH,
                        ProjectOptionDefaultOvertimeRateFormat,
                        ProjectOptionDefaultStandardRateFormat,
                        PROJ_OPT_FY_START_MONTH,
                        PROJ_OPT_FY_USE_START_YR,
                        PROJ_OPT_MINUTES_PER_DAY,
                        PROJ_OPT_MINUTES_PER_WEEK,
                        PROJ_OPT_DAYS_PER_MONTH,
                        PROJ_OPT_MOVE_ACTUAL_IF_LATER,
                        PROJ_OPT_MOVE_ACTUAL_TO_STATUS,
                        PROJ_OPT_MOVE_REMAINING_IF_EARLIER,
                        PROJ_OPT_MOVE_REMAINING_TO_STATUS,
                        PROJ_OPT_SHOW_EST_DUR,
                        PROJ_OPT_WEEK_START_DAY,
                        WPROJ_ISSUE_LIST_NAME,
                        WPROJ_RISK_LIST_NAME,
                        WPROJ_STS_SUBWEB_NAME,
                        WSTS_SERVER_UID,
                        ProjectOwnerID,
                        PROJ_CHECKOUTBY,
                        PROJ_CHECKOUTDATE,
                        PROJ_SESSION_UID,
                        PROJ_SESSION_DESCRIPTION,
                        PROJ_STALE_FLAGS,
                        WPROJ_DESCRIPTION,
                        WPROJ_LAST_PUB,
                        PROJ_LAST_SAVED,
                        CREATED_DATE};
                // Attaching the row is the step where the table's constraints are enforced. If Add
                // throws, the new row stays detached and nothing is added to the table.
                this.Rows.Add(rowProjectRow);
                // The returned row is the one now attached to the table, so later edits through it
                // change the stored data.
                return rowProjectRow;
            }
            
            /// <summary>
            /// This looks a row up by PROJ_UID through the table's primary key. It returns null
            /// when no row has that key.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectRow FindByPROJ_UID(System.Guid PROJ_UID) {
                // Rows.Find throws MissingPrimaryKeyException if the table has no primary key. The
                // key array has one element, so a primary key with a different number of columns
                // would make Find throw instead of matching.
                return ((ProjectRow)(this.Rows.Find(new object[] {
                            PROJ_UID})));
            }
            
            /// <summary>
            /// The enumerator yields the entries of Rows typed as object. A foreach loop declared
            /// with ProjectRow casts each entry as it goes. Adding or removing rows during
            /// enumeration invalidates the enumerator.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }
            
            /// <summary>
            /// DataTable.Clone copies the schema and constraints but no rows. The cast succeeds
            /// because the base method builds the copy through the CreateInstance override below.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override System.Data.DataTable Clone() {
                // The base copy has to exist before InitVars can run on it, so these two steps
                // cannot be reordered.
                ProjectDataTable cln = ((ProjectDataTable)(base.Clone()));
                // InitVars is called on the new copy, not on this table. This leaves the original
                // table's column fields untouched.
                cln.InitVars();
                return cln;
            }
            
            /// <summary>
            /// The DataTable base class calls this method whenever it needs a new empty table of
            /// the same kind, for example inside Clone.
            /// </summary>
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override System.Data.DataTable CreateInstance() {
                // Returning the typed class here is what makes the cast in Clone valid. If the
                // base DataTable were returned instead, that cast would throw
                // InvalidCastException.
                return new ProjectDataTable();
            }
        }
    }
}

#pragma warning restore 1591
