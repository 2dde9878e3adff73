Option Strict Off
Option Explicit On

Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_SELECT_COMMANDSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_SELECT_COMMANDS As MSP_EXT_SELECT_COMMANDSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_SELECT_COMMANDS = CType(Me.Table,MSP_EXT_SELECT_COMMANDSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMAND_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_ACCOUNT() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.USER_ACCOUNTColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.USER_ACCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMAND_STATUS() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_STATUSColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMAND_NAME() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJ_NAME() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJ_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJ_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJECT_ACTION() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_ACTIONColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_ACTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJECT_TASKS() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_TASKSColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_TASKSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJECT_RESOURCES() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_RESOURCESColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_RESOURCESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJECT_ASSIGNMENTS() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_ASSIGNMENTSColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_ASSIGNMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJECT_START_DATE() As Date
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_START_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_START_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJECT_END_DATE() As Date
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_END_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_END_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROJECT_VERSION_NAME() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_VERSION_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.PROJECT_VERSION_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEST_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.TEST_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.TEST_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGENT_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.AGENT_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.AGENT_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTION_ORDER() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.ACTION_ORDERColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.ACTION_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTION_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.ACTION_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.ACTION_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property THREAD_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.THREAD_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.THREAD_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MESSAGE() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.MESSAGEColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.MESSAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATABASE_PROFILE_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.DATABASE_PROFILE_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.DATABASE_PROFILE_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HARDWARE_PROFILE_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.HARDWARE_PROFILE_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.HARDWARE_PROFILE_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMAND_START_TIME() As Date
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_START_TIMEColumn),Date)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_START_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMAND_END_TIME() As Date
            Get
                Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_END_TIMEColumn),Date)
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.COMMAND_END_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEST_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_SELECT_COMMANDS.TEST_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_NUMBER' in table 'MSP_EXT_SELECT_COMMANDS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_SELECT_COMMANDS.TEST_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEST_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_SELECT_COMMANDS.TEST_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEST_NUMBERNull()
            Me(Me.tableMSP_EXT_SELECT_COMMANDS.TEST_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd As MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd = CType(Me.Table,MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.TypeColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'MSP_EXT_NEW_GetTestCommandParamsByTestCm"& _ 
                            "d' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommandID() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.CommandIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.CommandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValueNull()
            Me(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.ValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetTestCommandsByTestNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_GetTestCommandsByTestName As MSP_EXT_NEW_GetTestCommandsByTestNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_GetTestCommandsByTestName = CType(Me.Table,MSP_EXT_NEW_GetTestCommandsByTestNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandsByTestName.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandsByTestName.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandsByTestName.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandsByTestName.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_GetTestCommandsByTestName.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_GetTestCommandsByTestName.SequenceColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class MSP_EXT_NEW_GetInitializationParamsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event MSP_EXT_NEW_GetInitializationParamsRowChanged As MSP_EXT_NEW_GetInitializationParamsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetInitializationParamsRowDeleting As MSP_EXT_NEW_GetInitializationParamsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetInitializationParamsRowDeleted As MSP_EXT_NEW_GetInitializationParamsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetInitializationParamsRow(ByVal row As MSP_EXT_NEW_GetInitializationParamsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetInitializationParamsRow(ByVal Sequence As Integer, ByVal Value As String, ByVal Type As String, ByVal Name As String, ByVal TestName As String) As MSP_EXT_NEW_GetInitializationParamsRow
            Dim rowMSP_EXT_NEW_GetInitializationParamsRow As MSP_EXT_NEW_GetInitializationParamsRow = CType(Me.NewRow,MSP_EXT_NEW_GetInitializationParamsRow)
            Dim columnValuesArray() As Object = New Object() {Sequence, Value, Type, Name, TestName}
            rowMSP_EXT_NEW_GetInitializationParamsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_GetInitializationParamsRow)
            Return rowMSP_EXT_NEW_GetInitializationParamsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetInitializationParamsDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetInitializationParamsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetInitializationParamsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnType = MyBase.Columns("Type")
            Me.columnName = MyBase.Columns("Name")
            Me.columnTestName = MyBase.Columns("TestName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnTestName = New Global.System.Data.DataColumn("TestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestName)
            Me.columnSequence.AllowDBNull = false
            Me.columnValue.AllowDBNull = false
            Me.columnValue.MaxLength = 2147483647
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 50
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetInitializationParamsRow() As MSP_EXT_NEW_GetInitializationParamsRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetInitializationParamsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_GetInitializationParamsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetInitializationParamsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MSP_EXT_NEW_GetInitializationParamsRowChanged(Me, New MSP_EXT_NEW_GetInitializationParamsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetInitializationParamsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MSP_EXT_NEW_GetInitializationParamsRowChanging(Me, New MSP_EXT_NEW_GetInitializationParamsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetInitializationParamsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MSP_EXT_NEW_GetInitializationParamsRowDeleted(Me, New MSP_EXT_NEW_GetInitializationParamsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetInitializationParamsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MSP_EXT_NEW_GetInitializationParamsRowDeleting(Me, New MSP_EXT_NEW_GetInitializationParamsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetInitializationParamsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetInitializationParamsRow(ByVal row As MSP_EXT_NEW_GetInitializationParamsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsAgentCommands = New dsAgentCommands
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MSP_EXT_NEW_GetInitializationParamsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
