#pragma warning disable 1591

namespace ProjectServerTests.wsProject {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class ProjectDataSet : DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class ProjectResourceDataTable : DataTable, System.Collections.IEnumerable {
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override DataRow NewRowFromBuilder(DataRowBuilder builder) {
                return new ProjectResourceRow(builder);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override System.Type GetRowType() {
                return typeof(ProjectResourceRow);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanged(DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.ProjectResourceRowChanged != null)) {
                    this.ProjectResourceRowChanged(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowChanging(DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.ProjectResourceRowChanging != null)) {
                    this.ProjectResourceRowChanging(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleted(DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.ProjectResourceRowDeleted != null)) {
                    this.ProjectResourceRowDeleted(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override void OnRowDeleting(DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.ProjectResourceRowDeleting != null)) {
                    this.ProjectResourceRowDeleting(this, new ProjectResourceRowChangeEvent(((ProjectResourceRow)(e.Row)), e.Action));
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void RemoveProjectResourceRow(ProjectResourceRow row) {
                this.Rows.Remove(row);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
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
                attribute2.FixedValue = "ProjectResourceDataTable";
                type.Attributes.Add(attribute2);
                type.Particle = sequence;
                return type;
            }
        }
        
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        [System.Serializable()]
        public partial class AssignmentDataTable : DataTable, System.Collections.IEnumerable {
            
            private DataColumn columnPROJ_UID;
            
            private DataColumn columnTASK_UID;
            
            private DataColumn columnASSN_UID;
            
            private DataColumn columnRES_UID;
            
            private DataColumn columnASSN_PARENT_UID;
            
            private DataColumn columnASSN_ACT_START;
            
            private DataColumn columnASSN_ACT_FINISH;
            
            private DataColumn columnASSN_WORK_CONTOUR;
            
            private DataColumn columnASSN_DELAY;
            
            private DataColumn columnASSN_LEVELING_DELAY;
            
            private DataColumn columnASSN_COST_RATE_TABLE;
            
            private DataColumn columnASSN_UNITS;
            
            private DataColumn columnASSN_WORK;
            
            private DataColumn columnASSN_ACT_WORK;
            
            private DataColumn columnASSN_REG_WORK;
            
            private DataColumn columnASSN_OVT_WORK;
            
            private DataColumn columnASSN_REM_WORK;
            
            private DataColumn columnASSN_ACT_OVT_WORK;
            
            private DataColumn columnASSN_REM_OVT_WORK;
            
            private DataColumn columnASSN_START_DATE;
            
            private DataColumn columnASSN_FINISH_DATE;
            
            private DataColumn columnAB_WORK;
            
            private DataColumn columnAB_START;
            
            private DataColumn columnAB_FINISH;
            
            private DataColumn columnAB_COST_PER_USE;
            
            private DataColumn columnAB_COST;
            
            private DataColumn columnASSN_RESUME_DATE;
            
            private DataColumn columnASSN_STOP_DATE;
            
            private DataColumn columnASSN_ENTSUMPROJID;
            
            private DataColumn columnASSN_COST;
            
            private DataColumn columnASSN_ACT_COST;
            
            private DataColumn columnASSN_ACT_OVT_COST;
            
            private DataColumn columnASSN_REM_COST;
            
            private DataColumn columnASSN_REM_OVT_COST;
            
            private DataColumn columnASSN_OVT_COST;
            
            private DataColumn columnTASK_NAME;
            
            private DataColumn columnRES_NAME;
            
            private DataColumn columnASSN_PCT_WORK_COMPLETE;
            
            private DataColumn columnASSN_ACWP;
            
            private DataColumn columnASSN_BCWP;
            
            private DataColumn columnASSN_BCWS;
            
            private DataColumn columnASSN_BOOKING_TYPE;
            
            private DataColumn columnASSN_DEMAND_REQ;
            
            private DataColumn columnASSN_MATERIAL_RATE_FMT;
            
            private DataColumn columnASSN_DELAY_FMT;
            
            private DataColumn columnASSN_START_VAR;
            
            private DataColumn columnASSN_FINISH_VAR;
            
            private DataColumn columnASSN_HAS_LINKED_FIELDS;
            
            private DataColumn columnWASSN_LOCKDOWN_BY_MANAGER;
            
            private DataColumn columnASSN_IS_CONFIRMED;
            
            private DataColumn columnASSN_IS_PUBLISHED;
            
            private DataColumn columnASSN_IS_OVERALLOCATED;
            
            private DataColumn columnASSN_RES_TYPE;
            
            private DataColumn columnASSN_RESPONSE_PENDING;
            
            private DataColumn columnASSN_UPDATE_NEEDED;
            
            private DataColumn columnRES_UID_OWNER;
            
            private DataColumn columnASSN_BUDGET_COST;
            
            private DataColumn columnASSN_BUDGET_WORK;
            
            private DataColumn columnPROJ_NAME;
            
            private DataColumn columnPROJ_OPT_CURRENCY_DIGITS;
            
            private DataColumn columnPROJ_OPT_CURRENCY_POSITION;
            
            private DataColumn columnPROJ_OPT_CURRENCY_SYMBOL;
            
            private DataColumn columnASSN_COST_VAR;
            
            private DataColumn columnASSN_CV;
            
            private DataColumn columnASSN_HYPERLINK_FRIENDLY_NAME;
            
            private DataColumn columnASSN_HYPERLINK_ADDRESS;
            
            private DataColumn columnAssignmentHyperlinkHref;
            
            private DataColumn columnASSN_NOTES;
            
            private DataColumn columnASSN_SV;
            
            private DataColumn columnASSN_VAC;
            
            private DataColumn columnASSN_WORK_VAR;
            
            private DataColumn columnRES_MATERIAL_LABEL;
            
            private DataColumn columnRES_BOOKING_TYPE;
            
            private DataColumn columnRES_TYPE;
            
            private DataColumn columnRES_GROUP;
            
            private DataColumn columnResourceIsGeneric;
            
            private DataColumn columnMOD_DATE;
            
            private DataColumn columnCREATED_DATE;
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentDataTable() {
                this.TableName = "Assignment";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal AssignmentDataTable(DataTable table) {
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
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected AssignmentDataTable(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : 
                    base(info, context) {
                this.InitVars();
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn PROJ_UIDColumn {
                get {
                    return this.columnPROJ_UID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn TASK_UIDColumn {
                get {
                    return this.columnTASK_UID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_UIDColumn {
                get {
                    return this.columnASSN_UID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn RES_UIDColumn {
                get {
                    return this.columnRES_UID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_PARENT_UIDColumn {
                get {
                    return this.columnASSN_PARENT_UID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ACT_STARTColumn {
                get {
                    return this.columnASSN_ACT_START;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ACT_FINISHColumn {
                get {
                    return this.columnASSN_ACT_FINISH;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_WORK_CONTOURColumn {
                get {
                    return this.columnASSN_WORK_CONTOUR;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_DELAYColumn {
                get {
                    return this.columnASSN_DELAY;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_LEVELING_DELAYColumn {
                get {
                    return this.columnASSN_LEVELING_DELAY;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_COST_RATE_TABLEColumn {
                get {
                    return this.columnASSN_COST_RATE_TABLE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_UNITSColumn {
                get {
                    return this.columnASSN_UNITS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_WORKColumn {
                get {
                    return this.columnASSN_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ACT_WORKColumn {
                get {
                    return this.columnASSN_ACT_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_REG_WORKColumn {
                get {
                    return this.columnASSN_REG_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_OVT_WORKColumn {
                get {
                    return this.columnASSN_OVT_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_REM_WORKColumn {
                get {
                    return this.columnASSN_REM_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ACT_OVT_WORKColumn {
                get {
                    return this.columnASSN_ACT_OVT_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_REM_OVT_WORKColumn {
                get {
                    return this.columnASSN_REM_OVT_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_START_DATEColumn {
                get {
                    return this.columnASSN_START_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_FINISH_DATEColumn {
                get {
                    return this.columnASSN_FINISH_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn AB_WORKColumn {
                get {
                    return this.columnAB_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn AB_STARTColumn {
                get {
                    return this.columnAB_START;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn AB_FINISHColumn {
                get {
                    return this.columnAB_FINISH;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn AB_COST_PER_USEColumn {
                get {
                    return this.columnAB_COST_PER_USE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn AB_COSTColumn {
                get {
                    return this.columnAB_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_RESUME_DATEColumn {
                get {
                    return this.columnASSN_RESUME_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_STOP_DATEColumn {
                get {
                    return this.columnASSN_STOP_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ENTSUMPROJIDColumn {
                get {
                    return this.columnASSN_ENTSUMPROJID;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_COSTColumn {
                get {
                    return this.columnASSN_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ACT_COSTColumn {
                get {
                    return this.columnASSN_ACT_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ACT_OVT_COSTColumn {
                get {
                    return this.columnASSN_ACT_OVT_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_REM_COSTColumn {
                get {
                    return this.columnASSN_REM_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_REM_OVT_COSTColumn {
                get {
                    return this.columnASSN_REM_OVT_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_OVT_COSTColumn {
                get {
                    return this.columnASSN_OVT_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn TASK_NAMEColumn {
                get {
                    return this.columnTASK_NAME;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn RES_NAMEColumn {
                get {
                    return this.columnRES_NAME;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_PCT_WORK_COMPLETEColumn {
                get {
                    return this.columnASSN_PCT_WORK_COMPLETE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_ACWPColumn {
                get {
                    return this.columnASSN_ACWP;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_BCWPColumn {
                get {
                    return this.columnASSN_BCWP;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_BCWSColumn {
                get {
                    return this.columnASSN_BCWS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_BOOKING_TYPEColumn {
                get {
                    return this.columnASSN_BOOKING_TYPE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_DEMAND_REQColumn {
                get {
                    return this.columnASSN_DEMAND_REQ;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_MATERIAL_RATE_FMTColumn {
                get {
                    return this.columnASSN_MATERIAL_RATE_FMT;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_DELAY_FMTColumn {
                get {
                    return this.columnASSN_DELAY_FMT;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_START_VARColumn {
                get {
                    return this.columnASSN_START_VAR;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_FINISH_VARColumn {
                get {
                    return this.columnASSN_FINISH_VAR;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_HAS_LINKED_FIELDSColumn {
                get {
                    return this.columnASSN_HAS_LINKED_FIELDS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn WASSN_LOCKDOWN_BY_MANAGERColumn {
                get {
                    return this.columnWASSN_LOCKDOWN_BY_MANAGER;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_IS_CONFIRMEDColumn {
                get {
                    return this.columnASSN_IS_CONFIRMED;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_IS_PUBLISHEDColumn {
                get {
                    return this.columnASSN_IS_PUBLISHED;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_IS_OVERALLOCATEDColumn {
                get {
                    return this.columnASSN_IS_OVERALLOCATED;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_RES_TYPEColumn {
                get {
                    return this.columnASSN_RES_TYPE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_RESPONSE_PENDINGColumn {
                get {
                    return this.columnASSN_RESPONSE_PENDING;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_UPDATE_NEEDEDColumn {
                get {
                    return this.columnASSN_UPDATE_NEEDED;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn RES_UID_OWNERColumn {
                get {
                    return this.columnRES_UID_OWNER;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_BUDGET_COSTColumn {
                get {
                    return this.columnASSN_BUDGET_COST;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_BUDGET_WORKColumn {
                get {
                    return this.columnASSN_BUDGET_WORK;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn PROJ_NAMEColumn {
                get {
                    return this.columnPROJ_NAME;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn PROJ_OPT_CURRENCY_DIGITSColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_DIGITS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn PROJ_OPT_CURRENCY_POSITIONColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_POSITION;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn PROJ_OPT_CURRENCY_SYMBOLColumn {
                get {
                    return this.columnPROJ_OPT_CURRENCY_SYMBOL;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_COST_VARColumn {
                get {
                    return this.columnASSN_COST_VAR;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_CVColumn {
                get {
                    return this.columnASSN_CV;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_HYPERLINK_FRIENDLY_NAMEColumn {
                get {
                    return this.columnASSN_HYPERLINK_FRIENDLY_NAME;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_HYPERLINK_ADDRESSColumn {
                get {
                    return this.columnASSN_HYPERLINK_ADDRESS;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn AssignmentHyperlinkHrefColumn {
                get {
                    return this.columnAssignmentHyperlinkHref;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_NOTESColumn {
                get {
                    return this.columnASSN_NOTES;
                }
            }

            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_SVColumn {
                get {
                    return this.columnASSN_SV;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_VACColumn {
                get {
                    return this.columnASSN_VAC;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ASSN_WORK_VARColumn {
                get {
                    return this.columnASSN_WORK_VAR;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn RES_MATERIAL_LABELColumn {
                get {
                    return this.columnRES_MATERIAL_LABEL;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn RES_BOOKING_TYPEColumn {
                get {
                    return this.columnRES_BOOKING_TYPE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn RES_TYPEColumn {
                get {
                    return this.columnRES_TYPE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn RES_GROUPColumn {
                get {
                    return this.columnRES_GROUP;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn ResourceIsGenericColumn {
                get {
                    return this.columnResourceIsGeneric;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn MOD_DATEColumn {
                get {
                    return this.columnMOD_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public DataColumn CREATED_DATEColumn {
                get {
                    return this.columnCREATED_DATE;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AssignmentRow this[int index] {
                get {
                    return ((AssignmentRow)(this.Rows[index]));
                }
            }
            
            public event AssignmentRowChangeEventHandler AssignmentRowChanging;
            
            public event AssignmentRowChangeEventHandler AssignmentRowChanged;
            
            public event AssignmentRowChangeEventHandler AssignmentRowDeleting;
            
            public event AssignmentRowChangeEventHandler AssignmentRowDeleted;
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void AddAssignmentRow(AssignmentRow row) {
                this.Rows.Add(row);
            }
        }
    }
}

#pragma warning restore 1591
