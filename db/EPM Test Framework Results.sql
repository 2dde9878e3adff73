-- EPM Test Framework Results: the database of the load-test console (009).
-- The SQL Server stand-in (stubs/SqlServer) builds it from this script.

-- Settings of the current test run; the console updates every row, so it holds one.
CREATE TABLE [dbo].[MSP_EXT_ProjectPro] (
    [SizeProjectFile] int NULL,
    [TestNumber] int NULL,
    [DatabaseNumber] int NULL,
    [ProjProAction] nvarchar(255) NULL,
    [VersionOfProjectPro] nvarchar(50) NULL
)
GO
-- Whether the concurrency clients' service must run, and whether the test is a single-user one.
CREATE TABLE [dbo].[MSP_EXT_ServiceStatus] (
    [ServiceMustBeRunning] bit NOT NULL,
    [SingleUserTest] bit NOT NULL
)
GO
CREATE TABLE [dbo].[MSP_EXT_LOADTESTCOUNTER] (
    [LoadTestCounter] int NOT NULL,
    [MGRCounter] int NOT NULL,
    [StopLoadAt] int NOT NULL
)
GO
-- Commands queued for the concurrency clients; status 0 is waiting to run.
CREATE TABLE [dbo].[MSP_EXT_Concurrency_Commands] (
    [CommandID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TestNumber] int NOT NULL,
    [username] nvarchar(255) NULL,
    [CommandName] nvarchar(255) NULL,
    [status] int NOT NULL DEFAULT (0)
)
GO
CREATE TABLE [dbo].[MSP_EXT_Concurrency_Commands_completed] (
    [CommandID] int NOT NULL,
    [TestNumber] int NOT NULL,
    [username] nvarchar(255) NULL,
    [CommandName] nvarchar(255) NULL,
    [CompletedTime] datetime NULL
)
GO
CREATE TABLE [dbo].[MSP_EXT_Concurrency_Results] (
    [ResultID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CommandID] int NOT NULL,
    [TestNumber] int NOT NULL,
    [username] nvarchar(255) NULL,
    [CommandName] nvarchar(255) NULL,
    [CompletedTime] datetime NULL
)
GO
CREATE TABLE [dbo].[MSP_EXT_TestLog] (
    [TestLogID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TestDescription] nvarchar(max) NULL,
    [TestNotes] nvarchar(max) NULL,
    [TestNumber] int NULL,
    [Tester] nvarchar(255) NULL,
    [FileNameSuffix] nvarchar(255) NULL,
    [SQLServerDescription] nvarchar(255) NULL,
    [ApplicationServerDescription] nvarchar(255) NULL,
    [LogTime] datetime NULL
)
GO
CREATE PROCEDURE [dbo].[MSP_EXT_UPDATETESTLOG]
    @TestDescription nvarchar(max),
    @TestNotes nvarchar(max),
    @TestNumber int,
    @Tester nvarchar(255),
    @FileNameSuffix nvarchar(255),
    @SQLServerDescription nvarchar(255),
    @ApplicationServerDescription nvarchar(255)
AS
    INSERT INTO [dbo].[MSP_EXT_TestLog] (TestDescription, TestNotes, TestNumber, Tester, FileNameSuffix, SQLServerDescription, ApplicationServerDescription, LogTime)
    VALUES (@TestDescription, @TestNotes, @TestNumber, @Tester, @FileNameSuffix, @SQLServerDescription, @ApplicationServerDescription, GETDATE());
GO
-- Accepts the test number's completed commands (its transactions) as results: they move from
-- MSP_EXT_Concurrency_Commands_completed into MSP_EXT_Concurrency_Results.
CREATE PROCEDURE [dbo].[MSP_EXT_AcceptTransactions]
    @TestNumber int
AS
    INSERT INTO [dbo].[MSP_EXT_Concurrency_Results] (CommandID, TestNumber, username, CommandName, CompletedTime)
    SELECT CommandID, TestNumber, username, CommandName, CompletedTime FROM [dbo].[MSP_EXT_Concurrency_Commands_completed] WHERE TestNumber = @TestNumber;
    DELETE FROM [dbo].[MSP_EXT_Concurrency_Commands_completed] WHERE TestNumber = @TestNumber;
GO
-- The one settings, status and counter row that the console's updates without WHERE change.
INSERT INTO [dbo].[MSP_EXT_ProjectPro] (SizeProjectFile, TestNumber, DatabaseNumber, ProjProAction, VersionOfProjectPro) VALUES (100, 1, 1, 'Save Project Open Write Same Name', 'Project11')
GO
INSERT INTO [dbo].[MSP_EXT_ServiceStatus] (ServiceMustBeRunning, SingleUserTest) VALUES (1, 0)
GO
INSERT INTO [dbo].[MSP_EXT_LOADTESTCOUNTER] (LoadTestCounter, MGRCounter, StopLoadAt) VALUES (0, 0, 10)
GO
