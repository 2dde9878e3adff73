' Event handlers for the controller form's Workflows and Schedule tabs. On the Workflows tab, test
' assemblies are added to a tree and to a DataSet table. A workflow is built from the command
' leaves of one class in the available-commands tree, then stored as a workflow row plus one
' command row per listed command, linked by the workflow name. CurrentAssemblyNode and
' CurrentClassNode are shared between handlers: they are set when the first command is picked or a
' workflow is selected, and read when a workflow is added. The tree stays frozen while the command
' list is non-empty. On the Schedule tab, choosing a workflow loads its assembly by reflection and
' lists its commands and constructors, with parameter values edited through the CmdParams dialog
' and kept in node tags.
Option Explicit On
Imports System.Reflection
Imports BriraRa
Imports System.Data
Imports System.IO

Namespace TestFrameworkController
Partial Public Class UXFrmTestController
    Inherits System.Windows.Forms.Form

#Region "Workflows tab"
    Private Sub btnAddAssembly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAssembly.Click
        Try
            ' The duplicate check comes first, so a name already listed never reaches AddAssembly
            ' and never gets a second dataset row.
            If DuplicateAssembly(Me.txtAssemblyName.Text) Then
                MessageBox.Show(Me.txtAssemblyName.Text & " is already in the list of test assemblies.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The assembly is recorded only when it loads with at least one test class.
            If AddAssembly(Me.tvAssemblies, Me.txtAssemblyName.Text) Then
                Dim row As DataRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_ASSEMBLY.Rows.Add()
                row("Name") = Me.txtAssemblyName.Text
                ' The last root node of tvAssemblies is read as the node for the assembly just
                ' added, and its Tag supplies the full name stored with the row.
                row("FullName") = Me.tvAssemblies.Nodes(Me.tvAssemblies.Nodes.Count - 1).Tag
                ' Emptying the box also disables the Add button through
                ' txtAssemblyName_TextChanged.
                Me.txtAssemblyName.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBrowseAssembly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseAssembly.Click
        ' Only the file name is kept, because AddAssembly loads test assemblies from the
        ' application folder.
        If Me.OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Me.txtAssemblyName.Text = Path.GetFileName(Me.OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub btnDeleteAssembly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAssembly.Click
        ' Both the dataset rows and the tree nodes are matched by the selected node's display
        ' text, which is the Name stored in btnAddAssembly_Click.
        Try
            ' Walking backwards, because Delete on a row added since the last save removes it
            ' from Rows.
            For i As Integer = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_ASSEMBLY.Rows.Count - 1 To 0 Step -1
                Dim row As DataRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_ASSEMBLY.Rows(i)
                ' Rows already marked Deleted still sit in Rows and throw on field access, so they
                ' are skipped.
                If row.RowState <> DataRowState.Deleted Then
                    If row("Name").ToString = Me.tvAssemblies.SelectedNode.Text Then
                        row.Delete()
                    End If
                End If
            Next

            ' The available-commands tree holds one top-level node per assembly, named like the
            ' assembly node, so matching nodes are dropped with it.
            For Each node As TreeNode In Me.tvAvailableCommands.Nodes
                If node.Text = Me.tvAssemblies.SelectedNode.Text Then
                    node.Remove()
                End If
            Next
            Me.tvAssemblies.SelectedNode.Remove()
            ' With the node gone, nothing is selected, so Delete is disabled until
            ' tvAssemblies_AfterSelect runs again.
            Me.btnDeleteAssembly.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tvAssemblies_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvAssemblies.AfterSelect
        Dim flag As Boolean = False
        If Me.tvAssemblies.SelectedNode IsNot Nothing Then
            ' Only root nodes, which are assemblies, can be deleted; child nodes such as classes
            ' leave the button disabled.
            flag = Me.tvAssemblies.SelectedNode.Parent Is Nothing
        End If
        Me.btnDeleteAssembly.Enabled = flag
    End Sub

    Private Sub txtAssemblyName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAssemblyName.TextChanged
        ' An empty name cannot be added, so the handler never runs with empty text.
        Me.btnAddAssembly.Enabled = (Me.txtAssemblyName.Text.Length > 0)
    End Sub

    Private Sub tvAvailableCommands_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvAvailableCommands.AfterSelect
        If Me.tvAvailableCommands.SelectedNode IsNot Nothing Then
            Dim tnCmd As TreeNode = Me.tvAvailableCommands.SelectedNode
            'If we clicked on the Available Commands tree view
            btnAddCmd.Enabled = tnCmd.Nodes.Count = 0
            ' The assembly and class are fixed by the first command picked into an empty list. A
            ' leaf sits two levels down, so its parent is the class and its grandparent is the
            ' assembly.
            If (tnCmd.Nodes.Count = 0) And lbWorkflowCommands.Items.Count = 0 Then
                'Collapse other nodes
                CurrentAssemblyNode = tvAvailableCommands.SelectedNode.Parent.Parent
                CurrentClassNode = tvAvailableCommands.SelectedNode.Parent
                ' Collapsing every other assembly and class leaves only the chosen class open. The
                ' collapse is not cancelled because the list is still empty here.
                For Each tn As TreeNode In tvAvailableCommands.Nodes
                    If tn.Text <> CurrentAssemblyNode.Text Then
                        tn.Collapse()
                    End If
                Next
                For Each tn As TreeNode In CurrentAssemblyNode.Nodes
                    If tn.Text <> CurrentClassNode.Text Then
                        tn.Collapse()
                    End If
                Next
                tnCmd.EnsureVisible()
            End If
        End If
    End Sub

    Private Sub tvAvailableCommands_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tvAvailableCommands.BeforeExpand
        ' Blocking expand and collapse while commands are listed keeps the tree in the shape set
        ' by the first pick, so later commands come from the same visible class.
        e.Cancel = (lbWorkflowCommands.Items.Count > 0)
    End Sub

    Private Sub tvAvailableCommands_BeforeCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tvAvailableCommands.BeforeCollapse
        e.Cancel = (lbWorkflowCommands.Items.Count > 0)
    End Sub

    Private Sub lbWorkflowCommands_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbWorkflowCommands.SelectedIndexChanged
        ' The three buttons act on the selected command, so they are enabled together and only
        ' when an item is selected. Other handlers call this directly with Nothing arguments to
        ' resync the buttons.
        Me.btnUp.Enabled = (Me.lbWorkflowCommands.SelectedIndex > -1)
        Me.btnDown.Enabled = (Me.lbWorkflowCommands.SelectedIndex > -1)
        Me.btnDeleteCmd.Enabled = (Me.lbWorkflowCommands.SelectedIndex > -1)
    End Sub

    Private Sub btnAddWorkflow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddWorkflow.Click
        Try
            ' Check if the new workflow name is already used 
            For i As Integer = 0 To Me.lbWorkflows.Items.Count - 1
                ' The name is compared with each listed workflow, so two workflows never share the
                ' Name that links their command rows.
                If Me.lbWorkflows.Items(i) = Me.txtWorkflowName.Text Then
                    MessageBox.Show(Me.txtWorkflowName.Text & " is already used as a workflow name.  Select another one.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Next

            'Check if the workflow has commands
            If Me.lbWorkflowCommands.Items.Count = 0 Then
                MessageBox.Show("The " & Me.txtWorkflowName.Text & " workflow does not contain any commands.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' The commands of a workflow whose assembly or class is not in the tree have none to
            ' store.
            If CurrentAssemblyNode Is Nothing OrElse CurrentClassNode Is Nothing Then
                MessageBox.Show("The assembly or class of the " & Me.txtWorkflowName.Text & " workflow is not in the available commands.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            'Workflow name is OK, it has commands so add to list of workflows
            Me.lbWorkflows.Items.Add(Me.txtWorkflowName.Text)
            'Create the workflow in the dataset
            Dim workflowRow As DataRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOW.Rows.Add()
            workflowRow("Name") = Me.txtWorkflowName.Text
            ' These rely on the nodes recorded when the first command was picked or the workflow
            ' was selected; the tree stays frozen while commands are listed, so they match every
            ' command saved below.
            workflowRow("AssemblyName") = CurrentAssemblyNode.Text
            workflowRow("ClassName") = CurrentClassNode.Text
            workflowRow("FullAssemblyName") = CurrentAssemblyNode.Tag

            'Create all the commands in the dataset
            Dim cmdRow As DataRow
            ' Command rows are added in list order and read back in row order when the workflow is
            ' selected or scheduled, which preserves the order of the steps.
            For i As Integer = 0 To Me.lbWorkflowCommands.Items.Count - 1
                cmdRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows.Add()
                cmdRow("CommandName") = Me.lbWorkflowCommands.Items(i)
                ' The workflow name is the only link between a command row and its workflow.
                cmdRow("Name") = workflowRow("Name")
            Next

            ' Clearing the command list also unfreezes the available-commands tree, because the
            ' expand and collapse handlers check its count.
            Me.txtWorkflowName.Text = ""
            Me.lbWorkflowCommands.Items.Clear()
            ' Clearing raises no selection event, so the command buttons are refreshed by a direct
            ' call.
            lbWorkflowCommands_SelectedIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteWorkflow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteWorkflow.Click
        Try
            'Delete the workflow
            For i As Integer = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOW.Rows.Count - 1 To 0 Step -1
                Dim row As DataRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOW.Rows(i)
                If row.RowState <> DataRowState.Deleted Then
                    ' The selected list entry is the workflow name, so both the workflow row and
                    ' its command rows are matched on Name.
                    If row("Name").ToString = Me.lbWorkflows.Items(Me.lbWorkflows.SelectedIndex).ToString Then
                        row.Delete()
                    End If
                End If
            Next
            ' Command rows go with their workflow, so none is left pointing to a name that no
            ' longer exists.
            For i As Integer = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows.Count - 1 To 0 Step -1
                Dim row As DataRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows(i)
                If row.RowState <> DataRowState.Deleted Then
                    If row("Name").ToString = Me.lbWorkflows.Items(Me.lbWorkflows.SelectedIndex).ToString Then
                        row.Delete()
                    End If
                End If
            Next
            ' Now remove the workflow from the list
            Me.lbWorkflows.Items.RemoveAt(Me.lbWorkflows.SelectedIndex)
            ' After removal, the first remaining workflow is selected so the editor shows one
            ' again; an empty list leaves nothing selected.
            If Me.lbWorkflows.Items.Count > 0 Then Me.lbWorkflows.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the stored commands of a workflow with those now listed. The workflow is found by
    ''' the name in the text box, and nothing changes when no live row has that name.
    ''' </summary>
    Private Sub btnEditWorkflow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveWorkflow.Click
        Dim workflowRow As DataRow = Nothing
        Dim cmdRow As DataRow = Nothing

        Dim workflowFound As Boolean = False
        ' The loop variable is the outer workflowRow, so after Exit For it still holds the
        ' matching row used below.
        For Each workflowRow In Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOW.Rows
            If workflowRow.RowState <> DataRowState.Deleted Then
                If workflowRow("Name") = Me.txtWorkflowName.Text Then
                    workflowFound = True
                    Exit For
                End If
            End If
        Next

        If workflowFound Then
            'Delete the old commands and save the new ones
            For i As Integer = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows.Count - 1 To 0 Step -1
                Dim row As DataRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows(i)
                If row.RowState <> DataRowState.Deleted Then
                    If row("Name").ToString = Me.lbWorkflows.Items(Me.lbWorkflows.SelectedIndex).ToString Then
                        row.Delete()
                    End If
                End If
            Next
            'Create all the commands in the dataset
            For i As Integer = 0 To Me.lbWorkflowCommands.Items.Count - 1
                cmdRow = Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows.Add()
                cmdRow("CommandName") = Me.lbWorkflowCommands.Items(i)
                ' The new rows take the name from the found workflow row, which links them to it.
                cmdRow("Name") = workflowRow("Name")
            Next
        End If
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If Me.lbWorkflowCommands.SelectedIndex > 0 Then
            Dim s As String = Me.lbWorkflowCommands.Items(Me.lbWorkflowCommands.SelectedIndex).ToString
            Dim i As Integer = Me.lbWorkflowCommands.SelectedIndex
            ' Example: A,B,C with C selected (i = 2) becomes A,C,B,C after the insert; removing
            ' the original C, now at i + 1, gives A,C,B and index 1 is selected.
            Me.lbWorkflowCommands.Items.Insert(i - 1, s)
            Me.lbWorkflowCommands.Items.RemoveAt(i + 1)
            Me.lbWorkflowCommands.SelectedIndex = i - 1
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        ' The last item cannot move down. With nothing selected, the index is -1, and the test
        ' fails only when the list is empty.
        If Me.lbWorkflowCommands.SelectedIndex < Me.lbWorkflowCommands.Items.Count - 1 Then
            Dim s As String = Me.lbWorkflowCommands.Items(Me.lbWorkflowCommands.SelectedIndex).ToString
            Dim i As Integer = Me.lbWorkflowCommands.SelectedIndex
            ' Example: for A,B,C with A selected (i = 0), inserting at 2 gives A,B,A,C. The
            ' selection is still index 0, so RemoveAt drops the original A, leaving B,A,C, and
            ' index 1 is selected.
            Me.lbWorkflowCommands.Items.Insert(i + 2, s)
            Me.lbWorkflowCommands.Items.RemoveAt(Me.lbWorkflowCommands.SelectedIndex)
            Me.lbWorkflowCommands.SelectedIndex = i + 1
        End If
    End Sub

    Private Sub btnAddCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCmd.Click
        AddCommand()
    End Sub

    Private Sub btnDeleteCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCmd.Click
        ' Delete is enabled only while an item is selected, so SelectedIndex is not -1 here.
        Me.lbWorkflowCommands.Items.RemoveAt(Me.lbWorkflowCommands.SelectedIndex)
    End Sub

    Private Sub txtWorkflowName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkflowName.TextChanged
        ' Adding needs a name, so the button follows whether the box has text.
        Me.btnAddWorkflow.Enabled = (Me.txtWorkflowName.Text.Length > 0)
    End Sub

    Private Sub lbWorkflows_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbWorkflows.SelectedIndexChanged
        Me.btnDeleteWorkflow.Enabled = (Me.lbWorkflows.SelectedIndex > -1)
        Me.btnSaveWorkflow.Enabled = (Me.lbWorkflows.SelectedIndex > -1)

        ' The command list is rebuilt from the dataset on every selection change, so edits not yet
        ' saved are discarded.
        Me.lbWorkflowCommands.Items.Clear()
        ' Clear raises no SelectedIndexChanged, so the command buttons are updated here.
        lbWorkflowCommands_SelectedIndexChanged(Nothing, Nothing)

        If Me.lbWorkflows.SelectedItem Is Nothing Then
            Me.btnDeleteWorkflow.Enabled = False
            ' An empty name also disables Add through txtWorkflowName_TextChanged.
            Me.txtWorkflowName.Text = ""
            Return
        End If
        Me.btnDeleteWorkflow.Enabled = True

        ' The commands are read in stored row order, which is the order they were saved in.
        For Each row As DataRow In Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows
            If row.RowState <> DataRowState.Deleted Then
                If row("Name").ToString = Me.lbWorkflows.SelectedItem.ToString Then
                    Me.lbWorkflowCommands.Items.Add(row("CommandName").ToString)
                End If
            End If
        Next
        ' The listed commands belong to the selected workflow's assembly and class, not to the
        ' nodes of an earlier pick; both stay unset when the tree does not hold them.
        CurrentAssemblyNode = Nothing
        CurrentClassNode = Nothing
        For Each row As DataRow In Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOW.Rows
            ' Workflow names are unique, so at most one live row matches. Its assembly and class
            ' names are searched for among the assembly nodes and their class children.
            If row.RowState <> DataRowState.Deleted AndAlso row("Name").ToString = Me.lbWorkflows.SelectedItem.ToString Then
                For Each tn As TreeNode In Me.tvAvailableCommands.Nodes
                    For Each tnClass As TreeNode In tn.Nodes
                        If tn.Text = row("AssemblyName").ToString And tnClass.Text = row("ClassName").ToString Then
                            CurrentAssemblyNode = tn
                            CurrentClassNode = tnClass
                        End If
                    Next
                Next
            End If
        Next
        ' Showing the name lets the Save handler find this workflow by the text box.
        Me.txtWorkflowName.Text = Me.lbWorkflows.SelectedItem.ToString
    End Sub

    Private Sub tvAvailableCommands_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvAvailableCommands.DoubleClick
        ' A double-click on a non-leaf node only expands or collapses it; on a leaf, it adds the
        ' command like the Add button.
        If Me.tvAvailableCommands.SelectedNode Is Nothing Then Exit Sub
        If Me.tvAvailableCommands.SelectedNode.Nodes.Count = 0 Then AddCommand()
    End Sub

    ''' <summary>
    ''' Adds the selected leaf's label up to its first "(", so a label such as "Login(String user)"
    ''' adds "Login". A label without "(" gives an IndexOf result of -1, and Substring then throws.
    ''' </summary>
    Private Sub AddCommand()
        Dim i As Integer = Me.tvAvailableCommands.SelectedNode.Text.IndexOf("(")
        Me.lbWorkflowCommands.Items.Add(Me.tvAvailableCommands.SelectedNode.Text.Substring(0, i))
    End Sub

#End Region

    Private Sub btnUnselectAllUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnselectAllUsers.Click
        ' Selects or clears every session row in the grid.
        For Each row As DataGridViewRow In Me.dgSessions.Rows
            row.Selected = False
        Next
    End Sub

    Private Sub btnSelectAllUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllUsers.Click
        For Each row As DataGridViewRow In Me.dgSessions.Rows
            row.Selected = True
        Next
    End Sub

    Private Sub btnUpdateAgents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateAgents.Click
        ' Reloads the agent sessions that started since the last fill into both agent grids.
        MSP_EXT_NEW_AGENTTableAdapter.Fill(ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_AGENT)
    End Sub

#Region "Schedule tab"

    ''' <summary>
    ''' Fills the schedule fields for the chosen workflow and rebuilds the command and constructor
    ''' trees from its assembly. When no live row matches the name, the assembly and class boxes
    ''' keep their earlier values.
    ''' </summary>
    Private Sub cbWorkflow_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbWorkflow.SelectedValueChanged
        Dim assemblyName As String = ""
        For Each row As DataRow In Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOW.Rows
            If row.RowState <> DataRowState.Deleted Then
                If row("Name").ToString = Me.cbWorkflow.Text Then
                    Me.txtAssembly.Text = row("AssemblyName").ToString
                    Me.txtClass.Text = row("ClassName").ToString
                End If
            End If
        Next

        ' Each selection suggests a new test name built from the current date and time.
        Me.txtTestName.Text = "Test " & DateTime.Now.ToShortDateString & " " & DateTime.Now.ToLongTimeString

        ' Assemblies are looked up in the application folder by file name, which is why only the
        ' file name is kept when browsing.
        assemblyName = Me.AppDir() & "\" & Me.txtAssembly.Text

        ' showing commands of the selected workflow
        If Not File.Exists(assemblyName) Then Return

        ' Both trees are cleared only after the file is found, so a missing assembly leaves the
        ' earlier trees on screen.
        testDriver = Assembly.LoadFile(assemblyName)
        Dim tnc As TreeNode
        Dim tnParam As TreeNode
        Dim classType As Type
        Me.tvCommands.Nodes.Clear()

        For Each row As DataRow In Me.ALTATO_Test_FrameworkDataSet.MSP_EXT_NEW_WORKFLOWCOMMAND.Rows
            If row.RowState <> DataRowState.Deleted Then
                If row("Name").ToString = Me.cbWorkflow.Text Then
                    ' this command belongs to the selected workflow, so find this command in the specific assembly
                    classType = testDriver.GetType(Me.txtClass.Text)
                    If Not classType Is Nothing Then
                        Dim method As MethodInfo = FindMethod(row("CommandName").ToString, classType, testDriver)
                        If Not (method Is Nothing) Then
                            ' We found this method in the current class
                            Dim paramList As String = GetParamList(method)
                            ' The node text is whatever GetParamList builds for the method. The
                            ' Tag holds the method name used to call it.
                            tnc = Me.tvCommands.Nodes.Add(paramList)
                            tnc.Tag = method.Name   ' the name of the selected command in the selected assembly
                            ' find the node for the selected parameter
                            For Each param As System.Reflection.ParameterInfo In method.GetParameters
                                Dim pi As New CmdParamInfo()
                                pi.pi = param
                                ' Every custom attribute on the method is kept with each
                                ' parameter, and the lookups below pick the one matching that
                                ' parameter's name.
                                pi.attribs = method.GetCustomAttributes(False)
                                ' The label has the form "name=default", for example "user=admin"
                                ' when the attribute gives the default admin, and an empty value
                                ' when no attribute matches.
                                paramList = param.Name & "=" & GetDefaultValue(pi.attribs, param.Name)
                                pi.value = GetDefaultValue(pi.attribs, param.Name)
                                tnParam = tnc.Nodes.Add(paramList)
                                tnParam.Tag = pi
                            Next
                        End If
                    End If
                End If
            End If
        Next
        Me.tvCommands.ExpandAll()

        Dim tn As TreeNode
        Me.tvConstructors.Nodes.Clear()
        classType = testDriver.GetType(Me.txtClass.Text)
        If Not classType Is Nothing Then
            ' Only public constructors are listed, each shown as Initialize followed by its
            ' parameter list.
            For Each constructor As ConstructorInfo In classType.GetConstructors()
                Dim paramList As String = GetParamList(constructor)
                tn = Me.tvConstructors.Nodes.Add("Initialize" & paramList)
                tn.Tag = constructor.Name   ' the name of the selected command in the selected assembly
                ' find the node for the selected parameter
                For Each param As System.Reflection.ParameterInfo In constructor.GetParameters
                    Dim pi As CmdParamInfo = New CmdParamInfo()
                    pi.pi = param
                    ' As for commands, defaults and Required come from the constructor's
                    ' WWCOETFParameter attributes, matched by parameter name.
                    pi.attribs = constructor.GetCustomAttributes(False)
                    pi.value = GetDefaultValue(pi.attribs, param.Name)
                    tnParam = tn.Nodes.Add(param.Name & "=" & pi.value)
                    tnParam.Tag = pi
                Next
            Next
            Me.tvConstructors.ExpandAll()
        End If
    End Sub

    ''' <summary>
    ''' GetMethods returns public methods, including inherited ones. Only methods declared by the
    ''' class named in txtClass are matched, so a command named like an inherited base-class method
    ''' is not found. With overloads, the first one returned wins.
    ''' </summary>
    Private Function FindMethod(ByVal methodName As String, ByVal classType As Type, ByVal testDriver As System.Reflection.Assembly) As MethodInfo
        For Each method As MethodInfo In classType.GetMethods()
            'Check if the method is declared by the selected class
            If testDriver.GetType(Me.txtClass.Text).ToString = method.DeclaringType.ToString Then
                If method.Name = methodName Then
                    ' We found this method in the current class
                    Return method
                End If
            End If
        Next
        Return Nothing
    End Function

    ' Show parameters of the selected commands from the available commands tree
    Private Sub tvCommands_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvCommands.AfterSelect
        GetNodeParams(Me.tvCommands)
    End Sub

    Private Sub tvConstructors_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvConstructors.AfterSelect
        GetNodeParams(Me.tvConstructors)
    End Sub

    Private Sub GetNodeParams(ByVal tv As TreeView)
        If Not (tv.SelectedNode Is Nothing) Then
            ' Inline label editing is turned off, so parameter values change only through the
            ' dialog and always keep the "name=value" form.
            tv.LabelEdit = False
            ' Level 0 nodes are commands or constructors; only their children, which carry a
            ' CmdParamInfo tag, can be edited.
            If tv.SelectedNode.Level = 1 Then ' Only params can be edited
                Dim p As New CmdParams()
                'Load
                Dim paramInfo As CmdParamInfo = CType(tv.SelectedNode.Tag, CmdParamInfo)
                p.txtName.Text = paramInfo.pi.Name
                p.txtType.Text = paramInfo.pi.ParameterType.ToString
                p.Required = GetRequired(paramInfo.attribs, paramInfo.pi.Name)

                ' The type name of a ByRef Boolean parameter is "Boolean&", so only a plain
                ' Boolean is shown as a bool.
                If paramInfo.pi.ParameterType.Name = "Boolean" Then
                    p.IsBool = True
                Else
                    p.IsBool = False
                End If
                ' value was not set yet, so load the default value for this field from the attributes
                If Not paramInfo.edited Then
                    p.ParamValue = GetDefaultValue(paramInfo.attribs, paramInfo.pi.Name)
                Else
                    p.ParamValue = paramInfo.value
                End If
                'Show and capture
                If p.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    paramInfo.value = p.ParamValue
                    paramInfo.edited = True
                    ' modify the parameter viewer 
                    tv.SelectedNode.Text = paramInfo.pi.Name & "=" & paramInfo.value
                End If
                ' Clearing the selection lets a click on the same parameter raise AfterSelect
                ' again and reopen the dialog.
                tv.SelectedNode = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the DefaultValue of the first attribute whose Name equals the parameter name, or ""
    ''' when the array is Nothing or nothing matches. Every attribute is cast to WWCOETFParameter,
    ''' so a member carrying another attribute type throws InvalidCastException.
    ''' </summary>
    Private Function GetDefaultValue(ByVal attribs As System.Array, ByVal name As String) As String
        If attribs Is Nothing Then Return ""
        For Each attrib As System.Attribute In attribs
            If DirectCast(attrib, BriraRa.WWCOETFParameter).Name = name Then
                Return DirectCast(attrib, BriraRa.WWCOETFParameter).DefaultValue
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Works like GetDefaultValue but returns Required; a parameter with no matching attribute, or
    ''' no attributes at all, counts as required.
    ''' </summary>
    Private Function GetRequired(ByVal attribs As System.Array, ByVal name As String) As Boolean
        If attribs Is Nothing Then Return True
        For Each attrib As System.Attribute In attribs
            If DirectCast(attrib, BriraRa.WWCOETFParameter).Name = name Then
                Return DirectCast(attrib, BriraRa.WWCOETFParameter).Required
            End If
        Next
        Return True
    End Function

    Private Sub chkExecuteOnce_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkExecuteOnce.CheckedChanged
        ' A duration applies only to repeated runs, so it is disabled for a single run.
        Me.txtDuration.Enabled = Not Me.chkExecuteOnce.Checked
    End Sub

    Private Sub chkExecuteImmediate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkExecuteImmediate.CheckedChanged
        ' An immediate run needs no start time, so the picker is disabled.
        Me.dtpStart.Enabled = Not chkExecuteImmediate.Checked
    End Sub

#End Region

End Class
End Namespace
