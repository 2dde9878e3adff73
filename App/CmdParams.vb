Namespace TestFrameworkController
Public Class CmdParams
    Private isBoolVal As Boolean

#Region "Properties"

    Public Property Required() As Boolean
        Get
            Return chkRequired.Checked
        End Get
        Set(ByVal value As Boolean)
            chkRequired.Checked = value
        End Set
    End Property

    ' A Boolean parameter is entered with a check box instead of the text box.
    Public Property IsBool() As Boolean
        Get
            Return isBoolVal
        End Get
        Set(ByVal value As Boolean)
            isBoolVal = value
            chkValue.Visible = value
            txtValue.Visible = Not value
        End Set
    End Property

    Public Property ParamValue() As String
        Get
            If IsBool Then Return chkValue.Checked.ToString
            Return txtValue.Text
        End Get
        Set(ByVal value As String)
            txtValue.Text = value
            chkValue.Checked = (String.Compare(value, "True", True) = 0)
        End Set
    End Property

#End Region
End Class
End Namespace
