' The work of each tab of the controller's window, as the program creates it (under Xvfb), against
' the SQL Server stand-in. Message boxes, the parameter dialog and the file dialog are modal: a
' timer answers them while they are open and keeps the text of each message box shown.
<TestFixture()>
Public Class ControllerTabTests
    ' The window's own connection string.
    Private ReadOnly Db As String = System.Configuration.ConfigurationManager.ConnectionStrings("My.MySettings.ALTATO_Test_FrameworkConnectionString").ConnectionString
    Private ReadOnly Session1 As New Guid("11111111-1111-1111-1111-111111111111")
    Private ReadOnly Session2 As New Guid("22222222-2222-2222-2222-222222222222")
    Private copied As New List(Of String)
    Private frm As Form
    Private WithEvents answer As Timer
    Private messages As List(Of String)
    Private paramDialogs As List(Of String)
    Private paramValues As Queue(Of String)
    Private pickFile As String

    ' Test assemblies load from the program's folder, which is the running executable's.
    <OneTimeSetUp()>
    Public Sub CopyTestAssembliesToTheProgramsFolder()
        Dim appDir As String = IO.Path.GetDirectoryName(Application.ExecutablePath)
        For Each name As String In New String() {"ProjectServerTests.dll", "BriraRaExample.dll", "VBTests.dll"}
            Dim target As String = IO.Path.Combine(appDir, name)
            IO.File.Copy(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, name), target, True)
            copied.Add(target)
        Next
    End Sub

    <OneTimeTearDown()>
    Public Sub RemoveCopies()
        For Each f As String In copied
            IO.File.Delete(f)
        Next
    End Sub

    <SetUp()>
    Public Sub EmptyTablesAndTwoAgents()
        For Each table As String In New String() {"ASSEMBLY", "WORKFLOW", "WORKFLOWCOMMAND", "TEST", "COMMAND", "PARAM", "INITIALIZATION_PARAM", "AGENT", "AGENTTEST"}
            Exec("delete from MSP_EXT_NEW_" & table)
        Next
        Exec("insert into MSP_EXT_NEW_AGENT (Session, Machine, UserName, [Startup Time]) values (@p0, 'm1', 'alice', getdate())", Session1)
        Exec("insert into MSP_EXT_NEW_AGENT (Session, Machine, UserName, [Startup Time]) values (@p0, 'm2', 'bob', getdate())", Session2)
        messages = New List(Of String)
        paramDialogs = New List(Of String)
        paramValues = New Queue(Of String)
        answer = New Timer() With {.Interval = 100}
        answer.Start()
    End Sub

    <TearDown()>
    Public Sub CloseTheWindow()
        answer.Dispose()
        CloseWindow(frm)
    End Sub

    <Test()>
    Public Sub AssembliesAreBrowsedAddedDeletedAndSaved()
        Open("TPTestAssemblies")
        pickFile = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "ProjectServerTests.dll")
        Ctl(Of Button)("btnBrowseAssembly").PerformClick()
        Assert.That(Ctl(Of TextBox)("txtAssemblyName").Text, Iz.EqualTo("ProjectServerTests.dll"))
        Ctl(Of Button)("btnAddAssembly").PerformClick()
        AddAssembly("BriraRaExample.dll")

        Dim tv As TreeView = Ctl(Of TreeView)("tvAssemblies")
        Assert.That(tv.Nodes(0).Nodes(0).Text, Iz.EqualTo("ProjectServerTests.ProjectServer2003ProjPro"))
        Assert.That(Texts(tv.Nodes(0).Nodes(0).Nodes), Iz.EqualTo(New String() {"Method4()", "Method5()", "Method6()"}))
        Assert.That(tv.Nodes(1).Nodes(0).Text, Iz.EqualTo("BriraRaExample.OrderTests"))

        ' The example is deleted before it was ever saved.
        tv.SelectedNode = tv.Nodes(1)
        Ctl(Of Button)("btnDeleteAssembly").PerformClick()
        Click(frm, "menuSaveChanges")
        Assert.That(messages, Iz.Empty)
        Assert.That(Column("select Name from MSP_EXT_NEW_ASSEMBLY"), Iz.EqualTo(New Object() {"ProjectServerTests.dll"}))
    End Sub

    <Test()>
    Public Sub AddRefusesDuplicatesMissingFilesAndClassesWithoutDisposeOrWithTwoConstructors()
        Open("TPTestAssemblies")
        AddAssembly("ProjectServerTests.dll")
        AddAssembly("ProjectServerTests.dll")
        AddAssembly("Missing.dll")
        AddAssembly("VBTests.dll")

        Assert.That(messages(0), Iz.EqualTo("ProjectServerTests.dll is already in the list of test assemblies."))
        Assert.That(messages(1), Does.StartWith("Could not load "))
        Assert.That(messages.GetRange(2, 2), Iz.EquivalentTo(New String() {
            "The class VBTests.TwoConstructors contains more than 1 public constructor.",
            "The class VBTests.NoDispose does not contain a Dispose method. Test classes should be derived from IDisposable."}))
        Assert.That(messages(4), Iz.EqualTo("No classes with the WWCOETF attribute were found in VBTests.dll."))
        Assert.That(Texts(Ctl(Of TreeView)("tvAssemblies").Nodes), Iz.EqualTo(New String() {"ProjectServerTests.dll"}))
        Click(frm, "menuSaveChanges")
        Assert.That(Column("select Name from MSP_EXT_NEW_ASSEMBLY"), Iz.EqualTo(New Object() {"ProjectServerTests.dll"}))
    End Sub

    <Test()>
    Public Sub WorkflowsAreBuiltAddedEditedAndDeleted()
        Exec("insert into MSP_EXT_NEW_ASSEMBLY (Name, FullName) values ('ProjectServerTests.dll', 'ProjectServerTests.dll')")
        Open("TPWorkflow")
        Dim cmds As TreeNodeCollection = Ctl(Of TreeView)("tvAvailableCommands").Nodes(0).Nodes(0).Nodes
        Dim list As ListBox = Ctl(Of ListBox)("lbWorkflowCommands")
        PickCommand(cmds(0))
        Ctl(Of TreeView)("tvAvailableCommands").SelectedNode = cmds(1)
        Invoke(frm, "tvAvailableCommands_DoubleClick", Nothing, EventArgs.Empty)
        PickCommand(cmds(2))
        list.SelectedIndex = 2
        Ctl(Of Button)("btnUp").PerformClick()
        list.SelectedIndex = 1
        Ctl(Of Button)("btnDeleteCmd").PerformClick()
        list.SelectedIndex = 0
        Ctl(Of Button)("btnDown").PerformClick()
        Assert.That(Texts(list.Items), Iz.EqualTo(New String() {"Method5", "Method4"}))
        AddWorkflow("Nightly")
        ' The list is emptied while a command is selected; with nothing left to select, Delete is off.
        Assert.That(Ctl(Of Button)("btnDeleteCmd").Enabled, Iz.False)
        PickCommand(cmds(0))
        AddWorkflow("Smoke")
        Click(frm, "menuSaveChanges")
        Assert.That(Column("select CommandName from MSP_EXT_NEW_WORKFLOWCOMMAND where Name = 'Nightly' order by ID"), Iz.EqualTo(New Object() {"Method5", "Method4"}))
        Assert.That(Column("select ClassName from MSP_EXT_NEW_WORKFLOW where Name = 'Smoke'"), Iz.EqualTo(New Object() {"ProjectServerTests.ProjectServer2003ProjPro"}))

        ' Nightly is deleted, then Smoke is edited before saving: the deleted row is passed over.
        Ctl(Of ListBox)("lbWorkflows").SelectedItem = "Nightly"
        Ctl(Of Button)("btnDeleteWorkflow").PerformClick()
        Assert.That(Ctl(Of ListBox)("lbWorkflows").SelectedItem, Iz.EqualTo("Smoke"))
        PickCommand(cmds(1))
        Ctl(Of Button)("btnSaveWorkflow").PerformClick()
        Click(frm, "menuSaveChanges")
        Assert.That(messages, Iz.Empty)
        Assert.That(Column("select Name from MSP_EXT_NEW_WORKFLOW"), Iz.EqualTo(New Object() {"Smoke"}))
        Assert.That(Column("select CommandName from MSP_EXT_NEW_WORKFLOWCOMMAND order by ID"), Iz.EqualTo(New Object() {"Method4", "Method5"}))
    End Sub

    <Test()>
    Public Sub AWorkflowNeedsANewNameCommandsAndItsAssembly()
        Exec("insert into MSP_EXT_NEW_ASSEMBLY (Name, FullName) values ('ProjectServerTests.dll', 'ProjectServerTests.dll')")
        OrdersWorkflow()
        Exec("insert into MSP_EXT_NEW_WORKFLOW (Name, AssemblyName, ClassName) values ('Old', 'Gone.dll', 'Gone.Tests')")
        Exec("insert into MSP_EXT_NEW_WORKFLOWCOMMAND (Name, CommandName) values ('Old', 'Run')")
        Open("TPWorkflow")
        PickCommand(Ctl(Of TreeView)("tvAvailableCommands").Nodes(0).Nodes(0).Nodes(0))
        AddWorkflow("Smoke")
        PickCommand(Ctl(Of TreeView)("tvAvailableCommands").Nodes(0).Nodes(0).Nodes(0))
        AddWorkflow("Smoke")
        Ctl(Of ListBox)("lbWorkflowCommands").Items.Clear()
        AddWorkflow("Empty")
        ' A saved workflow added under a new name keeps its own assembly and class.
        Ctl(Of ListBox)("lbWorkflows").SelectedItem = "Orders"
        AddWorkflow("Orders copy")
        Ctl(Of ListBox)("lbWorkflows").SelectedItem = "Old"
        AddWorkflow("Old copy")
        Assert.That(messages, Iz.EqualTo(New String() {"Smoke is already used as a workflow name.  Select another one.",
                                                       "The Empty workflow does not contain any commands.",
                                                       "The assembly or class of the Old copy workflow is not in the available commands."}))
        Assert.That(Texts(Ctl(Of ListBox)("lbWorkflows").Items), Iz.EqualTo(New String() {"Orders", "Old", "Smoke", "Orders copy"}))
        Click(frm, "menuSaveChanges")
        Assert.That(Row("select AssemblyName, ClassName from MSP_EXT_NEW_WORKFLOW where Name = 'Orders copy'"),
                    Iz.EqualTo(New Object() {"BriraRaExample.dll", "BriraRaExample.OrderTests"}))
    End Sub

    <Test()>
    Public Sub ATestWithEditedParametersIsSubmittedForTwoSessions()
        OrdersWorkflow()
        Open("TPTest")
        Ctl(Of ComboBox)("cbWorkflow").SelectedItem = "Orders"
        Dim commands As TreeView = Ctl(Of TreeView)("tvCommands")
        Dim constructors As TreeView = Ctl(Of TreeView)("tvConstructors")
        Assert.That(Texts(commands.Nodes), Iz.EqualTo(New String() {
            "PlaceOrder(customer as System.String, quantity as System.Int32, rush as System.Boolean)", "CancelOrder(orderId as System.Int32)"}))
        Assert.That(Texts(commands.Nodes(0).Nodes), Iz.EqualTo(New String() {"customer=", "quantity=1", "rush=False"}))
        Assert.That(Texts(constructors.Nodes), Iz.EqualTo(New String() {"Initialize(server as System.String)"}))
        Assert.That(Texts(constructors.Nodes(0).Nodes), Iz.EqualTo(New String() {"server=localhost"}))

        EditParam(constructors, constructors.Nodes(0).Nodes(0), "srv1")
        EditParam(commands, commands.Nodes(0).Nodes(0), "ACME")
        EditParam(commands, commands.Nodes(0).Nodes(2), "True")
        Assert.That(paramDialogs, Iz.EqualTo(New String() {"server System.String required", "customer System.String required", "rush System.Boolean check box"}))
        Assert.That(Texts(commands.Nodes(0).Nodes), Iz.EqualTo(New String() {"customer=ACME", "quantity=1", "rush=True"}))

        Ctl(Of TextBox)("txtTestName").Text = "Nightly orders"
        Ctl(Of Button)("btnSelectAllUsers").PerformClick()
        Ctl(Of Button)("btnSubmitTest").PerformClick()

        Assert.That(messages, Iz.Empty)
        Assert.That(Row("select WorkflowName, AssemblyName, ClassName, ExecuteOnce from MSP_EXT_NEW_TEST where Name = 'Nightly orders'"),
                    Iz.EqualTo(New Object() {"Orders", "BriraRaExample.dll", "BriraRaExample.OrderTests", True}))
        Assert.That(Column("select Name from MSP_EXT_NEW_COMMAND order by Sequence"), Iz.EqualTo(New Object() {"PlaceOrder", "CancelOrder"}))
        Assert.That(Column("select Value from MSP_EXT_NEW_PARAM order by CommandSequence, Sequence"), Iz.EqualTo(New Object() {"ACME", "1", "True", "100"}))
        Assert.That(Row("select Name, Type, Value from MSP_EXT_NEW_INITIALIZATION_PARAM"), Iz.EqualTo(New Object() {"server", "System.String", "srv1"}))
        Assert.That(Column("select Session from MSP_EXT_NEW_AGENTTEST where TestName = 'Nightly orders'"), Iz.EquivalentTo(New Object() {Session1, Session2}))
    End Sub

    <Test()>
    Public Sub SubmitRefusesEachMissingField()
        OrdersWorkflow()
        Open("TPTest")
        Ctl(Of TextBox)("txtTestName").Text = ""
        Submit()
        Ctl(Of TextBox)("txtTestName").Text = "T"
        Submit()
        Ctl(Of ComboBox)("cbWorkflow").SelectedItem = "Orders"
        Ctl(Of CheckBox)("chkExecuteOnce").Checked = False
        Ctl(Of TextBox)("txtDuration").Text = ""
        Submit()
        Ctl(Of TextBox)("txtDuration").Text = "1.5"
        Submit()
        Ctl(Of TextBox)("txtDuration").Text = "5"
        Ctl(Of Button)("btnUnselectAllUsers").PerformClick()
        Submit()
        Ctl(Of Button)("btnSelectAllUsers").PerformClick()
        ' A required value the user has cleared.
        Dim constructors As TreeView = Ctl(Of TreeView)("tvConstructors")
        EditParam(constructors, constructors.Nodes(0).Nodes(0), "")
        Submit()
        EditParam(constructors, constructors.Nodes(0).Nodes(0), "srv1")
        Submit()

        Assert.That(messages, Iz.EqualTo(New String() {"Test name is required.", "Workflow name is required.",
            "Duration is required if Execute Once is not checked.", "Duration must be a whole number.", "At least one test user must be selected.",
            "The initializer parameter value for server must be entered.",
            "The parameter value for customer in PlaceOrder(customer as System.String, quantity as System.Int32, rush as System.Boolean) must be entered."}))
        Assert.That(Row("select count(*) from MSP_EXT_NEW_TEST"), Iz.EqualTo(New Object() {0}))
    End Sub

    <Test()>
    Public Sub TestResultsListTheTestsAndOnlyTheSelectedTestsAgentTests()
        Open("TPAgentConfig")
        ' Submitted after the window opened, as by another controller.
        Exec("insert into MSP_EXT_NEW_TEST (Name, WorkflowName) values ('T1', 'W')")
        Exec("insert into MSP_EXT_NEW_TEST (Name, WorkflowName) values ('T2', 'W')")
        Exec("insert into MSP_EXT_NEW_AGENTTEST (TestName, Session) values ('T1', @p0)", Session1)
        Exec("insert into MSP_EXT_NEW_AGENTTEST (TestName, Session) values ('T2', @p0)", Session1)
        Exec("insert into MSP_EXT_NEW_AGENTTEST (TestName, Session) values ('T2', @p0)", Session2)
        Tab("TPTestResults")
        Dim tests As DataGridView = Ctl(Of DataGridView)("MSP_EXT_NEW_GetAllTestsDataGridView")
        Dim agentTests As DataGridView = Ctl(Of DataGridView)("MSP_EXT_NEW_GetAllAgentTestsDataGridView")
        Assert.That(tests.Rows.Count, Iz.EqualTo(2))

        tests.CurrentCell = tests.Rows(1).Cells(0)
        Assert.That(agentTests.Rows.Count, Iz.EqualTo(2))
        tests.CurrentCell = tests.Rows(0).Cells(0)
        Assert.That(agentTests.Rows.Count, Iz.EqualTo(1))
        Assert.That(CType(agentTests.Rows(0).DataBoundItem, DataRowView)("UserName"), Iz.EqualTo("alice"))
    End Sub

    <Test()>
    Public Sub UpdateAgentsShowsASessionStartedAfterTheWindowOpened()
        Open("TPAgentConfig")
        Exec("insert into MSP_EXT_NEW_AGENT (Session, Machine, UserName, [Startup Time]) values (@p0, 'm3', 'carol', getdate())", Guid.NewGuid)
        Ctl(Of Button)("btnUpdateAgents").PerformClick()
        Assert.That(Ctl(Of DataGridView)("dgUsers").Rows.Count, Iz.EqualTo(3))
        Assert.That(Ctl(Of DataGridView)("dgSessions").Rows.Count, Iz.EqualTo(3))
    End Sub

    ' Answers whatever modal window is open: a message box is noted and closed, the parameter
    ' dialog gets the next queued value, the file dialog gets pickFile.
    Private Sub answer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.GetType().Name = "MessageBoxForm" Then
                messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                f.Close()
            ElseIf TypeOf f Is TestFrameworkController.CmdParams Then
                Dim p As TestFrameworkController.CmdParams = CType(f, TestFrameworkController.CmdParams)
                paramDialogs.Add(Member(Of TextBox)(p, "txtName").Text & " " & Member(Of TextBox)(p, "txtType").Text & " " & If(p.IsBool, "check box", If(p.Required, "required", "optional")))
                If p.IsBool Then Member(Of CheckBox)(p, "chkValue").Checked = CBool(paramValues.Peek()) Else Member(Of TextBox)(p, "txtValue").Text = paramValues.Peek()
                paramValues.Dequeue()
                Member(Of Button)(p, "OK").PerformClick()
            ElseIf f.GetType().Name = "DialogForm" Then
                Dim dlg As OpenFileDialog = Member(Of OpenFileDialog)(frm, "OpenFileDialog1")
                Member(Of ComboBox)(dlg, "fileNameComboBox").Text = pickFile
                Member(Of Button)(dlg, "openSaveButton").PerformClick()
            End If
        Next
    End Sub

    Private Sub Open(ByVal page As String)
        frm = OpenWindow()
        Tab(page)
    End Sub

    Private Sub Tab(ByVal page As String)
        Ctl(Of TabControl)("TabControl1").SelectedTab = Ctl(Of TabPage)(page)
        Application.DoEvents()
    End Sub

    Private Function Ctl(Of T)(ByVal name As String) As T
        Return Member(Of T)(frm, name)
    End Function

    Private Sub AddAssembly(ByVal name As String)
        Ctl(Of TextBox)("txtAssemblyName").Text = name
        Ctl(Of Button)("btnAddAssembly").PerformClick()
    End Sub

    Private Sub PickCommand(ByVal node As TreeNode)
        Ctl(Of TreeView)("tvAvailableCommands").SelectedNode = node
        Ctl(Of Button)("btnAddCmd").PerformClick()
    End Sub

    Private Sub AddWorkflow(ByVal name As String)
        Ctl(Of TextBox)("txtWorkflowName").Text = name
        Ctl(Of Button)("btnAddWorkflow").PerformClick()
    End Sub

    ' Clicking a parameter node opens the parameter dialog, answered with value.
    Private Sub EditParam(ByVal tv As TreeView, ByVal node As TreeNode, ByVal value As String)
        paramValues.Enqueue(value)
        tv.SelectedNode = node
        Application.DoEvents()
    End Sub

    Private Sub Submit()
        Ctl(Of Button)("btnSubmitTest").PerformClick()
    End Sub

    ' The example assembly's class with a two-command workflow, saved before the window opens.
    Private Sub OrdersWorkflow()
        Exec("insert into MSP_EXT_NEW_ASSEMBLY (Name, FullName) values ('BriraRaExample.dll', 'BriraRaExample.dll')")
        Exec("insert into MSP_EXT_NEW_WORKFLOW (Name, AssemblyName, ClassName, FullAssemblyName) values ('Orders', 'BriraRaExample.dll', 'BriraRaExample.OrderTests', 'BriraRaExample.dll')")
        Exec("insert into MSP_EXT_NEW_WORKFLOWCOMMAND (Name, CommandName) values ('Orders', 'PlaceOrder')")
        Exec("insert into MSP_EXT_NEW_WORKFLOWCOMMAND (Name, CommandName) values ('Orders', 'CancelOrder')")
    End Sub

    Private Shared Function Texts(ByVal items As IEnumerable) As String()
        Return items.Cast(Of Object)().Select(Function(o) If(TypeOf o Is TreeNode, CType(o, TreeNode).Text, o.ToString())).ToArray()
    End Function

    Private Sub Exec(ByVal sql As String, ByVal ParamArray args() As Object)
        Using cn As New SqlClient.SqlConnection(Db), cmd As New SqlClient.SqlCommand(sql, cn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Row(ByVal sql As String) As Object()
        Dim rows As List(Of Object()) = Query(sql)
        Return If(rows.Count = 0, Nothing, rows(0))
    End Function

    Private Function Column(ByVal sql As String) As Object()
        Return Query(sql).Select(Function(r) r(0)).ToArray()
    End Function

    Private Function Query(ByVal sql As String) As List(Of Object())
        Dim rows As New List(Of Object())
        Using cn As New SqlClient.SqlConnection(Db), cmd As New SqlClient.SqlCommand(sql, cn)
            cn.Open()
            Using reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    rows.Add(values)
                Loop
            End Using
        End Using
        Return rows
    End Function
End Class

' Classes the controller must refuse when VBTests.dll is added as a test assembly.
<BriraRa.WWCOETFClass()>
Public Class NoDispose
    Public Sub Run()
    End Sub
End Class

<BriraRa.WWCOETFClass()>
Public Class TwoConstructors
    Implements IDisposable
    Public Sub New()
    End Sub
    Public Sub New(ByVal server As String)
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
