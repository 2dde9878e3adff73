#pragma warning disable 1591

namespace ProjectServerTests.projectWS {
    using System;
    using System.Web.Services;
    
    public partial class ProjectDataSet : System.Data.DataSet {
        
        public partial class ProjectResourceRow : global::System.Data.DataRow {
        
            /// <summary>
            /// Returns true when the RES_PEAK cell of this row holds DBNull. DataRow.IsNull reads
            /// the row's default version, so inside BeginEdit it sees the proposed value rather
            /// than the committed one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_PEAKNull() {
                return this.IsNull(this.tableProjectResource.RES_PEAKColumn);
            }
        
            /// <summary>
            /// Clears RES_PEAK by storing Convert.DBNull, which is the DBNull.Value singleton.
            /// Right after this call, IsRES_PEAKNull returns true for the same row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_PEAKNull() {
                this[this.tableProjectResource.RES_PEAKColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Like the other checks here, this passes the DataColumn object taken from
            /// tableProjectResource rather than a column name, so no lookup by name happens on each
            /// call.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_COSTColumn);
            }
        
            /// <summary>
            /// Storing DBNull raises NoNullAllowedException when the RES_COST column's AllowDBNull
            /// is false. The error comes at once, or at EndEdit if the row is inside BeginEdit.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COSTNull() {
                this[this.tableProjectResource.RES_COSTColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// A freshly created row reports true here until RES_OVT_COST is assigned, because a
            /// DataColumn's DefaultValue is DBNull unless it has been changed.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_COSTColumn);
            }
        
            /// <summary>
            /// On a row whose RowState is Unchanged, this assignment moves it to Modified, so
            /// GetChanges and an adapter update pick the row up. A Detached row stays Detached.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_COSTNull() {
                this[this.tableProjectResource.RES_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Check this before casting the RES_OVT_RATE cell to a value type, because unboxing
            /// DBNull.Value throws InvalidCastException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_RATENull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_RATEColumn);
            }
        
            /// <summary>
            /// The assignment goes through the DataRow indexer, so the table's ColumnChanging and
            /// ColumnChanged events fire for RES_OVT_RATE just as they do for any other value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_RATENull() {
                this[this.tableProjectResource.RES_OVT_RATEColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Only DBNull counts as null. A zero or any other value stored in RES_OVT_RATE_FMT
            /// makes this return false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_RATE_FMTNull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_RATE_FMTColumn);
            }
        
            /// <summary>
            /// RejectChanges undoes this, restoring RES_OVT_RATE_FMT to the value it held at the
            /// last AcceptChanges.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_RATE_FMTNull() {
                this[this.tableProjectResource.RES_OVT_RATE_FMTColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Reads the default version only. To ask whether RES_COST_PER_USE was null before the
            /// current changes, call the base IsNull overload with DataRowVersion.Original.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COST_PER_USENull() {
                return this.IsNull(this.tableProjectResource.RES_COST_PER_USEColumn);
            }
        
            /// <summary>
            /// If RES_COST_PER_USE is marked ReadOnly or carries an Expression, this assignment
            /// throws ReadOnlyException instead of clearing the cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COST_PER_USENull() {
                this[this.tableProjectResource.RES_COST_PER_USEColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// On a deleted row this throws DeletedRowInaccessibleException, because a deleted row
            /// has no default version to test.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_COSTColumn);
            }
        
            /// <summary>
            /// A second call leaves the cell as the first one did, holding DBNull.Value, though the
            /// column events fire again.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_COSTNull() {
                this[this.tableProjectResource.RES_ACT_COSTColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Example: after row.SetRES_ACT_OVT_COSTNull(), IsRES_ACT_OVT_COSTNull() returns true.
            /// Once a number such as 0 is assigned to the column, it returns false again.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_OVT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_OVT_COSTColumn);
            }
        
            /// <summary>
            /// Convert.DBNull is the same object as DBNull.Value, so comparisons against
            /// DBNull.Value elsewhere treat this cell as null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_OVT_COSTNull() {
                this[this.tableProjectResource.RES_ACT_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// A RES_REM_COST of 0 returns false while a DBNull cell returns true, so this method
            /// tells a zero apart from an absent value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_COSTColumn);
            }
        
