''' <summary>
''' Works out how much more experience each of three independent rows still needs. Each row pairs a
''' dropdown that chooses a growth formula with a level box, a current-XP box and a result box.
''' Typing in a row's level or current-XP box fires that row's TextChanged handler, which picks a
''' formula by the dropdown's SelectedIndex, subtracts the current XP and floors the result at 0.
''' KeyPress handlers limit typed input in those boxes to digits and backspace, and each clear
''' button resets its own row. Rows share no state, and the row-2 and row-3 handlers repeat row 1's
''' logic against their own controls.
''' </summary>
Public Class XpToNextLevelForm

    ''' <summary>
    ''' InitializeComponent builds the row controls, so it has to run before any of the handlers
    ''' below can fire against them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Resets row 1. The dropdown is cleared first, so the level box's TextChanged call raised just
    ''' below finds no matching formula index and skips the formula step.
    ''' </summary>
    Private Sub expclear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles expclear1.Click
        expmenu1.SelectedIndex = -1
        ' Blanking the level first means that when the current-XP box is blanked next, its handler
        ' sees a level of 0 and writes 0 to the result box.
        Row1LevelBox.Text = ""
        Row1CurrentXpBox.Text = ""
        ' The Integer 0 becomes the text "0" through implicit conversion.
        Row1NeededXpBox.Text = 0
    End Sub
    ''' <summary>
    ''' Same reset as row 1, applied to row 2's dropdown and boxes in the same order.
    ''' </summary>
    Private Sub expclear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles expclear2.Click
        expmenu2.SelectedIndex = -1
        Row2LevelBox.Text = ""
        Row2CurrentXpBox.Text = ""
        Row2NeededXpBox.Text = 0
    End Sub
    ''' <summary>
    ''' Row 3 reset, in the same order as row 1, so the formula step is skipped while the boxes are
    ''' blanked.
    ''' </summary>
    Private Sub expclear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles expclear3.Click
        expmenu3.SelectedIndex = -1
        Row3LevelBox.Text = ""
        Row3CurrentXpBox.Text = ""
        Row3NeededXpBox.Text = 0
    End Sub
    ''' <summary>
    ''' Filters typed keys for row 1's level box. Setting Handled to True discards the key, so only
    ''' the ASCII digits 0 to 9 (codes 48 to 57) reach the box.
    ''' </summary>
    Private Sub lvli1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Row1LevelBox.KeyPress
        ' Or evaluates both comparisons, and either one being true marks the key as rejected. For
        ' example "a" (97) is above 57 and is dropped, while "7" (55) passes.
        If ((Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        ' Backspace (code 8) is below 48 and was just rejected, so this second check lets it
        ' through again. The two checks must stay in this order. Text set from code, as in the
        ' clear handlers, never passes through this filter.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same digit-and-backspace filter as row 1's level box, applied to row 2's level box.
    ''' </summary>
    Private Sub lvli2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Row2LevelBox.KeyPress
        If ((Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filter for row 3's level box. If every digit is deleted, Val later reads the empty
    ''' string as 0.
    ''' </summary>
    Private Sub lvli3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Row3LevelBox.KeyPress
        If ((Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Row 1's current-XP box uses the identical filter, so Val in the TextChanged handlers
    ''' normally sees only digit strings.
    ''' </summary>
    Private Sub xpi1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Row1CurrentXpBox.KeyPress
        If ((Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Identical filter on row 2's current-XP box.
    ''' </summary>
    Private Sub xpi2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Row2CurrentXpBox.KeyPress
        If ((Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Identical filter on row 3's current-XP box, the last of the six.
    ''' </summary>
    Private Sub xpi3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Row3CurrentXpBox.KeyPress
        If ((Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Recomputes row 1's remaining XP whenever its level text changes. Val turns each box's text
    ''' into a Double, and an empty box reads as 0. The result is written back into the result box
    ''' through implicit conversion to text.
    ''' </summary>
    Private Sub lvli1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Row1LevelBox.TextChanged
        'if dodge, lvl*lvl*100
        If expmenu1.SelectedIndex = 0 Then
            ' Worked example: level 5 and current XP 300 give 5^2 * 100 - 300 = 2500 - 300 = 2200.
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 100) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 1 Then
            'if weapon mastery, lvl*100000
            Row1NeededXpBox.Text = (Val(Row1LevelBox.Text) * 100000) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 2 Then
            'if geo, lvl*lvl*30
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 3 Then
            'if magic, lvl*30
            Row1NeededXpBox.Text = (Val(Row1LevelBox.Text) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 4 Then
            'if tot shat, lvl*lvl*20
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 20) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 5 Then
            'if sword sm, lvl*lvl*30
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 6 Then
            'if wep exp, lvl*lvl*3000
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 3000) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 7 Then
            'if wep dismantle, lvl*lvl*30
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 8 Then
            ' Index 8 uses the same squared-times-100 formula as index 0. If SelectedIndex is -1
            ' or has no branch here, no formula runs and the result box keeps whatever it last
            ' held.
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 100) - Val(Row1CurrentXpBox.Text)
        End If
        ' The clamp reads back the result box's text, so a zero or negative result ends as "0".
        ' For example, with the linear-times-30 formula, level 4 and current XP 200 give 120 - 200
        ' = -80, which is shown as 0.
        If Val(Row1NeededXpBox.Text) <= 0 Then
            Row1NeededXpBox.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Recomputes row 1 when its current-XP text changes, using the same formula table as the level
    ''' handler above. The two tables must be changed together so the result agrees whichever box is
    ''' edited.
    ''' </summary>
    Private Sub xpi1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Row1CurrentXpBox.TextChanged
        ' This check comes before the dropdown test, so a blank or zero level always shows 0
        ' needed, even when no formula is selected. The level handler has no such first check.
        ' There, a level of 0 gives 0 minus current XP, which the clamp also turns into 0.
        If Val(Row1LevelBox.Text) = 0 Then
            Row1NeededXpBox.Text = 0
        ElseIf expmenu1.SelectedIndex = 0 Then
            'if dodge, lvl*lvl*100
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 100) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 1 Then
            'if weapon mastery, lvl*100000
            Row1NeededXpBox.Text = (Val(Row1LevelBox.Text) * 100000) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 2 Then
            'if geo, lvl*lvl*30
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 3 Then
            'if magic, lvl*30
            Row1NeededXpBox.Text = (Val(Row1LevelBox.Text) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 4 Then
            'if tot shat, lvl*lvl*20
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 20) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 5 Then
            'if sword sm, lvl*lvl*30
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 6 Then
            'if wep exp, lvl*lvl*3000
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 3000) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 7 Then
            'if wep dismantle, lvl*lvl*30
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 30) - Val(Row1CurrentXpBox.Text)
        ElseIf expmenu1.SelectedIndex = 8 Then
            ' Like index 0, index 8 squares the level and multiplies by 100, so level 10 with 0
            ' current XP gives 10000.
            Row1NeededXpBox.Text = ((Val(Row1LevelBox.Text) ^ 2) * 100) - Val(Row1CurrentXpBox.Text)
        End If
        ' Same clamp as the level handler. Current XP above the formula value, such as 12000
        ' against 10000, shows 0 rather than -2000.
        If Val(Row1NeededXpBox.Text) <= 0 Then
            Row1NeededXpBox.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Row 2's counterpart to the row 1 level handler. It reads only expmenu2 and the row 2 boxes,
    ''' and no row reads another row's controls.
    ''' </summary>
    Private Sub lvli2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Row2LevelBox.TextChanged
        'if dodge, lvl*lvl*100
        If expmenu2.SelectedIndex = 0 Then
            ' Because the level is squared, doubling the level quadruples the target: level 2
            ' gives 400 and level 4 gives 1600 before current XP is subtracted.
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 100) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 1 Then
            'if weapon mastery, lvl*100000
            Row2NeededXpBox.Text = (Val(Row2LevelBox.Text) * 100000) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 2 Then
            'if geo, lvl*lvl*30
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 3 Then
            'if magic, lvl*30
            Row2NeededXpBox.Text = (Val(Row2LevelBox.Text) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 4 Then
            'if tot shat, lvl*lvl*20
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 20) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 5 Then
            'if sword sm, lvl*lvl*30
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 6 Then
            'if wep exp, lvl*lvl*3000
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 3000) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 7 Then
            'if wep dismantle, lvl*lvl*30
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 8 Then
            ' Index 8 again matches index 0's formula. A cleared or out-of-range selection writes
            ' nothing.
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 100) - Val(Row2CurrentXpBox.Text)
        End If
        ' Val reads the text just written, so the check sees the same number the user sees.
        ' Anything at or below 0 is replaced with "0".
        If Val(Row2NeededXpBox.Text) <= 0 Then
            Row2NeededXpBox.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Row 2's current-XP handler, mirroring the row 1 version line for line.
    ''' </summary>
    Private Sub xpi2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Row2CurrentXpBox.TextChanged
        ' A level box with all its text deleted reads as 0 through Val, so this branch writes 0
        ' before any formula is tried.
        If Val(Row2LevelBox.Text) = 0 Then
            Row2NeededXpBox.Text = 0
        ElseIf expmenu2.SelectedIndex = 0 Then
            'if dodge, lvl*lvl*100
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 100) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 1 Then
            'if weapon mastery, lvl*100000
            Row2NeededXpBox.Text = (Val(Row2LevelBox.Text) * 100000) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 2 Then
            'if geo, lvl*lvl*30
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 3 Then
            'if magic, lvl*30
            Row2NeededXpBox.Text = (Val(Row2LevelBox.Text) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 4 Then
            'if tot shat, lvl*lvl*20
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 20) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 5 Then
            'if sword sm, lvl*lvl*30
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 6 Then
            'if wep exp, lvl*lvl*3000
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 3000) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 7 Then
            'if wep dismantle, lvl*lvl*30
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 30) - Val(Row2CurrentXpBox.Text)
        ElseIf expmenu2.SelectedIndex = 8 Then
            ' The squared-times-3000 branch above grows fastest: level 10 with 50000 current XP
            ' gives 100 * 3000 - 50000 = 250000.
            Row2NeededXpBox.Text = ((Val(Row2LevelBox.Text) ^ 2) * 100) - Val(Row2CurrentXpBox.Text)
        End If
        ' Very large levels produce Doubles that convert to text in exponent form, such as
        ' "3E+23". Val still reads that form, so the clamp check works on it.
        If Val(Row2NeededXpBox.Text) <= 0 Then
            Row2NeededXpBox.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Row 3's level handler, using the same formula table keyed on expmenu3.
    ''' </summary>
    Private Sub lvli3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Row3LevelBox.TextChanged
        'if dodge, lvl*lvl*100
        If expmenu3.SelectedIndex = 0 Then
            ' Level 1 gives exactly the multiplier, here 100, minus current XP.
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 100) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 1 Then
            'if weapon mastery, lvl*100000
            Row3NeededXpBox.Text = (Val(Row3LevelBox.Text) * 100000) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 2 Then
            'if geo, lvl*lvl*30
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 3 Then
            'if magic, lvl*30
            Row3NeededXpBox.Text = (Val(Row3LevelBox.Text) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 4 Then
            'if tot shat, lvl*lvl*20
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 20) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 5 Then
            'if sword sm, lvl*lvl*30
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 6 Then
            'if wep exp, lvl*lvl*3000
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 3000) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 7 Then
            'if wep dismantle, lvl*lvl*30
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 8 Then
            ' Index 8 duplicates index 0, and any other index skips the assignment entirely.
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 100) - Val(Row3CurrentXpBox.Text)
        End If
        ' Results of zero or below are clamped to "0", as in the other rows.
        If Val(Row3NeededXpBox.Text) <= 0 Then
            Row3NeededXpBox.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Row 3's current-XP handler, the last of the six recompute handlers and identical in
    ''' structure to row 1's.
    ''' </summary>
    Private Sub xpi3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Row3CurrentXpBox.TextChanged
        ' A zero or blank level shows 0 needed whatever the dropdown holds.
        If Val(Row3LevelBox.Text) = 0 Then
            Row3NeededXpBox.Text = 0
        ElseIf expmenu3.SelectedIndex = 0 Then
            'if dodge, lvl*lvl*100
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 100) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 1 Then
            'if weapon mastery, lvl*100000
            Row3NeededXpBox.Text = (Val(Row3LevelBox.Text) * 100000) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 2 Then
            'if geo, lvl*lvl*30
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 3 Then
            'if magic, lvl*30
            Row3NeededXpBox.Text = (Val(Row3LevelBox.Text) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 4 Then
            'if tot shat, lvl*lvl*20
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 20) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 5 Then
            'if sword sm, lvl*lvl*30
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 6 Then
            'if wep exp, lvl*lvl*3000
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 3000) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 7 Then
            'if wep dismantle, lvl*lvl*30
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 30) - Val(Row3CurrentXpBox.Text)
        ElseIf expmenu3.SelectedIndex = 8 Then
            ' Same formula as index 0: level squared times 100, minus current XP.
            Row3NeededXpBox.Text = ((Val(Row3LevelBox.Text) ^ 2) * 100) - Val(Row3CurrentXpBox.Text)
        End If
        ' Final clamp: with level 2 and current XP 500 under this formula, 400 - 500 = -100
        ' becomes 0.
        If Val(Row3NeededXpBox.Text) <= 0 Then
            Row3NeededXpBox.Text = 0
        End If
    End Sub
End Class
