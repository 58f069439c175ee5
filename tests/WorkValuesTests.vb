''' <summary>
''' Drives the work values form, whose three rows each have a skill combo, level, stat, spec and
''' token radio buttons. The min and max work values update as soon as an input changes, as the test
''' comments trace them. Each row is independent, and a row with no skill chosen leaves its outputs
''' at 0. Values are compared through Val to six decimal places because the results are fractional.
''' </summary>
Public Class WorkValuesTests
    <Fact>
    Public Sub ChosenSkillGivesMinAndMax()
        Click(Forms.Launcher.calclaunch)
        Click(Forms.calcmenu.WorkValuesLabel)
        Dim f = Forms.WorkValuesForm
        f.skillmenu1.SelectedIndex = 0
        f.LevelTier1.Text = "10"
        f.spec1.Text = "2"
        Click(f.TokenRadio1Tier1)
        ' 10 * 10 * 0.3 * 1.1 * 1.1 and 10 * 10 * 1.7 * 1.1 * 1.1
        Assert.Equal(36.3, Val(f.MinWorkValueTier1.Text), 6)
        Assert.Equal(205.7, Val(f.MaxWorkValueTier1.Text), 6)
        f.Close()
    End Sub

    <Fact>
    Public Sub SkillsWeighTokensAtTheirOwnRate()
        Dim f As New WorkValuesForm()
        ' Geomancy weighs each token at 0.3: three give 1.9.
        f.skillmenu1.SelectedIndex = 3
        Click(f.TokenRadio3Tier1)
        f.LevelTier1.Text = "10"
        Assert.Equal(33.25, Val(f.MinWorkValueTier1.Text), 6)
        Assert.Equal(61.75, Val(f.MaxWorkValueTier1.Text), 6)
        ' Expertise is SwordSmith times 20, with the 0.1 token weight: three give 1.3.
        f.skillmenu1.SelectedIndex = 1
        f.spec1.Text = "0"
        ' Expertise uses the stat times 20, so 10 * 10 * 20 = 2000. That gives 600 and 3400 at 0.3
        ' and 1.7, and times the 1.3 token term, 780 and 4420.
        Assert.Equal(780, Val(f.MinWorkValueTier1.Text), 6)
        Assert.Equal(4420, Val(f.MaxWorkValueTier1.Text), 6)
    End Sub

    <Fact>
    Public Sub RowsAreIndependentAndNoSkillWritesNothing()
        Dim f As New WorkValuesForm()
        f.LevelTier1.Text = "10"
        ' With no skill chosen, a level alone leaves both outputs at 0.
        Assert.Equal("0", f.MinWorkValueTier1.Text)
        Assert.Equal("0", f.MaxWorkValueTier1.Text)

        f.skillmenu2.SelectedIndex = 2
        ' This token belongs to row 1 and has no effect on row 2.
        Click(f.TokenRadio1Tier1)
        f.LevelTier2.Text = "10"
        ' Weapon Dismantle, no spec, no row 2 token: 270 and 330.
        Assert.Equal(270, Val(f.MinWorkValueTier2.Text), 6)
        Assert.Equal(330, Val(f.MaxWorkValueTier2.Text), 6)
        ' Setting up row 2 does not write anything into rows 1 or 3.
        Assert.Equal("0", f.MinWorkValueTier1.Text)
        Assert.Equal("0", f.MinWorkValueTier3.Text)
    End Sub

    <Fact>
    Public Sub ClearResetsTheRow()
        Dim f As New WorkValuesForm()
        f.skillmenu1.SelectedIndex = 6
        Click(f.TokenRadio2Tier1)
        f.LevelTier1.Text = "10"
        f.spec1.Text = "4"
        ' clear1 restores row 1's start state: no skill, empty level and spec, stat back to 10,
        ' outputs 0, and no token radio checked.
        Click(f.clear1)
        Assert.Equal(-1, f.skillmenu1.SelectedIndex)
        Assert.Equal("", f.LevelTier1.Text)
        Assert.Equal("10", f.stat1.Text)
        Assert.Equal("", f.spec1.Text)
        Assert.Equal("0", f.MinWorkValueTier1.Text)
        Assert.Equal("0", f.MaxWorkValueTier1.Text)
        Assert.False(f.TokenRadio2Tier1.Checked)
    End Sub
End Class
