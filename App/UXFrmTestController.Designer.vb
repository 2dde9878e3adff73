Namespace TestFrameworkController
Partial Class UXFrmTestController
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSaveChanges = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuRejectChanges = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuClearTestResults = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TPTestAssemblies = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtAssemblyName = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnBrowseAssembly = New System.Windows.Forms.Button()
        Me.btnAddAssembly = New System.Windows.Forms.Button()
        Me.tvAssemblies = New System.Windows.Forms.TreeView()
        Me.btnDeleteAssembly = New System.Windows.Forms.Button()
        Me.TPWorkflow = New System.Windows.Forms.TabPage()
        Me.tvAvailableCommands = New System.Windows.Forms.TreeView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnAddCmd = New System.Windows.Forms.Button()
        Me.lbWorkflowCommands = New System.Windows.Forms.ListBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnDeleteCmd = New System.Windows.Forms.Button()
        Me.Workflows = New System.Windows.Forms.GroupBox()
        Me.txtWorkflowName = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnAddWorkflow = New System.Windows.Forms.Button()
        Me.lbWorkflows = New System.Windows.Forms.ListBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnDeleteWorkflow = New System.Windows.Forms.Button()
        Me.btnSaveWorkflow = New System.Windows.Forms.Button()
        Me.TPTest = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cbWorkflow = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtAssembly = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtClass = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tvCommands = New System.Windows.Forms.TreeView()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tvConstructors = New System.Windows.Forms.TreeView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTestName = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chkExecuteOnce = New System.Windows.Forms.CheckBox()
        Me.txtDuration = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkExecuteImmediate = New System.Windows.Forms.CheckBox()
        Me.dtpStart = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.dgSessions = New System.Windows.Forms.DataGridView()
        Me.UserNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MachineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartupTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SessionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSP_EXT_NEW_AGENTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ALTATO_Test_FrameworkDataSet = New TestFrameworkController.ALTATO_Test_FrameworkDataSet()
        Me.btnSelectAllUsers = New System.Windows.Forms.Button()
        Me.btnUnselectAllUsers = New System.Windows.Forms.Button()
        Me.btnSubmitTest = New System.Windows.Forms.Button()
        Me.TPTestResults = New System.Windows.Forms.TabPage()
        Me.MSP_EXT_NEW_GetAllTestsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSP_EXT_NEW_GetAllTestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSP_EXT_NEW_GetAllAgentTestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TPAgentConfig = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtConnStr = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgUsers = New System.Windows.Forms.DataGridView()
        Me.UserNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MachineDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartupTimeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SessionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSP_EXT_NEW_AGENTBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnUpdateAgents = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MSP_EXT_NEW_ASSEMBLYTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_ASSEMBLYTableAdapter()
        Me.MSP_EXT_NEW_WORKFLOWTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_WORKFLOWTableAdapter()
        Me.MSP_EXT_NEW_WORKFLOWCOMMANDTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_WORKFLOWCOMMANDTableAdapter()
        Me.MSP_EXT_NEW_TESTTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_TESTTableAdapter()
        Me.MSP_EXT_NEW_COMMANDTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_COMMANDTableAdapter()
        Me.MSP_EXT_NEW_PARAMTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_PARAMTableAdapter()
        Me.MSP_EXT_NEW_INITIALIZATION_PARAMTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_INITIALIZATION_PARAMTableAdapter()
        Me.MSP_EXT_NEW_AGENTTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_AGENTTableAdapter()
        Me.MSP_EXT_NEW_AGENTTESTTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_AGENTTESTTableAdapter()
        Me.MSP_EXT_NEW_GetAllTestsTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_GetAllTestsTableAdapter()
        Me.MSP_EXT_NEW_GetAllAgentTestsTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_GetAllAgentTestsTableAdapter()
        Me.MSP_EXT_NEW_GetAllCommandResultsTableAdapter = New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_GetAllCommandResultsTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TPTestAssemblies.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TPWorkflow.SuspendLayout()
        Me.Workflows.SuspendLayout()
        Me.TPTest.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.dgSessions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSP_EXT_NEW_AGENTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ALTATO_Test_FrameworkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPTestResults.SuspendLayout()
        CType(Me.MSP_EXT_NEW_GetAllTestsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSP_EXT_NEW_GetAllTestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSP_EXT_NEW_GetAllAgentTestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPAgentConfig.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSP_EXT_NEW_AGENTBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuSaveChanges, Me.menuRejectChanges, Me.menuSettings, Me.menuClearTestResults, Me.ToolStripSeparator1, Me.menuExit})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'menuSaveChanges
        '
        Me.menuSaveChanges.Name = "menuSaveChanges"
        Me.menuSaveChanges.Size = New System.Drawing.Size(180, 22)
        Me.menuSaveChanges.Text = "&Save Changes"
        '
        'menuRejectChanges
        '
        Me.menuRejectChanges.Name = "menuRejectChanges"
        Me.menuRejectChanges.Size = New System.Drawing.Size(180, 22)
        Me.menuRejectChanges.Text = "&Reject Changes"
        '
        'menuSettings
        '
        Me.menuSettings.Name = "menuSettings"
        Me.menuSettings.Size = New System.Drawing.Size(180, 22)
        Me.menuSettings.Text = "Se&ttings"
        '
        'menuClearTestResults
        '
        Me.menuClearTestResults.Name = "menuClearTestResults"
        Me.menuClearTestResults.Size = New System.Drawing.Size(180, 22)
        Me.menuClearTestResults.Text = "&Clear Test Results"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'menuExit
        '
        Me.menuExit.Name = "menuExit"
        Me.menuExit.Size = New System.Drawing.Size(180, 22)
        Me.menuExit.Text = "E&xit"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 578)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 2
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TPAgentConfig)
        Me.TabControl1.Controls.Add(Me.TPTestAssemblies)
        Me.TabControl1.Controls.Add(Me.TPWorkflow)
        Me.TabControl1.Controls.Add(Me.TPTest)
        Me.TabControl1.Controls.Add(Me.TPTestResults)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(800, 554)
        Me.TabControl1.TabIndex = 1
        '
        'TPTestAssemblies
        '
        Me.TPTestAssemblies.Controls.Add(Me.GroupBox4)
        Me.TPTestAssemblies.Controls.Add(Me.tvAssemblies)
        Me.TPTestAssemblies.Controls.Add(Me.btnDeleteAssembly)
        Me.TPTestAssemblies.Location = New System.Drawing.Point(4, 22)
        Me.TPTestAssemblies.Name = "TPTestAssemblies"
        Me.TPTestAssemblies.Padding = New System.Windows.Forms.Padding(3)
        Me.TPTestAssemblies.Size = New System.Drawing.Size(792, 528)
        Me.TPTestAssemblies.TabIndex = 0
        Me.TPTestAssemblies.Text = "Test Assemblies"
        Me.TPTestAssemblies.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.txtAssemblyName)
        Me.GroupBox4.Controls.Add(Me.btnBrowseAssembly)
        Me.GroupBox4.Controls.Add(Me.btnAddAssembly)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(766, 50)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Test Assembly"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Assembly Name"
        '
        'txtAssemblyName
        '
        Me.txtAssemblyName.Location = New System.Drawing.Point(94, 19)
        Me.txtAssemblyName.Name = "txtAssemblyName"
        Me.txtAssemblyName.Size = New System.Drawing.Size(420, 20)
        Me.txtAssemblyName.TabIndex = 0
        '
        'btnBrowseAssembly
        '
        Me.btnBrowseAssembly.Location = New System.Drawing.Point(522, 17)
        Me.btnBrowseAssembly.Name = "btnBrowseAssembly"
        Me.btnBrowseAssembly.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseAssembly.TabIndex = 1
        Me.btnBrowseAssembly.Text = "Browse..."
        Me.btnBrowseAssembly.UseVisualStyleBackColor = True
        '
        'btnAddAssembly
        '
        Me.btnAddAssembly.Enabled = False
        Me.btnAddAssembly.Location = New System.Drawing.Point(603, 17)
        Me.btnAddAssembly.Name = "btnAddAssembly"
        Me.btnAddAssembly.Size = New System.Drawing.Size(75, 23)
        Me.btnAddAssembly.TabIndex = 2
        Me.btnAddAssembly.Text = "Add"
        Me.btnAddAssembly.UseVisualStyleBackColor = True
        '
        'tvAssemblies
        '
        Me.tvAssemblies.HideSelection = False
        Me.tvAssemblies.Location = New System.Drawing.Point(12, 64)
        Me.tvAssemblies.Name = "tvAssemblies"
        Me.tvAssemblies.Size = New System.Drawing.Size(583, 446)
        Me.tvAssemblies.TabIndex = 3
        '
        'btnDeleteAssembly
        '
        Me.btnDeleteAssembly.Enabled = False
        Me.btnDeleteAssembly.Location = New System.Drawing.Point(601, 64)
        Me.btnDeleteAssembly.Name = "btnDeleteAssembly"
        Me.btnDeleteAssembly.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteAssembly.TabIndex = 4
        Me.btnDeleteAssembly.Text = "Delete"
        Me.btnDeleteAssembly.UseVisualStyleBackColor = True
        '
        'TPWorkflow
        '
        Me.TPWorkflow.Controls.Add(Me.Label15)
        Me.TPWorkflow.Controls.Add(Me.tvAvailableCommands)
        Me.TPWorkflow.Controls.Add(Me.btnAddCmd)
        Me.TPWorkflow.Controls.Add(Me.Label20)
        Me.TPWorkflow.Controls.Add(Me.lbWorkflowCommands)
        Me.TPWorkflow.Controls.Add(Me.btnUp)
        Me.TPWorkflow.Controls.Add(Me.btnDown)
        Me.TPWorkflow.Controls.Add(Me.btnDeleteCmd)
        Me.TPWorkflow.Controls.Add(Me.Workflows)
        Me.TPWorkflow.Location = New System.Drawing.Point(4, 22)
        Me.TPWorkflow.Name = "TPWorkflow"
        Me.TPWorkflow.Padding = New System.Windows.Forms.Padding(3)
        Me.TPWorkflow.Size = New System.Drawing.Size(792, 528)
        Me.TPWorkflow.TabIndex = 1
        Me.TPWorkflow.Text = "Workflows"
        Me.TPWorkflow.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Available Commands"
        '
        'tvAvailableCommands
        '
        Me.tvAvailableCommands.HideSelection = False
        Me.tvAvailableCommands.Location = New System.Drawing.Point(12, 26)
        Me.tvAvailableCommands.Name = "tvAvailableCommands"
        Me.tvAvailableCommands.Size = New System.Drawing.Size(300, 484)
        Me.tvAvailableCommands.TabIndex = 0
        '
        'btnAddCmd
        '
        Me.btnAddCmd.Enabled = False
        Me.btnAddCmd.Location = New System.Drawing.Point(320, 26)
        Me.btnAddCmd.Name = "btnAddCmd"
        Me.btnAddCmd.Size = New System.Drawing.Size(75, 23)
        Me.btnAddCmd.TabIndex = 1
        Me.btnAddCmd.Text = "Add >"
        Me.btnAddCmd.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(403, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Commands"
        '
        'lbWorkflowCommands
        '
        Me.lbWorkflowCommands.FormattingEnabled = True
        Me.lbWorkflowCommands.Location = New System.Drawing.Point(403, 26)
        Me.lbWorkflowCommands.Name = "lbWorkflowCommands"
        Me.lbWorkflowCommands.Size = New System.Drawing.Size(250, 186)
        Me.lbWorkflowCommands.TabIndex = 2
        '
        'btnUp
        '
        Me.btnUp.Enabled = False
        Me.btnUp.Location = New System.Drawing.Point(661, 26)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(75, 23)
        Me.btnUp.TabIndex = 3
        Me.btnUp.Text = "Up"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Enabled = False
        Me.btnDown.Location = New System.Drawing.Point(661, 55)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(75, 23)
        Me.btnDown.TabIndex = 4
        Me.btnDown.Text = "Down"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnDeleteCmd
        '
        Me.btnDeleteCmd.Enabled = False
        Me.btnDeleteCmd.Location = New System.Drawing.Point(661, 84)
        Me.btnDeleteCmd.Name = "btnDeleteCmd"
        Me.btnDeleteCmd.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteCmd.TabIndex = 5
        Me.btnDeleteCmd.Text = "Delete"
        Me.btnDeleteCmd.UseVisualStyleBackColor = True
        '
        'Workflows
        '
        Me.Workflows.Controls.Add(Me.Label18)
        Me.Workflows.Controls.Add(Me.txtWorkflowName)
        Me.Workflows.Controls.Add(Me.btnAddWorkflow)
        Me.Workflows.Controls.Add(Me.Label19)
        Me.Workflows.Controls.Add(Me.lbWorkflows)
        Me.Workflows.Controls.Add(Me.btnDeleteWorkflow)
        Me.Workflows.Controls.Add(Me.btnSaveWorkflow)
        Me.Workflows.Location = New System.Drawing.Point(397, 220)
        Me.Workflows.Name = "Workflows"
        Me.Workflows.Size = New System.Drawing.Size(381, 290)
        Me.Workflows.TabIndex = 6
        Me.Workflows.TabStop = False
        Me.Workflows.Text = "Workflows"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Workflow Name"
        '
        'txtWorkflowName
        '
        Me.txtWorkflowName.Location = New System.Drawing.Point(6, 34)
        Me.txtWorkflowName.Name = "txtWorkflowName"
        Me.txtWorkflowName.Size = New System.Drawing.Size(250, 20)
        Me.txtWorkflowName.TabIndex = 6
        '
        'btnAddWorkflow
        '
        Me.btnAddWorkflow.Enabled = False
        Me.btnAddWorkflow.Location = New System.Drawing.Point(264, 32)
        Me.btnAddWorkflow.Name = "btnAddWorkflow"
        Me.btnAddWorkflow.Size = New System.Drawing.Size(100, 23)
        Me.btnAddWorkflow.TabIndex = 7
        Me.btnAddWorkflow.Text = "Add Workflow"
        Me.btnAddWorkflow.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Existing Workflows"
        '
        'lbWorkflows
        '
        Me.lbWorkflows.FormattingEnabled = True
        Me.lbWorkflows.Location = New System.Drawing.Point(6, 76)
        Me.lbWorkflows.Name = "lbWorkflows"
        Me.lbWorkflows.Size = New System.Drawing.Size(250, 199)
        Me.lbWorkflows.TabIndex = 8
        '
        'btnDeleteWorkflow
        '
        Me.btnDeleteWorkflow.Enabled = False
        Me.btnDeleteWorkflow.Location = New System.Drawing.Point(264, 76)
        Me.btnDeleteWorkflow.Name = "btnDeleteWorkflow"
        Me.btnDeleteWorkflow.Size = New System.Drawing.Size(100, 23)
        Me.btnDeleteWorkflow.TabIndex = 9
        Me.btnDeleteWorkflow.Text = "Delete Workflow"
        Me.btnDeleteWorkflow.UseVisualStyleBackColor = True
        '
        'btnSaveWorkflow
        '
        Me.btnSaveWorkflow.Enabled = False
        Me.btnSaveWorkflow.Location = New System.Drawing.Point(264, 105)
        Me.btnSaveWorkflow.Name = "btnSaveWorkflow"
        Me.btnSaveWorkflow.Size = New System.Drawing.Size(100, 23)
        Me.btnSaveWorkflow.TabIndex = 10
        Me.btnSaveWorkflow.Text = "Save Workflow"
        Me.btnSaveWorkflow.UseVisualStyleBackColor = True
        '
        'TPTest
        '
        Me.TPTest.Controls.Add(Me.GroupBox5)
        Me.TPTest.Controls.Add(Me.Label24)
        Me.TPTest.Controls.Add(Me.tvCommands)
        Me.TPTest.Controls.Add(Me.Label3)
        Me.TPTest.Controls.Add(Me.tvConstructors)
        Me.TPTest.Controls.Add(Me.Label27)
        Me.TPTest.Controls.Add(Me.txtTestName)
        Me.TPTest.Controls.Add(Me.Label26)
        Me.TPTest.Controls.Add(Me.txtDescription)
        Me.TPTest.Controls.Add(Me.GroupBox6)
        Me.TPTest.Controls.Add(Me.GroupBox7)
        Me.TPTest.Controls.Add(Me.Label1)
        Me.TPTest.Controls.Add(Me.dgSessions)
        Me.TPTest.Controls.Add(Me.btnSelectAllUsers)
        Me.TPTest.Controls.Add(Me.btnUnselectAllUsers)
        Me.TPTest.Controls.Add(Me.btnSubmitTest)
        Me.TPTest.Location = New System.Drawing.Point(4, 22)
        Me.TPTest.Name = "TPTest"
        Me.TPTest.Padding = New System.Windows.Forms.Padding(3)
        Me.TPTest.Size = New System.Drawing.Size(792, 528)
        Me.TPTest.TabIndex = 2
        Me.TPTest.Text = "Test"
        Me.TPTest.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.cbWorkflow)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.txtAssembly)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.txtClass)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(766, 66)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Workflow"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(290, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Select a workflow; its assembly and class are filled in."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Workflow"
        '
        'cbWorkflow
        '
        Me.cbWorkflow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWorkflow.FormattingEnabled = True
        Me.cbWorkflow.Location = New System.Drawing.Point(64, 38)
        Me.cbWorkflow.Name = "cbWorkflow"
        Me.cbWorkflow.Size = New System.Drawing.Size(190, 21)
        Me.cbWorkflow.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(262, 41)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Assembly"
        '
        'txtAssembly
        '
        Me.txtAssembly.Location = New System.Drawing.Point(316, 38)
        Me.txtAssembly.Name = "txtAssembly"
        Me.txtAssembly.ReadOnly = True
        Me.txtAssembly.Size = New System.Drawing.Size(190, 20)
        Me.txtAssembly.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(514, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 13)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Class"
        '
        'txtClass
        '
        Me.txtClass.Location = New System.Drawing.Point(550, 38)
        Me.txtClass.Name = "txtClass"
        Me.txtClass.ReadOnly = True
        Me.txtClass.Size = New System.Drawing.Size(210, 20)
        Me.txtClass.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 74)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 13)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Commands"
        '
        'tvCommands
        '
        Me.tvCommands.Location = New System.Drawing.Point(12, 90)
        Me.tvCommands.Name = "tvCommands"
        Me.tvCommands.Size = New System.Drawing.Size(379, 148)
        Me.tvCommands.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(399, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Constructors"
        '
        'tvConstructors
        '
        Me.tvConstructors.Location = New System.Drawing.Point(399, 90)
        Me.tvConstructors.Name = "tvConstructors"
        Me.tvConstructors.Size = New System.Drawing.Size(379, 148)
        Me.tvConstructors.TabIndex = 4
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 244)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(59, 13)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "Test Name"
        '
        'txtTestName
        '
        Me.txtTestName.Location = New System.Drawing.Point(12, 260)
        Me.txtTestName.Name = "txtTestName"
        Me.txtTestName.Size = New System.Drawing.Size(379, 20)
        Me.txtTestName.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(399, 244)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 13)
        Me.Label26.TabIndex = 23
        Me.Label26.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(399, 260)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(379, 20)
        Me.txtDescription.TabIndex = 6
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkExecuteOnce)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.txtDuration)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 286)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(300, 48)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Duration"
        '
        'chkExecuteOnce
        '
        Me.chkExecuteOnce.AutoSize = True
        Me.chkExecuteOnce.Checked = True
        Me.chkExecuteOnce.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExecuteOnce.Location = New System.Drawing.Point(6, 20)
        Me.chkExecuteOnce.Name = "chkExecuteOnce"
        Me.chkExecuteOnce.Size = New System.Drawing.Size(92, 17)
        Me.chkExecuteOnce.TabIndex = 7
        Me.chkExecuteOnce.Text = "Execute Once"
        Me.chkExecuteOnce.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(120, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "Duration"
        '
        'txtDuration
        '
        Me.txtDuration.Enabled = False
        Me.txtDuration.Location = New System.Drawing.Point(175, 18)
        Me.txtDuration.Name = "txtDuration"
        Me.txtDuration.Size = New System.Drawing.Size(80, 20)
        Me.txtDuration.TabIndex = 8
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkExecuteImmediate)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.dtpStart)
        Me.GroupBox7.Location = New System.Drawing.Point(320, 286)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(352, 48)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Start"
        '
        'chkExecuteImmediate
        '
        Me.chkExecuteImmediate.AutoSize = True
        Me.chkExecuteImmediate.Checked = True
        Me.chkExecuteImmediate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExecuteImmediate.Location = New System.Drawing.Point(6, 20)
        Me.chkExecuteImmediate.Name = "chkExecuteImmediate"
        Me.chkExecuteImmediate.Size = New System.Drawing.Size(121, 17)
        Me.chkExecuteImmediate.TabIndex = 9
        Me.chkExecuteImmediate.Text = "Execute Immediately"
        Me.chkExecuteImmediate.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(140, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 13)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "Start Time"
        '
        'dtpStart
        '
        Me.dtpStart.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpStart.Enabled = False
        Me.dtpStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart.Location = New System.Drawing.Point(202, 18)
        Me.dtpStart.Name = "dtpStart"
        Me.dtpStart.Size = New System.Drawing.Size(140, 20)
        Me.dtpStart.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 340)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Agents"
        '
        'dgSessions
        '
        Me.dgSessions.AllowUserToAddRows = False
        Me.dgSessions.AllowUserToDeleteRows = False
        Me.dgSessions.AutoGenerateColumns = False
        Me.dgSessions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserNameDataGridViewTextBoxColumn, Me.MachineDataGridViewTextBoxColumn, Me.StartupTimeDataGridViewTextBoxColumn, Me.SessionDataGridViewTextBoxColumn})
        Me.dgSessions.DataSource = Me.MSP_EXT_NEW_AGENTBindingSource
        Me.dgSessions.Location = New System.Drawing.Point(12, 356)
        Me.dgSessions.Name = "dgSessions"
        Me.dgSessions.ReadOnly = True
        Me.dgSessions.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSessions.Size = New System.Drawing.Size(660, 154)
        Me.dgSessions.TabIndex = 11
        '
        'UserNameDataGridViewTextBoxColumn
        '
        Me.UserNameDataGridViewTextBoxColumn.DataPropertyName = "UserName"
        Me.UserNameDataGridViewTextBoxColumn.HeaderText = "UserName"
        Me.UserNameDataGridViewTextBoxColumn.Name = "UserNameDataGridViewTextBoxColumn"
        Me.UserNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MachineDataGridViewTextBoxColumn
        '
        Me.MachineDataGridViewTextBoxColumn.DataPropertyName = "Machine"
        Me.MachineDataGridViewTextBoxColumn.HeaderText = "Machine"
        Me.MachineDataGridViewTextBoxColumn.Name = "MachineDataGridViewTextBoxColumn"
        Me.MachineDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StartupTimeDataGridViewTextBoxColumn
        '
        Me.StartupTimeDataGridViewTextBoxColumn.DataPropertyName = "Startup Time"
        Me.StartupTimeDataGridViewTextBoxColumn.HeaderText = "Startup Time"
        Me.StartupTimeDataGridViewTextBoxColumn.Name = "StartupTimeDataGridViewTextBoxColumn"
        Me.StartupTimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SessionDataGridViewTextBoxColumn
        '
        Me.SessionDataGridViewTextBoxColumn.DataPropertyName = "Session"
        Me.SessionDataGridViewTextBoxColumn.HeaderText = "Session"
        Me.SessionDataGridViewTextBoxColumn.Name = "SessionDataGridViewTextBoxColumn"
        Me.SessionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MSP_EXT_NEW_AGENTBindingSource
        '
        Me.MSP_EXT_NEW_AGENTBindingSource.DataMember = "MSP_EXT_NEW_AGENT"
        Me.MSP_EXT_NEW_AGENTBindingSource.DataSource = Me.ALTATO_Test_FrameworkDataSet
        '
        'ALTATO_Test_FrameworkDataSet
        '
        Me.ALTATO_Test_FrameworkDataSet.DataSetName = "ALTATO_Test_FrameworkDataSet"
        Me.ALTATO_Test_FrameworkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSelectAllUsers
        '
        Me.btnSelectAllUsers.Location = New System.Drawing.Point(680, 356)
        Me.btnSelectAllUsers.Name = "btnSelectAllUsers"
        Me.btnSelectAllUsers.Size = New System.Drawing.Size(98, 23)
        Me.btnSelectAllUsers.TabIndex = 12
        Me.btnSelectAllUsers.Text = "Select All"
        Me.btnSelectAllUsers.UseVisualStyleBackColor = True
        '
        'btnUnselectAllUsers
        '
        Me.btnUnselectAllUsers.Location = New System.Drawing.Point(680, 385)
        Me.btnUnselectAllUsers.Name = "btnUnselectAllUsers"
        Me.btnUnselectAllUsers.Size = New System.Drawing.Size(98, 23)
        Me.btnUnselectAllUsers.TabIndex = 13
        Me.btnUnselectAllUsers.Text = "Unselect All"
        Me.btnUnselectAllUsers.UseVisualStyleBackColor = True
        '
        'btnSubmitTest
        '
        Me.btnSubmitTest.Location = New System.Drawing.Point(680, 487)
        Me.btnSubmitTest.Name = "btnSubmitTest"
        Me.btnSubmitTest.Size = New System.Drawing.Size(98, 23)
        Me.btnSubmitTest.TabIndex = 14
        Me.btnSubmitTest.Text = "Submit Test"
        Me.btnSubmitTest.UseVisualStyleBackColor = True
        '
        'TPTestResults
        '
        Me.TPTestResults.Controls.Add(Me.MSP_EXT_NEW_GetAllTestsDataGridView)
        Me.TPTestResults.Controls.Add(Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView)
        Me.TPTestResults.Location = New System.Drawing.Point(4, 22)
        Me.TPTestResults.Name = "TPTestResults"
        Me.TPTestResults.Padding = New System.Windows.Forms.Padding(3)
        Me.TPTestResults.Size = New System.Drawing.Size(792, 528)
        Me.TPTestResults.TabIndex = 3
        Me.TPTestResults.Text = "Test Results"
        Me.TPTestResults.UseVisualStyleBackColor = True
        '
        'MSP_EXT_NEW_GetAllTestsDataGridView
        '
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.AllowUserToAddRows = False
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.AllowUserToDeleteRows = False
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.AutoGenerateColumns = False
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn8, Me.ID})
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.DataSource = Me.MSP_EXT_NEW_GetAllTestsBindingSource
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.MultiSelect = False
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.Name = "MSP_EXT_NEW_GetAllTestsDataGridView"
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.ReadOnly = True
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.Size = New System.Drawing.Size(766, 270)
        Me.MSP_EXT_NEW_GetAllTestsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "WorkflowName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "WorkflowName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "AssemblyName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "AssemblyName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ClassName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ClassName"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DateSubmitted"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DateSubmitted"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Duration"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Duration"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "ExecuteOnce"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "ExecuteOnce"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "StartTime"
        Me.DataGridViewTextBoxColumn7.HeaderText = "StartTime"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "ExecuteImmediately"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "ExecuteImmediately"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'MSP_EXT_NEW_GetAllTestsBindingSource
        '
        Me.MSP_EXT_NEW_GetAllTestsBindingSource.DataMember = "MSP_EXT_NEW_GetAllTests"
        Me.MSP_EXT_NEW_GetAllTestsBindingSource.DataSource = Me.ALTATO_Test_FrameworkDataSet
        '
        'MSP_EXT_NEW_GetAllAgentTestsDataGridView
        '
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.AllowUserToAddRows = False
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.AllowUserToDeleteRows = False
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.AutoGenerateColumns = False
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn11})
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.DataSource = Me.MSP_EXT_NEW_GetAllAgentTestsBindingSource
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.Location = New System.Drawing.Point(12, 290)
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.Name = "MSP_EXT_NEW_GetAllAgentTestsDataGridView"
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.ReadOnly = True
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.Size = New System.Drawing.Size(766, 220)
        Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn9.HeaderText = "UserName"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "StartTime"
        Me.DataGridViewTextBoxColumn12.HeaderText = "StartTime"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "EndTime"
        Me.DataGridViewTextBoxColumn13.HeaderText = "EndTime"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "TestID"
        Me.DataGridViewTextBoxColumn11.HeaderText = "TestID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'MSP_EXT_NEW_GetAllAgentTestsBindingSource
        '
        Me.MSP_EXT_NEW_GetAllAgentTestsBindingSource.DataMember = "MSP_EXT_NEW_GetAllAgentTests"
        Me.MSP_EXT_NEW_GetAllAgentTestsBindingSource.DataSource = Me.ALTATO_Test_FrameworkDataSet
        '
        'TPAgentConfig
        '
        Me.TPAgentConfig.Controls.Add(Me.GroupBox1)
        Me.TPAgentConfig.Controls.Add(Me.Label2)
        Me.TPAgentConfig.Controls.Add(Me.dgUsers)
        Me.TPAgentConfig.Controls.Add(Me.btnUpdateAgents)
        Me.TPAgentConfig.Location = New System.Drawing.Point(4, 22)
        Me.TPAgentConfig.Name = "TPAgentConfig"
        Me.TPAgentConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.TPAgentConfig.Size = New System.Drawing.Size(792, 528)
        Me.TPAgentConfig.TabIndex = 4
        Me.TPAgentConfig.Text = "Agent Configuration"
        Me.TPAgentConfig.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtConnStr)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(766, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Connection"
        '
        'txtConnStr
        '
        Me.txtConnStr.Location = New System.Drawing.Point(6, 19)
        Me.txtConnStr.Name = "txtConnStr"
        Me.txtConnStr.ReadOnly = True
        Me.txtConnStr.Size = New System.Drawing.Size(754, 20)
        Me.txtConnStr.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Agents"
        '
        'dgUsers
        '
        Me.dgUsers.AllowUserToAddRows = False
        Me.dgUsers.AutoGenerateColumns = False
        Me.dgUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserNameDataGridViewTextBoxColumn1, Me.MachineDataGridViewTextBoxColumn1, Me.StartupTimeDataGridViewTextBoxColumn1, Me.SessionDataGridViewTextBoxColumn1})
        Me.dgUsers.DataSource = Me.MSP_EXT_NEW_AGENTBindingSource1
        Me.dgUsers.Location = New System.Drawing.Point(12, 76)
        Me.dgUsers.Name = "dgUsers"
        Me.dgUsers.Size = New System.Drawing.Size(660, 434)
        Me.dgUsers.TabIndex = 1
        '
        'UserNameDataGridViewTextBoxColumn1
        '
        Me.UserNameDataGridViewTextBoxColumn1.DataPropertyName = "UserName"
        Me.UserNameDataGridViewTextBoxColumn1.HeaderText = "UserName"
        Me.UserNameDataGridViewTextBoxColumn1.Name = "UserNameDataGridViewTextBoxColumn1"
        '
        'MachineDataGridViewTextBoxColumn1
        '
        Me.MachineDataGridViewTextBoxColumn1.DataPropertyName = "Machine"
        Me.MachineDataGridViewTextBoxColumn1.HeaderText = "Machine"
        Me.MachineDataGridViewTextBoxColumn1.Name = "MachineDataGridViewTextBoxColumn1"
        '
        'StartupTimeDataGridViewTextBoxColumn1
        '
        Me.StartupTimeDataGridViewTextBoxColumn1.DataPropertyName = "Startup Time"
        Me.StartupTimeDataGridViewTextBoxColumn1.HeaderText = "Startup Time"
        Me.StartupTimeDataGridViewTextBoxColumn1.Name = "StartupTimeDataGridViewTextBoxColumn1"
        '
        'SessionDataGridViewTextBoxColumn1
        '
        Me.SessionDataGridViewTextBoxColumn1.DataPropertyName = "Session"
        Me.SessionDataGridViewTextBoxColumn1.HeaderText = "Session"
        Me.SessionDataGridViewTextBoxColumn1.Name = "SessionDataGridViewTextBoxColumn1"
        '
        'MSP_EXT_NEW_AGENTBindingSource1
        '
        Me.MSP_EXT_NEW_AGENTBindingSource1.DataMember = "MSP_EXT_NEW_AGENT"
        Me.MSP_EXT_NEW_AGENTBindingSource1.DataSource = Me.ALTATO_Test_FrameworkDataSet
        '
        'btnUpdateAgents
        '
        Me.btnUpdateAgents.Location = New System.Drawing.Point(680, 76)
        Me.btnUpdateAgents.Name = "btnUpdateAgents"
        Me.btnUpdateAgents.Size = New System.Drawing.Size(98, 23)
        Me.btnUpdateAgents.TabIndex = 2
        Me.btnUpdateAgents.Text = "Update Agents"
        Me.btnUpdateAgents.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Assemblies (*.dll)|*.dll"
        '
        'UXFrmTestController
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "UXFrmTestController"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Framework Controller"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TPTestAssemblies.ResumeLayout(False)
        Me.TPTestAssemblies.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TPWorkflow.ResumeLayout(False)
        Me.TPWorkflow.PerformLayout()
        Me.Workflows.ResumeLayout(False)
        Me.Workflows.PerformLayout()
        Me.TPTest.ResumeLayout(False)
        Me.TPTest.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.dgSessions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSP_EXT_NEW_AGENTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALTATO_Test_FrameworkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPTestResults.ResumeLayout(False)
        CType(Me.MSP_EXT_NEW_GetAllTestsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSP_EXT_NEW_GetAllTestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSP_EXT_NEW_GetAllAgentTestsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSP_EXT_NEW_GetAllAgentTestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPAgentConfig.ResumeLayout(False)
        Me.TPAgentConfig.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSP_EXT_NEW_AGENTBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TPWorkflow As System.Windows.Forms.TabPage
    Friend WithEvents TPTestResults As System.Windows.Forms.TabPage
    Friend WithEvents ucTCWorkflow As System.Windows.Forms.TabControl
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClear_All As System.Windows.Forms.Button
    Friend WithEvents lblNew_Client As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents btnRemove_From As System.Windows.Forms.Button
    Friend WithEvents UXBtnAdd As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents lblSelected_Team As System.Windows.Forms.Label
    Friend WithEvents lblUnselected_Team As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ActionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForSelectedRoleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyWorkflowToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForSelectedRoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TPAgentConfig As System.Windows.Forms.TabPage
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnUpdateAgents As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Workflows As System.Windows.Forms.GroupBox
    Friend WithEvents btnDeleteWorkflow As System.Windows.Forms.Button
    Friend WithEvents btnAddWorkflow As System.Windows.Forms.Button
    Friend WithEvents lbWorkflows As System.Windows.Forms.ListBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtWorkflowName As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbWorkflowCommands As System.Windows.Forms.ListBox
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents TPTest As System.Windows.Forms.TabPage
    Friend WithEvents btnDeleteCmd As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TPTestAssemblies As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseAssembly As System.Windows.Forms.Button
    Friend WithEvents txtAssemblyName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnAddAssembly As System.Windows.Forms.Button
End Class
End Namespace
