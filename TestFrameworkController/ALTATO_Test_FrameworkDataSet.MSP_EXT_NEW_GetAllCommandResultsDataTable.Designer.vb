Option Strict Off
Option Explicit On

Partial Public Class ALTATO_Test_FrameworkDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_GetAllAgentTestsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event MSP_EXT_NEW_GetAllAgentTestsRowChanging As MSP_EXT_NEW_GetAllAgentTestsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAllAgentTestsRowChanged As MSP_EXT_NEW_GetAllAgentTestsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAllAgentTestsRowDeleting As MSP_EXT_NEW_GetAllAgentTestsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAllAgentTestsRowDeleted As MSP_EXT_NEW_GetAllAgentTestsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetAllAgentTestsRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetAllAgentTestsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetAllAgentTestsRow(ByVal row As MSP_EXT_NEW_GetAllAgentTestsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetAllAgentTestsRow(ByVal UserName As String, ByVal Status As String, ByVal TestID As Integer, ByVal StartTime As Date, ByVal EndTime As Date) As MSP_EXT_NEW_GetAllAgentTestsRow
            Dim rowMSP_EXT_NEW_GetAllAgentTestsRow As MSP_EXT_NEW_GetAllAgentTestsRow = CType(Me.NewRow,MSP_EXT_NEW_GetAllAgentTestsRow)
            Dim columnValuesArray() As Object = New Object() {UserName, Status, TestID, StartTime, EndTime}
            rowMSP_EXT_NEW_GetAllAgentTestsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_GetAllAgentTestsRow)
            Return rowMSP_EXT_NEW_GetAllAgentTestsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetAllAgentTestsDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetAllAgentTestsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetAllAgentTestsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTestID = MyBase.Columns("TestID")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTestID = New Global.System.Data.DataColumn("TestID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestID)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnUserName.MaxLength = 50
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 50
            Me.columnTestID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetAllAgentTestsRow() As MSP_EXT_NEW_GetAllAgentTestsRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetAllAgentTestsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_GetAllAgentTestsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetAllAgentTestsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_GetAllAgentTestsRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAllAgentTestsRowChanged(Me, New MSP_EXT_NEW_GetAllAgentTestsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAllAgentTestsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_GetAllAgentTestsRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAllAgentTestsRowChanging(Me, New MSP_EXT_NEW_GetAllAgentTestsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAllAgentTestsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_GetAllAgentTestsRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAllAgentTestsRowDeleted(Me, New MSP_EXT_NEW_GetAllAgentTestsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAllAgentTestsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_GetAllAgentTestsRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetAllAgentTestsRowDeleting(Me, New MSP_EXT_NEW_GetAllAgentTestsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAllAgentTestsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetAllAgentTestsRow(ByVal row As MSP_EXT_NEW_GetAllAgentTestsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ALTATO_Test_FrameworkDataSet = New ALTATO_Test_FrameworkDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MSP_EXT_NEW_GetAllAgentTestsDataTable"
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
    Partial Public Class MSP_EXT_NEW_GetAllCommandResultsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTestName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnWorkflowName As Global.System.Data.DataColumn
        
        Private columnAssemblyName As Global.System.Data.DataColumn
        
        Private columnClassName As Global.System.Data.DataColumn
        
        Private columnDateSubmitted As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnExecuteOnce As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnExecuteImmediately As Global.System.Data.DataColumn
        
        Private columnCommandName As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        Private columnExecuteDateTime As Global.System.Data.DataColumn
        
        Private columnElapsedTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_GetAllCommandResults"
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
        Public ReadOnly Property TestNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkflowNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkflowName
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
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteImmediatelyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteImmediately
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommandNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommandName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ElapsedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElapsedTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetAllCommandResultsRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetAllCommandResultsRow)
            End Get
        End Property
        
        Public Event MSP_EXT_NEW_GetAllCommandResultsRowChanging As MSP_EXT_NEW_GetAllCommandResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAllCommandResultsRowChanged As MSP_EXT_NEW_GetAllCommandResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAllCommandResultsRowDeleting As MSP_EXT_NEW_GetAllCommandResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAllCommandResultsRowDeleted As MSP_EXT_NEW_GetAllCommandResultsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetAllCommandResultsRow(ByVal row As MSP_EXT_NEW_GetAllCommandResultsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetAllCommandResultsRow(ByVal TestName As String, ByVal Description As String, ByVal WorkflowName As String, ByVal AssemblyName As String, ByVal ClassName As String, ByVal DateSubmitted As Date, ByVal Duration As Integer, ByVal ExecuteOnce As Boolean, ByVal StartTime As Date, ByVal ExecuteImmediately As Boolean, ByVal CommandName As String, ByVal Sequence As Integer, ByVal ExecuteDateTime As Date, ByVal ElapsedTime As Integer) As MSP_EXT_NEW_GetAllCommandResultsRow
            Dim rowMSP_EXT_NEW_GetAllCommandResultsRow As MSP_EXT_NEW_GetAllCommandResultsRow = CType(Me.NewRow,MSP_EXT_NEW_GetAllCommandResultsRow)
            Dim columnValuesArray() As Object = New Object() {TestName, Description, WorkflowName, AssemblyName, ClassName, DateSubmitted, Duration, ExecuteOnce, StartTime, ExecuteImmediately, CommandName, Sequence, ExecuteDateTime, ElapsedTime}
            rowMSP_EXT_NEW_GetAllCommandResultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_GetAllCommandResultsRow)
            Return rowMSP_EXT_NEW_GetAllCommandResultsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetAllCommandResultsDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetAllCommandResultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetAllCommandResultsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTestName = MyBase.Columns("TestName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnWorkflowName = MyBase.Columns("WorkflowName")
            Me.columnAssemblyName = MyBase.Columns("AssemblyName")
            Me.columnClassName = MyBase.Columns("ClassName")
            Me.columnDateSubmitted = MyBase.Columns("DateSubmitted")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnExecuteOnce = MyBase.Columns("ExecuteOnce")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnExecuteImmediately = MyBase.Columns("ExecuteImmediately")
            Me.columnCommandName = MyBase.Columns("CommandName")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnExecuteDateTime = MyBase.Columns("ExecuteDateTime")
            Me.columnElapsedTime = MyBase.Columns("ElapsedTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTestName = New Global.System.Data.DataColumn("TestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnWorkflowName = New Global.System.Data.DataColumn("WorkflowName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkflowName)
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
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnExecuteImmediately = New Global.System.Data.DataColumn("ExecuteImmediately", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteImmediately)
            Me.columnCommandName = New Global.System.Data.DataColumn("CommandName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommandName)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnExecuteDateTime = New Global.System.Data.DataColumn("ExecuteDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDateTime)
            Me.columnElapsedTime = New Global.System.Data.DataColumn("ElapsedTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElapsedTime)
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
            Me.columnDescription.MaxLength = 2147483647
            Me.columnWorkflowName.AllowDBNull = false
            Me.columnWorkflowName.MaxLength = 50
            Me.columnAssemblyName.MaxLength = 50
            Me.columnClassName.MaxLength = 50
            Me.columnCommandName.AllowDBNull = false
            Me.columnCommandName.MaxLength = 50
            Me.columnSequence.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetAllCommandResultsRow() As MSP_EXT_NEW_GetAllCommandResultsRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetAllCommandResultsRow)
        End Function
        
    End Class
    
End Class
