Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_GetCommandResultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.AssemblyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssemblyNameNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.AssemblyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClassNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClassNameNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSubmittedNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.DateSubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSubmittedNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.DateSubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurationNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteOnceNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteOnceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteOnceNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteOnceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartTimeNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecuteImmediatelyNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteImmediatelyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecuteImmediatelyNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.ExecuteImmediatelyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetCommandResults.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableMSP_EXT_NEW_GetCommandResults.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MSP_EXT_NEW_GetInitializationParamsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetInitializationParams As MSP_EXT_NEW_GetInitializationParamsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetInitializationParams = CType(Me.Table,MSP_EXT_NEW_GetInitializationParamsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetInitializationParams.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetInitializationParams.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Value() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetInitializationParams.ValueColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetInitializationParams.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetInitializationParams.TypeColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetInitializationParams.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetInitializationParams.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetInitializationParams.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetInitializationParams.TestNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetInitializationParams.TestNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_SELECT_COMMANDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_SELECT_COMMANDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_SELECT_COMMANDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_SELECT_COMMANDSRow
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
    Public Class MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetTestCommandsByTestNameRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetTestCommandsByTestNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetTestCommandsByTestNameRow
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
    Public Class MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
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
    Public Class MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetAgentTestsByAgentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetAgentTestsByAgentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetAgentTestsByAgentRow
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
    Public Class MSP_EXT_NEW_GetResultsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetResultsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetResultsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetResultsRow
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
    Public Class MSP_EXT_NEW_GetCommandResultsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetCommandResultsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetCommandResultsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetCommandResultsRow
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
    Public Class MSP_EXT_NEW_GetInitializationParamsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetInitializationParamsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetInitializationParamsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetInitializationParamsRow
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
    
    Public Delegate Sub MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetCommandResultsRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetCommandResultsRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetInitializationParamsRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetInitializationParamsRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetResultsRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetResultsRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_SELECT_COMMANDSRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_SELECT_COMMANDSRowChangeEvent)
    
End Class
