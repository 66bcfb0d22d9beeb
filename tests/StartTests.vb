''' <summary>
''' Shows the default splash instance and waits up to 5 seconds for its timer to hide it, stop
''' itself and show the main window. Closing that window must dispose the splash.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub SplashTimerHidesTheSplashAndShowsTheMainWindow()
        NewDb()
        Dim splash As Splash = DORTARIA.My.MyProject.Forms.Splash
        splash.Show()
        Assert.True(splash.Timer1.Enabled)
        Pump(5000, Function() Not splash.Visible)
        Assert.False(splash.Visible)
        Assert.False(splash.Timer1.Enabled)
        Dim main As Fm1 = DORTARIA.My.MyProject.Forms.Fm1
        Assert.True(main.Visible)
        main.Close()
        Assert.True(splash.IsDisposed)
    End Sub
End Class
