Imports System.IO

''' <summary>
''' The About box and the help file behind both tabs' buttons.
''' </summary>
<Collection("Forms")>
Public Class AboutAndHelpTests

    <Fact>
    Public Sub AboutOpensFromItsButtonAndOKClosesIt()
        ' Uses the My.Forms default instance, because the Shown handler has to be on the same form
        ' that the button brings up.
        Dim About As AboutBox1 = WindowsApplication1.My.MyProject.Forms.AboutBox1
        Dim Shown As String = Nothing
        ' Records the three lines once the box is on screen, then presses OK so that the button
        ' click below can return.
        AddHandler About.Shown, Sub()
                                    Shown = About.ApplicationTitle.Text & "|" & About.Version.Text & "|" & About.Copyright.Text
                                    About.OKButton.PerformClick()
                                End Sub
        Using Form As New FormMain
            Form.Show()
            Form.ButtonAboutRF.PerformClick()
        End Using

        Using Splash As New SplashScreen1
            ' The version line is the form's template filled with the major and minor numbers, so
            ' a 1.0 build reads Version 1.0.
            Assert.Equal(Splash.ApplicationTitle.Text & "|Version 1.0|" & Splash.Copyright.Text, Shown)
        End Using
        Assert.False(About.Visible)
    End Sub

    <Fact>
    Public Sub HelpFileStandsBesideTheProgramAsCompiledHelp()
        Using Form As New FormMain
            ' Resolves HelpNamespace against the folder the assembly was loaded from, taking that
            ' folder from its CodeBase URI as a local path.
            Dim HelpFile As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(FormMain).Assembly.CodeBase).LocalPath), Form.HelpProvider1.HelpNamespace)
            Dim Bytes As Byte() = File.ReadAllBytes(HelpFile)
            Assert.Equal("ITSF", System.Text.Encoding.ASCII.GetString(Bytes, 0, 4))
            ' The file on disk must match the embedded resource byte for byte.
            Assert.Equal(Bytes, WindowsApplication1.My.Resources.scalefinder_7)
        End Using
    End Sub

End Class
