''' <summary>
''' The controller's main window as the program creates it, against the SQL Server stand-in:
''' its start, its settings, saving and rejecting pending rows, Exit, and clearing the test results.
''' </summary>
<TestFixture, Apartment(System.Threading.ApartmentState.STA)>
Public Class ControllerStartTests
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
        ' Nothing listens on port 1 of this machine.
        frm = OpenWindow("Data Source=127.0.0.1,1;Initial Catalog=WW COE Test Framework;Integrated Security=True;Connect Timeout=2")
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
        Click(frm, "menuRejectChanges")
        assemblies.Rows.Add("Saved.dll", "")
        Try
            Click(frm, "menuSaveChanges")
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
            Click(frm, "menuExit")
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
        Click(frm, "menuClearTestResults")
        Assert.That(Sql("SELECT COUNT(*) FROM MSP_EXT_NEW_TEST WHERE Name = @p", "Cleared test"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub SettingsShowsTheConfigAndOkRewritesItAndReconnectsWhileCancelChangesNothing()
        ' The dialog reads and rewrites the running program's config file, under NUnit the agent's.
        Dim configFile As String = Application.ExecutablePath & ".config"
        Dim original As String = IO.File.ReadAllText(configFile)
        Dim config As New Xml.XmlDocument()
        config.LoadXml(original)
        config.DocumentElement.AppendChild(config.CreateElement("connectionStrings")).InnerXml = "<add name=""controller"" connectionString=""" & ConnectionString() & """ />"
        config.Save(configFile)
        Dim before As String = IO.File.ReadAllText(configFile)
        Try
            frm = OpenWindow()
            Dim connStr As TextBox = Member(Of TextBox)(frm, "txtConnStr")
            Assert.That(AnswerSettings("Cancel", "127.0.0.1,1"), [Is].EqualTo("127.0.0.1|WW COE Test Framework"))
            Assert.That(IO.File.ReadAllText(configFile), [Is].EqualTo(before))
            Assert.That(connStr.Text, [Is].EqualTo(ConnectionString()))

            AnswerSettings("OK", "127.0.0.1,1433")
            Dim entered As String = "Data Source=127.0.0.1,1433;Initial Catalog=WW COE Test Framework;Integrated Security=True"
            config.Load(configFile)
            Assert.That(config.SelectSingleNode("configuration/connectionStrings/add/@connectionString").Value, [Is].EqualTo(entered))
            Assert.That(connStr.Text, [Is].EqualTo(entered))
            Assert.That(Member(Of ToolStripStatusLabel)(frm, "ToolStripStatusLabel1").Text, [Is].EqualTo("Connected to the database successfully."))

            ' The database as the last key, with no ';' after it.
            config.SelectSingleNode("configuration/connectionStrings/add/@connectionString").Value = "Data Source=127.0.0.1;Initial Catalog=WW COE Test Framework"
            config.Save(configFile)
            Assert.That(AnswerSettings("Cancel", "127.0.0.1"), [Is].EqualTo("127.0.0.1|WW COE Test Framework"))
        Finally
            IO.File.WriteAllText(configFile, original)
        End Try
    End Sub

    ''' <summary>Opens Settings from its menu; the dialog gets this server and is closed with this button. Returns what it showed.</summary>
    Private Function AnswerSettings(ByVal button As String, ByVal server As String) As String
        Dim shown As String = Nothing
        Dim t As New Timer() With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' A message that the dialog shows while it loads is closed first.
                               Dim message As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                               If message IsNot Nothing Then message.Close() : Return
                               For Each f As Form In Application.OpenForms
                                   If TypeOf f Is TestFrameworkController.SettingsDialog Then
                                       t.Dispose()
                                       shown = Member(Of TextBox)(f, "txtDBServer").Text & "|" & Member(Of TextBox)(f, "txtDBName").Text
                                       Member(Of TextBox)(f, "txtDBServer").Text = server
                                       Member(Of Button)(f, button).PerformClick()
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
        Click(frm, "menuSettings")
        Return shown
    End Function

    Private Function AssemblyCount(ByVal name As String) As Integer
        Return Sql("SELECT COUNT(*) FROM MSP_EXT_NEW_ASSEMBLY WHERE Name = @p", name)
    End Function

    ''' <summary>Runs one statement on the controller's database with @p = value; returns the first value.</summary>
    Private Function Sql(ByVal text As String, ByVal value As String) As Object
        Using cn As New SqlClient.SqlConnection(ConnectionString())
            cn.Open()
            Dim cmd As New SqlClient.SqlCommand(text, cn)
            cmd.Parameters.AddWithValue("@p", value)
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Class
