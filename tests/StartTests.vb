''' <summary>
''' The program's start, as My.MyApplication runs it.
''' </summary>
<Collection("Forms")>
Public Class StartTests

    ''' <summary>Reaches the forms that the application framework asks My.MyApplication for.</summary>
    Friend Class StartProbe
        Inherits WindowsApplication1.My.MyApplication

        ''' <summary>
        ''' Calls the two protected hooks that the application framework uses to build the splash
        ''' screen and the main form, without running the application.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartBuildsSplashScreenAndMainFormFromTheirResources()
        Dim Start As New StartProbe
        Dim Created As Form = Start.CreateMainForm()

        Dim Splash = Assert.IsType(Of SplashScreen1)(Start.SplashScreen)
        Assert.NotNull(Splash.MainLayoutPanel.BackgroundImage)
        ' The version line is checked only after Show, once the splash screen has loaded, and the
        ' screen is closed straight after.
        Splash.Show()
        Assert.Equal("Version 1.0", Splash.Version.Text)
        Splash.Close()

        Dim Main = Assert.IsType(Of FormMain)(Created)
        Assert.NotNull(Main.Icon)
        Assert.NotNull(Main.PictureBox1.Image)
        Assert.NotNull(Main.PictureBox2.Image)
        ' The tab captions name the two directions of conversion.
        Assert.Equal({"Linear scale to RF", "RF to linear scale"}, {Main.TabPage1.Text, Main.TabPage2.Text})
        Main.Dispose()
    End Sub

End Class
