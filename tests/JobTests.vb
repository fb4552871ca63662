''' <summary>
''' Tests that the built program stays running under mono for five seconds, and that the splash form
''' shows its title, version and background image.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsTheWindowUntilItIsClosed()
        ' A start that throws (a missing resource, no main form) exits at once.
        Dim exe As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Dortalia.exe")
        ' Quotes keep a base directory with spaces as one argument to mono.
        Using app As Process = Process.Start("mono", """" & exe & """")
            Dim exited As Boolean = app.WaitForExit(5000)
            If Not exited Then app.Kill()
            Assert.False(exited, "Dortalia.exe exited within 5 seconds of its start")
        End Using
    End Sub

    <Fact>
    Public Sub SplashScreenShowsTitleVersionAndBackground()
        Using splash As New splscreen()
            splash.Show()
            ' Find with True searches nested controls; indexing (0) throws when no control
            ' matches, failing the test.
            Assert.Equal("Dortalia", splash.Controls.Find("ApplicationTitle", True)(0).Text)
            Assert.Equal("Version 1.00", splash.Controls.Find("Version", True)(0).Text)
            Assert.NotNull(splash.Controls.Find("MainLayoutPanel", True)(0).BackgroundImage)
        End Using
    End Sub

End Class
