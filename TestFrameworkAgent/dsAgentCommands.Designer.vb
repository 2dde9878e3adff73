'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsAgentCommands"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsAgentCommands
    Inherits Global.System.Data.DataSet
    
    Private tableMSP_EXT_SELECT_COMMANDS As MSP_EXT_SELECT_COMMANDSDataTable
    
    Private tableMSP_EXT_NEW_GetTestCommandsByTestName As MSP_EXT_NEW_GetTestCommandsByTestNameDataTable
    
    Private tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd As MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable
    
    Private tableMSP_EXT_NEW_GetAgentTestsByAgent As MSP_EXT_NEW_GetAgentTestsByAgentDataTable
    
    Private tableMSP_EXT_NEW_GetResults As MSP_EXT_NEW_GetResultsDataTable
    
    Private tableMSP_EXT_NEW_GetCommandResults As MSP_EXT_NEW_GetCommandResultsDataTable
    
    Private tableMSP_EXT_NEW_GetInitializationParams As MSP_EXT_NEW_GetInitializationParamsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MSP_EXT_SELECT_COMMANDS")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_SELECT_COMMANDSDataTable(ds.Tables("MSP_EXT_SELECT_COMMANDS")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetTestCommandsByTestName")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetTestCommandsByTestNameDataTable(ds.Tables("MSP_EXT_NEW_GetTestCommandsByTestName")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetTestCommandParamsByTestCmd")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable(ds.Tables("MSP_EXT_NEW_GetTestCommandParamsByTestCmd")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAgentTestsByAgent")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAgentTestsByAgentDataTable(ds.Tables("MSP_EXT_NEW_GetAgentTestsByAgent")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetResults")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetResultsDataTable(ds.Tables("MSP_EXT_NEW_GetResults")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetCommandResults")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetCommandResultsDataTable(ds.Tables("MSP_EXT_NEW_GetCommandResults")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetInitializationParams")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetInitializationParamsDataTable(ds.Tables("MSP_EXT_NEW_GetInitializationParams")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_SELECT_COMMANDS() As MSP_EXT_SELECT_COMMANDSDataTable
        Get
            Return Me.tableMSP_EXT_SELECT_COMMANDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetTestCommandsByTestName() As MSP_EXT_NEW_GetTestCommandsByTestNameDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetTestCommandsByTestName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetTestCommandParamsByTestCmd() As MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetAgentTestsByAgent() As MSP_EXT_NEW_GetAgentTestsByAgentDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetAgentTestsByAgent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetResults() As MSP_EXT_NEW_GetResultsDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetCommandResults() As MSP_EXT_NEW_GetCommandResultsDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetCommandResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetInitializationParams() As MSP_EXT_NEW_GetInitializationParamsDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetInitializationParams
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAgentCommands = CType(MyBase.Clone,dsAgentCommands)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MSP_EXT_SELECT_COMMANDS")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_SELECT_COMMANDSDataTable(ds.Tables("MSP_EXT_SELECT_COMMANDS")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetTestCommandsByTestName")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetTestCommandsByTestNameDataTable(ds.Tables("MSP_EXT_NEW_GetTestCommandsByTestName")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetTestCommandParamsByTestCmd")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable(ds.Tables("MSP_EXT_NEW_GetTestCommandParamsByTestCmd")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAgentTestsByAgent")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAgentTestsByAgentDataTable(ds.Tables("MSP_EXT_NEW_GetAgentTestsByAgent")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetResults")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetResultsDataTable(ds.Tables("MSP_EXT_NEW_GetResults")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetCommandResults")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetCommandResultsDataTable(ds.Tables("MSP_EXT_NEW_GetCommandResults")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetInitializationParams")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetInitializationParamsDataTable(ds.Tables("MSP_EXT_NEW_GetInitializationParams")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMSP_EXT_SELECT_COMMANDS = CType(MyBase.Tables("MSP_EXT_SELECT_COMMANDS"),MSP_EXT_SELECT_COMMANDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_SELECT_COMMANDS) Is Nothing) Then
                Me.tableMSP_EXT_SELECT_COMMANDS.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetTestCommandsByTestName = CType(MyBase.Tables("MSP_EXT_NEW_GetTestCommandsByTestName"),MSP_EXT_NEW_GetTestCommandsByTestNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetTestCommandsByTestName) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetTestCommandsByTestName.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd = CType(MyBase.Tables("MSP_EXT_NEW_GetTestCommandParamsByTestCmd"),MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetAgentTestsByAgent = CType(MyBase.Tables("MSP_EXT_NEW_GetAgentTestsByAgent"),MSP_EXT_NEW_GetAgentTestsByAgentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetAgentTestsByAgent) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetAgentTestsByAgent.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetResults = CType(MyBase.Tables("MSP_EXT_NEW_GetResults"),MSP_EXT_NEW_GetResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetResults) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetResults.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetCommandResults = CType(MyBase.Tables("MSP_EXT_NEW_GetCommandResults"),MSP_EXT_NEW_GetCommandResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetCommandResults) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetCommandResults.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetInitializationParams = CType(MyBase.Tables("MSP_EXT_NEW_GetInitializationParams"),MSP_EXT_NEW_GetInitializationParamsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetInitializationParams) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetInitializationParams.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAgentCommands"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAgentCommands.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMSP_EXT_SELECT_COMMANDS = New MSP_EXT_SELECT_COMMANDSDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_SELECT_COMMANDS)
        Me.tableMSP_EXT_NEW_GetTestCommandsByTestName = New MSP_EXT_NEW_GetTestCommandsByTestNameDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetTestCommandsByTestName)
        Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd = New MSP_EXT_NEW_GetTestCommandParamsByTestCmdDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetTestCommandParamsByTestCmd)
        Me.tableMSP_EXT_NEW_GetAgentTestsByAgent = New MSP_EXT_NEW_GetAgentTestsByAgentDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetAgentTestsByAgent)
        Me.tableMSP_EXT_NEW_GetResults = New MSP_EXT_NEW_GetResultsDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetResults)
        Me.tableMSP_EXT_NEW_GetCommandResults = New MSP_EXT_NEW_GetCommandResultsDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetCommandResults)
        Me.tableMSP_EXT_NEW_GetInitializationParams = New MSP_EXT_NEW_GetInitializationParamsDataTable()
        MyBase.Tables.Add(Me.tableMSP_EXT_NEW_GetInitializationParams)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_SELECT_COMMANDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetTestCommandsByTestName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetTestCommandParamsByTestCmd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetAgentTestsByAgent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetResults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetCommandResults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMSP_EXT_NEW_GetInitializationParams() As Boolean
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
        Dim ds As dsAgentCommands = New dsAgentCommands()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MSP_EXT_SELECT_COMMANDSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOMMAND_UID As Global.System.Data.DataColumn
        
        Private columnUSER_ACCOUNT As Global.System.Data.DataColumn
        
        Private columnCOMMAND_STATUS As Global.System.Data.DataColumn
        
        Private columnCOMMAND_NAME As Global.System.Data.DataColumn
        
        Private columnPROJ_NAME As Global.System.Data.DataColumn
        
        Private columnPROJECT_ACTION As Global.System.Data.DataColumn
        
        Private columnPROJECT_TASKS As Global.System.Data.DataColumn
        
        Private columnPROJECT_RESOURCES As Global.System.Data.DataColumn
        
        Private columnPROJECT_ASSIGNMENTS As Global.System.Data.DataColumn
        
        Private columnPROJECT_START_DATE As Global.System.Data.DataColumn
        
        Private columnPROJECT_END_DATE As Global.System.Data.DataColumn
        
        Private columnPROJECT_VERSION_NAME As Global.System.Data.DataColumn
        
        Private columnTEST_UID As Global.System.Data.DataColumn
        
        Private columnAGENT_UID As Global.System.Data.DataColumn
        
        Private columnACTION_ORDER As Global.System.Data.DataColumn
        
        Private columnACTION_UID As Global.System.Data.DataColumn
        
        Private columnTHREAD_UID As Global.System.Data.DataColumn
        
        Private columnMESSAGE As Global.System.Data.DataColumn
        
        Private columnDATABASE_PROFILE_UID As Global.System.Data.DataColumn
        
        Private columnHARDWARE_PROFILE_UID As Global.System.Data.DataColumn
        
        Private columnCOMMAND_START_TIME As Global.System.Data.DataColumn
        
        Private columnCOMMAND_END_TIME As Global.System.Data.DataColumn
        
        Private columnTEST_NUMBER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MSP_EXT_SELECT_COMMANDS"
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
        Public ReadOnly Property COMMAND_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMAND_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_ACCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_ACCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMAND_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMAND_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMAND_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMAND_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJ_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJ_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJECT_ACTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_ACTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJECT_TASKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_TASKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJECT_RESOURCESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_RESOURCES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJECT_ASSIGNMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_ASSIGNMENTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJECT_START_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_START_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJECT_END_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_END_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROJECT_VERSION_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECT_VERSION_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEST_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEST_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGENT_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGENT_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTION_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTION_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTION_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTION_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property THREAD_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTHREAD_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MESSAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMESSAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATABASE_PROFILE_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATABASE_PROFILE_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HARDWARE_PROFILE_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHARDWARE_PROFILE_UID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MSP_EXT_SELECT_COMMANDSRowChanging As MSP_EXT_SELECT_COMMANDSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MSP_EXT_SELECT_COMMANDSRowChanged As MSP_EXT_SELECT_COMMANDSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MSP_EXT_SELECT_COMMANDSRowDeleting As MSP_EXT_SELECT_COMMANDSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MSP_EXT_SELECT_COMMANDSRowDeleted As MSP_EXT_SELECT_COMMANDSRowChangeEventHandler
        
    End Class
    
End Class
