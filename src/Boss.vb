' Runs seventeen independent countdowns on one form. Each is built from a start button, a duration
' control, a timer, a count label and a stop-time field. A start click parses the duration's H:M:S
' text, adds it to the current time, stores the result as text in the matching _stoptime field,
' then enables the timer. Each tick of that timer compares the current time with the stored stop
' time and writes the remaining hours, minutes and seconds to the count label, and it disables
' itself once the stop time is reached. The reset buttons disable timers and blank their labels,
' either all at once or in five fixed groups.
Partial Public Class Boss

    ''' <summary>
    ''' Stop times, one per countdown, kept as strings. Assigning Now or a DateAdd result converts
    ''' the date to text, and the tick handlers read it back through CDate. Each field is written
    ''' only by its start handler and read only by its tick handler. dc_stoptime and d_stoptime
    ''' belong to the dokkcent and dokk controls.
    ''' </summary>
    Private anu_stoptime As String
    Private ban_stoptime As String
    Private bas_stoptime As String
    Private bi_stoptime As String
    Private bl_stoptime As String
    Private bt_stoptime As String
    Private dag_stoptime As String
    Private dc_stoptime As String
    Private d_stoptime As String
    Private dra_stoptime As String
    Private drc_stoptime As String
    Private dro_stoptime As String
    Private dwn_stoptime As String
    Private dws_stoptime As String
    Private lar_stoptime As String
    Private mo_stoptime As String
    Private reo_stoptime As String

    ''' <summary>
    ''' Ignores the click while tmranu is running, so a live countdown cannot be restarted or
    ''' extended until a reset turns its timer off. This countdown is one of those cleared by
    ''' resetrotd.
    ''' </summary>
    Private Sub anustart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anustart.Click
        If tmranu.Enabled = False Then
            ' The duration needs at least three colon-separated parts: hours, minutes and seconds.
            ' With fewer, reading arrDur(1) or arrDur(2) throws, and a part CLng cannot convert
            ' also throws; in both cases the timer stays off. Parts beyond the third are ignored.
            Dim arrDur() As String = Split(anudur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            ' The stop time is now plus each part in turn, and DateAdd carries over, so minutes or
            ' seconds past 59 are accepted. Example: at 10:00:00 with 1:75:30 the value becomes
            ' 11:00:00, then 12:15:00, then 12:15:30. A zero or negative duration gives a stop
            ' time no later than now, so the first tick shows 0:00:00 and stops the timer.
            anu_stoptime = Now
            anu_stoptime = DateAdd("h", remHrs, anu_stoptime)
            anu_stoptime = DateAdd("n", remMin, anu_stoptime)
            anu_stoptime = DateAdd("s", remSec, anu_stoptime)

            ' Enabling the timer only after the stop time is fully built means the first tick
            ' never reads a half-computed value.
            tmranu.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same flow as anustart_Click, but reading bandur and filling ban_stoptime before starting
    ''' tmrban. It is part of the group cleared by resetdlab.
    ''' </summary>
    Private Sub banstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles banstart.Click
        If tmrban.Enabled = False Then
            Dim arrDur() As String = Split(bandur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            ban_stoptime = Now
            ban_stoptime = DateAdd("h", remHrs, ban_stoptime)
            ban_stoptime = DateAdd("n", remMin, ban_stoptime)
            ban_stoptime = DateAdd("s", remSec, ban_stoptime)

            tmrban.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the bas countdown from basdur into bas_stoptime and tmrbas. A second click while
    ''' tmrbas runs does nothing. resetdlab clears it.
    ''' </summary>
    Private Sub basstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles basstart.Click
        If tmrbas.Enabled = False Then
            Dim arrDur() As String = Split(basdur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            bas_stoptime = Now
            bas_stoptime = DateAdd("h", remHrs, bas_stoptime)
            bas_stoptime = DateAdd("n", remMin, bas_stoptime)
            bas_stoptime = DateAdd("s", remSec, bas_stoptime)

            tmrbas.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds bi_stoptime from bidur and enables tmrbi. Input must be H:M:S or the conversion
    ''' throws before the timer starts. It belongs to the resetrotd group.
    ''' </summary>
    Private Sub bistart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bistart.Click
        If tmrbi.Enabled = False Then
            Dim arrDur() As String = Split(bidur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            bi_stoptime = Now
            bi_stoptime = DateAdd("h", remHrs, bi_stoptime)
            bi_stoptime = DateAdd("n", remMin, bi_stoptime)
            bi_stoptime = DateAdd("s", remSec, bi_stoptime)

            tmrbi.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the bl countdown. bldur is split on colons, added to now into bl_stoptime, and then
    ''' tmrbl is turned on. Cleared by resetrotd.
    ''' </summary>
    Private Sub blstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blstart.Click
        If tmrbl.Enabled = False Then
            Dim arrDur() As String = Split(bldur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            bl_stoptime = Now
            bl_stoptime = DateAdd("h", remHrs, bl_stoptime)
            bl_stoptime = DateAdd("n", remMin, bl_stoptime)
            bl_stoptime = DateAdd("s", remSec, bl_stoptime)

            tmrbl.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the bt countdown from btdur. The guard on tmrbt.Enabled keeps an active countdown's
    ''' stop time from being overwritten. Cleared by resetrotd.
    ''' </summary>
    Private Sub btstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btstart.Click
        If tmrbt.Enabled = False Then
            Dim arrDur() As String = Split(btdur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            bt_stoptime = Now
            bt_stoptime = DateAdd("h", remHrs, bt_stoptime)
            bt_stoptime = DateAdd("n", remMin, bt_stoptime)
            bt_stoptime = DateAdd("s", remSec, bt_stoptime)

            tmrbt.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the dag countdown: dagdur becomes dag_stoptime and tmrdag ticks against it. It is in
    ''' the resetdlab group.
    ''' </summary>
    Private Sub dagstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dagstart.Click
        If tmrdag.Enabled = False Then
            Dim arrDur() As String = Split(dagdur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            dag_stoptime = Now
            dag_stoptime = DateAdd("h", remHrs, dag_stoptime)
            dag_stoptime = DateAdd("n", remMin, dag_stoptime)
            dag_stoptime = DateAdd("s", remSec, dag_stoptime)

            tmrdag.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the dokkcent countdown. Its stop time is kept in dc_stoptime, which tmrdokkcent_Tick
    ''' reads. It is reset by resetsr.
    ''' </summary>
    Private Sub dokkcentstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokkcentstart.Click
        If tmrdokkcent.Enabled = False Then
            Dim arrDur() As String = Split(dokkcentdur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            dc_stoptime = Now
            dc_stoptime = DateAdd("h", remHrs, dc_stoptime)
            dc_stoptime = DateAdd("n", remMin, dc_stoptime)
            dc_stoptime = DateAdd("s", remSec, dc_stoptime)

            tmrdokkcent.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the dokk countdown. Its stop time is kept in d_stoptime, which tmrdokk_Tick reads. It
    ''' shares the resetsr group with dokkcent.
    ''' </summary>
    Private Sub dokkstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokkstart.Click
        If tmrdokk.Enabled = False Then
            Dim arrDur() As String = Split(dokkdur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            d_stoptime = Now
            d_stoptime = DateAdd("h", remHrs, d_stoptime)
            d_stoptime = DateAdd("n", remMin, d_stoptime)
            d_stoptime = DateAdd("s", remSec, d_stoptime)

            tmrdokk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the dra countdown from dradur into dra_stoptime. A click while tmrdra already runs is
    ''' ignored. Cleared by resetdr.
    ''' </summary>
    Private Sub drastart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drastart.Click
        If tmrdra.Enabled = False Then
            Dim arrDur() As String = Split(dradur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            dra_stoptime = Now
            dra_stoptime = DateAdd("h", remHrs, dra_stoptime)
            dra_stoptime = DateAdd("n", remMin, dra_stoptime)
            dra_stoptime = DateAdd("s", remSec, dra_stoptime)

            tmrdra.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the drc countdown from drcdur. Values over 59 in the minutes or seconds part roll
    ''' into the next unit through DateAdd. Cleared by resetdr.
    ''' </summary>
    Private Sub drcstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drcstart.Click
        If tmrdrc.Enabled = False Then
            Dim arrDur() As String = Split(drcdur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            drc_stoptime = Now
            drc_stoptime = DateAdd("h", remHrs, drc_stoptime)
            drc_stoptime = DateAdd("n", remMin, drc_stoptime)
            drc_stoptime = DateAdd("s", remSec, drc_stoptime)

            tmrdrc.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the dro countdown: drodur becomes dro_stoptime and tmrdro is enabled. It is part of
    ''' resetdr's five timers.
    ''' </summary>
    Private Sub drostart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drostart.Click
        If tmrdro.Enabled = False Then
            Dim arrDur() As String = Split(drodur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            dro_stoptime = Now
            dro_stoptime = DateAdd("h", remHrs, dro_stoptime)
            dro_stoptime = DateAdd("n", remMin, dro_stoptime)
            dro_stoptime = DateAdd("s", remSec, dro_stoptime)

            tmrdro.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the dwn countdown from dwndur into dwn_stoptime and tmrdwn. Cleared by resetdr.
    ''' </summary>
    Private Sub dwnstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dwnstart.Click
        If tmrdwn.Enabled = False Then
            Dim arrDur() As String = Split(dwndur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            dwn_stoptime = Now
            dwn_stoptime = DateAdd("h", remHrs, dwn_stoptime)
            dwn_stoptime = DateAdd("n", remMin, dwn_stoptime)
            dwn_stoptime = DateAdd("s", remSec, dwn_stoptime)

            tmrdwn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the dws countdown from dwsdur into dws_stoptime and tmrdws. It is the last of the
    ''' five resetdr timers.
    ''' </summary>
    Private Sub dwsstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dwsstart.Click
        If tmrdws.Enabled = False Then
            Dim arrDur() As String = Split(dwsdur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            dws_stoptime = Now
            dws_stoptime = DateAdd("h", remHrs, dws_stoptime)
            dws_stoptime = DateAdd("n", remMin, dws_stoptime)
            dws_stoptime = DateAdd("s", remSec, dws_stoptime)

            tmrdws.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the lar countdown from lardur. The guard means the displayed countdown keeps its
    ''' original stop time until reset. Cleared by resetlab.
    ''' </summary>
    Private Sub larstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles larstart.Click
        If tmrlar.Enabled = False Then
            Dim arrDur() As String = Split(lardur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            lar_stoptime = Now
            lar_stoptime = DateAdd("h", remHrs, lar_stoptime)
            lar_stoptime = DateAdd("n", remMin, lar_stoptime)
            lar_stoptime = DateAdd("s", remSec, lar_stoptime)

            tmrlar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the mo countdown from modur into mo_stoptime and enables tmrmo. It is in the resetlab
    ''' group.
    ''' </summary>
    Private Sub mostart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mostart.Click
        If tmrmo.Enabled = False Then
            Dim arrDur() As String = Split(modur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            mo_stoptime = Now
            mo_stoptime = DateAdd("h", remHrs, mo_stoptime)
            mo_stoptime = DateAdd("n", remMin, mo_stoptime)
            mo_stoptime = DateAdd("s", remSec, mo_stoptime)

            tmrmo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the reo countdown from reodur into reo_stoptime and enables tmrreo. It completes the
    ''' resetlab group.
    ''' </summary>
    Private Sub reostart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reostart.Click
        If tmrreo.Enabled = False Then
            Dim arrDur() As String = Split(reodur.Text, ":", , )
            Dim remHrs As Long = CLng(arrDur(0))
            Dim remMin As Long = CLng(arrDur(1))
            Dim remSec As Long = CLng(arrDur(2))

            reo_stoptime = Now
            reo_stoptime = DateAdd("h", remHrs, reo_stoptime)
            reo_stoptime = DateAdd("n", remMin, reo_stoptime)
            reo_stoptime = DateAdd("s", remSec, reo_stoptime)

            tmrreo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stops all seventeen countdown timers and blanks every label. A blank label, unlike the
    ''' 0:00:00 a tick writes on finishing, marks a countdown as reset rather than expired.
    ''' Stop-time fields keep their old values, which has no effect because a start click always
    ''' rebuilds them before enabling a timer.
    ''' </summary>
    Private Sub resetall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetall.Click
        tmrdokkcent.Enabled = False
        dokkcentcount.Text = ""
        tmrdokk.Enabled = False
        dokkcount.Text = ""
        tmrbl.Enabled = False
        blcount.Text = ""
        tmrbt.Enabled = False
        btcount.Text = ""
        tmrbi.Enabled = False
        bicount.Text = ""
        tmranu.Enabled = False
        anucount.Text = ""
        tmrdrc.Enabled = False
        drccount.Text = ""
        tmrdra.Enabled = False
        dracount.Text = ""
        tmrdro.Enabled = False
        drocount.Text = ""
        tmrdws.Enabled = False
        dwscount.Text = ""
        tmrdwn.Enabled = False
        dwncount.Text = ""
        tmrlar.Enabled = False
        larcount.Text = ""
        tmrmo.Enabled = False
        mocount.Text = ""
        tmrreo.Enabled = False
        reocount.Text = ""
        tmrban.Enabled = False
        bancount.Text = ""
        tmrbas.Enabled = False
        bascount.Text = ""
        tmrdag.Enabled = False
        dagcount.Text = ""
    End Sub

    ''' <summary>
    ''' The five group resets that follow split the same seventeen timers without overlap. This one
    ''' covers ban, bas and dag.
    ''' </summary>
    Private Sub resetdlab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetdlab.Click
        tmrban.Enabled = False
        bancount.Text = ""
        tmrbas.Enabled = False
        bascount.Text = ""
        tmrdag.Enabled = False
        dagcount.Text = ""
    End Sub

    ''' <summary>
    ''' Stops and blanks the five dr countdowns: drc, dra, dro, dws and dwn.
    ''' </summary>
    Private Sub resetdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetdr.Click
        tmrdrc.Enabled = False
        drccount.Text = ""
        tmrdra.Enabled = False
        dracount.Text = ""
        tmrdro.Enabled = False
        drocount.Text = ""
        tmrdws.Enabled = False
        dwscount.Text = ""
        tmrdwn.Enabled = False
        dwncount.Text = ""
    End Sub

    ''' <summary>
    ''' Stops and blanks lar, mo and reo.
    ''' </summary>
    Private Sub resetlab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetlab.Click
        tmrlar.Enabled = False
        larcount.Text = ""
        tmrmo.Enabled = False
        mocount.Text = ""
        tmrreo.Enabled = False
        reocount.Text = ""
    End Sub

    ''' <summary>
    ''' Stops and blanks bl, bt, bi and anu.
    ''' </summary>
    Private Sub resetrotd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetrotd.Click
        tmrbl.Enabled = False
        blcount.Text = ""
        tmrbt.Enabled = False
        btcount.Text = ""
        tmrbi.Enabled = False
        bicount.Text = ""
        tmranu.Enabled = False
        anucount.Text = ""
    End Sub

    ''' <summary>
    ''' Stops and blanks the two dokk countdowns, whose stop times live in dc_stoptime and
    ''' d_stoptime.
    ''' </summary>
    Private Sub resetsr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetsr.Click
        tmrdokkcent.Enabled = False
        dokkcentcount.Text = ""
        tmrdokk.Enabled = False
        dokkcount.Text = ""
    End Sub

    ''' <summary>
    ''' Runs on each tmranu tick and recomputes the remainder from the clock rather than
    ''' decrementing a counter, so late or skipped ticks do not make the display drift.
    ''' </summary>
    Private Sub tmranu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmranu.Tick
        Dim anu_time As Date = Now
        ' CDate parses the string stored by the start handler back into a date. Once the clock
        ' reaches it, the timer turns itself off and the label is pinned at 0:00:00, so a negative
        ' remainder is never shown.
        If anu_time >= CDate(anu_stoptime) Then
            tmranu.Enabled = False
            anucount.Text = "0:00:00"
            Exit Sub
        End If

        ' Gives the remaining whole seconds; the value is positive here because the check above
        ' already returned when the stop time had passed.
        Dim seconds As Long = DateDiff("s", anu_time, anu_stoptime)
        Dim minutes As Long
        Dim hours As Long

        ' Splits the seconds with integer division. For 4505 seconds, minutes is 75 and seconds is
        ' 5, then hours is 1 and minutes is 15.
        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        ' Minutes and seconds are padded to two digits with 00, so the example above shows 15 and
        ' 05. Hours are not reduced modulo 24 because nothing carries into days.
        anucount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Same arithmetic as tmranu_Tick against ban_stoptime. For 3661 seconds left, it gives hours
    ''' 1, minutes 1 and seconds 1.
    ''' </summary>
    Private Sub tmrban_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrban.Tick
        Dim ban_time As Date = Now
        If ban_time >= CDate(ban_stoptime) Then
            tmrban.Enabled = False
            bancount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", ban_time, ban_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        bancount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrbas down to bas_stoptime. For 59 seconds left, minutes and hours are both 0, so
    ''' only the seconds field is non-zero.
    ''' </summary>
    Private Sub tmrbas_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrbas.Tick
        Dim bas_time As Date = Now
        If bas_time >= CDate(bas_stoptime) Then
            tmrbas.Enabled = False
            bascount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", bas_time, bas_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        bascount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrbi down to bi_stoptime. With exactly 3600 seconds left, the split gives 60
    ''' minutes, then hours 1 and minutes 0.
    ''' </summary>
    Private Sub tmrbi_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrbi.Tick
        Dim bi_time As Date = Now
        If bi_time >= CDate(bi_stoptime) Then
            tmrbi.Enabled = False
            bicount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", bi_time, bi_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        bicount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrbl down to bl_stoptime. For 7322 seconds, minutes is 122 and seconds is 2, then
    ''' hours is 2 and minutes is 2.
    ''' </summary>
    Private Sub tmrbl_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrbl.Tick
        Dim bl_time As Date = Now
        If bl_time >= CDate(bl_stoptime) Then
            tmrbl.Enabled = False
            blcount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", bl_time, bl_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        blcount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrbt down to bt_stoptime. For 150 seconds, the split leaves hours 0, minutes 2 and
    ''' seconds 30.
    ''' </summary>
    Private Sub tmrbt_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrbt.Tick
        Dim bt_time As Date = Now
        If bt_time >= CDate(bt_stoptime) Then
            tmrbt.Enabled = False
            btcount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", bt_time, bt_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        btcount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdag down to dag_stoptime. For 90000 seconds, minutes is 1500, then hours is 25
    ''' with no rollover into days.
    ''' </summary>
    Private Sub tmrdag_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdag.Tick
        Dim dag_time As Date = Now
        If dag_time >= CDate(dag_stoptime) Then
            tmrdag.Enabled = False
            dagcount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", dag_time, dag_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        dagcount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdokk down to d_stoptime, the field filled by dokkstart_Click. For 5400 seconds it
    ''' shows hours 1 and minutes 30.
    ''' </summary>
    Private Sub tmrdokk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdokk.Tick
        Dim d_time As Date = Now
        If d_time >= CDate(d_stoptime) Then
            tmrdokk.Enabled = False
            dokkcount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", d_time, d_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        dokkcount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdokkcent down to dc_stoptime, the field filled by dokkcentstart_Click. On reaching
    ''' it, the handler turns the timer off and writes 0:00:00.
    ''' </summary>
    Private Sub tmrdokkcent_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdokkcent.Tick
        Dim dc_time As Date = Now
        If dc_time >= CDate(dc_stoptime) Then
            tmrdokkcent.Enabled = False
            dokkcentcount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", dc_time, dc_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        dokkcentcount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdra down to dra_stoptime. For 3599 seconds, the split gives hours 0, minutes 59
    ''' and seconds 59.
    ''' </summary>
    Private Sub tmrdra_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdra.Tick
        Dim dra_time As Date = Now
        If dra_time >= CDate(dra_stoptime) Then
            tmrdra.Enabled = False
            dracount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", dra_time, dra_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        dracount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdrc down to drc_stoptime. For 45296 seconds, minutes is 754 and seconds is 56,
    ''' then hours is 12 and minutes is 34.
    ''' </summary>
    Private Sub tmrdrc_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdrc.Tick
        Dim drc_time As Date = Now
        If drc_time >= CDate(drc_stoptime) Then
            tmrdrc.Enabled = False
            drccount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", drc_time, drc_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        drccount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdro down to dro_stoptime. For 61 seconds, minutes is 1 and seconds is 1, shown
    ''' padded as 01 and 01.
    ''' </summary>
    Private Sub tmrdro_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdro.Tick
        Dim dro_time As Date = Now
        If dro_time >= CDate(dro_stoptime) Then
            tmrdro.Enabled = False
            drocount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", dro_time, dro_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        drocount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdwn down to dwn_stoptime. For 86399 seconds, the split gives hours 23, minutes 59
    ''' and seconds 59.
    ''' </summary>
    Private Sub tmrdwn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdwn.Tick
        Dim dwn_time As Date = Now
        If dwn_time >= CDate(dwn_stoptime) Then
            tmrdwn.Enabled = False
            dwncount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", dwn_time, dwn_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        dwncount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrdws down to dws_stoptime. For 600 seconds, minutes is 10 and seconds is 0, so the
    ''' seconds field shows 00.
    ''' </summary>
    Private Sub tmrdws_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrdws.Tick
        Dim dws_time As Date = Now
        If dws_time >= CDate(dws_stoptime) Then
            tmrdws.Enabled = False
            dwscount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", dws_time, dws_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        dwscount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrlar down to lar_stoptime. For 100000 seconds, minutes is 1666 and seconds is 40,
    ''' then hours is 27 and minutes is 46.
    ''' </summary>
    Private Sub tmrlar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrlar.Tick
        Dim lar_time As Date = Now
        If lar_time >= CDate(lar_stoptime) Then
            tmrlar.Enabled = False
            larcount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", lar_time, lar_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        larcount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrmo down to mo_stoptime. For 119 seconds, the split leaves minutes 1 and seconds
    ''' 59.
    ''' </summary>
    Private Sub tmrmo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrmo.Tick
        Dim mo_time As Date = Now
        If mo_time >= CDate(mo_stoptime) Then
            tmrmo.Enabled = False
            mocount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", mo_time, mo_stoptime)
        Dim minutes As Long
        Dim hours As Long

        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        mocount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub

    ''' <summary>
    ''' Counts tmrreo down to reo_stoptime, following the same compare, split and format steps as
    ''' every other tick handler.
    ''' </summary>
    Private Sub tmrreo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrreo.Tick
        Dim reo_time As Date = Now
        ' Uses the same >= test as the other countdowns, so a stop time equal to now counts as
        ' finished and the label reads 0:00:00 instead of a zero remainder.
        If reo_time >= CDate(reo_stoptime) Then
            tmrreo.Enabled = False
            reocount.Text = "0:00:00"
            Exit Sub
        End If

        Dim seconds As Long = DateDiff("s", reo_time, reo_stoptime)
        Dim minutes As Long
        Dim hours As Long

        ' For 36000 seconds, minutes is 600 and seconds is 0, then hours is 10 and minutes is 0.
        minutes = CLng(seconds \ 60)
        seconds = seconds - (minutes * 60)
        hours = minutes \ 60
        minutes = minutes - (hours * 60)

        reocount.Text = Format(hours, "") & ":" & Format(minutes, "00") & ":" & Format(seconds, "00")
    End Sub
End Class
