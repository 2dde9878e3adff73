-- WW COE Test Framework: the database of the test controller (003, over 001's DataSet) and the
-- agent library (006). The SQL Server stand-in (stubs/SqlServer) builds it from this script.

-- ===== Controller tables and procedures (001 ALTATO_Test_FrameworkDataSet) =====

-- Tables behind the controller's DataTables. Rows are linked by name: workflow commands by the
-- workflow Name, a test by its WorkflowName, its commands, parameters, initialization parameters,
-- agent tests and command results by TestName. The ID columns are not in the DataTables except
-- the workflow's and GetAllTests' ID; WORKFLOWCOMMAND's ID keeps the order the commands were saved in.
CREATE TABLE [dbo].[MSP_EXT_NEW_ASSEMBLY] (
    [Name] nvarchar(50) NOT NULL PRIMARY KEY,
    [FullName] nvarchar(max) NULL
)
GO
CREATE TABLE [dbo].[MSP_EXT_NEW_WORKFLOW] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(50) NOT NULL,
    [Description] nvarchar(100) NULL,
    [AssemblyName] nvarchar(50) NULL,
    [ClassName] nvarchar(50) NULL,
    [FullAssemblyName] nvarchar(max) NULL
)
GO
CREATE TABLE [dbo].[MSP_EXT_NEW_WORKFLOWCOMMAND] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(50) NOT NULL,
    [CommandName] nvarchar(50) NOT NULL
)
GO
CREATE TABLE [dbo].[MSP_EXT_NEW_TEST] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(50) NOT NULL,
    [Description] nvarchar(max) NULL,
    [WorkflowName] nvarchar(50) NOT NULL,
    [AssemblyName] nvarchar(50) NULL,
    [ClassName] nvarchar(50) NULL,
    [DateSubmitted] datetime NULL,
    [Duration] int NULL,
    [ExecuteOnce] bit NULL,
    [StartTime] datetime NULL,
    [ExecuteImmediately] bit NULL
)
GO
CREATE TABLE [dbo].[MSP_EXT_NEW_COMMAND] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(50) NOT NULL,
    [TestName] nvarchar(50) NOT NULL,
    [Sequence] int NOT NULL
)
GO
-- A command's parameters: CommandSequence is the Sequence of their command in the same test.
CREATE TABLE [dbo].[MSP_EXT_NEW_PARAM] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(50) NOT NULL,
    [Type] nvarchar(50) NOT NULL,
    [Value] nvarchar(50) NULL,
    [TestName] nvarchar(50) NOT NULL,
    [Sequence] int NOT NULL,
    [CommandSequence] int NOT NULL
)
GO
-- The parameters of the test class's constructor.
CREATE TABLE [dbo].[MSP_EXT_NEW_INITIALIZATION_PARAM] (
    [TestName] nvarchar(50) NOT NULL,
    [Sequence] int NOT NULL,
    [Name] nvarchar(50) NOT NULL,
    [Type] nvarchar(50) NOT NULL,
    [Value] nvarchar(max) NOT NULL,
    CONSTRAINT [PK_MSP_EXT_NEW_INITIALIZATION_PARAM] PRIMARY KEY ([TestName], [Sequence])
)
GO
-- Running agents, one row per agent session.
CREATE TABLE [dbo].[MSP_EXT_NEW_AGENT] (
    [Session] uniqueidentifier NOT NULL PRIMARY KEY,
    [Machine] nvarchar(50) NULL,
    [UserName] nvarchar(50) NULL,
    [Startup Time] datetime NULL
)
GO
-- A test queued for an agent session; the controller writes TestName and Session, Status starts
-- as 'Pending'.
CREATE TABLE [dbo].[MSP_EXT_NEW_AGENTTEST] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TestName] nvarchar(50) NOT NULL,
    [Session] uniqueidentifier NULL,
    [UserName] nvarchar(50) NULL,
    [Status] nvarchar(50) NOT NULL DEFAULT ('Pending'),
    [StartTime] datetime NULL,
    [EndTime] datetime NULL
)
GO
-- One row per command an agent ran: Sequence is the command's Sequence in its test.
CREATE TABLE [dbo].[MSP_EXT_NEW_COMMANDRESULT] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TestName] nvarchar(50) NOT NULL,
    [CommandName] nvarchar(50) NOT NULL,
    [Sequence] int NOT NULL,
    [AgentName] nvarchar(50) NULL,
    [Session] uniqueidentifier NULL,
    [ExecuteDateTime] datetime NULL,
    [ElapsedTime] int NULL
)
GO

