#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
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
    public partial class ProjectDataSet : System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class ProjectRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Table whose DataColumn objects every accessor below uses as indexer keys; it must be
            /// set before any property is touched, and because the indexer checks that a column
            /// belongs to the row's table, it must be that same table.
            /// </summary>
            private ProjectDataTable tableProject;

            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string CAL_NAME {
                // Reads the default version of the cell: the proposed value while an edit begun
                // with BeginEdit is open, otherwise the current value.
                get {
                    // The try covers only the cast, so exceptions the indexer itself throws, such
                    // as for a deleted row, pass through unchanged.
                    try {
                        // A DBNull cell cannot be cast to string, so an empty database value
                        // surfaces as InvalidCastException here rather than as a null reference.
                        return ((string)(this[this.tableProject.CAL_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the cast failure in StrongTypingException, a DataException,
                        // keeping it as the inner exception; callers catching DataException see
                        // both.
                        throw new global::System.Data.StrongTypingException("The value for column \'CAL_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                // Assigning through the indexer raises the table's ColumnChanging and
                // ColumnChanged events, and outside an open edit it marks an unchanged row
                // Modified.
                set {
                    // The column's own rules apply on this assignment, so a read-only column or a
                    // string longer than a set MaxLength makes the indexer throw.
                    this[this.tableProject.CAL_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_PROP_CATEGORY {
                // Same read path as CAL_NAME; the getter does no trimming or empty-string
                // handling, so "" comes back as "".
                get {
                    try {
                        // Only a stored string passes this cast; a cell holding any other type
                        // also fails here and reaches the catch below.
                        return ((string)(this[this.tableProject.PROJ_PROP_CATEGORYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message hard-codes the column and table names; renaming the column
                        // requires changing this literal by hand.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_CATEGORY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The value is stored as given; nothing here splits, trims or validates the
                    // category text.
                    this[this.tableProject.PROJ_PROP_CATEGORYColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_PROP_COMPANY {
                // Getter for the company text; like the other string accessors it never returns
                // null for a DBNull cell but throws instead.
                get {
                    try {
                        // Indexing by the DataColumn object skips the name lookup that a
                        // string-keyed indexer would need.
                        return ((string)(this[this.tableProject.PROJ_PROP_COMPANYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Thrown for DBNull, so code that may see an empty cell has to test the
                        // cell for DBNull through the table's column before reading this property.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_COMPANY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Setting the same text again still goes through the indexer, so change events
                    // fire and row state can still become Modified.
                    this[this.tableProject.PROJ_PROP_COMPANYColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_PROP_KEYWORDS {
                // The keywords text is returned as one string; any separator inside it is left for
                // the caller to parse.
                get {
                    try {
                        // Reads through the indexer's default row version, so during an edit the
                        // new, uncommitted keywords are what come back.
                        return ((string)(this[this.tableProject.PROJ_PROP_KEYWORDSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The inner exception keeps the original cast failure for diagnosis.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_KEYWORDS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // No parsing of separators happens here; the whole string is written as one
                    // cell value.
                    this[this.tableProject.PROJ_PROP_KEYWORDSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_PROP_MANAGER {
                // Manager text getter, same pattern: cast, and on failure a StrongTypingException
                // naming this column.
                get {
                    try {
                        // The string cast is a reference cast, so no copy of the text is made.
                        return ((string)(this[this.tableProject.PROJ_PROP_MANAGERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Rethrows with a column-specific message, so stack traces point at
                        // PROJ_PROP_MANAGER rather than a generic cast error.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_MANAGER\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writing this property changes only this one cell; other rows and tables are
                    // untouched by the setter itself.
                    this[this.tableProject.PROJ_PROP_MANAGERColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_PROP_SUBJECT {
                // Subject text getter; a DBNull cell throws rather than yielding null or an empty
                // string.
                get {
                    try {
                        // Table lookup happens on every call, so replacing the table's column
                        // objects would redirect this accessor.
                        return ((string)(this[this.tableProject.PROJ_PROP_SUBJECTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Same wrapping pattern as the other text accessors above.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_SUBJECT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // An edit left open with BeginEdit keeps this value as the proposed version
                    // until EndEdit or CancelEdit.
                    this[this.tableProject.PROJ_PROP_SUBJECTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_PROP_TITLE {
                // Title text getter; the result is the cell object itself, cast to string.
                get {
                    try {
                        // Reads the same column object that the setter below writes, so a write
                        // followed by a read in one edit returns the written text.
                        return ((string)(this[this.tableProject.PROJ_PROP_TITLEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Any cast failure, from DBNull or from a non-string value, is reported
                        // with this DBNull message.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_TITLE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // AcceptChanges or RejectChanges on the row or table later decides whether
                    // this value becomes the original version.
                    this[this.tableProject.PROJ_PROP_TITLEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_CALC_ACT_COSTS {
                // Boolean getter: the cell must hold a boxed bool, since unboxing does not convert
                // 0 or 1 or the strings "true" and "false".
                get {
                    try {
                        // Unboxing a DBNull, or any object other than a boxed bool, throws
                        // InvalidCastException, which the catch below converts.
                        return ((bool)(this[this.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Because a bool has no null value, this exception is the only way the
                        // getter reports an empty cell.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CALC_ACT_COSTS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The bool is boxed for the indexer; the column's DataType then decides how it
                    // is stored.
                    this[this.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_CRITICAL_SLACK_LIMIT {
                // Integer getter that requires a boxed Int32 in the cell: a boxed short or long of
                // the same number would fail to unbox.
                get {
                    try {
                        // Example: a cell holding (int)5 returns 5, while a cell holding (short)5
                        // throws here and is reported as DBNull.
                        return ((int)(this[this.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The message says DBNull even when the cause is the exact-type unboxing
                        // rule above.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CRITICAL_SLACK_LIMIT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Any int is accepted; the setter enforces no range, leaving that to the
                    // column or to callers.
                    this[this.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_CURRENCY_DIGITS {
                // Same strict Int32 unboxing as the previous integer accessor; no rounding or
                // conversion happens on read.
                get {
                    try {
                        // No range check is made on the returned number; whatever int the cell
                        // holds is handed back.
                        return ((int)(this[this.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the unboxing failure with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_DIGITS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the int as given; negative values are not rejected here.
                    this[this.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_CURRENCY_POSITION {
                // Integer getter with no mapping to any named choice; callers receive the raw
                // stored int.
                get {
                    try {
                        // Requires the cell's boxed type to be exactly int.
                        return ((int)(this[this.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The original InvalidCastException stays reachable as InnerException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_POSITION\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Boxes the int and passes it to the indexer with the rest of the column's
                    // checks.
                    this[this.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_OPT_CURRENCY_SYMBOL {
                // String getter for a symbol; text length is not checked on read.
                get {
                    try {
                        // A DBNull cell throws here instead of giving an empty symbol.
                        return ((string)(this[this.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Converts the cast failure into StrongTypingException for this column.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_SYMBOL\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // If the column defines MaxLength, a longer string makes the indexer throw
                    // ArgumentException on this assignment.
                    this[this.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string PROJ_OPT_CURRENCY_CODE {
                // String getter for a code; case and format are returned exactly as stored.
                get {
                    try {
                        // The cast only changes the static type of the reference; the stored text
                        // is not altered.
                        return ((string)(this[this.tableProject.PROJ_OPT_CURRENCY_CODEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Raised with this column's name when the cell is DBNull or not a string.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_CURRENCY_CODE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // No validation of the code's format takes place before storing.
                    this[this.tableProject.PROJ_OPT_CURRENCY_CODEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN {
                // Boolean getter following the same unbox-or-throw rule as the other flags.
                get {
                    try {
                        // Succeeds only for a boxed bool in the cell's default version.
                        return ((bool)(this[this.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The two literals form one message; the split only keeps the source line
                        // short.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN\' in table \'Project\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    // Assigning false is stored as false, not as DBNull; only the indexer's own
                    // handling decides emptiness.
                    this[this.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime PROJ_INFO_CURRENT_DATE {
                // DateTime getter: the cell must hold a boxed DateTime, and a string such as a
                // date text is not parsed.
                get {
                    try {
                        // Unboxing gives the caller its own DateTime value, so changing the result
                        // does not touch the row.
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_CURRENT_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Because DateTime is a value type with no null, an empty cell can only be
                        // reported by throwing here.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_CURRENT_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The column's DateTimeMode setting governs how the DateTime's Kind is handled
                    // when the indexer stores it.
                    this[this.tableProject.PROJ_INFO_CURRENT_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime PROJ_OPT_DEF_FINISH_TIME {
                // Same DateTime read path as the previous date accessor; a time-of-day is carried
                // inside a full DateTime value.
                get {
                    try {
                        // The date part of the stored DateTime is returned as stored, with no
                        // normalisation here.
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Throws with this column's name when the cell holds DBNull.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_FINISH_TIME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The whole DateTime is written; nothing here strips the date or the time
                    // part.
                    this[this.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_DEF_FIX_COST_ACCRUAL {
                // Integer getter returning the raw stored number with no mapping to named values.
                get {
                    try {
                        // Fails for a boxed value of any type other than int, such as an enum of
                        // another underlying size.
                        return ((int)(this[this.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Converts that failure into StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_FIX_COST_ACCRUAL\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Any int is written; validity of the number is not checked here.
                    this[this.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public double PROJ_OPT_DEF_OVT_RATE {
                // Double getter: the cell must hold a boxed double, so a boxed float or decimal
                // with the same value would fail to unbox.
                get {
                    try {
                        // Example: a cell holding 12.5 as double returns 12.5, while 12.5 stored
                        // as decimal throws and is reported as DBNull.
                        return ((double)(this[this.tableProject.PROJ_OPT_DEF_OVT_RATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Same DBNull message for every cast failure on this column.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_OVT_RATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // NaN and infinities are not rejected by this setter.
                    this[this.tableProject.PROJ_OPT_DEF_OVT_RATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public double PROJ_OPT_DEF_STD_RATE {
                // Second double getter with the same exact-type unboxing rule.
                get {
                    try {
                        // No currency rounding is applied; the stored double is returned bit for
                        // bit.
                        return ((double)(this[this.tableProject.PROJ_OPT_DEF_STD_RATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports DBNull or a wrong stored type under this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_STD_RATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The double is boxed and stored; any rounding is left to callers.
                    this[this.tableProject.PROJ_OPT_DEF_STD_RATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime PROJ_OPT_DEF_START_TIME {
                // DateTime getter used in the same way as the default finish time accessor.
                get {
                    try {
                        // Returns a copy of the stored DateTime value, as for every value-type
                        // accessor here.
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_OPT_DEF_START_TIMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // An empty cell throws; there is no fallback default.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_START_TIME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the full DateTime value through the indexer.
                    this[this.tableProject.PROJ_OPT_DEF_START_TIMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_DEF_TASK_TYPE {
                // Integer getter; the number is not converted to any enum here.
                get {
                    try {
                        // Exact Int32 unboxing, as in the other int accessors.
                        return ((int)(this[this.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Cast failures surface with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DEF_TASK_TYPE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the int without checking it against any list of allowed values.
                    this[this.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int WPROJ_TRACKING_METHOD {
                // Integer getter for a column whose name lacks the PROJ_ prefix; it still reads
                // from the same row and table as the rest.
                get {
                    try {
                        // Uses the same tableProject field, so the prefix makes no difference to
                        // lookup.
                        return ((int)(this[this.tableProject.WPROJ_TRACKING_METHODColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the cast failure as the other accessors do.
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_TRACKING_METHOD\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the raw int through the indexer.
                    this[this.tableProject.WPROJ_TRACKING_METHODColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_DUR_ENTRY_FMT {
                // Integer getter for a format value; the number is returned unmapped.
                get {
                    try {
                        // A boxed short in this column would fail here, even for a small number.
                        return ((int)(this[this.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Rethrows as StrongTypingException with the original exception inside.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DUR_ENTRY_FMT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // No range is enforced on the format number.
                    this[this.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime PROJ_INFO_FINISH_DATE {
                // Date getter; there is no check here that this date is later than the start date.
                get {
                    try {
                        // Returns the stored DateTime unchanged.
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_FINISH_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Thrown when no finish date is present in the cell.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_FINISH_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Setting a finish date earlier than the start date is not prevented by this
                    // setter.
                    this[this.tableProject.PROJ_INFO_FINISH_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_HONOR_CONSTRAINTS {
                // Flag getter with the strict bool unboxing used by every bool accessor in this
                // class.
                get {
                    try {
                        // Reads the default version, so an open edit's value is visible here.
                        return ((bool)(this[this.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Empty cell becomes StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_HONOR_CONSTRAINTS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the flag; related options are not updated by this setter.
                    this[this.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_MULT_CRITICAL_PATHS {
                // Bool getter; it throws rather than assuming false for an empty cell.
                get {
                    try {
                        // Unboxes only a boxed bool.
                        return ((bool)(this[this.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Message names this column and table.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MULT_CRITICAL_PATHS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Boxes and stores the flag.
                    this[this.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_INFO_SCHED_FROM {
                // Bool getter whose true and false meanings are not defined by this code; callers
                // interpret the raw flag.
                get {
                    try {
                        // A stored int or string would not unbox to bool and would end up in the
                        // catch.
                        return ((bool)(this[this.tableProject.PROJ_INFO_SCHED_FROMColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the failure with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_SCHED_FROM\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the flag without deriving any dates from it.
                    this[this.tableProject.PROJ_INFO_SCHED_FROMColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_SPLIT_IN_PROGRESS {
                // Bool getter following the shared pattern.
                get {
                    try {
                        // Exact bool unboxing from the cell.
                        return ((bool)(this[this.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // DBNull or wrong type both arrive here.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SPLIT_IN_PROGRESS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the flag through the indexer's checks.
                    this[this.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_SPREAD_ACT_COSTS {
                // Bool getter; no default is assumed for an empty cell.
                get {
                    try {
                        // Unboxes the stored flag.
                        return ((bool)(this[this.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Converts the InvalidCastException into StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SPREAD_ACT_COSTS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores only this flag; related cost options are separate columns with their
                    // own setters.
                    this[this.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_SPREAD_PCT_COMP {
                // Bool getter with the same unbox-or-throw behaviour.
                get {
                    try {
                        // Returns the flag from the default row version.
                        return ((bool)(this[this.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The caller sees StrongTypingException with the cast error inside.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SPREAD_PCT_COMP\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the flag value as given.
                    this[this.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime PROJ_INFO_START_DATE {
                // Date getter for the start date; its relation to other dates is not checked.
                get {
                    try {
                        // Unboxes the stored DateTime.
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_START_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Empty cell leads to this exception.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_START_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the DateTime; no dates in other columns are recomputed.
                    this[this.tableProject.PROJ_INFO_START_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime PROJ_INFO_STATUS_DATE {
                // Date getter; a DBNull cell is reported by exception, not by a sentinel date.
                get {
                    try {
                        // Returns the DateTime value stored in the cell.
                        return ((global::System.DateTime)(this[this.tableProject.PROJ_INFO_STATUS_DATEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the cast failure for this column.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_INFO_STATUS_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the DateTime through the indexer.
                    this[this.tableProject.PROJ_INFO_STATUS_DATEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_TASK_UPDATES_RES {
                // Bool getter with the shared strict unboxing.
                get {
                    try {
                        // Reads the cell's default version.
                        return ((bool)(this[this.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports DBNull or wrong type with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_TASK_UPDATES_RES\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the flag; no other rows are updated from it.
                    this[this.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_WORK_ENTRY_FMT {
                // Integer getter for another format value, returned as the raw stored number.
                get {
                    try {
                        // Needs a boxed Int32 in the cell.
                        return ((int)(this[this.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Rethrows the unboxing failure as StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_WORK_ENTRY_FMT\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // No check that the number is a known format.
                    this[this.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_NEW_TASK_EST {
                // Bool getter following the same pattern as the other flags.
                get {
                    try {
                        // Unboxes the stored bool.
                        return ((bool)(this[this.tableProject.PROJ_OPT_NEW_TASK_ESTColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Empty cell becomes StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_NEW_TASK_EST\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the flag.
                    this[this.tableProject.PROJ_OPT_NEW_TASK_ESTColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_PROTECTED_ACTUALS_SYNCH {
                // Bool getter for the actuals flag.
                get {
                    try {
                        // Reads and unboxes the stored bool.
                        return ((bool)(this[this.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Message names this column.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROTECTED_ACTUALS_SYNCH\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the flag through the indexer.
                    this[this.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public short ProjectOptionDefaultOvertimeRateFormat {
                // Short getter: the cell must hold a boxed Int16 exactly, so a boxed int of the
                // same number fails to unbox.
                get {
                    try {
                        // Example: (short)3 in the cell returns 3, while (int)3 throws and is
                        // reported with the DBNull message.
                        return ((short)(this[this.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The three literal pieces join into one message; the split is only
                        // layout.
                        throw new global::System.Data.StrongTypingException("The value for column \'ProjectOptionDefaultOvertimeRateFormat\' in table \'Project\' is D" +
                                "BNull.", e);
                    }
                }
                set {
                    // The short is boxed as Int16, which matches this getter's unboxing.
                    this[this.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public short ProjectOptionDefaultStandardRateFormat {
                // Second short getter with the same exact Int16 unboxing rule.
                get {
                    try {
                        // Returns the stored short; no mapping to format names is done.
                        return ((short)(this[this.tableProject.ProjectOptionDefaultStandardRateFormatColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Joined literals again form one message naming this column.
                        throw new global::System.Data.StrongTypingException("The value for column \'ProjectOptionDefaultStandardRateFormat\' in table \'Project\' is " +
                                "DBNull.", e);
                    }
                }
                set {
                    // Stores the short without a range check.
                    this[this.tableProject.ProjectOptionDefaultStandardRateFormatColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public short PROJ_OPT_FY_START_MONTH {
                // Short getter for a month number; the getter checks no range such as 1 to 12.
                get {
                    try {
                        // Unboxes only a boxed Int16.
                        return ((short)(this[this.tableProject.PROJ_OPT_FY_START_MONTHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // DBNull or an int-typed value leads here.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_FY_START_MONTH\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Any short is written, including values outside a month range.
                    this[this.tableProject.PROJ_OPT_FY_START_MONTHColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_FY_USE_START_YR {
                // Bool getter following the shared pattern.
                get {
                    try {
                        // Unboxes the flag from the cell.
                        return ((bool)(this[this.tableProject.PROJ_OPT_FY_USE_START_YRColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports an empty cell with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_FY_USE_START_YR\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the flag on its own; the start-month value is a separate column.
                    this[this.tableProject.PROJ_OPT_FY_USE_START_YRColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_MINUTES_PER_DAY {
                // Integer getter for a minutes count; no unit conversion is done here.
                get {
                    try {
                        // Example: a cell holding 480 as int returns 480; the getter does not turn
                        // minutes into hours.
                        return ((int)(this[this.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the unboxing failure for this column.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MINUTES_PER_DAY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The setter does not keep this value consistent with the minutes-per-week
                    // column.
                    this[this.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public int PROJ_OPT_MINUTES_PER_WEEK {
                // Integer getter for a weekly minutes count, read independently of the daily one.
                get {
                    try {
                        // Exact Int32 unboxing as for the daily value.
                        return ((int)(this[this.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Rethrows cast failures as StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MINUTES_PER_WEEK\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Zero or negative values are not rejected here.
                    this[this.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public short PROJ_OPT_DAYS_PER_MONTH {
                // Short getter for a day count; the result is an Int16, not an int.
                get {
                    try {
                        // A boxed int in this cell would not unbox to short and would fail.
                        return ((short)(this[this.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the failure with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_DAYS_PER_MONTH\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Any short, including zero, is accepted by this setter.
                    this[this.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_MOVE_ACTUAL_IF_LATER {
                // Bool getter for one of four related move flags, each read from its own column.
                get {
                    try {
                        // Unboxes the stored flag.
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Empty cell yields StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_ACTUAL_IF_LATER\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores this flag alone; the other move flags are unchanged.
                    this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_MOVE_ACTUAL_TO_STATUS {
                // Second move flag getter, same pattern.
                get {
                    try {
                        // Reads the bool from the default row version.
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Message names this column and table.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_ACTUAL_TO_STATUS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the flag without touching related columns.
                    this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_MOVE_REMAINING_IF_EARLIER {
                // Third move flag getter.
                get {
                    try {
                        // Exact bool unboxing.
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Two literals join into one message naming this column.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_REMAINING_IF_EARLIER\' in table \'Project\' is DBNull" +
                                ".", e);
                    }
                }
                set {
                    // Stores the flag value.
                    this[this.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_MOVE_REMAINING_TO_STATUS {
                // Fourth move flag getter.
                get {
                    try {
                        // Unboxes the stored bool.
                        return ((bool)(this[this.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // The appended empty literal leaves the message text unchanged.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_MOVE_REMAINING_TO_STATUS\' in table \'Project\' is DBNull." +
                                "", e);
                    }
                }
                set {
                    // Writes the flag through the indexer.
                    this[this.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public bool PROJ_OPT_SHOW_EST_DUR {
                // Bool getter with the shared strict unboxing.
                get {
                    try {
                        // Reads the flag from the cell.
                        return ((bool)(this[this.tableProject.PROJ_OPT_SHOW_EST_DURColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports DBNull with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_SHOW_EST_DUR\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the flag.
                    this[this.tableProject.PROJ_OPT_SHOW_EST_DURColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public short PROJ_OPT_WEEK_START_DAY {
                // Short getter for a day number; the stored short is returned without mapping to
                // DayOfWeek.
                get {
                    try {
                        // Requires a boxed Int16 exactly.
                        return ((short)(this[this.tableProject.PROJ_OPT_WEEK_START_DAYColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Cast failure is wrapped as StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_OPT_WEEK_START_DAY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // No range check is made on the day number.
                    this[this.tableProject.PROJ_OPT_WEEK_START_DAYColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.Guid WPROJ_ISSUE_LIST_NAME {
                // Guid getter although the name ends in NAME; the cell must hold a boxed Guid, and
                // a string form is not parsed.
                get {
                    try {
                        // Unboxing gives the caller its own Guid value.
                        return ((global::System.Guid)(this[this.tableProject.WPROJ_ISSUE_LIST_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // DBNull or a string in the cell lands here.
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_ISSUE_LIST_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // The Guid is boxed and stored as given.
                    this[this.tableProject.WPROJ_ISSUE_LIST_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.Guid WPROJ_RISK_LIST_NAME {
                // Guid getter with the same exact-type rule as the issue list accessor.
                get {
                    try {
                        // Returns the stored Guid value.
                        return ((global::System.Guid)(this[this.tableProject.WPROJ_RISK_LIST_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Wraps the failure with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_RISK_LIST_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Writes the Guid through the indexer.
                    this[this.tableProject.WPROJ_RISK_LIST_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public string WPROJ_STS_SUBWEB_NAME {
                // String getter for a subweb name; the text is returned as stored, with no path
                // handling.
                get {
                    try {
                        // A DBNull cell fails this cast.
                        return ((string)(this[this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Converts the failure into StrongTypingException.
                        throw new global::System.Data.StrongTypingException("The value for column \'WPROJ_STS_SUBWEB_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the text; no check that it forms a valid path segment.
                    this[this.tableProject.WPROJ_STS_SUBWEB_NAMEColumn] = value;
                }
            }
            
            /// <summary>
            ///Gets or sets the value of the field.
            ///</summary>
            [global::System.Diagnostics.DebuggerNonUserCode()]
            public System.Guid WSTS_SERVER_UID {
                // Guid getter for a server identifier.
                get {
                    try {
                        // Unboxes only a boxed Guid.
                        return ((global::System.Guid)(this[this.tableProject.WSTS_SERVER_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        // Reports an empty cell with this column's name.
                        throw new global::System.Data.StrongTypingException("The value for column \'WSTS_SERVER_UID\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    // Stores the Guid through the indexer, the last of the row's column accessors.
                    this[this.tableProject.WSTS_SERVER_UIDColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
