/*
 * Gives rows of two typed in-memory tables column-level access. Project resource rows get paired
 * helpers: one tests a column for DBNull and the other writes DBNull into it. Assignment rows get
 * typed properties that read and write columns by casting the row's boxed values. Every member
 * picks its column object through the row's cached table reference, so each row stays tied to the
 * typed table it was built for. A caller reading a nullable column safely tests it first. Most
 * assignment getters turn a failed cast into a StrongTypingException naming the column and table,
 * but the four identifier getters let the cast exception through.
 */
namespace ProjectServerTests.wsProject {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class ProjectResourceRow : global::System.Data.DataRow {

            /// <summary>
            /// Returns true only when this row's RES_PEAK field holds DBNull.Value, and false for
            /// any stored value, zero included. Call it before casting the field, since casting
            /// DBNull to a number throws. DebuggerNonUserCode makes the debugger step over these
            /// one-line members.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_PEAKNull() {
                // The column object comes from this row's own typed table. DataRow.IsNull reads
                // the default version: the proposed value while BeginEdit is open, otherwise the
                // current one.
                return this.IsNull(this.tableProjectResource.RES_PEAKColumn);
            }
            
            /// <summary>
            /// Writes DBNull into RES_PEAK so IsRES_PEAKNull then returns true. Like any DataRow
            /// write, it raises ColumnChanging and ColumnChanged on the table and moves an
            /// Unchanged row to Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_PEAKNull() {
                // Convert.DBNull is DBNull.Value. The indexer validates against the column, so a
                // column with AllowDBNull set to false throws NoNullAllowedException here instead
                // of storing the null.
                this[this.tableProjectResource.RES_PEAKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Keeps a missing cost apart from a zero one. After SetRES_COSTNull this returns true,
            /// but after storing 0 it returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_COSTColumn);
            }
            
            /// <summary>
            /// Touches only RES_COST. Every other column of the row, cost-related or not, keeps its
            /// value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COSTNull() {
                // Inside BeginEdit the DBNull goes into the proposed version and becomes current
                // only on EndEdit; CancelEdit discards it. Outside an edit the current version
                // changes at once.
                this[this.tableProjectResource.RES_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_OVT_COST on its own. A null here says nothing about RES_COST or
            /// RES_OVT_RATE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_COSTColumn);
            }
            
            /// <summary>
            /// After this write, RejectChanges restores the field's original value, while
            /// AcceptChanges makes the null the new original.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_COSTNull() {
                this[this.tableProjectResource.RES_OVT_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// False for any stored value, including a zero rate, so zero and missing stay
            /// distinguishable.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_RATENull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_RATEColumn);
            }
            
            /// <summary>
            /// A column marked ReadOnly rejects this write with ReadOnlyException, as it would any
            /// other value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_RATENull() {
                this[this.tableProjectResource.RES_OVT_RATEColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Checks RES_OVT_RATE_FMT alone. It and RES_OVT_RATE are separate columns, and nulling
            /// one leaves the other untouched.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_RATE_FMTNull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_RATE_FMTColumn);
            }
            
            /// <summary>
            /// Clears only RES_OVT_RATE_FMT. RES_OVT_RATE keeps whatever it held.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_RATE_FMTNull() {
                this[this.tableProjectResource.RES_OVT_RATE_FMTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// True only for DBNull. An unset field on a new row depends on the column's
            /// DefaultValue, which is DBNull unless the table sets one.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COST_PER_USENull() {
                return this.IsNull(this.tableProjectResource.RES_COST_PER_USEColumn);
            }
            
            /// <summary>
            /// On a row whose RowState is Deleted, this write throws
            /// DeletedRowInaccessibleException. On a Detached row it succeeds and the row stays
            /// Detached.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COST_PER_USENull() {
                this[this.tableProjectResource.RES_COST_PER_USEColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Same pattern: DataRow.IsNull on the RES_ACT_COST column of this row's table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_COSTColumn);
            }
            