CREATE PROCEDURE [dbo].[MSP_EXT_NEW_GetAllTests]
AS
BEGIN
    SET NOCOUNT ON;
    SELECT ID, Name, Description, WorkflowName, AssemblyName, ClassName, DateSubmitted, Duration, ExecuteOnce,
        StartTime, ExecuteImmediately
    FROM [dbo].[MSP_EXT_NEW_TEST]
    ORDER BY ID
END
GO

-- The user name is the agent's, found by the session the test was queued for.
CREATE PROCEDURE [dbo].[MSP_EXT_NEW_GetAllAgentTests]
AS
BEGIN
    SET NOCOUNT ON;
    SELECT t.ID AS TestID, g.UserName, a.Status, a.StartTime, a.EndTime
    FROM [dbo].[MSP_EXT_NEW_AGENTTEST] a
        INNER JOIN [dbo].[MSP_EXT_NEW_TEST] t ON t.Name = a.TestName
        LEFT OUTER JOIN [dbo].[MSP_EXT_NEW_AGENT] g ON g.Session = a.Session
    ORDER BY t.ID
END
GO

CREATE PROCEDURE [dbo].[MSP_EXT_NEW_GetAllCommandResults]
AS
BEGIN
    SET NOCOUNT ON;
    SELECT t.Name AS TestName, t.Description, t.WorkflowName, t.AssemblyName, t.ClassName, t.DateSubmitted,
        t.Duration, t.ExecuteOnce, t.StartTime, t.ExecuteImmediately, r.CommandName, r.Sequence,
        r.ExecuteDateTime, r.ElapsedTime
    FROM [dbo].[MSP_EXT_NEW_COMMANDRESULT] r
        INNER JOIN [dbo].[MSP_EXT_NEW_TEST] t ON t.Name = r.TestName
    ORDER BY t.ID, r.ExecuteDateTime
END
GO

-- "Clear Test Results": empties the tests and everything queued or recorded for them; assemblies,
-- workflows and agents stay.
CREATE PROCEDURE [dbo].[MSP_EXT_NEW_ClearTestData]
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM [dbo].[MSP_EXT_NEW_COMMANDRESULT];
    DELETE FROM [dbo].[MSP_EXT_NEW_AGENTTEST];
    DELETE FROM [dbo].[MSP_EXT_NEW_INITIALIZATION_PARAM];
    DELETE FROM [dbo].[MSP_EXT_NEW_PARAM];
    DELETE FROM [dbo].[MSP_EXT_NEW_COMMAND];
    DELETE FROM [dbo].[MSP_EXT_NEW_TEST];
END
GO

-- ===== Agent commands and procedures (006 dsAgentCommands) =====

