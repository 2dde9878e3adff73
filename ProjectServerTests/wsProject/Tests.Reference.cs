/*
 * Holds the project table of a strongly typed DataSet and gives callers typed access to it: a
 * DataColumn getter for each column it exposes, a row count and positional indexer cast to
 * ProjectRow, four row-change events, two ways to add a row, lookup by PROJ_UID, enumeration, and
 * cloning. AddProjectRow with values creates a row through NewRow, fills every slot by position
 * through ItemArray and appends it to Rows, so its argument order must track the column order.
 * FindByPROJ_UID reads those rows back through the primary-key index. Clone builds the copy
 * through CreateInstance and then calls InitVars on it before handing it out.
 */
namespace ProjectServerTests.wsProject {
  using System.Data;
  
  
  /// <summary>
  ///Represents a strongly typed in-memory cache of data.
  ///</summary>
  public partial class ProjectDataSet : DataSet {
    public partial class ProjectDataTable : DataTable, global::System.Collections.IEnumerable {

      /// <summary>
      /// Each column getter returns a cached DataColumn field instead of searching Columns by name
      /// on every call. The DebuggerNonUserCode attribute makes the debugger step over these
      /// one-line accessors. Use the returned column as an indexer key on a DataRow or in
      /// expressions, not as a container of values.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_CURRENCY_CODEColumn {
        get {
          return this.columnPROJ_OPT_CURRENCY_CODE;
        }
      }
      
      /// <summary>
      /// The value-based AddProjectRow takes a bool for this column's slot, so rows added through
      /// that overload carry a true or false here rather than DBNull.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn {
        get {
          return this.columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN;
        }
      }
      
