Namespace TestFrameworkController
''' <summary>
''' What the Test tab keeps in the Tag of each parameter node: the parameter, the
''' WWCOETFParameter attributes of its command or constructor, the value to submit and whether
''' the user has set it through the CmdParams dialog.
''' </summary>
Public Class CmdParamInfo
    Public pi As System.Reflection.ParameterInfo
    Public attribs As System.Array
    Public value As String
    Public edited As Boolean
End Class
End Namespace
