namespace TestFrameworkController {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class EPM_Test_FrameworkDataSet : global::System.Data.DataSet {
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class MSP_EXT_NEW_GetAllTestsRow : global::System.Data.DataRow {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string AssemblyName {
                get {
                    try {
                        return ((string)(this[this.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AssemblyName\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ClassName {
                get {
                    try {
                        return ((string)(this[this.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ClassName\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DateSubmitted {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateSubmitted\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Duration {
                get {
                    try {
                        return ((int)(this[this.tableMSP_EXT_NEW_GetAllTests.DurationColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Duration\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.DurationColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ExecuteOnce {
                get {
                    try {
                        return ((bool)(this[this.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ExecuteOnce\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime StartTime {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'StartTime\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ExecuteImmediately {
                get {
                    try {
                        return ((bool)(this[this.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ExecuteImmediately\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'MSP_EXT_NEW_GetAllTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return ((int)(this[this.tableMSP_EXT_NEW_GetAllTests.IDColumn]));
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAssemblyNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAssemblyNameNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsClassNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetClassNameNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateSubmittedNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateSubmittedNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDurationNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.DurationColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDurationNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.DurationColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsExecuteOnceNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetExecuteOnceNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsStartTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetStartTimeNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsExecuteImmediatelyNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetExecuteImmediatelyNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class MSP_EXT_NEW_GetAllAgentTestsRow : global::System.Data.DataRow {
            
            private MSP_EXT_NEW_GetAllAgentTestsDataTable tableMSP_EXT_NEW_GetAllAgentTests;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_GetAllAgentTestsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_GetAllAgentTests = ((MSP_EXT_NEW_GetAllAgentTestsDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string UserName {
                get {
                    try {
                        return ((string)(this[this.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'UserName\' in table \'MSP_EXT_NEW_GetAllAgentTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Status {
                get {
                    return ((string)(this[this.tableMSP_EXT_NEW_GetAllAgentTests.StatusColumn]));
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllAgentTests.StatusColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TestID {
                get {
                    return ((int)(this[this.tableMSP_EXT_NEW_GetAllAgentTests.TestIDColumn]));
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllAgentTests.TestIDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime StartTime {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'StartTime\' in table \'MSP_EXT_NEW_GetAllAgentTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime EndTime {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'EndTime\' in table \'MSP_EXT_NEW_GetAllAgentTests\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsUserNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetUserNameNull() {
                this[this.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsStartTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetStartTimeNull() {
                this[this.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsEndTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetEndTimeNull() {
                this[this.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class MSP_EXT_NEW_GetAllCommandResultsRow : global::System.Data.DataRow {
            
            private MSP_EXT_NEW_GetAllCommandResultsDataTable tableMSP_EXT_NEW_GetAllCommandResults;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_GetAllCommandResultsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_GetAllCommandResults = ((MSP_EXT_NEW_GetAllCommandResultsDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TestName {
                get {
                    return ((string)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.TestNameColumn]));
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.TestNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return ((string)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WorkflowName {
                get {
                    return ((string)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.WorkflowNameColumn]));
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.WorkflowNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string AssemblyName {
                get {
                    try {
                        return ((string)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'AssemblyName\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ClassName {
                get {
                    try {
                        return ((string)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ClassName\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DateSubmitted {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'DateSubmitted\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Duration {
                get {
                    try {
                        return ((int)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'Duration\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ExecuteOnce {
                get {
                    try {
                        return ((bool)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ExecuteOnce\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime StartTime {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'StartTime\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ExecuteImmediately {
                get {
                    try {
                        return ((bool)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ExecuteImmediately\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string CommandName {
                get {
                    return ((string)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.CommandNameColumn]));
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.CommandNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Sequence {
                get {
                    return ((int)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.SequenceColumn]));
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.SequenceColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime ExecuteDateTime {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ExecuteDateTime\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ElapsedTime {
                get {
                    try {
                        return ((int)(this[this.tableMSP_EXT_NEW_GetAllCommandResults.ElapsedTimeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'ElapsedTime\' in table \'MSP_EXT_NEW_GetAllCommandResults\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllCommandResults.ElapsedTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAssemblyNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAssemblyNameNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsClassNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetClassNameNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateSubmittedNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateSubmittedNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDurationNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDurationNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsExecuteOnceNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetExecuteOnceNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsStartTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetStartTimeNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsExecuteImmediatelyNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetExecuteImmediatelyNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsExecuteDateTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetExecuteDateTimeNull() {
                this[this.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsElapsedTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_GetAllCommandResults.ElapsedTimeColumn);
            }
        }
    }
}

#pragma warning restore 1591
