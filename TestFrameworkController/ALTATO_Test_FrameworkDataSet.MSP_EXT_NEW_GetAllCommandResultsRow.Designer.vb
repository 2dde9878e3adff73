Option Strict Off
Option Explicit On

Partial Public Class ALTATO_Test_FrameworkDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_GetAllAgentTestsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'MSP_EXT_NEW_GetAllAgentTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.StatusColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestID() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.TestIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.TestIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'MSP_EXT_NEW_GetAllAgentTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTime' in table 'MSP_EXT_NEW_GetAllAgentTests' is DBNull" &  _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetAllAgentTests.EndTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetAllCommandResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetAllCommandResults As MSP_EXT_NEW_GetAllCommandResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetAllCommandResults = CType(Me.Table,MSP_EXT_NEW_GetAllCommandResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MSP_EXT_NEW_GetAllCommandResults' is" &  _
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkflowName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.WorkflowNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.WorkflowNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssemblyName' in table 'MSP_EXT_NEW_GetAllCommandResults' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassName' in table 'MSP_EXT_NEW_GetAllCommandResults' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'MSP_EXT_NEW_GetAllCommandResults' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'MSP_EXT_NEW_GetAllCommandResults' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteOnce() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteOnce' in table 'MSP_EXT_NEW_GetAllCommandResults' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'MSP_EXT_NEW_GetAllCommandResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteImmediately() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteImmediately' in table 'MSP_EXT_NEW_GetAllCommandResul"& _ 
                            "ts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommandName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.CommandNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.CommandNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteDateTime' in table 'MSP_EXT_NEW_GetAllCommandResults' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElapsedTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ElapsedTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElapsedTime' in table 'MSP_EXT_NEW_GetAllCommandResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ElapsedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssemblyNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.AssemblyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClassNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClassNameNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSubmittedNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSubmittedNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DateSubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurationNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteOnceNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteOnceNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteOnceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteImmediatelyNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteImmediatelyNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteImmediatelyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteDateTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ExecuteDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElapsedTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetAllCommandResults.ElapsedTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElapsedTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetAllCommandResults.ElapsedTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_INITIALIZATION_PARAMRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_INITIALIZATION_PARAM As MSP_EXT_NEW_INITIALIZATION_PARAMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM = CType(Me.Table,MSP_EXT_NEW_INITIALIZATION_PARAMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Value() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.ValueColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.TypeColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.TestNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_PARAMRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_PARAM As MSP_EXT_NEW_PARAMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_PARAM = CType(Me.Table,MSP_EXT_NEW_PARAMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_PARAM.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_PARAM.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_PARAM.TypeColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_PARAM.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_PARAM.ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'MSP_EXT_NEW_PARAM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_PARAM.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_PARAM.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_PARAM.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_PARAM.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_PARAM.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommandSequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_PARAM.CommandSequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_PARAM.CommandSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_PARAM.ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValueNull()
            Me(Me.tableMSP_EXT_NEW_PARAM.ValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_ASSEMBLYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_ASSEMBLYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_ASSEMBLYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_ASSEMBLYRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_WORKFLOWRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_WORKFLOWRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_WORKFLOWRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_WORKFLOWRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MSP_EXT_NEW_WORKFLOWCOMMANDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_WORKFLOWCOMMANDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_WORKFLOWCOMMANDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
