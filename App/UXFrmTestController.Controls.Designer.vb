Namespace TestFrameworkController
Partial Class UXFrmTestController
    Inherits System.Windows.Forms.Form

    Friend WithEvents tvAssemblies As System.Windows.Forms.TreeView
    Friend WithEvents ALTATO_Test_FrameworkDataSet As TestFrameworkController.ALTATO_Test_FrameworkDataSet
    Friend WithEvents MSP_EXT_NEW_ASSEMBLYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_ASSEMBLYTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_ASSEMBLYTableAdapter
    Friend WithEvents btnDeleteAssembly As System.Windows.Forms.Button
    Friend WithEvents tvAvailableCommands As System.Windows.Forms.TreeView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnAddCmd As System.Windows.Forms.Button
    Friend WithEvents MSP_EXT_NEW_WORKFLOWBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_WORKFLOWTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_WORKFLOWTableAdapter
    Friend WithEvents MSP_EXT_NEW_WORKFLOWCOMMANDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_WORKFLOWCOMMANDTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_WORKFLOWCOMMANDTableAdapter
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveChanges As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuRejectChanges As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbWorkflow As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtClass As System.Windows.Forms.TextBox
    Friend WithEvents txtAssembly As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tvCommands As System.Windows.Forms.TreeView
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkExecuteOnce As System.Windows.Forms.CheckBox
    Friend WithEvents txtDuration As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnSubmitTest As System.Windows.Forms.Button
    Friend WithEvents chkExecuteImmediate As System.Windows.Forms.CheckBox
    Friend WithEvents dtpStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtTestName As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents MSP_EXT_NEW_TESTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_TESTTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_TESTTableAdapter
    Friend WithEvents MSP_EXT_NEW_COMMANDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_COMMANDTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_COMMANDTableAdapter
    Friend WithEvents MSP_EXT_NEW_PARAMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_PARAMTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_PARAMTableAdapter
    Friend WithEvents MSP_EXT_NEW_AGENTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_AGENTTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_AGENTTableAdapter
    Friend WithEvents MSP_EXT_NEW_AGENTTESTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_AGENTTESTTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_AGENTTESTTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MSP_EXT_NEW_GetAllTestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_GetAllTestsTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_GetAllTestsTableAdapter
    Friend WithEvents MSP_EXT_NEW_GetAllTestsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MSP_EXT_NEW_GetAllAgentTestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSP_EXT_NEW_GetAllAgentTestsTableAdapter As TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_GetAllAgentTestsTableAdapter
    Friend WithEvents MSP_EXT_NEW_GetAllAgentTestsDataGridView As System.Windows.Forms.DataGridView
End Class
End Namespace
