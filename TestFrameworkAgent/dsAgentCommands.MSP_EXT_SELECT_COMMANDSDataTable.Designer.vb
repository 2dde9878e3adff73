Option Strict Off
Option Explicit On

Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_SELECT_COMMANDSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMAND_START_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMAND_START_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMAND_END_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMAND_END_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEST_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEST_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_SELECT_COMMANDSRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_SELECT_COMMANDSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_SELECT_COMMANDSRow(ByVal row As MSP_EXT_SELECT_COMMANDSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_SELECT_COMMANDSRow( _
                    ByVal COMMAND_UID As System.Guid,  _
                    ByVal USER_ACCOUNT As String,  _
                    ByVal COMMAND_STATUS As Integer,  _
                    ByVal COMMAND_NAME As String,  _
                    ByVal PROJ_NAME As String,  _
                    ByVal PROJECT_ACTION As String,  _
                    ByVal PROJECT_TASKS As Integer,  _
                    ByVal PROJECT_RESOURCES As Integer,  _
                    ByVal PROJECT_ASSIGNMENTS As Integer,  _
                    ByVal PROJECT_START_DATE As Date,  _
                    ByVal PROJECT_END_DATE As Date,  _
                    ByVal PROJECT_VERSION_NAME As String,  _
                    ByVal TEST_UID As System.Guid,  _
                    ByVal AGENT_UID As System.Guid,  _
                    ByVal ACTION_ORDER As Integer,  _
                    ByVal ACTION_UID As System.Guid,  _
                    ByVal THREAD_UID As System.Guid,  _
                    ByVal MESSAGE As String,  _
                    ByVal DATABASE_PROFILE_UID As System.Guid,  _
                    ByVal HARDWARE_PROFILE_UID As System.Guid,  _
                    ByVal COMMAND_START_TIME As Date,  _
                    ByVal COMMAND_END_TIME As Date,  _
                    ByVal TEST_NUMBER As String) As MSP_EXT_SELECT_COMMANDSRow
            Dim rowMSP_EXT_SELECT_COMMANDSRow As MSP_EXT_SELECT_COMMANDSRow = CType(Me.NewRow,MSP_EXT_SELECT_COMMANDSRow)
            rowMSP_EXT_SELECT_COMMANDSRow.ItemArray = New Object() {COMMAND_UID, USER_ACCOUNT, COMMAND_STATUS, COMMAND_NAME, PROJ_NAME, PROJECT_ACTION, PROJECT_TASKS, PROJECT_RESOURCES, PROJECT_ASSIGNMENTS, PROJECT_START_DATE, PROJECT_END_DATE, PROJECT_VERSION_NAME, TEST_UID, AGENT_UID, ACTION_ORDER, ACTION_UID, THREAD_UID, MESSAGE, DATABASE_PROFILE_UID, HARDWARE_PROFILE_UID, COMMAND_START_TIME, COMMAND_END_TIME, TEST_NUMBER}
            Me.Rows.Add(rowMSP_EXT_SELECT_COMMANDSRow)
            Return rowMSP_EXT_SELECT_COMMANDSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCOMMAND_UID(ByVal COMMAND_UID As System.Guid) As MSP_EXT_SELECT_COMMANDSRow
            Return CType(Me.Rows.Find(New Object() {COMMAND_UID}),MSP_EXT_SELECT_COMMANDSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_SELECT_COMMANDSDataTable = CType(MyBase.Clone,MSP_EXT_SELECT_COMMANDSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_SELECT_COMMANDSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOMMAND_UID = MyBase.Columns("COMMAND_UID")
            Me.columnUSER_ACCOUNT = MyBase.Columns("USER_ACCOUNT")
            Me.columnCOMMAND_STATUS = MyBase.Columns("COMMAND_STATUS")
            Me.columnCOMMAND_NAME = MyBase.Columns("COMMAND_NAME")
            Me.columnPROJ_NAME = MyBase.Columns("PROJ_NAME")
            Me.columnPROJECT_ACTION = MyBase.Columns("PROJECT_ACTION")
            Me.columnPROJECT_TASKS = MyBase.Columns("PROJECT_TASKS")
            Me.columnPROJECT_RESOURCES = MyBase.Columns("PROJECT_RESOURCES")
            Me.columnPROJECT_ASSIGNMENTS = MyBase.Columns("PROJECT_ASSIGNMENTS")
            Me.columnPROJECT_START_DATE = MyBase.Columns("PROJECT_START_DATE")
            Me.columnPROJECT_END_DATE = MyBase.Columns("PROJECT_END_DATE")
            Me.columnPROJECT_VERSION_NAME = MyBase.Columns("PROJECT_VERSION_NAME")
            Me.columnTEST_UID = MyBase.Columns("TEST_UID")
            Me.columnAGENT_UID = MyBase.Columns("AGENT_UID")
            Me.columnACTION_ORDER = MyBase.Columns("ACTION_ORDER")
            Me.columnACTION_UID = MyBase.Columns("ACTION_UID")
            Me.columnTHREAD_UID = MyBase.Columns("THREAD_UID")
            Me.columnMESSAGE = MyBase.Columns("MESSAGE")
            Me.columnDATABASE_PROFILE_UID = MyBase.Columns("DATABASE_PROFILE_UID")
            Me.columnHARDWARE_PROFILE_UID = MyBase.Columns("HARDWARE_PROFILE_UID")
            Me.columnCOMMAND_START_TIME = MyBase.Columns("COMMAND_START_TIME")
            Me.columnCOMMAND_END_TIME = MyBase.Columns("COMMAND_END_TIME")
            Me.columnTEST_NUMBER = MyBase.Columns("TEST_NUMBER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOMMAND_UID = New Global.System.Data.DataColumn("COMMAND_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMAND_UID)
            Me.columnUSER_ACCOUNT = New Global.System.Data.DataColumn("USER_ACCOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_ACCOUNT)
            Me.columnCOMMAND_STATUS = New Global.System.Data.DataColumn("COMMAND_STATUS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMAND_STATUS)
            Me.columnCOMMAND_NAME = New Global.System.Data.DataColumn("COMMAND_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMAND_NAME)
            Me.columnPROJ_NAME = New Global.System.Data.DataColumn("PROJ_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_NAME)
            Me.columnPROJECT_ACTION = New Global.System.Data.DataColumn("PROJECT_ACTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_ACTION)
            Me.columnPROJECT_TASKS = New Global.System.Data.DataColumn("PROJECT_TASKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_TASKS)
            Me.columnPROJECT_RESOURCES = New Global.System.Data.DataColumn("PROJECT_RESOURCES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_RESOURCES)
            Me.columnPROJECT_ASSIGNMENTS = New Global.System.Data.DataColumn("PROJECT_ASSIGNMENTS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_ASSIGNMENTS)
            Me.columnPROJECT_START_DATE = New Global.System.Data.DataColumn("PROJECT_START_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_START_DATE)
            Me.columnPROJECT_END_DATE = New Global.System.Data.DataColumn("PROJECT_END_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_END_DATE)
            Me.columnPROJECT_VERSION_NAME = New Global.System.Data.DataColumn("PROJECT_VERSION_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_VERSION_NAME)
            Me.columnTEST_UID = New Global.System.Data.DataColumn("TEST_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_UID)
            Me.columnAGENT_UID = New Global.System.Data.DataColumn("AGENT_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGENT_UID)
            Me.columnACTION_ORDER = New Global.System.Data.DataColumn("ACTION_ORDER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTION_ORDER)
            Me.columnACTION_UID = New Global.System.Data.DataColumn("ACTION_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTION_UID)
            Me.columnTHREAD_UID = New Global.System.Data.DataColumn("THREAD_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTHREAD_UID)
            Me.columnMESSAGE = New Global.System.Data.DataColumn("MESSAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMESSAGE)
            Me.columnDATABASE_PROFILE_UID = New Global.System.Data.DataColumn("DATABASE_PROFILE_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATABASE_PROFILE_UID)
            Me.columnHARDWARE_PROFILE_UID = New Global.System.Data.DataColumn("HARDWARE_PROFILE_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHARDWARE_PROFILE_UID)
            Me.columnCOMMAND_START_TIME = New Global.System.Data.DataColumn("COMMAND_START_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMAND_START_TIME)
            Me.columnCOMMAND_END_TIME = New Global.System.Data.DataColumn("COMMAND_END_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMAND_END_TIME)
            Me.columnTEST_NUMBER = New Global.System.Data.DataColumn("TEST_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_NUMBER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOMMAND_UID}, true))
            Me.columnCOMMAND_UID.AllowDBNull = false
            Me.columnCOMMAND_UID.Unique = true
            Me.columnUSER_ACCOUNT.AllowDBNull = false
            Me.columnUSER_ACCOUNT.MaxLength = 50
            Me.columnCOMMAND_STATUS.AllowDBNull = false
            Me.columnCOMMAND_NAME.AllowDBNull = false
            Me.columnCOMMAND_NAME.MaxLength = 50
            Me.columnPROJ_NAME.AllowDBNull = false
            Me.columnPROJ_NAME.MaxLength = 255
            Me.columnPROJECT_ACTION.AllowDBNull = false
            Me.columnPROJECT_ACTION.MaxLength = 255
            Me.columnPROJECT_TASKS.AllowDBNull = false
            Me.columnPROJECT_RESOURCES.AllowDBNull = false
            Me.columnPROJECT_ASSIGNMENTS.AllowDBNull = false
            Me.columnPROJECT_START_DATE.AllowDBNull = false
            Me.columnPROJECT_END_DATE.AllowDBNull = false
            Me.columnPROJECT_VERSION_NAME.AllowDBNull = false
            Me.columnPROJECT_VERSION_NAME.MaxLength = 50
            Me.columnTEST_UID.AllowDBNull = false
            Me.columnAGENT_UID.AllowDBNull = false
            Me.columnACTION_ORDER.AllowDBNull = false
            Me.columnACTION_UID.AllowDBNull = false
            Me.columnTHREAD_UID.AllowDBNull = false
            Me.columnMESSAGE.AllowDBNull = false
            Me.columnMESSAGE.MaxLength = 50
            Me.columnDATABASE_PROFILE_UID.AllowDBNull = false
            Me.columnHARDWARE_PROFILE_UID.AllowDBNull = false
            Me.columnCOMMAND_START_TIME.AllowDBNull = false
            Me.columnCOMMAND_END_TIME.AllowDBNull = false
            Me.columnTEST_NUMBER.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_SELECT_COMMANDSRow() As MSP_EXT_SELECT_COMMANDSRow
            Return CType(Me.NewRow,MSP_EXT_SELECT_COMMANDSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_SELECT_COMMANDSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_SELECT_COMMANDSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_SELECT_COMMANDSRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_SELECT_COMMANDSRowChanged(Me, New MSP_EXT_SELECT_COMMANDSRowChangeEvent(CType(e.Row,MSP_EXT_SELECT_COMMANDSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_SELECT_COMMANDSRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_SELECT_COMMANDSRowChanging(Me, New MSP_EXT_SELECT_COMMANDSRowChangeEvent(CType(e.Row,MSP_EXT_SELECT_COMMANDSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_SELECT_COMMANDSRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_SELECT_COMMANDSRowDeleted(Me, New MSP_EXT_SELECT_COMMANDSRowChangeEvent(CType(e.Row,MSP_EXT_SELECT_COMMANDSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_SELECT_COMMANDSRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_SELECT_COMMANDSRowDeleting(Me, New MSP_EXT_SELECT_COMMANDSRowChangeEvent(CType(e.Row,MSP_EXT_SELECT_COMMANDSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_SELECT_COMMANDSRow(ByVal row As MSP_EXT_SELECT_COMMANDSRow)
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
            attribute2.FixedValue = "MSP_EXT_SELECT_COMMANDSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MSP_EXT_NEW_GetTestCommandsByTestNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_GetTestCommandsByTestName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetTestCommandsByTestNameRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetTestCommandsByTestNameRow)
            End Get
        End Property
        
        Public Event MSP_EXT_NEW_GetTestCommandsByTestNameRowChanging As [MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEventHandler]
        
        Public Event MSP_EXT_NEW_GetTestCommandsByTestNameRowChanged As [MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEventHandler]
        
        Public Event MSP_EXT_NEW_GetTestCommandsByTestNameRowDeleting As [MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEventHandler]
        
        Public Event MSP_EXT_NEW_GetTestCommandsByTestNameRowDeleted As [MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEventHandler]
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetTestCommandsByTestNameRow(ByVal row As MSP_EXT_NEW_GetTestCommandsByTestNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetTestCommandsByTestNameRow(ByVal Name As String, ByVal Sequence As Integer) As MSP_EXT_NEW_GetTestCommandsByTestNameRow
            Dim rowMSP_EXT_NEW_GetTestCommandsByTestNameRow As MSP_EXT_NEW_GetTestCommandsByTestNameRow = CType(Me.NewRow,MSP_EXT_NEW_GetTestCommandsByTestNameRow)
            rowMSP_EXT_NEW_GetTestCommandsByTestNameRow.ItemArray = New Object() {Nothing, Name, Sequence}
            Me.Rows.Add(rowMSP_EXT_NEW_GetTestCommandsByTestNameRow)
            Return rowMSP_EXT_NEW_GetTestCommandsByTestNameRow
        End Function
        
    End Class
    
End Class
