''' <summary>
''' Fills the possessed-monster calculator's four input rows and checks the values recomputed as
''' each box changes. Each row's contribute value is floor(row power / 14). The group values come
''' from the power summed over all rows: level floor(total / 14) + 1, max health total * 40, regen
''' total / 3, and resist total / 20 capped at 100. So rows that contribute 0 alone can still raise
''' the level together.
''' </summary>
Public Class PosseTests
    <Fact>
    Public Sub RowPowerGivesContributionAndGroupValues()
        Click(Forms.Launcher.calclaunch)
        Click(Forms.calcmenu.possecalc)
        Dim f = Forms.posse
        f.tohit1.Text = "12"
        f.DamageInput1.Text = "30"
        f.dust1.Text = "40"
        f.LevelInput1.Text = "8"
        f.lifedays1.Text = "2"
        f.lifehrs1.Text = "3"
        f.lifemin1.Text = "20"
        ' 12 + 30 + 40 + 8 + 3080 / 100 = 120.8, kept as 121.
        Assert.Equal("8", f.contribute1.Text)
        ' With 121, the level is floor(121 / 14) + 1 = 9, max health is 121 * 40 = 4840, and
        ' resist is 121 / 20, shown as 6.
        Assert.Equal("9", f.posselvl.Text)
        Assert.Equal("4840", f.MaxHealthOutput.Text)
        Assert.Equal("8", f.tohitdef.Text)
        Assert.Equal("40", f.regen.Text)
        Assert.Equal("6", f.resist.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub GroupValuesComeFromTheSummedPowerOfAllFourRows()
        Dim f As New posse()
        f.tohit1.Text = "10"
        f.DamageInput2.Text = "10"
        ' Each row alone contributes 0, but together they make floor(20 / 14) + 1 = 2.
        Assert.Equal("0", f.contribute1.Text)
        Assert.Equal("0", f.contribute2.Text)
        Assert.Equal("2", f.posselvl.Text)
        f.dust3.Text = "980"
        ' 1000 / 20 = 50
        Assert.Equal("70", f.contribute3.Text)
        Assert.Equal("50", f.resist.Text)
        f.LevelInput4.Text = "1040"
        ' 2040 / 20 = 102, capped at 100.
        Assert.Equal("100", f.resist.Text)
        ' With a total of 2040, the level is floor(2040 / 14) + 1 = 146, max health 2040 * 40 =
        ' 81600, and regen 2040 / 3 = 680.
        Assert.Equal("146", f.posselvl.Text)
        Assert.Equal("81600", f.MaxHealthOutput.Text)
        Assert.Equal("680", f.regen.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheRowAndRecomputesTheGroup()
        Dim f As New posse()
        f.tohit1.Text = "140"
        f.tohit2.Text = "28"
        ' Clearing row 1 leaves only 28 from row 2, so the level falls to floor(28 / 14) + 1 = 3
        ' and max health to 28 * 40.
        Click(f.clear1)
        Assert.Equal("", f.tohit1.Text)
        Assert.Equal("0", f.contribute1.Text)
        Assert.Equal("2", f.contribute2.Text)
        Assert.Equal("3", f.posselvl.Text)
        Assert.Equal("1120", f.MaxHealthOutput.Text)
    End Sub
End Class
