#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class ProjectDataSet : global::System.Data.DataSet {
        
        private ProjectDataTable tableProject;
        
        private TaskDataTable tableTask;
        
        private ProjectResourceDataTable tableProjectResource;
        
        private AssignmentDataTable tableAssignment;
        
        private DependencyDataTable tableDependency;
        
        private ProjectCustomFieldsDataTable tableProjectCustomFields;
        
        private TaskCustomFieldsDataTable tableTaskCustomFields;
        
        private ProjectResourceCustomFieldsDataTable tableProjectResourceCustomFields;
        
        private AssignmentCustomFieldsDataTable tableAssignmentCustomFields;
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public ProjectDataSet() {
            this.BeginInit();
            this.InitClass();
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            base.Tables.CollectionChanged += schemaChangedHandler;
            base.Relations.CollectionChanged += schemaChangedHandler;
            this.EndInit();
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ProjectDataTable Project {
            get {
                return this.tableProject;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public TaskDataTable Task {
            get {
                return this.tableTask;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ProjectResourceDataTable ProjectResource {
            get {
                return this.tableProjectResource;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AssignmentDataTable Assignment {
            get {
                return this.tableAssignment;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public DependencyDataTable Dependency {
            get {
                return this.tableDependency;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ProjectCustomFieldsDataTable ProjectCustomFields {
            get {
                return this.tableProjectCustomFields;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public TaskCustomFieldsDataTable TaskCustomFields {
            get {
                return this.tableTaskCustomFields;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ProjectResourceCustomFieldsDataTable ProjectResourceCustomFields {
            get {
                return this.tableProjectResourceCustomFields;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AssignmentCustomFieldsDataTable AssignmentCustomFields {
            get {
                return this.tableAssignmentCustomFields;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void ReadXmlSerializable(global::System.Xml.XmlReader reader) {
            if ((this.DetermineSchemaSerializationMode(reader) == global::System.Data.SchemaSerializationMode.IncludeSchema)) {
                this.Reset();
                global::System.Data.DataSet ds = new global::System.Data.DataSet();
                ds.ReadXml(reader);
                if ((ds.Tables["Project"] != null)) {
                    base.Tables.Add(new ProjectDataTable(ds.Tables["Project"]));
                }
                if ((ds.Tables["Task"] != null)) {
                    base.Tables.Add(new TaskDataTable(ds.Tables["Task"]));
                }
                if ((ds.Tables["ProjectResource"] != null)) {
                    base.Tables.Add(new ProjectResourceDataTable(ds.Tables["ProjectResource"]));
                }
                if ((ds.Tables["Assignment"] != null)) {
                    base.Tables.Add(new AssignmentDataTable(ds.Tables["Assignment"]));
                }
                if ((ds.Tables["Dependency"] != null)) {
                    base.Tables.Add(new DependencyDataTable(ds.Tables["Dependency"]));
                }
                if ((ds.Tables["ProjectCustomFields"] != null)) {
                    base.Tables.Add(new ProjectCustomFieldsDataTable(ds.Tables["ProjectCustomFields"]));
                }
                if ((ds.Tables["TaskCustomFields"] != null)) {
                    base.Tables.Add(new TaskCustomFieldsDataTable(ds.Tables["TaskCustomFields"]));
                }
                if ((ds.Tables["ProjectResourceCustomFields"] != null)) {
                    base.Tables.Add(new ProjectResourceCustomFieldsDataTable(ds.Tables["ProjectResourceCustomFields"]));
                }
                if ((ds.Tables["AssignmentCustomFields"] != null)) {
                    base.Tables.Add(new AssignmentCustomFieldsDataTable(ds.Tables["AssignmentCustomFields"]));
                }
                this.DataSetName = ds.DataSetName;
                this.Prefix = ds.Prefix;
                this.Namespace = ds.Namespace;
                this.Locale = ds.Locale;
                this.CaseSensitive = ds.CaseSensitive;
                this.EnforceConstraints = ds.EnforceConstraints;
                this.Merge(ds, false, global::System.Data.MissingSchemaAction.Add);
                this.InitVars();
            }
            else {
                this.ReadXml(reader);
                this.InitVars();
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override global::System.Xml.Schema.XmlSchema GetSchemaSerializable() {
            global::System.IO.MemoryStream stream = new global::System.IO.MemoryStream();
            this.WriteXmlSchema(new global::System.Xml.XmlTextWriter(stream, null));
            stream.Position = 0;
            return global::System.Xml.Schema.XmlSchema.Read(new global::System.Xml.XmlTextReader(stream), null);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        internal void InitVars() {
            this.tableProject = ((ProjectDataTable)(base.Tables["Project"]));
            if ((this.tableProject != null)) {
                this.tableProject.InitVars();
            }
            this.tableTask = ((TaskDataTable)(base.Tables["Task"]));
            if ((this.tableTask != null)) {
                this.tableTask.InitVars();
            }
            this.tableProjectResource = ((ProjectResourceDataTable)(base.Tables["ProjectResource"]));
            if ((this.tableProjectResource != null)) {
                this.tableProjectResource.InitVars();
            }
            this.tableAssignment = ((AssignmentDataTable)(base.Tables["Assignment"]));
            if ((this.tableAssignment != null)) {
                this.tableAssignment.InitVars();
            }
            this.tableDependency = ((DependencyDataTable)(base.Tables["Dependency"]));
            if ((this.tableDependency != null)) {
                this.tableDependency.InitVars();
            }
            this.tableProjectCustomFields = ((ProjectCustomFieldsDataTable)(base.Tables["ProjectCustomFields"]));
            if ((this.tableProjectCustomFields != null)) {
                this.tableProjectCustomFields.InitVars();
            }
            this.tableTaskCustomFields = ((TaskCustomFieldsDataTable)(base.Tables["TaskCustomFields"]));
            if ((this.tableTaskCustomFields != null)) {
                this.tableTaskCustomFields.InitVars();
            }
            this.tableProjectResourceCustomFields = ((ProjectResourceCustomFieldsDataTable)(base.Tables["ProjectResourceCustomFields"]));
            if ((this.tableProjectResourceCustomFields != null)) {
                this.tableProjectResourceCustomFields.InitVars();
            }
            this.tableAssignmentCustomFields = ((AssignmentCustomFieldsDataTable)(base.Tables["AssignmentCustomFields"]));
            if ((this.tableAssignmentCustomFields != null)) {
                this.tableAssignmentCustomFields.InitVars();
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void InitClass() {
            this.DataSetName = "ProjectDataSet";
            this.Prefix = "";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ProjectDataSet/";
            this.EnforceConstraints = true;
            this.tableProject = new ProjectDataTable();
            base.Tables.Add(this.tableProject);
            this.tableTask = new TaskDataTable();
            base.Tables.Add(this.tableTask);
            this.tableProjectResource = new ProjectResourceDataTable();
            base.Tables.Add(this.tableProjectResource);
            this.tableAssignment = new AssignmentDataTable();
            base.Tables.Add(this.tableAssignment);
            this.tableDependency = new DependencyDataTable();
            base.Tables.Add(this.tableDependency);
            this.tableProjectCustomFields = new ProjectCustomFieldsDataTable();
            base.Tables.Add(this.tableProjectCustomFields);
            this.tableTaskCustomFields = new TaskCustomFieldsDataTable();
            base.Tables.Add(this.tableTaskCustomFields);
            this.tableProjectResourceCustomFields = new ProjectResourceCustomFieldsDataTable();
            base.Tables.Add(this.tableProjectResourceCustomFields);
            this.tableAssignmentCustomFields = new AssignmentCustomFieldsDataTable();
            base.Tables.Add(this.tableAssignmentCustomFields);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void SchemaChanged(object sender, global::System.ComponentModel.CollectionChangeEventArgs e) {
            if ((e.Action == global::System.ComponentModel.CollectionChangeAction.Remove)) {
                this.InitVars();
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public static global::System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(global::System.Xml.Schema.XmlSchemaSet xs) {
            ProjectDataSet ds = new ProjectDataSet();
            global::System.Xml.Schema.XmlSchemaComplexType type = new global::System.Xml.Schema.XmlSchemaComplexType();
            global::System.Xml.Schema.XmlSchemaSequence sequence = new global::System.Xml.Schema.XmlSchemaSequence();
            xs.Add(ds.GetSchemaSerializable());
            global::System.Xml.Schema.XmlSchemaAny any = new global::System.Xml.Schema.XmlSchemaAny();
            any.Namespace = ds.Namespace;
            sequence.Items.Add(any);
            type.Particle = sequence;
            return type;
        }
        
        public partial class ProjectDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            
            private global::System.Data.DataColumn columnPROJ_UID;
            
            private global::System.Data.DataColumn columnPROJ_NAME;
            
            private global::System.Data.DataColumn columnPROJ_TYPE;
            
            private global::System.Data.DataColumn columnPROJ_PROP_AUTHOR;
            
            private global::System.Data.DataColumn columnCAL_UID;
            
            private global::System.Data.DataColumn columnCAL_NAME;
            
            private global::System.Data.DataColumn columnPROJ_PROP_CATEGORY;
            
            private global::System.Data.DataColumn columnPROJ_PROP_COMPANY;
            
            private global::System.Data.DataColumn columnPROJ_PROP_KEYWORDS;
            
            private global::System.Data.DataColumn columnPROJ_PROP_MANAGER;
            
            private global::System.Data.DataColumn columnPROJ_PROP_SUBJECT;
            
            private global::System.Data.DataColumn columnPROJ_PROP_TITLE;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CALC_ACT_COSTS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CRITICAL_SLACK_LIMIT;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            
            private global::System.Data.DataColumn columnPROJ_OPT_CURRENCY_CODE;
            
            private global::System.Data.DataColumn columnPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVEN;
            
            private global::System.Data.DataColumn columnPROJ_INFO_CURRENT_DATE;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DEF_FINISH_TIME;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DEF_FIX_COST_ACCRUAL;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DEF_OVT_RATE;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DEF_STD_RATE;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DEF_START_TIME;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DEF_TASK_TYPE;
            
            private global::System.Data.DataColumn columnWPROJ_TRACKING_METHOD;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DUR_ENTRY_FMT;
            
            private global::System.Data.DataColumn columnPROJ_INFO_FINISH_DATE;
            
            private global::System.Data.DataColumn columnPROJ_OPT_HONOR_CONSTRAINTS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_MULT_CRITICAL_PATHS;
            
            private global::System.Data.DataColumn columnPROJ_INFO_SCHED_FROM;
            
            private global::System.Data.DataColumn columnPROJ_OPT_SPLIT_IN_PROGRESS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_SPREAD_ACT_COSTS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_SPREAD_PCT_COMP;
            
            private global::System.Data.DataColumn columnPROJ_INFO_START_DATE;
            
            private global::System.Data.DataColumn columnPROJ_INFO_STATUS_DATE;
            
            private global::System.Data.DataColumn columnPROJ_OPT_TASK_UPDATES_RES;
            
            private global::System.Data.DataColumn columnPROJ_OPT_WORK_ENTRY_FMT;
            
            private global::System.Data.DataColumn columnPROJ_OPT_NEW_TASK_EST;
            
            private global::System.Data.DataColumn columnPROJ_PROTECTED_ACTUALS_SYNCH;
            
            private global::System.Data.DataColumn columnProjectOptionDefaultOvertimeRateFormat;
            
            private global::System.Data.DataColumn columnProjectOptionDefaultStandardRateFormat;
            
            private global::System.Data.DataColumn columnPROJ_OPT_FY_START_MONTH;
            
            private global::System.Data.DataColumn columnPROJ_OPT_FY_USE_START_YR;
            
            private global::System.Data.DataColumn columnPROJ_OPT_MINUTES_PER_DAY;
            
            private global::System.Data.DataColumn columnPROJ_OPT_MINUTES_PER_WEEK;
            
            private global::System.Data.DataColumn columnPROJ_OPT_DAYS_PER_MONTH;
            
            private global::System.Data.DataColumn columnPROJ_OPT_MOVE_ACTUAL_IF_LATER;
            
            private global::System.Data.DataColumn columnPROJ_OPT_MOVE_ACTUAL_TO_STATUS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_MOVE_REMAINING_IF_EARLIER;
            
            private global::System.Data.DataColumn columnPROJ_OPT_MOVE_REMAINING_TO_STATUS;
            
            private global::System.Data.DataColumn columnPROJ_OPT_SHOW_EST_DUR;
            
            private global::System.Data.DataColumn columnPROJ_OPT_WEEK_START_DAY;
            
            private global::System.Data.DataColumn columnWPROJ_ISSUE_LIST_NAME;
            
            private global::System.Data.DataColumn columnWPROJ_RISK_LIST_NAME;
            
            private global::System.Data.DataColumn columnWPROJ_STS_SUBWEB_NAME;
            
            private global::System.Data.DataColumn columnWSTS_SERVER_UID;
            
            private global::System.Data.DataColumn columnProjectOwnerID;
            
            private global::System.Data.DataColumn columnPROJ_CHECKOUTBY;
            
            private global::System.Data.DataColumn columnPROJ_CHECKOUTDATE;
            
            private global::System.Data.DataColumn columnPROJ_SESSION_UID;
            
            private global::System.Data.DataColumn columnPROJ_SESSION_DESCRIPTION;
            
            private global::System.Data.DataColumn columnPROJ_STALE_FLAGS;
            
            private global::System.Data.DataColumn columnWPROJ_DESCRIPTION;
            
            private global::System.Data.DataColumn columnWPROJ_LAST_PUB;
            
            private global::System.Data.DataColumn columnPROJ_LAST_SAVED;
            
            private global::System.Data.DataColumn columnCREATED_DATE;
            
            private ProjectRowChangeEventHandler aa;
            
            private ProjectRowChangeEventHandler ab;
            
            private ProjectRowChangeEventHandler ac;
            
            private ProjectRowChangeEventHandler ad;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public ProjectDataTable() {
                this.TableName = "Project";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectDataTable(global::System.Data.DataTable table) {
                this.TableName = table.TableName;
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) {
                    this.CaseSensitive = table.CaseSensitive;
                }
                if ((table.Locale.ToString() != table.DataSet.Locale.ToString())) {
                    this.Locale = table.Locale;
                }
                if ((table.Namespace != table.DataSet.Namespace)) {
                    this.Namespace = table.Namespace;
                }
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected ProjectDataTable(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : 
                    base(info, context) {
                this.InitVars();
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_UIDColumn {
                get {
                    return this.columnPROJ_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_NAMEColumn {
                get {
                    return this.columnPROJ_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_TYPEColumn {
                get {
                    return this.columnPROJ_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_PROP_AUTHORColumn {
                get {
                    return this.columnPROJ_PROP_AUTHOR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CAL_UIDColumn {
                get {
                    return this.columnCAL_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn CAL_NAMEColumn {
                get {
                    return this.columnCAL_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_PROP_CATEGORYColumn {
                get {
                    return this.columnPROJ_PROP_CATEGORY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_PROP_COMPANYColumn {
                get {
                    return this.columnPROJ_PROP_COMPANY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_PROP_KEYWORDSColumn {
                get {
                    return this.columnPROJ_PROP_KEYWORDS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_PROP_MANAGERColumn {
                get {
                    return this.columnPROJ_PROP_MANAGER;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_PROP_SUBJECTColumn {
                get {
                    return this.columnPROJ_PROP_SUBJECT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_PROP_TITLEColumn {
                get {
                    return this.columnPROJ_PROP_TITLE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CALC_ACT_COSTSColumn {
                get {
                    return this.columnPROJ_OPT_CALC_ACT_COSTS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CRITICAL_SLACK_LIMITColumn {
                get {
                    return this.columnPROJ_OPT_CRITICAL_SLACK_LIMIT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CURRENCY_DIGITSColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_DIGITS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CURRENCY_POSITIONColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_POSITION;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PROJ_OPT_CURRENCY_SYMBOLColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_SYMBOL;
                }
            }
        }
        
        public partial class ProjectRow : global::System.Data.DataRow {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ProjectRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableProject = ((ProjectDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Guid PROJ_UID {
                get {
                    return ((global::System.Guid)(this[this.tableProject.PROJ_UIDColumn]));
                }
                set {
                    this[this.tableProject.PROJ_UIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_NAME {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_NAMEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_NAME\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_NAMEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_TYPEColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_TYPE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_TYPEColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_PROP_AUTHOR {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_PROP_AUTHORColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PROJ_PROP_AUTHOR\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_PROP_AUTHORColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Guid CAL_UID {
                get {
                    try {
                        return ((global::System.Guid)(this[this.tableProject.CAL_UIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'CAL_UID\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.CAL_UIDColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
