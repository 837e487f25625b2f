''' <summary>
''' Closing blocks the calling thread for five seconds, then hides the form; loading does nothing.
''' </summary>
Public NotInheritable Class Splash

    Private Sub Splash_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        System.Threading.Thread.Sleep(5000)
        Me.Hide()
    End Sub

    Private Sub Splash_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
