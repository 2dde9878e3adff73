namespace TestFrameworkController {
    using System;

    public partial class EPM_Test_FrameworkDataSet : global::System.Data.DataSet {

        public partial class MSP_EXT_NEW_WORKFLOWRow : global::System.Data.DataRow {

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_WORKFLOWRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_WORKFLOW = (MSP_EXT_NEW_WORKFLOWDataTable)(this.Table);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_WORKFLOW.NameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOW.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'MSP_EXT_NEW_WORKFLOW\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string AssemblyName {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'AssemblyName\' in table \'MSP_EXT_NEW_WORKFLOW\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ClassName {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'ClassName\' in table \'MSP_EXT_NEW_WORKFLOW\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int ID {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this[this.tableMSP_EXT_NEW_WORKFLOW.IDColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOW.IDColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string FullAssemblyName {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'FullAssemblyName\' in table \'MSP_EXT_NEW_WORKFLOW\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAssemblyNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAssemblyNameNull() {
                this[this.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsClassNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetClassNameNull() {
                this[this.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFullAssemblyNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFullAssemblyNameNull() {
                this[this.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn] = global::System.Convert.DBNull;
            }
        }

        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class MSP_EXT_NEW_WORKFLOWCOMMANDRow : global::System.Data.DataRow {
            private MSP_EXT_NEW_WORKFLOWCOMMANDDataTable tableMSP_EXT_NEW_WORKFLOWCOMMAND;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_WORKFLOWCOMMANDRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_WORKFLOWCOMMAND = (MSP_EXT_NEW_WORKFLOWCOMMANDDataTable)(this.Table);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_WORKFLOWCOMMAND.NameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOWCOMMAND.NameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string CommandName {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_WORKFLOWCOMMAND.CommandNameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_WORKFLOWCOMMAND.CommandNameColumn] = value;
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class MSP_EXT_NEW_TESTRow : global::System.Data.DataRow {
            private MSP_EXT_NEW_TESTDataTable tableMSP_EXT_NEW_TEST;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_TESTRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_TEST = (MSP_EXT_NEW_TESTDataTable)(this.Table);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_TEST.NameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Description {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_TEST.DescriptionColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'Description\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.DescriptionColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WorkflowName {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_TEST.WorkflowNameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.WorkflowNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string AssemblyName {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_TEST.AssemblyNameColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'AssemblyName\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.AssemblyNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string ClassName {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_TEST.ClassNameColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'ClassName\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.ClassNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime DateSubmitted {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToDate( this[this.tableMSP_EXT_NEW_TEST.DateSubmittedColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'DateSubmitted\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.DateSubmittedColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Duration {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this[this.tableMSP_EXT_NEW_TEST.DurationColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'Duration\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.DurationColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ExecuteOnce {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this[this.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'ExecuteOnce\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime StartTime {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToDate(this[this.tableMSP_EXT_NEW_TEST.StartTimeColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'StartTime\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.StartTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool ExecuteImmediately {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this[this.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'ExecuteImmediately\' in table \'MSP_EXT_NEW_TEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDescriptionNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.DescriptionColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDescriptionNull() {
                this[this.tableMSP_EXT_NEW_TEST.DescriptionColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAssemblyNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.AssemblyNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAssemblyNameNull() {
                this[this.tableMSP_EXT_NEW_TEST.AssemblyNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsClassNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.ClassNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetClassNameNull() {
                this[this.tableMSP_EXT_NEW_TEST.ClassNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDateSubmittedNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.DateSubmittedColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDateSubmittedNull() {
                this[this.tableMSP_EXT_NEW_TEST.DateSubmittedColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsDurationNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.DurationColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetDurationNull() {
                this[this.tableMSP_EXT_NEW_TEST.DurationColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsExecuteOnceNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetExecuteOnceNull() {
                this[this.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsStartTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.StartTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetStartTimeNull() {
                this[this.tableMSP_EXT_NEW_TEST.StartTimeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsExecuteImmediatelyNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetExecuteImmediatelyNull() {
                this[this.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn] = global::System.Convert.DBNull;
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class MSP_EXT_NEW_COMMANDRow : global::System.Data.DataRow {
            private MSP_EXT_NEW_COMMANDDataTable tableMSP_EXT_NEW_COMMAND;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_COMMANDRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_COMMAND = (MSP_EXT_NEW_COMMANDDataTable)(this.Table);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_COMMAND.NameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_COMMAND.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TestName {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_COMMAND.TestNameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_COMMAND.TestNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int Sequence {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this[this.tableMSP_EXT_NEW_COMMAND.SequenceColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_COMMAND.SequenceColumn] = value;
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class MSP_EXT_NEW_AGENTRow : global::System.Data.DataRow {
            private MSP_EXT_NEW_AGENTDataTable tableMSP_EXT_NEW_AGENT;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_AGENTRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_AGENT = (MSP_EXT_NEW_AGENTDataTable)(this.Table);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Machine {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_AGENT.MachineColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_AGENT.MachineColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string UserName {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_AGENT.UserNameColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'UserName\' in table \'MSP_EXT_NEW_AGENT\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_AGENT.UserNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string IPAddress {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_AGENT.IPAddressColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'IPAddress\' in table \'MSP_EXT_NEW_AGENT\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_AGENT.IPAddressColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsUserNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_AGENT.UserNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetUserNameNull() {
                this[this.tableMSP_EXT_NEW_AGENT.UserNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsIPAddressNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_AGENT.IPAddressColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetIPAddressNull() {
                this[this.tableMSP_EXT_NEW_AGENT.IPAddressColumn] = global::System.Convert.DBNull;
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class MSP_EXT_NEW_AGENTTESTRow : global::System.Data.DataRow {
            private MSP_EXT_NEW_AGENTTESTDataTable tableMSP_EXT_NEW_AGENTTEST;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_AGENTTESTRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_AGENTTEST = (MSP_EXT_NEW_AGENTTESTDataTable)(this.Table);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string UserName {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'UserName\' in table \'MSP_EXT_NEW_AGENTTEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string TestName {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_AGENTTEST.TestNameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_AGENTTEST.TestNameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime StartTime {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToDate(this[this.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'StartTime\' in table \'MSP_EXT_NEW_AGENTTEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime EndTime {
                get {
                    try {
                        return Microsoft.VisualBasic.CompilerServices.Conversions.ToDate(this[this.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                        System.InvalidCastException inner = e;
                        throw new global::System.Data.StrongTypingException("The value for column \'EndTime\' in table \'MSP_EXT_NEW_AGENTTEST\' is DBNull.", inner);
                    }
                }
                set {
                    this[this.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsUserNameNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetUserNameNull() {
                this[this.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsStartTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetStartTimeNull() {
                this[this.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsEndTimeNull() {
                return this.IsNull(this.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetEndTimeNull() {
                this[this.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn] = global::System.Convert.DBNull;
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class MSP_EXT_NEW_GetAllTestsRow : global::System.Data.DataRow {
            private MSP_EXT_NEW_GetAllTestsDataTable tableMSP_EXT_NEW_GetAllTests;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal MSP_EXT_NEW_GetAllTestsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableMSP_EXT_NEW_GetAllTests = (MSP_EXT_NEW_GetAllTestsDataTable)(this.Table);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Name {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_GetAllTests.NameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.NameColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string WorkflowName {
                get {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this[this.tableMSP_EXT_NEW_GetAllTests.WorkflowNameColumn]);
                }
                set {
                    this[this.tableMSP_EXT_NEW_GetAllTests.WorkflowNameColumn] = value;
                }
            }
        }
    }
}
