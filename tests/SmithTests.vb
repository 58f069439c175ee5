''' <summary>
''' Covers both smithing calculators. On CalculateButton, the sword maker turns metal, ingot count,
''' dust, shard, spec level, tokens, expertise and the creative stat into complexity, minimum skill
''' and trivial level. On findcomp, the complexity finder turns its ingot and gem inputs into a
''' complexity. Sword builds a fresh form with the metal index and the two text inputs set, leaving
''' every other input at its start value. Complexity is always written with a leading space.
''' </summary>
Public Class SmithTests
    ''' <summary>
    ''' metal is a combo index: in these tests 0 is Tin, 2 is Steel and 14 is Chrome.
    ''' </summary>
    Private Shared Function Sword(ByVal metal As Integer, ByVal ingots As String, ByVal dust As String) As smith
        Dim f As New smith()
        f.Metal.SelectedIndex = metal
        f.ingots.Text = ingots
        f.DustBox.Text = dust
        Return f
    End Function

    <Fact>
    Public Sub SwordMakerGivesComplexityMinimumSkillAndTrivialLevel()
        Click(Forms.Launcher.smithcalc)
        Dim f = Forms.smith
        f.Metal.SelectedIndex = 2
        f.ingots.Text = "8"
        f.DustBox.Text = "2"
        Click(f.CalculateButton)
        ' 8 Steel (3) with 2 dust: 24 + 9.6 = 33.6, rounded to 34; 34 / 17 = 2; 34 / 3 = 11.33,
        ' rounded up to 12.
        Assert.Equal(" 34", f.TotalDifficultyBox.Text)
        Assert.Equal("2", f.skillmin.Text)
        Assert.Equal("12", f.trivial.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' A typed count snaps down to the nearest allowed step. Without expertise the rows show 64,
    ''' 32, 16, 8, 4 and 1, so 50 gives 32 and 3 gives 1. With expertise they show 32, 20 and 1, so
    ''' 25 gives 20 and 10 gives 1.
    ''' </summary>
    <Theory>
    <InlineData(False, "100", "64")>
    <InlineData(False, "64", "64")>
    <InlineData(False, "50", "32")>
    <InlineData(False, "20", "16")>
    <InlineData(False, "12", "8")>
    <InlineData(False, "5", "4")>
    <InlineData(False, "3", "1")>
    <InlineData(True, "40", "32")>
    <InlineData(True, "25", "20")>
    <InlineData(True, "10", "1")>
    Public Sub IngotCountSnapsToTheSteps(ByVal expertise As Boolean, ByVal typed As String, ByVal snapped As String)
        Dim f = Sword(0, typed, "")
        ' Expertise is set before the click, because the snapping happens only when Calculate
        ' runs.
        f.ExpertiseCheck.Checked = expertise
        Click(f.CalculateButton)
        Assert.Equal(snapped, f.ingots.Text)
        ' Tin is 1, so the complexity is the snapped count.
        Assert.Equal(" " & snapped, f.TotalDifficultyBox.Text)
    End Sub

    <Fact>
    Public Sub ShardAddsADust()
        Dim f = Sword(2, "8", "1")
        f.shard.Checked = True
        Click(f.CalculateButton)
        ' One dust plus the shard gives the same 34 as two dust, so the shard counts as one more
        ' dust.
        Assert.Equal(" 34", f.TotalDifficultyBox.Text)
        f = Sword(2, "8", "")
        f.shard.Checked = True
        Click(f.CalculateButton)
        ' 24 + 4.8 = 28.8
        Assert.Equal(" 29", f.TotalDifficultyBox.Text)
    End Sub

    <Fact>
    Public Sub MinimumSkillAndTrivialLevelFollowSpecAndTokens()
        ' 64 Chrome (15) and no dust: 960.
        Dim f = Sword(14, "64", "")
        Click(f.CalculateButton)
        Assert.Equal(" 960", f.TotalDifficultyBox.Text)
        ' Neither: 960 / 17 = 56.5 and 960 / 3 = 320. A fraction rounds up.
        Assert.Equal("57", f.skillmin.Text)
        Assert.Equal("320", f.trivial.Text)
        ' Spec only: 960 / 18.7 = 51.3 and 960 / 3.3 = 290.9.
        f.SpecLevelBox.Text = "2"
        Click(f.CalculateButton)
        Assert.Equal("52", f.skillmin.Text)
        Assert.Equal("291", f.trivial.Text)
        ' Both: 960 / (16.8 * 1.1 * 1.1) = 47.2 and 960 / (3.2 * 1.1 * 1.1) = 247.9.
        f.token1.Checked = True
        Click(f.CalculateButton)
        Assert.Equal("48", f.skillmin.Text)
        Assert.Equal("248", f.trivial.Text)
        ' Tokens only: 960 / 20.4 = 47.1 and 960 / 3.6 = 266.7.
        f.SpecLevelBox.Text = ""
        ' token2 joins token1, and with spec cleared only the token factor remains.
        f.token2.Checked = True
        Click(f.CalculateButton)
        Assert.Equal("48", f.skillmin.Text)
        Assert.Equal("267", f.trivial.Text)
        ' Expertise snaps 64 ingots to 32 and multiplies the creative stat by 20: 480 / 408 = 1.2
        ' and 480 / 72 = 6.7.
        f.ExpertiseCheck.Checked = True
        f.ingots.Text = "64"
        Click(f.CalculateButton)
        Assert.Equal(" 480", f.TotalDifficultyBox.Text)
        Assert.Equal("2", f.skillmin.Text)
        Assert.Equal("7", f.trivial.Text)
        ' No creative stat: both stay empty.
        f.cstat.Text = ""
        Click(f.CalculateButton)
        Assert.Equal("", f.skillmin.Text)
        Assert.Equal("", f.trivial.Text)
    End Sub

    <Fact>
    Public Sub ComplexityFinder()
        Dim f As New smith()
        f.ningot.Text = "3"
        f.HighestIngotValueInput.Text = "4"
        f.RedInput.Text = "12"
        Click(f.findcomp)
        ' (3 + 1) * (4 + 1) * (12 \ 5 + 1) = 60
        Assert.Equal(" 60", f.ComplexityOutput.Text)
        f.white.Text = "5"
        ' Five white gems double the result from 60 to 120.
        Click(f.findcomp)
        Assert.Equal(" 120", f.ComplexityOutput.Text)
    End Sub

    <Fact>
    Public Sub ResetsEmptyTheirOwnCalculator()
        Dim f = Sword(2, "8", "2")
        f.cstat.Text = "7"
        f.ningot.Text = "3"
        Click(f.CalculateButton)
        Click(f.findcomp)
        ' reset clears only the sword maker: Metal goes to -1, cstat back to 10, and the outputs
        ' to blank, while the finder's ningot keeps 3.
        Click(f.reset)
        Assert.Equal(-1, f.Metal.SelectedIndex)
        Assert.Equal("", f.ingots.Text)
        Assert.Equal("10", f.cstat.Text)
        Assert.Equal("", f.TotalDifficultyBox.Text)
        Assert.Equal("", f.skillmin.Text)
        Assert.Equal("", f.trivial.Text)
        Assert.Equal("3", f.ningot.Text)
        ' reset2 clears only the complexity finder.
        Click(f.reset2)
        Assert.Equal("", f.ningot.Text)
        Assert.Equal("", f.ComplexityOutput.Text)
    End Sub
End Class
