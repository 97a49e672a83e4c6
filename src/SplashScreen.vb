Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Title.Text = My.Application.Info.Title
        SplashTimer.Start()
    End Sub

    Private Sub SplashTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplashTimer.Tick
        ' This is the main form: closing it would end the program, so it only hides.
        SplashTimer.Stop()
        Me.Hide()
        Login.Show()
    End Sub
End Class
