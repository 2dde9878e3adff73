''' <summary>
''' The controller's main window as the program creates it, against the SQL Server stand-in:
''' its start, saving and rejecting pending rows, Exit, and clearing the test results.
''' </summary>
<TestFixture, Apartment(System.Threading.ApartmentState.STA)>
Public Class ControllerStartTests
    Private Const Setting As String = "ALTATO_Test_FrameworkConnectionString"
    Private frm As Form

    <TearDown>
    Public Sub CloseIt()
        CloseWindow(frm)
    End Sub

    <Test>
    Public Sub StartConnectsAndEnablesTheTabs()
        frm = OpenWindow()
        Assert.That(Member(Of ToolStripStatusLabel)(frm, "ToolStripStatusLabel1").Text, [Is].EqualTo("Connected to the database successfully."))
        Assert.That(Member(Of TabControl)(frm, "TabControl1").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub StartWithNothingListeningSaysSoInRedAndKeepsTheTabsDisabled()
        Dim settings As System.Configuration.ApplicationSettingsBase = GetType(TestFrameworkController.UXFrmTestController).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing)
        Dim saved As Object = settings(Setting)
        ' Nothing listens on port 1 of this machine.
        settings(Setting) = "Data Source=127.0.0.1,1;Initial Catalog=WW COE Test Framework;Integrated Security=True;Connect Timeout=2"
        Try
            frm = OpenWindow()
        Finally
            settings(Setting) = saved
        End Try
        Dim status As ToolStripStatusLabel = Member(Of ToolStripStatusLabel)(frm, "ToolStripStatusLabel1")
        Assert.That(status.Text, [Is].EqualTo("Failed to connect to the database."))
        Assert.That(status.ForeColor, [Is].EqualTo(System.Drawing.Color.Red))
        Assert.That(Member(Of TabControl)(frm, "TabControl1").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub SaveWritesPendingRowsAndRejectDropsThem()
        frm = OpenWindow()
        Dim assemblies As DataTable = Member(Of DataSet)(frm, "ALTATO_Test_FrameworkDataSet").Tables("MSP_EXT_NEW_ASSEMBLY")
        assemblies.Rows.Add("Rejected.dll", "")
        Click(frm, "menuRejectChanges_Click")
        assemblies.Rows.Add("Saved.dll", "")
        Try
            Click(frm, "menuSaveChanges_Click")
            Assert.That(Member(Of ToolStripStatusLabel)(frm, "ToolStripStatusLabel1").Text, [Is].EqualTo("Changes saved to the database."))
            Assert.That(AssemblyCount("Saved.dll"), [Is].EqualTo(1))
            Assert.That(AssemblyCount("Rejected.dll"), [Is].EqualTo(0))
        Finally
            Sql("DELETE FROM MSP_EXT_NEW_ASSEMBLY WHERE Name = @p", "Saved.dll")
        End Try
    End Sub

    <Test>
    Public Sub ExitAnsweredYesSavesPendingRowsAndCloses()
        frm = OpenWindow()
        Member(Of DataSet)(frm, "ALTATO_Test_FrameworkDataSet").Tables("MSP_EXT_NEW_ASSEMBLY").Rows.Add("OnExit.dll", "")
        AnswerNextMessageBox(DialogResult.Yes)
        Try
            Click(frm, "menuExit_Click")
            Assert.That(frm.IsDisposed, [Is].True)
            Assert.That(AssemblyCount("OnExit.dll"), [Is].EqualTo(1))
        Finally
            Sql("DELETE FROM MSP_EXT_NEW_ASSEMBLY WHERE Name = @p", "OnExit.dll")
        End Try
    End Sub

    <Test>
    Public Sub ClearTestResultsAnsweredYesEmptiesTheTestData()
        frm = OpenWindow()
        Sql("INSERT INTO MSP_EXT_NEW_TEST (Name, WorkflowName) VALUES (@p, 'Workflow')", "Cleared test")
        AnswerNextMessageBox(DialogResult.Yes)
        Click(frm, "menuClearTestResults_Click")
        Assert.That(Sql("SELECT COUNT(*) FROM MSP_EXT_NEW_TEST WHERE Name = @p", "Cleared test"), [Is].EqualTo(0))
    End Sub

    Private Function AssemblyCount(ByVal name As String) As Integer
        Return Sql("SELECT COUNT(*) FROM MSP_EXT_NEW_ASSEMBLY WHERE Name = @p", name)
    End Function

    ''' <summary>Runs one statement on the controller's database with @p = value; returns the first value.</summary>
    Private Function Sql(ByVal text As String, ByVal value As String) As Object
        Using cn As New SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("My.MySettings." & Setting).ConnectionString)
            cn.Open()
            Dim cmd As New SqlClient.SqlCommand(text, cn)
            cmd.Parameters.AddWithValue("@p", value)
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Class
