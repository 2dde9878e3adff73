#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        public partial class TaskRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed table this row belongs to. Every property and method here takes its column
            /// objects from it, so a null value in this field makes any member throw
            /// NullReferenceException before the row is touched.
            /// </summary>
            private TaskDataTable tableTask;

            /// <summary>
            /// DebuggerNonUserCode makes the debugger step over this accessor when only user code
            /// is debugged, so stepping moves through it to the caller.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_HYPERLINK_SUB_ADDRESS {
                // The getter never substitutes a default for an empty cell: a DBNull string cell
                // makes the cast fail instead of yielding null.
                get {
                    try {
                        // The indexer returns the cell as object. For a DBNull cell the reference
                        // cast to string fails with InvalidCastException, which the catch below
                        // handles.
                        return ((string)(this[this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Rethrows as StrongTypingException naming the column and table, and keeps
                        // the cast failure as the inner exception so its stack trace stays
                        // available.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_HYPERLINK_SUB_ADDRESS\' in table \'Task\' is DBNul" +
                                "l.", e);
                    }
                }
                // Writes go through the DataRow indexer, which converts the value to the column's
                // DataType and raises the table's ColumnChanging and ColumnChanged events.
                set {
                    // For an attached row in the Unchanged state, this assignment moves RowState
                    // to Modified once any open edit ends, and RejectChanges would restore the
                    // earlier value.
                    this[this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn] = value;
                }
            }
            
            /// <summary>
            /// A DBNull cell does not read as false here: the unbox to bool fails and the caller
            /// gets StrongTypingException, so test the cell first if it may be empty.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool TASK_IS_ROLLED_UP {
                get {
                    try {
                        // Trace: if the cell holds DBNull.Value, unboxing it as bool throws
                        // InvalidCastException. If it holds a boxed true, the getter returns true.
                        return ((bool)(this[this.tableTask.TASK_IS_ROLLED_UPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Callers catching StrongTypingException learn which column was empty from
                        // this message, which names TASK_IS_ROLLED_UP and the Task table.
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_IS_ROLLED_UP\' in table \'Task\' is DBNull.", e);
                    }
                }
                // This setter cannot clear the cell, because a bool argument always boxes to true
                // or false. Only DBNull written through the row empties it.
                set {
                    this[this.tableTask.TASK_IS_ROLLED_UPColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TASK_NOTES {
                get {
                    try {
                        // Any string stored in the cell is returned as it is, with no trimming or
                        // conversion.
                        return ((string)(this[this.tableTask.TASK_NOTESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_NOTES\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // If the column has a MaxLength set, a longer string is rejected with
                    // ArgumentException at this assignment.
                    this[this.tableTask.TASK_NOTESColumn] = value;
                }
            }
            
            /// <summary>
            /// The read path matches the bool property but unboxes to double. DBNull is never
            /// turned into 0 or NaN.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_SPI {
                get {
                    try {
                        // Trace: a cell holding 0.85 returns 0.85. A DBNull cell fails the unbox
                        // and lands in the catch below.
                        return ((double)(this[this.tableTask.TASK_SPIColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_SPI\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // The setter does no range check of its own, so any double, NaN included,
                    // reaches the indexer as given.
                    this[this.tableTask.TASK_SPIColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_SV {
                get {
                    try {
                        // Negative and positive values come back exactly as stored, because the
                        // getter only unboxes.
                        return ((double)(this[this.tableTask.TASK_SVColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_SV\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_SVColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TaskSVP {
                get {
                    try {
                        // Trace: a cell holding 12 returns 12. DBNull.Value fails the unbox to int
                        // and is rewrapped below.
                        return ((int)(this[this.tableTask.TaskSVPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TaskSVP\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // If the column's DataType is not Int32, the indexer converts the boxed int
                    // and reports a failed conversion as an exception from this assignment.
                    this[this.tableTask.TaskSVPColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_TCPI {
                get {
                    try {
                        // Returns the stored double unrounded and leaves formatting to callers.
                        return ((double)(this[this.tableTask.TASK_TCPIColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_TCPI\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableTask.TASK_TCPIColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TASK_WORK_VAR {
                get {
                    try {
                        // Like the other double properties, an empty TASK_WORK_VAR cell surfaces
                        // only as StrongTypingException, and the message names this column.
                        return ((double)(this[this.tableTask.TASK_WORK_VARColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TASK_WORK_VAR\' in table \'Task\' is DBNull.", e);
                    }
                }
                set {
                    // Writing a value replaces any earlier DBNull in the cell, so a later null
                    // test on TASK_WORK_VAR returns false.
                    this[this.tableTask.TASK_WORK_VARColumn] = value;
                }
            }
            
            /// <summary>
            /// DataRow.IsNull answers from the column storage without any cast, so unlike the typed
            /// getters it cannot throw StrongTypingException for an empty TASK_PARENT_UID.
            /// </summary>
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PARENT_UIDNull() {
                return this.IsNull(this.tableTask.TASK_PARENT_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PARENT_UIDNull() {
                // Convert.DBNull is the same object as DBNull.Value, the marker the table stores
                // for an empty cell.
                this[this.tableTask.TASK_PARENT_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_NAMENull() {
                // Trace: right after SetTASK_NAMENull this returns true. Once any non-null value
                // is written to TASK_NAME, it returns false.
                return this.IsNull(this.tableTask.TASK_NAMEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_NAMENull() {
                // If TASK_NAME has AllowDBNull set to false, as key columns do, this write throws
                // NoNullAllowedException instead of clearing the cell.
                this[this.tableTask.TASK_NAMEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IDNull() {
                // Reading the null state raises no column events and leaves RowState as it is.
                return this.IsNull(this.tableTask.TASK_IDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IDNull() {
                // Raises ColumnChanging and ColumnChanged with DBNull as the proposed value, just
                // as a typed setter does for a real value.
                this[this.tableTask.TASK_IDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_MILESTONENull() {
                // Inside BeginEdit the default version is the proposed one, so a pending clear of
                // TASK_IS_MILESTONE already reads as true here.
                return this.IsNull(this.tableTask.TASK_IS_MILESTONEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_MILESTONENull() {
                // During an edit the DBNull stays proposed until EndEdit, and CancelEdit discards
                // it and restores the prior cell.
                this[this.tableTask.TASK_IS_MILESTONEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_SUMMARYNull() {
                // The column object is passed directly, so no lookup by column name happens on
                // each call.
                return this.IsNull(this.tableTask.TASK_IS_SUMMARYColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_SUMMARYNull() {
                // On an attached Unchanged row this moves RowState to Modified, and RejectChanges
                // puts back the earlier TASK_IS_SUMMARY value.
                this[this.tableTask.TASK_IS_SUMMARYColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_MARKEDNull() {
                // Returns true only for an empty cell. Any stored value makes it false, whatever
                // that value is.
                return this.IsNull(this.tableTask.TASK_IS_MARKEDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_MARKEDNull() {
                // A second call leaves the same DBNull. No value changes, but the write still
                // passes through the indexer.
                this[this.tableTask.TASK_IS_MARKEDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IGNORES_RES_CALNull() {
                return this.IsNull(this.tableTask.TASK_IGNORES_RES_CALColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IGNORES_RES_CALNull() {
                // A read-only column, such as one defined by an Expression, rejects this write
                // with ReadOnlyException.
                this[this.tableTask.TASK_IGNORES_RES_CALColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_EFFORT_DRIVENNull() {
                return this.IsNull(this.tableTask.TASK_IS_EFFORT_DRIVENColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_EFFORT_DRIVENNull() {
                // On a row already deleted from its table, the write throws
                // DeletedRowInaccessibleException rather than clearing the cell.
                this[this.tableTask.TASK_IS_EFFORT_DRIVENColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_CRITICALNull() {
                // Use this before reading TASK_IS_CRITICAL as a value type. Unboxing an empty cell
                // is what makes typed reads fail, as the properties above show.
                return this.IsNull(this.tableTask.TASK_IS_CRITICALColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_CRITICALNull() {
                this[this.tableTask.TASK_IS_CRITICALColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_EXTERNALNull() {
                return this.IsNull(this.tableTask.TASK_IS_EXTERNALColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_EXTERNALNull() {
                // For an attached row, the owning DataSet then reports HasChanges until
                // AcceptChanges or RejectChanges runs.
                this[this.tableTask.TASK_IS_EXTERNALColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_FROM_FINISH_SUBPROJNull() {
                return this.IsNull(this.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_FROM_FINISH_SUBPROJNull() {
                // Calling AcceptChanges after this makes DBNull the original value of
                // TASK_IS_FROM_FINISH_SUBPROJ, so a later RejectChanges keeps the cell empty.
                this[this.tableTask.TASK_IS_FROM_FINISH_SUBPROJColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_OVERALLOCATEDNull() {
                // Only DBNull counts. A stored value of any kind yields false.
                return this.IsNull(this.tableTask.TASK_IS_OVERALLOCATEDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_OVERALLOCATEDNull() {
                this[this.tableTask.TASK_IS_OVERALLOCATEDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_RECURRINGNull() {
                return this.IsNull(this.tableTask.TASK_IS_RECURRINGColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_RECURRINGNull() {
                // On a row in the Added state the row stays Added after this, because only
                // Unchanged rows switch to Modified.
                this[this.tableTask.TASK_IS_RECURRINGColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_RECURRING_SUMMARYNull() {
                // Outside an edit, the default version read here is the current one.
                return this.IsNull(this.tableTask.TASK_IS_RECURRING_SUMMARYColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_RECURRING_SUMMARYNull() {
                this[this.tableTask.TASK_IS_RECURRING_SUMMARYColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_SUBPROJNull() {
                return this.IsNull(this.tableTask.TASK_IS_SUBPROJColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_SUBPROJNull() {
                // For an attached row that was Unchanged, GetChanges on the table now includes it.
                this[this.tableTask.TASK_IS_SUBPROJColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_IS_READONLY_SUBPROJNull() {
                return this.IsNull(this.tableTask.TASK_IS_READONLY_SUBPROJColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_IS_READONLY_SUBPROJNull() {
                // No check is made first for an already empty TASK_IS_READONLY_SUBPROJ, so the
                // DBNull is written regardless.
                this[this.tableTask.TASK_IS_READONLY_SUBPROJColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_DELAYNull() {
                // The test cannot throw for an empty cell, so call it first when
                // TASK_LEVELING_DELAY may be unset.
                return this.IsNull(this.tableTask.TASK_LEVELING_DELAYColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_DELAYNull() {
                this[this.tableTask.TASK_LEVELING_DELAYColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_DELAY_FMTNull() {
                return this.IsNull(this.tableTask.TASK_LEVELING_DELAY_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_DELAY_FMTNull() {
                // Only TASK_LEVELING_DELAY_FMT is cleared. TASK_LEVELING_DELAY keeps its own
                // value, since each method writes one column.
                this[this.tableTask.TASK_LEVELING_DELAY_FMTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_CAN_SPLITNull() {
                return this.IsNull(this.tableTask.TASK_LEVELING_CAN_SPLITColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_CAN_SPLITNull() {
                // A ColumnChanging handler may replace the proposed DBNull before it is stored, so
                // the matching null test reports what was actually stored.
                this[this.tableTask.TASK_LEVELING_CAN_SPLITColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LEVELING_ADJUSTS_ASSNNull() {
                // True only when TASK_LEVELING_ADJUSTS_ASSN holds DBNull in the row's default
                // version.
                return this.IsNull(this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LEVELING_ADJUSTS_ASSNNull() {
                this[this.tableTask.TASK_LEVELING_ADJUSTS_ASSNColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DUR_IS_ESTNull() {
                // Gives the null state of TASK_DUR_IS_EST without reading its value, so no cast
                // and no exception wrapping take part.
                return this.IsNull(this.tableTask.TASK_DUR_IS_ESTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DUR_IS_ESTNull() {
                this[this.tableTask.TASK_DUR_IS_ESTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DURNull() {
                // A stored zero or any other value counts as present. Only DBNull makes this
                // return true.
                return this.IsNull(this.tableTask.TASK_DURColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DURNull() {
                // Clearing TASK_DUR does not touch TASK_DUR_FMT or TASK_DUR_VAR, because each cell
                // is emptied by its own method.
                this[this.tableTask.TASK_DURColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DUR_FMTNull() {
                return this.IsNull(this.tableTask.TASK_DUR_FMTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DUR_FMTNull() {
                this[this.tableTask.TASK_DUR_FMTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DUR_VARNull() {
                // Trace: writing a new value to TASK_DUR_VAR after SetTASK_DUR_VARNull makes this
                // return false again.
                return this.IsNull(this.tableTask.TASK_DUR_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DUR_VARNull() {
                this[this.tableTask.TASK_DUR_VARColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EACNull() {
                return this.IsNull(this.tableTask.TASK_EACColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EACNull() {
                // After this call, reading TASK_EAC through the row indexer returns DBNull.Value,
                // not null.
                this[this.tableTask.TASK_EACColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_VACNull() {
                // Reads through the same DataColumn object that the setter below writes, so the
                // two agree on the cell.
                return this.IsNull(this.tableTask.TASK_VACColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_VACNull() {
                this[this.tableTask.TASK_VACColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_DURNull() {
                return this.IsNull(this.tableTask.TASK_ACT_DURColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_DURNull() {
                // When constraints are enforced, any UniqueConstraint or ForeignKeyConstraint
                // covering TASK_ACT_DUR is checked on this write like any other value.
                this[this.tableTask.TASK_ACT_DURColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_DURNull() {
                // Reads the cell state only. The row's value for TASK_REM_DUR is not converted or
                // copied.
                return this.IsNull(this.tableTask.TASK_REM_DURColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_DURNull() {
                this[this.tableTask.TASK_REM_DURColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CONSTRAINT_TYPENull() {
                return this.IsNull(this.tableTask.TASK_CONSTRAINT_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CONSTRAINT_TYPENull() {
                // The table's ColumnChanged handlers see TASK_CONSTRAINT_TYPE with DBNull once
                // this write is stored.
                this[this.tableTask.TASK_CONSTRAINT_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CONSTRAINT_DATENull() {
                // Test TASK_CONSTRAINT_DATE here first, because an empty cell reaches a typed read
                // as DBNull.Value, which no unbox to a value type accepts.
                return this.IsNull(this.tableTask.TASK_CONSTRAINT_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CONSTRAINT_DATENull() {
                this[this.tableTask.TASK_CONSTRAINT_DATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_STARTNull() {
                return this.IsNull(this.tableTask.TASK_ACT_STARTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_STARTNull() {
                // Clearing TASK_ACT_START leaves TASK_ACT_FINISH as it was, since the cells are
                // independent here.
                this[this.tableTask.TASK_ACT_STARTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_FINISHNull() {
                return this.IsNull(this.tableTask.TASK_ACT_FINISHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_FINISHNull() {
                // On a deleted row this throws instead of writing, so check RowState first when
                // rows may have been deleted.
                this[this.tableTask.TASK_ACT_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PRIORITYNull() {
                // Trace: in a new row, a TASK_PRIORITY that was never set and has no DefaultValue
                // starts as DBNull, so this returns true.
                return this.IsNull(this.tableTask.TASK_PRIORITYColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PRIORITYNull() {
                this[this.tableTask.TASK_PRIORITYColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PCT_COMPNull() {
                return this.IsNull(this.tableTask.TASK_PCT_COMPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PCT_COMPNull() {
                // Trace: on an Unchanged row, calling this and then RejectChanges leaves
                // TASK_PCT_COMP with its value from before the call.
                this[this.tableTask.TASK_PCT_COMPColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PCT_WORK_COMPNull() {
                // Does not look at TASK_PCT_COMP, because each null test reads one column only.
                return this.IsNull(this.tableTask.TASK_PCT_WORK_COMPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PCT_WORK_COMPNull() {
                this[this.tableTask.TASK_PCT_WORK_COMPColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_TYPENull() {
                return this.IsNull(this.tableTask.TASK_TYPEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_TYPENull() {
                // Raises ColumnChanging with DBNull as the proposed value. A handler that throws
                // there stops TASK_TYPE from being cleared.
                this[this.tableTask.TASK_TYPEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FIXED_COST_ACCRUALNull() {
                return this.IsNull(this.tableTask.TASK_FIXED_COST_ACCRUALColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FIXED_COST_ACCRUALNull() {
                this[this.tableTask.TASK_FIXED_COST_ACCRUALColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_DEADLINENull() {
                // Check TASK_DEADLINE here before a typed read when an empty cell is possible.
                return this.IsNull(this.tableTask.TASK_DEADLINEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_DEADLINENull() {
                this[this.tableTask.TASK_DEADLINEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_WORKNull() {
                return this.IsNull(this.tableTask.TASK_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_WORKNull() {
                // Emptying TASK_WORK is recorded as a change, so a later AcceptChanges makes
                // DBNull its original value.
                this[this.tableTask.TASK_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OVT_WORKNull() {
                return this.IsNull(this.tableTask.TASK_OVT_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OVT_WORKNull() {
                // Uses the DataRow indexer setter, not a typed property, so no cast is involved in
                // clearing TASK_OVT_WORK.
                this[this.tableTask.TASK_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REG_WORKNull() {
                // Returns true for DBNull in TASK_REG_WORK only. It says nothing about TASK_WORK
                // or TASK_OVT_WORK.
                return this.IsNull(this.tableTask.TASK_REG_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REG_WORKNull() {
                this[this.tableTask.TASK_REG_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_WORKNull() {
                return this.IsNull(this.tableTask.TASK_ACT_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_WORKNull() {
                this[this.tableTask.TASK_ACT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_OVT_WORKNull() {
                return this.IsNull(this.tableTask.TASK_ACT_OVT_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_OVT_WORKNull() {
                this[this.tableTask.TASK_ACT_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_WORKNull() {
                // Trace: after SetTASK_REM_WORKNull this returns true, and reading
                // row[TASK_REM_WORKColumn] yields DBNull.Value.
                return this.IsNull(this.tableTask.TASK_REM_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_WORKNull() {
                this[this.tableTask.TASK_REM_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_OVT_WORKNull() {
                return this.IsNull(this.tableTask.TASK_REM_OVT_WORKColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_OVT_WORKNull() {
                // Leaves the row's other cells, including TASK_REM_WORK, as they were.
                this[this.tableTask.TASK_REM_OVT_WORKColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_COSTNull() {
                // A stored zero counts as present in TASK_COST. Only DBNull makes this true.
                return this.IsNull(this.tableTask.TASK_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_COSTNull() {
                // On an attached Unchanged row, this single clear is enough to make the row
                // Modified.
                this[this.tableTask.TASK_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OVT_COSTNull() {
                return this.IsNull(this.tableTask.TASK_OVT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OVT_COSTNull() {
                this[this.tableTask.TASK_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FIXED_COSTNull() {
                // True only while TASK_FIXED_COST holds DBNull. Writing any value through the row
                // makes it false.
                return this.IsNull(this.tableTask.TASK_FIXED_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FIXED_COSTNull() {
                this[this.tableTask.TASK_FIXED_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_COSTNull() {
                return this.IsNull(this.tableTask.TASK_ACT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_COSTNull() {
                // Raises the table's column events for TASK_ACT_COST just as writing a number
                // would.
                this[this.tableTask.TASK_ACT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_ACT_OVT_COSTNull() {
                return this.IsNull(this.tableTask.TASK_ACT_OVT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_ACT_OVT_COSTNull() {
                // If TASK_ACT_OVT_COST disallows nulls, NoNullAllowedException comes from this
                // write.
                this[this.tableTask.TASK_ACT_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_COSTNull() {
                // Answers from the default version of TASK_REM_COST, which is the current version
                // outside an edit and the proposed version inside one.
                return this.IsNull(this.tableTask.TASK_REM_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_COSTNull() {
                this[this.tableTask.TASK_REM_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_REM_OVT_COSTNull() {
                return this.IsNull(this.tableTask.TASK_REM_OVT_COSTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_REM_OVT_COSTNull() {
                // On a deleted row, this write throws DeletedRowInaccessibleException.
                this[this.tableTask.TASK_REM_OVT_COSTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PHY_PCT_COMPNull() {
                // Only DBNull in TASK_PHY_PCT_COMP makes this true. The test never reads or
                // converts the value.
                return this.IsNull(this.tableTask.TASK_PHY_PCT_COMPColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PHY_PCT_COMPNull() {
                this[this.tableTask.TASK_PHY_PCT_COMPColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EVMETHODNull() {
                return this.IsNull(this.tableTask.TASK_EVMETHODColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EVMETHODNull() {
                // A ColumnChanging handler may alter or reject the DBNull proposed for
                // TASK_EVMETHOD before it is stored.
                this[this.tableTask.TASK_EVMETHODColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OUTLINE_LEVELNull() {
                // Test TASK_OUTLINE_LEVEL here before unboxing it when the cell may be empty.
                return this.IsNull(this.tableTask.TASK_OUTLINE_LEVELColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OUTLINE_LEVELNull() {
                this[this.tableTask.TASK_OUTLINE_LEVELColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_OUTLINE_NUMNull() {
                return this.IsNull(this.tableTask.TASK_OUTLINE_NUMColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_OUTLINE_NUMNull() {
                // Clearing TASK_OUTLINE_NUM leaves TASK_OUTLINE_LEVEL untouched.
                this[this.tableTask.TASK_OUTLINE_NUMColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_CAL_UIDNull() {
                // A new row with no DefaultValue for TASK_CAL_UID starts with DBNull there, so
                // this returns true until a value is set.
                return this.IsNull(this.tableTask.TASK_CAL_UIDColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_CAL_UIDNull() {
                this[this.tableTask.TASK_CAL_UIDColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_START_DATENull() {
                // Use this before a typed read of TASK_START_DATE, because the test itself does
                // not unbox.
                return this.IsNull(this.tableTask.TASK_START_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_START_DATENull() {
                this[this.tableTask.TASK_START_DATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_START_VARNull() {
                return this.IsNull(this.tableTask.TASK_START_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_START_VARNull() {
                // Clearing TASK_START_VAR does not affect TASK_START_DATE.
                this[this.tableTask.TASK_START_VARColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FINISH_DATENull() {
                // True for DBNull in TASK_FINISH_DATE only.
                return this.IsNull(this.tableTask.TASK_FINISH_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FINISH_DATENull() {
                this[this.tableTask.TASK_FINISH_DATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_FINISH_VARNull() {
                return this.IsNull(this.tableTask.TASK_FINISH_VARColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_FINISH_VARNull() {
                // After AcceptChanges, this DBNull becomes the original TASK_FINISH_VAR, and
                // RejectChanges no longer restores the older value.
                this[this.tableTask.TASK_FINISH_VARColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_RESUME_DATENull() {
                // Reads the state of TASK_RESUME_DATE without raising events or changing RowState.
                return this.IsNull(this.tableTask.TASK_RESUME_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_RESUME_DATENull() {
                this[this.tableTask.TASK_RESUME_DATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_STOP_DATENull() {
                return this.IsNull(this.tableTask.TASK_STOP_DATEColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_STOP_DATENull() {
                // An Added row stays Added, while an attached Unchanged row becomes Modified.
                this[this.tableTask.TASK_STOP_DATEColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PRELEVELED_STARTNull() {
                return this.IsNull(this.tableTask.TASK_PRELEVELED_STARTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PRELEVELED_STARTNull() {
                // The indexer's conversion passes Convert.DBNull through for any column type, so
                // the cell simply becomes empty.
                this[this.tableTask.TASK_PRELEVELED_STARTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_PRELEVELED_FINISHNull() {
                return this.IsNull(this.tableTask.TASK_PRELEVELED_FINISHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_PRELEVELED_FINISHNull() {
                // Clearing TASK_PRELEVELED_FINISH leaves TASK_PRELEVELED_START as it was.
                this[this.tableTask.TASK_PRELEVELED_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EARLY_STARTNull() {
                // True only while TASK_EARLY_START holds DBNull in the row's default version.
                return this.IsNull(this.tableTask.TASK_EARLY_STARTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EARLY_STARTNull() {
                this[this.tableTask.TASK_EARLY_STARTColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_EARLY_FINISHNull() {
                return this.IsNull(this.tableTask.TASK_EARLY_FINISHColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_EARLY_FINISHNull() {
                // An open edit keeps this DBNull proposed until EndEdit, and CancelEdit undoes it.
                this[this.tableTask.TASK_EARLY_FINISHColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTASK_LATE_STARTNull() {
                // Call this before reading TASK_LATE_START as a value type, since an empty cell
                // cannot be unboxed.
                return this.IsNull(this.tableTask.TASK_LATE_STARTColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTASK_LATE_STARTNull() {
                // Like every other clearing method here, this writes Convert.DBNull through the
                // row indexer, so the row's state changes exactly as for an ordinary write.
                this[this.tableTask.TASK_LATE_STARTColumn] = global::System.Convert.DBNull;
            }
        }
    }
}

#pragma warning restore 1591
