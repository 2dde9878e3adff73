Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ALTATO_Test_FrameworkDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ALTATO_Test_FrameworkDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMSP_EXT_NEW_ASSEMBLY As MSP_EXT_NEW_ASSEMBLYDataTable
    
    Private tableMSP_EXT_NEW_WORKFLOW As MSP_EXT_NEW_WORKFLOWDataTable
    
    Private tableMSP_EXT_NEW_WORKFLOWCOMMAND As MSP_EXT_NEW_WORKFLOWCOMMANDDataTable
    
    Private tableMSP_EXT_NEW_TEST As MSP_EXT_NEW_TESTDataTable
    
    Private tableMSP_EXT_NEW_COMMAND As MSP_EXT_NEW_COMMANDDataTable
    
    Private tableMSP_EXT_NEW_AGENT As MSP_EXT_NEW_AGENTDataTable
    
    Private tableMSP_EXT_NEW_AGENTTEST As MSP_EXT_NEW_AGENTTESTDataTable
    
    Private tableMSP_EXT_NEW_GetAllTests As MSP_EXT_NEW_GetAllTestsDataTable
    
    Private tableMSP_EXT_NEW_GetAllAgentTests As MSP_EXT_NEW_GetAllAgentTestsDataTable
    
    Private tableMSP_EXT_NEW_GetAllCommandResults As MSP_EXT_NEW_GetAllCommandResultsDataTable
    
    Private tableMSP_EXT_NEW_INITIALIZATION_PARAM As MSP_EXT_NEW_INITIALIZATION_PARAMDataTable
    
    Private tableMSP_EXT_NEW_PARAM As MSP_EXT_NEW_PARAMDataTable
    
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
            If (Not (ds.Tables("MSP_EXT_NEW_ASSEMBLY")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_ASSEMBLYDataTable(ds.Tables("MSP_EXT_NEW_ASSEMBLY")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_WORKFLOW")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_WORKFLOWDataTable(ds.Tables("MSP_EXT_NEW_WORKFLOW")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_WORKFLOWCOMMAND")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_WORKFLOWCOMMANDDataTable(ds.Tables("MSP_EXT_NEW_WORKFLOWCOMMAND")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_TEST")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_TESTDataTable(ds.Tables("MSP_EXT_NEW_TEST")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_COMMAND")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_COMMANDDataTable(ds.Tables("MSP_EXT_NEW_COMMAND")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_AGENT")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_AGENTDataTable(ds.Tables("MSP_EXT_NEW_AGENT")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_AGENTTEST")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_AGENTTESTDataTable(ds.Tables("MSP_EXT_NEW_AGENTTEST")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAllTests")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAllTestsDataTable(ds.Tables("MSP_EXT_NEW_GetAllTests")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAllAgentTests")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAllAgentTestsDataTable(ds.Tables("MSP_EXT_NEW_GetAllAgentTests")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAllCommandResults")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAllCommandResultsDataTable(ds.Tables("MSP_EXT_NEW_GetAllCommandResults")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_INITIALIZATION_PARAM")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_INITIALIZATION_PARAMDataTable(ds.Tables("MSP_EXT_NEW_INITIALIZATION_PARAM")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_PARAM")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_PARAMDataTable(ds.Tables("MSP_EXT_NEW_PARAM")))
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
    Public ReadOnly Property MSP_EXT_NEW_ASSEMBLY() As MSP_EXT_NEW_ASSEMBLYDataTable
        Get
            Return Me.tableMSP_EXT_NEW_ASSEMBLY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_WORKFLOW() As MSP_EXT_NEW_WORKFLOWDataTable
        Get
            Return Me.tableMSP_EXT_NEW_WORKFLOW
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_WORKFLOWCOMMAND() As MSP_EXT_NEW_WORKFLOWCOMMANDDataTable
        Get
            Return Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_TEST() As MSP_EXT_NEW_TESTDataTable
        Get
            Return Me.tableMSP_EXT_NEW_TEST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_COMMAND() As MSP_EXT_NEW_COMMANDDataTable
        Get
            Return Me.tableMSP_EXT_NEW_COMMAND
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_AGENT() As MSP_EXT_NEW_AGENTDataTable
        Get
            Return Me.tableMSP_EXT_NEW_AGENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_AGENTTEST() As MSP_EXT_NEW_AGENTTESTDataTable
        Get
            Return Me.tableMSP_EXT_NEW_AGENTTEST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetAllTests() As MSP_EXT_NEW_GetAllTestsDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetAllTests
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetAllAgentTests() As MSP_EXT_NEW_GetAllAgentTestsDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetAllAgentTests
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_GetAllCommandResults() As MSP_EXT_NEW_GetAllCommandResultsDataTable
        Get
            Return Me.tableMSP_EXT_NEW_GetAllCommandResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_INITIALIZATION_PARAM() As MSP_EXT_NEW_INITIALIZATION_PARAMDataTable
        Get
            Return Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSP_EXT_NEW_PARAM() As MSP_EXT_NEW_PARAMDataTable
        Get
            Return Me.tableMSP_EXT_NEW_PARAM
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
        Dim cln As ALTATO_Test_FrameworkDataSet = CType(MyBase.Clone,ALTATO_Test_FrameworkDataSet)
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
            If (Not (ds.Tables("MSP_EXT_NEW_ASSEMBLY")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_ASSEMBLYDataTable(ds.Tables("MSP_EXT_NEW_ASSEMBLY")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_WORKFLOW")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_WORKFLOWDataTable(ds.Tables("MSP_EXT_NEW_WORKFLOW")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_WORKFLOWCOMMAND")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_WORKFLOWCOMMANDDataTable(ds.Tables("MSP_EXT_NEW_WORKFLOWCOMMAND")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_TEST")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_TESTDataTable(ds.Tables("MSP_EXT_NEW_TEST")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_COMMAND")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_COMMANDDataTable(ds.Tables("MSP_EXT_NEW_COMMAND")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_AGENT")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_AGENTDataTable(ds.Tables("MSP_EXT_NEW_AGENT")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_AGENTTEST")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_AGENTTESTDataTable(ds.Tables("MSP_EXT_NEW_AGENTTEST")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAllTests")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAllTestsDataTable(ds.Tables("MSP_EXT_NEW_GetAllTests")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAllAgentTests")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAllAgentTestsDataTable(ds.Tables("MSP_EXT_NEW_GetAllAgentTests")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_GetAllCommandResults")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_GetAllCommandResultsDataTable(ds.Tables("MSP_EXT_NEW_GetAllCommandResults")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_INITIALIZATION_PARAM")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_INITIALIZATION_PARAMDataTable(ds.Tables("MSP_EXT_NEW_INITIALIZATION_PARAM")))
            End If
            If (Not (ds.Tables("MSP_EXT_NEW_PARAM")) Is Nothing) Then
                MyBase.Tables.Add(New MSP_EXT_NEW_PARAMDataTable(ds.Tables("MSP_EXT_NEW_PARAM")))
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
        Me.tableMSP_EXT_NEW_ASSEMBLY = CType(MyBase.Tables("MSP_EXT_NEW_ASSEMBLY"),MSP_EXT_NEW_ASSEMBLYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_ASSEMBLY) Is Nothing) Then
                Me.tableMSP_EXT_NEW_ASSEMBLY.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_WORKFLOW = CType(MyBase.Tables("MSP_EXT_NEW_WORKFLOW"),MSP_EXT_NEW_WORKFLOWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_WORKFLOW) Is Nothing) Then
                Me.tableMSP_EXT_NEW_WORKFLOW.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND = CType(MyBase.Tables("MSP_EXT_NEW_WORKFLOWCOMMAND"),MSP_EXT_NEW_WORKFLOWCOMMANDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND) Is Nothing) Then
                Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_TEST = CType(MyBase.Tables("MSP_EXT_NEW_TEST"),MSP_EXT_NEW_TESTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_TEST) Is Nothing) Then
                Me.tableMSP_EXT_NEW_TEST.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_COMMAND = CType(MyBase.Tables("MSP_EXT_NEW_COMMAND"),MSP_EXT_NEW_COMMANDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_COMMAND) Is Nothing) Then
                Me.tableMSP_EXT_NEW_COMMAND.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_AGENT = CType(MyBase.Tables("MSP_EXT_NEW_AGENT"),MSP_EXT_NEW_AGENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_AGENT) Is Nothing) Then
                Me.tableMSP_EXT_NEW_AGENT.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_AGENTTEST = CType(MyBase.Tables("MSP_EXT_NEW_AGENTTEST"),MSP_EXT_NEW_AGENTTESTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_AGENTTEST) Is Nothing) Then
                Me.tableMSP_EXT_NEW_AGENTTEST.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetAllTests = CType(MyBase.Tables("MSP_EXT_NEW_GetAllTests"),MSP_EXT_NEW_GetAllTestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetAllTests) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetAllTests.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetAllAgentTests = CType(MyBase.Tables("MSP_EXT_NEW_GetAllAgentTests"),MSP_EXT_NEW_GetAllAgentTestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetAllAgentTests) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetAllAgentTests.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_GetAllCommandResults = CType(MyBase.Tables("MSP_EXT_NEW_GetAllCommandResults"),MSP_EXT_NEW_GetAllCommandResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_GetAllCommandResults) Is Nothing) Then
                Me.tableMSP_EXT_NEW_GetAllCommandResults.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM = CType(MyBase.Tables("MSP_EXT_NEW_INITIALIZATION_PARAM"),MSP_EXT_NEW_INITIALIZATION_PARAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM) Is Nothing) Then
                Me.tableMSP_EXT_NEW_INITIALIZATION_PARAM.InitVars
            End If
        End If
        Me.tableMSP_EXT_NEW_PARAM = CType(MyBase.Tables("MSP_EXT_NEW_PARAM"),MSP_EXT_NEW_PARAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSP_EXT_NEW_PARAM) Is Nothing) Then
                Me.tableMSP_EXT_NEW_PARAM.InitVars
            End If
        End If
    End Sub
    
End Class
