Public NotInheritable Class AboutBox1
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'show the name and copyright line that the splash screen shows, and the program version
        Using Splash As New SplashScreen1
            ApplicationTitle.Text = Splash.ApplicationTitle.Text
            Copyright.Text = Splash.Copyright.Text
        End Using
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
    End Sub

End Class
