Option Strict Off
Option Explicit On

Partial Public Class ALTATO_Test_FrameworkDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_TESTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.AssemblyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAssemblyNameNull()
            Me(Me.tableMSP_EXT_NEW_TEST.AssemblyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClassNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClassNameNull()
            Me(Me.tableMSP_EXT_NEW_TEST.ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDateSubmittedNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.DateSubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDateSubmittedNull()
            Me(Me.tableMSP_EXT_NEW_TEST.DateSubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDurationNull()
            Me(Me.tableMSP_EXT_NEW_TEST.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExecuteOnceNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExecuteOnceNull()
            Me(Me.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStartTimeNull()
            Me(Me.tableMSP_EXT_NEW_TEST.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExecuteImmediatelyNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExecuteImmediatelyNull()
            Me(Me.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MSP_EXT_NEW_COMMANDRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_COMMAND As MSP_EXT_NEW_COMMANDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_COMMAND = CType(Me.Table,MSP_EXT_NEW_COMMANDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_COMMAND.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_COMMAND.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_COMMAND.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_COMMAND.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_COMMAND.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_COMMAND.SequenceColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MSP_EXT_NEW_AGENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_AGENT As MSP_EXT_NEW_AGENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_AGENT = CType(Me.Table,MSP_EXT_NEW_AGENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Machine() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENT.MachineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Machine' in table 'MSP_EXT_NEW_AGENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENT.MachineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENT.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'MSP_EXT_NEW_AGENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENT.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Session() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENT.SessionColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Session' in table 'MSP_EXT_NEW_AGENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENT.SessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Startup_Time() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENT.Startup_TimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startup Time' in table 'MSP_EXT_NEW_AGENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENT.Startup_TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMachineNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENT.MachineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMachineNull()
            Me(Me.tableMSP_EXT_NEW_AGENT.MachineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENT.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserNameNull()
            Me(Me.tableMSP_EXT_NEW_AGENT.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSessionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENT.SessionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSessionNull()
            Me(Me.tableMSP_EXT_NEW_AGENT.SessionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStartup_TimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENT.Startup_TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStartup_TimeNull()
            Me(Me.tableMSP_EXT_NEW_AGENT.Startup_TimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MSP_EXT_NEW_AGENTTESTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_AGENTTEST As MSP_EXT_NEW_AGENTTESTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_AGENTTEST = CType(Me.Table,MSP_EXT_NEW_AGENTTESTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'MSP_EXT_NEW_AGENTTEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_AGENTTEST.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENTTEST.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'MSP_EXT_NEW_AGENTTEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTime' in table 'MSP_EXT_NEW_AGENTTEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Session() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_AGENTTEST.SessionColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Session' in table 'MSP_EXT_NEW_AGENTTEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_AGENTTEST.SessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserNameNull()
            Me(Me.tableMSP_EXT_NEW_AGENTTEST.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStartTimeNull()
            Me(Me.tableMSP_EXT_NEW_AGENTTEST.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEndTimeNull()
            Me(Me.tableMSP_EXT_NEW_AGENTTEST.EndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSessionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_AGENTTEST.SessionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSessionNull()
            Me(Me.tableMSP_EXT_NEW_AGENTTEST.SessionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MSP_EXT_NEW_GetAllTestsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetAllTests As MSP_EXT_NEW_GetAllTestsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetAllTests = CType(Me.Table,MSP_EXT_NEW_GetAllTestsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WorkflowName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.WorkflowNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.WorkflowNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssemblyName' in table 'MSP_EXT_NEW_GetAllTests' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClassName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassName' in table 'MSP_EXT_NEW_GetAllTests' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'MSP_EXT_NEW_GetAllTests' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Duration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.DurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'MSP_EXT_NEW_GetAllTests' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExecuteOnce() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteOnce' in table 'MSP_EXT_NEW_GetAllTests' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'MSP_EXT_NEW_GetAllTests' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExecuteImmediately() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteImmediately' in table 'MSP_EXT_NEW_GetAllTests'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MSP_EXT_NEW_GetAllTests' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllTests.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllTests.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAssemblyNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.AssemblyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClassNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClassNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDateSubmittedNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDateSubmittedNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.DateSubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDurationNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExecuteOnceNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExecuteOnceNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteOnceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStartTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExecuteImmediatelyNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExecuteImmediatelyNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.ExecuteImmediatelyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableMSP_EXT_NEW_GetAllTests.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class MSP_EXT_NEW_GetAllAgentTestsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetAllAgentTests As MSP_EXT_NEW_GetAllAgentTestsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetAllAgentTests = CType(Me.Table,MSP_EXT_NEW_GetAllAgentTestsDataTable)
        End Sub
        
    End Class
    
End Class
