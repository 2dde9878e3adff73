namespace ProjectServerTests.wsProject {

    public partial class ProjectDataSet : System.Data.DataSet {
        public partial class ProjectRow : System.Data.DataRow {
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid ProjectOwnerID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableProject.ProjectOwnerIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'ProjectOwnerID\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.ProjectOwnerIDColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_CHECKOUTBY {
                get {
                    try {
                        return ((System.Guid)(this[this.tableProject.PROJ_CHECKOUTBYColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'PROJ_CHECKOUTBY\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_CHECKOUTBYColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_CHECKOUTDATE {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProject.PROJ_CHECKOUTDATEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'PROJ_CHECKOUTDATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_CHECKOUTDATEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.Guid PROJ_SESSION_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableProject.PROJ_SESSION_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'PROJ_SESSION_UID\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_SESSION_UIDColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PROJ_SESSION_DESCRIPTION {
                get {
                    try {
                        return ((string)(this[this.tableProject.PROJ_SESSION_DESCRIPTIONColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'PROJ_SESSION_DESCRIPTION\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_SESSION_DESCRIPTIONColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int PROJ_STALE_FLAGS {
                get {
                    try {
                        return ((int)(this[this.tableProject.PROJ_STALE_FLAGSColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'PROJ_STALE_FLAGS\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_STALE_FLAGSColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WPROJ_DESCRIPTION {
                get {
                    try {
                        return ((string)(this[this.tableProject.WPROJ_DESCRIPTIONColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'WPROJ_DESCRIPTION\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.WPROJ_DESCRIPTIONColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime WPROJ_LAST_PUB {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProject.WPROJ_LAST_PUBColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'WPROJ_LAST_PUB\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.WPROJ_LAST_PUBColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime PROJ_LAST_SAVED {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProject.PROJ_LAST_SAVEDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'PROJ_LAST_SAVED\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.PROJ_LAST_SAVEDColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime CREATED_DATE {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableProject.CREATED_DATEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'CREATED_DATE\' in table \'Project\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableProject.CREATED_DATEColumn] = value;
                }
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_NAMENull() {
                return this.IsNull(this.tableProject.PROJ_NAMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_NAMENull() {
                this[this.tableProject.PROJ_NAMEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_TYPENull() {
                return this.IsNull(this.tableProject.PROJ_TYPEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_TYPENull() {
                this[this.tableProject.PROJ_TYPEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROP_AUTHORNull() {
                return this.IsNull(this.tableProject.PROJ_PROP_AUTHORColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROP_AUTHORNull() {
                this[this.tableProject.PROJ_PROP_AUTHORColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCAL_UIDNull() {
                return this.IsNull(this.tableProject.CAL_UIDColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCAL_UIDNull() {
                this[this.tableProject.CAL_UIDColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsCAL_NAMENull() {
                return this.IsNull(this.tableProject.CAL_NAMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetCAL_NAMENull() {
                this[this.tableProject.CAL_NAMEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROP_CATEGORYNull() {
                return this.IsNull(this.tableProject.PROJ_PROP_CATEGORYColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROP_CATEGORYNull() {
                this[this.tableProject.PROJ_PROP_CATEGORYColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROP_COMPANYNull() {
                return this.IsNull(this.tableProject.PROJ_PROP_COMPANYColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROP_COMPANYNull() {
                this[this.tableProject.PROJ_PROP_COMPANYColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROP_KEYWORDSNull() {
                return this.IsNull(this.tableProject.PROJ_PROP_KEYWORDSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROP_KEYWORDSNull() {
                this[this.tableProject.PROJ_PROP_KEYWORDSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROP_MANAGERNull() {
                return this.IsNull(this.tableProject.PROJ_PROP_MANAGERColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROP_MANAGERNull() {
                this[this.tableProject.PROJ_PROP_MANAGERColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROP_SUBJECTNull() {
                return this.IsNull(this.tableProject.PROJ_PROP_SUBJECTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROP_SUBJECTNull() {
                this[this.tableProject.PROJ_PROP_SUBJECTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROP_TITLENull() {
                return this.IsNull(this.tableProject.PROJ_PROP_TITLEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROP_TITLENull() {
                this[this.tableProject.PROJ_PROP_TITLEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CALC_ACT_COSTSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CALC_ACT_COSTSNull() {
                this[this.tableProject.PROJ_OPT_CALC_ACT_COSTSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CRITICAL_SLACK_LIMITNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CRITICAL_SLACK_LIMITNull() {
                this[this.tableProject.PROJ_OPT_CRITICAL_SLACK_LIMITColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_DIGITSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_DIGITSNull() {
                this[this.tableProject.PROJ_OPT_CURRENCY_DIGITSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_POSITIONNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_POSITIONNull() {
                this[this.tableProject.PROJ_OPT_CURRENCY_POSITIONColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_SYMBOLNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_SYMBOLNull() {
                this[this.tableProject.PROJ_OPT_CURRENCY_SYMBOLColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_CURRENCY_CODENull() {
                return this.IsNull(this.tableProject.PROJ_OPT_CURRENCY_CODEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_CURRENCY_CODENull() {
                this[this.tableProject.PROJ_OPT_CURRENCY_CODEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENNull() {
                this[this.tableProject.PROJ_OPT_NEW_TASKS_ARE_EFFORT_DRIVENColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_INFO_CURRENT_DATENull() {
                return this.IsNull(this.tableProject.PROJ_INFO_CURRENT_DATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_INFO_CURRENT_DATENull() {
                this[this.tableProject.PROJ_INFO_CURRENT_DATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DEF_FINISH_TIMENull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DEF_FINISH_TIMENull() {
                this[this.tableProject.PROJ_OPT_DEF_FINISH_TIMEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DEF_FIX_COST_ACCRUALNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DEF_FIX_COST_ACCRUALNull() {
                this[this.tableProject.PROJ_OPT_DEF_FIX_COST_ACCRUALColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DEF_OVT_RATENull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DEF_OVT_RATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DEF_OVT_RATENull() {
                this[this.tableProject.PROJ_OPT_DEF_OVT_RATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DEF_STD_RATENull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DEF_STD_RATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DEF_STD_RATENull() {
                this[this.tableProject.PROJ_OPT_DEF_STD_RATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DEF_START_TIMENull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DEF_START_TIMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DEF_START_TIMENull() {
                this[this.tableProject.PROJ_OPT_DEF_START_TIMEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DEF_TASK_TYPENull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DEF_TASK_TYPENull() {
                this[this.tableProject.PROJ_OPT_DEF_TASK_TYPEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_TRACKING_METHODNull() {
                return this.IsNull(this.tableProject.WPROJ_TRACKING_METHODColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_TRACKING_METHODNull() {
                this[this.tableProject.WPROJ_TRACKING_METHODColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DUR_ENTRY_FMTNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DUR_ENTRY_FMTNull() {
                this[this.tableProject.PROJ_OPT_DUR_ENTRY_FMTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_INFO_FINISH_DATENull() {
                return this.IsNull(this.tableProject.PROJ_INFO_FINISH_DATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_INFO_FINISH_DATENull() {
                this[this.tableProject.PROJ_INFO_FINISH_DATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_HONOR_CONSTRAINTSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_HONOR_CONSTRAINTSNull() {
                this[this.tableProject.PROJ_OPT_HONOR_CONSTRAINTSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_MULT_CRITICAL_PATHSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_MULT_CRITICAL_PATHSNull() {
                this[this.tableProject.PROJ_OPT_MULT_CRITICAL_PATHSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_INFO_SCHED_FROMNull() {
                return this.IsNull(this.tableProject.PROJ_INFO_SCHED_FROMColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_INFO_SCHED_FROMNull() {
                this[this.tableProject.PROJ_INFO_SCHED_FROMColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_SPLIT_IN_PROGRESSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_SPLIT_IN_PROGRESSNull() {
                this[this.tableProject.PROJ_OPT_SPLIT_IN_PROGRESSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_SPREAD_ACT_COSTSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_SPREAD_ACT_COSTSNull() {
                this[this.tableProject.PROJ_OPT_SPREAD_ACT_COSTSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_SPREAD_PCT_COMPNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_SPREAD_PCT_COMPNull() {
                this[this.tableProject.PROJ_OPT_SPREAD_PCT_COMPColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_INFO_START_DATENull() {
                return this.IsNull(this.tableProject.PROJ_INFO_START_DATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_INFO_START_DATENull() {
                this[this.tableProject.PROJ_INFO_START_DATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_INFO_STATUS_DATENull() {
                return this.IsNull(this.tableProject.PROJ_INFO_STATUS_DATEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_INFO_STATUS_DATENull() {
                this[this.tableProject.PROJ_INFO_STATUS_DATEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_TASK_UPDATES_RESNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_TASK_UPDATES_RESNull() {
                this[this.tableProject.PROJ_OPT_TASK_UPDATES_RESColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_WORK_ENTRY_FMTNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_WORK_ENTRY_FMTNull() {
                this[this.tableProject.PROJ_OPT_WORK_ENTRY_FMTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_NEW_TASK_ESTNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_NEW_TASK_ESTColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_NEW_TASK_ESTNull() {
                this[this.tableProject.PROJ_OPT_NEW_TASK_ESTColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_PROTECTED_ACTUALS_SYNCHNull() {
                return this.IsNull(this.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_PROTECTED_ACTUALS_SYNCHNull() {
                this[this.tableProject.PROJ_PROTECTED_ACTUALS_SYNCHColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsProjectOptionDefaultOvertimeRateFormatNull() {
                return this.IsNull(this.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetProjectOptionDefaultOvertimeRateFormatNull() {
                this[this.tableProject.ProjectOptionDefaultOvertimeRateFormatColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsProjectOptionDefaultStandardRateFormatNull() {
                return this.IsNull(this.tableProject.ProjectOptionDefaultStandardRateFormatColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetProjectOptionDefaultStandardRateFormatNull() {
                this[this.tableProject.ProjectOptionDefaultStandardRateFormatColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_FY_START_MONTHNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_FY_START_MONTHColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_FY_START_MONTHNull() {
                this[this.tableProject.PROJ_OPT_FY_START_MONTHColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_FY_USE_START_YRNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_FY_USE_START_YRColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_FY_USE_START_YRNull() {
                this[this.tableProject.PROJ_OPT_FY_USE_START_YRColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_MINUTES_PER_DAYNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_MINUTES_PER_DAYNull() {
                this[this.tableProject.PROJ_OPT_MINUTES_PER_DAYColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_MINUTES_PER_WEEKNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_MINUTES_PER_WEEKNull() {
                this[this.tableProject.PROJ_OPT_MINUTES_PER_WEEKColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_DAYS_PER_MONTHNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_DAYS_PER_MONTHNull() {
                this[this.tableProject.PROJ_OPT_DAYS_PER_MONTHColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_MOVE_ACTUAL_IF_LATERNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_MOVE_ACTUAL_IF_LATERNull() {
                this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_IF_LATERColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_MOVE_ACTUAL_TO_STATUSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_MOVE_ACTUAL_TO_STATUSNull() {
                this[this.tableProject.PROJ_OPT_MOVE_ACTUAL_TO_STATUSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_MOVE_REMAINING_IF_EARLIERNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_MOVE_REMAINING_IF_EARLIERNull() {
                this[this.tableProject.PROJ_OPT_MOVE_REMAINING_IF_EARLIERColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_MOVE_REMAINING_TO_STATUSNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_MOVE_REMAINING_TO_STATUSNull() {
                this[this.tableProject.PROJ_OPT_MOVE_REMAINING_TO_STATUSColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_SHOW_EST_DURNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_SHOW_EST_DURColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_SHOW_EST_DURNull() {
                this[this.tableProject.PROJ_OPT_SHOW_EST_DURColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPROJ_OPT_WEEK_START_DAYNull() {
                return this.IsNull(this.tableProject.PROJ_OPT_WEEK_START_DAYColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPROJ_OPT_WEEK_START_DAYNull() {
                this[this.tableProject.PROJ_OPT_WEEK_START_DAYColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_ISSUE_LIST_NAMENull() {
                return this.IsNull(this.tableProject.WPROJ_ISSUE_LIST_NAMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_ISSUE_LIST_NAMENull() {
                this[this.tableProject.WPROJ_ISSUE_LIST_NAMEColumn] = System.Convert.DBNull;
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWPROJ_RISK_LIST_NAMENull() {
                return this.IsNull(this.tableProject.WPROJ_RISK_LIST_NAMEColumn);
            }
            
            [System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWPROJ_RISK_LIST_NAMENull() {
                this[this.tableProject.WPROJ_RISK_LIST_NAMEColumn] = System.Convert.DBNull;
            }
        }
    }
}
