' Defines typed DataTable classes inside the dsAgentCommands DataSet, chiefly one that stores
' command-result rows in fourteen fixed columns (timing, test, workflow, assembly, class, command,
' sequence, scheduling flags and description). A table gets its columns in one of two ways. A new
' table builds them through InitClass. A table rebuilt by deserialization or Clone already has its
' columns, and InitVars binds the private column fields to them by name. Row creation runs through
' the overridden NewRowFromBuilder, so every row is the typed row class; the overridden row-event
' methods then re-raise each base DataTable event as a typed event. GetTypedTableSchema supplies
' the XML schema used when the table is serialized on its own.
Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_GetResultsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the results table's six columns in the order ElapsedTime, ExecuteDateTime,
        ''' AgentName, CommandName, TestName, Session. That order fixes each value's position in
        ''' ItemArray, and it differs from the command-results table below, where ExecuteDateTime
        ''' comes first.
        ''' </summary>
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
            ' Session holds a Guid, so assigning a string or other non-Guid value to it fails the
            ' column's type conversion rather than being stored as text.
            Me.columnSession = New Global.System.Data.DataColumn("Session", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSession)
            ' AgentName may be null but is capped at 50 characters. CommandName and TestName are
            ' both required and capped at 50, so a 51-character name throws ArgumentException when
            ' set, and a row added with either left null throws NoNullAllowedException.
            Me.columnAgentName.MaxLength = 50
            Me.columnCommandName.AllowDBNull = false
            Me.columnCommandName.MaxLength = 50
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast cannot fail. The returned row is
        ''' detached and joins the table only once it is passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetResultsRow() As MSP_EXT_NEW_GetResultsRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetResultsRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, including through NewRow. It is
        ''' why every row in the table is the typed row class and why the casts in the event
        ''' overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_GetResultsRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, keeping its notion of the row type in
        ''' step with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetResultsRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first, so handlers on the plain RowChanged event are notified
        ''' before typed subscribers. The backing delegate is checked so that no typed event args
        ''' are built when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_GetResultsRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetResultsRowChanged(Me, New MSP_EXT_NEW_GetResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetResultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the base table applies the change, so typed handlers see the action the
        ''' row is about to undergo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_GetResultsRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetResultsRowChanging(Me, New MSP_EXT_NEW_GetResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetResultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the row has been deleted. The row object in the event args is still the typed
        ''' row, so the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_GetResultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetResultsRowDeleted(Me, New MSP_EXT_NEW_GetResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetResultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion is carried out, with the same base-first ordering as the
        ''' other row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_GetResultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetResultsRowDeleting(Me, New MSP_EXT_NEW_GetResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetResultsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row outright rather than only marking it Deleted, so no deleted
        ''' row remains for a later update to send to a database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetResultsRow(ByVal row As MSP_EXT_NEW_GetResultsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Reached through the table's schema-provider attribute when the table is serialized as
        ''' XML by itself. It registers the whole DataSet schema in xs and describes the table as a
        ''' wrapper around that content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsAgentCommands = New dsAgentCommands
            ' A fresh dsAgentCommands is built on each call only to obtain its schema and
            ' namespace. The table's own column definitions live in that DataSet schema, not in
            ' the type returned here.
            xs.Add(ds.GetSchemaSerializable)
            ' The first wildcard admits zero to unbounded elements from the XML Schema namespace.
            ' Setting MaxOccurs to Decimal.MaxValue is how XmlSchemaParticle expresses unbounded,
            ' so the inline schema may be present or absent.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the DiffGram namespace, which
            ' carries the row data together with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table class name, so a reader
            ' can tell which typed table the XML belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MSP_EXT_NEW_GetResultsDataTable"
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
    Public Class MSP_EXT_NEW_GetCommandResultsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field stays Nothing until InitClass (new table) or InitVars (deserialized or
        ''' cloned table) assigns it. The matching Column properties simply return these fields.
        ''' </summary>
        Private columnExecuteDateTime As Global.System.Data.DataColumn
        
        Private columnElapsedTime As Global.System.Data.DataColumn
        
        Private columnTestName As Global.System.Data.DataColumn
        
        Private columnWorkflowName As Global.System.Data.DataColumn
        
        Private columnAssemblyName As Global.System.Data.DataColumn
        
        Private columnClassName As Global.System.Data.DataColumn
        
        Private columnCommandName As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        Private columnDateSubmitted As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnExecuteOnce As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnExecuteImmediately As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so that the fourteen columns and their
        ''' constraints are set up as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name must stay "MSP_EXT_NEW_GetCommandResults", since InitVars-style
            ' lookups and XML element names depend on it.
            Me.TableName = "MSP_EXT_NEW_GetCommandResults"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table. It adds no columns and no rows
        ''' and does not call InitClass or InitVars, so the column fields stay Nothing afterwards.
        ''' The source table must belong to a DataSet, because each setting is compared with
        ''' table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source differs from
            ' its DataSet. A setting the source merely inherited is therefore not pinned as an
            ' explicit value on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal.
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
        ''' The base constructor restores columns and rows from the serialized data. InitVars must
        ''' follow it so that the typed Column properties point at those restored columns instead of
        ''' returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Every Column property returns the field bound by InitClass or InitVars. Code that
        ''' indexes rows or builds expressions can use these instead of repeating the column name
        ''' strings.
        ''' </summary>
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestName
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException for an index outside 0 to Count - 1. The
        ''' cast cannot fail, because NewRowFromBuilder makes every row the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MSP_EXT_NEW_GetCommandResultsRow
            Get
                Return CType(Me.Rows(index),MSP_EXT_NEW_GetCommandResultsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each typed event mirrors one base DataTable row event and is raised from the matching
        ''' override below, carrying the row already cast to the typed row class.
        ''' </summary>
        Public Event MSP_EXT_NEW_GetCommandResultsRowChanging As MSP_EXT_NEW_GetCommandResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetCommandResultsRowChanged As MSP_EXT_NEW_GetCommandResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetCommandResultsRowDeleting As MSP_EXT_NEW_GetCommandResultsRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_GetCommandResultsRowDeleted As MSP_EXT_NEW_GetCommandResultsRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be a detached row made by this table, for example through
        ''' NewMSP_EXT_NEW_GetCommandResultsRow. Rows.Add rejects a row that already belongs to a
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_GetCommandResultsRow(ByVal row As MSP_EXT_NEW_GetCommandResultsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Parameters are positional and must follow InitClass's column order exactly. For example,
        ''' swapping TestName and WorkflowName would store each value in the other column with no
        ''' error, because both are strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_GetCommandResultsRow(ByVal ExecuteDateTime As Date, ByVal ElapsedTime As Integer, ByVal TestName As String, ByVal WorkflowName As String, ByVal AssemblyName As String, ByVal ClassName As String, ByVal CommandName As String, ByVal Sequence As Integer, ByVal DateSubmitted As Date, ByVal Duration As Integer, ByVal ExecuteOnce As Boolean, ByVal StartTime As Date, ByVal ExecuteImmediately As Boolean, ByVal Description As String) As MSP_EXT_NEW_GetCommandResultsRow
            Dim rowMSP_EXT_NEW_GetCommandResultsRow As MSP_EXT_NEW_GetCommandResultsRow = CType(Me.NewRow,MSP_EXT_NEW_GetCommandResultsRow)
            ' Value types are boxed into the array. Sequence, ExecuteOnce and the other
            ' value-typed parameters therefore always carry a value and can never be null through
            ' this overload.
            Dim columnValuesArray() As Object = New Object() {ExecuteDateTime, ElapsedTime, TestName, WorkflowName, AssemblyName, ClassName, CommandName, Sequence, DateSubmitted, Duration, ExecuteOnce, StartTime, ExecuteImmediately, Description}
            ' The ItemArray assignment validates each value against its column. A 51-character
            ' TestName throws ArgumentException here, before Rows.Add runs, and the table is left
            ' unchanged.
            rowMSP_EXT_NEW_GetCommandResultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_GetCommandResultsRow)
            Return rowMSP_EXT_NEW_GetCommandResultsRow
        End Function
        
        ''' <summary>
        ''' Enumerates the rows as DataRow objects whose runtime type is always the typed row class,
        ''' so a For Each loop may cast each item to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance from CreateInstance. InitVars then
        ''' rebinds the column fields by name to the clone's own columns, so the clone's Column
        ''' properties do not refer to the source table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_GetCommandResultsDataTable = CType(MyBase.Clone,MSP_EXT_NEW_GetCommandResultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns the typed class so that base operations that create a new table, such as Clone,
        ''' produce this type rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_GetCommandResultsDataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection. A name lookup that
        ''' finds no column returns Nothing, so a table whose schema lacks a column leaves that
        ''' field Nothing instead of failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnExecuteDateTime = MyBase.Columns("ExecuteDateTime")
            Me.columnElapsedTime = MyBase.Columns("ElapsedTime")
            Me.columnTestName = MyBase.Columns("TestName")
            Me.columnWorkflowName = MyBase.Columns("WorkflowName")
            Me.columnAssemblyName = MyBase.Columns("AssemblyName")
            Me.columnClassName = MyBase.Columns("ClassName")
            Me.columnCommandName = MyBase.Columns("CommandName")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnDateSubmitted = MyBase.Columns("DateSubmitted")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnExecuteOnce = MyBase.Columns("ExecuteOnce")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnExecuteImmediately = MyBase.Columns("ExecuteImmediately")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        ''' <summary>
        ''' Fourteen columns are added in this fixed order, and ItemArray positions follow it, so
        ''' AddMSP_EXT_NEW_GetCommandResultsRow and this method must be changed together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnExecuteDateTime = New Global.System.Data.DataColumn("ExecuteDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDateTime)
            Me.columnElapsedTime = New Global.System.Data.DataColumn("ElapsedTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElapsedTime)
            Me.columnTestName = New Global.System.Data.DataColumn("TestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestName)
            Me.columnWorkflowName = New Global.System.Data.DataColumn("WorkflowName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkflowName)
            Me.columnAssemblyName = New Global.System.Data.DataColumn("AssemblyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssemblyName)
            Me.columnClassName = New Global.System.Data.DataColumn("ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassName)
            Me.columnCommandName = New Global.System.Data.DataColumn("CommandName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommandName)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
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
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            ' TestName, WorkflowName and CommandName are required and capped at 50 characters.
            ' AssemblyName and ClassName are capped at 50 but may be null.
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
            Me.columnWorkflowName.AllowDBNull = false
            Me.columnWorkflowName.MaxLength = 50
            Me.columnAssemblyName.MaxLength = 50
            Me.columnClassName.MaxLength = 50
            Me.columnCommandName.AllowDBNull = false
            Me.columnCommandName.MaxLength = 50
            ' Sequence is the only required non-string column. A row built through NewRow and
            ' added without setting Sequence throws NoNullAllowedException on Rows.Add.
            Me.columnSequence.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Description has no practical length cap, unlike
            ' the 50-character name columns.
            Me.columnDescription.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row carrying the column defaults. Required columns such as
        ''' TestName and Sequence must be set before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_GetCommandResultsRow() As MSP_EXT_NEW_GetCommandResultsRow
            Return CType(Me.NewRow,MSP_EXT_NEW_GetCommandResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The DataRowBuilder comes from the base table and binds the new row to this table's
            ' column storage.
            Return New MSP_EXT_NEW_GetCommandResultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_GetCommandResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in the results table, the base handlers run first, and the typed event fires only
            ' when it has subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_GetCommandResultsRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetCommandResultsRowChanged(Me, New MSP_EXT_NEW_GetCommandResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetCommandResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is applied, giving typed handlers the row and the pending
            ' action.
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_GetCommandResultsRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetCommandResultsRowChanging(Me, New MSP_EXT_NEW_GetCommandResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetCommandResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after deletion, with the row still cast to the typed class.
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_GetCommandResultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetCommandResultsRowDeleted(Me, New MSP_EXT_NEW_GetCommandResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetCommandResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the deletion takes effect, with the same base-first ordering.
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_GetCommandResultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_GetCommandResultsRowDeleting(Me, New MSP_EXT_NEW_GetCommandResultsRowChangeEvent(CType(e.Row,MSP_EXT_NEW_GetCommandResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_GetCommandResultsRow(ByVal row As MSP_EXT_NEW_GetCommandResultsRow)
            ' Detaches the row immediately rather than marking it Deleted, so no deletion is left
            ' pending for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsAgentCommands = New dsAgentCommands
            ' Adds the full DataSet schema to xs on every call, using a newly built
            ' dsAgentCommands.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The inline schema element is optional and repeatable, up to unbounded, because
            ' MaxOccurs is Decimal.MaxValue.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' Exactly one DiffGram element is required. It holds the row data and its change
            ' state.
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
            ' This fixed value must match the class name exactly, or the tableTypeName recorded in
            ' the schema will name a different type.
            attribute2.FixedValue = "MSP_EXT_NEW_GetCommandResultsDataTable"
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
    Partial Public Class MSP_EXT_NEW_GetInitializationParamsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
    End Class
    
End Class
