#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class TaskRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Returns true only when the column's current value in this row is DBNull; a stored
            /// zero, false or empty string all give false. DataRow.IsNull reads the row's default
            /// version, so during an open edit it sees the proposed value, and on a deleted row it
            /// throws instead of answering. Testing here before casting the raw value avoids the
            /// InvalidCastException that unboxing DBNull.Value would raise.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LATE_FINISHNull() {
                // The DataColumn object is passed instead of the column name, so no lookup by
                // string happens on each call.
                return this.IsNull(this.tableTask.TASK_LATE_FINISHColumn);
            }
            
            /// <summary>
            /// Stores DBNull in TASK_LATE_FINISH through the row indexer. If the row is inside
            /// BeginEdit, the DBNull lands in the proposed version until EndEdit. Otherwise it is
            /// written at once, and an Unchanged row becomes Modified. If the column does not allow
            /// DBNull, the assignment throws NoNullAllowedException and the value stays as it was.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LATE_FINISHNull() {
                // Convert.DBNull is the same singleton as DBNull.Value; the assignment raises the
                // table's ColumnChanging and ColumnChanged events like any other write.
                this[this.tableTask.TASK_LATE_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// TB_START and TB_FINISH are separate columns, each with its own test, so one may hold
            /// DBNull while the other holds a value; check each one that will be read.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTB_STARTNull() {
                return this.IsNull(this.tableTask.TB_STARTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTB_STARTNull() {
                // Clears only TB_START. To empty both TB_START and TB_FINISH, both setters must be
                // called. If the row is in an edit, the two changes are committed together by
                // EndEdit or dropped together by CancelEdit.
                this[this.tableTask.TB_STARTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTB_FINISHNull() {
                return this.IsNull(this.tableTask.TB_FINISHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTB_FINISHNull() {
                this[this.tableTask.TB_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// TB_COST, TB_WORK and TB_DUR follow the same pair pattern; a false result here means
            /// TB_COST holds a value and can be cast to the column's type.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTB_COSTNull() {
                return this.IsNull(this.tableTask.TB_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTB_COSTNull() {
                this[this.tableTask.TB_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTB_WORKNull() {
                return this.IsNull(this.tableTask.TB_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTB_WORKNull() {
                this[this.tableTask.TB_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTB_DURNull() {
                return this.IsNull(this.tableTask.TB_DURColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTB_DURNull() {
                this[this.tableTask.TB_DURColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// TB_DUR_FMT is tested apart from TB_DUR, so a row can carry a TB_DUR value with a
            /// DBNull TB_DUR_FMT, or the reverse; code that reads both needs both checks.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTB_DUR_FMTNull() {
                return this.IsNull(this.tableTask.TB_DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTB_DUR_FMTNull() {
                this[this.tableTask.TB_DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Before doing arithmetic with TASK_BCWS, check it here: the raw value of a DBNull
            /// column is DBNull.Value, which cannot be unboxed to a number.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_BCWSNull() {
                return this.IsNull(this.tableTask.TASK_BCWSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_BCWSNull() {
                this[this.tableTask.TASK_BCWSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_BCWPNull() {
                return this.IsNull(this.tableTask.TASK_BCWPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_BCWPNull() {
                // Clearing TASK_BCWP writes only that column; TASK_BCWS and TASK_ACWP keep
                // whatever values they held.
                this[this.tableTask.TASK_BCWPColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACWPNull() {
                return this.IsNull(this.tableTask.TASK_ACWPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACWPNull() {
                this[this.tableTask.TASK_ACWPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// TASK_FREE_SLACK and TASK_TOTAL_SLACK are checked by separate methods, and a DBNull
            /// in one says nothing about the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FREE_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_FREE_SLACKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FREE_SLACKNull() {
                this[this.tableTask.TASK_FREE_SLACKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_TOTAL_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_TOTAL_SLACKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_TOTAL_SLACKNull() {
                this[this.tableTask.TASK_TOTAL_SLACKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Answers whether TASK_HAS_LINKED_FIELDS is DBNull, not what it holds: a stored false
            /// returns false here, just like a stored true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_HAS_LINKED_FIELDSNull() {
                return this.IsNull(this.tableTask.TASK_HAS_LINKED_FIELDSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_HAS_LINKED_FIELDSNull() {
                this[this.tableTask.TASK_HAS_LINKED_FIELDSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// An empty string stored in TASK_WBS is a value, not DBNull, so this returns false for
            /// it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_WBSNull() {
                return this.IsNull(this.tableTask.TASK_WBSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_WBSNull() {
                this[this.tableTask.TASK_WBSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// AddPosition and AddAfterTaskUID each have their own pair, so setting one to DBNull
            /// has no effect on the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAddPositionNull() {
                return this.IsNull(this.tableTask.AddPositionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAddPositionNull() {
                this[this.tableTask.AddPositionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAddAfterTaskUIDNull() {
                return this.IsNull(this.tableTask.AddAfterTaskUIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAddAfterTaskUIDNull() {
                this[this.tableTask.AddAfterTaskUIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDurationTypeNull() {
                return this.IsNull(this.tableTask.DurationTypeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDurationTypeNull() {
                this[this.tableTask.DurationTypeColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A DBNull in WOBJ_DOC_REF_CNT differs from a stored zero: only DBNull makes this
            /// return true, so code that treats a missing count as zero must map it itself.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWOBJ_DOC_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_DOC_REF_CNTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWOBJ_DOC_REF_CNTNull() {
                // After this call IsWOBJ_DOC_REF_CNTNull returns true, unless the write happened
                // inside an edit that is later cancelled, which restores the earlier value.
                this[this.tableTask.WOBJ_DOC_REF_CNTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWOBJ_ISSUE_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_ISSUE_REF_CNTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWOBJ_ISSUE_REF_CNTNull() {
                this[this.tableTask.WOBJ_ISSUE_REF_CNTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWOBJ_RISK_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_RISK_REF_CNTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWOBJ_RISK_REF_CNTNull() {
                this[this.tableTask.WOBJ_RISK_REF_CNTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The four WOBJ_*_REF_CNT columns are independent; each is tested and cleared on its
            /// own, and clearing all of them takes four calls.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWOBJ_OTHER_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_OTHER_REF_CNTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWOBJ_OTHER_REF_CNTNull() {
                this[this.tableTask.WOBJ_OTHER_REF_CNTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// CREATED_DATE and MOD_DATE are tested separately, so a row may carry one date and not
            /// the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCREATED_DATENull() {
                return this.IsNull(this.tableTask.CREATED_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCREATED_DATENull() {
                this[this.tableTask.CREATED_DATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMOD_DATENull() {
                return this.IsNull(this.tableTask.MOD_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMOD_DATENull() {
                this[this.tableTask.MOD_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// PROJ_NAME, PROJ_TYPE and the PROJ_OPT_CURRENCY columns are read from the Task table
            /// through tableTask, so these tests look at this task row's own copy of the value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_NAMENull() {
                return this.IsNull(this.tableTask.PROJ_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_NAMENull() {
                this[this.tableTask.PROJ_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_TYPENull() {
                return this.IsNull(this.tableTask.PROJ_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_TYPENull() {
                this[this.tableTask.PROJ_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_DIGITSNull() {
                return this.IsNull(this.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_DIGITSNull() {
                this[this.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_POSITIONNull() {
                return this.IsNull(this.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_POSITIONNull() {
                this[this.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_SYMBOLNull() {
                return this.IsNull(this.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_SYMBOLNull() {
                this[this.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// DBNull is the only value for which this returns true; a stored Guid of any value
            /// counts as present.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EXT_PROJ_UIDNull() {
                return this.IsNull(this.tableTask.TASK_EXT_PROJ_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EXT_PROJ_UIDNull() {
                this[this.tableTask.TASK_EXT_PROJ_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_BUDGET_COSTNull() {
                return this.IsNull(this.tableTask.TASK_BUDGET_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_BUDGET_COSTNull() {
                this[this.tableTask.TASK_BUDGET_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests whether the TASK_IS_NULL column itself holds DBNull. It does not read or
            /// interpret the column's stored value, so a row whose TASK_IS_NULL holds any value
            /// gives false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_NULLNull() {
                return this.IsNull(this.tableTask.TASK_IS_NULLColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_NULLNull() {
                // Stores DBNull in TASK_IS_NULL, after which IsTASK_IS_NULLNull returns true; this
                // is not the same as giving the column a stored value.
                this[this.tableTask.TASK_IS_NULLColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_BUDGET_WORKNull() {
                return this.IsNull(this.tableTask.TASK_BUDGET_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_BUDGET_WORKNull() {
                this[this.tableTask.TASK_BUDGET_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CONTACTNull() {
                return this.IsNull(this.tableTask.TASK_CONTACTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CONTACTNull() {
                this[this.tableTask.TASK_CONTACTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_COST_VARNull() {
                return this.IsNull(this.tableTask.TASK_COST_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_COST_VARNull() {
                this[this.tableTask.TASK_COST_VARColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CPINull() {
                return this.IsNull(this.tableTask.TASK_CPIColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CPINull() {
                this[this.tableTask.TASK_CPIColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CVNull() {
                return this.IsNull(this.tableTask.TASK_CVColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CVNull() {
                this[this.tableTask.TASK_CVColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// TaskCVP departs from the upper-case naming of its neighbours but works the same way,
            /// through tableTask.TaskCVPColumn.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTaskCVPNull() {
                return this.IsNull(this.tableTask.TaskCVPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTaskCVPNull() {
                this[this.tableTask.TaskCVPColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_START_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_START_SLACKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_START_SLACKNull() {
                this[this.tableTask.TASK_START_SLACKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FINISH_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_FINISH_SLACKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FINISH_SLACKNull() {
                this[this.tableTask.TASK_FINISH_SLACKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// TASK_HYPERLINK_FRIENDLY_NAME, TASK_HYPERLINK_ADDRESS and TASK_HYPERLINK_SUB_ADDRESS
            /// are three columns with three tests; any of them may be DBNull while the others hold
            /// text.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_HYPERLINK_FRIENDLY_NAMENull() {
                return this.IsNull(this.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_HYPERLINK_FRIENDLY_NAMENull() {
                this[this.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_HYPERLINK_ADDRESSNull() {
                return this.IsNull(this.tableTask.TASK_HYPERLINK_ADDRESSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_HYPERLINK_ADDRESSNull() {
                this[this.tableTask.TASK_HYPERLINK_ADDRESSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_HYPERLINK_SUB_ADDRESSNull() {
                return this.IsNull(this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_HYPERLINK_SUB_ADDRESSNull() {
                this[this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_ROLLED_UPNull() {
                return this.IsNull(this.tableTask.TASK_IS_ROLLED_UPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_ROLLED_UPNull() {
                this[this.tableTask.TASK_IS_ROLLED_UPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// An empty TASK_NOTES string is not DBNull, so this returns false for it; only a
            /// cleared column, or one left at a DBNull default, returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_NOTESNull() {
                return this.IsNull(this.tableTask.TASK_NOTESColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_NOTESNull() {
                this[this.tableTask.TASK_NOTESColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_SPINull() {
                return this.IsNull(this.tableTask.TASK_SPIColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_SPINull() {
                this[this.tableTask.TASK_SPIColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_SVNull() {
                return this.IsNull(this.tableTask.TASK_SVColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_SVNull() {
                this[this.tableTask.TASK_SVColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTaskSVPNull() {
                return this.IsNull(this.tableTask.TaskSVPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTaskSVPNull() {
                this[this.tableTask.TaskSVPColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_TCPINull() {
                return this.IsNull(this.tableTask.TASK_TCPIColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_TCPINull() {
                this[this.tableTask.TASK_TCPIColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_WORK_VARNull() {
                return this.IsNull(this.tableTask.TASK_WORK_VARColumn);
            }
            
            /// <summary>
            /// Like every setter in this class, clearing TASK_WORK_VAR changes just one column, and
            /// the table's change events fire for that column alone.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_WORK_VARNull() {
                this[this.tableTask.TASK_WORK_VARColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class ProjectResourceRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Holds the row's table already cast to ProjectResourceDataTable, so every property
            /// below reaches its DataColumn objects directly instead of casting this.Table on each
            /// access.
            /// </summary>
            private ProjectResourceDataTable tableProjectResource;
            
            /// <summary>
            /// Internal, so rows come from the DataTable's row-building path, which supplies the
            /// DataRowBuilder, rather than from callers outside the assembly.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectResourceRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // The cast runs once per row; if the row belonged to a table of another type, it
                // would throw InvalidCastException here, before any property is used.
                this.tableProjectResource = ((ProjectResourceDataTable)(this.Table));
            }
            
            /// <summary>
            /// PROJ_UID and RES_UID read without the try/catch used by the later properties. A
            /// DBNull value here therefore surfaces as a plain InvalidCastException from the
            /// unboxing rather than a StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    // Unboxing to Guid succeeds only when the stored object is a boxed Guid; any
                    // other object, DBNull included, throws.
                    return ((global::System.Guid)(this[this.tableProjectResource.PROJ_UIDColumn]));
                }
                set {
                    // The Guid is boxed and written through the indexer; since Guid is a value
                    // type, this setter cannot store DBNull.
                    this[this.tableProjectResource.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Same pattern as PROJ_UID: a cast failure is not wrapped.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_UID {
                get {
                    return ((global::System.Guid)(this[this.tableProjectResource.RES_UIDColumn]));
                }
                set {
                    this[this.tableProjectResource.RES_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// From RES_AD_GUID on, each getter wraps its cast, so a failed read is reported as
            /// StrongTypingException naming the column and the ProjectResource table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_AD_GUID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProjectResource.RES_AD_GUIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The InvalidCastException is kept as the inner exception, so the original
                        // cast failure stays visible to callers that inspect it.
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_AD_GUID\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    // As a non-nullable Guid, this setter only stores real values; putting DBNull
                    // into RES_AD_GUID means assigning through the DataRow indexer directly.
                    this[this.tableProjectResource.RES_AD_GUIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Strings are reference types, yet a DBNull column still fails here: DBNull.Value is
            /// not a string, so the cast throws and the catch turns that into
            /// StrongTypingException. An empty string stored in RES_NAME reads back normally.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_NAME {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_NAME\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_ID unboxes to int exactly; the getter does not convert from other numeric types,
            /// so the stored object must be a boxed int.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_ID {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_IDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_ID\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_INITIALS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_INITIALSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_INITIALS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_INITIALSColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_PHONETICS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_PHONETICSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_PHONETICS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_PHONETICSColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_CODE, RES_GROUP and the other string properties behave like RES_NAME: text reads
            /// back as stored, and DBNull throws StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_CODE {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_CODEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_CODE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_CODEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_GROUP {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_GROUPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_GROUP\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_GROUPColumn] = value;
                }
            }
            
            /// <summary>
            /// The three RES_HYPERLINK_* properties are read and written independently, and each
            /// throws on its own DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_HYPERLINK_ADDRESS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message is two string literals joined at compile time, so it reads
                        // as one sentence in the same form as the shorter messages above.
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_HYPERLINK_ADDRESS\' in table \'ProjectResource\' is " +
                                "DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_HYPERLINK_FRIENDLY_NAME {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_HYPERLINK_FRIENDLY_NAME\' in table \'ProjectResource" +
                                "\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_HYPERLINK_SUB_ADDRESS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_HYPERLINK_SUB_ADDRESS\' in table \'ProjectResource\'" +
                                " is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_TYPE and RES_BOOKING_TYPE are plain ints; the getter returns the stored number
            /// as is and gives it no meaning.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_TYPE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_TYPEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_BOOKING_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_BOOKING_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_BOOKING_TYPE\' in table \'ProjectResource\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_BOOKING_TYPEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string RES_MATERIAL_LABEL {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_MATERIAL_LABELColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_MATERIAL_LABEL\' in table \'ProjectResource\' is DBN" +
                                "ull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_MATERIAL_LABELColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_STD_RATE is a double; a caller may assign an int because C# widens it to double
            /// before boxing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_STD_RATE {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_STD_RATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_STD_RATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_STD_RATEColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_STD_RATE_FMT is a separate int column beside RES_STD_RATE; reading one does not
            /// require the other to be set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_STD_RATE_FMT {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_STD_RATE_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_STD_RATE_FMT\' in table \'ProjectResource\' is DBNu" +
                                "ll.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_STD_RATE_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// Like the other double properties, RES_PEAK throws StrongTypingException when the
            /// column holds DBNull rather than returning zero or NaN.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_PEAK {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_PEAKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_PEAK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_PEAKColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_COST {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_COSTColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_COST and RES_OVT_COST are separate columns; each getter checks only its own
            /// value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_OVT_COSTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_OVT_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_OVT_COSTColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_OVT_RATE mirrors RES_STD_RATE and RES_OVT_RATE_FMT mirrors RES_STD_RATE_FMT;
            /// each is read and written independently.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_OVT_RATE {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_OVT_RATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_OVT_RATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_OVT_RATEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int RES_OVT_RATE_FMT {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_OVT_RATE_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_OVT_RATE_FMT\' in table \'ProjectResource\' is DBNu" +
                                "ll.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_OVT_RATE_FMTColumn] = value;
                }
            }
            
            /// <summary>
            /// RES_COST_PER_USE is the last double column here and follows the same rule: cast on
            /// read, StrongTypingException on DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double RES_COST_PER_USE {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_COST_PER_USEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'RES_COST_PER_USE\' in table \'ProjectResource\' is DBNu" +
                                "ll.", e);
                    }
                }
                // Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                // events, and any exception the table raises while checking the value comes out of
                // this setter.
                set {
                    this[this.tableProjectResource.RES_COST_PER_USEColumn] = value;
                }
            }
        }
    }
}
#pragma warning restore 1591
