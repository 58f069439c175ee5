''' <summary>
''' Sets the damage calculator's text boxes and reads actualdamage straight after, with no click in
''' between, so the result is recomputed on every input change. The expected figures are traced from
''' base damage, stat power, spec and mastery, and then from lifesteal, which is capped against max
''' health.
''' </summary>
Public Class DamageTests
    <Fact>
    Public Sub ActualDamageFollowsTheInputs()
        Click(Forms.Launcher.calclaunch)
        Click(Forms.calcmenu.Label1)
        Dim f = Forms.damage
        f.basedmg.Text = "100"
        f.strtotpwr.Text = "10"
        f.fspec.Text = "10"
        ' floor((floor(100 * 2.5) + 10) * 1.5) = 390
        Assert.Equal("390", f.actualdamage.Text)
        f.masterylvl.Text = "4"
        ' Mastery adds 0.5 * 4 * 10 = 20 after the spec.
        Assert.Equal("410", f.actualdamage.Text)
        ' Three-digit base and stat with a high spec pass the Short range: (15984 + 10) * 3.5 + 200.
        f.basedmg.Text = "999"
        f.pstat.Text = "100"
        f.fspec.Text = "50"
        ' The arithmetic is 15994 * 3.5 = 55979, plus 200 gives 56179.
        Assert.Equal("56179", f.actualdamage.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub LifestealNeedsBothBoxesAndIsCappedAtAQuarterOfMaxHealth()
        Dim f As New damage()
        f.basedmg.Text = "100"
        f.strtotpwr.Text = "10"
        f.fspec.Text = "10"
        f.lstotpwr.Text = "20"
        Assert.Equal("390", f.actualdamage.Text)
        ' 390 * 20 / 40 = 195, capped at 600 / 4 = 150.
        f.maxhp.Text = "600"
        ' The capped 150 is added on top of the 390, giving 540.
        Assert.Equal("540", f.actualdamage.Text)
        ' Under the cap of 500 the full 195 is added.
        f.maxhp.Text = "2000"
        Assert.Equal("585", f.actualdamage.Text)
        ' With max health blank the lifesteal term drops out, even though lstotpwr still holds 20.
        f.maxhp.Text = ""
        Assert.Equal("390", f.actualdamage.Text)
    End Sub

    <Fact>
    Public Sub ResetRestoresTheStartValues()
        Dim f As New damage()
        f.basedmg.Text = "100"
        f.pstat.Text = "3"
        f.masterylvl.Text = "4"
        f.lstotpwr.Text = "20"
        f.maxhp.Text = "600"
        ' Label9 is the reset link. pstat goes back to 10 rather than blank, and actualdamage
        ' shows 0 instead of an empty box.
        Click(f.Label9)
        Assert.Equal("", f.basedmg.Text)
        Assert.Equal("10", f.pstat.Text)
        Assert.Equal("", f.masterylvl.Text)
        Assert.Equal("", f.lstotpwr.Text)
        Assert.Equal("", f.maxhp.Text)
        Assert.Equal("0", f.actualdamage.Text)
    End Sub
End Class
