''' <summary>
''' Checks the XP to next level form, where each row's needed XP is recomputed whenever its skill
''' combo, level or current XP changes. The result is the target XP for the level minus the current
''' XP, which comes from a squared formula for some skills and a linear one for others. It shows 0
''' once current XP reaches the target or when the level is blank. Rows are independent, and each
''' row's clear link resets only that row.
''' </summary>
Public Class XpTests
    <Fact>
    Public Sub NeededXpForASquaredSkill()
        Click(Forms.Launcher.calclaunch)
        Click(Forms.calcmenu.expcalc)
        Dim f = Forms.XpToNextLevelForm
        f.expmenu1.SelectedIndex = 0
        f.Row1LevelBox.Text = "5"
        f.Row1CurrentXpBox.Text = "1200"
        ' Dodge: 5 * 5 * 100 - 1200
        Assert.Equal("1300", f.Row1NeededXpBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub NeededXpForALinearSkill()
        Dim f As New XpToNextLevelForm()
        f.expmenu2.SelectedIndex = 3
        ' Current XP is typed before the level, so the level change alone must trigger the
        ' recompute.
        f.Row2CurrentXpBox.Text = "40"
        f.Row2LevelBox.Text = "5"
        ' Magic: 5 * 30 - 40
        Assert.Equal("110", f.Row2NeededXpBox.Text)
        ' Filling row 2 leaves row 1 at 0.
        Assert.Equal("0", f.Row1NeededXpBox.Text)
    End Sub

    <Fact>
    Public Sub ZeroWhenXpMeetsTheLevelOrTheLevelIsEmpty()
        Dim f As New XpToNextLevelForm()
        f.expmenu3.SelectedIndex = 4
        f.Row3LevelBox.Text = "3"
        ' Skill index 4 at level 3 needs 180 when no current XP has been entered.
        Assert.Equal("180", f.Row3NeededXpBox.Text)
        f.Row3CurrentXpBox.Text = "180"
        Assert.Equal("0", f.Row3NeededXpBox.Text)
        f.Row3CurrentXpBox.Text = "100"
        Assert.Equal("80", f.Row3NeededXpBox.Text)
        f.Row3LevelBox.Text = ""
        Assert.Equal("0", f.Row3NeededXpBox.Text)
        f.Row3CurrentXpBox.Text = "50"
        ' With the level blank, any current XP still gives 0.
        Assert.Equal("0", f.Row3NeededXpBox.Text)
    End Sub

    <Fact>
    Public Sub ClearResetsTheRow()
        Dim f As New XpToNextLevelForm()
        f.expmenu1.SelectedIndex = 6
        f.Row1LevelBox.Text = "2"
        Assert.Equal("12000", f.Row1NeededXpBox.Text)
        Click(f.expclear1)
        ' expclear1 also unselects the row's skill, in addition to emptying its boxes.
        Assert.Equal(-1, f.expmenu1.SelectedIndex)
        Assert.Equal("", f.Row1LevelBox.Text)
        Assert.Equal("", f.Row1CurrentXpBox.Text)
        Assert.Equal("0", f.Row1NeededXpBox.Text)
    End Sub
End Class
