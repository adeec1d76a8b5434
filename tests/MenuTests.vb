''' <summary>
''' Shows the main menu, checks that Splash's Runonce is True, then presses Enter and expects the
''' board to replace the menu.
''' </summary>
Public Class MenuTests
    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub MenuPlaysTheLoopAndEnterOpensTheBoard()
        Dim menu = Forms.Main_Menu
        menu.Show()
        Assert.True(Raise(Forms.Splash, "Runonce"))
        Raise(menu, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.True(menu.IsDisposed)
        Assert.True(Forms.Game.Visible)
    End Sub
End Class