            /// <summary>
            /// Clearing RES_REM_COST touches no other column. Related cost columns keep their
            /// values unless they are cleared by their own Set methods.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_COSTNull() {
                this[this.tableProjectResource.RES_REM_COSTColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_OVT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_OVT_COSTColumn);
            }
        
            /// <summary>
            /// Inside BeginEdit the DBNull is held only as the proposed value. CancelEdit drops it
            /// and leaves RES_REM_OVT_COST as it was.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_OVT_COSTNull() {
                this[this.tableProjectResource.RES_REM_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Guard numeric reads of RES_WORK with this check, since DBNull cannot be unboxed to a
            /// number.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_WORKColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_WORKNull() {
                this[this.tableProjectResource.RES_WORKColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Reading this flag does not change RowState or fire column events, unlike the
            /// matching Set method.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_WORKColumn);
            }
        
            /// <summary>
            /// A row that was added and not yet accepted stays in the Added state after this call.
            /// Only Unchanged rows move to Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_WORKNull() {
                this[this.tableProjectResource.RES_ACT_WORKColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_OVT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_OVT_WORKColumn);
            }
        
            /// <summary>
            /// Storing DBNull into RES_ACT_OVT_WORK fires ColumnChanging before the cell changes,
            /// so a handler there still reads the old value through the row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_OVT_WORKNull() {
                this[this.tableProjectResource.RES_ACT_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// RES_OVT_WORK is tested independently of RES_ACT_OVT_WORK and RES_REM_OVT_WORK, and
            /// each can be null while the others hold values.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_WORKColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_WORKNull() {
                this[this.tableProjectResource.RES_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Returns the null state of RES_REM_WORK in the default version: the proposed value
            /// during an edit, otherwise the current one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_WORKColumn);
            }
        
            /// <summary>
            /// After AcceptChanges, the cleared RES_REM_WORK becomes both the current and the
            /// original value, and RejectChanges can no longer bring back the earlier number.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_WORKNull() {
                this[this.tableProjectResource.RES_REM_WORKColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_OVT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_OVT_WORKColumn);
            }
        
