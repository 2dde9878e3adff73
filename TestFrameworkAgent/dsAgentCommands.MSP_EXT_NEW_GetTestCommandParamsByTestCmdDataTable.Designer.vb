Option Strict Off
Option Explicit On

Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_GetTestCommandsByTestNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As MSP_EXT_NEW_GetTestCommandsByTestNameRow
            Return CType(Me.Rows.Find(New Object() {ID}),MSP_EXT_NEW_GetTestCommandsByTestNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetTestCommandsByTestNameDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetTestCommandsByTestNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetTestCommandsByTestNameDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSequence = MyBase.Columns("Sequence")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnSequence.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetTestCommandsByTestNameRow() As MSP_EXT_NEW_GetTestCommandsByTestNameRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetTestCommandsByTestNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_GetTestCommandsByTestNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetTestCommandsByTestNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandsByTestNameRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandsByTestNameRowChanged(Me, New MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandsByTestNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandsByTestNameRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandsByTestNameRowChanging(Me, New MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandsByTestNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandsByTestNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandsByTestNameRowDeleted(Me, New MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandsByTestNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandsByTestNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandsByTestNameRowDeleting(Me, New MSP_EXT_NEW_GetTestCommandsByTestNameRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandsByTestNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetTestCommandsByTestNameRow(ByVal row As MSP_EXT_NEW_GetTestCommandsByTestNameRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAgentCommands = New dsAgentCommands()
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
            attribute2.FixedValue = "MSP_EXT_NEW_GetTestCommandsByTestNameDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnCommandID As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_GetTestCommandParamsByTestCmd"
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
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommandID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
            End Get
        End Property
        
        Public Event MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChanging As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChanged As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowDeleting As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowDeleted As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow(ByVal row As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow(ByVal Name As String, ByVal Type As String, ByVal Value As String, ByVal CommandID As Integer, ByVal Sequence As Integer) As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
            Dim rowMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow = CType(Me.NewRow,MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
            rowMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow.ItemArray = New Object() {Nothing, Name, Type, Value, CommandID, Sequence}
            Me.Rows.Add(rowMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
            Return rowMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
            Return CType(Me.Rows.Find(New Object() {ID}),MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnType = MyBase.Columns("Type")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnCommandID = MyBase.Columns("CommandID")
            Me.columnSequence = MyBase.Columns("Sequence")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnCommandID = New Global.System.Data.DataColumn("CommandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommandID)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 50
            Me.columnValue.MaxLength = 50
            Me.columnCommandID.AllowDBNull = false
            Me.columnSequence.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow() As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChanged(Me, New MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChanging(Me, New MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowDeleted(Me, New MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowDeleting(Me, New MSP_EXT_NEW_GetTestCommandParamsByTestCmdRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetTestCommandParamsByTestCmdRow(ByVal row As MSP_EXT_NEW_GetTestCommandParamsByTestCmdRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAgentCommands = New dsAgentCommands()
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
            attribute2.FixedValue = "MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable"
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
    Partial Public Class MSP_EXT_NEW_GetAgentTestsByAgentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnTestName As Global.System.Data.DataColumn
        
        Private columnAssemblyName As Global.System.Data.DataColumn
        
        Private columnClassName As Global.System.Data.DataColumn
        
        Private columnDateSubmitted As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnExecuteOnce As Global.System.Data.DataColumn
        
        Private columnExecuteImmediately As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_GetAgentTestsByAgent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowChanging As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowChanged As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowDeleting As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowDeleted As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
    End Class
    
End Class
