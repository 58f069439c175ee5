''' <summary>
''' Drives the boss timer window by raising each Start link's click and each timer's Tick through
''' the Ui helpers, then checks the countdown labels and whether each timer is enabled. Ticks happen
''' only when a test calls Tick, but the countdown is measured against real time, so the regex
''' patterns allow a few seconds of slack between Start and the first Tick. The area reset clears
''' only its own rows, and resetall clears every row.
''' </summary>
Public Class BossTests
    <Fact>
    Public Sub StartShowsTheCountdownAtTheNextTick()
        ' The window is the default instance opened from the launcher. The test closes it at the
        ' end so a later test gets a new one.
        Click(Forms.Launcher.Label4)
        Dim f = Forms.Boss
        Click(f.anustart)
        Assert.True(f.tmranu.Enabled)
        ' Start only enables the timer. The label stays empty until a Tick writes the first value.
        Assert.Equal("", f.anucount.Text)
        Tick(f.tmranu)
        Assert.Matches("^1:(29:5\d|30:00)$", f.anucount.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub StartWhileRunningChangesNothing()
        Dim f As New Boss()
        Click(f.larstart)
        ' A new duration typed while the timer runs is ignored by the second Start, so the count
        ' still shows about four hours rather than five seconds.
        f.lardur.Text = "0:00:05"
        Click(f.larstart)
        Tick(f.tmrlar)
        Assert.Matches("^(3:59:5\d|4:00:00)$", f.larcount.Text)
    End Sub

    <Fact>
    Public Sub AtTheStopTimeItShowsZeroAndStops()
        Dim f As New Boss()
        f.dokkdur.Text = "0:00:01"
        Click(f.dokkstart)
        ' Sleeping just past the one-second duration means the next Tick finds the stop time
        ' already passed.
        Threading.Thread.Sleep(1100)
        Tick(f.tmrdokk)
        Assert.Equal("0:00:00", f.dokkcount.Text)
        Assert.False(f.tmrdokk.Enabled)
        ' Once stopped, Start works again.
        f.dokkdur.Text = "0:34:00"
        Click(f.dokkstart)
        Tick(f.tmrdokk)
        Assert.Matches("^0:3[34]:\d\d$", f.dokkcount.Text)
    End Sub

    <Fact>
    Public Sub AreaResetClearsOnlyItsOwnRowsAndResetAllClearsAll()
        Dim f As New Boss()
        Click(f.anustart)
        Click(f.blstart)
        Click(f.larstart)
        Click(f.dokkcentstart)
        Tick(f.tmranu)
        Tick(f.tmrbl)
        Tick(f.tmrlar)
        Tick(f.tmrdokkcent)

        ' resetrotd covers the anu and bl rows only. The lar and dokkcent timers keep running
        ' until resetall.
        Click(f.resetrotd)
        Assert.False(f.tmranu.Enabled)
        Assert.False(f.tmrbl.Enabled)
        Assert.Equal("", f.anucount.Text)
        Assert.Equal("", f.blcount.Text)
        Assert.True(f.tmrlar.Enabled)
        Assert.NotEqual("", f.larcount.Text)
        Assert.True(f.tmrdokkcent.Enabled)

        Click(f.resetall)
        Assert.False(f.tmrlar.Enabled)
        Assert.False(f.tmrdokkcent.Enabled)
        Assert.Equal("", f.larcount.Text)
        Assert.Equal("", f.dokkcentcount.Text)
    End Sub
End Class
