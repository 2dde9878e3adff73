' The agent library's commands through its TableAdapter, against the SQL Server stand-in on 127.0.0.1
' (App.config's connection string, given to the library's My.Settings, which on Mono under NUnit
' does not read the test assembly's config file).
<TestFixture()>
Public Class AgentCommandsTests
    Private adapter As TestFrameworkAgent.dsAgentCommandsTableAdapters.MSP_EXT_SELECT_COMMANDSTableAdapter
    Private user As String

    <SetUp()>
    Public Sub NewUser()
        Dim settings As System.Configuration.ApplicationSettingsBase = GetType(TestFrameworkAgent.dsAgentCommands).Assembly.GetType("TestFrameworkAgent.My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing)
        settings("ALTATO_Test_FrameworkConnectionString") = System.Configuration.ConfigurationManager.ConnectionStrings("TestFrameworkAgent.My.MySettings.ALTATO_Test_FrameworkConnectionString").ConnectionString
        adapter = New TestFrameworkAgent.dsAgentCommandsTableAdapters.MSP_EXT_SELECT_COMMANDSTableAdapter()
        user = "TEST\agent-" & Guid.NewGuid.ToString("N").Substring(0, 8)
    End Sub

    Private Function Add(ByVal account As String, ByVal status As Integer, ByVal order As Integer) As Guid
        Dim uid As Guid = Guid.NewGuid
        adapter.Insert(uid, "Command" & order, "Project", "Create", 1, 2, 3, #1/2/2024#, #1/3/2024#, "Published", Guid.NewGuid, Nothing,
                       account, Guid.NewGuid, order, status, Guid.NewGuid, Guid.NewGuid, "Queued", Guid.NewGuid, Guid.NewGuid, #1/2/2024 10:00:00 AM#, #1/2/2024 11:00:00 AM#)
        Return uid
    End Function

    <Test()>
    Public Sub CommandsAreWrittenReadChangedAndDeleted()
        Dim first As Guid = Add(user, 0, 1)
        Dim second As Guid = Add(user, 0, 2)
        Dim waiting = adapter.GetData(user, 0)
        Assert.That(waiting.Count, Iz.EqualTo(2))
        Assert.That(waiting.FindByCOMMAND_UID(second), Iz.Not.Null)
        Assert.That(waiting.FindByCOMMAND_UID(first).PROJ_NAME, Iz.EqualTo("Project"))
        Assert.That(waiting.FindByCOMMAND_UID(first).IsTEST_NUMBERNull, Iz.True)

        waiting.FindByCOMMAND_UID(first).COMMAND_STATUS = 1
        waiting.FindByCOMMAND_UID(first).MESSAGE = "Finished"
        Assert.That(adapter.Update(waiting), Iz.EqualTo(1))
        Dim done = adapter.GetData(user, 1)
        Assert.That(done.Count, Iz.EqualTo(1))
        Assert.That(done(0).COMMAND_UID, Iz.EqualTo(first))
        Assert.That(done(0).MESSAGE, Iz.EqualTo("Finished"))

        Assert.That(adapter.Delete(first), Iz.EqualTo(1))
        Assert.That(adapter.GetData(user, 1).Count, Iz.EqualTo(0))
        Assert.That(adapter.GetData(user, 0).Count, Iz.EqualTo(1))
    End Sub

    <Test()>
    Public Sub OnlyTheAskedUserAndStatusComeBack()
        Dim asked As Guid = Add(user, 0, 1)
        Add(user, 2, 2)
        Add(user & "-other", 0, 3)
        Dim found = adapter.GetData(user, 0)
        Assert.That(found.Count, Iz.EqualTo(1))
        Assert.That(found(0).COMMAND_UID, Iz.EqualTo(asked))
    End Sub
End Class
