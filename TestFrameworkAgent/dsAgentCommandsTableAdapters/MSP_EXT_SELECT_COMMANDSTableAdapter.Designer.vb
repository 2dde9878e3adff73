Option Strict Off
Option Explicit On

Namespace dsAgentCommandsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MSP_EXT_SELECT_COMMANDSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MSP_EXT_SELECT_COMMANDS"
            tableMapping.ColumnMappings.Add("COMMAND_UID", "COMMAND_UID")
            tableMapping.ColumnMappings.Add("USER_ACCOUNT", "USER_ACCOUNT")
            tableMapping.ColumnMappings.Add("COMMAND_STATUS", "COMMAND_STATUS")
            tableMapping.ColumnMappings.Add("COMMAND_NAME", "COMMAND_NAME")
            tableMapping.ColumnMappings.Add("PROJ_NAME", "PROJ_NAME")
            tableMapping.ColumnMappings.Add("PROJECT_ACTION", "PROJECT_ACTION")
            tableMapping.ColumnMappings.Add("PROJECT_TASKS", "PROJECT_TASKS")
            tableMapping.ColumnMappings.Add("PROJECT_RESOURCES", "PROJECT_RESOURCES")
            tableMapping.ColumnMappings.Add("PROJECT_ASSIGNMENTS", "PROJECT_ASSIGNMENTS")
            tableMapping.ColumnMappings.Add("PROJECT_START_DATE", "PROJECT_START_DATE")
            tableMapping.ColumnMappings.Add("PROJECT_END_DATE", "PROJECT_END_DATE")
            tableMapping.ColumnMappings.Add("PROJECT_VERSION_NAME", "PROJECT_VERSION_NAME")
            tableMapping.ColumnMappings.Add("TEST_UID", "TEST_UID")
            tableMapping.ColumnMappings.Add("AGENT_UID", "AGENT_UID")
            tableMapping.ColumnMappings.Add("ACTION_ORDER", "ACTION_ORDER")
            tableMapping.ColumnMappings.Add("ACTION_UID", "ACTION_UID")
            tableMapping.ColumnMappings.Add("THREAD_UID", "THREAD_UID")
            tableMapping.ColumnMappings.Add("MESSAGE", "MESSAGE")
            tableMapping.ColumnMappings.Add("DATABASE_PROFILE_UID", "DATABASE_PROFILE_UID")
            tableMapping.ColumnMappings.Add("HARDWARE_PROFILE_UID", "HARDWARE_PROFILE_UID")
            tableMapping.ColumnMappings.Add("COMMAND_START_TIME", "COMMAND_START_TIME")
            tableMapping.ColumnMappings.Add("COMMAND_END_TIME", "COMMAND_END_TIME")
            tableMapping.ColumnMappings.Add("TEST_NUMBER", "TEST_NUMBER")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "dbo.MSP_EXT_DELETE_COMMANDS"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COMMAND_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_UID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "dbo.MSP_EXT_INSERT_COMMANDS"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJ_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_ACTION", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_ACTION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_TASKS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_TASKS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_RESOURCES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_RESOURCES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_ASSIGNMENTS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_ASSIGNMENTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_START_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_START_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_END_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_END_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_VERSION_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_VERSION_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TEST_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEST_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TEST_NUMBER", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEST_NUMBER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USER_ACCOUNT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USER_ACCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AGENT_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AGENT_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTION_ORDER", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTION_ORDER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_STATUS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_STATUS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTION_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTION_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@THREAD_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "THREAD_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MESSAGE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MESSAGE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATABASE_PROFILE_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATABASE_PROFILE_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HARDWARE_PROFILE_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HARDWARE_PROFILE_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_START_TIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_START_TIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_END_TIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_END_TIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "dbo.MSP_EXT_UPDATE_COMMANDS"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJ_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_ACTION", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_ACTION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_TASKS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_TASKS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_RESOURCES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_RESOURCES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_ASSIGNMENTS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_ASSIGNMENTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_START_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_START_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_END_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_END_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJECT_VERSION_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJECT_VERSION_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TEST_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEST_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TEST_NUMBER", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEST_NUMBER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USER_ACCOUNT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USER_ACCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AGENT_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AGENT_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTION_ORDER", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTION_ORDER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_STATUS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_STATUS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTION_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTION_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@THREAD_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "THREAD_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MESSAGE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MESSAGE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATABASE_PROFILE_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATABASE_PROFILE_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HARDWARE_PROFILE_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HARDWARE_PROFILE_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_START_TIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_START_TIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_END_TIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_END_TIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COMMAND_UID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_UID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.ALTATO_Test_FrameworkConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.MSP_EXT_SELECT_COMMANDS"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USER_ACCOUNT", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "USER_ACCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMAND_STATUS", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMAND_STATUS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsAgentCommands.MSP_EXT_SELECT_COMMANDSDataTable, ByVal USER_ACCOUNT As String, ByVal COMMAND_STATUS As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (USER_ACCOUNT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USER_ACCOUNT")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USER_ACCOUNT,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(COMMAND_STATUS,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData(ByVal USER_ACCOUNT As String, ByVal COMMAND_STATUS As Integer) As dsAgentCommands.MSP_EXT_SELECT_COMMANDSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (USER_ACCOUNT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USER_ACCOUNT")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USER_ACCOUNT,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(COMMAND_STATUS,Integer)
            Dim dataTable As dsAgentCommands.MSP_EXT_SELECT_COMMANDSDataTable = New dsAgentCommands.MSP_EXT_SELECT_COMMANDSDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As dsAgentCommands.MSP_EXT_SELECT_COMMANDSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As dsAgentCommands) As Integer
            Return Me.Adapter.Update(dataSet, "MSP_EXT_SELECT_COMMANDS")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_COMMAND_UID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_COMMAND_UID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert(ByVal COMMAND_UID As System.Guid, ByVal COMMAND_NAME As String, ByVal PROJ_NAME As String, ByVal PROJECT_ACTION As String, ByVal PROJECT_TASKS As Integer, ByVal PROJECT_RESOURCES As Integer, ByVal PROJECT_ASSIGNMENTS As Integer, ByVal PROJECT_START_DATE As Date, ByVal PROJECT_END_DATE As Date, ByVal PROJECT_VERSION_NAME As String, ByVal TEST_UID As System.Guid, ByVal TEST_NUMBER As String, ByVal USER_ACCOUNT As String, ByVal AGENT_UID As System.Guid, ByVal ACTION_ORDER As Integer, ByVal COMMAND_STATUS As Integer, ByVal ACTION_UID As System.Guid, ByVal THREAD_UID As System.Guid, ByVal MESSAGE As String, ByVal DATABASE_PROFILE_UID As System.Guid, ByVal HARDWARE_PROFILE_UID As System.Guid, ByVal COMMAND_START_TIME As Date, ByVal COMMAND_END_TIME As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(COMMAND_UID,System.Guid)
            If (COMMAND_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COMMAND_NAME")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(COMMAND_NAME,String)
            End If
            If (PROJ_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROJ_NAME")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PROJ_NAME,String)
            End If
            If (PROJECT_ACTION Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROJECT_ACTION")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PROJECT_ACTION,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PROJECT_TASKS,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PROJECT_RESOURCES,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PROJECT_ASSIGNMENTS,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PROJECT_START_DATE,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PROJECT_END_DATE,Date)
            If (PROJECT_VERSION_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROJECT_VERSION_NAME")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PROJECT_VERSION_NAME,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(TEST_UID,System.Guid)
            If (TEST_NUMBER Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TEST_NUMBER,String)
            End If
            If (USER_ACCOUNT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USER_ACCOUNT")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(USER_ACCOUNT,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(AGENT_UID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(ACTION_ORDER,Integer)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(COMMAND_STATUS,Integer)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(ACTION_UID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(THREAD_UID,System.Guid)
            If (MESSAGE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MESSAGE")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MESSAGE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(DATABASE_PROFILE_UID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(HARDWARE_PROFILE_UID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(COMMAND_START_TIME,Date)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(COMMAND_END_TIME,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update(ByVal COMMAND_UID As System.Guid, ByVal COMMAND_NAME As String, ByVal PROJ_NAME As String, ByVal PROJECT_ACTION As String, ByVal PROJECT_TASKS As Integer, ByVal PROJECT_RESOURCES As Integer, ByVal PROJECT_ASSIGNMENTS As Integer, ByVal PROJECT_START_DATE As Date, ByVal PROJECT_END_DATE As Date, ByVal PROJECT_VERSION_NAME As String, ByVal TEST_UID As System.Guid, ByVal TEST_NUMBER As String, ByVal USER_ACCOUNT As String, ByVal AGENT_UID As System.Guid, ByVal ACTION_ORDER As Integer, ByVal COMMAND_STATUS As Integer, ByVal ACTION_UID As System.Guid, ByVal THREAD_UID As System.Guid, ByVal MESSAGE As String, ByVal DATABASE_PROFILE_UID As System.Guid, ByVal HARDWARE_PROFILE_UID As System.Guid, ByVal COMMAND_START_TIME As Date, ByVal COMMAND_END_TIME As Date, ByVal Original_COMMAND_UID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(COMMAND_UID,System.Guid)
            If (COMMAND_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COMMAND_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(COMMAND_NAME,String)
            End If
            If (PROJ_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROJ_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PROJ_NAME,String)
            End If
            If (PROJECT_ACTION Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROJECT_ACTION")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PROJECT_ACTION,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PROJECT_TASKS,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PROJECT_RESOURCES,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PROJECT_ASSIGNMENTS,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PROJECT_START_DATE,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PROJECT_END_DATE,Date)
            If (PROJECT_VERSION_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROJECT_VERSION_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PROJECT_VERSION_NAME,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TEST_UID,System.Guid)
            If (TEST_NUMBER Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TEST_NUMBER,String)
            End If
            If (USER_ACCOUNT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("USER_ACCOUNT")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(USER_ACCOUNT,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AGENT_UID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ACTION_ORDER,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(COMMAND_STATUS,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ACTION_UID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(THREAD_UID,System.Guid)
            If (MESSAGE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MESSAGE")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MESSAGE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DATABASE_PROFILE_UID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(HARDWARE_PROFILE_UID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(COMMAND_START_TIME,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(COMMAND_END_TIME,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_COMMAND_UID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
