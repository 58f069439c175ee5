''' <summary>
''' Calculator form that turns four rows of typed numbers into one group summary. Each row's seven
''' text boxes feed one of the four possepower functions. Each function adds four plain values to a
''' weighted life figure divided by 100 and returns a whole Long. Any text change in a row first
''' recomputes that row's contribution label. It then recomputes the posselvl, MaxHealthOutput,
''' tohitdef, regen and resist labels from all four rows, so the summary follows the current text of
''' all 28 boxes. KeyPress handlers let only digits and Backspace through from the keyboard, and
''' each row's clear button empties its boxes, which runs the same recalculation.
''' </summary>
Public Class posse

    ''' <summary>
    ''' The Handles clauses on the handlers below attach only when their WithEvents control fields
    ''' are assigned, so no key filter or recalculation can run until the controls exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Power of row 1, read fresh from its boxes on every call with nothing cached. Val turns each
    ''' box's text into a Double, reads only the leading digits and gives 0 for a box with no
    ''' digits, so the handlers can call this while boxes are half filled or just emptied. The
    ''' Double sum is narrowed to Long on return using round-half-to-even, so 80.5 becomes 80 and
    ''' 81.5 becomes 82.
    ''' </summary>
    Public Function possepower1() As Long
        ' Worked example: tohit 10, damage 20, dust 5, level 30, days 1, hours 2, minutes 30 gives
        ' 65 plus (30 + 2×60 + 1×1440)/100 = 1590/100 = 15.9, so 80.9 is returned as 81. A digit
        ' string long enough to push the sum past the Long range makes the conversion throw
        ' OverflowException instead of returning.
        possepower1 = Val(tohit1.Text) + Val(DamageInput1.Text) + Val(dust1.Text) + Val(LevelInput1.Text) + (Val(lifemin1.Text) + (Val(lifehrs1.Text) * 60) + (Val(lifedays1.Text) * 1440)) / 100
    End Function
    ''' <summary>
    ''' Row 2 counterpart of possepower1 with the same weights; nothing shares the formula, so a
    ''' change to it has to be repeated in all four functions.
    ''' </summary>
    Public Function possepower2() As Long
        ' With only the life boxes filled, for example days 2, the row yields 2880/100 = 28.8,
        ' returned as 29.
        possepower2 = Val(tohit2.Text) + Val(DamageInput2.Text) + Val(dust2.Text) + Val(LevelInput2.Text) + (Val(lifemin2.Text) + (Val(lifehrs2.Text) * 60) + (Val(lifedays2.Text) * 1440)) / 100
    End Function
    ''' <summary>
    ''' Row 3 power. The life term uses floating division, so a single minute adds 0.01 before the
    ''' final rounding.
    ''' </summary>
    Public Function possepower3() As Long
        ' Hours alone, for example lifehrs3 at 5, contribute 300/100 = 3 to the row.
        possepower3 = Val(tohit3.Text) + Val(DamageInput3.Text) + Val(dust3.Text) + Val(LevelInput3.Text) + (Val(lifemin3.Text) + (Val(lifehrs3.Text) * 60) + (Val(lifedays3.Text) * 1440)) / 100
    End Function
    ''' <summary>
    ''' Row 4 power; it is read by every TextChanged handler in all four rows, because each one
    ''' recomputes the group total.
    ''' </summary>
    Public Function possepower4() As Long
        ' Weights 1, 60 and 1440 mean one unit in lifedays4 counts as much as 1440 units in
        ' lifemin4 before the division by 100.
        possepower4 = Val(tohit4.Text) + Val(DamageInput4.Text) + Val(dust4.Text) + Val(LevelInput4.Text) + (Val(lifemin4.Text) + (Val(lifehrs4.Text) * 60) + (Val(lifedays4.Text) * 1440)) / 100
    End Function

    ''' <summary>
    ''' Resets row 1. Each assignment raises TextChanged only on a box whose text actually changes,
    ''' so the summary labels may be recomputed up to seven times, each time from the partly cleared
    ''' row. The last pass, after lifemin1, sees the whole row as zero.
    ''' </summary>
    Private Sub clear1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear1.Click
        tohit1.Text = ""
        DamageInput1.Text = ""
        dust1.Text = ""
        LevelInput1.Text = ""
        lifedays1.Text = ""
        lifehrs1.Text = ""
        lifemin1.Text = ""
        ' Written directly so the label shows 0 even when no box changed and so no TextChanged
        ' handler ran. The integer is converted implicitly to text. Only the row label is set
        ' here; the group labels change only through the TextChanged handlers.
        contribute1.Text = 0
    End Sub

    ''' <summary>
    ''' Same reset for row 2. The other three rows keep their text, so the summary ends up as the
    ''' sum of rows 1, 3 and 4.
    ''' </summary>
    Private Sub clear2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear2.Click
        tohit2.Text = ""
        DamageInput2.Text = ""
        dust2.Text = ""
        LevelInput2.Text = ""
        lifedays2.Text = ""
        lifehrs2.Text = ""
        lifemin2.Text = ""
        contribute2.Text = 0
    End Sub

    ''' <summary>
    ''' Row 3 reset. Because boxes are emptied one by one, the labels briefly show totals in which,
    ''' after tohit3 is cleared, damage, dust, level and life of row 3 still count until their boxes
    ''' are reached.
    ''' </summary>
    Private Sub clear3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear3.Click
        tohit3.Text = ""
        DamageInput3.Text = ""
        dust3.Text = ""
        LevelInput3.Text = ""
        lifedays3.Text = ""
        lifehrs3.Text = ""
        lifemin3.Text = ""
        contribute3.Text = 0
    End Sub

    ''' <summary>
    ''' Row 4 reset. On an already empty row no TextChanged fires, and only contribute4 is
    ''' rewritten.
    ''' </summary>
    Private Sub clear4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear4.Click
        tohit4.Text = ""
        DamageInput4.Text = ""
        dust4.Text = ""
        LevelInput4.Text = ""
        lifedays4.Text = ""
        lifehrs4.Text = ""
        lifemin4.Text = ""
        contribute4.Text = 0
    End Sub

    ''' <summary>
    ''' Keyboard filter for tohit1. Asc gives the character code, and Keys.D0 and Keys.D9 equal the
    ''' codes of the characters 0 and 9 (48 and 57), so the range test accepts only the ten digits.
    ''' Setting Handled to True keeps the box from inserting anything else.
    ''' </summary>
    Private Sub tohit1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tohit1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Or evaluates both comparisons. A code below 48 or above 57 is rejected, for example '.'
        ' (46) and '-' (45), so values typed here stay non-negative whole numbers.
        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        ' Keys.Back is 8, the Backspace character, which the range test has just rejected. This
        ' second test has to stay after the first so that Backspace can delete digits again.
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter, serving DamageInput1. The Handles clause, not the handler's name, decides
    ''' which control it listens to.
    ''' </summary>
    Private Sub dmg1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DamageInput1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Letters and spaces, such as 'a' (97) or ' ' (32), fall outside 48 to 57 and are
        ' swallowed.
        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' The filter covers only keystrokes. Text assigned in code, as the clear buttons do, never
    ''' passes through KeyPress, and possepower1 relies on Val to read whatever the box holds.
    ''' </summary>
    Private Sub dust1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles dust1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Serves LevelInput1. Enter (13) and every other control character apart from Backspace are
    ''' also marked handled, so the box ignores them.
    ''' </summary>
    Private Sub dlvl1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LevelInput1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Days box of row 1: each whole day typed here adds 14.4 to the row's power before rounding.
    ''' </summary>
    Private Sub lifedays1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifedays1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Hours are accepted with no upper bound. 30 hours is valid input and weighs the same as 1 day
    ''' 6 hours in the life term (1800 units).
    ''' </summary>
    Private Sub lifehrs1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifehrs1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Minutes are likewise unbounded: 90 minutes weighs the same as 1 hour 30 minutes (90 units).
    ''' </summary>
    Private Sub lifemin1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifemin1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Row 2 filter. KeyPress runs before the character reaches the box, so a rejected key changes
    ''' no text and fires no TextChanged recalculation.
    ''' </summary>
    Private Sub tohit2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tohit2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Digits from the numeric keypad also arrive here as the characters 0 to 9, so they pass the
    ''' same range test.
    ''' </summary>
    Private Sub dmg2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DamageInput2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Accented letters and symbols get codes from Asc that lie outside 48 to 57, so they are
    ''' rejected as well.
    ''' </summary>
    Private Sub dust2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles dust2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Only digits pass, so a leading zero such as 07 can be typed, and Val reads it as 7.
    ''' </summary>
    Private Sub dlvl2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LevelInput2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Days box of row 2. Keeping it to digits means Val never meets a decimal point here, so days
    ''' step in whole units of 1440.
    ''' </summary>
    Private Sub lifedays2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifedays2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for lifehrs2; its result reaches the summary only through lifehrs2_TextChanged.
    ''' </summary>
    Private Sub lifehrs2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifehrs2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for lifemin2. Backspace stays allowed, so deleting the last digit leaves an empty box
    ''' that counts as 0 minutes.
    ''' </summary>
    Private Sub lifemin2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifemin2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Row 3 filter for tohit3, identical in logic to the other 27 KeyPress handlers; a change to
    ''' the allowed characters has to be copied to all of them.
    ''' </summary>
    Private Sub tohit3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tohit3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Handled set here is only provisional; the Backspace test below can reset it for code 8.
        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Serves DamageInput3, using the same 48 to 57 range plus Backspace.
    ''' </summary>
    Private Sub dmg3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DamageInput3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for dust3. The Short holding the code is compared with Keys enum values, which widen
    ''' to compare as plain numbers.
    ''' </summary>
    Private Sub dust3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles dust3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Serves LevelInput3; the minus sign is refused, so the level can't lower the row's power.
    ''' </summary>
    Private Sub dlvl3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LevelInput3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Days box of row 3; a single day typed here already pushes the row's power to at least 14,
    ''' which is one step of posselvl on its own.
    ''' </summary>
    Private Sub lifedays3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifedays3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If

        ' Placed after the range test for the same reason as in the other filters: the range test
        ' marks Backspace rejected first.
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for lifehrs3. Pasting is not a keystroke of a digit, so only typed characters are
    ''' judged here.
    ''' </summary>
    Private Sub lifehrs3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifehrs3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for lifemin3; the digits accepted here are divided by 100 in possepower3, so each
    ''' typed minute is worth 0.01.
    ''' </summary>
    Private Sub lifemin3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifemin3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Row 4 filter for tohit4, feeding possepower4 through tohit4_TextChanged.
    ''' </summary>
    Private Sub tohit4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tohit4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Serves DamageInput4; Space and Tab-like characters that reach KeyPress fall below 48 and are
    ''' rejected.
    ''' </summary>
    Private Sub dmg4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DamageInput4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for dust4; only 0 to 9 and Backspace change the box from the keyboard.
    ''' </summary>
    Private Sub dust4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles dust4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Serves LevelInput4. The decimal point is refused, so levels are whole numbers.
    ''' </summary>
    Private Sub dlvl4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles LevelInput4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Days box of row 4. With days 7 alone the row's power is 10080/100 = 100.8, returned as 101.
    ''' </summary>
    Private Sub lifedays4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifedays4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for lifehrs4; 24 hours here weigh exactly as much as 1 in lifedays4 (1440 units).
    ''' </summary>
    Private Sub lifehrs4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifehrs4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for lifemin4, the last of the 28 key filters.
    ''' </summary>
    Private Sub lifemin4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lifemin4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii < Keys.D0) Or (KeyAscii > Keys.D9) Then
            eventArgs.Handled = True
        End If
        If KeyAscii = Keys.Back Then
            eventArgs.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Recalculation after tohit1 changes: first row 1's own contribution, then the group figures
    ''' from all four rows. Each possepower call re-reads its boxes, so the total is rebuilt six
    ''' times here with the same result.
    ''' </summary>
    Private Sub tohit1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tohit1.TextChanged
        ' Floor of the row's power over 14: a power of 81 gives 5.79, shown as 5, and powers 0 to
        ' 13 show 0.
        contribute1.Text = Math.Floor(possepower1() / 14)

        ' Group level is the floored total over 14 plus 1. It starts at 1 with every row empty,
        ' rises by one for each further 14 of total power, and always equals the tohitdef value
        ' plus 1.
        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        ' Long product of the total and 40; a total of 81 shows 3240.
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        ' Same quotient as posselvl without the +1. Because the rows are floored separately above,
        ' their contribution labels can add up to less than this: powers 13 and 13 show
        ' contributions 0 and 0, but a group value of floor(26/14) = 1.
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        ' Total over 3, floored: 81 gives 27.
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        ' Caps resist at 100. The floored quotient first exceeds 100 at a total of 2020 (101),
        ' while totals from 2000 to 2019 reach 100 through the Else branch.
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            ' Below the cap, a total of 81 gives floor(4.05) = 4. Math.Floor returns a Double,
            ' which is converted implicitly to text.
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Same recalculation for DamageInput1. Every row box has its own copy, so a change to one
    ''' formula has to be made in all 28 TextChanged handlers.
    ''' </summary>
    Private Sub dmg1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DamageInput1.TextChanged
        contribute1.Text = Math.Floor(possepower1() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Also runs when clear1 empties dust1. At that point tohit1 and DamageInput1 are already
    ''' empty, and the rest of row 1 still counts.
    ''' </summary>
    Private Sub dust1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dust1.TextChanged
        contribute1.Text = Math.Floor(possepower1() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Worked run: rows 2 to 4 empty and row 1 summing to 14 shows contribute1 1, posselvl 2,
    ''' MaxHealthOutput 560, tohitdef 1, regen 4, resist 0.
    ''' </summary>
    Private Sub dlvl1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LevelInput1.TextChanged
        contribute1.Text = Math.Floor(possepower1() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' lifedays1 at 1 with nothing else in row 1 gives a power of 14.4, returned as 14, so this one
    ''' keystroke moves posselvl from 1 to 2.
    ''' </summary>
    Private Sub lifedays1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifedays1.TextChanged
        contribute1.Text = Math.Floor(possepower1() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Fires on every keystroke. Typing 50 first sees 5 (300/100 = 3) and then 50 (3000/100 = 30),
    ''' and the labels update at each step.
    ''' </summary>
    Private Sub lifehrs1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifehrs1.TextChanged
        contribute1.Text = Math.Floor(possepower1() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Minutes alone round as follows: 49 gives 0.49, returned as 0; 50 gives 0.5, which rounds to
    ''' the even 0; 51 gives 1.
    ''' </summary>
    Private Sub lifemin1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifemin1.TextChanged
        contribute1.Text = Math.Floor(possepower1() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Row 2 version: only contribute2 is refreshed for the row, while the five group labels use
    ''' the same formulas as the row 1 handlers.
    ''' </summary>
    Private Sub tohit2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tohit2.TextChanged
        ' A row 2 power of 28 shows 2; a power of 27 shows 1.
        contribute2.Text = Math.Floor(possepower2() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Worked run: rows 1 and 2 at 40 each, the others empty. The total of 80 gives posselvl
    ''' floor(5.71) + 1 = 6, MaxHealthOutput 3200, tohitdef 5, regen 26, resist 4.
    ''' </summary>
    Private Sub dmg2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DamageInput2.TextChanged
        contribute2.Text = Math.Floor(possepower2() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Every call re-reads all 28 boxes through the four power functions, so rows not touched by
    ''' this edit still count with whatever text they hold now.
    ''' </summary>
    Private Sub dust2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dust2.TextChanged
        contribute2.Text = Math.Floor(possepower2() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' With rows 1, 3 and 4 empty and row 2 at 2100, floor(105) is above 100, so resist shows 100
    ''' through the If branch.
    ''' </summary>
    Private Sub dlvl2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LevelInput2.TextChanged
        contribute2.Text = Math.Floor(possepower2() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' With days 7 in row 2 alone, the row's power is 100.8, returned as 101, which gives regen
    ''' floor(101/3) = 33.
    ''' </summary>
    Private Sub lifedays2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifedays2.TextChanged
        contribute2.Text = Math.Floor(possepower2() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Recalculation after lifehrs2 changes; contribute1, contribute3 and contribute4 are left as
    ''' they are, since only row 2 changed.
    ''' </summary>
    Private Sub lifehrs2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifehrs2.TextChanged
        contribute2.Text = Math.Floor(possepower2() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Last box of row 2; clear2 empties it last, so this handler's pass leaves the labels with row
    ''' 2 fully at zero.
    ''' </summary>
    Private Sub lifemin2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifemin2.TextChanged
        contribute2.Text = Math.Floor(possepower2() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Row 3 version: refreshes contribute3, then the shared group labels.
    ''' </summary>
    Private Sub tohit3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tohit3.TextChanged
        contribute3.Text = Math.Floor(possepower3() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Worked run: row 3 at 42 alone gives contribute3 3, posselvl 4, MaxHealthOutput 1680,
    ''' tohitdef 3, regen 14, resist 2.
    ''' </summary>
    Private Sub dmg3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DamageInput3.TextChanged
        contribute3.Text = Math.Floor(possepower3() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Runs mid-clear as well, when clear3 has already emptied tohit3 and DamageInput3.
    ''' </summary>
    Private Sub dust3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dust3.TextChanged
        contribute3.Text = Math.Floor(possepower3() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Level changes in row 3 move the total one for one; 14 more levels raise posselvl and
    ''' tohitdef by exactly one each.
    ''' </summary>
    Private Sub dlvl3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LevelInput3.TextChanged
        contribute3.Text = Math.Floor(possepower3() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Days dominate row 3: 2 days alone give 28.8, returned as 29, for contribute3 2 and resist 1.
    ''' </summary>
    Private Sub lifedays3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifedays3.TextChanged
        contribute3.Text = Math.Floor(possepower3() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' An hours value of 150 in row 3 adds exactly 90, since 9000/100 has no fraction to round.
    ''' </summary>
    Private Sub lifehrs3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifehrs3.TextChanged
        contribute3.Text = Math.Floor(possepower3() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Last box of row 3 to be cleared by clear3, so its pass leaves the labels showing row 3 at
    ''' zero.
    ''' </summary>
    Private Sub lifemin3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifemin3.TextChanged
        contribute3.Text = Math.Floor(possepower3() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Row 4 version: refreshes contribute4, then the shared group labels.
    ''' </summary>
    Private Sub tohit4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tohit4.TextChanged
        contribute4.Text = Math.Floor(possepower4() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Worked run: all four rows at 7 give contributions of 0 each but a total of 28, so tohitdef
    ''' 2, posselvl 3, MaxHealthOutput 1120, regen 9, resist 1.
    ''' </summary>
    Private Sub dmg4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DamageInput4.TextChanged
        contribute4.Text = Math.Floor(possepower4() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Triggered too when clear4 empties dust4 partway through the row reset.
    ''' </summary>
    Private Sub dust4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dust4.TextChanged
        contribute4.Text = Math.Floor(possepower4() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Recalculation after LevelInput4 changes; the other rows are read again rather than taken
    ''' from earlier results.
    ''' </summary>
    Private Sub dlvl4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LevelInput4.TextChanged
        contribute4.Text = Math.Floor(possepower4() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Row 4 days at 14 give 201.6, returned as 202, so resist is floor(10.1) = 10.
    ''' </summary>
    Private Sub lifedays4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifedays4.TextChanged
        contribute4.Text = Math.Floor(possepower4() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' An hours value of 1 in row 4 adds 0.6, which by itself rounds the row up to 1.
    ''' </summary>
    Private Sub lifehrs4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifehrs4.TextChanged
        contribute4.Text = Math.Floor(possepower4() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub

    ''' <summary>
    ''' Last box of row 4; after clear4, this pass leaves the group labels computed from rows 1 to 3
    ''' only.
    ''' </summary>
    Private Sub lifemin4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lifemin4.TextChanged
        contribute4.Text = Math.Floor(possepower4() / 14)

        posselvl.Text = Math.Floor(((possepower1() + possepower2() + possepower3() + possepower4()) / 14)) + 1
        MaxHealthOutput.Text = (possepower1() + possepower2() + possepower3() + possepower4()) * 40
        tohitdef.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 14)
        regen.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 3)
        If Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20) > 100 Then
            resist.Text = "100"
        Else
            resist.Text = Math.Floor((possepower1() + possepower2() + possepower3() + possepower4()) / 20)
        End If
    End Sub
End Class
