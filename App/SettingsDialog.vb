' Reads the server and database names from the first connectionStrings entry of the program's
' .config file into two text boxes, and on OK writes a rebuilt connection string back to that
' file. The load handler keeps the parsed document and file path in fields, and the OK handler
' edits and saves that same document.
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
            ' With no resolver, the loader does not fetch external DTDs or entities referenced by
            ' the file.
            xmlDoc.XmlResolver = Nothing

            configFile = Application.ExecutablePath + ".config"
            xmlDoc.Load(configFile)

            Dim xmlNode As XmlNode = xmlDoc.SelectSingleNode("configuration/connectionStrings/add")

            connstr = xmlNode.Attributes("connectionString").Value

            startIndex = connstr.IndexOf("Data Source=", StringComparison.OrdinalIgnoreCase)
            If startIndex >= 0 Then
                ' 12 is the length of "Data Source="; the value runs to the next ';' or the end.
                startIndex = startIndex + 12
                endIndex = connstr.IndexOf(";", startIndex)
                If endIndex < 0 Then endIndex = connstr.Length
                txtDBServer.Text = connstr.Substring(startIndex, endIndex - startIndex)
            End If

            startIndex = connstr.IndexOf("Initial Catalog=", StringComparison.OrdinalIgnoreCase)
            If startIndex >= 0 Then
                ' 16 is the length of "Initial Catalog="; for "Initial Catalog=Tests;..." the box
                ' gets "Tests".
                startIndex = startIndex + 16
                endIndex = connstr.IndexOf(";", startIndex)
                If endIndex < 0 Then endIndex = connstr.Length
                txtDBName.Text = connstr.Substring(startIndex, endIndex - startIndex)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
#End Region

#Region "Methods"


    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        Try
            Dim xmlNode As XmlNode = xmlDoc.SelectSingleNode("configuration/connectionStrings/add")

            ' Any other keys of the original string are dropped; only server, database and
            ' integrated security are written.
            Dim newConnstr As String = "Data Source=" & txtDBServer.Text & ";Initial Catalog=" & txtDBName.Text & ";Integrated Security=True"
            xmlNode.Attributes("connectionString").Value = newConnstr

            xmlDoc.Save(configFile)
            ' connstr changes only after Save succeeds, so a failed save leaves ConnectionString
            ' at its previous value.
            connstr = newConnstr

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Resetting DialogResult to None keeps the form from closing with an OK result after a
            ' failure.
            Me.DialogResult = DialogResult.None
        End Try

    End Sub

#End Region

#Region "Properties"


    Public ReadOnly Property ConnectionString() As String
        Get
            Return connstr
        End Get
    End Property

#End Region
End Class
End Namespace
