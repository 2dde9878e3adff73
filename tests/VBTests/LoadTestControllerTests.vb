' The load-test console as the program starts it, shown under Xvfb, against the SQL Server stand-in
' that answers for dbhost.example (scripts/test.sh maps the name to this machine).
<TestFixture()>
Public Class LoadTestControllerTests
    Private Const Results As String = "data source=dbhost.example;initial catalog=EPM Test Framework Results;user id=sa;pwd=test"
    Private console As FrmLoadTestController

    <SetUp()>
    Public Sub OpenConsole()
        Exec("update MSP_EXT_ProjectPro set SizeProjectFile = 100, TestNumber = 1, DatabaseNumber = 1, VersionOfProjectPro = 'Project11'")
        Exec("update MSP_EXT_ServiceStatus set ServiceMustBeRunning = 1, SingleUserTest = 0")
        Exec("update MSP_EXT_LOADTESTCOUNTER set LoadTestCounter = 4, MGRCounter = 5, StopLoadAt = 10")
        Exec("delete from MSP_EXT_Concurrency_Commands")
        Exec("delete from MSP_EXT_Concurrency_Commands_completed")
        Exec("delete from MSP_EXT_Concurrency_Results")
        console = New FrmLoadTestController()
        console.Show()
    End Sub

    <TearDown()>
    Public Sub CloseConsole()
        console.Close()
    End Sub

    <Test()>
    Public Sub LoadShowsTesterAndTheDatabaseSettings()
        Assert.That(Box(Of TextBox)("TBTester").Text, Iz.EqualTo(Environment.UserName))
        Assert.That(Box(Of TextBox)("TBNumberofTasks").Text, Iz.EqualTo("100"))
        Assert.That(Box(Of TextBox)("TBTestNumber").Text, Iz.EqualTo("1"))
        Assert.That(Box(Of TextBox)("TBDBNumber").Text, Iz.EqualTo("1"))
        Assert.That(Box(Of CheckBox)("CBServiceStatus").Checked, Iz.True)
        Assert.That(Box(Of CheckBox)("CBSingleUserTest").Checked, Iz.False)
    End Sub

    <Test()>
    Public Sub UpdateForTestRunWritesSettingsTestLogAndCounter()
        Box(Of TextBox)("TBNumberofTasks").Text = "250"
        Box(Of TextBox)("TBTestNumber").Text = "7"
        Box(Of TextBox)("TBDBNumber").Text = "3"
        Box(Of TextBox)("TBConcurrencyNo").Text = "25"
        Box(Of TextBox)("TBTestDescription").Text = "nightly run"
        Box(Of Button)("BtnUpdateForTestRun").PerformClick()

        Assert.That(Row("select SizeProjectFile, TestNumber, DatabaseNumber, ProjProAction, VersionOfProjectPro from MSP_EXT_ProjectPro"),
                    Iz.EqualTo(New Object() {250, 7, 3, "Save Project Open Write Same Name", "Project11"}))
        Assert.That(Row("select TestNotes, Tester, SQLServerDescription from MSP_EXT_TestLog where TestNumber = 7 and TestDescription = 'nightly run'"),
                    Iz.EqualTo(New Object() {Box(Of TextBox)("TBTEstNotes").Text, Environment.UserName, Box(Of TextBox)("TBSQLServerDescription").Text}))
        Assert.That(Row("select LoadTestCounter, MGRCounter, StopLoadAt from MSP_EXT_LOADTESTCOUNTER"), Iz.EqualTo(New Object() {4, 0, 25}))

        ' Any state but P11 checked is sent as Project12.
        Box(Of RadioButton)("RBP12").Checked = True
        Box(Of Button)("BtnUpdateForTestRun").PerformClick()
        Assert.That(Row("select VersionOfProjectPro from MSP_EXT_ProjectPro"), Iz.EqualTo(New Object() {"Project12"}))

        ' A number of tasks that will not convert is reported, and the later steps still run.
        Dim shown As New List(Of String)
        Using answer As New Timer() With {.Interval = 200}
            AddHandler answer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                            If f.GetType().Name = "MessageBoxForm" Then
                                                shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                                f.Close()
                                            End If
                                        Next
                                    End Sub
            answer.Start()
            Box(Of TextBox)("TBNumberofTasks").Text = "many"
            Box(Of TextBox)("TBConcurrencyNo").Text = "30"
            Box(Of Button)("BtnUpdateForTestRun").PerformClick()
        End Using
        Assert.That(shown.Count, Iz.EqualTo(1))
        Assert.That(shown(0), Does.Contain("Conversion failed"))
        Assert.That(Row("select SizeProjectFile from MSP_EXT_ProjectPro"), Iz.EqualTo(New Object() {250}))
        Assert.That(Row("select StopLoadAt from MSP_EXT_LOADTESTCOUNTER"), Iz.EqualTo(New Object() {30}))
    End Sub

    <Test()>
    Public Sub UpdateServiceStatusWritesBothBoxes()
        Box(Of CheckBox)("CBServiceStatus").Checked = False
        Box(Of CheckBox)("CBSingleUserTest").Checked = True
        Box(Of Button)("BtnUpdateServiceStatus").PerformClick()

        Assert.That(Row("select ServiceMustBeRunning, SingleUserTest from MSP_EXT_ServiceStatus"), Iz.EqualTo(New Object() {False, True}))
    End Sub

    <Test()>
    Public Sub ClearCommandTableEmptiesTheQueueAndZeroesBothCounters()
        QueueCommands()
        Box(Of Button)("BtnClearCommandTable").PerformClick()

        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands"), Iz.EqualTo(New Object() {0}))
        Assert.That(Row("select LoadTestCounter, MGRCounter, StopLoadAt from MSP_EXT_LOADTESTCOUNTER"), Iz.EqualTo(New Object() {0, 0, 10}))
    End Sub

    <Test()>
    Public Sub ReplaySetsEveryQueuedCommandBackToWaiting()
        QueueCommands()
        Box(Of Button)("BtnReplay").PerformClick()

        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands where status = 0"), Iz.EqualTo(New Object() {2}))
    End Sub

    <Test()>
    Public Sub ForceAdminUsernameRewritesEveryQueuedCommand()
        QueueCommands()
        Box(Of Button)("BtnForceAdminUsername").PerformClick()

        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands where username = 'administrator'"), Iz.EqualTo(New Object() {2}))
    End Sub

    <Test()>
    Public Sub AcceptTransactionsMovesOnlyTheTypedTestsCompletedCommandsToResults()
        FinishCommands()
        Box(Of TextBox)("TBTestNumber").Text = "7"
        Box(Of Button)("BtnAcceptTransactions").PerformClick()

        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Results where TestNumber = 7"), Iz.EqualTo(New Object() {1}))
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands_completed"), Iz.EqualTo(New Object() {1}))
    End Sub

    <Test()>
    Public Sub ClearForTestNumberKeepsHistoryUnlessItIsIncluded()
        QueueCommands()
        FinishCommands()
        Exec("insert into MSP_EXT_Concurrency_Results (CommandID, TestNumber, username) values (1, 7, 'u1')")
        Box(Of TextBox)("TBTestNumber").Text = "7"

        Box(Of Button)("BtnClearForTestNumber").PerformClick()
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands where TestNumber = 7"), Iz.EqualTo(New Object() {0}))
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands where TestNumber = 8"), Iz.EqualTo(New Object() {1}))
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands_completed where TestNumber = 7"), Iz.EqualTo(New Object() {1}))
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Results where TestNumber = 7"), Iz.EqualTo(New Object() {1}))

        Box(Of CheckBox)("CBIncludeHistory").Checked = True
        Box(Of Button)("BtnClearForTestNumber").PerformClick()
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands_completed where TestNumber = 7"), Iz.EqualTo(New Object() {0}))
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Results where TestNumber = 7"), Iz.EqualTo(New Object() {0}))
        Assert.That(Row("select count(*) from MSP_EXT_Concurrency_Commands_completed where TestNumber = 8"), Iz.EqualTo(New Object() {1}))
    End Sub

    Private Sub QueueCommands()
        Exec("insert into MSP_EXT_Concurrency_Commands (TestNumber, username, CommandName, status) values (7, 'u1', 'Open', 2)")
        Exec("insert into MSP_EXT_Concurrency_Commands (TestNumber, username, CommandName, status) values (8, 'u2', 'Save', 1)")
    End Sub

    Private Sub FinishCommands()
        Exec("insert into MSP_EXT_Concurrency_Commands_completed (CommandID, TestNumber, username, CommandName) values (1, 7, 'u1', 'Open')")
        Exec("insert into MSP_EXT_Concurrency_Commands_completed (CommandID, TestNumber, username, CommandName) values (2, 8, 'u2', 'Save')")
    End Sub

    Private Function Box(Of T As Control)(ByVal name As String) As T
        Return CType(console.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Exec(ByVal sql As String)
        Using cn As New SqlConnection(Results), cmd As New SqlCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Row(ByVal sql As String) As Object()
        Using cn As New SqlConnection(Results), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Using reader As SqlDataReader = cmd.ExecuteReader()
                reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function
End Class
