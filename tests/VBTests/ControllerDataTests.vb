' The controller's DataSet saved through its TableAdapters, against the SQL Server stand-in on 127.0.0.1.
<TestFixture()>
Public Class ControllerDataTests

    <Test()>
    Public Sub WorkflowCommandsKeepTheirOrderAndARepeatedCommandIsDeleted()
        Dim adapter As New TestFrameworkController.ALTATO_Test_FrameworkDataSetTableAdapters.MSP_EXT_NEW_WORKFLOWCOMMANDTableAdapter()
        adapter.Connection = New System.Data.SqlClient.SqlConnection("Data Source=127.0.0.1;Initial Catalog=""WW COE Test Framework"";Integrated Security=True")
        Dim workflow As String = "WF-" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim added As New TestFrameworkController.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMANDDataTable()
        For Each command As String In {"Open", "Save", "Open"}
            added.AddMSP_EXT_NEW_WORKFLOWCOMMANDRow(workflow, command)
        Next
        Assert.That(adapter.Update(added), Iz.EqualTo(3))

        Dim saved = adapter.GetData()
        Dim names As New List(Of String)
        For Each row As TestFrameworkController.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMANDRow In saved
            If row.Name = workflow Then
                names.Add(row.CommandName)
                row.Delete()
            End If
        Next
        Assert.That(names, Iz.EqualTo({"Open", "Save", "Open"}))
        ' Both "Open" rows match the same name and command; each delete removes one of them.
        Assert.That(adapter.Update(saved), Iz.EqualTo(3))
        Assert.That(adapter.GetData().Select("Name = '" & workflow & "'").Length, Iz.EqualTo(0))
    End Sub
End Class
