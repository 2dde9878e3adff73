' Example: the agent library's commands, written, read, changed and deleted through its TableAdapter.
Module Program

    Const Waiting As Integer = 0
    Const Done As Integer = 1

    Sub Main()
        Dim adapter As New MSP_EXT_SELECT_COMMANDSTableAdapter
        Dim user As String = "DEMO\agent-" & Guid.NewGuid.ToString("N").Substring(0, 6)

        ' Two commands for the user, both waiting.
        For order As Integer = 1 To 2
            adapter.Insert(Guid.NewGuid, "Command" & order, "Project" & order, "Create", 10, 2, 5, #1/1/2024#, #2/1/2024#, "Published",
                           Guid.NewGuid, "T-" & order, user, Guid.NewGuid, order, Waiting, Guid.NewGuid, Guid.NewGuid, "Queued",
                           Guid.NewGuid, Guid.NewGuid, Now, Now)
        Next

        Dim commands As dsAgentCommands.MSP_EXT_SELECT_COMMANDSDataTable = adapter.GetData(user, Waiting)
        Console.WriteLine("Waiting commands of " & user & ":")
        For Each command As dsAgentCommands.MSP_EXT_SELECT_COMMANDSRow In commands
            Console.WriteLine("  " & command.ACTION_ORDER & " " & command.COMMAND_NAME & " on " & command.PROJ_NAME & ": " & command.MESSAGE)
        Next

        ' The first command is done.
        commands(0).COMMAND_STATUS = Done
        commands(0).MESSAGE = "Finished"
        adapter.Update(commands)

        Dim finished As dsAgentCommands.MSP_EXT_SELECT_COMMANDSDataTable = adapter.GetData(user, Done)
        Console.WriteLine("Done commands: " & finished.Count & ", " & finished(0).COMMAND_NAME & " status " & finished(0).COMMAND_STATUS & ": " & finished(0).MESSAGE)

        adapter.Delete(finished(0).COMMAND_UID)
        Console.WriteLine("After deleting " & finished(0).COMMAND_NAME & ": " & adapter.GetData(user, Done).Count & " done, " & adapter.GetData(user, Waiting).Count & " waiting")
    End Sub

End Module
