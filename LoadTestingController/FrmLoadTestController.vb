' Drives a load-test run from a Windows form by writing control values into tables of a SQL Server
' results database. On load, the form opens the connection built by GetConnObjForService and puts
' the Windows user name in the tester box. It then prefills the test settings and service flags
' from the first row of two tables. Each button handler reuses the one shared SqlCommand,
' resetting its connection, text and type before it runs an update, a delete or a stored-procedure
' call. Errors in the write paths are shown in a message box and swallowed, while errors during
' load are swallowed silently.
#Region " Imports "
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Security.Principal
Imports System
#End Region

''' <summary>
''' Console form for one load-test run. Every button writes straight to the results database through
''' the single connection opened in FrmLoadTestController_Load.
''' </summary>
Public Class FrmLoadTestController

#Region " Private Variables "

    ''' <summary>
    ''' Replaced in FrmLoadTestController_Load by the connection from GetConnObjForService and then
    ''' opened. No method here closes it, and every command method assumes it is open.
    ''' </summary>
    Private mobjConnection As New SqlConnection
    ''' <summary>
    ''' Shared by every query method. Each one overwrites Connection, CommandText and CommandType
    ''' before running, and those that bind parameters clear the collection first. Calls must
    ''' therefore not overlap; on the single UI thread they run one at a time.
    ''' </summary>
    Private mobjSQLCommand As New SqlCommand
    ''' <summary>
    ''' Set by GetConnObjForService. The user name and password come from the UserName and Password
    ''' app settings.
    ''' </summary>
    Private sSQLServerName As String
    Private sConnectionString As String
    Private SUserName As String
    Private sPassword As String
    Private sProjectServerDBname As String


#End Region

    Private Sub BtnUpdateForTestRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateForTestRun.Click

        ' CBProjectProAction must have a selected item. With none, SelectedItem is Nothing and the
        ' ToString call for the first step throws before any update runs.
        Dim sProjectVersion As String

        ' RBP11 checked gives Project11. Any other state, including neither radio button checked,
        ' gives Project12.
        If RBP11.Checked Then
            sProjectVersion = "Project11"
        Else
            sProjectVersion = "Project12"
        End If

        ' The order of steps is settings row, then the test log entry, then the counter. Each step
        ' shows and catches its own errors, so a later step still runs if an earlier one fails.
        UpdateTestSettings(Me.TBNumberofTasks.Text, Me.TBTestNumber.Text, Me.TBDBNumber.Text, Me.CBProjectProAction.SelectedItem.ToString, sProjectVersion)

        UpdateTestDescriptionAndNotes()

        ' Passes the concurrency text as the stop point. See UpdateLoadtestCounter for which
        ' counter it resets.
        UpdateLoadtestCounter(Me.TBConcurrencyNo.Text)


    End Sub


    ''' <summary>
    ''' Writes the run's settings into MSP_EXT_ProjectPro. The UPDATE has no WHERE clause, so every
    ''' row gets the same values, and FrmLoadTestController_Load reads back only the first row.
    ''' </summary>
    Private Sub UpdateTestSettings(ByVal NoOfTasksOnProject As String, ByVal TestNumber As String, ByVal DBNumber As String, ByVal ProjProAction As String, ByVal VersionOfProjectPro As String)
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String


            sMyCommand = "update MSP_EXT_ProjectPro set SizeProjectFile = @SizeProjectFile, TestNumber = @TestNumber, DatabaseNumber = @DatabaseNumber, ProjProAction = @ProjProAction, VersionOfProjectPro = @VersionOfProjectPro"

            ' Rebinding the connection and type on every call keeps this method independent of
            ' whatever the previous method left on the shared command.
            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            ' Clearing drops the parameters left from the previous call. Without it, a name such
            ' as @TestNumber would be added a second time to the same command.
            mobjSQLCommand.Parameters.Clear()
            ' Values go in as text from the text boxes. SQL Server converts them to the column
            ' types, and text that will not convert fails with a message.
            mobjSQLCommand.Parameters.AddWithValue("@SizeProjectFile", NoOfTasksOnProject)
            mobjSQLCommand.Parameters.AddWithValue("@TestNumber", TestNumber)
            mobjSQLCommand.Parameters.AddWithValue("@DatabaseNumber", DBNumber)
            mobjSQLCommand.Parameters.AddWithValue("@ProjProAction", ProjProAction)
            mobjSQLCommand.Parameters.AddWithValue("@VersionOfProjectPro", VersionOfProjectPro)
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try


    End Sub

    ''' <summary>
    ''' Prepares the counter row for a new run: MGRCounter goes back to 0 and StopLoadAt takes the
    ''' concurrency text. LoadTestCounter is left as it is, unlike ResetLoadTestCounter, which
    ''' zeroes both counters.
    ''' </summary>
    Private Sub UpdateLoadtestCounter(ByVal Concurrency As String)
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String


            sMyCommand = "update MSP_EXT_LOADTESTCOUNTER set MGRCounter = 0 ,StopLoadAt = @StopLoadAt"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.Parameters.Clear()
            mobjSQLCommand.Parameters.AddWithValue("@StopLoadAt", Concurrency)
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub

    ''' <summary>
    ''' Sets the service flags in every MSP_EXT_ServiceStatus row. The two integers come from
    ''' Boolean.GetHashCode in BtnUpdateServiceStatus_Click, so each is 1 or 0. They are placed into
    ''' the SQL text as quoted strings such as '1', which SQL Server converts to the column type.
    ''' </summary>
    Private Sub ToggleServiceStartStop(ByVal ServiceValue As Integer, ByVal singleusertest As Integer)
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String


            sMyCommand = "update MSP_EXT_ServiceStatus set ServiceMustBeRunning = '" & ServiceValue & "', SingleUserTest = '" & singleusertest & "'"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub

    ''' <summary>
    ''' Deletes the completed-command rows for one test number. Only Button2_Click calls it, and
    ''' only when CBIncludeHistory is checked.
    ''' </summary>
    Private Sub ClearForTestNumber_Concurrency_Commands_Completed(ByVal sTestNumber As String)
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String


            sMyCommand = "delete from MSP_EXT_Concurrency_Commands_completed where TestNumber = @TestNumber"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.Parameters.Clear()
            mobjSQLCommand.Parameters.AddWithValue("@TestNumber", sTestNumber)
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub
    ''' <summary>
    ''' Deletes the queued command rows for one test number and leaves rows of other tests in place,
    ''' unlike ClearCommandTable.
    ''' </summary>
    Private Sub ClearForTestNumber_Concurrency_Commands(ByVal sTestNumber As String)
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String


            sMyCommand = "delete from MSP_EXT_Concurrency_Commands where TestNumber = @TestNumber"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.Parameters.Clear()
            mobjSQLCommand.Parameters.AddWithValue("@TestNumber", sTestNumber)
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub
    ''' <summary>
    ''' Deletes the stored results for one test number. Only Button2_Click calls it, and only when
    ''' CBIncludeHistory is checked.
    ''' </summary>
    Private Sub ClearForTestNumber_Concurrency_Results(ByVal sTestNumber As String)
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String


            sMyCommand = "delete from MSP_EXT_Concurrency_Results where TestNumber = @TestNumber"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.Parameters.Clear()
            mobjSQLCommand.Parameters.AddWithValue("@TestNumber", sTestNumber)
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub

    ''' <summary>
    ''' Runs once when the form opens. The connection is opened before any Try block, so the later
    ''' queries and all button handlers depend on this step having succeeded.
    ''' </summary>
    Private Sub FrmLoadTestController_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mobjConnection = GetConnObjForService()
        mobjConnection.Open()

        Try
            Dim strUserName As String
            Dim arrName() As String
            strUserName = WindowsIdentity.GetCurrent.Name.ToString
            strUserName = Mid(strUserName, InStr(strUserName, "\", CompareMethod.Binary) + 1, Len(strUserName))

            Me.TBTester.Text = strUserName
        Catch ex As Exception

        End Try

        Dim oMyDS As New DataSet

        Try

            ' SelectTestDetails returns Nothing on failure. The nested checks cover a failed
            ' query, a missing table and an empty table, and in each case the boxes keep their
            ' designer values.
            oMyDS = SelectTestDetails()
            If Not oMyDS Is Nothing Then
                If oMyDS.Tables.Count > 0 Then
                    If oMyDS.Tables(0).Rows.Count > 0 Then
                        ' Only the first row is read, and each column value is converted to text
                        ' by late binding. A DBNull value throws, the empty Catch swallows it, and
                        ' any boxes after that one keep their designer values.
                        Me.TBNumberofTasks.Text = oMyDS.Tables(0).Rows(0).Item("SizeProjectFile")
                        Me.TBTestNumber.Text = oMyDS.Tables(0).Rows(0).Item("TestNumber")
                        Me.TBDBNumber.Text = oMyDS.Tables(0).Rows(0).Item("DatabaseNumber")

                    End If
                End If
            End If

        Catch ex As Exception

        End Try

        Try
            oMyDS = SelectServiceDetails()
            If Not oMyDS Is Nothing Then
                If oMyDS.Tables.Count > 0 Then
                    If oMyDS.Tables(0).Rows.Count > 0 Then
                        ' The stored flags are converted to Boolean for the check boxes, so 0
                        ' gives unchecked and any non-zero value gives checked. This matches the 1
                        ' or 0 written by ToggleServiceStartStop.
                        Me.CBServiceStatus.Checked = oMyDS.Tables(0).Rows(0).Item("ServiceMustBeRunning")
                        Me.CBSingleUserTest.Checked = oMyDS.Tables(0).Rows(0).Item("SingleUserTest")
                    End If
                End If
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Builds a SQL-authentication connection string for the results database, with the login
    ''' from the config file, and returns the connection unopened. It also stores the server, user
    ''' and database names in the form's fields.
    ''' </summary>
    Private Function GetConnObjForService() As System.Data.SqlClient.SqlConnection
        Dim objsqlConnection As New SqlClient.SqlConnection

        ' The server and database names are fixed here; only the login comes from configuration.
        sSQLServerName = "dbhost.example"
        sPassword = System.Configuration.ConfigurationManager.AppSettings("Password")
        SUserName = System.Configuration.ConfigurationManager.AppSettings("UserName")
        sProjectServerDBname = "EPM Test Framework Results"

        ' With persist security info set to False, the ConnectionString property no longer returns
        ' the password once the connection has been opened.
        objsqlConnection.ConnectionString = "data source=" & sSQLServerName & _
        ";initial catalog=" & sProjectServerDBname & _
        ";persist security info=False;workstation id=" & sSQLServerName & _
        ";packet size=4096;user id=" & SUserName & _
        ";pwd=" & sPassword & ""

        Return objsqlConnection

    End Function

    Private Sub BtnUpdateServiceStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateServiceStatus.Click
        ' Boolean.GetHashCode returns 1 for True and 0 for False, which turns each check box into
        ' the integer flag ToggleServiceStartStop expects. For example, service checked and
        ' single-user unchecked gives (1, 0).
        ToggleServiceStartStop(Me.CBServiceStatus.Checked.GetHashCode, Me.CBSingleUserTest.Checked.GetHashCode)

    End Sub

    Private Sub CBServiceStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBServiceStatus.CheckedChanged

    End Sub

    ''' <summary>
    ''' Empties the command queue for all tests, not just the current test number, and then sets
    ''' both LoadTestCounter and MGRCounter to 0.
    ''' </summary>
    Private Sub CBClearCommandTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearCommandTable.Click
        ClearCommandTable()
        ResetLoadTestCounter()

    End Sub

    Private Sub ClearCommandTable()
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String
            sMyCommand = "delete  from MSP_EXT_Concurrency_Commands"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub
    Private Sub ResetLoadTestCounter()
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String
            ' Both counters are zeroed in every row of MSP_EXT_LOADTESTCOUNTER, and StopLoadAt is
            ' left unchanged.
            sMyCommand = "UPDATE    MSP_EXT_LOADTESTCOUNTER SET              LoadTestCounter = 0,MGRCounter =0"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub


    ''' <summary>
    ''' Sets status to 0 on every queued command row, whatever its test number, so rows at any other
    ''' status return to 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReplay.Click
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String
            sMyCommand = "update MSP_EXT_Concurrency_Commands set status = 0"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub

    ''' <summary>
    ''' With CBIncludeHistory checked, the results and completed commands for the number in
    ''' TBTestNumber are deleted before the queued commands. Unchecked, only the queued commands are
    ''' deleted. Each delete catches its own error, so a failure in one still lets the next one run.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearForTestNumber.Click

        If Me.CBIncludeHistory.Checked = True Then
            ClearForTestNumber_Concurrency_Results(Me.TBTestNumber.Text)
            ClearForTestNumber_Concurrency_Commands_Completed(Me.TBTestNumber.Text)

        End If

        ClearForTestNumber_Concurrency_Commands(Me.TBTestNumber.Text)

    End Sub

    ''' <summary>
    ''' Returns the whole MSP_EXT_ProjectPro table in a DataSet, or Nothing if the fill fails, which
    ''' FrmLoadTestController_Load treats as no data.
    ''' </summary>
    Private Function SelectTestDetails() As DataSet
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String
            Dim mySqlAdapter As SqlDataAdapter
            sMyCommand = "select * from MSP_EXT_ProjectPro"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            Dim myDataSet As DataSet = New DataSet()
            ' The adapter uses the shared command as its select command. Because the connection is
            ' already open, Fill leaves it open afterwards.
            mySqlAdapter = New SqlDataAdapter(mobjSQLCommand)


            mySqlAdapter.Fill(myDataSet, "MyTable")
            ' The locale is set after Fill, so it affects later string comparison and sorting on
            ' the tables, not how the values were read.
            myDataSet.Locale = System.Globalization.CultureInfo.InvariantCulture
            Return myDataSet

        Catch ex As Exception
            Return Nothing

        Finally
            oMyDS = Nothing


        End Try

    End Function
    ''' <summary>
    ''' Follows the same pattern as SelectTestDetails for MSP_EXT_ServiceStatus and returns Nothing
    ''' on any error.
    ''' </summary>
    Private Function SelectServiceDetails() As DataSet
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String
            Dim mySqlAdapter As SqlDataAdapter
            sMyCommand = "select * from MSP_EXT_ServiceStatus"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            Dim myDataSet As DataSet = New DataSet()
            mySqlAdapter = New SqlDataAdapter(mobjSQLCommand)


            mySqlAdapter.Fill(myDataSet, "MyTable")
            myDataSet.Locale = System.Globalization.CultureInfo.InvariantCulture
            Return myDataSet

        Catch ex As Exception
            Return Nothing

        Finally
            oMyDS = Nothing


        End Try

    End Function

    ''' <summary>
    ''' Sets the username column to the literal administrator in every queued command row, for all
    ''' test numbers.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnForceAdminUsername.Click
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String
            sMyCommand = "update MSP_EXT_Concurrency_Commands set username = 'administrator'"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub

    ''' <summary>
    ''' Runs the MSP_EXT_AcceptTransactions procedure for the number in TBTestNumber, passed as
    ''' text; what the procedure changes is decided on the server.
    ''' </summary>
    Private Sub BtnAcceptTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAcceptTransactions.Click
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String
            sMyCommand = "exec MSP_EXT_AcceptTransactions @TestNumber"

            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.Parameters.Clear()
            mobjSQLCommand.Parameters.AddWithValue("@TestNumber", Me.TBTestNumber.Text)
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try



    End Sub

    ''' <summary>
    ''' Sends the free-text test details and the tester name to the MSP_EXT_UPDATETESTLOG procedure.
    ''' BtnUpdateForTestRun_Click calls it between the settings update and the counter update.
    ''' </summary>
    Private Sub UpdateTestDescriptionAndNotes()
        Dim objAL As New ArrayList
        Dim oMyDS As New DataSet
        Try
            Dim sMyCommand As String


            ' EXEC passes these values by position, so the order of the placeholders in this text
            ' must match the procedure's parameter order. The names only link each placeholder to
            ' the value added below.
            sMyCommand = "exec MSP_EXT_UPDATETESTLOG @TestDescription,@TestNotes,@TestNumber,@Tester,@FileNameSuffix,@SQLServerDescription,@ApplicationServerDescription"


            mobjSQLCommand.Connection = mobjConnection
            mobjSQLCommand.CommandText = sMyCommand
            mobjSQLCommand.CommandType = CommandType.Text
            mobjSQLCommand.Parameters.Clear()
            mobjSQLCommand.Parameters.AddWithValue("@TestDescription", Me.TBTestDescription.Text)
            mobjSQLCommand.Parameters.AddWithValue("@TestNotes", Me.TBTEstNotes.Text)
            mobjSQLCommand.Parameters.AddWithValue("@TestNumber", Me.TBTestNumber.Text)
            ' TBTester is disabled in the designer, so this is the Windows user name set in
            ' FrmLoadTestController_Load, unless that step failed.
            mobjSQLCommand.Parameters.AddWithValue("@Tester", Me.TBTester.Text)
            mobjSQLCommand.Parameters.AddWithValue("@FileNameSuffix", Me.TBProjectProFileNameSuffix.Text)
            mobjSQLCommand.Parameters.AddWithValue("@SQLServerDescription", Me.TBSQLServerDescription.Text)
            mobjSQLCommand.Parameters.AddWithValue("@ApplicationServerDescription", Me.TBApplicationServerDescription.Text)
            mobjSQLCommand.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            oMyDS = Nothing


        End Try

    End Sub
End Class
