namespace ProjectServerTests.wsProject {
    using System;
    
    public partial class ProjectDataSet : System.Data.DataSet {
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        [Serializable()]
        [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class ProjectDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public static System.Xml.Schema.XmlSchemaComplexType GetTypedTableSchema(System.Xml.Schema.XmlSchemaSet xs) {
                System.Xml.Schema.XmlSchemaComplexType type = new System.Xml.Schema.XmlSchemaComplexType();
                System.Xml.Schema.XmlSchemaSequence sequence = new System.Xml.Schema.XmlSchemaSequence();
                ProjectDataSet ds = new ProjectDataSet();
                xs.Add(ds.GetSchemaSerializable());
                System.Xml.Schema.XmlSchemaAny any1 = new System.Xml.Schema.XmlSchemaAny();
                any1.Namespace = "http://www.w3.org/2001/XMLSchema";
                any1.MinOccurs = new decimal(0);
                any1.MaxOccurs = decimal.MaxValue;
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any1);
                System.Xml.Schema.XmlSchemaAny any2 = new System.Xml.Schema.XmlSchemaAny();
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1";
                any2.MinOccurs = new decimal(1);
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any2);
                System.Xml.Schema.XmlSchemaAttribute attribute1 = new System.Xml.Schema.XmlSchemaAttribute();
                attribute1.Name = "namespace";
                attribute1.FixedValue = ds.Namespace;
                type.Attributes.Add(attribute1);
                System.Xml.Schema.XmlSchemaAttribute attribute2 = new System.Xml.Schema.XmlSchemaAttribute();
                attribute2.Name = "tableTypeName";
                attribute2.FixedValue = "ProjectDataTable";
                type.Attributes.Add(attribute2);
                type.Particle = sequence;
                return type;
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        [Serializable()]
        [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class TaskDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnPROJ_UID;
            
            private System.Data.DataColumn columnTASK_UID;
            
            private System.Data.DataColumn columnTASK_PARENT_UID;
            
            private System.Data.DataColumn columnTASK_NAME;
            
            private System.Data.DataColumn columnTASK_ID;
            
            private System.Data.DataColumn columnTASK_IS_MILESTONE;
            
            private System.Data.DataColumn columnTASK_IS_SUMMARY;
            
            private System.Data.DataColumn columnTASK_IS_MARKED;
            
            private System.Data.DataColumn columnTASK_IGNORES_RES_CAL;
            
            private System.Data.DataColumn columnTASK_IS_EFFORT_DRIVEN;
            
            private System.Data.DataColumn columnTASK_IS_CRITICAL;
            
            private System.Data.DataColumn columnTASK_IS_EXTERNAL;
            
            private System.Data.DataColumn columnTASK_IS_FROM_FINISH_SUBPROJ;
            
            private System.Data.DataColumn columnTASK_IS_OVERALLOCATED;
            
            private System.Data.DataColumn columnTASK_IS_RECURRING;
            
            private System.Data.DataColumn columnTASK_IS_RECURRING_SUMMARY;
            
            private System.Data.DataColumn columnTASK_IS_SUBPROJ;
            
            private System.Data.DataColumn columnTASK_IS_READONLY_SUBPROJ;
            
            private System.Data.DataColumn columnTASK_LOCKDOWN_BY_MANAGER;
            
            private System.Data.DataColumn columnTASK_LEVELING_DELAY;
            
            private System.Data.DataColumn columnTASK_LEVELING_DELAY_FMT;
            
            private System.Data.DataColumn columnTASK_LEVELING_CAN_SPLIT;
            
            private System.Data.DataColumn columnTASK_LEVELING_ADJUSTS_ASSN;
            
            private System.Data.DataColumn columnTASK_DUR_IS_EST;
            
            private System.Data.DataColumn columnTASK_DUR;
            
            private System.Data.DataColumn columnTASK_DUR_FMT;
            
            private System.Data.DataColumn columnTASK_DUR_VAR;
            
            private System.Data.DataColumn columnTASK_EAC;
            
            private System.Data.DataColumn columnTASK_VAC;
            
            private System.Data.DataColumn columnTASK_ACT_DUR;
            
            private System.Data.DataColumn columnTASK_REM_DUR;
            
            private System.Data.DataColumn columnTASK_CONSTRAINT_TYPE;
            
            private System.Data.DataColumn columnTASK_CONSTRAINT_DATE;
            
            private System.Data.DataColumn columnTASK_ACT_START;
            
            private System.Data.DataColumn columnTASK_ACT_FINISH;
            
            private System.Data.DataColumn columnTASK_PRIORITY;
            
            private System.Data.DataColumn columnTASK_PCT_COMP;
            
            private System.Data.DataColumn columnTASK_PCT_WORK_COMP;
            
            private System.Data.DataColumn columnTASK_TYPE;
            
            private System.Data.DataColumn columnTASK_FIXED_COST_ACCRUAL;
            
            private System.Data.DataColumn columnTASK_DEADLINE;
            
            private System.Data.DataColumn columnTASK_WORK;
            
            private System.Data.DataColumn columnTASK_OVT_WORK;
            
            private System.Data.DataColumn columnTASK_REG_WORK;
            
            private System.Data.DataColumn columnTASK_ACT_WORK;
            
            private System.Data.DataColumn columnTASK_ACT_OVT_WORK;
            
            private System.Data.DataColumn columnTASK_REM_WORK;
            
            private System.Data.DataColumn columnTASK_REM_OVT_WORK;
            
            private System.Data.DataColumn columnTASK_COST;
            
            private System.Data.DataColumn columnTASK_OVT_COST;
            
            private System.Data.DataColumn columnTASK_FIXED_COST;
            
            private System.Data.DataColumn columnTASK_ACT_COST;
            
            private System.Data.DataColumn columnTASK_ACT_OVT_COST;
            
            private System.Data.DataColumn columnTASK_REM_COST;
            
            private System.Data.DataColumn columnTASK_REM_OVT_COST;
            
            private System.Data.DataColumn columnTASK_PHY_PCT_COMP;
            
            private System.Data.DataColumn columnTASK_EVMETHOD;
            
            private System.Data.DataColumn columnTASK_OUTLINE_LEVEL;
            
            private System.Data.DataColumn columnTASK_OUTLINE_NUM;
            
            private System.Data.DataColumn columnTASK_CAL_UID;
            
            private System.Data.DataColumn columnTASK_START_DATE;
            
            private System.Data.DataColumn columnTASK_START_VAR;
            
            private System.Data.DataColumn columnTASK_FINISH_DATE;
            
            private System.Data.DataColumn columnTASK_FINISH_VAR;
            
            private System.Data.DataColumn columnTASK_RESUME_DATE;
            
            private System.Data.DataColumn columnTASK_STOP_DATE;
            
            private System.Data.DataColumn columnTASK_PRELEVELED_START;
            
            private System.Data.DataColumn columnTASK_PRELEVELED_FINISH;
            
            private System.Data.DataColumn columnTASK_EARLY_START;
            
            private System.Data.DataColumn columnTASK_EARLY_FINISH;
            
            private System.Data.DataColumn columnTASK_LATE_START;
            
            private System.Data.DataColumn columnTASK_LATE_FINISH;
            
            private System.Data.DataColumn columnTB_START;
            
            private System.Data.DataColumn columnTB_FINISH;
            
            private System.Data.DataColumn columnTB_COST;
            
            private System.Data.DataColumn columnTB_WORK;
            
            private System.Data.DataColumn columnTB_DUR;
            
            private System.Data.DataColumn columnTB_DUR_FMT;
            
            private System.Data.DataColumn columnTASK_BCWS;
            
            private System.Data.DataColumn columnTASK_BCWP;
            
            private System.Data.DataColumn columnTASK_ACWP;
            
            private System.Data.DataColumn columnTASK_FREE_SLACK;
            
            private System.Data.DataColumn columnTASK_TOTAL_SLACK;
            
            private System.Data.DataColumn columnTASK_HAS_LINKED_FIELDS;
            
            private System.Data.DataColumn columnTASK_WBS;
            
            private System.Data.DataColumn columnAddPosition;
            
            private System.Data.DataColumn columnAddAfterTaskUID;
            
            private System.Data.DataColumn columnDurationType;
            
            private System.Data.DataColumn columnWOBJ_DOC_REF_CNT;
            
            private System.Data.DataColumn columnWOBJ_ISSUE_REF_CNT;
            
            private System.Data.DataColumn columnWOBJ_RISK_REF_CNT;
            
            private System.Data.DataColumn columnWOBJ_OTHER_REF_CNT;
            
            private System.Data.DataColumn columnCREATED_DATE;
            
            private System.Data.DataColumn columnMOD_DATE;
            
            private System.Data.DataColumn columnPROJ_NAME;
            
            private System.Data.DataColumn columnPROJ_TYPE;
            
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            
            private System.Data.DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            
            private System.Data.DataColumn columnTASK_EXT_PROJ_UID;
            
            private System.Data.DataColumn columnTASK_BUDGET_COST;
            
            private System.Data.DataColumn columnTASK_IS_NULL;
            
            private System.Data.DataColumn columnTASK_BUDGET_WORK;
            
            private System.Data.DataColumn columnTASK_CONTACT;
            
            private System.Data.DataColumn columnTASK_COST_VAR;
            
            private System.Data.DataColumn columnTASK_CPI;
            
            private System.Data.DataColumn columnTASK_CV;
            
            private System.Data.DataColumn columnTaskCVP;
            
            private System.Data.DataColumn columnTASK_START_SLACK;
            
            private System.Data.DataColumn columnTASK_FINISH_SLACK;
            
            private System.Data.DataColumn columnTASK_HYPERLINK_FRIENDLY_NAME;
            
            private System.Data.DataColumn columnTASK_HYPERLINK_ADDRESS;
            
            private System.Data.DataColumn columnTASK_HYPERLINK_SUB_ADDRESS;
            
            private System.Data.DataColumn columnTASK_IS_ROLLED_UP;
            
            private System.Data.DataColumn columnTASK_NOTES;
            
            private System.Data.DataColumn columnTASK_SPI;
            
            private System.Data.DataColumn columnTASK_SV;
            
            private System.Data.DataColumn columnTaskSVP;
            
            private System.Data.DataColumn columnTASK_TCPI;
            
            private System.Data.DataColumn columnTASK_WORK_VAR;
            
            private TaskRowChangeEventHandler taskRowChangingHandler;
            
            private TaskRowChangeEventHandler taskRowChangedHandler;
            
            private TaskRowChangeEventHandler taskRowDeletingHandler;
            
            private TaskRowChangeEventHandler taskRowDeletedHandler;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public TaskDataTable() {
                this.TableName = "Task";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal TaskDataTable(System.Data.DataTable table) {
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
            protected TaskDataTable(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : 
                    base(info, context) {
                this.InitVars();
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_UIDColumn {
                get {
                    return this.columnPROJ_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_UIDColumn {
                get {
                    return this.columnTASK_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_PARENT_UIDColumn {
                get {
                    return this.columnTASK_PARENT_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_NAMEColumn {
                get {
                    return this.columnTASK_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IDColumn {
                get {
                    return this.columnTASK_ID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_MILESTONEColumn {
                get {
                    return this.columnTASK_IS_MILESTONE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_SUMMARYColumn {
                get {
                    return this.columnTASK_IS_SUMMARY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_MARKEDColumn {
                get {
                    return this.columnTASK_IS_MARKED;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IGNORES_RES_CALColumn {
                get {
                    return this.columnTASK_IGNORES_RES_CAL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_EFFORT_DRIVENColumn {
                get {
                    return this.columnTASK_IS_EFFORT_DRIVEN;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_CRITICALColumn {
                get {
                    return this.columnTASK_IS_CRITICAL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_EXTERNALColumn {
                get {
                    return this.columnTASK_IS_EXTERNAL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_FROM_FINISH_SUBPROJColumn {
                get {
                    return this.columnTASK_IS_FROM_FINISH_SUBPROJ;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_OVERALLOCATEDColumn {
                get {
                    return this.columnTASK_IS_OVERALLOCATED;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_RECURRINGColumn {
                get {
                    return this.columnTASK_IS_RECURRING;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_RECURRING_SUMMARYColumn {
                get {
                    return this.columnTASK_IS_RECURRING_SUMMARY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_SUBPROJColumn {
                get {
                    return this.columnTASK_IS_SUBPROJ;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_IS_READONLY_SUBPROJColumn {
                get {
                    return this.columnTASK_IS_READONLY_SUBPROJ;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_LOCKDOWN_BY_MANAGERColumn {
                get {
                    return this.columnTASK_LOCKDOWN_BY_MANAGER;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_LEVELING_DELAYColumn {
                get {
                    return this.columnTASK_LEVELING_DELAY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_LEVELING_DELAY_FMTColumn {
                get {
                    return this.columnTASK_LEVELING_DELAY_FMT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_LEVELING_CAN_SPLITColumn {
                get {
                    return this.columnTASK_LEVELING_CAN_SPLIT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_LEVELING_ADJUSTS_ASSNColumn {
                get {
                    return this.columnTASK_LEVELING_ADJUSTS_ASSN;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_DUR_IS_ESTColumn {
                get {
                    return this.columnTASK_DUR_IS_EST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_DURColumn {
                get {
                    return this.columnTASK_DUR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_DUR_FMTColumn {
                get {
                    return this.columnTASK_DUR_FMT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_DUR_VARColumn {
                get {
                    return this.columnTASK_DUR_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_EACColumn {
                get {
                    return this.columnTASK_EAC;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_VACColumn {
                get {
                    return this.columnTASK_VAC;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACT_DURColumn {
                get {
                    return this.columnTASK_ACT_DUR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_REM_DURColumn {
                get {
                    return this.columnTASK_REM_DUR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_CONSTRAINT_TYPEColumn {
                get {
                    return this.columnTASK_CONSTRAINT_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_CONSTRAINT_DATEColumn {
                get {
                    return this.columnTASK_CONSTRAINT_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACT_STARTColumn {
                get {
                    return this.columnTASK_ACT_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACT_FINISHColumn {
                get {
                    return this.columnTASK_ACT_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_PRIORITYColumn {
                get {
                    return this.columnTASK_PRIORITY;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_PCT_COMPColumn {
                get {
                    return this.columnTASK_PCT_COMP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_PCT_WORK_COMPColumn {
                get {
                    return this.columnTASK_PCT_WORK_COMP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_TYPEColumn {
                get {
                    return this.columnTASK_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_FIXED_COST_ACCRUALColumn {
                get {
                    return this.columnTASK_FIXED_COST_ACCRUAL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_DEADLINEColumn {
                get {
                    return this.columnTASK_DEADLINE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_WORKColumn {
                get {
                    return this.columnTASK_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_OVT_WORKColumn {
                get {
                    return this.columnTASK_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_REG_WORKColumn {
                get {
                    return this.columnTASK_REG_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACT_WORKColumn {
                get {
                    return this.columnTASK_ACT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACT_OVT_WORKColumn {
                get {
                    return this.columnTASK_ACT_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_REM_WORKColumn {
                get {
                    return this.columnTASK_REM_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_REM_OVT_WORKColumn {
                get {
                    return this.columnTASK_REM_OVT_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_COSTColumn {
                get {
                    return this.columnTASK_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_OVT_COSTColumn {
                get {
                    return this.columnTASK_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_FIXED_COSTColumn {
                get {
                    return this.columnTASK_FIXED_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACT_COSTColumn {
                get {
                    return this.columnTASK_ACT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACT_OVT_COSTColumn {
                get {
                    return this.columnTASK_ACT_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_REM_COSTColumn {
                get {
                    return this.columnTASK_REM_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_REM_OVT_COSTColumn {
                get {
                    return this.columnTASK_REM_OVT_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_PHY_PCT_COMPColumn {
                get {
                    return this.columnTASK_PHY_PCT_COMP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_EVMETHODColumn {
                get {
                    return this.columnTASK_EVMETHOD;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_OUTLINE_LEVELColumn {
                get {
                    return this.columnTASK_OUTLINE_LEVEL;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_OUTLINE_NUMColumn {
                get {
                    return this.columnTASK_OUTLINE_NUM;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_CAL_UIDColumn {
                get {
                    return this.columnTASK_CAL_UID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_START_DATEColumn {
                get {
                    return this.columnTASK_START_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_START_VARColumn {
                get {
                    return this.columnTASK_START_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_FINISH_DATEColumn {
                get {
                    return this.columnTASK_FINISH_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_FINISH_VARColumn {
                get {
                    return this.columnTASK_FINISH_VAR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_RESUME_DATEColumn {
                get {
                    return this.columnTASK_RESUME_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_STOP_DATEColumn {
                get {
                    return this.columnTASK_STOP_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_PRELEVELED_STARTColumn {
                get {
                    return this.columnTASK_PRELEVELED_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_PRELEVELED_FINISHColumn {
                get {
                    return this.columnTASK_PRELEVELED_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_EARLY_STARTColumn {
                get {
                    return this.columnTASK_EARLY_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_EARLY_FINISHColumn {
                get {
                    return this.columnTASK_EARLY_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_LATE_STARTColumn {
                get {
                    return this.columnTASK_LATE_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_LATE_FINISHColumn {
                get {
                    return this.columnTASK_LATE_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TB_STARTColumn {
                get {
                    return this.columnTB_START;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TB_FINISHColumn {
                get {
                    return this.columnTB_FINISH;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TB_COSTColumn {
                get {
                    return this.columnTB_COST;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TB_WORKColumn {
                get {
                    return this.columnTB_WORK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TB_DURColumn {
                get {
                    return this.columnTB_DUR;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TB_DUR_FMTColumn {
                get {
                    return this.columnTB_DUR_FMT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_BCWSColumn {
                get {
                    return this.columnTASK_BCWS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_BCWPColumn {
                get {
                    return this.columnTASK_BCWP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_ACWPColumn {
                get {
                    return this.columnTASK_ACWP;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_FREE_SLACKColumn {
                get {
                    return this.columnTASK_FREE_SLACK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_TOTAL_SLACKColumn {
                get {
                    return this.columnTASK_TOTAL_SLACK;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_HAS_LINKED_FIELDSColumn {
                get {
                    return this.columnTASK_HAS_LINKED_FIELDS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn TASK_WBSColumn {
                get {
                    return this.columnTASK_WBS;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn AddPositionColumn {
                get {
                    return this.columnAddPosition;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn AddAfterTaskUIDColumn {
                get {
                    return this.columnAddAfterTaskUID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn DurationTypeColumn {
                get {
                    return this.columnDurationType;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WOBJ_DOC_REF_CNTColumn {
                get {
                    return this.columnWOBJ_DOC_REF_CNT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WOBJ_ISSUE_REF_CNTColumn {
                get {
                    return this.columnWOBJ_ISSUE_REF_CNT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WOBJ_RISK_REF_CNTColumn {
                get {
                    return this.columnWOBJ_RISK_REF_CNT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn WOBJ_OTHER_REF_CNTColumn {
                get {
                    return this.columnWOBJ_OTHER_REF_CNT;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn CREATED_DATEColumn {
                get {
                    return this.columnCREATED_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn MOD_DATEColumn {
                get {
                    return this.columnMOD_DATE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_NAMEColumn {
                get {
                    return this.columnPROJ_NAME;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_TYPEColumn {
                get {
                    return this.columnPROJ_TYPE;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Data.DataColumn PROJ_OPT_CURRENCY_DIGITSColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_DIGITS;
                }
            }
        }
    }
}
