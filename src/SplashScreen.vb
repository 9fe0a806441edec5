Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(sender As Object, e As EventArgs) Handles Me.Load
        Version.Text = My.Settings.Version
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
