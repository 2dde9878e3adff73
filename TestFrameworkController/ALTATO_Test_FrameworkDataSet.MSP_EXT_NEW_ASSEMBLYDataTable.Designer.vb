Partial Public Class ALTATO_Test_FrameworkDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ALTATO_Test_FrameworkDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ALTATO_Test_FrameworkDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMSP_EXT_NEW_ASSEMBLY = New MSP_EXT_NEW_ASSEMBLYDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_ASSEMBLY)
        Me.tableMSP_EXT_NEW_WORKFLOW = New MSP_EXT_NEW_WORKFLOWDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_WORKFLOW)
        Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND = New MSP_EXT_NEW_WORKFLOWCOMMANDDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND)
        Me.tableMSP_EXT_NEW_TEST = New MSP_EXT_NEW_TESTDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_TEST)
        Me.tableMSP_EXT_NEW_COMMAND = New MSP_EXT_NEW_COMMANDDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_COMMAND)
        Me.tableMSP_EXT_NEW_AGENT = New MSP_EXT_NEW_AGENTDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_AGENT)
        Me.tableMSP_EXT_NEW_AGENTTEST = New MSP_EXT_NEW_AGENTTESTDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_AGENTTEST)
        Me.tableMSP_EXT_NEW_GetAllTests = New MSP_EXT_NEW_GetAllTestsDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetAllTests)
        Me.tableMSP_EXT_NEW_GetAllAgentTests = New MSP_EXT_NEW_GetAllAgentTestsDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetAllAgentTests)
        Me.tableMSP_EXT_NEW_GetAllCommandResults = New MSP_EXT_NEW_GetAllCommandResultsDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetAllCommandResults)
        Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM = New MSP_EXT_NEW_INITIALIZATION_PARAMDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM)
        Me.tableMSP_EXT_NEW_PARAM = New MSP_EXT_NEW_PARAMDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_PARAM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_ASSEMBLY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_WORKFLOW() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_WORKFLOWCOMMAND() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_TEST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_COMMAND() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_AGENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_AGENTTEST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetAllTests() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetAllAgentTests() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetAllCommandResults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_INITIALIZATION_PARAM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_PARAM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ALTATO_Test_FrameworkDataSet = New ALTATO_Test_FrameworkDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MSP_EXT_NEW_ASSEMBLYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_ASSEMBLY"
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_ASSEMBLYRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_ASSEMBLYRow)
            End Get
        End Property
        
        Public Event MSP_EXT_NEW_ASSEMBLYRowChanging As MSP_EXT_NEW_ASSEMBLYRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_ASSEMBLYRowChanged As MSP_EXT_NEW_ASSEMBLYRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_ASSEMBLYRowDeleting As MSP_EXT_NEW_ASSEMBLYRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_ASSEMBLYRowDeleted As MSP_EXT_NEW_ASSEMBLYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_ASSEMBLYRow(ByVal row As MSP_EXT_NEW_ASSEMBLYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_ASSEMBLYRow(ByVal Name As String, ByVal FullName As String) As MSP_EXT_NEW_ASSEMBLYRow
            Dim rowMSP_EXT_NEW_ASSEMBLYRow As MSP_EXT_NEW_ASSEMBLYRow = CType(Me.NewRow,MSP_EXT_NEW_ASSEMBLYRow)
            Dim columnValuesArray() As Object = New Object() {Name, FullName}
            rowMSP_EXT_NEW_ASSEMBLYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_ASSEMBLYRow)
            Return rowMSP_EXT_NEW_ASSEMBLYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_ASSEMBLYDataTable = CType(MyBase.Clone,MSP_EXT_NEW_ASSEMBLYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_ASSEMBLYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnFullName = MyBase.Columns("FullName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnFullName.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_ASSEMBLYRow() As MSP_EXT_NEW_ASSEMBLYRow
            Return CType(Me.NewRow,MSP_EXT_NEW_ASSEMBLYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_ASSEMBLYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_ASSEMBLYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_ASSEMBLYRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_ASSEMBLYRowChanged(Me, New MSP_EXT_NEW_ASSEMBLYRowChangeEvent(CType(e.Row,MSP_EXT_NEW_ASSEMBLYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_ASSEMBLYRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_ASSEMBLYRowChanging(Me, New MSP_EXT_NEW_ASSEMBLYRowChangeEvent(CType(e.Row,MSP_EXT_NEW_ASSEMBLYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_ASSEMBLYRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_ASSEMBLYRowDeleted(Me, New MSP_EXT_NEW_ASSEMBLYRowChangeEvent(CType(e.Row,MSP_EXT_NEW_ASSEMBLYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_ASSEMBLYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_ASSEMBLYRowDeleting(Me, New MSP_EXT_NEW_ASSEMBLYRowChangeEvent(CType(e.Row,MSP_EXT_NEW_ASSEMBLYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_ASSEMBLYRow(ByVal row As MSP_EXT_NEW_ASSEMBLYRow)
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
            attribute2.FixedValue = "MSP_EXT_NEW_ASSEMBLYDataTable"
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
    Partial Public Class MSP_EXT_NEW_WORKFLOWDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnAssemblyName As Global.System.Data.DataColumn
        
        Private columnClassName As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFullAssemblyName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_WORKFLOW"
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullAssemblyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullAssemblyName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_WORKFLOWRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_WORKFLOWRow)
            End Get
        End Property
        
        Public Event MSP_EXT_NEW_WORKFLOWRowChanging As MSP_EXT_NEW_WORKFLOWRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_WORKFLOWRowChanged As MSP_EXT_NEW_WORKFLOWRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_WORKFLOWRowDeleting As MSP_EXT_NEW_WORKFLOWRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_WORKFLOWRowDeleted As MSP_EXT_NEW_WORKFLOWRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_WORKFLOWRow(ByVal row As MSP_EXT_NEW_WORKFLOWRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
