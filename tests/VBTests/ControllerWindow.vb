''' <summary>
''' Shared helpers for tests of the controller's main window (UXFrmTestController): open the window
''' as the program does, reach its controls and fields by name, and call its private handlers.
''' </summary>
Public Module ControllerWindow
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
    Public Const ConnectionSetting As String = "ALTATO_Test_FrameworkConnectionString"

    ''' <summary>The connection string of the controller's database in tests/VBTests/App.config.</summary>
    Public Function ConnectionString() As String
        Return System.Configuration.ConfigurationManager.ConnectionStrings("My.MySettings." & ConnectionSetting).ConnectionString
    End Function

    ''' <summary>
    ''' Creates the main window and shows it, which runs its Load (splash, connect, fill) with the
    ''' given connection string, or else the one of the test config. On Mono, My.Settings under
    ''' NUnit does not read the test assembly's config file, so the setting is given here.
    ''' </summary>
    Public Function OpenWindow(Optional ByVal connStr As String = Nothing) As Form
        Dim settings As System.Configuration.ApplicationSettingsBase = GetType(TestFrameworkController.UXFrmTestController).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing)
        settings(ConnectionSetting) = If(connStr, ConnectionString())
        Dim frm As New TestFrameworkController.UXFrmTestController()
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Closes and disposes the window without the Exit menu's question.</summary>
    Public Sub CloseWindow(ByVal frm As Form)
        If frm IsNot Nothing AndAlso Not frm.IsDisposed Then frm.Dispose()
        Application.DoEvents()
    End Sub

    ''' <summary>The control, component or private field of the window with this name.</summary>
    Public Function Member(Of T)(ByVal frm As Object, ByVal name As String) As T
        Dim type As Type = frm.GetType()
        Do While type IsNot Nothing
            ' WithEvents fields compile to a property of that name over a field "_name".
            Dim p As PropertyInfo = type.GetProperty(name, Members Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return CType(p.GetValue(frm, Nothing), T)
            Dim f As FieldInfo = type.GetField(name, Members Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return CType(f.GetValue(frm), T)
            type = type.BaseType
        Loop
        Throw New MissingMemberException(frm.GetType().FullName, name)
    End Function

    ''' <summary>The control, component or field of the window with this name, untyped.</summary>
    Public Function Member(ByVal frm As Object, ByVal name As String) As Object
        Return Member(Of Object)(frm, name)
    End Function

    ''' <summary>Calls a private method of the window by name, e.g. Invoke(frm, "SaveData").</summary>
    Public Function Invoke(ByVal frm As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return frm.GetType().InvokeMember(name, BindingFlags.InvokeMethod Or Members, Nothing, frm, args)
    End Function

    ''' <summary>Clicks the window's menu item of this name, e.g. Click(frm, "menuSaveChanges"), as a user does.</summary>
    Public Sub Click(ByVal frm As Object, ByVal menuItem As String)
        Member(Of ToolStripItem)(frm, menuItem).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Answers the next message box the window shows. Mono shows a message box as a modal form,
    ''' found here by a timer that runs inside its modal loop.
    ''' </summary>
    Public Sub AnswerNextMessageBox(ByVal answer As DialogResult)
        Dim t As New System.Windows.Forms.Timer() With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       t.Dispose()
                                       f.DialogResult = answer
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub
End Module
