/*
 * Defines the column layout of the task table inside the project data set. InitClass creates each
 * task column with a name and a CLR type, keeps the DataColumn in a field and appends it to the
 * table's Columns collection. Once all columns exist, it adds a composite primary-key constraint
 * over TASK_UID and PROJ_UID. It then sets per-column rules: the two key columns and
 * TASK_LOCKDOWN_BY_MANAGER reject nulls, the lockdown flag defaults to false, and a long run of
 * columns is made read-only. The order matters, because the constraint and the column flags refer
 * to column objects that must already belong to the table.
 */
namespace ProjectServerTests.wsProject {
    using System.Data;
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class TaskDataTable : global::System.Data.DataTable, System.Collections.IEnumerable 
        {
            /// <summary>
            /// Builds the table's schema in place and adds no rows. It is meant to run once per
            /// table instance. Columns.Add throws DuplicateNameException when a column of the same
            /// name is already present, so a second call on the same table fails at the first
            /// column. The debugger attribute makes the debugger step over this body by default
            /// under Just My Code.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                // Each column is built with a null expression, so it stores values instead of
                // computing them. MappingType.Element makes DataSet XML output write the value as
                // a child element of the row, not as an attribute. The DataColumn goes into a
                // field and is then appended to Columns. Appends happen in the order written, so
                // this sequence of pairs fixes each column's ordinal and the column order seen by
                // index-based access.
                this.columnPROJ_UID = new global::System.Data.DataColumn("PROJ_UID", typeof(global::System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_UID);
                // TASK_UID joins PROJ_UID in the composite key defined after the last column. Both
                // are Guid columns, so their values read back as boxed Guid and must be unboxed
                // with a Guid cast.
                this.columnTASK_UID = new global::System.Data.DataColumn("TASK_UID", typeof(global::System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_UID);
                // TASK_PARENT_UID is a Guid outside the key and is made read-only further down. On
                // a row already in the table it cannot be reassigned through the row, so a parent
                // reference has to be set before the row is added.
                this.columnTASK_PARENT_UID = new global::System.Data.DataColumn("TASK_PARENT_UID", typeof(global::System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PARENT_UID);
                // TASK_NAME is a string column with no length limit that accepts DBNull, since
                // neither MaxLength nor AllowDBNull is changed for it. It is not in the read-only
                // block below, so it stays editable on rows already in the table.
                this.columnTASK_NAME = new global::System.Data.DataColumn("TASK_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_NAME);
                // TASK_ID is an int that is made read-only below, while TASK_UID, which the key
                // uses, stays writable. Assigning TASK_ID on a row already in the table throws
                // ReadOnlyException.
                this.columnTASK_ID = new global::System.Data.DataColumn("TASK_ID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ID);
                // The run of bool flags that starts here is split by the later block.
                // TASK_IS_MILESTONE, TASK_IS_MARKED and TASK_IS_EFFORT_DRIVEN stay writable.
                // TASK_IS_SUMMARY, TASK_IGNORES_RES_CAL and the flags from TASK_IS_CRITICAL
                // through TASK_IS_READONLY_SUBPROJ become read-only. These bool columns accept
                // DBNull, so an unset flag reads as DBNull rather than false, and casting it with
                // (bool) throws InvalidCastException.
                this.columnTASK_IS_MILESTONE = new global::System.Data.DataColumn("TASK_IS_MILESTONE", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_MILESTONE);
                this.columnTASK_IS_SUMMARY = new global::System.Data.DataColumn("TASK_IS_SUMMARY", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_SUMMARY);
                this.columnTASK_IS_MARKED = new global::System.Data.DataColumn("TASK_IS_MARKED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_MARKED);
                this.columnTASK_IGNORES_RES_CAL = new global::System.Data.DataColumn("TASK_IGNORES_RES_CAL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IGNORES_RES_CAL);
                this.columnTASK_IS_EFFORT_DRIVEN = new global::System.Data.DataColumn("TASK_IS_EFFORT_DRIVEN", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_EFFORT_DRIVEN);
                this.columnTASK_IS_CRITICAL = new global::System.Data.DataColumn("TASK_IS_CRITICAL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_CRITICAL);
                this.columnTASK_IS_EXTERNAL = new global::System.Data.DataColumn("TASK_IS_EXTERNAL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_EXTERNAL);
                this.columnTASK_IS_FROM_FINISH_SUBPROJ = new global::System.Data.DataColumn("TASK_IS_FROM_FINISH_SUBPROJ", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_FROM_FINISH_SUBPROJ);
                this.columnTASK_IS_OVERALLOCATED = new global::System.Data.DataColumn("TASK_IS_OVERALLOCATED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_OVERALLOCATED);
                this.columnTASK_IS_RECURRING = new global::System.Data.DataColumn("TASK_IS_RECURRING", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_RECURRING);
                this.columnTASK_IS_RECURRING_SUMMARY = new global::System.Data.DataColumn("TASK_IS_RECURRING_SUMMARY", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_RECURRING_SUMMARY);
                this.columnTASK_IS_SUBPROJ = new global::System.Data.DataColumn("TASK_IS_SUBPROJ", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_SUBPROJ);
                this.columnTASK_IS_READONLY_SUBPROJ = new global::System.Data.DataColumn("TASK_IS_READONLY_SUBPROJ", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_READONLY_SUBPROJ);
                // TASK_LOCKDOWN_BY_MANAGER is the only bool column given both a not-null rule and
                // a default value further down. It is left out of the read-only block, so it can
                // still be edited after the row is in the table.
                this.columnTASK_LOCKDOWN_BY_MANAGER = new global::System.Data.DataColumn("TASK_LOCKDOWN_BY_MANAGER", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LOCKDOWN_BY_MANAGER);
                // TASK_LEVELING_DELAY is an int and stays writable. Its neighbour
                // TASK_LEVELING_DELAY_FMT is a short and is made read-only, so on an added row the
                // delay can be changed but its format column cannot.
                this.columnTASK_LEVELING_DELAY = new global::System.Data.DataColumn("TASK_LEVELING_DELAY", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LEVELING_DELAY);
                // This is one of the Int16 columns, with TASK_CONSTRAINT_TYPE,
                // TASK_FIXED_COST_ACCRUAL and TB_DUR_FMT. Values come back boxed as short, so
                // reads need a short cast. For example, (short)row["TASK_LEVELING_DELAY_FMT"]
                // succeeds, while (int)row["TASK_LEVELING_DELAY_FMT"] throws InvalidCastException
                // because a boxed short cannot be unboxed as int.
                this.columnTASK_LEVELING_DELAY_FMT = new global::System.Data.DataColumn("TASK_LEVELING_DELAY_FMT", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LEVELING_DELAY_FMT);
                // TASK_LEVELING_CAN_SPLIT, TASK_LEVELING_ADJUSTS_ASSN and TASK_DUR_IS_EST after it
                // are not in the read-only block, so they stay editable on added rows.
                this.columnTASK_LEVELING_CAN_SPLIT = new global::System.Data.DataColumn("TASK_LEVELING_CAN_SPLIT", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LEVELING_CAN_SPLIT);
                this.columnTASK_LEVELING_ADJUSTS_ASSN = new global::System.Data.DataColumn("TASK_LEVELING_ADJUSTS_ASSN", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LEVELING_ADJUSTS_ASSN);
                this.columnTASK_DUR_IS_EST = new global::System.Data.DataColumn("TASK_DUR_IS_EST", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DUR_IS_EST);
                // TASK_DUR and TASK_DUR_FMT are both int and both stay writable. TB_DUR_FMT
                // further down is a short, so reading the two format columns needs different
                // casts: (int) here and (short) there.
                this.columnTASK_DUR = new global::System.Data.DataColumn("TASK_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DUR);
                this.columnTASK_DUR_FMT = new global::System.Data.DataColumn("TASK_DUR_FMT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DUR_FMT);
                // Within this group, TASK_DUR_VAR, TASK_EAC, TASK_VAC and TASK_ACT_DUR are made
                // read-only below, while TASK_REM_DUR stays writable. TASK_EAC and TASK_VAC are
                // double rather than int like their neighbours, so they hold fractional values and
                // need a double cast when read.
                this.columnTASK_DUR_VAR = new global::System.Data.DataColumn("TASK_DUR_VAR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DUR_VAR);
                this.columnTASK_EAC = new global::System.Data.DataColumn("TASK_EAC", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_EAC);
                this.columnTASK_VAC = new global::System.Data.DataColumn("TASK_VAC", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_VAC);
                this.columnTASK_ACT_DUR = new global::System.Data.DataColumn("TASK_ACT_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_DUR);
                this.columnTASK_REM_DUR = new global::System.Data.DataColumn("TASK_REM_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_DUR);
                // TASK_CONSTRAINT_TYPE and TASK_CONSTRAINT_DATE stay writable, as do
                // TASK_ACT_START and TASK_ACT_FINISH after them. These DateTime columns accept
                // DBNull, so an unset date reads as DBNull, not as DateTime.MinValue. Test with
                // IsNull before casting.
                this.columnTASK_CONSTRAINT_TYPE = new global::System.Data.DataColumn("TASK_CONSTRAINT_TYPE", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CONSTRAINT_TYPE);
                this.columnTASK_CONSTRAINT_DATE = new global::System.Data.DataColumn("TASK_CONSTRAINT_DATE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CONSTRAINT_DATE);
                this.columnTASK_ACT_START = new global::System.Data.DataColumn("TASK_ACT_START", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_START);
                this.columnTASK_ACT_FINISH = new global::System.Data.DataColumn("TASK_ACT_FINISH", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_FINISH);
                // TASK_PRIORITY stays writable. Of the two percent columns that follow,
                // TASK_PCT_COMP becomes read-only and TASK_PCT_WORK_COMP does not. No range
                // constraint is set on any of these ints, so the schema accepts values such as -5
                // or 250 unchanged.
                this.columnTASK_PRIORITY = new global::System.Data.DataColumn("TASK_PRIORITY", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PRIORITY);
                this.columnTASK_PCT_COMP = new global::System.Data.DataColumn("TASK_PCT_COMP", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PCT_COMP);
                this.columnTASK_PCT_WORK_COMP = new global::System.Data.DataColumn("TASK_PCT_WORK_COMP", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PCT_WORK_COMP);
                // TASK_TYPE, TASK_FIXED_COST_ACCRUAL and TASK_DEADLINE are not in the read-only
                // block. TASK_FIXED_COST_ACCRUAL is a short, while TASK_TYPE is an int.
                this.columnTASK_TYPE = new global::System.Data.DataColumn("TASK_TYPE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_TYPE);
                this.columnTASK_FIXED_COST_ACCRUAL = new global::System.Data.DataColumn("TASK_FIXED_COST_ACCRUAL", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FIXED_COST_ACCRUAL);
                this.columnTASK_DEADLINE = new global::System.Data.DataColumn("TASK_DEADLINE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_DEADLINE);
                // TASK_WORK, TASK_ACT_WORK and TASK_REM_WORK stay writable. TASK_OVT_WORK,
                // TASK_REG_WORK, TASK_ACT_OVT_WORK and TASK_REM_OVT_WORK become read-only. No
                // expression column or constraint links these figures, so the table stores
                // whatever values are written, even when they do not add up.
                this.columnTASK_WORK = new global::System.Data.DataColumn("TASK_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_WORK);
                this.columnTASK_OVT_WORK = new global::System.Data.DataColumn("TASK_OVT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OVT_WORK);
                this.columnTASK_REG_WORK = new global::System.Data.DataColumn("TASK_REG_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REG_WORK);
                this.columnTASK_ACT_WORK = new global::System.Data.DataColumn("TASK_ACT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_WORK);
                this.columnTASK_ACT_OVT_WORK = new global::System.Data.DataColumn("TASK_ACT_OVT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_OVT_WORK);
                this.columnTASK_REM_WORK = new global::System.Data.DataColumn("TASK_REM_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_WORK);
                this.columnTASK_REM_OVT_WORK = new global::System.Data.DataColumn("TASK_REM_OVT_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_OVT_WORK);
                // Among the cost columns, TASK_COST, TASK_FIXED_COST and TASK_ACT_COST stay
                // writable. TASK_OVT_COST, TASK_ACT_OVT_COST, TASK_REM_COST and TASK_REM_OVT_COST
                // become read-only. Note the asymmetry with work: TASK_REM_WORK is editable on an
                // added row, but TASK_REM_COST is not.
                this.columnTASK_COST = new global::System.Data.DataColumn("TASK_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_COST);
                this.columnTASK_OVT_COST = new global::System.Data.DataColumn("TASK_OVT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OVT_COST);
                this.columnTASK_FIXED_COST = new global::System.Data.DataColumn("TASK_FIXED_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FIXED_COST);
                this.columnTASK_ACT_COST = new global::System.Data.DataColumn("TASK_ACT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_COST);
                this.columnTASK_ACT_OVT_COST = new global::System.Data.DataColumn("TASK_ACT_OVT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACT_OVT_COST);
                this.columnTASK_REM_COST = new global::System.Data.DataColumn("TASK_REM_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_COST);
                this.columnTASK_REM_OVT_COST = new global::System.Data.DataColumn("TASK_REM_OVT_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_REM_OVT_COST);
                // TASK_PHY_PCT_COMP, TASK_EVMETHOD and TASK_OUTLINE_LEVEL stay writable.
                this.columnTASK_PHY_PCT_COMP = new global::System.Data.DataColumn("TASK_PHY_PCT_COMP", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PHY_PCT_COMP);
                this.columnTASK_EVMETHOD = new global::System.Data.DataColumn("TASK_EVMETHOD", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_EVMETHOD);
                // TASK_OUTLINE_LEVEL is a writable int, while TASK_OUTLINE_NUM on the next pair is
                // a read-only string. The schema does not derive either one from the other or from
                // TASK_PARENT_UID.
                this.columnTASK_OUTLINE_LEVEL = new global::System.Data.DataColumn("TASK_OUTLINE_LEVEL", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OUTLINE_LEVEL);
                this.columnTASK_OUTLINE_NUM = new global::System.Data.DataColumn("TASK_OUTLINE_NUM", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_OUTLINE_NUM);
                // TASK_CAL_UID is made read-only. This method defines no DataRelation or
                // foreign-key constraint, so this Guid, TASK_PARENT_UID and AddAfterTaskUID are
                // plain values that nothing checks against other rows or tables.
                this.columnTASK_CAL_UID = new global::System.Data.DataColumn("TASK_CAL_UID", typeof(global::System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CAL_UID);
                // Every column from here through TASK_LATE_FINISH is made read-only below. The
                // date columns are DateTime, while TASK_START_VAR and TASK_FINISH_VAR are int, so
                // a date and its variance are read with different casts.
                this.columnTASK_START_DATE = new global::System.Data.DataColumn("TASK_START_DATE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_START_DATE);
                this.columnTASK_START_VAR = new global::System.Data.DataColumn("TASK_START_VAR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_START_VAR);
                this.columnTASK_FINISH_DATE = new global::System.Data.DataColumn("TASK_FINISH_DATE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FINISH_DATE);
                this.columnTASK_FINISH_VAR = new global::System.Data.DataColumn("TASK_FINISH_VAR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FINISH_VAR);
                this.columnTASK_RESUME_DATE = new global::System.Data.DataColumn("TASK_RESUME_DATE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_RESUME_DATE);
                this.columnTASK_STOP_DATE = new global::System.Data.DataColumn("TASK_STOP_DATE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_STOP_DATE);
                this.columnTASK_PRELEVELED_START = new global::System.Data.DataColumn("TASK_PRELEVELED_START", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PRELEVELED_START);
                this.columnTASK_PRELEVELED_FINISH = new global::System.Data.DataColumn("TASK_PRELEVELED_FINISH", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_PRELEVELED_FINISH);
                this.columnTASK_EARLY_START = new global::System.Data.DataColumn("TASK_EARLY_START", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_EARLY_START);
                this.columnTASK_EARLY_FINISH = new global::System.Data.DataColumn("TASK_EARLY_FINISH", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_EARLY_FINISH);
                this.columnTASK_LATE_START = new global::System.Data.DataColumn("TASK_LATE_START", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LATE_START);
                this.columnTASK_LATE_FINISH = new global::System.Data.DataColumn("TASK_LATE_FINISH", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_LATE_FINISH);
                // The TB_ columns through TB_DUR_FMT are all made read-only. TB_COST and TB_WORK
                // are double, TB_DUR is int and TB_DUR_FMT is short, so each needs its own cast
                // when read.
                this.columnTB_START = new global::System.Data.DataColumn("TB_START", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_START);
                this.columnTB_FINISH = new global::System.Data.DataColumn("TB_FINISH", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_FINISH);
                this.columnTB_COST = new global::System.Data.DataColumn("TB_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_COST);
                this.columnTB_WORK = new global::System.Data.DataColumn("TB_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_WORK);
                this.columnTB_DUR = new global::System.Data.DataColumn("TB_DUR", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_DUR);
                this.columnTB_DUR_FMT = new global::System.Data.DataColumn("TB_DUR_FMT", typeof(short), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTB_DUR_FMT);
                // TASK_BCWS, TASK_BCWP, TASK_ACWP, the two slack ints and TASK_HAS_LINKED_FIELDS
                // are all made read-only below.
                this.columnTASK_BCWS = new global::System.Data.DataColumn("TASK_BCWS", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_BCWS);
                this.columnTASK_BCWP = new global::System.Data.DataColumn("TASK_BCWP", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_BCWP);
                this.columnTASK_ACWP = new global::System.Data.DataColumn("TASK_ACWP", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_ACWP);
                this.columnTASK_FREE_SLACK = new global::System.Data.DataColumn("TASK_FREE_SLACK", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FREE_SLACK);
                this.columnTASK_TOTAL_SLACK = new global::System.Data.DataColumn("TASK_TOTAL_SLACK", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_TOTAL_SLACK);
                this.columnTASK_HAS_LINKED_FIELDS = new global::System.Data.DataColumn("TASK_HAS_LINKED_FIELDS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_HAS_LINKED_FIELDS);
                // TASK_WBS is a string that stays writable, unlike TASK_OUTLINE_NUM.
                this.columnTASK_WBS = new global::System.Data.DataColumn("TASK_WBS", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_WBS);
                // AddPosition, AddAfterTaskUID and DurationType have mixed-case names and stay
                // writable. Name lookups in Columns ignore case as long as no two columns differ
                // only by case, so Columns["addposition"] also finds this column.
                this.columnAddPosition = new global::System.Data.DataColumn("AddPosition", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAddPosition);
                this.columnAddAfterTaskUID = new global::System.Data.DataColumn("AddAfterTaskUID", typeof(global::System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnAddAfterTaskUID);
                this.columnDurationType = new global::System.Data.DataColumn("DurationType", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnDurationType);
                // The four WOBJ_ count columns are ints and are all made read-only. They accept
                // DBNull, so an unset count reads as DBNull, not 0.
                this.columnWOBJ_DOC_REF_CNT = new global::System.Data.DataColumn("WOBJ_DOC_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_DOC_REF_CNT);
                this.columnWOBJ_ISSUE_REF_CNT = new global::System.Data.DataColumn("WOBJ_ISSUE_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_ISSUE_REF_CNT);
                this.columnWOBJ_RISK_REF_CNT = new global::System.Data.DataColumn("WOBJ_RISK_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_RISK_REF_CNT);
                this.columnWOBJ_OTHER_REF_CNT = new global::System.Data.DataColumn("WOBJ_OTHER_REF_CNT", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnWOBJ_OTHER_REF_CNT);
                // CREATED_DATE and MOD_DATE are made read-only. The schema sets no default for
                // them and does not update MOD_DATE when a row changes, so they hold only what was
                // given before the row was added.
                this.columnCREATED_DATE = new global::System.Data.DataColumn("CREATED_DATE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnCREATED_DATE);
                this.columnMOD_DATE = new global::System.Data.DataColumn("MOD_DATE", typeof(global::System.DateTime), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMOD_DATE);
                // PROJ_NAME, PROJ_TYPE and the three PROJ_OPT_CURRENCY_ columns repeat project
                // values on each task row and are all read-only. Each row stores its own copy, so
                // two rows with the same PROJ_UID may carry different PROJ_NAME values; nothing
                // here makes them agree.
                this.columnPROJ_NAME = new global::System.Data.DataColumn("PROJ_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_NAME);
                this.columnPROJ_TYPE = new global::System.Data.DataColumn("PROJ_TYPE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_TYPE);
                this.columnPROJ_OPT_CURRENCY_DIGITS = new global::System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_DIGITS);
                this.columnPROJ_OPT_CURRENCY_POSITION = new global::System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_POSITION);
                this.columnPROJ_OPT_CURRENCY_SYMBOL = new global::System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnPROJ_OPT_CURRENCY_SYMBOL);
                // Every column from TASK_EXT_PROJ_UID through TASK_WORK_VAR is made read-only
                // below. Only the rows' initial values can populate them.
                this.columnTASK_EXT_PROJ_UID = new global::System.Data.DataColumn("TASK_EXT_PROJ_UID", typeof(global::System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_EXT_PROJ_UID);
                this.columnTASK_BUDGET_COST = new global::System.Data.DataColumn("TASK_BUDGET_COST", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_BUDGET_COST);
                // TASK_IS_NULL is an ordinary bool column. Like the other bool flags, it can
                // itself hold DBNull.
                this.columnTASK_IS_NULL = new global::System.Data.DataColumn("TASK_IS_NULL", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_NULL);
                this.columnTASK_BUDGET_WORK = new global::System.Data.DataColumn("TASK_BUDGET_WORK", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_BUDGET_WORK);
                this.columnTASK_CONTACT = new global::System.Data.DataColumn("TASK_CONTACT", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CONTACT);
                this.columnTASK_COST_VAR = new global::System.Data.DataColumn("TASK_COST_VAR", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_COST_VAR);
                this.columnTASK_CPI = new global::System.Data.DataColumn("TASK_CPI", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CPI);
                this.columnTASK_CV = new global::System.Data.DataColumn("TASK_CV", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_CV);
                // TaskCVP and TaskSVP are int columns, while their neighbours TASK_CV, TASK_SV,
                // TASK_CPI and TASK_SPI are double, so each needs its matching cast.
                this.columnTaskCVP = new global::System.Data.DataColumn("TaskCVP", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTaskCVP);
                this.columnTASK_START_SLACK = new global::System.Data.DataColumn("TASK_START_SLACK", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_START_SLACK);
                this.columnTASK_FINISH_SLACK = new global::System.Data.DataColumn("TASK_FINISH_SLACK", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_FINISH_SLACK);
                // The three TASK_HYPERLINK_ string columns are read-only and have no length limit.
                this.columnTASK_HYPERLINK_FRIENDLY_NAME = new global::System.Data.DataColumn("TASK_HYPERLINK_FRIENDLY_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_HYPERLINK_FRIENDLY_NAME);
                this.columnTASK_HYPERLINK_ADDRESS = new global::System.Data.DataColumn("TASK_HYPERLINK_ADDRESS", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_HYPERLINK_ADDRESS);
                this.columnTASK_HYPERLINK_SUB_ADDRESS = new global::System.Data.DataColumn("TASK_HYPERLINK_SUB_ADDRESS", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_HYPERLINK_SUB_ADDRESS);
                this.columnTASK_IS_ROLLED_UP = new global::System.Data.DataColumn("TASK_IS_ROLLED_UP", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_IS_ROLLED_UP);
                // TASK_NOTES is a read-only string, unlike TASK_NAME, which stays editable.
                this.columnTASK_NOTES = new global::System.Data.DataColumn("TASK_NOTES", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_NOTES);
                this.columnTASK_SPI = new global::System.Data.DataColumn("TASK_SPI", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_SPI);
                this.columnTASK_SV = new global::System.Data.DataColumn("TASK_SV", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_SV);
                this.columnTaskSVP = new global::System.Data.DataColumn("TaskSVP", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTaskSVP);
                this.columnTASK_TCPI = new global::System.Data.DataColumn("TASK_TCPI", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_TCPI);
                this.columnTASK_WORK_VAR = new global::System.Data.DataColumn("TASK_WORK_VAR", typeof(double), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnTASK_WORK_VAR);
                // This runs only after all columns are added because a constraint must refer to
                // columns of this table. Passing true makes TASK_UID and PROJ_UID, in that order,
                // the table's primary key. The key is composite: (A, P1) and (A, P2) are both
                // accepted, but adding another (A, P1) throws ConstraintException. Rows.Find takes
                // key values in this order, e.g. Find(new object[] { A, P1 }).
                this.Constraints.Add(new global::System.Data.UniqueConstraint("TaskKey", new global::System.Data.DataColumn[] {
                                this.columnTASK_UID,
                                this.columnPROJ_UID}, true));
                // The two key columns reject DBNull. A row from NewRow holds DBNull in both until
                // the caller assigns them, so Rows.Add without setting TASK_UID throws
                // NoNullAllowedException.
                this.columnPROJ_UID.AllowDBNull = false;
                this.columnTASK_UID.AllowDBNull = false;
                // ReadOnly lets a column take a value while the row is new and detached. Once the
                // row is in the table, assigning through the row throws ReadOnlyException. For
                // example, NewRow, then setting TASK_PARENT_UID, then Rows.Add succeeds, but
                // setting TASK_PARENT_UID again afterwards fails.
                this.columnTASK_PARENT_UID.ReadOnly = true;
                this.columnTASK_ID.ReadOnly = true;
                this.columnTASK_IS_SUMMARY.ReadOnly = true;
                this.columnTASK_IGNORES_RES_CAL.ReadOnly = true;
                this.columnTASK_IS_CRITICAL.ReadOnly = true;
                this.columnTASK_IS_EXTERNAL.ReadOnly = true;
                this.columnTASK_IS_FROM_FINISH_SUBPROJ.ReadOnly = true;
                this.columnTASK_IS_OVERALLOCATED.ReadOnly = true;
                this.columnTASK_IS_RECURRING.ReadOnly = true;
                this.columnTASK_IS_RECURRING_SUMMARY.ReadOnly = true;
                this.columnTASK_IS_SUBPROJ.ReadOnly = true;
                this.columnTASK_IS_READONLY_SUBPROJ.ReadOnly = true;
                // Together with the default on the next line, this keeps TASK_LOCKDOWN_BY_MANAGER
                // from ever being DBNull. Assigning DBNull to it explicitly throws
                // NoNullAllowedException.
                this.columnTASK_LOCKDOWN_BY_MANAGER.AllowDBNull = false;
                // A row from NewRow starts with false here. A caller that sets only PROJ_UID and
                // TASK_UID can still add the row without breaking the not-null rule. The default
                // is a bool to match the column's type.
                this.columnTASK_LOCKDOWN_BY_MANAGER.DefaultValue = false;
                // The read-only block resumes with the leveling format column. Columns absent from
                // this block, such as TASK_DUR and TASK_DUR_FMT, stay writable.
                this.columnTASK_LEVELING_DELAY_FMT.ReadOnly = true;
                this.columnTASK_DUR_VAR.ReadOnly = true;
                this.columnTASK_EAC.ReadOnly = true;
                this.columnTASK_VAC.ReadOnly = true;
                this.columnTASK_ACT_DUR.ReadOnly = true;
                this.columnTASK_PCT_COMP.ReadOnly = true;
                this.columnTASK_OVT_WORK.ReadOnly = true;
                this.columnTASK_REG_WORK.ReadOnly = true;
                this.columnTASK_ACT_OVT_WORK.ReadOnly = true;
                this.columnTASK_REM_OVT_WORK.ReadOnly = true;
                this.columnTASK_OVT_COST.ReadOnly = true;
                this.columnTASK_ACT_OVT_COST.ReadOnly = true;
                this.columnTASK_REM_COST.ReadOnly = true;
                this.columnTASK_REM_OVT_COST.ReadOnly = true;
                // Only the outline number is locked; TASK_OUTLINE_LEVEL is not listed and stays
                // editable.
                this.columnTASK_OUTLINE_NUM.ReadOnly = true;
                this.columnTASK_CAL_UID.ReadOnly = true;
                this.columnTASK_START_DATE.ReadOnly = true;
                this.columnTASK_START_VAR.ReadOnly = true;
                this.columnTASK_FINISH_DATE.ReadOnly = true;
                this.columnTASK_FINISH_VAR.ReadOnly = true;
                this.columnTASK_RESUME_DATE.ReadOnly = true;
                this.columnTASK_STOP_DATE.ReadOnly = true;
                this.columnTASK_PRELEVELED_START.ReadOnly = true;
                this.columnTASK_PRELEVELED_FINISH.ReadOnly = true;
                this.columnTASK_EARLY_START.ReadOnly = true;
                this.columnTASK_EARLY_FINISH.ReadOnly = true;
                this.columnTASK_LATE_START.ReadOnly = true;
                this.columnTASK_LATE_FINISH.ReadOnly = true;
                // All six TB_ columns are locked here, in the same order they were created.
                this.columnTB_START.ReadOnly = true;
                this.columnTB_FINISH.ReadOnly = true;
                this.columnTB_COST.ReadOnly = true;
                this.columnTB_WORK.ReadOnly = true;
                this.columnTB_DUR.ReadOnly = true;
                this.columnTB_DUR_FMT.ReadOnly = true;
                this.columnTASK_BCWS.ReadOnly = true;
                this.columnTASK_BCWP.ReadOnly = true;
                this.columnTASK_ACWP.ReadOnly = true;
                this.columnTASK_FREE_SLACK.ReadOnly = true;
                this.columnTASK_TOTAL_SLACK.ReadOnly = true;
                this.columnTASK_HAS_LINKED_FIELDS.ReadOnly = true;
                // The WOBJ_ counts are locked; AddPosition, AddAfterTaskUID and DurationType,
                // created just before them, are not.
                this.columnWOBJ_DOC_REF_CNT.ReadOnly = true;
                this.columnWOBJ_ISSUE_REF_CNT.ReadOnly = true;
                this.columnWOBJ_RISK_REF_CNT.ReadOnly = true;
                this.columnWOBJ_OTHER_REF_CNT.ReadOnly = true;
                this.columnCREATED_DATE.ReadOnly = true;
                this.columnMOD_DATE.ReadOnly = true;
                // The project columns carried on each task row are locked as a group, from
                // PROJ_NAME through PROJ_OPT_CURRENCY_SYMBOL.
                this.columnPROJ_NAME.ReadOnly = true;
                this.columnPROJ_TYPE.ReadOnly = true;
                this.columnPROJ_OPT_CURRENCY_DIGITS.ReadOnly = true;
                this.columnPROJ_OPT_CURRENCY_POSITION.ReadOnly = true;
                this.columnPROJ_OPT_CURRENCY_SYMBOL.ReadOnly = true;
                this.columnTASK_EXT_PROJ_UID.ReadOnly = true;
                this.columnTASK_BUDGET_COST.ReadOnly = true;
                this.columnTASK_IS_NULL.ReadOnly = true;
                this.columnTASK_BUDGET_WORK.ReadOnly = true;
                // TASK_CONTACT and the columns after it are locked here, along with TASK_NOTES and
                // the hyperlink strings further on.
                this.columnTASK_CONTACT.ReadOnly = true;
                this.columnTASK_COST_VAR.ReadOnly = true;
                this.columnTASK_CPI.ReadOnly = true;
                this.columnTASK_CV.ReadOnly = true;
                this.columnTaskCVP.ReadOnly = true;
                this.columnTASK_START_SLACK.ReadOnly = true;
                this.columnTASK_FINISH_SLACK.ReadOnly = true;
                this.columnTASK_HYPERLINK_FRIENDLY_NAME.ReadOnly = true;
                this.columnTASK_HYPERLINK_ADDRESS.ReadOnly = true;
                this.columnTASK_HYPERLINK_SUB_ADDRESS.ReadOnly = true;
                this.columnTASK_IS_ROLLED_UP.ReadOnly = true;
                this.columnTASK_NOTES.ReadOnly = true;
                this.columnTASK_SPI.ReadOnly = true;
                this.columnTASK_SV.ReadOnly = true;
                this.columnTaskSVP.ReadOnly = true;
                this.columnTASK_TCPI.ReadOnly = true;
                // TASK_WORK_VAR is the last column locked. Columns never named in this block, such
                // as TASK_NAME, TASK_WBS, TASK_WORK and the three mixed-case columns, stay
                // writable and accept DBNull.
                this.columnTASK_WORK_VAR.ReadOnly = true;
            }
        }
    }
}
#pragma warning restore 1591