CREATE TABLE [dbo].[MSP_EXT_COMMANDS] (
    [COMMAND_UID] uniqueidentifier NOT NULL PRIMARY KEY,
    [USER_ACCOUNT] nvarchar(50) NOT NULL,
    [COMMAND_STATUS] int NOT NULL,
    [COMMAND_NAME] nvarchar(50) NOT NULL,
    [PROJ_NAME] nvarchar(255) NOT NULL,
    [PROJECT_ACTION] nvarchar(255) NOT NULL,
    [PROJECT_TASKS] int NOT NULL,
    [PROJECT_RESOURCES] int NOT NULL,
    [PROJECT_ASSIGNMENTS] int NOT NULL,
    [PROJECT_START_DATE] datetime NOT NULL,
    [PROJECT_END_DATE] datetime NOT NULL,
    [PROJECT_VERSION_NAME] nvarchar(50) NOT NULL,
    [TEST_UID] uniqueidentifier NOT NULL,
    [AGENT_UID] uniqueidentifier NOT NULL,
    [ACTION_ORDER] int NOT NULL,
    [ACTION_UID] uniqueidentifier NOT NULL,
    [THREAD_UID] uniqueidentifier NOT NULL,
    [MESSAGE] nvarchar(50) NOT NULL,
    [DATABASE_PROFILE_UID] uniqueidentifier NOT NULL,
    [HARDWARE_PROFILE_UID] uniqueidentifier NOT NULL,
    [COMMAND_START_TIME] datetime NOT NULL,
    [COMMAND_END_TIME] datetime NOT NULL,
    [TEST_NUMBER] nvarchar(50) NULL
)
GO

CREATE PROCEDURE [dbo].[MSP_EXT_SELECT_COMMANDS]
    @USER_ACCOUNT nvarchar(50),
    @COMMAND_STATUS int
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COMMAND_UID, USER_ACCOUNT, COMMAND_STATUS, COMMAND_NAME, PROJ_NAME, PROJECT_ACTION, PROJECT_TASKS,
        PROJECT_RESOURCES, PROJECT_ASSIGNMENTS, PROJECT_START_DATE, PROJECT_END_DATE, PROJECT_VERSION_NAME, TEST_UID,
        AGENT_UID, ACTION_ORDER, ACTION_UID, THREAD_UID, MESSAGE, DATABASE_PROFILE_UID, HARDWARE_PROFILE_UID,
        COMMAND_START_TIME, COMMAND_END_TIME, TEST_NUMBER
    FROM [dbo].[MSP_EXT_COMMANDS]
    WHERE USER_ACCOUNT = @USER_ACCOUNT AND COMMAND_STATUS = @COMMAND_STATUS
    ORDER BY ACTION_ORDER
END
GO

CREATE PROCEDURE [dbo].[MSP_EXT_INSERT_COMMANDS]
    @COMMAND_UID uniqueidentifier,
    @COMMAND_NAME nvarchar(50),
    @PROJ_NAME nvarchar(255),
    @PROJECT_ACTION nvarchar(255),
    @PROJECT_TASKS int,
    @PROJECT_RESOURCES int,
    @PROJECT_ASSIGNMENTS int,
    @PROJECT_START_DATE datetime,
    @PROJECT_END_DATE datetime,
    @PROJECT_VERSION_NAME nvarchar(50),
    @TEST_UID uniqueidentifier,
    @TEST_NUMBER nvarchar(50) = NULL,
    @USER_ACCOUNT nvarchar(50),
    @AGENT_UID uniqueidentifier,
    @ACTION_ORDER int,
    @COMMAND_STATUS int,
    @ACTION_UID uniqueidentifier,
    @THREAD_UID uniqueidentifier,
    @MESSAGE nvarchar(50),
    @DATABASE_PROFILE_UID uniqueidentifier,
    @HARDWARE_PROFILE_UID uniqueidentifier,
    @COMMAND_START_TIME datetime,
    @COMMAND_END_TIME datetime
