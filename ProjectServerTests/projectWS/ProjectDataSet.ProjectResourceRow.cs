namespace ProjectServerTests.projectWS {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System;
    using System.Web.Services.Protocols;
    using System.Web.Services;
    
    
    public partial class ProjectDataSet : System.Data.DataSet {
        
        public partial class TaskRow : System.Data.DataRow {

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_LATE_FINISHNull() {
                return this.IsNull(this.tableTask.TASK_LATE_FINISHColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_LATE_FINISHNull() {
                this[this.tableTask.TASK_LATE_FINISHColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTB_STARTNull() {
                return this.IsNull(this.tableTask.TB_STARTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTB_STARTNull() {
                this[this.tableTask.TB_STARTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTB_FINISHNull() {
                return this.IsNull(this.tableTask.TB_FINISHColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTB_FINISHNull() {
                this[this.tableTask.TB_FINISHColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTB_COSTNull() {
                return this.IsNull(this.tableTask.TB_COSTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTB_COSTNull() {
                this[this.tableTask.TB_COSTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTB_WORKNull() {
                return this.IsNull(this.tableTask.TB_WORKColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTB_WORKNull() {
                this[this.tableTask.TB_WORKColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTB_DURNull() {
                return this.IsNull(this.tableTask.TB_DURColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTB_DURNull() {
                this[this.tableTask.TB_DURColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTB_DUR_FMTNull() {
                return this.IsNull(this.tableTask.TB_DUR_FMTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTB_DUR_FMTNull() {
                this[this.tableTask.TB_DUR_FMTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_BCWSNull() {
                return this.IsNull(this.tableTask.TASK_BCWSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_BCWSNull() {
                this[this.tableTask.TASK_BCWSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_BCWPNull() {
                return this.IsNull(this.tableTask.TASK_BCWPColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_BCWPNull() {
                this[this.tableTask.TASK_BCWPColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_ACWPNull() {
                return this.IsNull(this.tableTask.TASK_ACWPColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_ACWPNull() {
                this[this.tableTask.TASK_ACWPColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_FREE_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_FREE_SLACKColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_FREE_SLACKNull() {
                this[this.tableTask.TASK_FREE_SLACKColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_TOTAL_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_TOTAL_SLACKColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_TOTAL_SLACKNull() {
                this[this.tableTask.TASK_TOTAL_SLACKColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_HAS_LINKED_FIELDSNull() {
                return this.IsNull(this.tableTask.TASK_HAS_LINKED_FIELDSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_HAS_LINKED_FIELDSNull() {
                this[this.tableTask.TASK_HAS_LINKED_FIELDSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_WBSNull() {
                return this.IsNull(this.tableTask.TASK_WBSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_WBSNull() {
                this[this.tableTask.TASK_WBSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsAddPositionNull() {
                return this.IsNull(this.tableTask.AddPositionColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetAddPositionNull() {
                this[this.tableTask.AddPositionColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsAddAfterTaskUIDNull() {
                return this.IsNull(this.tableTask.AddAfterTaskUIDColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetAddAfterTaskUIDNull() {
                this[this.tableTask.AddAfterTaskUIDColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsDurationTypeNull() {
                return this.IsNull(this.tableTask.DurationTypeColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetDurationTypeNull() {
                this[this.tableTask.DurationTypeColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsWOBJ_DOC_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_DOC_REF_CNTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetWOBJ_DOC_REF_CNTNull() {
                this[this.tableTask.WOBJ_DOC_REF_CNTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsWOBJ_ISSUE_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_ISSUE_REF_CNTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetWOBJ_ISSUE_REF_CNTNull() {
                this[this.tableTask.WOBJ_ISSUE_REF_CNTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsWOBJ_RISK_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_RISK_REF_CNTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetWOBJ_RISK_REF_CNTNull() {
                this[this.tableTask.WOBJ_RISK_REF_CNTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsWOBJ_OTHER_REF_CNTNull() {
                return this.IsNull(this.tableTask.WOBJ_OTHER_REF_CNTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetWOBJ_OTHER_REF_CNTNull() {
                this[this.tableTask.WOBJ_OTHER_REF_CNTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsCREATED_DATENull() {
                return this.IsNull(this.tableTask.CREATED_DATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetCREATED_DATENull() {
                this[this.tableTask.CREATED_DATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsMOD_DATENull() {
                return this.IsNull(this.tableTask.MOD_DATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMOD_DATENull() {
                this[this.tableTask.MOD_DATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsPROJ_NAMENull() {
                return this.IsNull(this.tableTask.PROJ_NAMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetPROJ_NAMENull() {
                this[this.tableTask.PROJ_NAMEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsPROJ_TYPENull() {
                return this.IsNull(this.tableTask.PROJ_TYPEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetPROJ_TYPENull() {
                this[this.tableTask.PROJ_TYPEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsPROJ_OPT_CURRENCY_DIGITSNull() {
                return this.IsNull(this.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetPROJ_OPT_CURRENCY_DIGITSNull() {
                this[this.tableTask.PROJ_OPT_CURRENCY_DIGITSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsPROJ_OPT_CURRENCY_POSITIONNull() {
                return this.IsNull(this.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetPROJ_OPT_CURRENCY_POSITIONNull() {
                this[this.tableTask.PROJ_OPT_CURRENCY_POSITIONColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsPROJ_OPT_CURRENCY_SYMBOLNull() {
                return this.IsNull(this.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetPROJ_OPT_CURRENCY_SYMBOLNull() {
                this[this.tableTask.PROJ_OPT_CURRENCY_SYMBOLColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_EXT_PROJ_UIDNull() {
                return this.IsNull(this.tableTask.TASK_EXT_PROJ_UIDColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_EXT_PROJ_UIDNull() {
                this[this.tableTask.TASK_EXT_PROJ_UIDColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_BUDGET_COSTNull() {
                return this.IsNull(this.tableTask.TASK_BUDGET_COSTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_BUDGET_COSTNull() {
                this[this.tableTask.TASK_BUDGET_COSTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_IS_NULLNull() {
                return this.IsNull(this.tableTask.TASK_IS_NULLColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_IS_NULLNull() {
                this[this.tableTask.TASK_IS_NULLColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_BUDGET_WORKNull() {
                return this.IsNull(this.tableTask.TASK_BUDGET_WORKColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_BUDGET_WORKNull() {
                this[this.tableTask.TASK_BUDGET_WORKColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_CONTACTNull() {
                return this.IsNull(this.tableTask.TASK_CONTACTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_CONTACTNull() {
                this[this.tableTask.TASK_CONTACTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_COST_VARNull() {
                return this.IsNull(this.tableTask.TASK_COST_VARColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_COST_VARNull() {
                this[this.tableTask.TASK_COST_VARColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_CPINull() {
                return this.IsNull(this.tableTask.TASK_CPIColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_CPINull() {
                this[this.tableTask.TASK_CPIColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_CVNull() {
                return this.IsNull(this.tableTask.TASK_CVColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_CVNull() {
                this[this.tableTask.TASK_CVColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTaskCVPNull() {
                return this.IsNull(this.tableTask.TaskCVPColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTaskCVPNull() {
                this[this.tableTask.TaskCVPColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_START_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_START_SLACKColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_START_SLACKNull() {
                this[this.tableTask.TASK_START_SLACKColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_FINISH_SLACKNull() {
                return this.IsNull(this.tableTask.TASK_FINISH_SLACKColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_FINISH_SLACKNull() {
                this[this.tableTask.TASK_FINISH_SLACKColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_HYPERLINK_FRIENDLY_NAMENull() {
                return this.IsNull(this.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_HYPERLINK_FRIENDLY_NAMENull() {
                this[this.tableTask.TASK_HYPERLINK_FRIENDLY_NAMEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_HYPERLINK_ADDRESSNull() {
                return this.IsNull(this.tableTask.TASK_HYPERLINK_ADDRESSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_HYPERLINK_ADDRESSNull() {
                this[this.tableTask.TASK_HYPERLINK_ADDRESSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_HYPERLINK_SUB_ADDRESSNull() {
                return this.IsNull(this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_HYPERLINK_SUB_ADDRESSNull() {
                this[this.tableTask.TASK_HYPERLINK_SUB_ADDRESSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_IS_ROLLED_UPNull() {
                return this.IsNull(this.tableTask.TASK_IS_ROLLED_UPColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_IS_ROLLED_UPNull() {
                this[this.tableTask.TASK_IS_ROLLED_UPColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_NOTESNull() {
                return this.IsNull(this.tableTask.TASK_NOTESColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_NOTESNull() {
                this[this.tableTask.TASK_NOTESColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_SPINull() {
                return this.IsNull(this.tableTask.TASK_SPIColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_SPINull() {
                this[this.tableTask.TASK_SPIColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_SVNull() {
                return this.IsNull(this.tableTask.TASK_SVColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_SVNull() {
                this[this.tableTask.TASK_SVColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTaskSVPNull() {
                return this.IsNull(this.tableTask.TaskSVPColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTaskSVPNull() {
                this[this.tableTask.TaskSVPColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_TCPINull() {
                return this.IsNull(this.tableTask.TASK_TCPIColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_TCPINull() {
                this[this.tableTask.TASK_TCPIColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsTASK_WORK_VARNull() {
                return this.IsNull(this.tableTask.TASK_WORK_VARColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetTASK_WORK_VARNull() {
                this[this.tableTask.TASK_WORK_VARColumn] = System.Convert.DBNull;
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class ProjectResourceRow : System.Data.DataRow {
            
            private ProjectResourceDataTable tableProjectResource;
            
            [System.Diagnostics.DebuggerNonUserCode()]
            internal ProjectResourceRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableProjectResource = ((ProjectResourceDataTable)(this.Table));
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public System.Guid PROJ_UID {
                get {
                    return ((System.Guid)(this[this.tableProjectResource.PROJ_UIDColumn]));
                }
                set {
                    this[this.tableProjectResource.PROJ_UIDColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public System.Guid RES_UID {
                get {
                    return ((System.Guid)(this[this.tableProjectResource.RES_UIDColumn]));
                }
                set {
                    this[this.tableProjectResource.RES_UIDColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public System.Guid RES_AD_GUID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableProjectResource.RES_AD_GUIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_AD_GUID\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_AD_GUIDColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_NAME {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_NAMEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_NAME\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_NAMEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public int RES_ID {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_IDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_ID\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_IDColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_INITIALS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_INITIALSColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_INITIALS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_INITIALSColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_PHONETICS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_PHONETICSColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_PHONETICS\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_PHONETICSColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_CODE {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_CODEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_CODE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_CODEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_GROUP {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_GROUPColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_GROUP\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_GROUPColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_HYPERLINK_ADDRESS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_HYPERLINK_ADDRESS\' in table \'ProjectResource\' i" +
                                "s DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HYPERLINK_ADDRESSColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_HYPERLINK_FRIENDLY_NAME {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_HYPERLINK_FRIENDLY_NAME\' in table \'ProjectResourc" +
                                "e\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HYPERLINK_FRIENDLY_NAMEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_HYPERLINK_SUB_ADDRESS {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_HYPERLINK_SUB_ADDRESS\' in table \'ProjectResource" +
                                "\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_HYPERLINK_SUB_ADDRESSColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public int RES_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_TYPEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_TYPE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_TYPEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public int RES_BOOKING_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_BOOKING_TYPEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_BOOKING_TYPE\' in table \'ProjectResource\' is DBN" +
                                "ull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_BOOKING_TYPEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public string RES_MATERIAL_LABEL {
                get {
                    try {
                        return ((string)(this[this.tableProjectResource.RES_MATERIAL_LABELColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_MATERIAL_LABEL\' in table \'ProjectResource\' is D" +
                                "BNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_MATERIAL_LABELColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public double RES_STD_RATE {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_STD_RATEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_STD_RATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_STD_RATEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public int RES_STD_RATE_FMT {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_STD_RATE_FMTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_STD_RATE_FMT\' in table \'ProjectResource\' is DBNul" +
                                "l.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_STD_RATE_FMTColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public double RES_PEAK {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_PEAKColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_PEAK\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_PEAKColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public double RES_COST {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_COSTColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public double RES_OVT_COST {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_OVT_COSTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_OVT_COST\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_OVT_COSTColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public double RES_OVT_RATE {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_OVT_RATEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_OVT_RATE\' in table \'ProjectResource\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_OVT_RATEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public int RES_OVT_RATE_FMT {
                get {
                    try {
                        return ((int)(this[this.tableProjectResource.RES_OVT_RATE_FMTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_OVT_RATE_FMT\' in table \'ProjectResource\' is DBNu" +
                                "ll.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_OVT_RATE_FMTColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCode()]
            public double RES_COST_PER_USE {
                get {
                    try {
                        return ((double)(this[this.tableProjectResource.RES_COST_PER_USEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_COST_PER_USE\' in table \'ProjectResource\' is DB" +
                                "Null.", e);
                    }
                }
                set {
                    this[this.tableProjectResource.RES_COST_PER_USEColumn] = value;
                }
            }
        }
    }
}
#pragma warning restore 1591