      /// <summary>
      /// AddProjectRow takes a System.DateTime for this slot. A DateTime is a value type, so that
      /// overload cannot leave this column empty; only rows built by other means can hold DBNull
      /// here.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_INFO_CURRENT_DATEColumn {
        get {
          return this.columnPROJ_INFO_CURRENT_DATE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DEF_FINISH_TIMEColumn {
        get {
          return this.columnPROJ_OPT_DEF_FINISH_TIME;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DEF_FIX_COST_ACCRUALColumn {
        get {
          return this.columnPROJ_OPT_DEF_FIX_COST_ACCRUAL;
        }
      }
      
      /// <summary>
      /// AddProjectRow passes a double into this slot, and PROJ_OPT_DEF_STD_RATE below follows the
      /// same pattern. The format of each rate sits in separate short-typed columns further down.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DEF_OVT_RATEColumn {
        get {
          return this.columnPROJ_OPT_DEF_OVT_RATE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DEF_STD_RATEColumn {
        get {
          return this.columnPROJ_OPT_DEF_STD_RATE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DEF_START_TIMEColumn {
        get {
          return this.columnPROJ_OPT_DEF_START_TIME;
        }
      }
      
      /// <summary>
      /// AddProjectRow takes an int for this slot, not an enum, so any integer reaches the row
      /// unchecked by this class.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DEF_TASK_TYPEColumn {
        get {
          return this.columnPROJ_OPT_DEF_TASK_TYPE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn WPROJ_TRACKING_METHODColumn {
        get {
          return this.columnWPROJ_TRACKING_METHOD;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DUR_ENTRY_FMTColumn {
        get {
          return this.columnPROJ_OPT_DUR_ENTRY_FMT;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_INFO_FINISH_DATEColumn {
        get {
          return this.columnPROJ_INFO_FINISH_DATE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_HONOR_CONSTRAINTSColumn {
        get {
          return this.columnPROJ_OPT_HONOR_CONSTRAINTS;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_MULT_CRITICAL_PATHSColumn {
        get {
          return this.columnPROJ_OPT_MULT_CRITICAL_PATHS;
        }
      }
      
      /// <summary>
      /// Despite the INFO prefix, AddProjectRow passes a bool for this column, the same as the OPT
      /// flags around it.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_INFO_SCHED_FROMColumn {
        get {
          return this.columnPROJ_INFO_SCHED_FROM;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_SPLIT_IN_PROGRESSColumn {
        get {
          return this.columnPROJ_OPT_SPLIT_IN_PROGRESS;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_SPREAD_ACT_COSTSColumn {
        get {
          return this.columnPROJ_OPT_SPREAD_ACT_COSTS;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_SPREAD_PCT_COMPColumn {
        get {
          return this.columnPROJ_OPT_SPREAD_PCT_COMP;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_INFO_START_DATEColumn {
        get {
          return this.columnPROJ_INFO_START_DATE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_INFO_STATUS_DATEColumn {
        get {
          return this.columnPROJ_INFO_STATUS_DATE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_TASK_UPDATES_RESColumn {
        get {
          return this.columnPROJ_OPT_TASK_UPDATES_RES;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_WORK_ENTRY_FMTColumn {
        get {
          return this.columnPROJ_OPT_WORK_ENTRY_FMT;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_NEW_TASK_ESTColumn {
        get {
          return this.columnPROJ_OPT_NEW_TASK_EST;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_PROTECTED_ACTUALS_SYNCHColumn {
        get {
          return this.columnPROJ_PROTECTED_ACTUALS_SYNCH;
        }
      }
      
      /// <summary>
      /// The two rate-format columns take short values in AddProjectRow, at positions 42 and 43 of
      /// the value array, right after PROJ_PROTECTED_ACTUALS_SYNCH.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn ProjectOptionDefaultOvertimeRateFormatColumn {
        get {
          return this.columnProjectOptionDefaultOvertimeRateFormat;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn ProjectOptionDefaultStandardRateFormatColumn {
        get {
          return this.columnProjectOptionDefaultStandardRateFormat;
        }
      }
      
      /// <summary>
      /// AddProjectRow passes a short for the fiscal-year start month and a bool for the flag in
      /// the next column. Neither value is range-checked here.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_FY_START_MONTHColumn {
        get {
          return this.columnPROJ_OPT_FY_START_MONTH;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_FY_USE_START_YRColumn {
        get {
          return this.columnPROJ_OPT_FY_USE_START_YR;
        }
      }
      
      /// <summary>
      /// Minutes per day and per week are ints in AddProjectRow, while days per month in the column
      /// after them is a short. The code here never checks that the three values agree with each
      /// other.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_MINUTES_PER_DAYColumn {
        get {
          return this.columnPROJ_OPT_MINUTES_PER_DAY;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_MINUTES_PER_WEEKColumn {
        get {
          return this.columnPROJ_OPT_MINUTES_PER_WEEK;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_DAYS_PER_MONTHColumn {
        get {
          return this.columnPROJ_OPT_DAYS_PER_MONTH;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn {
        get {
          return this.columnPROJ_OPT_MOVE_ACTUAL_IF_LATER;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn {
        get {
          return this.columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn {
        get {
          return this.columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn {
        get {
          return this.columnPROJ_OPT_MOVE_REMAINING_TO_STATUS;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_SHOW_EST_DURColumn {
        get {
          return this.columnPROJ_OPT_SHOW_EST_DUR;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_OPT_WEEK_START_DAYColumn {
        get {
          return this.columnPROJ_OPT_WEEK_START_DAY;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn WPROJ_ISSUE_LIST_NAMEColumn {
        get {
          return this.columnWPROJ_ISSUE_LIST_NAME;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn WPROJ_RISK_LIST_NAMEColumn {
        get {
          return this.columnWPROJ_RISK_LIST_NAME;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn WPROJ_STS_SUBWEB_NAMEColumn {
        get {
          return this.columnWPROJ_STS_SUBWEB_NAME;
        }
      }
      
      /// <summary>
      /// This column and the owner, checkout and session identifier columns that follow take
      /// System.Guid values in AddProjectRow, so Guid.Empty is the only way to leave one blank
      /// through that overload.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn WSTS_SERVER_UIDColumn {
        get {
          return this.columnWSTS_SERVER_UID;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn ProjectOwnerIDColumn {
        get {
          return this.columnProjectOwnerID;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_CHECKOUTBYColumn {
        get {
          return this.columnPROJ_CHECKOUTBY;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_CHECKOUTDATEColumn {
        get {
          return this.columnPROJ_CHECKOUTDATE;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_SESSION_UIDColumn {
        get {
          return this.columnPROJ_SESSION_UID;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_SESSION_DESCRIPTIONColumn {
        get {
          return this.columnPROJ_SESSION_DESCRIPTION;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_STALE_FLAGSColumn {
        get {
          return this.columnPROJ_STALE_FLAGS;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn WPROJ_DESCRIPTIONColumn {
        get {
          return this.columnWPROJ_DESCRIPTION;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn WPROJ_LAST_PUBColumn {
        get {
          return this.columnWPROJ_LAST_PUB;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn PROJ_LAST_SAVEDColumn {
        get {
          return this.columnPROJ_LAST_SAVED;
        }
      }
      
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public DataColumn CREATED_DATEColumn {
        get {
          return this.columnCREATED_DATE;
        }
      }
      
      /// <summary>
      /// Count reads Rows.Count each time, so it includes every row in the collection, including
      /// rows marked Deleted that have not been accepted yet. Browsable(false) keeps it out of
      /// designer property grids.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      [global::System.ComponentModel.Browsable(false)]
      public int Count {
        get {
          return this.Rows.Count;
        }
      }
      
      /// <summary>
      /// The cast assumes every row in Rows is a ProjectRow. An index outside 0 to Count-1 makes
      /// the underlying Rows indexer throw instead of returning null.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public ProjectRow this[int index] {
        get {
          return ((ProjectRow)(this.Rows[index]));
        }
      }
      
      /// <summary>
      /// These custom accessors store subscribers in a field instead of letting the compiler
      /// generate one. Because += and -= are used, adding the same handler twice registers it
      /// twice, and removing a handler that was never added does nothing. Nothing in these
      /// accessors raises the event.
      /// </summary>
      public event ProjectRowChangeEventHandler ProjectRowChanging {
        add {
          this.aa += value;
        }
        remove {
          this.aa -= value;
        }
      }

      /// <summary>
      /// Same add and remove pattern as ProjectRowChanging, but with its own field, so a handler
      /// registered here is never called for the other three events.
      /// </summary>
      public event ProjectRowChangeEventHandler ProjectRowChanged {
        add {
          this.ab += value;
        }
        remove {
          this.ab -= value;
        }
      }

      /// <summary>
      /// Deleting has its own handler field, kept apart from Changing and Changed.
      /// </summary>
      public event ProjectRowChangeEventHandler ProjectRowDeleting {
        add {
          this.ac += value;
        }
        remove {
          this.ac -= value;
        }
      }

      /// <summary>
      /// Deleted has its own handler field, kept apart from the other three events.
      /// </summary>
      public event ProjectRowChangeEventHandler ProjectRowDeleted {
        add {
          this.ad += value;
        }
        remove {
          this.ad -= value;
        }
      }
      
      /// <summary>
      /// Appends a row that was already built, typically from NewRow on this table.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public void AddProjectRow(ProjectRow row) {
        // Rows.Add throws if the row already belongs to this table or another one, and it enforces
        // the table's constraints when it adds the row.
        this.Rows.Add(row);
      }
      
      /// <summary>
      /// Every argument is a value or string. There is no nullable parameter, so none of the
      /// value-type columns can be set to DBNull through this overload.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public ProjectRow AddProjectRow(System.Guid PROJ_UID, string PROJ_NAME, int PROJ_TYPE, string PROJ_PROP_AUTHOR, System.Guid CAL_UID, string CAL_NAME, string PROJ_PROP_CATEGORY, string PROJ_PROP_COMPANY, string PROJ_PROP_KEYWORDS, string PROJ_PROP_MANAGER, string PROJ_PROP_SUBJECT, string PROJ_PROP_TITLE, bool PROJ_OPT_CALC_ACT_COSTS, int PROJ_OPT_CRITICAL_SLACK_LIMIT, int PROJ_OPT_CURRENCY_DIGITS, int PROJ_OPT_CURRENCY_POSITION, string PROJ_OPT_CURRENCY_SYMBOL, string PROJ_OPT_CURRENCY_CODE, bool PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN, System.DateTime PROJ_INFO_CURRENT_DATE, System.DateTime PROJ_OPT_DEF_FINISH_TIME, int PROJ_OPT_DEF_FIX_COST_ACCRUAL, double PROJ_OPT_DEF_OVT_RATE, double PROJ_OPT_DEF_STD_RATE, System.DateTime PROJ_OPT_DEF_START_TIME, int PROJ_OPT_DEF_TASK_TYPE, int WPROJ_TRACKING_METHOD, int PROJ_OPT_DUR_ENTRY_FMT, System.DateTime PROJ_INFO_FINISH_DATE, bool PROJ_OPT_HONOR_CONSTRAINTS, bool PROJ_OPT_MULT_CRITICAL_PATHS, bool PROJ_INFO_SCHED_FROM, bool PROJ_OPT_SPLIT_IN_PROGRESS, bool PROJ_OPT_SPREAD_ACT_COSTS, bool PROJ_OPT_SPREAD_PCT_COMP, System.DateTime PROJ_INFO_START_DATE, System.DateTime PROJ_INFO_STATUS_DATE, bool PROJ_OPT_TASK_UPDATES_RES, int PROJ_OPT_WORK_ENTRY_FMT, bool PROJ_OPT_NEW_TASK_EST, bool PROJ_PROTECTED_ACTUALS_SYNCH, short ProjectOptionDefaultOvertimeRateFormat, short ProjectOptionDefaultStandardRateFormat, short PROJ_OPT_FY_START_MONTH, bool PROJ_OPT_FY_USE_START_YR, int PROJ_OPT_MINUTES_PER_DAY, int PROJ_OPT_MINUTES_PER_WEEK, short PROJ_OPT_DAYS_PER_MONTH, bool PROJ_OPT_MOVE_ACTUAL_IF_LATER, bool PROJ_OPT_MOVE_ACTUAL_TO_STATUS, bool PROJ_OPT_MOVE_REMAINING_IF_EARLIER, bool PROJ_OPT_MOVE_REMAINING_TO_STATUS, bool PROJ_OPT_SHOW_EST_DUR, short PROJ_OPT_WEEK_START_DAY, System.Guid WPROJ_ISSUE_LIST_NAME, System.Guid WPROJ_RISK_LIST_NAME, string WPROJ_STS_SUBWEB_NAME, System.Guid WSTS_SERVER_UID, System.Guid ProjectOwnerID, System.Guid PROJ_CHECKOUTBY, System.DateTime PROJ_CHECKOUTDATE, System.Guid PROJ_SESSION_UID, string PROJ_SESSION_DESCRIPTION, int PROJ_STALE_FLAGS, string WPROJ_DESCRIPTION, System.DateTime WPROJ_LAST_PUB, System.DateTime PROJ_LAST_SAVED, System.DateTime CREATED_DATE) {
        // NewRow creates a detached row that takes this table's column defaults; the cast relies
        // on the table producing ProjectRow instances.
        ProjectRow rowProjectRow = ((ProjectRow)(this.NewRow()));
        // The 68 values are matched to columns purely by position, starting with PROJ_UID at index
        // 0 and ending with CREATED_DATE at index 67. Reordering columns or parameters without
        // updating this list silently puts values into the wrong columns.
        object[] columnValuesArray = new object[] {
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
        // The ItemArray setter converts each value to its column's DataType. It throws if the
        // array is longer than the column count or if a value cannot be converted.
        rowProjectRow.ItemArray = columnValuesArray;
        // Only this Add puts the row into the table. A duplicate PROJ_UID or other constraint
        // violation throws here, after the ItemArray has already been filled.
        this.Rows.Add(rowProjectRow);
        // The same instance that is now in Rows is returned, so later edits to it change the table
        // directly.
        return rowProjectRow;
      }
      
      /// <summary>
      /// Finds a row by PROJ_UID alone, so the table's primary key is expected to be that single
      /// column.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public ProjectRow FindByPROJ_UID(System.Guid PROJ_UID) {
        // Rows.Find returns null when no row matches and throws when the table has no primary key
        // defined. The single-element array must match the key's column count.
        return ((ProjectRow)(this.Rows.Find(new object[] {
                    PROJ_UID})));
      }
      
      /// <summary>
      /// Being virtual, this enumerator can be overridden by a derived table. It walks the same
      /// Rows collection the indexer uses.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public virtual global::System.Collections.IEnumerator GetEnumerator() {
        // The enumerator yields object-typed items, so foreach over this table needs an explicit
        // ProjectRow loop variable to get typed access.
        return this.Rows.GetEnumerator();
      }
      
      /// <summary>
      /// DataTable.Clone copies structure and constraints but no rows, so the result is an empty
      /// table with the same schema.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      public override DataTable Clone() {
        // base.Clone creates the new table through CreateInstance, which is why this cast to
        // ProjectDataTable succeeds.
        ProjectDataTable cln = ((ProjectDataTable)(base.Clone()));
        // InitVars runs on the clone before it is returned, so callers never receive a copy that
        // has not had it applied.
        cln.InitVars();
        // The return type stays DataTable to match the override, so callers cast the result back
        // to ProjectDataTable for typed access.
        return cln;
      }
      
      /// <summary>
      /// DataTable calls CreateInstance when it needs a fresh table of the same type, as in Clone.
      /// Returning a plain DataTable here would make the cast in Clone fail.
      /// </summary>
      [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
      protected override DataTable CreateInstance() {
        // The new instance goes through the parameterless constructor and has no rows; Clone then
        // fills in the schema.
        return new ProjectDataTable();
      }
    }
  }
}