AS
BEGIN
    INSERT INTO [dbo].[MSP_EXT_COMMANDS] (COMMAND_UID, USER_ACCOUNT, COMMAND_STATUS, COMMAND_NAME, PROJ_NAME,
        PROJECT_ACTION, PROJECT_TASKS, PROJECT_RESOURCES, PROJECT_ASSIGNMENTS, PROJECT_START_DATE, PROJECT_END_DATE,
        PROJECT_VERSION_NAME, TEST_UID, AGENT_UID, ACTION_ORDER, ACTION_UID, THREAD_UID, MESSAGE,
        DATABASE_PROFILE_UID, HARDWARE_PROFILE_UID, COMMAND_START_TIME, COMMAND_END_TIME, TEST_NUMBER)
    VALUES (@COMMAND_UID, @USER_ACCOUNT, @COMMAND_STATUS, @COMMAND_NAME, @PROJ_NAME,
        @PROJECT_ACTION, @PROJECT_TASKS, @PROJECT_RESOURCES, @PROJECT_ASSIGNMENTS, @PROJECT_START_DATE, @PROJECT_END_DATE,
        @PROJECT_VERSION_NAME, @TEST_UID, @AGENT_UID, @ACTION_ORDER, @ACTION_UID, @THREAD_UID, @MESSAGE,
        @DATABASE_PROFILE_UID, @HARDWARE_PROFILE_UID, @COMMAND_START_TIME, @COMMAND_END_TIME, @TEST_NUMBER)
END
GO

CREATE PROCEDURE [dbo].[MSP_EXT_UPDATE_COMMANDS]
    @COMMAND_UID uniqueidentifier,
    @COMMAND_NAME nvarchar(50),
    @PROJ_NAME nvarchar(255),
    @PROJECT_ACTION nvarchar(255),
    @PROJECT_TASKS int,
    @PROJECT_RESOURCES int,
    @PROJECT_ASSIGNMENTS int,
    @PROJECT_START_DATE datetime,
    @PROJECT_END_DATE datetime,
    @PROJECT_VERSION_NAME nvarchar(50),
    @TEST_UID uniqueidentifier,
    @TEST_NUMBER nvarchar(50) = NULL,
    @USER_ACCOUNT nvarchar(50),
    @AGENT_UID uniqueidentifier,
    @ACTION_ORDER int,
    @COMMAND_STATUS int,
    @ACTION_UID uniqueidentifier,
    @THREAD_UID uniqueidentifier,
    @MESSAGE nvarchar(50),
    @DATABASE_PROFILE_UID uniqueidentifier,
    @HARDWARE_PROFILE_UID uniqueidentifier,
    @COMMAND_START_TIME datetime,
    @COMMAND_END_TIME datetime,
    @Original_COMMAND_UID uniqueidentifier
AS
BEGIN
    UPDATE [dbo].[MSP_EXT_COMMANDS]
    SET COMMAND_UID = @COMMAND_UID, USER_ACCOUNT = @USER_ACCOUNT, COMMAND_STATUS = @COMMAND_STATUS,
        COMMAND_NAME = @COMMAND_NAME, PROJ_NAME = @PROJ_NAME, PROJECT_ACTION = @PROJECT_ACTION,
        PROJECT_TASKS = @PROJECT_TASKS, PROJECT_RESOURCES = @PROJECT_RESOURCES,
        PROJECT_ASSIGNMENTS = @PROJECT_ASSIGNMENTS, PROJECT_START_DATE = @PROJECT_START_DATE,
        PROJECT_END_DATE = @PROJECT_END_DATE, PROJECT_VERSION_NAME = @PROJECT_VERSION_NAME, TEST_UID = @TEST_UID,
        AGENT_UID = @AGENT_UID, ACTION_ORDER = @ACTION_ORDER, ACTION_UID = @ACTION_UID, THREAD_UID = @THREAD_UID,
        MESSAGE = @MESSAGE, DATABASE_PROFILE_UID = @DATABASE_PROFILE_UID,
        HARDWARE_PROFILE_UID = @HARDWARE_PROFILE_UID, COMMAND_START_TIME = @COMMAND_START_TIME,
        COMMAND_END_TIME = @COMMAND_END_TIME, TEST_NUMBER = @TEST_NUMBER
    WHERE COMMAND_UID = @Original_COMMAND_UID
END
GO

CREATE PROCEDURE [dbo].[MSP_EXT_DELETE_COMMANDS]
    @Original_COMMAND_UID uniqueidentifier
AS
BEGIN
    DELETE FROM [dbo].[MSP_EXT_COMMANDS] WHERE COMMAND_UID = @Original_COMMAND_UID
END
GO
