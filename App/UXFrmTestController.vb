' Declares the fields of a Windows Forms window. These include labels, buttons, menu items, a
' connection-string text box, a tree view, two data grids with their text and check-box columns,
' and binding sources. Two of the binding sources share a name with a typed table adapter from the
' ALTATO_Test_FrameworkDataSetTableAdapters namespace, following the typed-dataset pattern in
' which an adapter fills a table and a binding source exposes it to controls. Alongside the
' controls, the class keeps its own state: a reflected Assembly, database server and name strings,
' a SqlConnection, and two TreeNode references.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms.TreeNode


Namespace TestFrameworkController

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<CLSCompliant(True)> _
Partial Public Class UXFrmTestController
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents lets
    ''' methods subscribe to the control's events through Handles clauses, and those subscriptions
    ''' follow the field if it is reassigned.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Check-box columns hold Boolean cell values, whereas the text-box columns around them hold
    ''' text.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each BindingSource sits between a data source and the controls bound to it, so position and
    ''' currency changes go through it rather than through the grid directly.
    ''' </summary>
    Friend WithEvents MSP_EXT_NEW_GetAllCommandResultsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed table adapter wraps the SQL commands for one table of the typed dataset and fills
    ''' that table's rows when its Fill method is called.
    ''' </summary>
    Friend WithEvents MSP_EXT_NEW_GetAllCommandResultsTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_GetAllCommandResultsTableAdapter
    Friend WithEvents menuSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtConnStr As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MSP_EXT_NEW_AGENTBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents dgUsers As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' TreeView nodes nest, so this control can show parent and child entries, such as the assembly
    ''' and class levels held by the two TreeNode fields below.
    ''' </summary>
    Friend WithEvents tvConstructors As System.Windows.Forms.TreeView
    Friend WithEvents MSP_EXT_NEW_INITIALIZATION_PARAMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_INITIALIZATION_PARAMTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_INITIALIZATION_PARAMTableAdapter
    Friend WithEvents btnSelectAllUsers As System.Windows.Forms.Button
    Friend WithEvents btnUnselectAllUsers As System.Windows.Forms.Button
    Friend WithEvents menuClearTestResults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgSessions As System.Windows.Forms.DataGridView
    Friend WithEvents UserNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MachineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartupTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SessionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MachineDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartupTimeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SessionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSaveWorkflow As System.Windows.Forms.Button

    ''' <summary>
    ''' Holds a System.Reflection.Assembly, whose types and constructors can be listed through
    ''' reflection at run time.
    ''' </summary>
    Private testDriver As System.Reflection.Assembly
    ''' <summary>
    ''' Server and database name are kept apart from the connection object, so they can be read or
    ''' shown without parsing a connection string.
    ''' </summary>
    Private dbServer As String
    Private dbName As String
    ''' <summary>
    ''' A SqlConnection must be opened before commands run on it and should be closed or disposed
    ''' when work ends.
    ''' </summary>
    Private cn As SqlConnection
    ''' <summary>
    ''' Dim at class level declares a Private field, so this and the next field have the same access
    ''' as the fields above.
    ''' </summary>
    Dim CurrentAssemblyNode As TreeNode
    Dim CurrentClassNode As TreeNode

End Class
End Namespace