            /// <summary>
            /// Raises the table's column-change events even when the field is already DBNull,
            /// because the indexer does not compare old and new values first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_COSTNull() {
                // If a ColumnChanging handler throws, the exception surfaces from this call.
                this[this.tableProjectResource.RES_ACT_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_ACT_OVT_COST independently of RES_ACT_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_OVT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_OVT_COSTColumn);
            }
            
            /// <summary>
            /// Nulls RES_ACT_OVT_COST; RES_ACT_COST and RES_OVT_COST are left as they are.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_OVT_COSTNull() {
                this[this.tableProjectResource.RES_ACT_OVT_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Returns false once any value, such as 0, has been stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_COSTColumn);
            }
            
            /// <summary>
            /// Clears RES_REM_COST only, with the same edit, event and RowState rules as the other
            /// setters.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_COSTNull() {
                this[this.tableProjectResource.RES_REM_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Checks RES_REM_OVT_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_OVT_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_OVT_COSTColumn);
            }
            
            /// <summary>
            /// Writes DBNull to RES_REM_OVT_COST; a non-nullable column throws instead.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_OVT_COSTNull() {
                this[this.tableProjectResource.RES_REM_OVT_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Example: a row with RES_WORK set to 0 returns false here; after SetRES_WORKNull it
            /// returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_WORKColumn);
            }
            
            /// <summary>
            /// Nulls RES_WORK; the ACT, OVT, REM and REG work columns each keep their own values.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_WORKNull() {
                this[this.tableProjectResource.RES_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Checks RES_ACT_WORK for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_WORKColumn);
            }
            
            /// <summary>
            /// Clears RES_ACT_WORK under the usual DataRow write rules.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_WORKNull() {
                this[this.tableProjectResource.RES_ACT_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_ACT_OVT_WORK independently of RES_ACT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACT_OVT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_ACT_OVT_WORKColumn);
            }
            
            /// <summary>
            /// Writes DBNull into RES_ACT_OVT_WORK only.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACT_OVT_WORKNull() {
                this[this.tableProjectResource.RES_ACT_OVT_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_OVT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_OVT_WORKColumn);
            }
            
            /// <summary>
            /// Clears RES_OVT_WORK; inside BeginEdit this stays proposed until EndEdit.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_OVT_WORKNull() {
                this[this.tableProjectResource.RES_OVT_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_REM_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_WORKColumn);
            }
            
            /// <summary>
            /// Clears RES_REM_WORK; RejectChanges can bring back the original value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_WORKNull() {
                this[this.tableProjectResource.RES_REM_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_REM_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REM_OVT_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_REM_OVT_WORKColumn);
            }

            /// <summary>
            /// Clears RES_REM_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REM_OVT_WORKNull() {
                this[this.tableProjectResource.RES_REM_OVT_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_REG_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_REG_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_REG_WORKColumn);
            }
            
            /// <summary>
            /// Clears RES_REG_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_REG_WORKNull() {
                this[this.tableProjectResource.RES_REG_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_ACCRUE_AT for DBNull, whatever the column's stored type.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACCRUE_ATNull() {
                return this.IsNull(this.tableProjectResource.RES_ACCRUE_ATColumn);
            }
            
            /// <summary>
            /// Clears RES_ACCRUE_AT.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACCRUE_ATNull() {
                this[this.tableProjectResource.RES_ACCRUE_ATColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// RES_AVAIL_FROM and RES_AVAIL_TO are tested separately, so one end of the range can
            /// be null while the other is set.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_AVAIL_FROMNull() {
                return this.IsNull(this.tableProjectResource.RES_AVAIL_FROMColumn);
            }
            
            /// <summary>
            /// Clears only the RES_AVAIL_FROM end; RES_AVAIL_TO is untouched.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_AVAIL_FROMNull() {
                this[this.tableProjectResource.RES_AVAIL_FROMColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_AVAIL_TO.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_AVAIL_TONull() {
                return this.IsNull(this.tableProjectResource.RES_AVAIL_TOColumn);
            }
            
            /// <summary>
            /// Clears only the RES_AVAIL_TO end.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_AVAIL_TONull() {
                this[this.tableProjectResource.RES_AVAIL_TOColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_MAX_UNITS; a stored 0 returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_MAX_UNITSNull() {
                return this.IsNull(this.tableProjectResource.RES_MAX_UNITSColumn);
            }
            
            /// <summary>
            /// Clears RES_MAX_UNITS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_MAX_UNITSNull() {
                this[this.tableProjectResource.RES_MAX_UNITSColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_HAS_NOTES itself, not RES_NOTES; the two columns are read independently.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HAS_NOTESNull() {
                return this.IsNull(this.tableProjectResource.RES_HAS_NOTESColumn);
            }

            /// <summary>
            /// Nulls RES_HAS_NOTES without touching RES_NOTES.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HAS_NOTESNull() {
                this[this.tableProjectResource.RES_HAS_NOTESColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests WRES_ACCOUNT. For a text column, an empty string is a value, so this returns
            /// false for it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWRES_ACCOUNTNull() {
                return this.IsNull(this.tableProjectResource.WRES_ACCOUNTColumn);
            }
            
            /// <summary>
            /// Stores DBNull rather than an empty string, so IsWRES_ACCOUNTNull becomes true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWRES_ACCOUNTNull() {
                this[this.tableProjectResource.WRES_ACCOUNTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests WRES_EMAIL; an empty string counts as a value, not null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWRES_EMAILNull() {
                return this.IsNull(this.tableProjectResource.WRES_EMAILColumn);
            }
            
            /// <summary>
            /// Clears WRES_EMAIL.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWRES_EMAILNull() {
                this[this.tableProjectResource.WRES_EMAILColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_ASSN_START separately from RES_ASSN_FINISH.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ASSN_STARTNull() {
                return this.IsNull(this.tableProjectResource.RES_ASSN_STARTColumn);
            }
            
            /// <summary>
            /// Clears RES_ASSN_START only.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ASSN_STARTNull() {
                this[this.tableProjectResource.RES_ASSN_STARTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_ASSN_FINISH.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ASSN_FINISHNull() {
                return this.IsNull(this.tableProjectResource.RES_ASSN_FINISHColumn);
            }

            /// <summary>
            /// Clears RES_ASSN_FINISH only.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ASSN_FINISHNull() {
                this[this.tableProjectResource.RES_ASSN_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_ACWP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_ACWPNull() {
                return this.IsNull(this.tableProjectResource.RES_ACWPColumn);
            }
            
            /// <summary>
            /// Clears RES_ACWP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_ACWPNull() {
                this[this.tableProjectResource.RES_ACWPColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_BCWP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BCWPNull() {
                return this.IsNull(this.tableProjectResource.RES_BCWPColumn);
            }
            
            /// <summary>
            /// Clears RES_BCWP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BCWPNull() {
                this[this.tableProjectResource.RES_BCWPColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_BCWS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BCWSNull() {
                return this.IsNull(this.tableProjectResource.RES_BCWSColumn);
            }
            
            /// <summary>
            /// Clears RES_BCWS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BCWSNull() {
                this[this.tableProjectResource.RES_BCWSColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_PCT_WORK_COMPLETE; a stored 0 returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_PCT_WORK_COMPLETENull() {
                return this.IsNull(this.tableProjectResource.RES_PCT_WORK_COMPLETEColumn);
            }
            
            /// <summary>
            /// Clears RES_PCT_WORK_COMPLETE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_PCT_WORK_COMPLETENull() {
                this[this.tableProjectResource.RES_PCT_WORK_COMPLETEColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// For a flag column this separates three states: DBNull, false and true. A stored
            /// false returns false here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_CAN_LEVELNull() {
                return this.IsNull(this.tableProjectResource.RES_CAN_LEVELColumn);
            }
            
            /// <summary>
            /// Clears RES_CAN_LEVEL, leaving the flag in its third, unset state.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_CAN_LEVELNull() {
                this[this.tableProjectResource.RES_CAN_LEVELColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests the RES_HAS_LINKED_FIELDS flag for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_HAS_LINKED_FIELDSNull() {
                return this.IsNull(this.tableProjectResource.RES_HAS_LINKED_FIELDSColumn);
            }
            
            /// <summary>
            /// Clears RES_HAS_LINKED_FIELDS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_HAS_LINKED_FIELDSNull() {
                this[this.tableProjectResource.RES_HAS_LINKED_FIELDSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests the RES_IS_OVERALLOCATED flag for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_IS_OVERALLOCATEDNull() {
                return this.IsNull(this.tableProjectResource.RES_IS_OVERALLOCATEDColumn);
            }
            
            /// <summary>
            /// Clears RES_IS_OVERALLOCATED.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_IS_OVERALLOCATEDNull() {
                this[this.tableProjectResource.RES_IS_OVERALLOCATEDColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests the RES_IS_ENTERPRISE_RESOURCE flag for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_IS_ENTERPRISE_RESOURCENull() {
                return this.IsNull(this.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn);
            }
            
            /// <summary>
            /// Clears RES_IS_ENTERPRISE_RESOURCE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_IS_ENTERPRISE_RESOURCENull() {
                this[this.tableProjectResource.RES_IS_ENTERPRISE_RESOURCEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_DEF_ASSN_OWNER.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_DEF_ASSN_OWNERNull() {
                return this.IsNull(this.tableProjectResource.RES_DEF_ASSN_OWNERColumn);
            }
            
            /// <summary>
            /// Clears RES_DEF_ASSN_OWNER.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_DEF_ASSN_OWNERNull() {
                this[this.tableProjectResource.RES_DEF_ASSN_OWNERColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ResourceIsBudget. It uses the same IsNull pattern as the upper-case columns
            /// despite its different naming style.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsResourceIsBudgetNull() {
                return this.IsNull(this.tableProjectResource.ResourceIsBudgetColumn);
            }

            /// <summary>
            /// Clears ResourceIsBudget.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetResourceIsBudgetNull() {
                this[this.tableProjectResource.ResourceIsBudgetColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_BUDGET_COST independently of RES_BUDGET_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BUDGET_COSTNull() {
                return this.IsNull(this.tableProjectResource.RES_BUDGET_COSTColumn);
            }
            
            /// <summary>
            /// Clears RES_BUDGET_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BUDGET_COSTNull() {
                this[this.tableProjectResource.RES_BUDGET_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_BUDGET_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BUDGET_WORKNull() {
                return this.IsNull(this.tableProjectResource.RES_BUDGET_WORKColumn);
            }
            
            /// <summary>
            /// Clears RES_BUDGET_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BUDGET_WORKNull() {
                this[this.tableProjectResource.RES_BUDGET_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_COST_CENTER; an empty string is not null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COST_CENTERNull() {
                return this.IsNull(this.tableProjectResource.RES_COST_CENTERColumn);
            }
            
            /// <summary>
            /// Clears RES_COST_CENTER.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COST_CENTERNull() {
                this[this.tableProjectResource.RES_COST_CENTERColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// PROJ_NAME lives on the resource row's table and is tested here like any other column
            /// of this row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_NAMENull() {
                return this.IsNull(this.tableProjectResource.PROJ_NAMEColumn);
            }
            
            /// <summary>
            /// Clears PROJ_NAME on this row only; other rows and tables are not touched.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_NAMENull() {
                this[this.tableProjectResource.PROJ_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests PROJ_OPT_CURRENCY_DIGITS; a stored 0 returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_DIGITSNull() {
                return this.IsNull(this.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn);
            }
            
            /// <summary>
            /// Clears PROJ_OPT_CURRENCY_DIGITS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_DIGITSNull() {
                this[this.tableProjectResource.PROJ_OPT_CURRENCY_DIGITSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests PROJ_OPT_CURRENCY_POSITION.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_POSITIONNull() {
                return this.IsNull(this.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn);
            }
            
            /// <summary>
            /// Clears PROJ_OPT_CURRENCY_POSITION.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_POSITIONNull() {
                this[this.tableProjectResource.PROJ_OPT_CURRENCY_POSITIONColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests PROJ_OPT_CURRENCY_SYMBOL.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_SYMBOLNull() {
                return this.IsNull(this.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn);
            }
            
            /// <summary>
            /// Clears PROJ_OPT_CURRENCY_SYMBOL.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_SYMBOLNull() {
                this[this.tableProjectResource.PROJ_OPT_CURRENCY_SYMBOLColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_NOTES.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_NOTESNull() {
                return this.IsNull(this.tableProjectResource.RES_NOTESColumn);
            }
            
            /// <summary>
            /// Clears RES_NOTES; RES_HAS_NOTES is left as is.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_NOTESNull() {
                this[this.tableProjectResource.RES_NOTESColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_COST_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_COST_VARNull() {
                return this.IsNull(this.tableProjectResource.RES_COST_VARColumn);
            }
            
            /// <summary>
            /// Clears RES_COST_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_COST_VARNull() {
                this[this.tableProjectResource.RES_COST_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_CV.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_CVNull() {
                return this.IsNull(this.tableProjectResource.RES_CVColumn);
            }
            
            /// <summary>
            /// Clears RES_CV.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_CVNull() {
                this[this.tableProjectResource.RES_CVColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ResourceIsGeneric.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsResourceIsGenericNull() {
                return this.IsNull(this.tableProjectResource.ResourceIsGenericColumn);
            }

            /// <summary>
            /// Clears ResourceIsGeneric.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetResourceIsGenericNull() {
                this[this.tableProjectResource.ResourceIsGenericColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_SV.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_SVNull() {
                return this.IsNull(this.tableProjectResource.RES_SVColumn);
            }
            
            /// <summary>
            /// Clears RES_SV.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_SVNull() {
                this[this.tableProjectResource.RES_SVColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_VAC.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_VACNull() {
                return this.IsNull(this.tableProjectResource.RES_VACColumn);
            }
            
            /// <summary>
            /// Clears RES_VAC.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_VACNull() {
                this[this.tableProjectResource.RES_VACColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_WORK_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_WORK_VARNull() {
                return this.IsNull(this.tableProjectResource.RES_WORK_VARColumn);
            }
            
            /// <summary>
            /// Clears RES_WORK_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_WORK_VARNull() {
                this[this.tableProjectResource.RES_WORK_VARColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RB_BASE_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRB_BASE_WORKNull() {
                return this.IsNull(this.tableProjectResource.RB_BASE_WORKColumn);
            }

            /// <summary>
            /// Clears RB_BASE_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRB_BASE_WORKNull() {
                this[this.tableProjectResource.RB_BASE_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RB_BASE_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRB_BASE_COSTNull() {
                return this.IsNull(this.tableProjectResource.RB_BASE_COSTColumn);
            }

            /// <summary>
            /// Clears RB_BASE_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRB_BASE_COSTNull() {
                this[this.tableProjectResource.RB_BASE_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests MOD_DATE; no row value is read or converted.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMOD_DATENull() {
                return this.IsNull(this.tableProjectResource.MOD_DATEColumn);
            }
            
            /// <summary>
            /// Clears MOD_DATE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMOD_DATENull() {
                this[this.tableProjectResource.MOD_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests CREATED_DATE, the last of the resource columns with null helpers here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCREATED_DATENull() {
                return this.IsNull(this.tableProjectResource.CREATED_DATEColumn);
            }
            
            /// <summary>
            /// Clears CREATED_DATE. Like the other setters, it changes only this field and follows
            /// the same AllowDBNull, ReadOnly and deleted-row rules.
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
            /// Typed table this row belongs to. It is set once in the constructor, and every
            /// property reads its column objects from it.
            /// </summary>
            private AssignmentDataTable tableAssignment;

            /// <summary>
            /// Internal, so code outside the assembly cannot create rows. The table creates them by
            /// passing a DataRowBuilder to the base DataRow.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal AssignmentRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // Casts and caches the owning table once. The cast throws InvalidCastException if
                // the builder's table is not an AssignmentDataTable.
                this.tableAssignment = ((AssignmentDataTable)(this.Table));
            }
            
            /// <summary>
            /// One of four identifier properties with no try/catch.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    // A DBNull here escapes as a plain InvalidCastException from the unboxing
                    // cast, not as a StrongTypingException.
                    return ((global::System.Guid)(this[this.tableAssignment.PROJ_UIDColumn]));
                }
                set {
                    // The Guid is boxed and stored through the indexer, with the usual column
                    // validation, events and RowState change. Guid.Empty is stored as a value, not
                    // as DBNull.
                    this[this.tableAssignment.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Same unguarded pattern as PROJ_UID, for TASK_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid TASK_UID {
                get {
                    // Unboxes straight to Guid, so a DBNull field throws InvalidCastException.
                    return ((global::System.Guid)(this[this.tableAssignment.TASK_UIDColumn]));
                }
                set {
                    // Writes through the indexer; a ReadOnly column would throw ReadOnlyException.
                    this[this.tableAssignment.TASK_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Same unguarded pattern, for ASSN_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid ASSN_UID {
                get {
                    // A DBNull field throws InvalidCastException here.
                    return ((global::System.Guid)(this[this.tableAssignment.ASSN_UIDColumn]));
                }
                set {
                    // Stores the boxed Guid into ASSN_UID.
                    this[this.tableAssignment.ASSN_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Same unguarded pattern, for RES_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid RES_UID {
                get {
                    // A DBNull field throws InvalidCastException here.
                    return ((global::System.Guid)(this[this.tableAssignment.RES_UIDColumn]));
                }
                set {
                    // Stores the boxed Guid into RES_UID.
                    this[this.tableAssignment.RES_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// First guarded getter. A DBNull field is reported as a StrongTypingException that
            /// names the column and table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid ASSN_PARENT_UID {
                get {
                    // Unboxing DBNull as Guid throws InvalidCastException, which the catch below
                    // turns into the typed error.
                    try {
                        return ((global::System.Guid)(this[this.tableAssignment.ASSN_PARENT_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Every InvalidCastException is wrapped, with the original kept as
                        // InnerException. The message always says DBNull, even when another cast
                        // failure caused it.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_PARENT_UID\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The parameter is a Guid, so DBNull cannot be written through this property;
                    // clearing the field needs the row indexer with DBNull.Value.
                    this[this.tableAssignment.ASSN_PARENT_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded DateTime getter. A stored value comes back unchanged; DBNull becomes a
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_ACT_START {
                get {
                    try {
                        // Unboxing succeeds only when the stored object is exactly a boxed
                        // DateTime.
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_ACT_STARTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Example: with ASSN_ACT_START holding DBNull, the cast fails and the
                        // caller gets this exception, with the message naming ASSN_ACT_START and
                        // table Assignment.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_START\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // The DateTime is stored as given; a non-nullable value type means DBNull
                    // cannot be set here.
                    this[this.tableAssignment.ASSN_ACT_STARTColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded DateTime pattern, for ASSN_ACT_FINISH.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ASSN_ACT_FINISH {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((global::System.DateTime)(this[this.tableAssignment.ASSN_ACT_FINISHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the cast error, naming ASSN_ACT_FINISH in its message.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_FINISH\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the value independently of ASSN_ACT_START; the two fields are never
                    // compared.
                    this[this.tableAssignment.ASSN_ACT_FINISHColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded int getter. Example: a stored 3 returns 3, while DBNull raises
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_WORK_CONTOUR {
                get {
                    try {
                        // Unboxing to int requires a boxed Int32; a boxed long or short would fail
                        // here too and be reported with the DBNull message.
                        return ((int)(this[this.tableAssignment.ASSN_WORK_CONTOURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Keeps the cast exception as InnerException for diagnosis.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_WORK_CONTOUR\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Boxes the int into the field, with the usual DataRow validation, events and
                    // RowState change.
                    this[this.tableAssignment.ASSN_WORK_CONTOURColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded int pattern, for ASSN_DELAY; a stored 0 is returned as 0, not treated
            /// as missing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_DELAY {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((int)(this[this.tableAssignment.ASSN_DELAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_DELAY.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_DELAY\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the int into ASSN_DELAY.
                    this[this.tableAssignment.ASSN_DELAYColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded int pattern, for ASSN_LEVELING_DELAY, and separate from ASSN_DELAY.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_LEVELING_DELAY {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((int)(this[this.tableAssignment.ASSN_LEVELING_DELAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_LEVELING_DELAY.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_LEVELING_DELAY\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the int into ASSN_LEVELING_DELAY.
                    this[this.tableAssignment.ASSN_LEVELING_DELAYColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded int pattern, for ASSN_COST_RATE_TABLE. The value is returned as stored
            /// and not checked against any range.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ASSN_COST_RATE_TABLE {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((int)(this[this.tableAssignment.ASSN_COST_RATE_TABLEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_COST_RATE_TABLE.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_COST_RATE_TABLE\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the int with no range check in this property.
                    this[this.tableAssignment.ASSN_COST_RATE_TABLEColumn] = value;
                }
            }
            
            /// <summary>
            /// Guarded double getter. Example: a stored 1.5 returns 1.5, while DBNull raises
            /// StrongTypingException.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_UNITS {
                get {
                    try {
                        // Unboxing to double needs an exact boxed Double; a boxed decimal would
                        // also fail and carry the DBNull message.
                        return ((double)(this[this.tableAssignment.ASSN_UNITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_UNITS.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_UNITS\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the double as given, including NaN or infinity, unless column
                    // validation rejects it.
                    this[this.tableAssignment.ASSN_UNITSColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded double pattern, for ASSN_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_WORK {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((double)(this[this.tableAssignment.ASSN_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_WORK.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the double into ASSN_WORK. The other work fields are not recomputed;
                    // each property touches only its own column.
                    this[this.tableAssignment.ASSN_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded double pattern, for ASSN_ACT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_WORK {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((double)(this[this.tableAssignment.ASSN_ACT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_ACT_WORK.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores into ASSN_ACT_WORK only.
                    this[this.tableAssignment.ASSN_ACT_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded double pattern, for ASSN_REG_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REG_WORK {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((double)(this[this.tableAssignment.ASSN_REG_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_REG_WORK.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REG_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores into ASSN_REG_WORK only.
                    this[this.tableAssignment.ASSN_REG_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded double pattern, for ASSN_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_OVT_WORK {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((double)(this[this.tableAssignment.ASSN_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_OVT_WORK.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_OVT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores into ASSN_OVT_WORK only.
                    this[this.tableAssignment.ASSN_OVT_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded double pattern, for ASSN_REM_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_WORK {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((double)(this[this.tableAssignment.ASSN_REM_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_REM_WORK.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores into ASSN_REM_WORK only.
                    this[this.tableAssignment.ASSN_REM_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded double pattern, for ASSN_ACT_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_ACT_OVT_WORK {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((double)(this[this.tableAssignment.ASSN_ACT_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_ACT_OVT_WORK.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_ACT_OVT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores into ASSN_ACT_OVT_WORK only.
                    this[this.tableAssignment.ASSN_ACT_OVT_WORKColumn] = value;
                }
            }
            
            /// <summary>
            /// Same guarded double pattern, for ASSN_REM_OVT_WORK, the last property of this row
            /// type here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double ASSN_REM_OVT_WORK {
                get {
                    try {
                        // DBNull makes this unboxing throw, which is caught below.
                        return ((double)(this[this.tableAssignment.ASSN_REM_OVT_WORKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports the failure for ASSN_REM_OVT_WORK.
                        throw new global::System.Data.StrongTypingException("The value for column \'ASSN_REM_OVT_WORK\' in table \'Assignment\' is DBNull.", e);
                    }
                }
                set {
                    // Stores into ASSN_REM_OVT_WORK only; no other column changes.
                    this[this.tableAssignment.ASSN_REM_OVT_WORKColumn] = value;
                }
            }
        }
    }
}
