Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
