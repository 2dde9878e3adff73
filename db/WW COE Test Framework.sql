-- WW COE Test Framework: the database of the test controller (003, over 001's DataSet) and the
-- agent library (006). The SQL Server stand-in (stubs/SqlServer) builds it from this script.

-- ===== Controller tables and procedures (001 ALTATO_Test_FrameworkDataSet) =====

-- ===== Agent commands and procedures (006 dsAgentCommands) =====