            /// <summary>
            /// Needs a live row: on a deleted row the indexer cannot write and throws
            /// DeletedRowInaccessibleException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_OVT_WORKNull() {
                this[this.tableProjectResource.RES_REM_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// After AcceptChanges, the current and original versions agree, so this check and an
            /// Original-version check give the same answer.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REG_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_REG_WORKColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REG_WORKNull() {
                this[this.tableProjectResource.RES_REG_WORKColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Only DBNull counts here. Any stored value in RES_ACCRUE_AT, zero included, makes
            /// this return false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACCRUE_ATNull() {
                return this.IsNull(this.tableProjectResource.RES_ACCRUE_ATColumn);
            }
        
            /// <summary>
            /// The cell holds DBNull until a new value is assigned or the change is rejected.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACCRUE_ATNull() {
                this[this.tableProjectResource.RES_ACCRUE_ATColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Check this before reading RES_AVAIL_FROM as a date, since DBNull cannot be unboxed
            /// to DateTime.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_AVAIL_FROMNull() {
                return this.IsNull(this.tableProjectResource.RES_AVAIL_FROMColumn);
            }
        
            /// <summary>
            /// Clearing stores DBNull rather than DateTime.MinValue, so a cleared cell and a
            /// minimum date stay distinct.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_AVAIL_FROMNull() {
                this[this.tableProjectResource.RES_AVAIL_FROMColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// RES_AVAIL_TO is tested independently of RES_AVAIL_FROM. Either one may be DBNull
            /// while the other holds a value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_AVAIL_TONull() {
                return this.IsNull(this.tableProjectResource.RES_AVAIL_TOColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_AVAIL_TONull() {
                this[this.tableProjectResource.RES_AVAIL_TOColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Example: a row whose RES_MAX_UNITS holds a number returns false. After
            /// SetRES_MAX_UNITSNull the same row returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_MAX_UNITSNull() {
                return this.IsNull(this.tableProjectResource.RES_MAX_UNITSColumn);
            }
        
            /// <summary>
            /// The DBNull written here changes the current version only. The original version keeps
            /// the earlier value until AcceptChanges.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_MAX_UNITSNull() {
                this[this.tableProjectResource.RES_MAX_UNITSColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Like the other checks, this neither raises column events nor changes RowState.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HAS_NOTESNull() {
                return this.IsNull(this.tableProjectResource.RES_HAS_NOTESColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HAS_NOTESNull() {
                this[this.tableProjectResource.RES_HAS_NOTESColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Test this before reading WRES_ACCOUNT as a typed value, because casting DBNull.Value
            /// to that type fails.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWRES_ACCOUNTNull() {
                return this.IsNull(this.tableProjectResource.WRES_ACCOUNTColumn);
            }
        
            /// <summary>
            /// Assigning DBNull fires ColumnChanging first, where a handler can still read the old
            /// WRES_ACCOUNT value, and then ColumnChanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWRES_ACCOUNTNull() {
                this[this.tableProjectResource.WRES_ACCOUNTColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWRES_EMAILNull() {
                return this.IsNull(this.tableProjectResource.WRES_EMAILColumn);
            }
        
            /// <summary>
            /// Inside BeginEdit the DBNull is only proposed. EndEdit commits it, and CancelEdit
            /// restores the earlier WRES_EMAIL value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWRES_EMAILNull() {
                this[this.tableProjectResource.WRES_EMAILColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// RES_ASSN_START and RES_ASSN_FINISH have separate checks, and this one looks only at
            /// RES_ASSN_START.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ASSN_STARTNull() {
                return this.IsNull(this.tableProjectResource.RES_ASSN_STARTColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ASSN_STARTNull() {
                this[this.tableProjectResource.RES_ASSN_STARTColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ASSN_FINISHNull() {
                return this.IsNull(this.tableProjectResource.RES_ASSN_FINISHColumn);
            }
        
            /// <summary>
            /// RejectChanges undoes this until AcceptChanges has run on the row, its table or the
            /// DataSet.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ASSN_FINISHNull() {
                this[this.tableProjectResource.RES_ASSN_FINISHColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Uses the DataColumn overload of IsNull, which skips the name lookup that a
            /// string-based call would make.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACWPNull() {
                return this.IsNull(this.tableProjectResource.RES_ACWPColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACWPNull() {
                this[this.tableProjectResource.RES_ACWPColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// A row in the Added state has no original version, so the default version read here
            /// is its only version.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BCWPNull() {
                return this.IsNull(this.tableProjectResource.RES_BCWPColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BCWPNull() {
                this[this.tableProjectResource.RES_BCWPColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Like any read of the default version, this throws DeletedRowInaccessibleException on
            /// a deleted row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BCWSNull() {
                return this.IsNull(this.tableProjectResource.RES_BCWSColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BCWSNull() {
                this[this.tableProjectResource.RES_BCWSColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// A stored 0 is a value and returns false. Only DBNull in RES_PCT_WORK_COMPLETE gives
            /// true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_PCT_WORK_COMPLETENull() {
                return this.IsNull(this.tableProjectResource.RES_PCT_WORK_COMPLETEColumn);
            }
        
            /// <summary>
            /// Clearing the column on an Added row keeps its RowState as Added. On an Unchanged row
            /// it becomes Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_PCT_WORK_COMPLETENull() {
                this[this.tableProjectResource.RES_PCT_WORK_COMPLETEColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Reading this flag does not alter the row, so it can be tested any number of times
            /// between edits.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_CAN_LEVELNull() {
                return this.IsNull(this.tableProjectResource.RES_CAN_LEVELColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_CAN_LEVELNull() {
                this[this.tableProjectResource.RES_CAN_LEVELColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HAS_LINKED_FIELDSNull() {
                return this.IsNull(this.tableProjectResource.RES_HAS_LINKED_FIELDSColumn);
            }
        
            /// <summary>
            /// Fails with NoNullAllowedException if RES_HAS_LINKED_FIELDS disallows DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HAS_LINKED_FIELDSNull() {
                this[this.tableProjectResource.RES_HAS_LINKED_FIELDSColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Reports only what is stored in the row. Nothing is computed here from the work or
            /// unit columns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_IS_OVERALLOCATEDNull() {
                return this.IsNull(this.tableProjectResource.RES_IS_OVERALLOCATEDColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_IS_OVERALLOCATEDNull() {
                this[this.tableProjectResource.RES_IS_OVERALLOCATEDColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Check this before reading RES_IS_ENTERPRISE_RESOURCE through a cast, since DBNull
            /// cannot be converted to the column's value type.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_IS_ENTERPRISE_RESOURCENull() {
                return this.IsNull(this.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_IS_ENTERPRISE_RESOURCENull() {
                this[this.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// The answer comes from this row alone. Other rows of the table may hold values or
            /// DBNull in RES_DEF_ASSN_OWNER independently.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_DEF_ASSN_OWNERNull() {
                return this.IsNull(this.tableProjectResource.RES_DEF_ASSN_OWNERColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_DEF_ASSN_OWNERNull() {
                this[this.tableProjectResource.RES_DEF_ASSN_OWNERColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// ResourceIsBudget gets the same DBNull test as the upper-case columns, since the
            /// column's naming style does not change the check.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsResourceIsBudgetNull() {
                return this.IsNull(this.tableProjectResource.ResourceIsBudgetColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetResourceIsBudgetNull() {
                this[this.tableProjectResource.ResourceIsBudgetColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// RES_BUDGET_COST and RES_BUDGET_WORK are separate cells, and a null in one says
            /// nothing about the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BUDGET_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_BUDGET_COSTColumn);
            }
        
            /// <summary>
            /// After this call the cell holds DBNull.Value, so any later read that casts it must
            /// check IsRES_BUDGET_COSTNull first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BUDGET_COSTNull() {
                this[this.tableProjectResource.RES_BUDGET_COSTColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BUDGET_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_BUDGET_WORKColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BUDGET_WORKNull() {
                this[this.tableProjectResource.RES_BUDGET_WORKColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Returns true for DBNull in RES_COST_CENTER. Any other stored value returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COST_CENTERNull() {
                return this.IsNull(this.tableProjectResource.RES_COST_CENTERColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COST_CENTERNull() {
                this[this.tableProjectResource.RES_COST_CENTERColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// The PROJ_ columns belong to the ProjectResource table, so their null state is kept
            /// for each resource row rather than once.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_NAMENull() {
                return this.IsNull(this.tableProjectResource.PROJ_NAMEColumn);
            }
        
            /// <summary>
            /// Clearing PROJ_NAME affects this row only. Other rows of the table keep their own
            /// PROJ_NAME values.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_NAMENull() {
                this[this.tableProjectResource.PROJ_NAMEColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Test this before using PROJ_OPT_CURRENCY_DIGITS as a number, since a DBNull cell
            /// would make a cast fail.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_DIGITSNull() {
                return this.IsNull(this.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_DIGITSNull() {
                this[this.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// PROJ_OPT_CURRENCY_POSITION is checked separately from the digits and symbol columns,
            /// and each may be null on its own.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_POSITIONNull() {
                return this.IsNull(this.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_POSITIONNull() {
                this[this.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_SYMBOLNull() {
                return this.IsNull(this.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn);
            }
        
            /// <summary>
            /// Storing DBNull fires ColumnChanged for PROJ_OPT_CURRENCY_SYMBOL, so any handler on
            /// the table sees the cleared cell.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_SYMBOLNull() {
                this[this.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// RES_NOTES and RES_HAS_NOTES are tested independently, and neither method reads the
            /// other column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_NOTESNull() {
                return this.IsNull(this.tableProjectResource.RES_NOTESColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_NOTESNull() {
                this[this.tableProjectResource.RES_NOTESColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Reports the stored state only. RES_COST_VAR is not recomputed here from the cost
            /// columns.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COST_VARNull() {
                return this.IsNull(this.tableProjectResource.RES_COST_VARColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COST_VARNull() {
                this[this.tableProjectResource.RES_COST_VARColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_CVNull() {
                return this.IsNull(this.tableProjectResource.RES_CVColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_CVNull() {
                this[this.tableProjectResource.RES_CVColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Use this when a caller needs to tell a cleared ResourceIsGeneric apart from a stored
            /// value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsResourceIsGenericNull() {
                return this.IsNull(this.tableProjectResource.ResourceIsGenericColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetResourceIsGenericNull() {
                this[this.tableProjectResource.ResourceIsGenericColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_SVNull() {
                return this.IsNull(this.tableProjectResource.RES_SVColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_SVNull() {
                this[this.tableProjectResource.RES_SVColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_VACNull() {
                return this.IsNull(this.tableProjectResource.RES_VACColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_VACNull() {
                this[this.tableProjectResource.RES_VACColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// RES_WORK_VAR is tested on its own, independently of RES_COST_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_WORK_VARNull() {
                return this.IsNull(this.tableProjectResource.RES_WORK_VARColumn);
            }
        
            /// <summary>
            /// Inside BeginEdit this stores a proposed DBNull, which EndEdit validates and commits.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_WORK_VARNull() {
                this[this.tableProjectResource.RES_WORK_VARColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// RB_BASE_WORK and RB_BASE_COST are separate cells, so checking one tells nothing
            /// about the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRB_BASE_WORKNull() {
                return this.IsNull(this.tableProjectResource.RB_BASE_WORKColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRB_BASE_WORKNull() {
                this[this.tableProjectResource.RB_BASE_WORKColumn] = global::System.Convert.DBNull;
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRB_BASE_COSTNull() {
                return this.IsNull(this.tableProjectResource.RB_BASE_COSTColumn);
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRB_BASE_COSTNull() {
                this[this.tableProjectResource.RB_BASE_COSTColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Check this before reading MOD_DATE as a DateTime, because DBNull.Value cannot be
            /// unboxed to DateTime.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMOD_DATENull() {
                return this.IsNull(this.tableProjectResource.MOD_DATEColumn);
            }
        
            /// <summary>
            /// This stores DBNull and nothing else, and no other column of the row is touched.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMOD_DATENull() {
                this[this.tableProjectResource.MOD_DATEColumn] = global::System.Convert.DBNull;
            }
        
            /// <summary>
            /// Returns the null state of CREATED_DATE in the default version, independently of
            /// MOD_DATE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCREATED_DATENull() {
                return this.IsNull(this.tableProjectResource.CREATED_DATEColumn);
            }
        
            /// <summary>
            /// Like the other clear methods, this raises column events and updates RowState through
            /// the indexer.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCREATED_DATENull() {
                this[this.tableProjectResource.CREATED_DATEColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class AssignmentRow : global::System.Data.DataRow {
            
            /// <summary>
            /// The owning AssignmentDataTable, set in the constructor. Every property below reaches
            /// its DataColumn through this field instead of looking columns up by name.
            /// </summary>
            private AssignmentDataTable tableAssignment;
        
            /// <summary>
            /// Internal, so rows are built by the table through a DataRowBuilder rather than by
            /// callers. base(rb) runs first and attaches the row to its table, which the cast below
            /// depends on.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal AssignmentRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // Converts the base Table property to AssignmentDataTable once, so later property
                // accesses need no cast.
                this.tableAssignment = ((AssignmentDataTable)(this.Table));
            }
        
            /// <summary>
            /// This getter has no try/catch, unlike the properties from ASSN_PARENT_UID on. If the
            /// cell holds DBNull, the unboxing cast throws a plain InvalidCastException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    // Unboxes the stored object directly to Guid, with no conversion from a string
                    // or any other type on read.
                    return ((global::System.Guid)(this[this.tableAssignment.PROJ_UIDColumn]));
                }
                set {
                    // The Guid is boxed and written through the indexer, which fires the table's
                    // column events and updates RowState.
                    this[this.tableAssignment.PROJ_UIDColumn] = value;
                }
            }
        
            /// <summary>
            /// TASK_UID uses the same access pattern as PROJ_UID. If the cell may be DBNull, call
            /// the base IsNull with the column first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_UID {
                get {
                    return ((global::System.Guid)(this[this.tableAssignment.TASK_UIDColumn]));
                }
                set {
                    this[this.tableAssignment.TASK_UIDColumn] = value;
                }
            }
        
            /// <summary>
            /// Writing Guid.Empty stores a real value, not DBNull, so IsNull on ASSN_UID then
            /// returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid ASSN_UID {
                get {
                    return ((global::System.Guid)(this[this.tableAssignment.ASSN_UIDColumn]));
                }
                set {
                    this[this.tableAssignment.ASSN_UIDColumn] = value;
                }
            }
        
            /// <summary>
            /// RES_UID reads and writes straight through the indexer, with no null translation in
            /// either direction.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_UID {
                get {
                    return ((global::System.Guid)(this[this.tableAssignment.RES_UIDColumn]));
                }
                set {
                    this[this.tableAssignment.RES_UIDColumn] = value;
                }
            }
        
            /// <summary>
            /// From here on each getter wraps its cast. Reading DBNull.Value as a Guid throws
            /// InvalidCastException, which is rethrown as StrongTypingException with the original
            /// as its inner exception.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid ASSN_PARENT_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableAssignment.ASSN_PARENT_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message names the column and table so the cell can be found. For
                        // these properties, callers catch StrongTypingException rather than
                        // InvalidCastException.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_PARENT_UID\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The setter takes a Guid, so it cannot store DBNull. Clearing ASSN_PARENT_UID
                    // means assigning DBNull to the column through the row indexer.
                    this[this.tableAssignment.ASSN_PARENT_UIDColumn] = value;
                }
            }
        
            /// <summary>
            /// Example: on a row whose ASSN_ACT_START holds DBNull, the cast of DBNull.Value to
            /// DateTime throws, and the caller gets a StrongTypingException naming ASSN_ACT_START
            /// and Assignment.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_ACT_START {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_ACT_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_START\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_ACT_STARTColumn] = value;
                }
            }
        
            /// <summary>
            /// ASSN_ACT_FINISH follows the same rule as ASSN_ACT_START. The two are read
            /// independently, and one may be DBNull while the other is set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_ACT_FINISH {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_ACT_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_FINISH\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_ACT_FINISHColumn] = value;
                }
            }
        
            /// <summary>
            /// The int getters unbox exactly, which matches values stored in an Int32 column. A
            /// DBNull cell makes the cast fail and ends in StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_WORK_CONTOUR {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_WORK_CONTOURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_WORK_CONTOUR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_WORK_CONTOURColumn] = value;
                }
            }
        
            /// <summary>
            /// ASSN_DELAY is returned as the stored int with no conversion of any kind.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_DELAY {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_DELAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_DELAY\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_DELAYColumn] = value;
                }
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_LEVELING_DELAY {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_LEVELING_DELAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_LEVELING_DELAY\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_LEVELING_DELAYColumn] = value;
                }
            }
        
            /// <summary>
            /// The setter writes the int as given, with no range check in this class.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_COST_RATE_TABLE {
                get {
                    try {
                        return ((int)(this[this.tableAssignment.ASSN_COST_RATE_TABLEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_COST_RATE_TABLE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_COST_RATE_TABLEColumn] = value;
                }
            }
        
            /// <summary>
            /// The double getters unbox to double. A DBNull cell raises StrongTypingException,
            /// while NaN or a negative number stored in the column comes back unchanged.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_UNITS {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_UNITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_UNITS\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_UNITSColumn] = value;
                }
            }
        
            /// <summary>
            /// Example: after row.ASSN_WORK = 480.0, the getter returns the stored 480.0. After the
            /// cell is set to DBNull through the indexer, the same getter throws
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_WORKColumn] = value;
                }
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_ACT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_ACT_WORKColumn] = value;
                }
            }
        
            /// <summary>
            /// Each work property is its own cell. These getters and setters never add, compare or
            /// derive one work value from another.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REG_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_REG_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REG_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_REG_WORKColumn] = value;
                }
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_OVT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_OVT_WORKColumn] = value;
                }
            }
        
            /// <summary>
            /// ASSN_REM_WORK is written as given. Nothing here adjusts ASSN_ACT_WORK or ASSN_WORK
            /// to match it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_REM_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_REM_WORKColumn] = value;
                }
            }
        
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_ACT_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_OVT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_ACT_OVT_WORKColumn] = value;
                }
            }
        
            /// <summary>
            /// Like the others, this setter writes through the indexer, so it raises column events
            /// and can move an Unchanged row to Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_OVT_WORK {
                get {
                    try {
                        return ((double)(this[this.tableAssignment.ASSN_REM_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_OVT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableAssignment.ASSN_REM_OVT_WORKColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
