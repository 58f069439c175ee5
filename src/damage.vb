''' <summary>
''' A damage calculator form: the seven input boxes feed totaldamage, which combines base damage,
''' primary stat, strength power, the fspec multiplier, mastery and a capped lifesteal bonus. Each
''' box's KeyPress handler admits only digits and backspace. Each box's TextChanged handler
''' recomputes the result into actualdamage, so the output follows every edit. Label9 resets all
''' inputs, which in turn fires those recalculations.
''' </summary>
Public Class damage

#Region "Program Logic"

    Public Function totaldamage() As Integer

        ' Each point of pstat adds 15% to base damage, floored: basedmg 100 with pstat 10 gives
        ' floor(100 * 2.5) = 250.
        Dim statdamage As Integer = Math.Floor(Val(basedmg.Text) * (1 + 0.15 * Val(pstat.Text)))
        Dim strengthdamage As Short = Math.Floor(Val(strtotpwr.Text))
        ' Mastery scales with both level and primary stat, e.g. level 3 with pstat 10 gives
        ' floor(0.5 * 3 * 10) = 15.
        Dim masterydamage As Integer = Math.Floor(0.5 * Val(masterylvl.Text) * Val(pstat.Text))

        ' Each fspec point adds 5% to stat plus strength damage; lifesteal and mastery are added
        ' after that multiplier, so they are not scaled by it. Example: 250 + 20 = 270, fspec 2
        ' gives 297, plus lifesteal 29 and mastery 15 gives 341.
        Return Math.Floor((statdamage + strengthdamage) * (1 + 0.05 * Val(fspec.Text)) + lifesteal() + masterydamage)

    End Function

    ''' <summary>
    ''' Recomputes the same floored (stat + strength) * fspec figure that totaldamage uses, so both
    ''' must change together if that formula changes.
    ''' </summary>
    Public Function lifesteal() As Short
        ' With no lifesteal power or no max HP there is no bonus at all.
        If Val(lstotpwr.Text) = 0 Or Val(maxhp.Text) = 0 Then Return 0
        ' The bonus is damage * lstotpwr / 40, floored and capped at a quarter of max HP: 297 * 4
        ' / 40 = 29.7 gives 29, well under the 250 cap for maxhp 1000.
        If Math.Floor(Math.Floor((Math.Floor(Val(basedmg.Text) * (1 + 0.15 * Val(pstat.Text))) + Val(strtotpwr.Text)) * (1 + 0.05 * Val(fspec.Text))) * Val(lstotpwr.Text) / 40) >= Math.Floor(Val(maxhp.Text) / 4) Then Return Math.Floor(Val(maxhp.Text) / 4) Else Return Math.Floor(Math.Floor((Math.Floor(Val(basedmg.Text) * (1 + 0.15 * Val(pstat.Text))) + Val(strtotpwr.Text)) * (1 + 0.05 * Val(fspec.Text))) * Val(lstotpwr.Text) / 40)
    End Function

#End Region

#Region "Number Check"
    Private Sub maxhp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles maxhp.KeyPress
        ' Any key outside the digit codes '0' to '9' is swallowed, so only digits can be typed.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        ' Backspace is re-allowed after the digit check so that entries can still be deleted.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub basedmg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles basedmg.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub pstat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pstat.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub strtotpwr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles strtotpwr.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub fspec_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fspec.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub lstotpwr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lstotpwr.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub masterylvl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles masterylvl.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
#End Region

    Private Sub maxhp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles maxhp.TextChanged
        ' Any change to an input refreshes the displayed total at once.
        actualdamage.Text = totaldamage()
    End Sub

    Private Sub basedmg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles basedmg.TextChanged
        actualdamage.Text = totaldamage()
    End Sub

    Private Sub pstat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pstat.TextChanged
        actualdamage.Text = totaldamage()
    End Sub

    Private Sub strtotpwr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles strtotpwr.TextChanged
        actualdamage.Text = totaldamage()
    End Sub

    Private Sub fspec_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fspec.TextChanged
        actualdamage.Text = totaldamage()
    End Sub

    Private Sub lstotpwr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstotpwr.TextChanged
        actualdamage.Text = totaldamage()
    End Sub

    Private Sub masterylvl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles masterylvl.TextChanged
        actualdamage.Text = totaldamage()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        basedmg.Text = ""
        ' pstat goes back to 10 rather than being cleared; each assignment here triggers a
        ' recalculation.
        pstat.Text = "10"
        strtotpwr.Text = ""
        fspec.Text = ""
        masterylvl.Text = ""
        lstotpwr.Text = ""
        maxhp.Text = ""
    End Sub
End Class
