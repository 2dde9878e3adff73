' Splash form sized to its background image, with a blocking fade-out.
Namespace TestFrameworkController
Public Class Splash
    Private Sub Splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the form size to accomodate image 
        Me.Size = Me.BackgroundImage.Size()
    End Sub

    Public Sub FadeForm()
        ' About twenty 0.05 steps with 100 ms sleeps take roughly two seconds; DoEvents lets the
        ' form repaint meanwhile.
        Do While Me.Opacity > 0
            Me.Opacity = Me.Opacity - 0.05
            System.Threading.Thread.Sleep(100)
            Application.DoEvents()
        Loop
    End Sub
End Class
End Namespace
