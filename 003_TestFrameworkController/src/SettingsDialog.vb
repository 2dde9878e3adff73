Imports System.Xml

Namespace TestFrameworkController
Public Class SettingsDialog
    Private xmlDoc As XmlDocument
    Private configFile As String
    Private connstr As String

#Region "Constructor/Destructors"
    Private Sub SettingsDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim endIndex As Integer
        Dim startIndex As Integer

        Try
            xmlDoc = New XmlDocument()
            xmlDoc.XmlResolver = Nothing

            configFile = Application.ExecutablePath + ".config"
            xmlDoc.Load(configFile)

            ' Only the first add entry is read, and OK rewrites that same entry.
            Dim xmlNode As XmlNode = xmlDoc.SelectSingleNode("configuration/connectionStrings/add")

            connstr = xmlNode.Attributes("connectionString").Value

            startIndex = connstr.IndexOf("Data Source=")
            ' 12 is the length of "Data Source="; a ';' must follow the value or Substring throws
            ' into the message box.
            startIndex = startIndex + 12
            endIndex = connstr.IndexOf(";", startIndex)
            txtDBServer.Text = connstr.Substring(startIndex, endIndex - startIndex)

            startIndex = connstr.IndexOf("Initial Catalog=")
            ' 16 is the length of "Initial Catalog=".
            startIndex = startIndex + 16
            endIndex = connstr.IndexOf(";", startIndex)
            txtDBName.Text = connstr.Substring(startIndex, endIndex - startIndex)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
#End Region

#Region "Methods"


    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        Try
            Dim xmlNode As XmlNode = xmlDoc.SelectSingleNode("configuration/connectionStrings/add")

            ' Only these three keys are written; any others in the loaded string are dropped.
            connstr = "Data Source=" & txtDBServer.Text & ";Initial Catalog=" & txtDBName.Text & ";Integrated Security=True"
            xmlNode.Attributes("connectionString").Value = connstr

            xmlDoc.Save(configFile)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

#End Region

#Region "Properties"


    Public ReadOnly Property ConnectionString() As String
        Get
            ' Holds the loaded string until OK overwrites it.
            Return connstr
        End Get
    End Property

#End Region
End Class
End Namespace
