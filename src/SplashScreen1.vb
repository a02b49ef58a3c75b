''' <summary>
''' Fills the splash screen labels on load; the version label's designer text acts as a format
''' string whose placeholders receive the major and minor version numbers.
''' </summary>
Public NotInheritable Class SplashScreen1
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'set the program version 
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = "Copyright © Galrenex Eltator 2012"
    End Sub

End Class
