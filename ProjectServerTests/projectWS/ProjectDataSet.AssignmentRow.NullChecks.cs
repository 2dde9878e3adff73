/*
 * Gives the rows of a typed DataSet per-column null handling. For each column of the assignment
 * table, AssignmentRow pairs an IsXNull test, which asks DataRow.IsNull whether the cell holds
 * DBNull, with a SetXNull method that writes Convert.DBNull into the same cell. Both reach their
 * DataColumn through the row's tableAssignment reference, so that field must point at the owning
 * AssignmentDataTable before any of them is called. DependencyRow binds itself to its
 * DependencyDataTable in its constructor, which runs when a DataTable builds the row from a
 * DataRowBuilder, and it exposes four Guid columns as read/write properties that cast on read.
 * Every setter here writes through the DataRow indexer, so the usual row versioning, change events
 * and column constraints apply to each write.
 */
#pragma warning disable 1591

namespace ProjectServerTests.projectWS {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System;
    using System.Web.Services.Protocols;
    using System.Web.Services;
    using System.Data;
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("ProjectDataSet")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
    public partial class ProjectDataSet : DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class AssignmentRow : DataRow {
            
            /// <summary>
            /// The table whose DataColumn objects every Is/Set method below uses as its index.
            /// While this reference is null, each of those calls throws NullReferenceException
            /// before it ever touches the row's data.
            /// </summary>
            private AssignmentDataTable tableAssignment;

            /// <summary>
            /// Returns true only when the cell holds DBNull. Any stored value, even a default such
            /// as zero or an empty Guid, counts as not null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_STARTNull() {
                // IsNull reads the default row version, which is the proposed value while an edit
                // is open and the current value otherwise. On a deleted row there is no current
                // value, so the call throws DeletedRowInaccessibleException instead of returning
                // false.
                return this.IsNull(this.tableAssignment.ASSN_ACT_STARTColumn);
            }
            
            /// <summary>
            /// The clear goes through the indexer, so the table raises ColumnChanging and
            /// ColumnChanged, and a row that was Unchanged becomes Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_STARTNull() {
                // Convert.DBNull is the same object as DBNull.Value, which IsNull checks for.
                // Calling SetASSN_ACT_STARTNull and then IsASSN_ACT_STARTNull therefore returns
                // true.
                this[this.tableAssignment.ASSN_ACT_STARTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A newly created row gets each column's DefaultValue, which is DBNull unless the
            /// column sets another. With no default set, this returns true until a finish value is
            /// stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_FINISHNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_FINISHColumn);
            }
            
            /// <summary>
            /// If BeginEdit is open, the DBNull is held only as the proposed value. EndEdit commits
            /// it, and CancelEdit discards it and leaves the earlier value in place.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_FINISHNull() {
                this[this.tableAssignment.ASSN_ACT_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Check this before reading the cell through a cast. Unboxing DBNull into a value type
            /// throws InvalidCastException, as the Guid getters of DependencyRow show.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_WORK_CONTOURNull() {
                return this.IsNull(this.tableAssignment.ASSN_WORK_CONTOURColumn);
            }
            
            /// <summary>
            /// After this clear, RejectChanges brings back the value the row held when changes were
            /// last accepted. AcceptChanges instead makes DBNull the original value as well.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_WORK_CONTOURNull() {
                this[this.tableAssignment.ASSN_WORK_CONTOURColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The result is true whenever DBNull is stored, whatever the column's data type is,
            /// because the test compares the stored object and does not look at the value it holds.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_DELAYNull() {
                return this.IsNull(this.tableAssignment.ASSN_DELAYColumn);
            }
            
            /// <summary>
            /// If ASSN_DELAYColumn has AllowDBNull set to false, writing DBNull into a row that
            /// belongs to the table throws NoNullAllowedException, and the old value stays in
            /// place.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_DELAYNull() {
                this[this.tableAssignment.ASSN_DELAYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same test as the others in this class; only the DataColumn it is given differs. A
            /// true result means the cell holds DBNull, not a zero or an empty value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_LEVELING_DELAYNull() {
                return this.IsNull(this.tableAssignment.ASSN_LEVELING_DELAYColumn);
            }
            
