Option Strict Off
Option Explicit On

Partial Public Class ALTATO_Test_FrameworkDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_WORKFLOWCOMMANDRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_WORKFLOWCOMMANDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_TESTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_TESTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_TESTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_TESTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_COMMANDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_COMMANDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_COMMANDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_COMMANDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_AGENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_AGENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_AGENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_AGENTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_AGENTTESTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_AGENTTESTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_AGENTTESTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_AGENTTESTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetAllTestsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetAllTestsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetAllTestsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetAllTestsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetAllAgentTestsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetAllAgentTestsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetAllAgentTestsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetAllAgentTestsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_GetAllCommandResultsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_GetAllCommandResultsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_GetAllCommandResultsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_GetAllCommandResultsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_INITIALIZATION_PARAMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_INITIALIZATION_PARAMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_INITIALIZATION_PARAMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_INITIALIZATION_PARAMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_PARAMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MSP_EXT_NEW_PARAMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MSP_EXT_NEW_PARAMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MSP_EXT_NEW_PARAMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub MSP_EXT_NEW_ASSEMBLYRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_ASSEMBLYRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_WORKFLOWRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_WORKFLOWRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_WORKFLOWCOMMANDRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_WORKFLOWCOMMANDRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_TESTRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_TESTRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_COMMANDRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_COMMANDRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_AGENTRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_AGENTRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_AGENTTESTRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_AGENTTESTRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetAllTestsRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetAllTestsRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetAllAgentTestsRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetAllAgentTestsRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_GetAllCommandResultsRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_GetAllCommandResultsRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_INITIALIZATION_PARAMRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_INITIALIZATION_PARAMRowChangeEvent)
    
    Public Delegate Sub MSP_EXT_NEW_PARAMRowChangeEventHandler(ByVal sender As Object, ByVal e As MSP_EXT_NEW_PARAMRowChangeEvent)
    
End Class
