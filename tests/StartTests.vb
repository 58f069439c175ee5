Public Class StartTests
    <Fact>
    Public Sub LauncherOpensAndShowsItsLinks()
        Dim launcher = PocketWiki.My.MyProject.Forms.Launcher
        launcher.Show()
        Assert.True(launcher.Visible)
        Assert.NotNull(launcher.BackgroundImage)
        Assert.True(launcher.calclaunch.Visible)
        Assert.Equal("Calculation", launcher.calclaunch.Text)
        launcher.Close()
    End Sub
End Class
