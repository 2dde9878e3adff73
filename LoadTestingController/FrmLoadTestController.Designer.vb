<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLoadTestController
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnUpdateForTestRun = New System.Windows.Forms.Button
        Me.TBNumberofTasks = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TBTestNumber = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TBTester = New System.Windows.Forms.TextBox
        Me.TBTEstNotes = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TBTestDescription = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TBDBNumber = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CBServiceStatus = New System.Windows.Forms.CheckBox
        Me.BtnUpdateServiceStatus = New System.Windows.Forms.Button
        Me.BtnClearCommandTable = New System.Windows.Forms.Button
        Me.BtnReplay = New System.Windows.Forms.Button
        Me.BtnClearForTestNumber = New System.Windows.Forms.Button
        Me.CBIncludeHistory = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CBSingleUserTest = New System.Windows.Forms.CheckBox
        Me.BtnForceAdminUsername = New System.Windows.Forms.Button
        Me.BtnAcceptTransactions = New System.Windows.Forms.Button
        Me.TBProjectProFileNameSuffix = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TBSQLServerDescription = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TBApplicationServerDescription = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TBConcurrencyNo = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.CBProjectProAction = New System.Windows.Forms.ComboBox
        Me.RBP11 = New System.Windows.Forms.RadioButton
        Me.RBP12 = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnUpdateForTestRun
        '
        Me.BtnUpdateForTestRun.Location = New System.Drawing.Point(293, 112)
        Me.BtnUpdateForTestRun.Name = "BtnUpdateForTestRun"
        Me.BtnUpdateForTestRun.Size = New System.Drawing.Size(75, 23)
        Me.BtnUpdateForTestRun.TabIndex = 0
        Me.BtnUpdateForTestRun.Text = "Update"
        Me.BtnUpdateForTestRun.UseVisualStyleBackColor = True
        '
        'TBNumberofTasks
        '
        Me.TBNumberofTasks.Location = New System.Drawing.Point(127, 39)
        Me.TBNumberofTasks.Name = "TBNumberofTasks"
        Me.TBNumberofTasks.Size = New System.Drawing.Size(100, 20)
        Me.TBNumberofTasks.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "No of Tasks"
        '
        'TBTestNumber
        '
        Me.TBTestNumber.Location = New System.Drawing.Point(127, 65)
        Me.TBTestNumber.Name = "TBTestNumber"
        Me.TBTestNumber.Size = New System.Drawing.Size(100, 20)
        Me.TBTestNumber.TabIndex = 3
        Me.TBTestNumber.Text = "Test Number "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Test Number"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RBP12)
        Me.GroupBox1.Controls.Add(Me.RBP11)
        Me.GroupBox1.Controls.Add(Me.CBProjectProAction)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TBConcurrencyNo)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TBApplicationServerDescription)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TBSQLServerDescription)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TBProjectProFileNameSuffix)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TBTester)
        Me.GroupBox1.Controls.Add(Me.TBTEstNotes)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TBTestDescription)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TBDBNumber)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TBNumberofTasks)
        Me.GroupBox1.Controls.Add(Me.BtnUpdateForTestRun)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TBTestNumber)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 467)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Settings for Test Run"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(208, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Tester"
        '
        'TBTester
        '
        Me.TBTester.Enabled = False
        Me.TBTester.Location = New System.Drawing.Point(251, 9)
        Me.TBTester.Name = "TBTester"
        Me.TBTester.Size = New System.Drawing.Size(100, 20)
        Me.TBTester.TabIndex = 11
        '
        'TBTEstNotes
        '
        Me.TBTEstNotes.Location = New System.Drawing.Point(28, 433)
        Me.TBTEstNotes.Multiline = True
        Me.TBTEstNotes.Name = "TBTEstNotes"
        Me.TBTEstNotes.Size = New System.Drawing.Size(309, 52)
        Me.TBTEstNotes.TabIndex = 10
        Me.TBTEstNotes.Text = "4 Proc ES7000, 1 App Server 4 Proc"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 417)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Issues Encountered/Notes"
        '
        'TBTestDescription
        '
        Me.TBTestDescription.Location = New System.Drawing.Point(27, 367)
        Me.TBTestDescription.Multiline = True
        Me.TBTestDescription.Name = "TBTestDescription"
        Me.TBTestDescription.Size = New System.Drawing.Size(309, 52)
        Me.TBTestDescription.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 351)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Test Description"
        '
        'TBDBNumber
        '
        Me.TBDBNumber.Location = New System.Drawing.Point(127, 94)
        Me.TBDBNumber.Name = "TBDBNumber"
        Me.TBDBNumber.Size = New System.Drawing.Size(100, 20)
        Me.TBDBNumber.TabIndex = 6
        Me.TBDBNumber.Text = "DB Number"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "DB Number"
        '
        'CBServiceStatus
        '
        Me.CBServiceStatus.AutoSize = True
        Me.CBServiceStatus.Location = New System.Drawing.Point(19, 28)
        Me.CBServiceStatus.Name = "CBServiceStatus"
        Me.CBServiceStatus.Size = New System.Drawing.Size(60, 17)
        Me.CBServiceStatus.TabIndex = 6
        Me.CBServiceStatus.Text = "Started"
        Me.CBServiceStatus.UseVisualStyleBackColor = True
        '
        'BtnUpdateServiceStatus
        '
        Me.BtnUpdateServiceStatus.Location = New System.Drawing.Point(85, 24)
        Me.BtnUpdateServiceStatus.Name = "BtnUpdateServiceStatus"
        Me.BtnUpdateServiceStatus.Size = New System.Drawing.Size(75, 23)
        Me.BtnUpdateServiceStatus.TabIndex = 7
        Me.BtnUpdateServiceStatus.Text = "Update"
        Me.BtnUpdateServiceStatus.UseVisualStyleBackColor = True
        '
        'BtnClearCommandTable
        '
        Me.BtnClearCommandTable.Location = New System.Drawing.Point(516, 105)
        Me.BtnClearCommandTable.Name = "BtnClearCommandTable"
        Me.BtnClearCommandTable.Size = New System.Drawing.Size(118, 23)
        Me.BtnClearCommandTable.TabIndex = 9
        Me.BtnClearCommandTable.Text = "Clear Command Table"
        Me.BtnClearCommandTable.UseVisualStyleBackColor = True
        '
        'BtnReplay
        '
        Me.BtnReplay.Location = New System.Drawing.Point(392, 105)
        Me.BtnReplay.Name = "BtnReplay"
        Me.BtnReplay.Size = New System.Drawing.Size(118, 23)
        Me.BtnReplay.TabIndex = 10
        Me.BtnReplay.Text = "Replay "
        Me.BtnReplay.UseVisualStyleBackColor = True
        '
        'BtnClearForTestNumber
        '
        Me.BtnClearForTestNumber.Location = New System.Drawing.Point(392, 258)
        Me.BtnClearForTestNumber.Name = "BtnClearForTestNumber"
        Me.BtnClearForTestNumber.Size = New System.Drawing.Size(242, 23)
        Me.BtnClearForTestNumber.TabIndex = 2
        Me.BtnClearForTestNumber.Text = "Clear 4 Test Number"
        Me.BtnClearForTestNumber.UseVisualStyleBackColor = True
        '
        'CBIncludeHistory
        '
        Me.CBIncludeHistory.AutoSize = True
        Me.CBIncludeHistory.Location = New System.Drawing.Point(394, 235)
        Me.CBIncludeHistory.Name = "CBIncludeHistory"
        Me.CBIncludeHistory.Size = New System.Drawing.Size(165, 17)
        Me.CBIncludeHistory.TabIndex = 11
        Me.CBIncludeHistory.Text = "Include History when deleting"
        Me.CBIncludeHistory.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CBSingleUserTest)
        Me.GroupBox2.Controls.Add(Me.CBServiceStatus)
        Me.GroupBox2.Controls.Add(Me.BtnUpdateServiceStatus)
        Me.GroupBox2.Location = New System.Drawing.Point(392, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 84)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Concurrency Client Status"
        '
        'CBSingleUserTest
        '
        Me.CBSingleUserTest.AutoSize = True
        Me.CBSingleUserTest.Location = New System.Drawing.Point(19, 61)
        Me.CBSingleUserTest.Name = "CBSingleUserTest"
        Me.CBSingleUserTest.Size = New System.Drawing.Size(98, 17)
        Me.CBSingleUserTest.TabIndex = 8
        Me.CBSingleUserTest.Text = "Single PM Test"
        Me.CBSingleUserTest.UseVisualStyleBackColor = True
        '
        'BtnForceAdminUsername
        '
        Me.BtnForceAdminUsername.Location = New System.Drawing.Point(392, 143)
        Me.BtnForceAdminUsername.Name = "BtnForceAdminUsername"
        Me.BtnForceAdminUsername.Size = New System.Drawing.Size(242, 23)
        Me.BtnForceAdminUsername.TabIndex = 13
        Me.BtnForceAdminUsername.Text = "Force Admin Usernamefor test"
        Me.BtnForceAdminUsername.UseVisualStyleBackColor = True
        '
        'BtnAcceptTransactions
        '
        Me.BtnAcceptTransactions.Location = New System.Drawing.Point(394, 192)
        Me.BtnAcceptTransactions.Name = "BtnAcceptTransactions"
        Me.BtnAcceptTransactions.Size = New System.Drawing.Size(240, 23)
        Me.BtnAcceptTransactions.TabIndex = 14
        Me.BtnAcceptTransactions.Text = "Accept Transactions"
        Me.BtnAcceptTransactions.UseVisualStyleBackColor = True
        '
        'TBProjectProFileNameSuffix
        '
        Me.TBProjectProFileNameSuffix.Location = New System.Drawing.Point(26, 193)
        Me.TBProjectProFileNameSuffix.Name = "TBProjectProFileNameSuffix"
        Me.TBProjectProFileNameSuffix.Size = New System.Drawing.Size(310, 20)
        Me.TBProjectProFileNameSuffix.TabIndex = 14
        Me.TBProjectProFileNameSuffix.Text = "LocalNoOutlineCodes Line Sample Project"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "ProPro FileName Suffix"
        '
        'TBSQLServerDescription
        '
        Me.TBSQLServerDescription.Location = New System.Drawing.Point(26, 269)
        Me.TBSQLServerDescription.Name = "TBSQLServerDescription"
        Me.TBSQLServerDescription.Size = New System.Drawing.Size(310, 20)
        Me.TBSQLServerDescription.TabIndex = 16
        Me.TBSQLServerDescription.Text = "ES7000 4 Way"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(24, 254)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "SQL Server Description"
        '
        'TBApplicationServerDescription
        '
        Me.TBApplicationServerDescription.Location = New System.Drawing.Point(26, 312)
        Me.TBApplicationServerDescription.Name = "TBApplicationServerDescription"
        Me.TBApplicationServerDescription.Size = New System.Drawing.Size(310, 20)
        Me.TBApplicationServerDescription.TabIndex = 18
        Me.TBApplicationServerDescription.Text = "4 way xeon 3Ghz"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 297)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Application Server Description"
        '
        'TBConcurrencyNo
        '
        Me.TBConcurrencyNo.Location = New System.Drawing.Point(251, 62)
        Me.TBConcurrencyNo.Name = "TBConcurrencyNo"
        Me.TBConcurrencyNo.Size = New System.Drawing.Size(100, 20)
        Me.TBConcurrencyNo.TabIndex = 19
        Me.TBConcurrencyNo.Text = "10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(248, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Concurrency No"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(26, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Project Pro Action"
        '
        'CBProjectProAction
        '
        Me.CBProjectProAction.FormattingEnabled = True
        Me.CBProjectProAction.Items.AddRange(New Object() {"Save Project Open Write Same Name"})
        Me.CBProjectProAction.Location = New System.Drawing.Point(27, 230)
        Me.CBProjectProAction.Name = "CBProjectProAction"
        Me.CBProjectProAction.Size = New System.Drawing.Size(305, 21)
        Me.CBProjectProAction.TabIndex = 22
        Me.CBProjectProAction.Text = "Save Project Open Write Same Name"
        '
        'RBP11
        '
        Me.RBP11.AutoSize = True
        Me.RBP11.Checked = True
        Me.RBP11.Location = New System.Drawing.Point(44, 117)
        Me.RBP11.Name = "RBP11"
        Me.RBP11.Size = New System.Drawing.Size(44, 17)
        Me.RBP11.TabIndex = 23
        Me.RBP11.TabStop = True
        Me.RBP11.Text = "P11"
        Me.RBP11.UseVisualStyleBackColor = True
        '
        'RBP12
        '
        Me.RBP12.AutoSize = True
        Me.RBP12.Location = New System.Drawing.Point(44, 141)
        Me.RBP12.Name = "RBP12"
        Me.RBP12.Size = New System.Drawing.Size(44, 17)
        Me.RBP12.TabIndex = 24
        Me.RBP12.Text = "P12"
        Me.RBP12.UseVisualStyleBackColor = True
        '
        'FrmLoadTestController
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 538)
        Me.Controls.Add(Me.BtnAcceptTransactions)
        Me.Controls.Add(Me.BtnForceAdminUsername)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CBIncludeHistory)
        Me.Controls.Add(Me.BtnClearForTestNumber)
        Me.Controls.Add(Me.BtnReplay)
        Me.Controls.Add(Me.BtnClearCommandTable)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FrmLoadTestController"
        Me.Text = "Test Run Controller"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnUpdateForTestRun As System.Windows.Forms.Button
    Friend WithEvents TBNumberofTasks As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBTestNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CBServiceStatus As System.Windows.Forms.CheckBox
    Friend WithEvents BtnUpdateServiceStatus As System.Windows.Forms.Button
    Friend WithEvents BtnClearCommandTable As System.Windows.Forms.Button
    Friend WithEvents BtnReplay As System.Windows.Forms.Button
    Friend WithEvents BtnClearForTestNumber As System.Windows.Forms.Button
    Friend WithEvents CBIncludeHistory As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TBDBNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnForceAdminUsername As System.Windows.Forms.Button
    Friend WithEvents CBSingleUserTest As System.Windows.Forms.CheckBox
    Friend WithEvents BtnAcceptTransactions As System.Windows.Forms.Button
    Friend WithEvents TBTestDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TBTEstNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TBTester As System.Windows.Forms.TextBox
    Friend WithEvents TBProjectProFileNameSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TBApplicationServerDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TBSQLServerDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TBConcurrencyNo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CBProjectProAction As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RBP12 As System.Windows.Forms.RadioButton
    Friend WithEvents RBP11 As System.Windows.Forms.RadioButton

End Class
