''' <summary>
''' Calculator for three independent skill rows. Each row's inputs sit in their own panel (first,
''' second, third), and its results go only to that row's Min/Max boxes. Each row works out the same
''' thing: level × stat × skill factor × (1 + spec × 0.05) × (1 + tokens × token weight). Min and
''' Max differ only in the skill factor.
''' </summary>
Public Class WorkValuesForm

    ''' <summary>
    ''' The clear links are Labels, which cannot take focus, so a row can only be cleared with the
    ''' mouse.
    ''' </summary>
    Private Sub clear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear1.Click
        ' The skill is cleared first. The TextChanged handlers fired by the next lines then find
        ' SelectedIndex -1 and leave the outputs alone.
        skillmenu1.SelectedIndex = -1
        ' Val of empty text is 0. Any handler that did compute while the row is being cleared
        ' would therefore write 0 to both outputs, since level is a plain multiplier in every
        ' branch.
        LevelTier1.Text = ""
        ' This restores the designer's starting stat of "10". It relies on implicit
        ' Integer-to-String conversion.
        stat1.Text = 10
        ' Spec is emptied rather than set to "0". Val gives 0 either way, so when the row is next
        ' computed its spec factor is 1 + 0 × 0.05 = 1 and the result is not scaled.
        spec1.Text = ""
        ' These outputs must be set here, because the recompute handlers do not write them while
        ' no skill is selected.
        MinWorkValueTier1.Text = 0
        ' The Integer 0 becomes the text "0". A computed row with level 0 shows the same text, so
        ' a cleared row looks just like a computed one with an empty level.
        MaxWorkValueTier1.Text = 0
        ' Setting Checked to False does not raise Click. With all three off, the next recompute
        ' uses 0 tokens.
        TokenRadio1Tier1.Checked = False
        ' Only row 1's radios are unchecked by name. Row 2 and row 3 keep their token choice, so
        ' clearing one row never changes another row's token factor.
        TokenRadio2Tier1.Checked = False
        ' Which of these three lines runs first does not matter. Changing Checked in code raises
        ' no Click, so no recompute runs between them.
        TokenRadio3Tier1.Checked = False
    End Sub

    ''' <summary>
    ''' Same reset sequence as clear1_Click, applied to row 2's controls.
    ''' </summary>
    Private Sub clear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear2.Click
        ' Row 2 is reset in the same order as row 1. The skill index goes to -1 first, so the
        ' TextChanged handlers for LevelTier2, stat2 and spec2 raised by the next lines skip every
        ' branch and write nothing to row 2's outputs.
        skillmenu2.SelectedIndex = -1
        ' The level is emptied before stat and spec. Any result that could be computed from this
        ' point on uses level 0, and so it would be 0 for both Min and Max.
        LevelTier2.Text = ""
        ' After a clear, row 2 starts again from stat 10. Example: choose SwordSmith and type
        ' level 4, with no spec and no tokens. Min is 4 × 10 × 0.3 = 12 and Max is 4 × 10 × 1.7 =
        ' 68.
        stat2.Text = 10
        spec2.Text = ""
        ' Both outputs are written here directly. While SelectedIndex is -1, lvl2_TextChanged,
        ' stat2_TextChanged and spec2_TextChanged leave them untouched, so without these lines the
        ' last skill's result would stay on screen.
        MinWorkValueTier2.Text = 0
        MaxWorkValueTier2.Text = 0
        ' No Click is raised, so tok12_click, tok22_click and tok32_click do not run. The next row
        ' 2 recompute finds all three radios off, leaves tok at 0 and uses a token factor of
        ' exactly 1.
        TokenRadio1Tier2.Checked = False
        TokenRadio2Tier2.Checked = False
        TokenRadio3Tier2.Checked = False
    End Sub

    ''' <summary>
    ''' Same reset sequence as clear1_Click, applied to row 3's controls.
    ''' </summary>
    Private Sub clear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear3.Click
        ' Row 3 reset. The skill index reaches -1 before any input box changes, so the TextChanged
        ' handlers raised by the following lines write nothing into MinWorkValueTier3 or
        ' MaxWorkValueTier3.
        skillmenu3.SelectedIndex = -1
        LevelTier3.Text = ""
        ' stat3 gets the same starting value of 10 as rows 1 and 2. With level 10, spec 0 and no
        ' tokens, a cleared row 3 given Explosives shows 10 × 10 × 0.7 = 70 and 10 × 10 × 1.3 =
        ' 130.
        stat3.Text = 10
        spec3.Text = ""
        ' The outputs are set to "0" here instead of keeping the previous skill's numbers. None of
        ' row 3's recompute handlers writes while the skill index is -1.
        MinWorkValueTier3.Text = 0
        MaxWorkValueTier3.Text = 0
        ' Unchecking the three row 3 radios in code raises none of tok13_click, tok23_click or
        ' tok33_click. Row 3's outputs stay at the "0" set just above.
        TokenRadio1Tier3.Checked = False
        TokenRadio2Tier3.Checked = False
        TokenRadio3Tier3.Checked = False
    End Sub

    ''' <summary>
    ''' The same filter is attached to every level, stat and spec box. It only sees typed
    ''' characters, and Val reading only leading digits copes with any other text.
    ''' </summary>
    Private Sub lvl1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LevelTier1.KeyPress
        ' Blocks any typed character outside ASCII '0' to '9'. This rules out signs, decimal
        ' points and Enter, so typed level values are whole and non-negative.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            ' Setting Handled stops the TextBox from inserting the character. Letters, '-', '.',
            ' spaces and Backspace (code 8, below 48) are all caught here first, before the
            ' Backspace exception below.
            e.Handled = True
        End If
        ' This must come after the digit check. It lets Backspace back through after the test
        ' above has blocked it.
        If Asc(e.KeyChar) = 8 Then
            ' Backspace is the only character let back in. Delete raises no KeyPress character at
            ' all, so this filter does not affect it either way. Enter (13) and other control
            ' codes stay blocked.
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' This is the same digit filter as lvl1_KeyPress, attached to LevelTier2. Because only digits
    ''' can be typed, Val reads the whole text as one whole number. For example "0450" gives 450,
    ''' and an empty box gives 0.
    ''' </summary>
    Private Sub lvl2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LevelTier2.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' This must stay after the block above, as in row 1. Handled keeps the last value assigned
        ' to it, so swapping the two If blocks would leave Backspace blocked.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' LevelTier3 has its own copy of the filter. The level, stat and spec boxes of all three rows
    ''' use nine separate KeyPress subs, so a change to the allowed characters has to be made in
    ''' each of them.
    ''' </summary>
    Private Sub lvl3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LevelTier3.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Code 8 is Backspace. It is let through so that a mistyped digit can be removed from
        ' LevelTier3.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for stat1, which starts at "10". The user removes digits with Backspace and types a
    ''' new whole value. An empty or zero stat makes both of row 1's outputs 0, because stat is a
    ''' plain multiplier in every branch.
    ''' </summary>
    Private Sub stat1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles stat1.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Without this Backspace exception, stat1 could only be emptied with the mouse or the
        ' Delete key, since Backspace would be swallowed by the check above.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter for stat2. Row 2's stat is therefore always a whole, non-negative number. Val
    ''' returns a Double, so even a long run of digits does not throw; it just gives a very large
    ''' result.
    ''' </summary>
    Private Sub stat2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles stat2.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace is let back in after the range check. Deleting the last digit leaves empty
        ' text, which Val reads as 0 in stat2_TextChanged.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter for stat3. Typed input cannot make stat3 negative, so with a skill selected Min
    ''' never exceeds Max in row 3: each skill's Min factor is below its Max factor.
    ''' </summary>
    Private Sub stat3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles stat3.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Filter for spec1. Spec is always a whole number of points, and each point adds 5%. For
    ''' example spec 4 gives 1 + 4 × 0.05 = 1.2, and spec 20 gives 2.0, doubling both outputs.
    ''' </summary>
    Private Sub spec1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles spec1.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter for spec2. Since '.' is blocked, spec2 cannot hold a fraction such as 2.5, so
    ''' the spec factor always moves in steps of 0.05.
    ''' </summary>
    Private Sub spec2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles spec2.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter for spec3. An empty spec3 is allowed and is read by Val as 0, giving a spec
    ''' factor of exactly 1.
    ''' </summary>
    Private Sub spec3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles spec3.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' This body is one of seven identical copies for row 1: level, stat and spec TextChanged, plus
    ''' the three token Clicks. Rows 2 and 3 each have seven more. A factor changed in one copy has
    ''' to be changed in all 21, or results will depend on which field was edited last.
    ''' </summary>
    Private Sub lvl1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelTier1.TextChanged
        ' Short defaults to 0, so with no radio checked the token factor is exactly 1. The radios
        ' of a row share one panel, so at most one is checked at a time. The three rows never
        ' affect each other's token choice.
        Dim tok As Short
        ' tok is rebuilt from the radios on every call; nothing is stored between events. tok ×
        ' 0.1 multiplies a Short by a Double, so the token factor is a Double: 1.0, 1.1, 1.2 or
        ' 1.3 with weight 0.1, and 1.0, 1.3, 1.6 or 1.9 with weight 0.3.
        If TokenRadio1Tier1.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier1.Checked = True Then
            ' Two tokens give 1 + 2 × 0.1 = 1.2 for skills 0, 1, 2 and 6, and 1 + 2 × 0.3 = 1.6
            ' for skills 3, 4 and 5.
            tok = 2
        ElseIf TokenRadio3Tier1.Checked = True Then
            tok = 3
        End If
        ' The branches depend on the item order set in the designer: 0 SwordSmith, 1 Expertise, 2
        ' Weapon Dismantle, 3 Geomancy, 4 Magic, 5 Totem Shatter, 6 Explosives. Reordering or
        ' inserting items in any skillmenu sends rows to the wrong factors. With nothing selected
        ' (-1), no branch runs and both outputs keep their last text.
        If skillmenu1.SelectedIndex = 0 Then
            ' Val reads leading digits and returns 0 for empty text, so an empty level or stat
            ' gives 0 and an empty spec gives a spec factor of 1. Example: level 10, stat 10, spec
            ' 2, 1 token gives 10 × 10 × 0.3 × 1.1 × 1.1 ≈ 36.3. The result is a Double turned
            ' into text on assignment.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            ' Same inputs as the line above: 10 × 10 × 1.7 × 1.1 × 1.1 ≈ 205.7. For this skill Max
            ' is always 1.7 / 0.3 ≈ 5.67 times Min.
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 1 Then
            ' Expertise uses the SwordSmith factors times an extra 20. Example: level 10, stat 10,
            ' spec 0, no tokens gives Min 600 and Max 3400.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            ' Example for Expertise: level 2, stat 10, spec 10, 3 tokens. Max is 20 × 1.7 × 20 =
            ' 680, then × 1.5 = 1020, then × 1.3 = 1326. Min is 20 × 6 × 1.5 × 1.3 = 234.
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 2 Then
            ' Weapon Dismantle keeps Min and Max close together, 2.7 and 3.3, so Max is about 1.22
            ' times Min.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 2.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            ' Example: level 5, stat 20, spec 4, 2 tokens. Max is 100 × 3.3 × 1.2 × 1.2 = 475.2
            ' and Min is 100 × 2.7 × 1.44 = 388.8.
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 3.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 3 Then
            ' Skills 3, 4 and 5 weigh each token at 0.3 instead of 0.1. Three tokens therefore
            ' multiply by 1.9 rather than 1.3. Example: level 10, stat 10, spec 0, 3 tokens gives
            ' 17.5 × 1.9 = 33.25 for Min and 61.75 for Max.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            ' Example for Geomancy: level 20, stat 10, spec 2, no tokens. Max is 200 × 0.325 × 1.1
            ' = 71.5 and Min is 200 × 0.175 × 1.1 = 38.5.
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 4 Then
            ' Magic uses exactly the same factors as Geomancy. Changing one of them does not
            ' change the other.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            ' For Magic, Max divided by Min is always 0.325 / 0.175 ≈ 1.86, whatever the level,
            ' stat, spec or token count. Every other factor appears in both lines and cancels.
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 5 Then
            ' Totem Shatter's factors, 0.2 and 0.375, are not centred on one value the way the
            ' other skills' are.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.2 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            ' Example for Totem Shatter: level 10, stat 10, spec 0, 1 token. Max is 100 × 0.375 ×
            ' 1.3 = 48.75 and Min is 100 × 0.2 × 1.3 = 26.
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.375 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 6 Then
            ' Explosives uses 0.7 and 1.3 with the lower 0.1 token weight.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            ' Example for Explosives: level 8, stat 15, no spec, no tokens. Max is 120 × 1.3 = 156
            ' and Min is 120 × 0.7 = 84. An index above 6 matches no branch and leaves both
            ' outputs as they were.
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Also fires when the designer sets the starting text "10" and when clear1 resets it. At those
    ''' times no skill is selected, so nothing is written.
    ''' </summary>
    Private Sub stat1_textchanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stat1.TextChanged
        ' Like every row 1 handler, this one reads all of row 1's current controls, not only the
        ' one that changed. The shown result depends on what is on screen, whichever of the seven
        ' events triggered it.
        Dim tok As Short
        If TokenRadio1Tier1.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier1.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier1.Checked = True Then
            tok = 3
        End If
        ' Example with a changed stat: level 10, stat 15, spec 0, no tokens, SwordSmith. Min is 10
        ' × 15 × 0.3 = 45 and Max is 10 × 15 × 1.7 = 255.
        If skillmenu1.SelectedIndex = 0 Then
            ' The Double result goes through the language's default Double-to-String conversion.
            ' This code applies no rounding and no fixed number of decimals, so the number of
            ' digits shown changes from one result to the next.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 1 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 2 Then
            ' Weapon Dismantle with the starting stat 10 and level 1, no spec or tokens, gives 1 ×
            ' 10 × 2.7 = 27 and 1 × 10 × 3.3 = 33.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 2.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 3.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 3 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 4 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 5 Then
            ' A stat of 0 sends both Totem Shatter outputs to "0", whatever the spec and tokens,
            ' because every factor is multiplied together.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.2 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.375 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 6 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke in spec1 runs this once. Typing "12" first computes with spec 1 (factor
    ''' 1.05), then with spec 12 (factor 1.6); only the last write stays on screen.
    ''' </summary>
    Private Sub spec1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles spec1.TextChanged
        Dim tok As Short
        If TokenRadio1Tier1.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier1.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier1.Checked = True Then
            tok = 3
        End If
        ' Spec only scales the result; it never decides which branch runs. Only
        ' skillmenu1.SelectedIndex picks the pair of factors.
        If skillmenu1.SelectedIndex = 0 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 1 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 2 Then
            ' Example with spec alone: level 10, stat 10, spec 10, no tokens, Weapon Dismantle.
            ' Min is 100 × 2.7 × 1.5 = 405 and Max is 100 × 3.3 × 1.5 = 495.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 2.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 3.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 3 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 4 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 5 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.2 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.375 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 6 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' On a user click an auto-checking RadioButton updates Checked before Click is raised, so the
    ''' checks below see the new choice. Changing Checked in code does not raise Click, so clear1
    ''' unchecking these does not recompute.
    ''' </summary>
    Private Sub tok11_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio1Tier1.Click
        ' A user click on TokenRadio1Tier1 checks it and, by auto-check, unchecks radios 2 and 3
        ' in the same panel before this runs. The first If therefore sets tok to 1.
        Dim tok As Short
        If TokenRadio1Tier1.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier1.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier1.Checked = True Then
            tok = 3
        End If
        ' With one token, skills 0, 1, 2 and 6 scale by 1.1, while skills 3, 4 and 5 scale by 1.3.
        If skillmenu1.SelectedIndex = 0 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 1 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 2 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 2.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 3.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 3 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 4 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 5 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.2 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.375 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 6 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Moving from 1 to 2 tokens under Geomancy raises the token factor from 1.3 to 1.6, about 23%
    ''' more. Under SwordSmith it goes from 1.1 to 1.2, about 9% more.
    ''' </summary>
    Private Sub tok21_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio2Tier1.Click
        Dim tok As Short
        If TokenRadio1Tier1.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier1.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier1.Checked = True Then
            tok = 3
        End If
        If skillmenu1.SelectedIndex = 0 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 1 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 2 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 2.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 3.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 3 Then
            ' Example for Geomancy with 2 tokens: level 10, stat 10, spec 0. Min is 17.5 × 1.6 =
            ' 28 and Max is 32.5 × 1.6 = 52.
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 4 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 5 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.2 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.375 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 6 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' A third token gives 1.3 for the 0.1-weight skills and 1.9 for the 0.3-weight skills.
    ''' Clicking an already checked radio raises Click again and simply writes the same values.
    ''' </summary>
    Private Sub tok31_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio3Tier1.Click
        Dim tok As Short
        If TokenRadio1Tier1.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier1.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier1.Checked = True Then
            ' tok reaches 3 only when radios 1 and 2 are both off, because the checks run in order
            ' 1, 2, 3.
            tok = 3
        End If
        If skillmenu1.SelectedIndex = 0 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 1 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.3 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.7 * 20 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 2 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 2.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 3.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu1.SelectedIndex = 3 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 4 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.175 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.325 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 5 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.2 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.375 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu1.SelectedIndex = 6 Then
            MinWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 0.7 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier1.Text = Val(LevelTier1.Text) * Val(stat1.Text) * 1.3 * (1 + Val(spec1.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Row 2 copy of the row 1 calculation. It reads only row 2's controls and the TokenRadio*Tier2
    ''' group.
    ''' </summary>
    Private Sub lvl2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelTier2.TextChanged
        ' This handler writes only MinWorkValueTier2 and MaxWorkValueTier2. Row 1 and row 3
        ' outputs keep their text whatever is typed here.
        Dim tok As Short
        If TokenRadio1Tier2.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier2.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier2.Checked = True Then
            tok = 3
        End If
        ' The same item order rule as row 1 applies to skillmenu2. With -1, the outputs keep their
        ' last text.
        If skillmenu2.SelectedIndex = 0 Then
            ' Row 2 example for SwordSmith: level 3, stat 10, spec 0, no tokens. Min is 3 × 10 ×
            ' 0.3 = 9 and Max is 3 × 10 × 1.7 = 51.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 1 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 2 Then
            ' Row 2 uses the same Weapon Dismantle factors as row 1. Equal inputs in two rows show
            ' equal outputs only while these literals match across all copies.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 2.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 3.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 3 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 4 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 5 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.2 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.375 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 6 Then
            ' Explosives in row 2 with level 1, the starting stat 10, spec 0 and 3 tokens gives 7
            ' × 1.3 = 9.1 and 13 × 1.3 = 16.9.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Runs on each edit of stat2, including Backspace. Emptying stat2 with a skill selected shows
    ''' "0" in both row 2 outputs, since Val of empty text is 0.
    ''' </summary>
    Private Sub stat2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stat2.TextChanged
        Dim tok As Short
        If TokenRadio1Tier2.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier2.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier2.Checked = True Then
            tok = 3
        End If
        If skillmenu2.SelectedIndex = 0 Then
            ' Example: level 10, stat 25, spec 2, 1 token. Min is 250 × 0.3 × 1.1 × 1.1 = 90.75
            ' and Max is 250 × 1.7 × 1.21 = 514.25.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 1 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 2 Then
            ' Weapon Dismantle with level 0 writes "0" for both outputs, even though its factors
            ' are the largest of the seven skills.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 2.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 3.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 3 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 4 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 5 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.2 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.375 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 6 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Same seven-way choice as the other row 2 handlers. A spec typed while no skill is selected
    ''' leaves the outputs unchanged until a later event runs with a skill chosen.
    ''' </summary>
    Private Sub spec2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles spec2.TextChanged
        Dim tok As Short
        If TokenRadio1Tier2.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier2.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier2.Checked = True Then
            tok = 3
        End If
        If skillmenu2.SelectedIndex = 0 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 1 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 2 Then
            ' Example: level 2, stat 10, spec 20, no tokens. The spec factor is 2.0, so Min is 20
            ' × 2.7 × 2 = 108 and Max is 20 × 3.3 × 2 = 132.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 2.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 3.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 3 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 4 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 5 Then
            ' Totem Shatter with level 4, stat 10, spec 0 and 2 tokens gives 40 × 0.2 × 1.6 = 12.8
            ' and 40 × 0.375 × 1.6 = 24.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.2 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.375 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 6 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Checked is already updated when Click fires, the same as for row 1.
    ''' </summary>
    Private Sub tok12_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio1Tier2.Click
        ' For TokenRadio1Tier2. Row 2's token radios are checked independently of row 1's, so tok
        ' here reflects only the TokenRadio*Tier2 group.
        Dim tok As Short
        If TokenRadio1Tier2.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier2.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier2.Checked = True Then
            tok = 3
        End If
        If skillmenu2.SelectedIndex = 0 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 1 Then
            ' Expertise with level 1, stat 10, spec 0 and 1 token gives 10 × 6 × 1.1 = 66 and 10 ×
            ' 34 × 1.1 = 374.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 2 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 2.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 3.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 3 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 4 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 5 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.2 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.375 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 6 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' For TokenRadio2Tier2. Clicking it checks it before Click is raised, and the second check
    ''' sets tok to 2.
    ''' </summary>
    Private Sub tok22_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio2Tier2.Click
        Dim tok As Short
        If TokenRadio1Tier2.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier2.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier2.Checked = True Then
            tok = 3
        End If
        ' Example with 2 tokens under SwordSmith: level 10, stat 10, spec 0. Min is 30 × 1.2 = 36
        ' and Max is 170 × 1.2 = 204.
        If skillmenu2.SelectedIndex = 0 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 1 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 2 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 2.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 3.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 3 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 4 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 5 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.2 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.375 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 6 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' For TokenRadio3Tier2. A click sets tok to 3, the largest value any row uses.
    ''' </summary>
    Private Sub tok32_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio3Tier2.Click
        Dim tok As Short
        If TokenRadio1Tier2.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier2.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier2.Checked = True Then
            tok = 3
        End If
        If skillmenu2.SelectedIndex = 0 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 1 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.3 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.7 * 20 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 2 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 2.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 3.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu2.SelectedIndex = 3 Then
            ' Geomancy with 3 tokens: level 10, stat 10, spec 0. Min is 17.5 × 1.9 = 33.25 and Max
            ' is 32.5 × 1.9 = 61.75.
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 4 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.175 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.325 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 5 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.2 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.375 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu2.SelectedIndex = 6 Then
            MinWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 0.7 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier2.Text = Val(LevelTier2.Text) * Val(stat2.Text) * 1.3 * (1 + Val(spec2.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Row 3 copy of the row 1 calculation. It reads only row 3's controls and the TokenRadio*Tier3
    ''' group.
    ''' </summary>
    Private Sub lvl3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelTier3.TextChanged
        ' Row 3's level handler. It uses skillmenu3 and the TokenRadio*Tier3 group only, so the
        ' three rows can hold three different skills at once.
        Dim tok As Short
        If TokenRadio1Tier3.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier3.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier3.Checked = True Then
            tok = 3
        End If
        ' The same item order rule as row 1 applies to skillmenu3. With -1, the outputs keep their
        ' last text.
        If skillmenu3.SelectedIndex = 0 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 1 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 2 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 2.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 3.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 3 Then
            ' Row 3 Geomancy example: level 4, stat 10, spec 0, 1 token. Min is 40 × 0.175 × 1.3 =
            ' 9.1 and Max is 40 × 0.325 × 1.3 = 16.9.
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 4 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 5 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.2 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.375 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 6 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' stat3 starts at "10", so this also runs when clear3 resets it. By then the skill index is
    ''' already -1, so nothing is written.
    ''' </summary>
    Private Sub stat3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stat3.TextChanged
        Dim tok As Short
        If TokenRadio1Tier3.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier3.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier3.Checked = True Then
            tok = 3
        End If
        If skillmenu3.SelectedIndex = 0 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 1 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 2 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 2.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 3.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 3 Then
            ' Example: level 10, stat 20, spec 0, no tokens, Geomancy. Min is 200 × 0.175 = 35 and
            ' Max is 200 × 0.325 = 65.
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 4 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 5 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.2 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.375 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 6 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Row 3 spec handler. Each whole spec point adds 0.05 to the factor that multiplies both
    ''' outputs.
    ''' </summary>
    Private Sub spec3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles spec3.TextChanged
        Dim tok As Short
        If TokenRadio1Tier3.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier3.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier3.Checked = True Then
            tok = 3
        End If
        If skillmenu3.SelectedIndex = 0 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 1 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 2 Then
            ' Weapon Dismantle with level 10, stat 10, spec 2, no tokens gives 270 × 1.1 = 297 and
            ' 330 × 1.1 = 363.
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 2.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 3.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 3 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 4 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 5 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.2 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.375 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 6 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' Checked is already updated when Click fires, the same as for row 1.
    ''' </summary>
    Private Sub tok13_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio1Tier3.Click
        ' For TokenRadio1Tier3. A user click leaves it as the only checked radio of row 3, so tok
        ' is 1.
        Dim tok As Short
        If TokenRadio1Tier3.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier3.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier3.Checked = True Then
            tok = 3
        End If
        If skillmenu3.SelectedIndex = 0 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 1 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 2 Then
            ' One token on Weapon Dismantle with level 10, stat 10, spec 0 gives 270 × 1.1 = 297
            ' and 330 × 1.1 = 363.
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 2.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 3.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 3 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 4 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 5 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.2 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.375 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 6 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' For TokenRadio2Tier3. The first two checks run in order, so tok becomes 2 once radio 1 is
    ''' off.
    ''' </summary>
    Private Sub tok23_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio2Tier3.Click
        Dim tok As Short
        If TokenRadio1Tier3.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier3.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier3.Checked = True Then
            tok = 3
        End If
        If skillmenu3.SelectedIndex = 0 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 1 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 2 Then
            ' Two tokens on Weapon Dismantle with level 10, stat 10, spec 0 gives 270 × 1.2 = 324
            ' and 330 × 1.2 = 396.
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 2.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 3.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 3 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 4 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 5 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.2 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.375 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 6 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub

    ''' <summary>
    ''' For TokenRadio3Tier3, the last of the 21 recompute handlers. It applies the same seven
    ''' branches as every row's copy.
    ''' </summary>
    Private Sub tok33_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TokenRadio3Tier3.Click
        Dim tok As Short
        If TokenRadio1Tier3.Checked = True Then
            tok = 1
        ElseIf TokenRadio2Tier3.Checked = True Then
            tok = 2
        ElseIf TokenRadio3Tier3.Checked = True Then
            tok = 3
        End If
        If skillmenu3.SelectedIndex = 0 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 1 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.3 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.7 * 20 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 2 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 2.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 3.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        ElseIf skillmenu3.SelectedIndex = 3 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 4 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.175 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.325 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 5 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.2 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
            ' Three tokens on Totem Shatter with level 10, stat 10, spec 0 gives 20 × 1.9 = 38 for
            ' Min and 37.5 × 1.9 = 71.25 for Max.
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.375 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.3)
        ElseIf skillmenu3.SelectedIndex = 6 Then
            MinWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 0.7 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
            ' Explosives with 3 tokens, level 10, stat 10, spec 0 gives 70 × 1.3 = 91 and 130 ×
            ' 1.3 = 169.
            MaxWorkValueTier3.Text = Val(LevelTier3.Text) * Val(stat3.Text) * 1.3 * (1 + Val(spec3.Text) * 0.05) * (1 + tok * 0.1)
        End If
    End Sub
End Class
