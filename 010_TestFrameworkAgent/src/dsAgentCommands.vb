' Defines two typed tables nested in the dsAgentCommands DataSet. The first holds test entries
' with status, user, timing, assembly, class and execution-flag columns. The second holds
' execution results with elapsed time, agent, command, test and session Guid columns. Each table
' keeps a private field per column, set by InitClass when it builds its own schema or by InitVars
' when the columns already exist after cloning or deserialization. Typed properties, row accessors
' and Add methods all work through those fields. Base row events are re-raised as typed events
' after base handling, and GetTypedTableSchema describes the table when it is serialized on its
' own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Partial Public Class dsAgentCommands
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MSP_EXT_NEW_GetAgentTestsByAgentDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references below are filled by InitClass or InitVars and stay Nothing until one
        ''' of them runs. The column properties and the typed row class read them.
        ''' </summary>
        Private columnStatus As DataColumn
        
        Private columnUserName As DataColumn
        
        Private columnStartTime As DataColumn
        
        Private columnTestName As DataColumn
        
        Private columnAssemblyName As DataColumn
        
        Private columnClassName As DataColumn
        
        Private columnDateSubmitted As DataColumn
        
        Private columnDuration As DataColumn
        
        Private columnExecuteOnce As DataColumn
        
        Private columnExecuteImmediately As DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its own schema. BeginInit and EndInit bracket InitClass so
        ''' that adding columns and constraints counts as one initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_GetAgentTestsByAgent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows. table
        ''' must belong to a DataSet, because table.DataSet is read for each comparison and would be
        ''' Nothing otherwise. CaseSensitive, Locale and Namespace are copied only where the source
        ''' differs from its DataSet, so values it merely inherits stay inherited here. Prefix and
        ''' MinimumCapacity are always copied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is restored. The base constructor rebuilds the columns from
        ''' the stream, and InitVars then binds the column fields to them by name, because InitClass
        ''' does not run on this path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field set by InitClass or InitVars. It is Nothing if
        ''' the named column was absent when InitVars ran.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartTimeColumn() As DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestNameColumn() As DataColumn
            Get
                Return Me.columnTestName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssemblyNameColumn() As DataColumn
            Get
                Return Me.columnAssemblyName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassNameColumn() As DataColumn
            Get
                Return Me.columnClassName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateSubmittedColumn() As DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurationColumn() As DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteOnceColumn() As DataColumn
            Get
                Return Me.columnExecuteOnce
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteImmediatelyColumn() As DataColumn
            Get
                Return Me.columnExecuteImmediately
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count directly, so rows marked Deleted but not yet accepted are still
        ''' counted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at index to the typed row class. The cast holds because NewRowFromBuilder
        ''' creates every row as that class, and an index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetAgentTestsByAgentRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetAgentTestsByAgentRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the On overrides below after the
        ''' base handlers have run.
        ''' </summary>
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowChanging As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowChanged As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowDeleting As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetAgentTestsByAgentRowDeleted As MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by this table, for example one from
        ''' NewMSP_EXT_NEW_GetAgentTestsByAgentRow, once its fields are set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetAgentTestsByAgentRow(ByVal row As MSP_EXT_NEW_GetAgentTestsByAgentRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one step. Values are assigned through ItemArray by
        ''' position, so the array order must match the column order from InitClass: Status is index
        ''' 0, Duration index 7 and ExecuteImmediately index 9. A string over 50 characters in any
        ''' of the five limited columns is rejected by its MaxLength, so a 51-character TestName
        ''' makes the assignment throw before the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetAgentTestsByAgentRow(ByVal Status As String, ByVal UserName As String, ByVal StartTime As Date, ByVal TestName As String, ByVal AssemblyName As String, ByVal ClassName As String, ByVal DateSubmitted As Date, ByVal Duration As Integer, ByVal ExecuteOnce As Boolean, ByVal ExecuteImmediately As Boolean) As MSP_EXT_NEW_GetAgentTestsByAgentRow
            Dim rowMSP_EXT_NEW_GetAgentTestsByAgentRow As MSP_EXT_NEW_GetAgentTestsByAgentRow = CType(Me.NewRow,MSP_EXT_NEW_GetAgentTestsByAgentRow)
            rowMSP_EXT_NEW_GetAgentTestsByAgentRow.ItemArray = New Object() {Status, UserName, StartTime, TestName, AssemblyName, ClassName, DateSubmitted, Duration, ExecuteOnce, ExecuteImmediately}
            Me.Rows.Add(rowMSP_EXT_NEW_GetAgentTestsByAgentRow)
            Return rowMSP_EXT_NEW_GetAgentTestsByAgentRow
        End Function
        
        ''' <summary>
        ''' Enumerates straight over Rows. Each item is the typed row instance but comes back as
        ''' Object, so callers cast it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance. InitVars then rebinds the column
        ''' fields by name so they refer to the columns actually present in the clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As MSP_EXT_NEW_GetAgentTestsByAgentDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetAgentTestsByAgentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create this typed class instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New MSP_EXT_NEW_GetAgentTestsByAgentDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name lookup. The names must match those used in InitClass
        ''' exactly, and a name that is not found leaves its field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        ''' <summary>
        ''' Creates the ten columns in a fixed order, which the ItemArray positions in the Add
        ''' method rely on, then applies constraints. Status and TestName must not be DBNull, and
        ''' the five string columns are capped at 50 characters. The Date, Integer and Boolean
        ''' columns keep the defaults and accept DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnUserName = New DataColumn("UserName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnStartTime = New DataColumn("StartTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnTestName = New DataColumn("TestName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestName)
            Me.columnAssemblyName = New DataColumn("AssemblyName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssemblyName)
            Me.columnClassName = New DataColumn("ClassName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassName)
            Me.columnDateSubmitted = New DataColumn("DateSubmitted", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSubmitted)
            Me.columnDuration = New DataColumn("Duration", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnExecuteOnce = New DataColumn("ExecuteOnce", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteOnce)
            Me.columnExecuteImmediately = New DataColumn("ExecuteImmediately", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteImmediately)
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 50
            Me.columnUserName.MaxLength = 50
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
            Me.columnAssemblyName.MaxLength = 50
            Me.columnClassName.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with this table's schema. It is not part of Rows until
        ''' passed to the Add overload that takes a row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetAgentTestsByAgentRow() As MSP_EXT_NEW_GetAgentTestsByAgentRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetAgentTestsByAgentRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so every row this table creates is the typed row class. This
        ''' is what makes the casts in Item, the Add method and the event overrides valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New MSP_EXT_NEW_GetAgentTestsByAgentRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to base code that needs the row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(MSP_EXT_NEW_GetAgentTestsByAgentRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first. The typed event is then raised with the row cast to the typed
        ''' class and the same action, such as Add or Change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowChanged(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, but fired before the change is applied to the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowChanging(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fired after a row is marked deleted, forwarding the typed row and action once base
        ''' handling is done.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowDeleted(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fired before a row is marked deleted, forwarding the typed row and action once base
        ''' handling is done.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MSP_EXT_NEW_GetAgentTestsByAgentRowDeleting(Me, New MSP_EXT_NEW_GetAgentTestsByAgentRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetAgentTestsByAgentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright, unlike DataRow.Delete, which only marks it Deleted
        ''' until changes are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetAgentTestsByAgentRow(ByVal row As MSP_EXT_NEW_GetAgentTestsByAgentRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class attribute, called by XML serialization to describe
        ''' this table's type. It adds the full dataset schema to xs. It then returns a complex type
        ''' whose sequence allows any number of XML Schema elements followed by one diffgram
        ''' element. Two fixed attributes, namespace and tableTypeName, identify the table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh dataset instance supplies the schema and the Namespace value for the fixed
            ' attribute. No row data is read.
            Dim ds As dsAgentCommands = New dsAgentCommands
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matched content where a schema is known and accepts the
            ' rest without error.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is expected
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MSP_EXT_NEW_GetResultsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields for the results table, bound as in the table above: by InitClass for a new
        ''' table, and by InitVars after cloning or deserialization.
        ''' </summary>
        Private columnElapsedTime As DataColumn
        
        Private columnExecuteDateTime As DataColumn
        
        Private columnAgentName As DataColumn
        
        Private columnCommandName As DataColumn
        
        Private columnTestName As DataColumn
        
        Private columnSession As DataColumn
        
        ''' <summary>
        ''' Same construction sequence as the table above, with the table named
        ''' MSP_EXT_NEW_GetResults before its columns are created.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_NEW_GetResults"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings under the same rules as the matching constructor above, so
        ''' table must again belong to a DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        ''' <summary>
        ''' Restores a serialized table. The base constructor rebuilds the columns, and InitVars
        ''' binds the fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column properties return the bound fields, which are Nothing if the named column was
        ''' missing when InitVars ran.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ElapsedTimeColumn() As DataColumn
            Get
                Return Me.columnElapsedTime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecuteDateTimeColumn() As DataColumn
            Get
                Return Me.columnExecuteDateTime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgentNameColumn() As DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommandNameColumn() As DataColumn
            Get
                Return Me.columnCommandName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestNameColumn() As DataColumn
            Get
                Return Me.columnTestName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SessionColumn() As DataColumn
            Get
                Return Me.columnSession
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not been accepted
        ''' yet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at index to the typed results row. An index outside 0 to Count - 1 throws
        ''' from Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetResultsRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetResultsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row event declarations, one for each base row event, carrying the results row and
        ''' its action.
        ''' </summary>
        Public Event MSP_EXT_NEW_GetResultsRowChanging As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetResultsRowChanged As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetResultsRowDeleting As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetResultsRowDeleted As MSP_EXT_NEW_GetResultsRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a results row that was created by this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetResultsRow(ByVal row As MSP_EXT_NEW_GetResultsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go into ItemArray by position, so the order ElapsedTime, ExecuteDateTime,
        ''' AgentName, CommandName, TestName, Session must match each column's position in Columns.
        ''' Session is stored as a Guid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetResultsRow(ByVal ElapsedTime As Integer, ByVal ExecuteDateTime As Date, ByVal AgentName As String, ByVal CommandName As String, ByVal TestName As String, ByVal Session As System.Guid) As MSP_EXT_NEW_GetResultsRow
            Dim rowMSP_EXT_NEW_GetResultsRow As MSP_EXT_NEW_GetResultsRow = CType(Me.NewRow,MSP_EXT_NEW_GetResultsRow)
            rowMSP_EXT_NEW_GetResultsRow.ItemArray = New Object() {ElapsedTime, ExecuteDateTime, AgentName, CommandName, TestName, Session}
            Me.Rows.Add(rowMSP_EXT_NEW_GetResultsRow)
            Return rowMSP_EXT_NEW_GetResultsRow
        End Function
        
        ''' <summary>
        ''' Enumerates straight over Rows, returning each typed row as Object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema through CreateInstance, then rebinds the column fields so they point
        ''' at the clone's own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As MSP_EXT_NEW_GetResultsDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetResultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create the typed results table rather than a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New MSP_EXT_NEW_GetResultsDataTable
        End Function
        
        ''' <summary>
        ''' Binds the six column fields by name. A name missing from Columns leaves its field
        ''' Nothing, and the matching column property then returns Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnElapsedTime = MyBase.Columns("ElapsedTime")
            Me.columnExecuteDateTime = MyBase.Columns("ExecuteDateTime")
            Me.columnAgentName = MyBase.Columns("AgentName")
            Me.columnCommandName = MyBase.Columns("CommandName")
            Me.columnTestName = MyBase.Columns("TestName")
            Me.columnSession = MyBase.Columns("Session")
        End Sub
        
    End Class
    
End Class
