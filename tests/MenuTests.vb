''' <summary>
''' Opens every window reachable from the launcher, the calculator menu, the reference menu and the
''' drake page through their link labels. Each window must be visible with its exact title,
''' including the leading space where the title has one. Windows are the project's default instances
''' taken from Ui.Forms, so a repeat click must hand back the same instance. The launcher's closeall
''' link closes and disposes the windows it names but leaves the launcher itself open. Because
''' default instances outlive a single test, each test ends by clicking closeall or closing its
''' windows.
''' </summary>
Public Class MenuTests
    ''' <summary>
    ''' Visible and Text are checked together. The title doubles as the failure message, so a failed
    ''' assertion names the window.
    ''' </summary>
    Private Shared Sub AssertOpen(ByVal window As Form, ByVal title As String)
        Assert.True(window.Visible, title)
        Assert.Equal(title, window.Text)
    End Sub

    <Fact>
    Public Sub LauncherOpensAndShowsItsLinks()
        Dim launcher = Forms.Launcher
        launcher.Show()
        Assert.True(launcher.Visible)
        Assert.NotNull(launcher.BackgroundImage)
        Assert.NotNull(launcher.Icon)
        ' All twelve launcher links must be visible, and a failure reports the name of the hidden
        ' label.
        For Each link As Label In {launcher.calclaunch, launcher.reflaunch, launcher.smithcalc, launcher.geocalc, launcher.credit, launcher.closeall, launcher.dr, launcher.lab, launcher.lowlab, launcher.rotd, launcher.sr, launcher.labbasement}
            Assert.True(link.Visible, link.Name)
        Next
        launcher.Close()
    End Sub

    <Fact>
    Public Sub LauncherLinksOpenTheirWindowsOnce()
        Dim launcher = Forms.Launcher
        launcher.Show()
        Click(launcher.calclaunch)
        AssertOpen(Forms.calcmenu, " PocketWiki - Calculator Menu")
        Click(launcher.reflaunch)
        AssertOpen(Forms.refmenu, " PocketWiki - Reference Menu")
        Click(launcher.smithcalc)
        AssertOpen(Forms.smith, " PocketWiki - Smithing")
        Click(launcher.geocalc)
        AssertOpen(Forms.GeomancyCalculator, " PocketWiki - Geomancy")
        Click(launcher.credit)
        AssertOpen(Forms.credits, " PocketWiki - Credits")
        ' Label4 is the launcher's link to the boss timers.
        Click(launcher.Label4)
        AssertOpen(Forms.Boss, " PocketWiki - Boss Timers")
        Click(launcher.dr)
        AssertOpen(Forms.mapdr, " PocketWiki - Dragon Realm")
        Click(launcher.lab)
        AssertOpen(Forms.maplab, " PocketWiki - Labyrinth")
        Click(launcher.lowlab)
        AssertOpen(Forms.maplowlab, " PocketWiki - Lower Labyrinth")
        Click(launcher.rotd)
        AssertOpen(Forms.maprotd, " PocketWiki - Realm of the Dead")
        Click(launcher.sr)
        AssertOpen(Forms.mapsr, " PocketWiki - Spirit Realm")
        Click(launcher.labbasement)
        AssertOpen(Forms.maplabbasement, " PocketWiki - Labyrinth Basement")
        ' The labyrinth basement map is also checked for a background image, beyond its title.
        Assert.NotNull(Forms.maplabbasement.BackgroundImage)

        ' The current instance is kept so the repeat click can be compared against it.
        Dim first = Forms.calcmenu
        Click(launcher.calclaunch)
        Assert.Same(first, Forms.calcmenu)
        ' Counting open forms by title shows that the repeat click did not open a second
        ' calculator menu.
        Assert.Equal(1, Application.OpenForms.Cast(Of Form)().Count(Function(f) f.Text = " PocketWiki - Calculator Menu"))

        Click(launcher.closeall)
        ' Boss is closed by hand after closeall so no boss window is left for later tests.
        Forms.Boss.Close()
        launcher.Close()
    End Sub

    <Fact>
    Public Sub CalculatorMenuOpensTheCalculators()
        Click(Forms.Launcher.calclaunch)
        Dim menu = Forms.calcmenu
        Click(menu.Label1)
        ' Unlike most titles, the damage window's title has no leading space.
        AssertOpen(Forms.damage, "PocketWiki - Actual Damage")
        Click(menu.WorkValuesLabel)
        AssertOpen(Forms.WorkValuesForm, " PocketWiki - Work Values")
        Click(menu.expcalc)
        AssertOpen(Forms.XpToNextLevelForm, " PocketWiki - XP to Next Level")
        Click(menu.possecalc)
        AssertOpen(Forms.posse, " PocketWiki - Possessed Monster Calculator")
        Click(Forms.Launcher.closeall)
    End Sub

    <Fact>
    Public Sub ReferenceMenuOpensItsNineWindows()
        Click(Forms.Launcher.reflaunch)
        Dim menu = Forms.refmenu
        Click(menu.totemref)
        AssertOpen(Forms.totems, " PocketWiki Reference - Totems/Staves")
        Click(menu.wordsref)
        AssertOpen(Forms.words, " PocketWiki Reference - Words of Power")
        Click(menu.creativeref)
        AssertOpen(Forms.creative, " PocketWiki Reference - Creative")
        Click(menu.magicalref)
        AssertOpen(Forms.magical, " PocketWiki Reference - Magical")
        Click(menu.physicalref)
        AssertOpen(Forms.physical, " PocketWiki Reference - Physical")
        Click(menu.townref)
        AssertOpen(Forms.town, " PocketWiki Reference - Town Information")
        Click(menu.drakeref)
        AssertOpen(Forms.drakes, " PocketWiki Reference - Drakes")
        Click(menu.dungref)
        AssertOpen(Forms.dungsort, " PocketWiki Reference - Dungeon Locations")
        Click(menu.mobinforef)
        ' Like the damage window, mobinfo's title has no leading space and uses the "PocketWiki -"
        ' prefix instead of "PocketWiki Reference -".
        AssertOpen(Forms.mobinfo, "PocketWiki - Monster Information")
        Click(Forms.Launcher.closeall)
    End Sub

    <Fact>
    Public Sub DrakeColoursOpenTheirFeedingPages()
        Click(Forms.Launcher.reflaunch)
        Click(Forms.refmenu.drakeref)
        Dim drakes = Forms.drakes
        ' Each colour link on the drakes page opens its own food page.
        Click(drakes.red)
        AssertOpen(Forms.redfood, " PocketWiki Reference - Red Drake Food")
        Click(drakes.green)
        AssertOpen(Forms.greenfood, " PocketWiki Reference - Green Drake Food")
        Click(drakes.blue)
        AssertOpen(Forms.bluefood, " PocketWiki Reference - Blue Drake Food")
        Click(drakes.white)
        AssertOpen(Forms.whitefood, " PocketWiki Reference - White Drake Food")
        Click(drakes.black)
        AssertOpen(Forms.blackfood, " PocketWiki Reference - Black Drake Food")
        Click(drakes.gold)
        AssertOpen(Forms.goldfood, " PocketWiki Reference - Gold Drake Food")
        Click(drakes.rainbow)
        AssertOpen(Forms.rainbowfood, " PocketWiki Reference - Rainbow Drake Food")
        Click(Forms.Launcher.closeall)
    End Sub

    <Fact>
    Public Sub CloseAllClosesTheWindowsItNames()
        Dim launcher = Forms.Launcher
        launcher.Show()
        Click(launcher.calclaunch)
        Click(launcher.geocalc)
        Click(launcher.dr)
        Click(launcher.reflaunch)
        Click(Forms.refmenu.drakeref)
        Click(Forms.drakes.red)
        Click(Forms.refmenu.mobinforef)
        Click(Forms.refmenu.totemref)
        ' The instances are captured before closeall, because afterwards the default-instance
        ' properties would create new forms.
        Dim opened As Form() = {Forms.calcmenu, Forms.GeomancyCalculator, Forms.mapdr, Forms.refmenu, Forms.drakes, Forms.redfood, Forms.mobinfo, Forms.totems}

        Click(launcher.closeall)

        For Each window In opened
            Assert.False(window.Visible, window.Text)
            ' IsDisposed shows each window was closed, not just hidden.
            Assert.True(window.IsDisposed, window.Text)
        Next
        ' closeall leaves the launcher itself open.
        Assert.True(launcher.Visible)
        launcher.Close()
    End Sub
End Class