            /// <summary>
            /// Clearing a cell that already holds DBNull still assigns through the indexer, so the
            /// change events fire again even though the stored value does not change.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_LEVELING_DELAYNull() {
                this[this.tableAssignment.ASSN_LEVELING_DELAYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Calling this on a detached row, one created but not yet added to the table, still
            /// reads the column through tableAssignment. That works as long as the field points at
            /// the table the row came from.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_COST_RATE_TABLENull() {
                return this.IsNull(this.tableAssignment.ASSN_COST_RATE_TABLEColumn);
            }
            
            /// <summary>
            /// A column marked ReadOnly rejects this assignment with ReadOnlyException, just as it
            /// would reject any other value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_COST_RATE_TABLENull() {
                this[this.tableAssignment.ASSN_COST_RATE_TABLEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Returns true for DBNull and false for any number stored in the cell, zero included,
            /// so zero units and no units stay distinct.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_UNITSNull() {
                return this.IsNull(this.tableAssignment.ASSN_UNITSColumn);
            }
            
            /// <summary>
            /// Write the column again later through the indexer to make IsASSN_UNITSNull return
            /// false. The clear itself leaves no other trace in the row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_UNITSNull() {
                this[this.tableAssignment.ASSN_UNITSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Like every Is method here, this takes no lock. If another thread writes the same row
            /// between this check and a later read, the result may no longer hold.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_WORKColumn);
            }
            
            /// <summary>
            /// For a row in Added state, clearing a cell keeps the row Added and does not change it
            /// to Modified. An Added row has no original version to compare against.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_WORKNull() {
                this[this.tableAssignment.ASSN_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Example: when a cell that held a value is cleared with SetASSN_ACT_WORKNull, this
            /// returns true. After a RejectChanges it returns false again, because the earlier
            /// value is restored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_WORKColumn);
            }
            
            /// <summary>
            /// Writes DBNull only to the current or proposed version of the row. The original
            /// version keeps its value until AcceptChanges runs.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_WORKNull() {
                this[this.tableAssignment.ASSN_ACT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests only the regular-work column. Any relation between this cell and the other
            /// work columns is neither read nor enforced here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REG_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_REG_WORKColumn);
            }
            
            /// <summary>
            /// Clearing this cell leaves ASSN_WORK, ASSN_OVT_WORK and the other work columns as
            /// they are. Each Set method touches exactly one column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REG_WORKNull() {
                this[this.tableAssignment.ASSN_REG_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Reads the cell through the DataColumn object, not by column name, so the lookup does
            /// not depend on the name string kept in the table.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_OVT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_OVT_WORKColumn);
            }
            
            /// <summary>
            /// Throws DeletedRowInaccessibleException when the row has been deleted, the same way
            /// the matching Is method does.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_OVT_WORKNull() {
                this[this.tableAssignment.ASSN_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// True means DBNull is stored, which is not the same as a stored zero. Code that adds
            /// work columns together must treat the two cases separately.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_WORKColumn);
            }
            
