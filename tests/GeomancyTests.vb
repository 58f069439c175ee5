''' <summary>
''' Drives both panels of the geomancy calculator, which update as text is set, without any click.
''' Dodge gives seven creature depths, each shown as 0 below 23. Bead and gem counts give per-type
''' powers and total bead and gem power. From those come the depth, (bead power + 1) * (gem power +
''' 1) + 20, and the TD value, bead count squared * (gem power + 1) * 1.5. Each clear link empties
''' only its own panel.
''' </summary>
Public Class GeomancyTests
    <Fact>
    Public Sub DodgeGivesTheSevenDepths()
        Click(Forms.Launcher.geocalc)
        Dim f = Forms.GeomancyCalculator
        f.dodge.Text = "50"
        Assert.Equal("99", f.goldepth.Text)
        Assert.Equal("74", f.visdepth.Text)
        Assert.Equal("65", f.tigdepth.Text)
        Assert.Equal("59", f.creepdepth.Text)
        Assert.Equal("53", f.skeldepth.Text)
        Assert.Equal("49", f.wwdepth.Text)
        Assert.Equal("45", f.spidepth.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub DepthsBelow23ShowZero()
        Dim f As New GeomancyCalculator()
        f.dodge.Text = "12"
        ' 22 / 0.9 - 1 = 23.4 stays; 22 / 1 - 1 = 21 and deeper divisors show 0.
        Assert.Equal("35", f.goldepth.Text)
        Assert.Equal("26", f.visdepth.Text)
        Assert.Equal("23", f.tigdepth.Text)
        ' From this depth on, the divisors are 1 or more, so with dodge 12 every value falls under
        ' 23 and shows 0.
        Assert.Equal("0", f.creepdepth.Text)
        Assert.Equal("0", f.skeldepth.Text)
        Assert.Equal("0", f.wwdepth.Text)
        Assert.Equal("0", f.spidepth.Text)
    End Sub

    <Fact>
    Public Sub BeadsAndGemsGivePowersDepthAndTd()
        Dim f As New GeomancyCalculator()
        f.biplain.Text = "2"
        f.bimarb.Text = "1"
        f.gishiny.Text = "1"
        ' The two plain beads and one marbled bead make 4, and the single shiny gem makes 3.
        Assert.Equal(4, Val(f.TotalBeadPower.Text))
        Assert.Equal(3, Val(f.TotalGemPower.Text))
        ' (4 + 1) * (3 + 1) + 20, and 3 beads squared * 4 * 1.5
        Assert.Equal(40, Val(f.gdepth.Text))
        Assert.Equal(54, Val(f.GemTdValue.Text))
        f.giult.Text = "1"
        f.biglim.Text = "1"
        ' One ultimate gem has power 11, raising gem power from 3 to 14. The glim bead raises bead
        ' power from 4 to 9.
        Assert.Equal(11, Val(f.goult.Text))
        Assert.Equal(9, Val(f.TotalBeadPower.Text))
        Assert.Equal(14, Val(f.TotalGemPower.Text))
        ' The depth is (9 + 1) * (14 + 1) + 20 = 170.
        Assert.Equal(170, Val(f.gdepth.Text))
        ' Four beads squared gives 16, and 16 * (14 + 1) * 1.5 = 360.
        Assert.Equal(360, Val(f.GemTdValue.Text))
    End Sub

    <Fact>
    Public Sub ClearsEmptyTheirOwnPanel()
        Dim f As New GeomancyCalculator()
        f.dodge.Text = "50"
        f.biplain.Text = "2"
        f.GemExceptional.Text = "1"
        Click(f.clear)
        Assert.Equal("", f.dodge.Text)
        ' After clear, the depths show 0 rather than blank, while boplain keeps 2 because the bead
        ' panel is untouched.
        Assert.Equal("0", f.goldepth.Text)
        Assert.Equal("0", f.spidepth.Text)
        Assert.Equal(2, Val(f.boplain.Text))
        ' ClearValuesLabel empties the bead and gem inputs and returns every power, depth and TD
        ' output to zero.
        Click(f.ClearValuesLabel)
        Assert.Equal("", f.biplain.Text)
        Assert.Equal("", f.GemExceptional.Text)
        Assert.Equal(0, Val(f.TotalBeadPower.Text))
        Assert.Equal(0, Val(f.GemExceptionalPower.Text))
        Assert.Equal("0", f.gdepth.Text)
        Assert.Equal("0", f.GemTdValue.Text)
    End Sub
End Class
