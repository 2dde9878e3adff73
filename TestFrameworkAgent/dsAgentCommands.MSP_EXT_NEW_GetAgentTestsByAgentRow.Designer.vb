Option Strict Off
Option Explicit On

Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetAgentTestsByAgentRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetAgentTestsByAgent As MSP_EXT_NEW_GetAgentTestsByAgentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetAgentTestsByAgent = CType(Me.Table,MSP_EXT_NEW_GetAgentTestsByAgentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.StatusColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'MSP_EXT_NEW_GetAgentTestsByAgent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'MSP_EXT_NEW_GetAgentTestsByAgent' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.AssemblyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssemblyName' in table 'MSP_EXT_NEW_GetAgentTestsByAgent' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.AssemblyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassName' in table 'MSP_EXT_NEW_GetAgentTestsByAgent' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'MSP_EXT_NEW_GetAgentTestsByAgent' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'MSP_EXT_NEW_GetAgentTestsByAgent' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteOnce() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteOnceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteOnce' in table 'MSP_EXT_NEW_GetAgentTestsByAgent' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteOnceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteImmediately() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteImmediatelyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteImmediately' in table 'MSP_EXT_NEW_GetAgentTestsBy"& _ 
                            "Agent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteImmediatelyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.AssemblyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssemblyNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.AssemblyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClassNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClassNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSubmittedNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DateSubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSubmittedNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DateSubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurationNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteOnceNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteOnceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteOnceNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteOnceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteImmediatelyNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteImmediatelyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteImmediatelyNull()
            Me(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.ExecuteImmediatelyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetResults As MSP_EXT_NEW_GetResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetResults = CType(Me.Table,MSP_EXT_NEW_GetResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElapsedTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetResults.ElapsedTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElapsedTime' in table 'MSP_EXT_NEW_GetResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetResults.ElapsedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetResults.ExecuteDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteDateTime' in table 'MSP_EXT_NEW_GetResults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetResults.ExecuteDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetResults.AgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'MSP_EXT_NEW_GetResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetResults.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommandName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetResults.CommandNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetResults.CommandNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetResults.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetResults.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Session() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetResults.SessionColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Session' in table 'MSP_EXT_NEW_GetResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetResults.SessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElapsedTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetResults.ElapsedTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElapsedTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetResults.ElapsedTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetResults.ExecuteDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteDateTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetResults.ExecuteDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgentNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetResults.AgentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgentNameNull()
            Me(Me.tableMSP_EXT_NEW_GetResults.AgentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSessionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetResults.SessionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSessionNull()
            Me(Me.tableMSP_EXT_NEW_GetResults.SessionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MSP_EXT_NEW_GetCommandResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetCommandResults As MSP_EXT_NEW_GetCommandResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetCommandResults = CType(Me.Table,MSP_EXT_NEW_GetCommandResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteDateTime' in table 'MSP_EXT_NEW_GetCommandResults' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElapsedTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.ElapsedTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElapsedTime' in table 'MSP_EXT_NEW_GetCommandResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.ElapsedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkflowName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.WorkflowNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.WorkflowNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.AssemblyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssemblyName' in table 'MSP_EXT_NEW_GetCommandResults' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.AssemblyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassName' in table 'MSP_EXT_NEW_GetCommandResults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommandName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.CommandNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.CommandNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'MSP_EXT_NEW_GetCommandResults' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.DurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'MSP_EXT_NEW_GetCommandResults' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteOnce() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteOnceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteOnce' in table 'MSP_EXT_NEW_GetCommandResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteOnceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'MSP_EXT_NEW_GetCommandResults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteImmediately() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteImmediatelyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteImmediately' in table 'MSP_EXT_NEW_GetCommandResults"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteImmediatelyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetCommandResults.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MSP_EXT_NEW_GetCommandResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetCommandResults.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteDateTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElapsedTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.ElapsedTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElapsedTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.ElapsedTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