            /// <summary>
            /// The table's ColumnChanging handlers see DBNull as the proposed value and can reject
            /// it by throwing, in which case the cell is not cleared.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_WORKNull() {
                this[this.tableAssignment.ASSN_REM_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Follows the same pattern as IsASSN_OVT_WORKNull, applied to a different column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_OVT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_OVT_WORKColumn);
            }
            
            /// <summary>
            /// Clears one cell only. After this call, ASSN_ACT_WORK and ASSN_REM_OVT_WORK keep
            /// whatever they held before.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_OVT_WORKNull() {
                this[this.tableAssignment.ASSN_ACT_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Reading a deleted row's original version needs the indexer with
            /// DataRowVersion.Original. This method does not reach that version.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_OVT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_OVT_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_OVT_WORKNull() {
                this[this.tableAssignment.ASSN_REM_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A date column counts as null only when it holds DBNull. A stored DateTime.MinValue
            /// is an ordinary value, and this returns false for it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_START_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_START_DATEColumn);
            }
            
            /// <summary>
            /// Once the start date is cleared, any DataColumn expression that refers to this column
            /// sees DBNull the next time it is evaluated.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_START_DATENull() {
                this[this.tableAssignment.ASSN_START_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same test as IsASSN_START_DATENull, applied to the finish-date column. The two
            /// columns are checked independently of each other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_FINISH_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_FINISH_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_FINISH_DATENull() {
                this[this.tableAssignment.ASSN_FINISH_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// This and the other AB_ methods use the same AssignmentDataTable reference as the
            /// ASSN_ methods, so all of them read cells of the same row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_WORKNull() {
                return this.IsNull(this.tableAssignment.AB_WORKColumn);
            }
            
            /// <summary>
            /// The row state changes as it does for any other Set method. A row that was Unchanged
            /// becomes Modified and is picked up by GetChanges.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_WORKNull() {
                this[this.tableAssignment.AB_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Returns true only for DBNull. Whether an AB_START without an AB_FINISH is valid is
            /// not checked anywhere in this class.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_STARTNull() {
                return this.IsNull(this.tableAssignment.AB_STARTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_STARTNull() {
                this[this.tableAssignment.AB_STARTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The test reads only the AB_FINISH cell. It does not look at AB_START.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_FINISHNull() {
                return this.IsNull(this.tableAssignment.AB_FINISHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_FINISHNull() {
                this[this.tableAssignment.AB_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Unboxing this cell after a false result is safe from the DBNull cast failure, but
            /// the stored type still has to match the cast used.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_COST_PER_USENull() {
                return this.IsNull(this.tableAssignment.AB_COST_PER_USEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_COST_PER_USENull() {
                this[this.tableAssignment.AB_COST_PER_USEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The answer reflects the row at the moment of the call. Later writes through the
            /// indexer or any Set method can change it.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_COSTNull() {
                return this.IsNull(this.tableAssignment.AB_COSTColumn);
            }
            
            /// <summary>
            /// Clearing inside a DataSet with EnforceConstraints turned off still passes the
            /// column-level AllowDBNull and ReadOnly checks.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_COSTNull() {
                this[this.tableAssignment.AB_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same pattern as the other date tests; only DBNull counts as null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_RESUME_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_RESUME_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_RESUME_DATENull() {
                this[this.tableAssignment.ASSN_RESUME_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Reads the stop-date column alone. Its pairing with ASSN_RESUME_DATE is not checked
            /// here.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_STOP_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_STOP_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_STOP_DATENull() {
                this[this.tableAssignment.ASSN_STOP_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The name is used as it stands. The method returns true only when this column's cell
            /// holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ENTSUMPROJIDNull() {
                return this.IsNull(this.tableAssignment.ASSN_ENTSUMPROJIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ENTSUMPROJIDNull() {
                this[this.tableAssignment.ASSN_ENTSUMPROJIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Cost columns follow the same rule as the work columns: a stored zero makes this
            /// return false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_COSTColumn);
            }
            
            /// <summary>
            /// Clears only the total cost. Actual, remaining and overtime cost cells keep their
            /// values.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_COSTNull() {
                this[this.tableAssignment.ASSN_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_COSTNull() {
                this[this.tableAssignment.ASSN_ACT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same DBNull test, applied to the actual overtime cost column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_OVT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_OVT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_OVT_COSTNull() {
                this[this.tableAssignment.ASSN_ACT_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A true result here says nothing about ASSN_ACT_COST or ASSN_COST, which are tested
            /// by their own methods.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_COSTNull() {
                this[this.tableAssignment.ASSN_REM_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same check as the other cost methods.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_OVT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_OVT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_OVT_COSTNull() {
                this[this.tableAssignment.ASSN_REM_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same check as the other cost methods, applied to the overtime cost column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_OVT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_OVT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_OVT_COSTNull() {
                this[this.tableAssignment.ASSN_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// For a string column, an empty string is a stored value and makes this return false.
            /// Only DBNull returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_NAMENull() {
                return this.IsNull(this.tableAssignment.TASK_NAMEColumn);
            }
            
            /// <summary>
            /// Clearing the name stores DBNull, not an empty string. Code that reads the cell as a
            /// string has to test this first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_NAMENull() {
                this[this.tableAssignment.TASK_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same string rule as TASK_NAME: an empty string is not treated as null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_NAMENull() {
                return this.IsNull(this.tableAssignment.RES_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_NAMENull() {
                this[this.tableAssignment.RES_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A stored 0 means zero percent and returns false. Only a cleared or never-set cell
            /// returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_PCT_WORK_COMPLETENull() {
                return this.IsNull(this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_PCT_WORK_COMPLETENull() {
                this[this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The name is used as it stands. The method returns true only when the cell holds
            /// DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACWPNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACWPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACWPNull() {
                this[this.tableAssignment.ASSN_ACWPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same DBNull test as IsASSN_ACWPNull, applied to its own column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BCWPNull() {
                return this.IsNull(this.tableAssignment.ASSN_BCWPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BCWPNull() {
                this[this.tableAssignment.ASSN_BCWPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same DBNull test, applied to its own column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BCWSNull() {
                return this.IsNull(this.tableAssignment.ASSN_BCWSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BCWSNull() {
                this[this.tableAssignment.ASSN_BCWSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A stored code of zero is a real value and makes this return false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BOOKING_TYPENull() {
                return this.IsNull(this.tableAssignment.ASSN_BOOKING_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BOOKING_TYPENull() {
                this[this.tableAssignment.ASSN_BOOKING_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_DEMAND_REQNull() {
                return this.IsNull(this.tableAssignment.ASSN_DEMAND_REQColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_DEMAND_REQNull() {
                this[this.tableAssignment.ASSN_DEMAND_REQColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The name is used as it stands. The method tests the column's cell for DBNull and
            /// nothing more.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_MATERIAL_RATE_FMTNull() {
                return this.IsNull(this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_MATERIAL_RATE_FMTNull() {
                this[this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same DBNull test as ASSN_DELAY, applied to the ASSN_DELAY_FMT column. The two
            /// columns are independent.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_DELAY_FMTNull() {
                return this.IsNull(this.tableAssignment.ASSN_DELAY_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_DELAY_FMTNull() {
                this[this.tableAssignment.ASSN_DELAY_FMTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A stored variance of zero makes this return false. Only DBNull means no variance has
            /// been recorded.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_START_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_START_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_START_VARNull() {
                this[this.tableAssignment.ASSN_START_VARColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_FINISH_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_FINISH_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_FINISH_VARNull() {
                this[this.tableAssignment.ASSN_FINISH_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// For a flag column, false is a stored value. This returns true only when the flag is
            /// DBNull, so the cell can be true, false or null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_HAS_LINKED_FIELDSNull() {
                return this.IsNull(this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn);
            }
            
            /// <summary>
            /// Clearing a flag leaves it unset, which differs from setting it to false. Code that
            /// reads it as bool must check IsASSN_HAS_LINKED_FIELDSNull first.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_HAS_LINKED_FIELDSNull() {
                this[this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same three-state rule as the other flag columns: true, false or DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_IS_CONFIRMEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_IS_CONFIRMEDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_IS_CONFIRMEDNull() {
                this[this.tableAssignment.ASSN_IS_CONFIRMEDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same three-state flag test.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_IS_PUBLISHEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_IS_PUBLISHEDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_IS_PUBLISHEDNull() {
                this[this.tableAssignment.ASSN_IS_PUBLISHEDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same three-state flag test.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_IS_OVERALLOCATEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_IS_OVERALLOCATEDNull() {
                this[this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_RES_TYPENull() {
                return this.IsNull(this.tableAssignment.ASSN_RES_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_RES_TYPENull() {
                this[this.tableAssignment.ASSN_RES_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same three-state flag test.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_RESPONSE_PENDINGNull() {
                return this.IsNull(this.tableAssignment.ASSN_RESPONSE_PENDINGColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_RESPONSE_PENDINGNull() {
                this[this.tableAssignment.ASSN_RESPONSE_PENDINGColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same three-state flag test.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_UPDATE_NEEDEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_UPDATE_NEEDEDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_UPDATE_NEEDEDNull() {
                this[this.tableAssignment.ASSN_UPDATE_NEEDEDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// For a Guid column, Guid.Empty is a stored value and makes this return false. Only
            /// DBNull returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_UID_OWNERNull() {
                return this.IsNull(this.tableAssignment.RES_UID_OWNERColumn);
            }
            
            /// <summary>
            /// Clearing the owner stores DBNull, not Guid.Empty, so the matching Is method then
            /// reports null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_UID_OWNERNull() {
                this[this.tableAssignment.RES_UID_OWNERColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same cost rule as the other cost tests: zero is a value, DBNull is not.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BUDGET_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_BUDGET_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BUDGET_COSTNull() {
                this[this.tableAssignment.ASSN_BUDGET_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BUDGET_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_BUDGET_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BUDGET_WORKNull() {
                this[this.tableAssignment.ASSN_BUDGET_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// PROJ_ columns live on this assignment row as well, so this tests the row's own copy
            /// of the cell, not a separate project row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_NAMENull() {
                return this.IsNull(this.tableAssignment.PROJ_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_NAMENull() {
                this[this.tableAssignment.PROJ_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// A stored zero is a value and makes this return false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_DIGITSNull() {
                return this.IsNull(this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_DIGITSNull() {
                this[this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_POSITIONNull() {
                return this.IsNull(this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_POSITIONNull() {
                this[this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same string rule as TASK_NAME: an empty string is a value, not null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_SYMBOLNull() {
                return this.IsNull(this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_SYMBOLNull() {
                this[this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_COST_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_COST_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_COST_VARNull() {
                this[this.tableAssignment.ASSN_COST_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The name is used as it stands. The test is DBNull only.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_CVNull() {
                return this.IsNull(this.tableAssignment.ASSN_CVColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_CVNull() {
                this[this.tableAssignment.ASSN_CVColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same string rule: an empty string is a stored value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_HYPERLINK_FRIENDLY_NAMENull() {
                return this.IsNull(this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_HYPERLINK_FRIENDLY_NAMENull() {
                this[this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests only this column. AssignmentHyperlinkHref is tested separately.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_HYPERLINK_ADDRESSNull() {
                return this.IsNull(this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_HYPERLINK_ADDRESSNull() {
                this[this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The one mixed-case column name in this group. The method works exactly like the
            /// upper-case ones.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAssignmentHyperlinkHrefNull() {
                return this.IsNull(this.tableAssignment.AssignmentHyperlinkHrefColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAssignmentHyperlinkHrefNull() {
                this[this.tableAssignment.AssignmentHyperlinkHrefColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// An empty string counts as stored notes. Only DBNull makes this return true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_NOTESNull() {
                return this.IsNull(this.tableAssignment.ASSN_NOTESColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_NOTESNull() {
                this[this.tableAssignment.ASSN_NOTESColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// The name is used as it stands. The method returns true only for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_SVNull() {
                return this.IsNull(this.tableAssignment.ASSN_SVColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_SVNull() {
                this[this.tableAssignment.ASSN_SVColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_VACNull() {
                return this.IsNull(this.tableAssignment.ASSN_VACColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_VACNull() {
                this[this.tableAssignment.ASSN_VACColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same variance rule as ASSN_START_VAR: zero is a value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_WORK_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_WORK_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_WORK_VARNull() {
                this[this.tableAssignment.ASSN_WORK_VARColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_MATERIAL_LABELNull() {
                return this.IsNull(this.tableAssignment.RES_MATERIAL_LABELColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_MATERIAL_LABELNull() {
                this[this.tableAssignment.RES_MATERIAL_LABELColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests the resource booking column. ASSN_BOOKING_TYPE has its own test, and neither
            /// depends on the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BOOKING_TYPENull() {
                return this.IsNull(this.tableAssignment.RES_BOOKING_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BOOKING_TYPENull() {
                this[this.tableAssignment.RES_BOOKING_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_TYPENull() {
                return this.IsNull(this.tableAssignment.RES_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_TYPENull() {
                this[this.tableAssignment.RES_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_GROUPNull() {
                return this.IsNull(this.tableAssignment.RES_GROUPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_GROUPNull() {
                this[this.tableAssignment.RES_GROUPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same three-state flag rule: true, false or DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsResourceIsGenericNull() {
                return this.IsNull(this.tableAssignment.ResourceIsGenericColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetResourceIsGenericNull() {
                this[this.tableAssignment.ResourceIsGenericColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same date rule: DateTime.MinValue counts as a stored value, not as null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMOD_DATENull() {
                return this.IsNull(this.tableAssignment.MOD_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMOD_DATENull() {
                this[this.tableAssignment.MOD_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Same date rule as MOD_DATE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCREATED_DATENull() {
                return this.IsNull(this.tableAssignment.CREATED_DATEColumn);
            }
            
            /// <summary>
            /// Clears the creation date like any other cell. Nothing in this method guards it
            /// against being cleared.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCREATED_DATENull() {
                this[this.tableAssignment.CREATED_DATEColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class DependencyRow : DataRow {
            
            /// <summary>
            /// Typed reference to the owning table. The constructor fills it once, so each property
            /// can reach its DataColumn without casting Table again on every access.
            /// </summary>
            private DependencyDataTable tableDependency;

            /// <summary>
            /// Internal, so only code in this assembly can call it. The DataRowBuilder it takes has
            /// no public constructor, so rows come into being through the DataTable row-creation
            /// path, not through new from outside.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal DependencyRow(DataRowBuilder rb) : 
                    base(rb) {
                // The base constructor has already tied the row to its table, so Table is set
                // here. If that table is not a DependencyDataTable, the cast throws
                // InvalidCastException and no row is built.
                this.tableDependency = ((DependencyDataTable)(this.Table));
            }
            
            /// <summary>
            /// Gets or sets the LINK_UID cell of this row as a Guid.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid LINK_UID {
                get {
                    // Unboxing needs a real Guid in the cell. If the cell holds DBNull, this
                    // throws InvalidCastException instead of returning Guid.Empty.
                    return ((System.Guid)(this[this.tableDependency.LINK_UIDColumn]));
                }
                set {
                    // Stores the Guid through the indexer, with the usual change events and
                    // row-state change. Guid.Empty is stored as an ordinary value, not as null.
                    this[this.tableDependency.LINK_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Gets or sets the PROJ_UID cell as a Guid. Its rules match those of LINK_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                get {
                    // Same unboxing rule as LINK_UID: a DBNull cell throws InvalidCastException.
                    return ((System.Guid)(this[this.tableDependency.PROJ_UIDColumn]));
                }
                set {
                    // If the table declares a unique constraint or a relation on this column, a
                    // write that breaks it throws ConstraintException while constraints are
                    // enforced.
                    this[this.tableDependency.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Gets or sets the LINK_PRED_UID cell as a Guid.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid LINK_PRED_UID {
                get {
                    // Same cast rule as the other Guid getters: DBNull cannot be read through this
                    // property.
                    return ((System.Guid)(this[this.tableDependency.LINK_PRED_UIDColumn]));
                }
                set {
                    // The value is stored as given. The setter does not compare it with
                    // LINK_SUCC_UID or with PROJ_UID.
                    this[this.tableDependency.LINK_PRED_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Gets or sets the LINK_SUCC_UID cell as a Guid.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid LINK_SUCC_UID {
                get {
                    // Same cast rule: a DBNull cell throws InvalidCastException.
                    return ((System.Guid)(this[this.tableDependency.LINK_SUCC_UIDColumn]));
                }
                set {
                    // The setter stores the value as given, even when it equals LINK_PRED_UID. Any
                    // check on the pair has to happen outside this property.
                    this[this.tableDependency.LINK_SUCC_UIDColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
