Option Strict Off
Option Explicit On

Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_GetAgentTestsByAgentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssemblyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssemblyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteOnceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteOnce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteImmediatelyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteImmediately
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetAgentTestsByAgentRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetAgentTestsByAgentRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetAgentTestsByAgentRow(ByVal row As MSP_EXT_NEW_GetAgentTestsByAgentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetAgentTestsByAgentRow(ByVal Status As String, ByVal UserName As String, ByVal StartTime As Date, ByVal TestName As String, ByVal AssemblyName As String, ByVal ClassName As String, ByVal DateSubmitted As Date, ByVal Duration As Integer, ByVal ExecuteOnce As Boolean, ByVal ExecuteImmediately As Boolean) As MSP_EXT_NEW_GetAgentTestsByAgentRow
            Dim rowMSP_EXT_NEW_GetAgentTestsByAgentRow As MSP_EXT_NEW_GetAgentTestsByAgentRow = CType(Me.NewRow,MSP_EXT_NEW_GetAgentTestsByAgentRow)
            Dim columnValuesArray() As Object = New Object() {Status, UserName, StartTime, TestName, AssemblyName, ClassName, DateSubmitted, Duration, ExecuteOnce, ExecuteImmediately}
            rowMSP_EXT_NEW_GetAgentTestsByAgentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_GetAgentTestsByAgentRow)
            Return rowMSP_EXT_NEW_GetAgentTestsByAgentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetAgentTestsByAgentDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetAgentTestsByAgentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetAgentTestsByAgentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnTestName = MyBase.Columns("TestName")
            Me.columnAssemblyName = MyBase.Columns("AssemblyName")
            Me.columnClassName = MyBase.Columns("ClassName")
            Me.columnDateSubmitted = MyBase.Columns("DateSubmitted")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnExecuteOnce = MyBase.Columns("ExecuteOnce")
            Me.columnExecuteImmediately = MyBase.Columns("ExecuteImmediately")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnTestName = New Global.System.Data.DataColumn("TestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestName)
            Me.columnAssemblyName = New Global.System.Data.DataColumn("AssemblyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssemblyName)
            Me.columnClassName = New Global.System.Data.DataColumn("ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassName)
            Me.columnDateSubmitted = New Global.System.Data.DataColumn("DateSubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSubmitted)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnExecuteOnce = New Global.System.Data.DataColumn("ExecuteOnce", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteOnce)
            Me.columnExecuteImmediately = New Global.System.Data.DataColumn("ExecuteImmediately", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteImmediately)
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 50
            Me.columnUserName.MaxLength = 50
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
            Me.columnAssemblyName.MaxLength = 50
            Me.columnClassName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetAgentTestsByAgentRow() As MSP_EXT_NEW_GetAgentTestsByAgentRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetAgentTestsByAgentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_GetAgentTestsByAgentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetAgentTestsByAgentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_GetAgentTestsByAgentRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowChanged(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_GetAgentTestsByAgentRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowChanging(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_GetAgentTestsByAgentRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowDeleted(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_GetAgentTestsByAgentRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowDeleting(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetAgentTestsByAgentRow(ByVal row As MSP_EXT_NEW_GetAgentTestsByAgentRow)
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
            attribute2.FixedValue = "MSP_EXT_NEW_GetAgentTestsByAgentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MSP_EXT_NEW_GetResultsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnElapsedTime As Global.System.Data.DataColumn
        
        Private columnExecuteDateTime As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        Private columnCommandName As Global.System.Data.DataColumn
        
        Private columnTestName As Global.System.Data.DataColumn
        
        Private columnSession As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_GetResults"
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
        Public ReadOnly Property ElapsedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElapsedTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommandNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommandName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SessionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSession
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetResultsRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetResultsRow)
            End Get
        End Property
        
        Public Event MSP_EXT_NEW_GetResultsRowChanging As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetResultsRowChanged As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetResultsRowDeleting As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetResultsRowDeleted As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetResultsRow(ByVal row As MSP_EXT_NEW_GetResultsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetResultsRow(ByVal ElapsedTime As Integer, ByVal ExecuteDateTime As Date, ByVal AgentName As String, ByVal CommandName As String, ByVal TestName As String, ByVal Session As System.Guid) As MSP_EXT_NEW_GetResultsRow
            Dim rowMSP_EXT_NEW_GetResultsRow As MSP_EXT_NEW_GetResultsRow = CType(Me.NewRow,MSP_EXT_NEW_GetResultsRow)
            Dim columnValuesArray() As Object = New Object() {ElapsedTime, ExecuteDateTime, AgentName, CommandName, TestName, Session}
            rowMSP_EXT_NEW_GetResultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_GetResultsRow)
            Return rowMSP_EXT_NEW_GetResultsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetResultsDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetResultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetResultsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnElapsedTime = MyBase.Columns("ElapsedTime")
            Me.columnExecuteDateTime = MyBase.Columns("ExecuteDateTime")
            Me.columnAgentName = MyBase.Columns("AgentName")
            Me.columnCommandName = MyBase.Columns("CommandName")
            Me.columnTestName = MyBase.Columns("TestName")
            Me.columnSession = MyBase.Columns("Session")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnElapsedTime = New Global.System.Data.DataColumn("ElapsedTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElapsedTime)
            Me.columnExecuteDateTime = New Global.System.Data.DataColumn("ExecuteDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDateTime)
            Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            Me.columnCommandName = New Global.System.Data.DataColumn("CommandName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommandName)
            Me.columnTestName = New Global.System.Data.DataColumn("TestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestName)
            Me.columnSession = New Global.System.Data.DataColumn("Session", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSession)
            Me.columnAgentName.MaxLength = 50
            Me.columnCommandName.AllowDBNull = false
            Me.columnCommandName.MaxLength = 50
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetResultsRow() As MSP_EXT_NEW_GetResultsRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_GetResultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_GetResultsRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetResultsRowChanged(Me, New MSP_EXT_NEW_GetResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_GetResultsRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetResultsRowChanging(Me, New MSP_EXT_NEW_GetResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetResultsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
