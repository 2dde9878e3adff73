Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Resource1
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TestFrameworkAgent.Resource1", GetType(Resource1).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Blank() As String
            Get
                Return ResourceManager.GetString("Blank", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CloseAllProjects() As String
            Get
                Return ResourceManager.GetString("CloseAllProjects", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LocationOfResults() As String
            Get
                Return ResourceManager.GetString("LocationOfResults", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MinutesBetweenSaves() As String
            Get
                Return ResourceManager.GetString("MinutesBetweenSaves", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProjectName() As String
            Get
                Return ResourceManager.GetString("ProjectName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProjectProAction() As String
            Get
                Return ResourceManager.GetString("ProjectProAction", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RunActions() As String
            Get
                Return ResourceManager.GetString("RunActions", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RunBasedOnTimer() As String
            Get
                Return ResourceManager.GetString("RunBasedOnTimer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RunNow() As String
            Get
                Return ResourceManager.GetString("RunNow", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StartTime() As String
            Get
                Return ResourceManager.GetString("StartTime", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StartTimer() As String
            Get
                Return ResourceManager.GetString("StartTimer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Status() As String
            Get
                Return ResourceManager.GetString("Status", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Summary() As String
            Get
                Return ResourceManager.GetString("Summary", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestGuid() As String
            Get
                Return ResourceManager.GetString("TestGuid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestNumber() As String
            Get
                Return ResourceManager.GetString("TestNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ThreadName() As String
            Get
                Return ResourceManager.GetString("ThreadName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UseProjectServer() As String
            Get
                Return ResourceManager.GetString("UseProjectServer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property User1() As String
            Get
                Return ResourceManager.GetString("User1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserProjectServer() As String
            Get
                Return ResourceManager.GetString("UserProjectServer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VersionOfProjectPro() As String
            Get
                Return ResourceManager.GetString("VersionOfProjectPro", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
