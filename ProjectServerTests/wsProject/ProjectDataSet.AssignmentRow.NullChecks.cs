/*
 * Adds null tests and null setters to the Assignment row of ProjectDataSet, and defines a
 * Dependency row with four Guid columns. Each Is…Null method asks DataRow.IsNull whether a
 * column's current value is DBNull. Each matching Set…Null clears that column by writing
 * Convert.DBNull through the row indexer. A caller can therefore test a column before reading it,
 * and clear it with DBNull rather than a sentinel value. Column objects come from the row's typed
 * table (tableAssignment or tableDependency); DependencyRow fills tableDependency in its
 * constructor by casting the owning table. Warning 1591, which flags public members without XML
 * doc comments, is turned off here and restored at the end.
 */
#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class ProjectDataSet : global::System.Data.DataSet {

        /// <summary>
        /// Represents strongly named DataRow class.
        /// </summary>
        public partial class AssignmentRow : global::System.Data.DataRow {

            /// <summary>
            /// Returns true only when ASSN_ACT_START holds DBNull. DebuggerNonUserCode makes a
            /// debugger step over this member by default. IsNull reads the current version, so on a
            /// deleted row it throws DeletedRowInaccessibleException instead of returning a result.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_STARTNull() {
                // Passing the DataColumn object skips the name lookup that IsNull(string) would
                // do. A column from another table makes IsNull throw ArgumentException.
                return this.IsNull(this.tableAssignment.ASSN_ACT_STARTColumn);
            }
            
            /// <summary>
            /// Stores Convert.DBNull, which is the same object as DBNull.Value. The indexer raises
            /// the table's ColumnChanging and ColumnChanged events, and an unchanged row in its
            /// table moves to RowState Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_STARTNull() {
                // A column that disallows null can reject this write with NoNullAllowedException,
                // so clear only columns that accept DBNull.
                this[this.tableAssignment.ASSN_ACT_STARTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// A stored DateTime.MinValue in ASSN_ACT_FINISH is a real value and gives false; only
            /// DBNull gives true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_FINISHNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_FINISHColumn);
            }
            
            /// <summary>
            /// After this call IsASSN_ACT_FINISHNull returns true until a non-null value is written
            /// back.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_FINISHNull() {
                this[this.tableAssignment.ASSN_ACT_FINISHColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// True when ASSN_WORK_CONTOUR holds DBNull; any stored number, including 0, returns
            /// false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_WORK_CONTOURNull() {
                return this.IsNull(this.tableAssignment.ASSN_WORK_CONTOURColumn);
            }
            
            /// <summary>
            /// Clears ASSN_WORK_CONTOUR; on a deleted row the indexer throws instead of writing.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_WORK_CONTOURNull() {
                this[this.tableAssignment.ASSN_WORK_CONTOURColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Zero and null differ here: an ASSN_DELAY of 0 returns false, and only DBNull returns
            /// true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_DELAYNull() {
                return this.IsNull(this.tableAssignment.ASSN_DELAYColumn);
            }
            
            /// <summary>
            /// Writes DBNull to ASSN_DELAY, so a later IsASSN_DELAYNull returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_DELAYNull() {
                this[this.tableAssignment.ASSN_DELAYColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_LEVELING_DELAY for DBNull in the row's current version.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_LEVELING_DELAYNull() {
                return this.IsNull(this.tableAssignment.ASSN_LEVELING_DELAYColumn);
            }
            
            /// <summary>
            /// Clears ASSN_LEVELING_DELAY; the change shows up in GetChanges once the row is
            /// Modified.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_LEVELING_DELAYNull() {
                this[this.tableAssignment.ASSN_LEVELING_DELAYColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// True only for DBNull in ASSN_COST_RATE_TABLE; a stored 0 counts as a value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_COST_RATE_TABLENull() {
                return this.IsNull(this.tableAssignment.ASSN_COST_RATE_TABLEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_COST_RATE_TABLE by storing DBNull through the typed column object.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_COST_RATE_TABLENull() {
                this[this.tableAssignment.ASSN_COST_RATE_TABLEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// For example, ASSN_UNITS holding 0 returns false and ASSN_UNITS holding DBNull
            /// returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_UNITSNull() {
                return this.IsNull(this.tableAssignment.ASSN_UNITSColumn);
            }
            
            /// <summary>
            /// Clears ASSN_UNITS, raising the same column events as any other edit.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_UNITSNull() {
                this[this.tableAssignment.ASSN_UNITSColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_WORK; test it first when the stored value is about to be cast to a
            /// non-null type, because casting DBNull throws.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_WORK; calling it twice leaves the same DBNull value stored.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_WORKNull() {
                this[this.tableAssignment.ASSN_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// True when ASSN_ACT_WORK holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_ACT_WORK; inside a BeginEdit block the DBNull stays proposed until
            /// EndEdit.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_WORKNull() {
                this[this.tableAssignment.ASSN_ACT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_REG_WORK for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REG_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_REG_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_REG_WORK through the row indexer.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REG_WORKNull() {
                this[this.tableAssignment.ASSN_REG_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_OVT_WORK; a value of 0 returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_OVT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_OVT_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_OVT_WORK by writing DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_OVT_WORKNull() {
                this[this.tableAssignment.ASSN_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// True when ASSN_REM_WORK holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_REM_WORK; this column is independent of ASSN_WORK, and neither setter
            /// touches the other.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_WORKNull() {
                this[this.tableAssignment.ASSN_REM_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_ACT_OVT_WORK for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_OVT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_OVT_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_ACT_OVT_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_OVT_WORKNull() {
                this[this.tableAssignment.ASSN_ACT_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_REM_OVT_WORK for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_OVT_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_OVT_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_REM_OVT_WORK through the indexer, with the usual column events.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_OVT_WORKNull() {
                this[this.tableAssignment.ASSN_REM_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// True when ASSN_START_DATE holds DBNull; DateTime.MinValue is a value and gives
            /// false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_START_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_START_DATEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_START_DATE; IsASSN_START_DATENull then returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_START_DATENull() {
                this[this.tableAssignment.ASSN_START_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_FINISH_DATE for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_FINISH_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_FINISH_DATEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_FINISH_DATE; ASSN_START_DATE is a separate column and is left as it was.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_FINISH_DATENull() {
                this[this.tableAssignment.ASSN_FINISH_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// True when AB_WORK holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_WORKNull() {
                return this.IsNull(this.tableAssignment.AB_WORKColumn);
            }
            
            /// <summary>
            /// Clears AB_WORK by writing Convert.DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_WORKNull() {
                this[this.tableAssignment.AB_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests AB_START for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_STARTNull() {
                return this.IsNull(this.tableAssignment.AB_STARTColumn);
            }
            
            /// <summary>
            /// Clears AB_START.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_STARTNull() {
                this[this.tableAssignment.AB_STARTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests AB_FINISH for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_FINISHNull() {
                return this.IsNull(this.tableAssignment.AB_FINISHColumn);
            }
            
            /// <summary>
            /// Clears AB_FINISH; like every setter here, it throws DeletedRowInaccessibleException
            /// on a deleted row.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_FINISHNull() {
                this[this.tableAssignment.AB_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// True when AB_COST_PER_USE holds DBNull; a cost of 0 returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_COST_PER_USENull() {
                return this.IsNull(this.tableAssignment.AB_COST_PER_USEColumn);
            }
            
            /// <summary>
            /// Clears AB_COST_PER_USE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_COST_PER_USENull() {
                this[this.tableAssignment.AB_COST_PER_USEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests AB_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAB_COSTNull() {
                return this.IsNull(this.tableAssignment.AB_COSTColumn);
            }
            
            /// <summary>
            /// Clears AB_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAB_COSTNull() {
                this[this.tableAssignment.AB_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// True when ASSN_RESUME_DATE holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_RESUME_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_RESUME_DATEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_RESUME_DATE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_RESUME_DATENull() {
                this[this.tableAssignment.ASSN_RESUME_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_STOP_DATE for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_STOP_DATENull() {
                return this.IsNull(this.tableAssignment.ASSN_STOP_DATEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_STOP_DATE; ASSN_RESUME_DATE is not affected.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_STOP_DATENull() {
                this[this.tableAssignment.ASSN_STOP_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_ENTSUMPROJID for DBNull; a stored Guid.Empty counts as a value and gives
            /// false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ENTSUMPROJIDNull() {
                return this.IsNull(this.tableAssignment.ASSN_ENTSUMPROJIDColumn);
            }
            
            /// <summary>
            /// Clears ASSN_ENTSUMPROJID by storing DBNull rather than Guid.Empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ENTSUMPROJIDNull() {
                this[this.tableAssignment.ASSN_ENTSUMPROJIDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// True when ASSN_COST holds DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_COSTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_COST; the other cost columns stay as they were.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_COSTNull() {
                this[this.tableAssignment.ASSN_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_ACT_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_COSTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_ACT_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_COSTNull() {
                this[this.tableAssignment.ASSN_ACT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_ACT_OVT_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACT_OVT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACT_OVT_COSTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_ACT_OVT_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACT_OVT_COSTNull() {
                this[this.tableAssignment.ASSN_ACT_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_REM_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_COSTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_REM_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_COSTNull() {
                this[this.tableAssignment.ASSN_REM_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_REM_OVT_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_REM_OVT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_REM_OVT_COSTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_REM_OVT_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_REM_OVT_COSTNull() {
                this[this.tableAssignment.ASSN_REM_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_OVT_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_OVT_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_OVT_COSTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_OVT_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_OVT_COSTNull() {
                this[this.tableAssignment.ASSN_OVT_COSTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// True only when TASK_NAME holds DBNull; any stored string returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_NAMENull() {
                return this.IsNull(this.tableAssignment.TASK_NAMEColumn);
            }
            
            /// <summary>
            /// Clears TASK_NAME by storing DBNull, not a null reference.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_NAMENull() {
                this[this.tableAssignment.TASK_NAMEColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_NAME for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_NAMENull() {
                return this.IsNull(this.tableAssignment.RES_NAMEColumn);
            }
            
            /// <summary>
            /// Clears RES_NAME; the row's other resource columns are untouched.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_NAMENull() {
                this[this.tableAssignment.RES_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_PCT_WORK_COMPLETE: 0 returns false, DBNull returns true.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_PCT_WORK_COMPLETENull() {
                return this.IsNull(this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_PCT_WORK_COMPLETE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_PCT_WORK_COMPLETENull() {
                this[this.tableAssignment.ASSN_PCT_WORK_COMPLETEColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_ACWP for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_ACWPNull() {
                return this.IsNull(this.tableAssignment.ASSN_ACWPColumn);
            }
            
            /// <summary>
            /// Clears ASSN_ACWP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_ACWPNull() {
                this[this.tableAssignment.ASSN_ACWPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_BCWP for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BCWPNull() {
                return this.IsNull(this.tableAssignment.ASSN_BCWPColumn);
            }
            
            /// <summary>
            /// Clears ASSN_BCWP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BCWPNull() {
                this[this.tableAssignment.ASSN_BCWPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_BCWS for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BCWSNull() {
                return this.IsNull(this.tableAssignment.ASSN_BCWSColumn);
            }
            
            /// <summary>
            /// Clears ASSN_BCWS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BCWSNull() {
                this[this.tableAssignment.ASSN_BCWSColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_BOOKING_TYPE for DBNull; a stored 0 is a value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BOOKING_TYPENull() {
                return this.IsNull(this.tableAssignment.ASSN_BOOKING_TYPEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_BOOKING_TYPE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BOOKING_TYPENull() {
                this[this.tableAssignment.ASSN_BOOKING_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_DEMAND_REQ for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_DEMAND_REQNull() {
                return this.IsNull(this.tableAssignment.ASSN_DEMAND_REQColumn);
            }
            
            /// <summary>
            /// Clears ASSN_DEMAND_REQ.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_DEMAND_REQNull() {
                this[this.tableAssignment.ASSN_DEMAND_REQColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_MATERIAL_RATE_FMT for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_MATERIAL_RATE_FMTNull() {
                return this.IsNull(this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_MATERIAL_RATE_FMT.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_MATERIAL_RATE_FMTNull() {
                this[this.tableAssignment.ASSN_MATERIAL_RATE_FMTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_DELAY_FMT for DBNull, separately from ASSN_DELAY.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_DELAY_FMTNull() {
                return this.IsNull(this.tableAssignment.ASSN_DELAY_FMTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_DELAY_FMT; ASSN_DELAY keeps its value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_DELAY_FMTNull() {
                this[this.tableAssignment.ASSN_DELAY_FMTColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_START_VAR for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_START_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_START_VARColumn);
            }
            
            /// <summary>
            /// Clears ASSN_START_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_START_VARNull() {
                this[this.tableAssignment.ASSN_START_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_FINISH_VAR for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_FINISH_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_FINISH_VARColumn);
            }
            
            /// <summary>
            /// Clears ASSN_FINISH_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_FINISH_VARNull() {
                this[this.tableAssignment.ASSN_FINISH_VARColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_HAS_LINKED_FIELDS: a stored false returns false, because only DBNull
            /// counts as null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_HAS_LINKED_FIELDSNull() {
                return this.IsNull(this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn);
            }
            
            /// <summary>
            /// Clears ASSN_HAS_LINKED_FIELDS, giving a third state besides true and false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_HAS_LINKED_FIELDSNull() {
                this[this.tableAssignment.ASSN_HAS_LINKED_FIELDSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_IS_CONFIRMED; false and DBNull are different answers.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_IS_CONFIRMEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_IS_CONFIRMEDColumn);
            }
            
            /// <summary>
            /// Clears ASSN_IS_CONFIRMED.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_IS_CONFIRMEDNull() {
                this[this.tableAssignment.ASSN_IS_CONFIRMEDColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_IS_PUBLISHED for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_IS_PUBLISHEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_IS_PUBLISHEDColumn);
            }
            
            /// <summary>
            /// Clears ASSN_IS_PUBLISHED.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_IS_PUBLISHEDNull() {
                this[this.tableAssignment.ASSN_IS_PUBLISHEDColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_IS_OVERALLOCATED for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_IS_OVERALLOCATEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn);
            }
            
            /// <summary>
            /// Clears ASSN_IS_OVERALLOCATED.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_IS_OVERALLOCATEDNull() {
                this[this.tableAssignment.ASSN_IS_OVERALLOCATEDColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_RES_TYPE for DBNull; RES_TYPE further down is a separate column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_RES_TYPENull() {
                return this.IsNull(this.tableAssignment.ASSN_RES_TYPEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_RES_TYPE only.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_RES_TYPENull() {
                this[this.tableAssignment.ASSN_RES_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_RESPONSE_PENDING for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_RESPONSE_PENDINGNull() {
                return this.IsNull(this.tableAssignment.ASSN_RESPONSE_PENDINGColumn);
            }
            
            /// <summary>
            /// Clears ASSN_RESPONSE_PENDING.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_RESPONSE_PENDINGNull() {
                this[this.tableAssignment.ASSN_RESPONSE_PENDINGColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_UPDATE_NEEDED for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_UPDATE_NEEDEDNull() {
                return this.IsNull(this.tableAssignment.ASSN_UPDATE_NEEDEDColumn);
            }
            
            /// <summary>
            /// Clears ASSN_UPDATE_NEEDED.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_UPDATE_NEEDEDNull() {
                this[this.tableAssignment.ASSN_UPDATE_NEEDEDColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests RES_UID_OWNER; Guid.Empty is a value, DBNull is null.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_UID_OWNERNull() {
                return this.IsNull(this.tableAssignment.RES_UID_OWNERColumn);
            }
            
            /// <summary>
            /// Clears RES_UID_OWNER with DBNull rather than Guid.Empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_UID_OWNERNull() {
                this[this.tableAssignment.RES_UID_OWNERColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_BUDGET_COST for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BUDGET_COSTNull() {
                return this.IsNull(this.tableAssignment.ASSN_BUDGET_COSTColumn);
            }
            
            /// <summary>
            /// Clears ASSN_BUDGET_COST.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BUDGET_COSTNull() {
                this[this.tableAssignment.ASSN_BUDGET_COSTColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_BUDGET_WORK for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_BUDGET_WORKNull() {
                return this.IsNull(this.tableAssignment.ASSN_BUDGET_WORKColumn);
            }
            
            /// <summary>
            /// Clears ASSN_BUDGET_WORK.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_BUDGET_WORKNull() {
                this[this.tableAssignment.ASSN_BUDGET_WORKColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests PROJ_NAME for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_NAMENull() {
                return this.IsNull(this.tableAssignment.PROJ_NAMEColumn);
            }
            
            /// <summary>
            /// Clears PROJ_NAME in this assignment row only; other rows and tables keep their
            /// values.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_NAMENull() {
                this[this.tableAssignment.PROJ_NAMEColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests PROJ_OPT_CURRENCY_DIGITS; a stored 0 digits returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_DIGITSNull() {
                return this.IsNull(this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn);
            }
            
            /// <summary>
            /// Clears PROJ_OPT_CURRENCY_DIGITS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_DIGITSNull() {
                this[this.tableAssignment.PROJ_OPT_CURRENCY_DIGITSColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests PROJ_OPT_CURRENCY_POSITION for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_POSITIONNull() {
                return this.IsNull(this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn);
            }
            
            /// <summary>
            /// Clears PROJ_OPT_CURRENCY_POSITION.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_POSITIONNull() {
                this[this.tableAssignment.PROJ_OPT_CURRENCY_POSITIONColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests PROJ_OPT_CURRENCY_SYMBOL for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_SYMBOLNull() {
                return this.IsNull(this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn);
            }
            
            /// <summary>
            /// Clears PROJ_OPT_CURRENCY_SYMBOL.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_SYMBOLNull() {
                this[this.tableAssignment.PROJ_OPT_CURRENCY_SYMBOLColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_COST_VAR for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_COST_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_COST_VARColumn);
            }
            
            /// <summary>
            /// Clears ASSN_COST_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_COST_VARNull() {
                this[this.tableAssignment.ASSN_COST_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_CV for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_CVNull() {
                return this.IsNull(this.tableAssignment.ASSN_CVColumn);
            }
            
            /// <summary>
            /// Clears ASSN_CV.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_CVNull() {
                this[this.tableAssignment.ASSN_CVColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_HYPERLINK_FRIENDLY_NAME for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_HYPERLINK_FRIENDLY_NAMENull() {
                return this.IsNull(this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn);
            }
            
            /// <summary>
            /// Clears ASSN_HYPERLINK_FRIENDLY_NAME; ASSN_HYPERLINK_ADDRESS is left as it was.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_HYPERLINK_FRIENDLY_NAMENull() {
                this[this.tableAssignment.ASSN_HYPERLINK_FRIENDLY_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_HYPERLINK_ADDRESS for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_HYPERLINK_ADDRESSNull() {
                return this.IsNull(this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn);
            }
            
            /// <summary>
            /// Clears ASSN_HYPERLINK_ADDRESS.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_HYPERLINK_ADDRESSNull() {
                this[this.tableAssignment.ASSN_HYPERLINK_ADDRESSColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests AssignmentHyperlinkHref for DBNull; this column follows the same pattern
            /// despite its different naming.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAssignmentHyperlinkHrefNull() {
                return this.IsNull(this.tableAssignment.AssignmentHyperlinkHrefColumn);
            }
            
            /// <summary>
            /// Clears AssignmentHyperlinkHref.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAssignmentHyperlinkHrefNull() {
                this[this.tableAssignment.AssignmentHyperlinkHrefColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_NOTES for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_NOTESNull() {
                return this.IsNull(this.tableAssignment.ASSN_NOTESColumn);
            }
            
            /// <summary>
            /// Clears ASSN_NOTES.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_NOTESNull() {
                this[this.tableAssignment.ASSN_NOTESColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_SV for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_SVNull() {
                return this.IsNull(this.tableAssignment.ASSN_SVColumn);
            }
            
            /// <summary>
            /// Clears ASSN_SV.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_SVNull() {
                this[this.tableAssignment.ASSN_SVColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ASSN_VAC for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_VACNull() {
                return this.IsNull(this.tableAssignment.ASSN_VACColumn);
            }
            
            /// <summary>
            /// Clears ASSN_VAC.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_VACNull() {
                this[this.tableAssignment.ASSN_VACColumn] = global::System.Convert.DBNull;
            }

            /// <summary>
            /// Tests ASSN_WORK_VAR for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsASSN_WORK_VARNull() {
                return this.IsNull(this.tableAssignment.ASSN_WORK_VARColumn);
            }
            
            /// <summary>
            /// Clears ASSN_WORK_VAR.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetASSN_WORK_VARNull() {
                this[this.tableAssignment.ASSN_WORK_VARColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_MATERIAL_LABEL for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_MATERIAL_LABELNull() {
                return this.IsNull(this.tableAssignment.RES_MATERIAL_LABELColumn);
            }
            
            /// <summary>
            /// Clears RES_MATERIAL_LABEL.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_MATERIAL_LABELNull() {
                this[this.tableAssignment.RES_MATERIAL_LABELColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_BOOKING_TYPE, which is distinct from ASSN_BOOKING_TYPE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_BOOKING_TYPENull() {
                return this.IsNull(this.tableAssignment.RES_BOOKING_TYPEColumn);
            }
            
            /// <summary>
            /// Clears RES_BOOKING_TYPE only.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_BOOKING_TYPENull() {
                this[this.tableAssignment.RES_BOOKING_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_TYPE for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_TYPENull() {
                return this.IsNull(this.tableAssignment.RES_TYPEColumn);
            }
            
            /// <summary>
            /// Clears RES_TYPE.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_TYPENull() {
                this[this.tableAssignment.RES_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests RES_GROUP for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsRES_GROUPNull() {
                return this.IsNull(this.tableAssignment.RES_GROUPColumn);
            }
            
            /// <summary>
            /// Clears RES_GROUP.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetRES_GROUPNull() {
                this[this.tableAssignment.RES_GROUPColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests ResourceIsGeneric; a stored false returns false.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsResourceIsGenericNull() {
                return this.IsNull(this.tableAssignment.ResourceIsGenericColumn);
            }
            
            /// <summary>
            /// Clears ResourceIsGeneric.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetResourceIsGenericNull() {
                this[this.tableAssignment.ResourceIsGenericColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests MOD_DATE for DBNull; DateTime.MinValue is a value.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMOD_DATENull() {
                return this.IsNull(this.tableAssignment.MOD_DATEColumn);
            }
            
            /// <summary>
            /// Clears MOD_DATE; this setter does not stamp or move any other date column.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMOD_DATENull() {
                this[this.tableAssignment.MOD_DATEColumn] = global::System.Convert.DBNull;
            }
            
            /// <summary>
            /// Tests CREATED_DATE for DBNull.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCREATED_DATENull() {
                return this.IsNull(this.tableAssignment.CREATED_DATEColumn);
            }
            
            /// <summary>
            /// Clears CREATED_DATE, the last of the Assignment null pairs; each pair follows the
            /// same test-then-clear shape.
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
        public partial class DependencyRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed reference to the owning table, set once in the constructor. The four
            /// properties reach their column objects through it without casting Table on each
            /// access.
            /// </summary>
            private DependencyDataTable tableDependency;
            
            /// <summary>
            /// Internal because a DataRowBuilder is only produced inside System.Data when a table
            /// makes a new row. Get rows through the table's row factory rather than this
            /// constructor.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal DependencyRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                // The cast assumes the row's table is a DependencyDataTable; any other table type
                // throws InvalidCastException here. A row never changes tables, so the cached
                // reference stays valid.
                this.tableDependency = ((DependencyDataTable)(this.Table));
            }

            /// <summary>
            /// Reads and writes LINK_UID as a Guid through the cached table's column object.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid LINK_UID {
                // Unboxes the stored value; if LINK_UID holds DBNull the cast throws
                // InvalidCastException, so read it only when the column holds a Guid.
                get {
                    return ((global::System.Guid)(this[this.tableDependency.LINK_UIDColumn]));
                }
                // Boxes the Guid and stores it through the indexer, raising the table's column
                // events. Guid.Empty is stored as an ordinary value, not as DBNull.
                set {
                    this[this.tableDependency.LINK_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Reads and writes PROJ_UID as a Guid, with the same rules as LINK_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_UID {
                // A DBNull in PROJ_UID makes this unboxing cast throw InvalidCastException.
                get {
                    return ((global::System.Guid)(this[this.tableDependency.PROJ_UIDColumn]));
                }
                // Writing PROJ_UID changes this row only; an unchanged row in its table becomes
                // Modified.
                set {
                    this[this.tableDependency.PROJ_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Reads and writes LINK_PRED_UID as a Guid; setting it never touches LINK_SUCC_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid LINK_PRED_UID {
                get {
                    // Throws InvalidCastException if LINK_PRED_UID holds DBNull.
                    return ((global::System.Guid)(this[this.tableDependency.LINK_PRED_UIDColumn]));
                }
                // Stores the Guid through the indexer; on a deleted row this throws
                // DeletedRowInaccessibleException.
                set {
                    this[this.tableDependency.LINK_PRED_UIDColumn] = value;
                }
            }
            
            /// <summary>
            /// Reads and writes LINK_SUCC_UID as a Guid, independently of LINK_PRED_UID. For
            /// example, setting both to the same Guid stores that value in each column without any
            /// check.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid LINK_SUCC_UID {
                get {
                    // Throws InvalidCastException if LINK_SUCC_UID holds DBNull.
                    return ((global::System.Guid)(this[this.tableDependency.LINK_SUCC_UIDColumn]));
                }
                // Stores the Guid and raises ColumnChanging and ColumnChanged like the other
                // setters.
                set {
                    this[this.tableDependency.LINK_SUCC_UIDColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
