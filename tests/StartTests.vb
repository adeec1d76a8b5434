''' <summary>
''' Creates the application to check that Splash is the main form and that shutdown waits for all
''' forms to close. Nineteen timer ticks leave Splash open with lbl3 shown, and the twentieth closes
''' it and shows the menu.
''' </summary>
Public Class StartTests
    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub SplashOpensTheMenuAtItsTwentiethTickAndCloses()
        Dim app As New Jewel_Master.My.MyApplication()
        Raise(app, "OnCreateMainForm")
        Dim splash = Forms.Splash
        Assert.Same(splash, Raise(app, "MainForm"))
        Assert.Equal(ApplicationServices.ShutdownMode.AfterAllFormsClose, Raise(app, "ShutdownStyle"))
        splash.Show()
        Tick(splash.SplashTimer, 19)
        Assert.False(splash.IsDisposed)
        Assert.True(splash.lbl3.Visible)
        Tick(splash.SplashTimer)
        Assert.True(splash.IsDisposed)
        Assert.True(Forms.Main_Menu.Visible)
    End Sub
End Class
